Namespace CalvaTorDataSetSQLTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class EmployeesMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "EmployeesMain"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("OnlineCustID", "OnlineCustID")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("MiddleInitial", "MiddleInitial")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("FullName", "FullName")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("PostalCode", "PostalCode")
            tableMapping.ColumnMappings.Add("Category", "Category")
            tableMapping.ColumnMappings.Add("FullAddress", "FullAddress")
            tableMapping.ColumnMappings.Add("HomePhone", "HomePhone")
            tableMapping.ColumnMappings.Add("CellPhone", "CellPhone")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("EnableOnline", "EnableOnline")
            tableMapping.ColumnMappings.Add("ServiceCommission", "ServiceCommission")
            tableMapping.ColumnMappings.Add("ProductCommission", "ProductCommission")
            tableMapping.ColumnMappings.Add("ImageName", "ImageName")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("LoginID", "LoginID")
            tableMapping.ColumnMappings.Add("SocialSecurityNumber", "SocialSecurityNumber")
            tableMapping.ColumnMappings.Add("AppID", "AppID")
            tableMapping.ColumnMappings.Add("PIN", "PIN")
            tableMapping.ColumnMappings.Add("XChargeMerchantID", "XChargeMerchantID")
            tableMapping.ColumnMappings.Add("Inactive", "Inactive")
            tableMapping.ColumnMappings.Add("BirthDate", "BirthDate")
            tableMapping.ColumnMappings.Add("HireDate", "HireDate")
            tableMapping.ColumnMappings.Add("RegularPay", "RegularPay")
            tableMapping.ColumnMappings.Add("OvertimePay", "OvertimePay")
            tableMapping.ColumnMappings.Add("Salary", "Salary")
            tableMapping.ColumnMappings.Add("PayPeriod", "PayPeriod")
            tableMapping.ColumnMappings.Add("PayType", "PayType")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Department", "Department")
            tableMapping.ColumnMappings.Add("NotebookSortOrderSs", "NotebookSortOrderSs")
            tableMapping.ColumnMappings.Add("NotebookSortOrderSa", "NotebookSortOrderSa")
            tableMapping.ColumnMappings.Add("NotebookSortOrderBa", "NotebookSortOrderBa")
            tableMapping.ColumnMappings.Add("NotebookSortOrderFo", "NotebookSortOrderFo")
            tableMapping.ColumnMappings.Add("IncludeInApptNotebookSs", "IncludeInApptNotebookSs")
            tableMapping.ColumnMappings.Add("IncludeInApptNotebookSa", "IncludeInApptNotebookSa")
            tableMapping.ColumnMappings.Add("Upload", "Upload")
            tableMapping.ColumnMappings.Add("Uploaded", "Uploaded")
            tableMapping.ColumnMappings.Add("IncludeInApptNotebookSc", "IncludeInApptNotebookSc")
            tableMapping.ColumnMappings.Add("IncludeInApptNotebookBa", "IncludeInApptNotebookBa")
            tableMapping.ColumnMappings.Add("IncludeInApptNotebookFo", "IncludeInApptNotebookFo")
            tableMapping.ColumnMappings.Add("NotebookSortOrderSc", "NotebookSortOrderSc")
            tableMapping.ColumnMappings.Add("SundayWork", "SundayWork")
            tableMapping.ColumnMappings.Add("SundayStartTime", "SundayStartTime")
            tableMapping.ColumnMappings.Add("SundayEndTime", "SundayEndTime")
            tableMapping.ColumnMappings.Add("MondayWork", "MondayWork")
            tableMapping.ColumnMappings.Add("MondayStartTime", "MondayStartTime")
            tableMapping.ColumnMappings.Add("MondayEndTime", "MondayEndTime")
            tableMapping.ColumnMappings.Add("TuesdayWork", "TuesdayWork")
            tableMapping.ColumnMappings.Add("TuesdayStartTime", "TuesdayStartTime")
            tableMapping.ColumnMappings.Add("TuesdayEndTime", "TuesdayEndTime")
            tableMapping.ColumnMappings.Add("WednesdayWork", "WednesdayWork")
            tableMapping.ColumnMappings.Add("WednesdayStartTime", "WednesdayStartTime")
            tableMapping.ColumnMappings.Add("WednesdayEndTime", "WednesdayEndTime")
            tableMapping.ColumnMappings.Add("ThursdayWork", "ThursdayWork")
            tableMapping.ColumnMappings.Add("ThursdayStartTime", "ThursdayStartTime")
            tableMapping.ColumnMappings.Add("ThursdayEndTime", "ThursdayEndTime")
            tableMapping.ColumnMappings.Add("FridayWork", "FridayWork")
            tableMapping.ColumnMappings.Add("FridayStartTime", "FridayStartTime")
            tableMapping.ColumnMappings.Add("FridayEndTime", "FridayEndTime")
            tableMapping.ColumnMappings.Add("SaturdayWork", "SaturdayWork")
            tableMapping.ColumnMappings.Add("SaturdayStartTime", "SaturdayStartTime")
            tableMapping.ColumnMappings.Add("SaturdayEndTime", "SaturdayEndTime")
            tableMapping.ColumnMappings.Add("SundayOnlineWork", "SundayOnlineWork")
            tableMapping.ColumnMappings.Add("SundayOnlineStartTime", "SundayOnlineStartTime")
            tableMapping.ColumnMappings.Add("SundayOnlineEndTime", "SundayOnlineEndTime")
            tableMapping.ColumnMappings.Add("MondayOnlineWork", "MondayOnlineWork")
            tableMapping.ColumnMappings.Add("MondayOnlineStartTime", "MondayOnlineStartTime")
            tableMapping.ColumnMappings.Add("MondayOnlineEndTime", "MondayOnlineEndTime")
            tableMapping.ColumnMappings.Add("TuesdayOnlineWork", "TuesdayOnlineWork")
            tableMapping.ColumnMappings.Add("TuesdayOnlineStartTime", "TuesdayOnlineStartTime")
            tableMapping.ColumnMappings.Add("TuesdayOnlineEndTime", "TuesdayOnlineEndTime")
            tableMapping.ColumnMappings.Add("WednesdayOnlineWork", "WednesdayOnlineWork")
            tableMapping.ColumnMappings.Add("WednesdayOnlineStartTime", "WednesdayOnlineStartTime")
            tableMapping.ColumnMappings.Add("WednesdayOnlineEndTime", "WednesdayOnlineEndTime")
            tableMapping.ColumnMappings.Add("ThursdayOnlineWork", "ThursdayOnlineWork")
            tableMapping.ColumnMappings.Add("ThursdayOnlineStartTime", "ThursdayOnlineStartTime")
            tableMapping.ColumnMappings.Add("ThursdayOnlineEndTime", "ThursdayOnlineEndTime")
            tableMapping.ColumnMappings.Add("FridayOnlineWork", "FridayOnlineWork")
            tableMapping.ColumnMappings.Add("FridayOnlineStartTime", "FridayOnlineStartTime")
            tableMapping.ColumnMappings.Add("FridayOnlineEndTime", "FridayOnlineEndTime")
            tableMapping.ColumnMappings.Add("SaturdayOnlineWork", "SaturdayOnlineWork")
            tableMapping.ColumnMappings.Add("SaturdayOnlineStartTime", "SaturdayOnlineStartTime")
            tableMapping.ColumnMappings.Add("SaturdayOnlineEndTime", "SaturdayOnlineEndTime")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("JobTitle", "JobTitle")
            tableMapping.ColumnMappings.Add("VehicleOperator", "VehicleOperator")
            tableMapping.ColumnMappings.Add("LicenseNumber", "LicenseNumber")
            tableMapping.ColumnMappings.Add("OperatorClass", "OperatorClass")
            tableMapping.ColumnMappings.Add("LicenseRenewalDate", "LicenseRenewalDate")
            tableMapping.ColumnMappings.Add("EmergencyContact1Name", "EmergencyContact1Name")
            tableMapping.ColumnMappings.Add("EmergencyContact1Phone", "EmergencyContact1Phone")
            tableMapping.ColumnMappings.Add("EmergencyContact2Name", "EmergencyContact2Name")
            tableMapping.ColumnMappings.Add("EmergencyContact2Phone", "EmergencyContact2Phone")
            tableMapping.ColumnMappings.Add("TerminationDate", "TerminationDate")
            tableMapping.ColumnMappings.Add("LastReviewDate", "LastReviewDate")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[EmployeesMain] ([OnlineCustID], [FirstName], [MiddleInitial], "& _ 
                "[LastName], [FullName], [Address], [City], [State], [PostalCode], [Category], [F"& _ 
                "ullAddress], [HomePhone], [CellPhone], [Email], [EnableOnline], [ServiceCommissi"& _ 
                "on], [ProductCommission], [ImageName], [Password], [LoginID], [SocialSecurityNum"& _ 
                "ber], [AppID], [PIN], [XChargeMerchantID], [Inactive], [BirthDate], [HireDate], "& _ 
                "[RegularPay], [OvertimePay], [Salary], [PayPeriod], [PayType], [Status], [Depart"& _ 
                "ment], [NotebookSortOrderSs], [NotebookSortOrderSa], [NotebookSortOrderBa], [Not"& _ 
                "ebookSortOrderFo], [IncludeInApptNotebookSs], [IncludeInApptNotebookSa], [Upload"& _ 
                "], [Uploaded], [IncludeInApptNotebookSc], [IncludeInApptNotebookBa], [IncludeInA"& _ 
                "pptNotebookFo], [NotebookSortOrderSc], [SundayWork], [SundayStartTime], [SundayE"& _ 
                "ndTime], [MondayWork], [MondayStartTime], [MondayEndTime], [TuesdayWork], [Tuesda"& _ 
                "yStartTime], [TuesdayEndTime], [WednesdayWork], [WednesdayStartTime], [Wednesday"& _ 
                "EndTime], [ThursdayWork], [ThursdayStartTime], [ThursdayEndTime], [FridayWork], ["& _ 
                "FridayStartTime], [FridayEndTime], [SaturdayWork], [SaturdayStartTime], [Saturday"& _ 
                "EndTime], [SundayOnlineWork], [SundayOnlineStartTime], [SundayOnlineEndTime], [Mo"& _ 
                "ndayOnlineWork], [MondayOnlineStartTime], [MondayOnlineEndTime], [TuesdayOnlineWo"& _ 
                "rk], [TuesdayOnlineStartTime], [TuesdayOnlineEndTime], [WednesdayOnlineWork], [We"& _ 
                "dnesdayOnlineStartTime], [WednesdayOnlineEndTime], [ThursdayOnlineWork], [Thursda"& _ 
                "yOnlineStartTime], [ThursdayOnlineEndTime], [FridayOnlineWork], [FridayOnlineStar"& _ 
                "tTime], [FridayOnlineEndTime], [SaturdayOnlineWork], [SaturdayOnlineStartTime], ["& _ 
                "SaturdayOnlineEndTime], [Location], [JobTitle], [VehicleOperator], [LicenseNumber"& _ 
                "], [OperatorClass], [LicenseRenewalDate], [EmergencyContact1Name], [EmergencyCont"& _ 
                "act1Phone], [EmergencyContact2Name], [EmergencyContact2Phone], [TerminationDate]"& _ 
                ", [LastReviewDate]) VALUES (@OnlineCustID, @FirstName, @MiddleInitial, @LastName"& _ 
                ", @FullName, @Address, @City, @State, @PostalCode, @Category, @FullAddress, @Hom"& _ 
                "ePhone, @CellPhone, @Email, @EnableOnline, @ServiceCommission, @ProductCommissio"& _ 
                "n, @ImageName, @Password, @LoginID, @SocialSecurityNumber, @AppID, @PIN, @XChar"& _ 
                "geMerchantID, @Inactive, @BirthDate, @HireDate, @RegularPay, @OvertimePay, @Salar"& _ 
                "y, @PayPeriod, @PayType, @Status, @Department, @NotebookSortOrderSs, @NotebookSo"& _ 
                "rtOrderSa, @NotebookSortOrderBa, @NotebookSortOrderFo, @IncludeInApptNotebookSs, "& _ 
                "@IncludeInApptNotebookSa, @Upload, @Uploaded, @IncludeInApptNotebookSc, @Include"& _ 
                "InApptNotebookBa, @IncludeInApptNotebookFo, @NotebookSortOrderSc, @SundayWork, @"& _ 
                "SundayStartTime, @SundayEndTime, @MondayWork, @MondayStartTime, @MondayEndTime, "& _ 
                "@TuesdayWork, @TuesdayStartTime, @TuesdayEndTime, @WednesdayWork, @WednesdayStart"& _ 
                "Time, @WednesdayEndTime, @ThursdayWork, @ThursdayStartTime, @ThursdayEndTime, @Fr"& _ 
                "idayWork, @FridayStartTime, @FridayEndTime, @SaturdayWork, @SaturdayStartTime, @S"& _ 
                "aturdayEndTime, @SundayOnlineWork, @SundayOnlineStartTime, @SundayOnlineEndTime, "& _ 
                "@MondayOnlineWork, @MondayOnlineStartTime, @MondayOnlineEndTime, @TuesdayOnlineW"& _ 
                "ork, @TuesdayOnlineStartTime, @TuesdayOnlineEndTime, @WednesdayOnlineWork, @Wedn"& _ 
                "esdayOnlineStartTime, @WednesdayOnlineEndTime, @ThursdayOnlineWork, @ThursdayOnl"& _ 
                "ineStartTime, @ThursdayOnlineEndTime, @FridayOnlineWork, @FridayOnlineStartTime, "& _ 
                "@FridayOnlineEndTime, @SaturdayOnlineWork, @SaturdayOnlineStartTime, @SaturdayOnl"& _ 
                "ineEndTime, @Location, @JobTitle, @VehicleOperator, @LicenseNumber, @OperatorClas"& _ 
                "s, @LicenseRenewalDate, @EmergencyContact1Name, @EmergencyContact1Phone, @Emergen"& _ 
                "cyContact2Name, @EmergencyContact2Phone, @TerminationDate, @LastReviewDate)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnlineCustID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineCustID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MiddleInitial", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MiddleInitial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FullName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FullName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostalCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Category", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Category", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FullAddress", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FullAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CellPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CellPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableOnline", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableOnline", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServiceCommission", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 5, "ServiceCommission", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductCommission", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 5, "ProductCommission", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageName", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImageName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoginID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LoginID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SocialSecurityNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SocialSecurityNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@XChargeMerchantID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "XChargeMerchantID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inactive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inactive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BirthDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BirthDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HireDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HireDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegularPay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegularPay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvertimePay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvertimePay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salary", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salary", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Department", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Department", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotebookSortOrderSs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotebookSortOrderSs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotebookSortOrderSa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotebookSortOrderSa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotebookSortOrderBa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotebookSortOrderBa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotebookSortOrderFo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotebookSortOrderFo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeInApptNotebookSs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeInApptNotebookSs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeInApptNotebookSa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeInApptNotebookSa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Upload", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Upload", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uploaded", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Uploaded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeInApptNotebookSc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeInApptNotebookSc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeInApptNotebookBa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeInApptNotebookBa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeInApptNotebookFo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeInApptNotebookFo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotebookSortOrderSc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotebookSortOrderSc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SundayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SundayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SundayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SundayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SundayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SundayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MondayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MondayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MondayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MondayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MondayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MondayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuesdayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TuesdayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuesdayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TuesdayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuesdayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TuesdayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WednesdayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WednesdayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WednesdayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WednesdayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WednesdayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WednesdayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThursdayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThursdayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThursdayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThursdayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThursdayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThursdayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FridayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FridayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FridayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FridayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FridayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FridayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaturdayWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaturdayWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaturdayStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaturdayStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaturdayEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaturdayEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SundayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SundayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SundayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SundayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SundayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SundayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MondayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MondayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MondayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MondayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MondayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MondayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuesdayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TuesdayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuesdayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TuesdayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuesdayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TuesdayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WednesdayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WednesdayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WednesdayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WednesdayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WednesdayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WednesdayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThursdayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThursdayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThursdayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThursdayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThursdayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThursdayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FridayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FridayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FridayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FridayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FridayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FridayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaturdayOnlineWork", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaturdayOnlineWork", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaturdayOnlineStartTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaturdayOnlineStartTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaturdayOnlineEndTime", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaturdayOnlineEndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Location", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Location", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JobTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JobTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VehicleOperator", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VehicleOperator", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicenseNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicenseNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OperatorClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperatorClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicenseRenewalDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicenseRenewalDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmergencyContact1Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmergencyContact1Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmergencyContact1Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmergencyContact1Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmergencyContact2Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmergencyContact2Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmergencyContact2Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmergencyContact2Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminationDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminationDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastReviewDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastReviewDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.Smart_Salon_Manager.My.MySettings.Default.CalvaTorDataSet
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, OnlineCustID, FirstName, MiddleInitial, LastName, FullName, Address, C"& _ 
                "ity, State, PostalCode, Category, FullAddress, HomePhone, CellPhone, Email, Ena"& _ 
                "bleOnline, ServiceCommission, ProductCommission, ImageName, Password, LoginID, S"& _ 
                "ocialSecurityNumber, AppID, PIN, XChargeMerchantID, Inactive, BirthDate, HireDat"& _ 
                "e, RegularPay, OvertimePay, Salary, PayPeriod, PayType, Status, Department, Noteb"& _ 
                "ookSortOrderSs, NotebookSortOrderSa, NotebookSortOrderBa, NotebookSortOrderFo, I"& _ 
                "ncludeInApptNotebookSs, IncludeInApptNotebookSa, Upload, Uploaded, IncludeInAppt"& _ 
                "NotebookSc, IncludeInApptNotebookBa, IncludeInApptNotebookFo, NotebookSortOrderSc"& _ 
                ", SundayWork, SundayStartTime, SundayEndTime, MondayWork, MondayStartTime, Monday"& _ 
                "EndTime, TuesdayWork, TuesdayStartTime, TuesdayEndTime, WednesdayWork, WednesdayS"& _ 
                "tartTime, WednesdayEndTime, ThursdayWork, ThursdayStartTime, ThursdayEndTime, Fri"& _ 
                "dayWork, FridayStartTime, FridayEndTime, SaturdayWork, SaturdayStartTime, Saturda"& _ 
                "yEndTime, SundayOnlineWork, SundayOnlineStartTime, SundayOnlineEndTime, MondayOnl"& _ 
                "ineWork, MondayOnlineStartTime, MondayOnlineEndTime, TuesdayOnlineWork, TuesdayOn"& _ 
                "lineStartTime, TuesdayOnlineEndTime, WednesdayOnlineWork, WednesdayOnlineStartTim"& _ 
                "e, WednesdayOnlineEndTime, ThursdayOnlineWork, ThursdayOnlineStartTime, ThursdayO"& _ 
                "nlineEndTime, FridayOnlineWork, FridayOnlineStartTime, FridayOnlineEndTime, Satur"& _ 
                "dayOnlineWork, SaturdayOnlineStartTime, SaturdayOnlineEndTime, Location, JobTitle"& _ 
                ", VehicleOperator, LicenseNumber, OperatorClass, LicenseRenewalDate, EmergencyCo"& _ 
                "ntact1Name, EmergencyContact1Phone, EmergencyContact2Name, EmergencyContact2Phone"& _ 
                ", TerminationDate, LastReviewDate FROM dbo.EmployeesMain"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CalvaTorDataSetSQL.EmployeesMainDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As CalvaTorDataSetSQL.EmployeesMainDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CalvaTorDataSetSQL.EmployeesMainDataTable = New CalvaTorDataSetSQL.EmployeesMainDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CalvaTorDataSetSQL.EmployeesMainDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CalvaTorDataSetSQL) As Integer
            Return Me.Adapter.Update(dataSet, "EmployeesMain")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal OnlineCustID As Global.System.Nullable(Of Integer), ByVal FirstName As String, ByVal MiddleInitial As String, ByVal LastName As String, ByVal FullName As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal PostalCode As String, ByVal Category As String, ByVal FullAddress As String, ByVal HomePhone As String, ByVal CellPhone As String, ByVal Email As String, ByVal EnableOnline As Global.System.Nullable(Of Boolean), ByVal ServiceCommission As Global.System.Nullable(Of Decimal), ByVal ProductCommission As Global.System.Nullable(Of Decimal), ByVal ImageName As String, ByVal Password As String, ByVal LoginID As String, ByVal SocialSecurityNumber As String, ByVal AppID As String, ByVal PIN As String, ByVal XChargeMerchantID As String, ByVal Inactive As Global.System.Nullable(Of Boolean), ByVal BirthDate As Global.System.Nullable(Of Date), ByVal HireDate As Global.System.Nullable(Of Date), ByVal RegularPay As Global.System.Nullable(Of Integer), ByVal OvertimePay As Global.System.Nullable(Of Integer), ByVal Salary As Global.System.Nullable(Of Integer), ByVal PayPeriod As String, ByVal PayType As String, ByVal Status As String, ByVal Department As String, ByVal NotebookSortOrderSs As Global.System.Nullable(Of Integer), ByVal NotebookSortOrderSa As Global.System.Nullable(Of Integer), ByVal NotebookSortOrderBa As Global.System.Nullable(Of Integer), ByVal NotebookSortOrderFo As Global.System.Nullable(Of Integer), ByVal IncludeInApptNotebookSs As Global.System.Nullable(Of Boolean), ByVal IncludeInApptNotebookSa As Global.System.Nullable(Of Boolean), ByVal Upload As Global.System.Nullable(Of Boolean), ByVal Uploaded As Global.System.Nullable(Of Boolean), ByVal IncludeInApptNotebookSc As Global.System.Nullable(Of Boolean), ByVal IncludeInApptNotebookBa As Global.System.Nullable(Of Boolean), ByVal IncludeInApptNotebookFo As Global.System.Nullable(Of Boolean), ByVal NotebookSortOrderSc As Global.System.Nullable(Of Integer), ByVal SundayWork As Global.System.Nullable(Of Boolean), ByVal SundayStartTime As String, ByVal SundayEndTime As String, ByVal MondayWork As Global.System.Nullable(Of Boolean), ByVal MondayStartTime As String, ByVal MondayEndTime As String, ByVal TuesdayWork As Global.System.Nullable(Of Boolean), ByVal TuesdayStartTime As String, ByVal TuesdayEndTime As String, ByVal WednesdayWork As Global.System.Nullable(Of Boolean), ByVal WednesdayStartTime As String, ByVal WednesdayEndTime As String, ByVal ThursdayWork As Global.System.Nullable(Of Boolean), ByVal ThursdayStartTime As String, ByVal ThursdayEndTime As String, ByVal FridayWork As Global.System.Nullable(Of Boolean), ByVal FridayStartTime As String, ByVal FridayEndTime As String, ByVal SaturdayWork As Global.System.Nullable(Of Boolean), ByVal SaturdayStartTime As String, ByVal SaturdayEndTime As String, ByVal SundayOnlineWork As Global.System.Nullable(Of Boolean), ByVal SundayOnlineStartTime As String, ByVal SundayOnlineEndTime As String, ByVal MondayOnlineWork As Global.System.Nullable(Of Boolean), ByVal MondayOnlineStartTime As String, ByVal MondayOnlineEndTime As String, ByVal TuesdayOnlineWork As Global.System.Nullable(Of Boolean), ByVal TuesdayOnlineStartTime As String, ByVal TuesdayOnlineEndTime As String, ByVal WednesdayOnlineWork As Global.System.Nullable(Of Boolean), ByVal WednesdayOnlineStartTime As String, ByVal WednesdayOnlineEndTime As String, ByVal ThursdayOnlineWork As Global.System.Nullable(Of Boolean), ByVal ThursdayOnlineStartTime As String, ByVal ThursdayOnlineEndTime As String, ByVal FridayOnlineWork As Global.System.Nullable(Of Boolean), ByVal FridayOnlineStartTime As String, ByVal FridayOnlineEndTime As String, ByVal SaturdayOnlineWork As Global.System.Nullable(Of Boolean), ByVal SaturdayOnlineStartTime As String, ByVal SaturdayOnlineEndTime As String, ByVal Location As String, ByVal JobTitle As String, ByVal VehicleOperator As Global.System.Nullable(Of Boolean), ByVal LicenseNumber As String, ByVal OperatorClass As String, ByVal LicenseRenewalDate As Global.System.Nullable(Of Date), ByVal EmergencyContact1Name As String, ByVal EmergencyContact1Phone As String, ByVal EmergencyContact2Name As String, ByVal EmergencyContact2Phone As String, ByVal TerminationDate As Global.System.Nullable(Of Date), ByVal LastReviewDate As Global.System.Nullable(Of Date)) As Integer
            If (OnlineCustID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(OnlineCustID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FirstName,String)
            End If
            If (MiddleInitial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MiddleInitial,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LastName,String)
            End If
            If (FullName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FullName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(State,String)
            End If
            If (PostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PostalCode,String)
            End If
            If (Category Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Category,String)
            End If
            If (FullAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FullAddress,String)
            End If
            If (HomePhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(HomePhone,String)
            End If
            If (CellPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CellPhone,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Email,String)
            End If
            If (EnableOnline.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(EnableOnline.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ServiceCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ServiceCommission.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ProductCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ProductCommission.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ImageName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ImageName,String)
            End If
            If (Password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Password,String)
            End If
            If (LoginID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(LoginID,String)
            End If
            If (SocialSecurityNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SocialSecurityNumber,String)
            End If
            If (AppID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AppID,String)
            End If
            If (PIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PIN,String)
            End If
            If (XChargeMerchantID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(XChargeMerchantID,String)
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (BirthDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(BirthDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (HireDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(HireDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (RegularPay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(RegularPay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OvertimePay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(OvertimePay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Salary.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Salary.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PayPeriod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PayPeriod,String)
            End If
            If (PayType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PayType,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Status,String)
            End If
            If (Department Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Department,String)
            End If
            If (NotebookSortOrderSs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(NotebookSortOrderSs.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (NotebookSortOrderSa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(NotebookSortOrderSa.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (NotebookSortOrderBa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(NotebookSortOrderBa.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (NotebookSortOrderFo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(NotebookSortOrderFo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (IncludeInApptNotebookSs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(IncludeInApptNotebookSs.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (IncludeInApptNotebookSa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(IncludeInApptNotebookSa.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Upload.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Upload.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Uploaded.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Uploaded.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (IncludeInApptNotebookSc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(IncludeInApptNotebookSc.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (IncludeInApptNotebookBa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(IncludeInApptNotebookBa.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (IncludeInApptNotebookFo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(IncludeInApptNotebookFo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (NotebookSortOrderSc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(NotebookSortOrderSc.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SundayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SundayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SundayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SundayStartTime,String)
            End If
            If (SundayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SundayEndTime,String)
            End If
            If (MondayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MondayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MondayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MondayStartTime,String)
            End If
            If (MondayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MondayEndTime,String)
            End If
            If (TuesdayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TuesdayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TuesdayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TuesdayStartTime,String)
            End If
            If (TuesdayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TuesdayEndTime,String)
            End If
            If (WednesdayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(WednesdayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (WednesdayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(WednesdayStartTime,String)
            End If
            If (WednesdayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(WednesdayEndTime,String)
            End If
            If (ThursdayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ThursdayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ThursdayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ThursdayStartTime,String)
            End If
            If (ThursdayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ThursdayEndTime,String)
            End If
            If (FridayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(FridayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (FridayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(FridayStartTime,String)
            End If
            If (FridayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(FridayEndTime,String)
            End If
            If (SaturdayWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(SaturdayWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (SaturdayStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(SaturdayStartTime,String)
            End If
            If (SaturdayEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(SaturdayEndTime,String)
            End If
            If (SundayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(SundayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (SundayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(SundayOnlineStartTime,String)
            End If
            If (SundayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(SundayOnlineEndTime,String)
            End If
            If (MondayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(MondayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (MondayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(MondayOnlineStartTime,String)
            End If
            If (MondayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(MondayOnlineEndTime,String)
            End If
            If (TuesdayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(TuesdayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TuesdayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(TuesdayOnlineStartTime,String)
            End If
            If (TuesdayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(TuesdayOnlineEndTime,String)
            End If
            If (WednesdayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(WednesdayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (WednesdayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(WednesdayOnlineStartTime,String)
            End If
            If (WednesdayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(WednesdayOnlineEndTime,String)
            End If
            If (ThursdayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(ThursdayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ThursdayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(ThursdayOnlineStartTime,String)
            End If
            If (ThursdayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(ThursdayOnlineEndTime,String)
            End If
            If (FridayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(FridayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (FridayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(FridayOnlineStartTime,String)
            End If
            If (FridayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(FridayOnlineEndTime,String)
            End If
            If (SaturdayOnlineWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(SaturdayOnlineWork.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (SaturdayOnlineStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(SaturdayOnlineStartTime,String)
            End If
            If (SaturdayOnlineEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(SaturdayOnlineEndTime,String)
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Location,String)
            End If
            If (JobTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(JobTitle,String)
            End If
            If (VehicleOperator.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(VehicleOperator.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (LicenseNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(LicenseNumber,String)
            End If
            If (OperatorClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(OperatorClass,String)
            End If
            If (LicenseRenewalDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(LicenseRenewalDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (EmergencyContact1Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(EmergencyContact1Name,String)
            End If
            If (EmergencyContact1Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(EmergencyContact1Phone,String)
            End If
            If (EmergencyContact2Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(EmergencyContact2Name,String)
            End If
            If (EmergencyContact2Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(EmergencyContact2Phone,String)
            End If
            If (TerminationDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(TerminationDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (LastReviewDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(LastReviewDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
