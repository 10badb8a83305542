Namespace CalvaTorDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CustomersMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Declared WithEvents so methods of this class can handle the adapter's RowUpdating and
        ''' RowUpdated events with Handles clauses. The adapter, the connection and the command
        ''' array are all built lazily on first use. Code inside the class should go through the
        ''' Adapter, Connection and CommandCollection properties rather than the fields, which may
        ''' still be Nothing.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' ClearBeforeFill starts True, so a repeated Fill replaces the table's rows rather than
        ''' adding to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Built on first access, so creating the component costs nothing until Fill, GetData,
        ''' Update or Insert runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in this assembly can replace the connection. Reading it before any
        ''' set creates the default connection from settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before Me.Adapter is touched. If the adapter does not
                ' exist yet, reading Me.Adapter builds it, and InitAdapter then picks up this new
                ' connection through Me.Connection. The same holds for CommandCollection further
                ' down.
                Me._connection = value
                ' Each command is checked for Nothing because InitAdapter builds only
                ' InsertCommand; DeleteCommand and UpdateCommand stay Nothing.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walking CommandCollection also repoints the SELECT. Fill and GetData install
                ' CommandCollection(0) as SelectCommand on each call rather than keeping a
                ' separate copy.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Built on first read; Protected so a derived adapter can reach the SELECT at index 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When set to False, Fill adds to the rows already in the table. If the DataTable has a
        ''' primary key, rows with matching keys are refreshed in place. Without one, each Fill
        ''' appends another copy of every customer.
        ''' </summary>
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the default source name SqlDataAdapter gives an unnamed result set, so
            ' this mapping routes the SELECT's rows into CustomersMain. Every column maps to the
            ' same name. Renaming a column on either side needs this mapping, the SELECT and the
            ' INSERT changed together.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CustomersMain"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("OnlineCustID", "OnlineCustID")
            tableMapping.ColumnMappings.Add("ItemType", "ItemType")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("FullName", "FullName")
            tableMapping.ColumnMappings.Add("Category", "Category")
            tableMapping.ColumnMappings.Add("HomePhone", "HomePhone")
            tableMapping.ColumnMappings.Add("WorkPhone", "WorkPhone")
            tableMapping.ColumnMappings.Add("CellPhone", "CellPhone")
            tableMapping.ColumnMappings.Add("Pager", "Pager")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("Street", "Street")
            tableMapping.ColumnMappings.Add("Street2", "Street2")
            tableMapping.ColumnMappings.Add("Street3", "Street3")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("PostalCode", "PostalCode")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("FirstVisit", "FirstVisit")
            tableMapping.ColumnMappings.Add("Birthday", "Birthday")
            tableMapping.ColumnMappings.Add("Anniversary", "Anniversary")
            tableMapping.ColumnMappings.Add("SpecialDay", "SpecialDay")
            tableMapping.ColumnMappings.Add("Payments", "Payments")
            tableMapping.ColumnMappings.Add("Comments", "Comments")
            tableMapping.ColumnMappings.Add("CityStateZip", "CityStateZip")
            tableMapping.ColumnMappings.Add("ReferredBy", "ReferredBy")
            tableMapping.ColumnMappings.Add("TaxID", "TaxID")
            tableMapping.ColumnMappings.Add("PartsMarkup", "PartsMarkup")
            tableMapping.ColumnMappings.Add("LaborRate", "LaborRate")
            tableMapping.ColumnMappings.Add("TaxExempt", "TaxExempt")
            tableMapping.ColumnMappings.Add("Website", "Website")
            tableMapping.ColumnMappings.Add("AccountNumber", "AccountNumber")
            tableMapping.ColumnMappings.Add("BillName", "BillName")
            tableMapping.ColumnMappings.Add("BillStreet", "BillStreet")
            tableMapping.ColumnMappings.Add("BillCity", "BillCity")
            tableMapping.ColumnMappings.Add("BillState", "BillState")
            tableMapping.ColumnMappings.Add("BillPostalCode", "BillPostalCode")
            tableMapping.ColumnMappings.Add("BillChargeLimit", "BillChargeLimit")
            tableMapping.ColumnMappings.Add("BillAttention", "BillAttention")
            tableMapping.ColumnMappings.Add("BillTerms", "BillTerms")
            tableMapping.ColumnMappings.Add("TaxExemptID", "TaxExemptID")
            tableMapping.ColumnMappings.Add("Terms", "Terms")
            tableMapping.ColumnMappings.Add("EnableOnline", "EnableOnline")
            tableMapping.ColumnMappings.Add("LID", "LID")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("LastLogin", "LastLogin")
            tableMapping.ColumnMappings.Add("PreferredEmployeeID", "PreferredEmployeeID")
            tableMapping.ColumnMappings.Add("PartsDiscount", "PartsDiscount")
            tableMapping.ColumnMappings.Add("LaborDiscount", "LaborDiscount")
            tableMapping.ColumnMappings.Add("ProductDiscount", "ProductDiscount")
            tableMapping.ColumnMappings.Add("ServiceDiscount", "ServiceDiscount")
            tableMapping.ColumnMappings.Add("OtherDiscount", "OtherDiscount")
            tableMapping.ColumnMappings.Add("ImageName", "ImageName")
            tableMapping.ColumnMappings.Add("Gender", "Gender")
            tableMapping.ColumnMappings.Add("EnableApptMessage", "EnableApptMessage")
            tableMapping.ColumnMappings.Add("ApptMessage", "ApptMessage")
            tableMapping.ColumnMappings.Add("LoyaltyPoints", "LoyaltyPoints")
            tableMapping.ColumnMappings.Add("AppID", "AppID")
            tableMapping.ColumnMappings.Add("Upload", "Upload")
            tableMapping.ColumnMappings.Add("Uploaded", "Uploaded")
            tableMapping.ColumnMappings.Add("ImageNameMain", "ImageNameMain")
            tableMapping.ColumnMappings.Add("ImageNameBefore", "ImageNameBefore")
            tableMapping.ColumnMappings.Add("ImageNameAfter", "ImageNameAfter")
            tableMapping.ColumnMappings.Add("EnableCustomerApptMsg", "EnableCustomerApptMsg")
            tableMapping.ColumnMappings.Add("CustomerApptMessage", "CustomerApptMessage")
            tableMapping.ColumnMappings.Add("LoyaltyPointsExpireDate", "LoyaltyPointsExpireDate")
            ' The mapping has to be registered before Fill or Update runs, because both use it to
            ' match result columns to DataTable columns.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Only an InsertCommand is built; the adapter gets no UpdateCommand or DeleteCommand.
            ' The Update overloads can therefore send only rows in the Added state. SqlDataAdapter
            ' throws InvalidOperationException when it meets a Modified or Deleted row that has no
            ' matching command.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' ID is in the SELECT and the column mappings but not in this list, so the database
            ' has to supply it. The statement has no trailing SELECT and no output parameter.
            ' After Update, the new ID is not read back into the DataRow, and the row keeps
            ' whatever ID it held locally.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[CustomersMain] ([OnlineCustID], [ItemType], [CompanyName], [Fi"& _ 
                "rstName], [LastName], [FullName], [Category], [HomePhone], [WorkPhone], [CellPho"& _ 
                "ne], [Pager], [ContactPhone], [Street], [Street2], [Street3], [City], [State], ["& _ 
                "PostalCode], [Email], [FirstVisit], [Birthday], [Anniversary], [SpecialDay], [Pa"& _ 
                "yments], [Comments], [CityStateZip], [ReferredBy], [TaxID], [PartsMarkup], [Labo"& _ 
                "rRate], [TaxExempt], [Website], [AccountNumber], [BillName], [BillStreet], [Bill"& _ 
                "City], [BillState], [BillPostalCode], [BillChargeLimit], [BillAttention], [BillTe"& _ 
                "rms], [TaxExemptID], [Terms], [EnableOnline], [LID], [Password], [LastLogin], [P"& _ 
                "referredEmployeeID], [PartsDiscount], [LaborDiscount], [ProductDiscount], [Servic"& _ 
                "eDiscount], [OtherDiscount], [ImageName], [Gender], [EnableApptMessage], [ApptMe"& _ 
                "ssage], [LoyaltyPoints], [AppID], [Upload], [Uploaded], [ImageNameMain], [ImageN"& _ 
                "ameBefore], [ImageNameAfter], [EnableCustomerApptMsg], [CustomerApptMessage], [Lo"& _ 
                "yaltyPointsExpireDate]) VALUES (@OnlineCustID, @ItemType, @CompanyName, @FirstNa"& _ 
                "me, @LastName, @FullName, @Category, @HomePhone, @WorkPhone, @CellPhone, @Pager,"& _ 
                " @ContactPhone, @Street, @Street2, @Street3, @City, @State, @PostalCode, @Email,"& _ 
                " @FirstVisit, @Birthday, @Anniversary, @SpecialDay, @Payments, @Comments, @CityS"& _ 
                "tateZip, @ReferredBy, @TaxID, @PartsMarkup, @LaborRate, @TaxExempt, @Website, @Ac"& _ 
                "countNumber, @BillName, @BillStreet, @BillCity, @BillState, @BillPostalCode, @Bi"& _ 
                "llChargeLimit, @BillAttention, @BillTerms, @TaxExemptID, @Terms, @EnableOnline, "& _ 
                "@LID, @Password, @LastLogin, @PreferredEmployeeID, @PartsDiscount, @LaborDiscoun"& _ 
                "t, @ProductDiscount, @ServiceDiscount, @OtherDiscount, @ImageName, @Gender, @Ena"& _ 
                "bleApptMessage, @ApptMessage, @LoyaltyPoints, @AppID, @Upload, @Uploaded, @Image"& _ 
                "NameMain, @ImageNameBefore, @ImageNameAfter, @EnableCustomerApptMsg, @CustomerAp"& _ 
                "ptMessage, @LoyaltyPointsExpireDate)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets SqlClient size each parameter from the value it carries at execution.
            ' SourceColumn with DataRowVersion.Current makes Update read each row's current value
            ' from the column of the same name. Insert writes Value directly instead, and Update
            ' overwrites it from each row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnlineCustID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineCustID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FullName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FullName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Category", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Category", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HomePhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HomePhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CellPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CellPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pager", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pager", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Street", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Street2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Street3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostalCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstVisit", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstVisit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Birthday", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Birthday", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anniversary", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anniversary", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpecialDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Comments is bound as NText, like Website, the image-name columns and both
            ' appointment-message columns. Size 0 places no client-side limit on its length.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comments", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityStateZip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CityStateZip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferredBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferredBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' PartsMarkup and LaborRate are bound as NVarChar, so the caller's text is stored as
            ' given with no numeric conversion.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PartsMarkup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PartsMarkup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LaborRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LaborRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxExempt", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExempt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Website", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Website", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillStreet", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillStreet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillCity", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillCity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillState", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillState", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillPostalCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillPostalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillChargeLimit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillChargeLimit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillAttention", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillAttention", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillTerms", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillTerms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxExemptID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terms", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableOnline", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableOnline", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' LastLogin travels as NVarChar text rather than a date type, so its format is
            ' whatever the caller supplies.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreferredEmployeeID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreferredEmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PartsDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PartsDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LaborDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LaborDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServiceDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServiceDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherDiscount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageName", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImageName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gender", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gender", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableApptMessage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableApptMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApptMessage", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApptMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoyaltyPoints", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LoyaltyPoints", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Upload", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Upload", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uploaded", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Uploaded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageNameMain", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImageNameMain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageNameBefore", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImageNameBefore", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageNameAfter", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImageNameAfter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableCustomerApptMsg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableCustomerApptMsg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerApptMessage", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerApptMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoyaltyPointsExpireDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LoyaltyPointsExpireDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read from settings only when this connection is created.
            ' Later changes to the setting do not reach a connection that already exists. The
            ' connection starts closed, and nothing here opens it.
            Me._connection.ConnectionString = My.MySettings.Default.CalvaTorDataSet
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the number in New SqlCommand(0) {} is the upper bound, so this array
            ' has length 1 and holds only the SELECT at index 0. Adding another query means
            ' raising the bound.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' There is no WHERE clause, so every customer row and all 68 columns are loaded at
            ' once. The INSERT writes 67 of them, everything except ID.
            Me._commandCollection(0).CommandText = "SELECT ID, OnlineCustID, ItemType, CompanyName, FirstName, LastName, FullName, Ca"& _ 
                "tegory, HomePhone, WorkPhone, CellPhone, Pager, ContactPhone, Street, Street2, S"& _ 
                "treet3, City, State, PostalCode, Email, FirstVisit, Birthday, Anniversary, Specia"& _ 
                "lDay, Payments, Comments, CityStateZip, ReferredBy, TaxID, PartsMarkup, LaborRate"& _ 
                ", TaxExempt, Website, AccountNumber, BillName, BillStreet, BillCity, BillState, "& _ 
                "BillPostalCode, BillChargeLimit, BillAttention, BillTerms, TaxExemptID, Terms, E"& _ 
                "nableOnline, LID, Password, LastLogin, PreferredEmployeeID, PartsDiscount, Labor"& _ 
                "Discount, ProductDiscount, ServiceDiscount, OtherDiscount, ImageName, Gender, Ena"& _ 
                "bleApptMessage, ApptMessage, LoyaltyPoints, AppID, Upload, Uploaded, ImageNameMai"& _ 
                "n, ImageNameBefore, ImageNameAfter, EnableCustomerApptMsg, CustomerApptMessage, "& _ 
                "LoyaltyPointsExpireDate FROM dbo.CustomersMain"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Returns the number of rows the adapter added or refreshed, which is 0 for an empty
        ''' customer table. SqlDataAdapter opens a closed connection for the read and closes it
        ''' afterwards; a connection that was already open stays open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CalvaTorDataSet2.CustomersMainDataTable) As Integer
            ' SelectCommand is reassigned on every call. The adapter therefore always reads with
            ' the current CommandCollection(0), which the Connection setter keeps pointed at the
            ' current connection.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' Clear drops every row, including Added rows not yet saved, so pending new
                ' customers are lost unless Update runs first.
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Builds a new table on every call, so ClearBeforeFill has no effect here. A failed read
        ''' throws before any table is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As CalvaTorDataSet2.CustomersMainDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CalvaTorDataSet2.CustomersMainDataTable = New CalvaTorDataSet2.CustomersMainDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Saves the table's pending rows and returns the number of rows written; Unchanged rows
        ''' are skipped. Each saved row gets AcceptChanges, so an Added row becomes Unchanged and a
        ''' later Update does not insert it a second time. No transaction wraps the call: when one
        ''' row fails, the rows sent before it stay in the database and the exception propagates to
        ''' the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CalvaTorDataSet2.CustomersMainDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Only the CustomersMain table of the dataset is saved; other tables in it are left as
        ''' they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CalvaTorDataSet2) As Integer
            Return Me.Adapter.Update(dataSet, "CustomersMain")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array. The row must come from a
        ''' CustomersMainDataTable so its column names match the parameters' SourceColumn values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' An empty array returns 0 without touching the database. Rows are sent in array order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Sends one INSERT straight to the database through the adapter's InsertCommand. It
        ''' returns the count from ExecuteNonQuery: normally 1, or -1 when the session runs with SET
        ''' NOCOUNT ON. No DataTable is touched, so a filled CustomersMain table shows the new
        ''' customer only after the next Fill. The 67 arguments map in order onto Parameters(0) to
        ''' Parameters(66).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal OnlineCustID As Global.System.Nullable(Of Integer),  _
                    ByVal ItemType As String,  _
                    ByVal CompanyName As String,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal FullName As String,  _
                    ByVal Category As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal Pager As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal Street As String,  _
                    ByVal Street2 As String,  _
                    ByVal Street3 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal PostalCode As String,  _
                    ByVal Email As String,  _
                    ByVal FirstVisit As Global.System.Nullable(Of Date),  _
                    ByVal Birthday As Global.System.Nullable(Of Date),  _
                    ByVal Anniversary As Global.System.Nullable(Of Date),  _
                    ByVal SpecialDay As Global.System.Nullable(Of Date),  _
                    ByVal Payments As Global.System.Nullable(Of Decimal),  _
                    ByVal Comments As String,  _
                    ByVal CityStateZip As String,  _
                    ByVal ReferredBy As String,  _
                    ByVal TaxID As String,  _
                    ByVal PartsMarkup As String,  _
                    ByVal LaborRate As String,  _
                    ByVal TaxExempt As Global.System.Nullable(Of Boolean),  _
                    ByVal Website As String,  _
                    ByVal AccountNumber As String,  _
                    ByVal BillName As String,  _
                    ByVal BillStreet As String,  _
                    ByVal BillCity As String,  _
                    ByVal BillState As String,  _
                    ByVal BillPostalCode As String,  _
                    ByVal BillChargeLimit As Global.System.Nullable(Of Decimal),  _
                    ByVal BillAttention As String,  _
                    ByVal BillTerms As String,  _
                    ByVal TaxExemptID As String,  _
                    ByVal Terms As String,  _
                    ByVal EnableOnline As Global.System.Nullable(Of Boolean),  _
                    ByVal LID As String,  _
                    ByVal Password As String,  _
                    ByVal LastLogin As String,  _
                    ByVal PreferredEmployeeID As Global.System.Nullable(Of Integer),  _
                    ByVal PartsDiscount As Global.System.Nullable(Of Integer),  _
                    ByVal LaborDiscount As Global.System.Nullable(Of Integer),  _
                    ByVal ProductDiscount As Global.System.Nullable(Of Integer),  _
                    ByVal ServiceDiscount As Global.System.Nullable(Of Integer),  _
                    ByVal OtherDiscount As Global.System.Nullable(Of Integer),  _
                    ByVal ImageName As String,  _
                    ByVal Gender As String,  _
                    ByVal EnableApptMessage As Global.System.Nullable(Of Boolean),  _
                    ByVal ApptMessage As String,  _
                    ByVal LoyaltyPoints As Global.System.Nullable(Of Integer),  _
                    ByVal AppID As String,  _
                    ByVal Upload As Global.System.Nullable(Of Boolean),  _
                    ByVal Uploaded As Global.System.Nullable(Of Boolean),  _
                    ByVal ImageNameMain As String,  _
                    ByVal ImageNameBefore As String,  _
                    ByVal ImageNameAfter As String,  _
                    ByVal EnableCustomerApptMsg As Global.System.Nullable(Of Boolean),  _
                    ByVal CustomerApptMessage As String,  _
                    ByVal LoyaltyPointsExpireDate As Global.System.Nullable(Of Date)) As Integer
            ' Every value below is assigned by position, not by parameter name. Index k must match
            ' the k-th Parameters.Add in InitAdapter and the k-th column in the INSERT list. For
            ' example, Parameters(19) is @FirstVisit and Parameters(66) is
            ' @LoyaltyPointsExpireDate. Adding, removing or reordering a column means changing all
            ' three places together. Otherwise values land in the wrong columns, with no error
            ' whenever the types happen to convert.
            If (OnlineCustID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(OnlineCustID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' A Nothing string becomes SQL NULL, while a zero-length string is sent as a
            ' zero-length value. The two therefore stay distinct in the database. The same pattern
            ' repeats for every String argument below.
            If (ItemType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemType,String)
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LastName,String)
            End If
            If (FullName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(FullName,String)
            End If
            If (Category Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Category,String)
            End If
            If (HomePhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HomePhone,String)
            End If
            If (WorkPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(WorkPhone,String)
            End If
            If (CellPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CellPhone,String)
            End If
            If (Pager Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Pager,String)
            End If
            If (ContactPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ContactPhone,String)
            End If
            If (Street Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Street,String)
            End If
            If (Street2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Street2,String)
            End If
            If (Street3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Street3,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(State,String)
            End If
            If (PostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PostalCode,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Email,String)
            End If
            ' A Nullable without a value becomes SQL NULL. A Date that has a value must still fit
            ' SQL datetime, whose range is much narrower than Date. New Date or Date.MinValue
            ' therefore raises a SqlDateTime overflow when the command runs instead of storing
            ' NULL, so callers who want no date must pass Nothing. The same holds for Birthday,
            ' Anniversary, SpecialDay and LoyaltyPointsExpireDate.
            If (FirstVisit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(FirstVisit.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Birthday.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Birthday.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Anniversary.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Anniversary.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SpecialDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SpecialDay.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' Payments is bound as SQL money, which keeps four decimal places and ranges roughly
            ' between minus and plus 922 trillion. A Decimal outside that range fails when the
            ' command executes. BillChargeLimit follows the same rule.
            If (Payments.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Payments.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Comments,String)
            End If
            If (CityStateZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CityStateZip,String)
            End If
            If (ReferredBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ReferredBy,String)
            End If
            If (TaxID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TaxID,String)
            End If
            If (PartsMarkup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PartsMarkup,String)
            End If
            If (LaborRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LaborRate,String)
            End If
            If (TaxExempt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(TaxExempt.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Website Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Website,String)
            End If
            If (AccountNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(AccountNumber,String)
            End If
            If (BillName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BillName,String)
            End If
            If (BillStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BillStreet,String)
            End If
            If (BillCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BillCity,String)
            End If
            If (BillState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BillState,String)
            End If
            If (BillPostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BillPostalCode,String)
            End If
            If (BillChargeLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BillChargeLimit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BillAttention Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(BillAttention,String)
            End If
            If (BillTerms Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(BillTerms,String)
            End If
            If (TaxExemptID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(TaxExemptID,String)
            End If
            If (Terms Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Terms,String)
            End If
            If (EnableOnline.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(EnableOnline.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (LID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(LID,String)
            End If
            If (Password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Password,String)
            End If
            If (LastLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(LastLogin,String)
            End If
            If (PreferredEmployeeID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PreferredEmployeeID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PartsDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PartsDiscount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (LaborDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(LaborDiscount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ProductDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ProductDiscount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ServiceDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ServiceDiscount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (OtherDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(OtherDiscount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ImageName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ImageName,String)
            End If
            If (Gender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Gender,String)
            End If
            If (EnableApptMessage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(EnableApptMessage.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ApptMessage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ApptMessage,String)
            End If
            If (LoyaltyPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(LoyaltyPoints.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (AppID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(AppID,String)
            End If
            If (Upload.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Upload.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Uploaded.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Uploaded.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ImageNameMain Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ImageNameMain,String)
            End If
            If (ImageNameBefore Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ImageNameBefore,String)
            End If
            If (ImageNameAfter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ImageNameAfter,String)
            End If
            If (EnableCustomerApptMsg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(EnableCustomerApptMsg.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CustomerApptMessage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CustomerApptMessage,String)
            End If
            If (LoyaltyPointsExpireDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(LoyaltyPointsExpireDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before opening so the Finally block can tell whether this
            ' method opened the connection. A caller that opened the connection itself, for
            ' example to run several inserts in a row, finds it still open afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the test masks out the Open bit instead
            ' of comparing the whole value.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Fill and Update let SqlDataAdapter open and close a closed connection by itself,
                ' but ExecuteNonQuery needs an open connection, so it is opened here. If Open
                ' throws, the Try has not started yet and there is nothing to close.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' No transaction is attached, so the insert commits on its own as soon as it
                ' executes.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that started out Closed is closed again. This runs even when
                ' ExecuteNonQuery throws, so a failed insert does not leave the connection open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
