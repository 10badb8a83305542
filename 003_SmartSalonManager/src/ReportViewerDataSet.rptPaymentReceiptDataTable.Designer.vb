Option Strict Off
Option Explicit On

Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptPaymentReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event rptPaymentReceiptRowChanging As rptPaymentReceiptRowChangeEventHandler
        
        Public Event rptPaymentReceiptRowChanged As rptPaymentReceiptRowChangeEventHandler
        
        Public Event rptPaymentReceiptRowDeleting As rptPaymentReceiptRowChangeEventHandler
        
        Public Event rptPaymentReceiptRowDeleted As rptPaymentReceiptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrptPaymentReceiptRow(ByVal row As rptPaymentReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrptPaymentReceiptRow( _
                    ByVal DatePrinted As Date,  _
                    ByVal BusinessName As String,  _
                    ByVal BusinessStreet As String,  _
                    ByVal BusinessCityStatePostalCode As String,  _
                    ByVal BusinessPhoneFax As String,  _
                    ByVal BusinessEmailAddress As String,  _
                    ByVal BusinessWebsite As String,  _
                    ByVal CustomerName As String,  _
                    ByVal CustomerStreet As String,  _
                    ByVal CustomerCityStatePostalCode As String,  _
                    ByVal CustomerEmail As String,  _
                    ByVal TTLProducts As Decimal,  _
                    ByVal TTlServices As Decimal,  _
                    ByVal TTLTax1 As Decimal,  _
                    ByVal TTLTax2 As Decimal,  _
                    ByVal TTLTTL As Decimal,  _
                    ByVal PaidText As String,  _
                    ByVal Tax1Name As String,  _
                    ByVal Tax2Name As String,  _
                    ByVal Footer As String,  _
                    ByVal OrderNumber As Integer,  _
                    ByVal Qty As Decimal,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemName As String,  _
                    ByVal SinglePrice As Decimal,  _
                    ByVal TotalPrice As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal OrderType As String,  _
                    ByVal Logo1 As String,  _
                    ByVal Logo2 As String) As rptPaymentReceiptRow
            Dim rowrptPaymentReceiptRow As rptPaymentReceiptRow = CType(Me.NewRow,rptPaymentReceiptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatePrinted, BusinessName, BusinessStreet, BusinessCityStatePostalCode, BusinessPhoneFax, BusinessEmailAddress, BusinessWebsite, CustomerName, CustomerStreet, CustomerCityStatePostalCode, CustomerEmail, TTLProducts, TTlServices, TTLTax1, TTLTax2, TTLTTL, PaidText, Tax1Name, Tax2Name, Footer, OrderNumber, Qty, ItemCode, ItemName, SinglePrice, TotalPrice, Notes, OrderType, Logo1, Logo2}
            rowrptPaymentReceiptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptPaymentReceiptRow)
            Return rowrptPaymentReceiptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptPaymentReceiptDataTable = CType(MyBase.Clone,rptPaymentReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptPaymentReceiptDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDatePrinted = MyBase.Columns("DatePrinted")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnBusinessStreet = MyBase.Columns("BusinessStreet")
            Me.columnBusinessCityStatePostalCode = MyBase.Columns("BusinessCityStatePostalCode")
            Me.columnBusinessPhoneFax = MyBase.Columns("BusinessPhoneFax")
            Me.columnBusinessEmailAddress = MyBase.Columns("BusinessEmailAddress")
            Me.columnBusinessWebsite = MyBase.Columns("BusinessWebsite")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerStreet = MyBase.Columns("CustomerStreet")
            Me.columnCustomerCityStatePostalCode = MyBase.Columns("CustomerCityStatePostalCode")
            Me.columnCustomerEmail = MyBase.Columns("CustomerEmail")
            Me.columnTTLProducts = MyBase.Columns("TTLProducts")
            Me.columnTTlServices = MyBase.Columns("TTlServices")
            Me.columnTTLTax1 = MyBase.Columns("TTLTax1")
            Me.columnTTLTax2 = MyBase.Columns("TTLTax2")
            Me.columnTTLTTL = MyBase.Columns("TTLTTL")
            Me.columnPaidText = MyBase.Columns("PaidText")
            Me.columnTax1Name = MyBase.Columns("Tax1Name")
            Me.columnTax2Name = MyBase.Columns("Tax2Name")
            Me.columnFooter = MyBase.Columns("Footer")
            Me.columnOrderNumber = MyBase.Columns("OrderNumber")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnSinglePrice = MyBase.Columns("SinglePrice")
            Me.columnTotalPrice = MyBase.Columns("TotalPrice")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnOrderType = MyBase.Columns("OrderType")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnLogo2 = MyBase.Columns("Logo2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDatePrinted = New Global.System.Data.DataColumn("DatePrinted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePrinted)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnBusinessStreet = New Global.System.Data.DataColumn("BusinessStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessStreet)
            Me.columnBusinessCityStatePostalCode = New Global.System.Data.DataColumn("BusinessCityStatePostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessCityStatePostalCode)
            Me.columnBusinessPhoneFax = New Global.System.Data.DataColumn("BusinessPhoneFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessPhoneFax)
            Me.columnBusinessEmailAddress = New Global.System.Data.DataColumn("BusinessEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessEmailAddress)
            Me.columnBusinessWebsite = New Global.System.Data.DataColumn("BusinessWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessWebsite)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerStreet = New Global.System.Data.DataColumn("CustomerStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerStreet)
            Me.columnCustomerCityStatePostalCode = New Global.System.Data.DataColumn("CustomerCityStatePostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCityStatePostalCode)
            Me.columnCustomerEmail = New Global.System.Data.DataColumn("CustomerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerEmail)
            Me.columnTTLProducts = New Global.System.Data.DataColumn("TTLProducts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTLProducts)
            Me.columnTTlServices = New Global.System.Data.DataColumn("TTlServices", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTlServices)
            Me.columnTTLTax1 = New Global.System.Data.DataColumn("TTLTax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTLTax1)
            Me.columnTTLTax2 = New Global.System.Data.DataColumn("TTLTax2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTLTax2)
            Me.columnTTLTTL = New Global.System.Data.DataColumn("TTLTTL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTLTTL)
            Me.columnPaidText = New Global.System.Data.DataColumn("PaidText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidText)
            Me.columnTax1Name = New Global.System.Data.DataColumn("Tax1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1Name)
            Me.columnTax2Name = New Global.System.Data.DataColumn("Tax2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax2Name)
            Me.columnFooter = New Global.System.Data.DataColumn("Footer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooter)
            Me.columnOrderNumber = New Global.System.Data.DataColumn("OrderNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNumber)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnItemCode = New Global.System.Data.DataColumn("ItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCode)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnSinglePrice = New Global.System.Data.DataColumn("SinglePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinglePrice)
            Me.columnTotalPrice = New Global.System.Data.DataColumn("TotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPrice)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnOrderType = New Global.System.Data.DataColumn("OrderType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderType)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnLogo2 = New Global.System.Data.DataColumn("Logo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo2)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnBusinessName.MaxLength = 50
            Me.columnBusinessStreet.MaxLength = 50
            Me.columnBusinessCityStatePostalCode.MaxLength = 50
            Me.columnBusinessPhoneFax.MaxLength = 50
            Me.columnBusinessEmailAddress.MaxLength = 50
            Me.columnBusinessWebsite.MaxLength = 50
            Me.columnCustomerName.MaxLength = 50
            Me.columnCustomerStreet.MaxLength = 50
            Me.columnCustomerCityStatePostalCode.MaxLength = 50
            Me.columnCustomerEmail.MaxLength = 50
            Me.columnPaidText.MaxLength = 50
            Me.columnTax1Name.MaxLength = 15
            Me.columnTax2Name.MaxLength = 15
            Me.columnFooter.MaxLength = 536870910
            Me.columnItemCode.MaxLength = 50
            Me.columnItemName.MaxLength = 50
            Me.columnNotes.MaxLength = 536870910
            Me.columnOrderType.MaxLength = 20
            Me.columnLogo1.MaxLength = 536870910
            Me.columnLogo2.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrptPaymentReceiptRow() As rptPaymentReceiptRow
            Return CType(Me.NewRow,rptPaymentReceiptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptPaymentReceiptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptPaymentReceiptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rptPaymentReceiptRowChanged(Me, New rptPaymentReceiptRowChangeEvent(CType(e.Row,rptPaymentReceiptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rptPaymentReceiptRowChanging(Me, New rptPaymentReceiptRowChangeEvent(CType(e.Row,rptPaymentReceiptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rptPaymentReceiptRowDeleted(Me, New rptPaymentReceiptRowChangeEvent(CType(e.Row,rptPaymentReceiptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rptPaymentReceiptRowDeleting(Me, New rptPaymentReceiptRowChangeEvent(CType(e.Row,rptPaymentReceiptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverptPaymentReceiptRow(ByVal row As rptPaymentReceiptRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ReportViewerDataSet = New ReportViewerDataSet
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
            attribute2.FixedValue = "rptPaymentReceiptDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rptMultipleEmployeePayrollDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEmployeeID As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnRegularTime As Global.System.Data.DataColumn
        
        Private columnRegularPay As Global.System.Data.DataColumn
        
        Private columnOverTime As Global.System.Data.DataColumn
        
        Private columnOTPay As Global.System.Data.DataColumn
        
        Private columnReportStartDate As Global.System.Data.DataColumn
        
        Private columnReportEndDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptMultipleEmployeePayroll"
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
        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegularTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegularPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptMultipleEmployeePayrollRow
            Get
                Return CType(Me.Rows(index),rptMultipleEmployeePayrollRow)
            End Get
        End Property
        
        Public Event rptMultipleEmployeePayrollRowChanging As rptMultipleEmployeePayrollRowChangeEventHandler
        
        Public Event rptMultipleEmployeePayrollRowChanged As rptMultipleEmployeePayrollRowChangeEventHandler
        
        Public Event rptMultipleEmployeePayrollRowDeleting As rptMultipleEmployeePayrollRowChangeEventHandler
        
        Public Event rptMultipleEmployeePayrollRowDeleted As rptMultipleEmployeePayrollRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrptMultipleEmployeePayrollRow(ByVal row As rptMultipleEmployeePayrollRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrptMultipleEmployeePayrollRow(ByVal EmployeeID As Decimal, ByVal Employee As String, ByVal RegularTime As Decimal, ByVal RegularPay As Decimal, ByVal OverTime As Decimal, ByVal OTPay As Decimal, ByVal ReportStartDate As Date, ByVal ReportEndDate As Date) As rptMultipleEmployeePayrollRow
            Dim rowrptMultipleEmployeePayrollRow As rptMultipleEmployeePayrollRow = CType(Me.NewRow,rptMultipleEmployeePayrollRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EmployeeID, Employee, RegularTime, RegularPay, OverTime, OTPay, ReportStartDate, ReportEndDate}
            rowrptMultipleEmployeePayrollRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptMultipleEmployeePayrollRow)
            Return rowrptMultipleEmployeePayrollRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
