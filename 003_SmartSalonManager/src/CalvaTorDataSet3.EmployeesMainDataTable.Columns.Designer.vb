Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomersMainRow() As CustomersMainRow
            Return CType(Me.NewRow,CustomersMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomersMainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomersMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomersMainRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowChanged(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomersMainRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowChanging(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomersMainRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowDeleted(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomersMainRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomersMainRowDeleting(Me, New CustomersMainRowChangeEvent(CType(e.Row,CustomersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomersMainRow(ByVal row As CustomersMainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CalvaTorDataSet3 = New CalvaTorDataSet3
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomersMainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeesMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOnlineCustID As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMiddleInitial As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPostalCode As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnFullAddress As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnEnableOnline As Global.System.Data.DataColumn
        
        Private columnServiceCommission As Global.System.Data.DataColumn
        
        Private columnProductCommission As Global.System.Data.DataColumn
        
        Private columnImageName As Global.System.Data.DataColumn
        
        Private columnLoginID As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNumber As Global.System.Data.DataColumn
        
        Private columnAppID As Global.System.Data.DataColumn
        
        Private columnPIN As Global.System.Data.DataColumn
        
        Private columnXChargeMerchantID As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnBirthDate As Global.System.Data.DataColumn
        
        Private columnHireDate As Global.System.Data.DataColumn
        
        Private columnRegularPay As Global.System.Data.DataColumn
        
        Private columnOvertimePay As Global.System.Data.DataColumn
        
        Private columnSalary As Global.System.Data.DataColumn
        
        Private columnPayPeriod As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnNotebookSortOrderSs As Global.System.Data.DataColumn
        
        Private columnNotebookSortOrderSa As Global.System.Data.DataColumn
        
        Private columnNotebookSortOrderBa As Global.System.Data.DataColumn
        
        Private columnNotebookSortOrderFo As Global.System.Data.DataColumn
        
        Private columnIncludeInApptNotebookSs As Global.System.Data.DataColumn
        
        Private columnIncludeInApptNotebookSa As Global.System.Data.DataColumn
        
        Private columnUpload As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnIncludeInApptNotebookSc As Global.System.Data.DataColumn
        
        Private columnIncludeInApptNotebookBa As Global.System.Data.DataColumn
        
        Private columnIncludeInApptNotebookFo As Global.System.Data.DataColumn
        
        Private columnNotebookSortOrderSc As Global.System.Data.DataColumn
        
        Private columnSundayWork As Global.System.Data.DataColumn
        
        Private columnSundayStartTime As Global.System.Data.DataColumn
        
        Private columnSundayEndTime As Global.System.Data.DataColumn
        
        Private columnMondayWork As Global.System.Data.DataColumn
        
        Private columnMondayStartTime As Global.System.Data.DataColumn
        
        Private columnMondayEndTime As Global.System.Data.DataColumn
        
        Private columnTuesdayWork As Global.System.Data.DataColumn
        
        Private columnTuesdayStartTime As Global.System.Data.DataColumn
        
        Private columnTuesdayEndTime As Global.System.Data.DataColumn
        
        Private columnWednesdayWork As Global.System.Data.DataColumn
        
        Private columnWednesdayStartTime As Global.System.Data.DataColumn
        
        Private columnWednesdayEndTime As Global.System.Data.DataColumn
        
        Private columnThursdayWork As Global.System.Data.DataColumn
        
        Private columnThursdayStartTime As Global.System.Data.DataColumn
        
        Private columnThursdayEndTime As Global.System.Data.DataColumn
        
        Private columnFridayWork As Global.System.Data.DataColumn
        
        Private columnFridayStartTime As Global.System.Data.DataColumn
        
        Private columnFridayEndTime As Global.System.Data.DataColumn
        
        Private columnSaturdayWork As Global.System.Data.DataColumn
        
        Private columnSaturdayStartTime As Global.System.Data.DataColumn
        
        Private columnSaturdayEndTime As Global.System.Data.DataColumn
        
        Private columnSundayOnlineWork As Global.System.Data.DataColumn
        
        Private columnSundayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnSundayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnMondayOnlineWork As Global.System.Data.DataColumn
        
        Private columnMondayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnMondayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnTuesdayOnlineWork As Global.System.Data.DataColumn
        
        Private columnTuesdayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnTuesdayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnWednesdayOnlineWork As Global.System.Data.DataColumn
        
        Private columnWednesdayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnWednesdayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnThursdayOnlineWork As Global.System.Data.DataColumn
        
        Private columnThursdayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnThursdayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnFridayOnlineWork As Global.System.Data.DataColumn
        
        Private columnFridayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnFridayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnSaturdayOnlineWork As Global.System.Data.DataColumn
        
        Private columnSaturdayOnlineStartTime As Global.System.Data.DataColumn
        
        Private columnSaturdayOnlineEndTime As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnJobTitle As Global.System.Data.DataColumn
        
        Private columnVehicleOperator As Global.System.Data.DataColumn
        
        Private columnLicenseNumber As Global.System.Data.DataColumn
        
        Private columnOperatorClass As Global.System.Data.DataColumn
        
        Private columnLicenseRenewalDate As Global.System.Data.DataColumn
        
        Private columnEmergencyContact1Name As Global.System.Data.DataColumn
        
        Private columnEmergencyContact1Phone As Global.System.Data.DataColumn
        
        Private columnEmergencyContact2Name As Global.System.Data.DataColumn
        
        Private columnEmergencyContact2Phone As Global.System.Data.DataColumn
        
        Private columnTerminationDate As Global.System.Data.DataColumn
        
        Private columnLastReviewDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EmployeesMain"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnlineCustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnlineCustID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiddleInitialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleInitial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoginIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SocialSecurityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XChargeMerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXChargeMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegularPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OvertimePayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvertimePay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderSsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderSs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderSaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderSa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderBaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderBa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderFoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderFo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookSsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookSs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookSaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookSa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookScColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookSc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookBaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookBa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeInApptNotebookFoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeInApptNotebookFo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotebookSortOrderScColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotebookSortOrderSc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SundayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSundayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MondayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMondayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuesdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuesdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WednesdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWednesdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThursdayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThursdayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayOnlineStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FridayOnlineEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFridayOnlineEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayOnlineWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayOnlineWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaturdayOnlineStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayOnlineStartTime
            End Get
        End Property
        
        Public Event EmployeesMainRowChanging As EmployeesMainRowChangeEventHandler
        
        Public Event EmployeesMainRowChanged As EmployeesMainRowChangeEventHandler
        
        Public Event EmployeesMainRowDeleting As EmployeesMainRowChangeEventHandler
        
        Public Event EmployeesMainRowDeleted As EmployeesMainRowChangeEventHandler
        
    End Class
    
End Class
