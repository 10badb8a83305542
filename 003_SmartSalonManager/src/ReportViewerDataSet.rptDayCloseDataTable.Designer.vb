Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class rptDayCloseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOpeningCash As Global.System.Data.DataColumn
        
        Private columnOpeningCashUser As Global.System.Data.DataColumn
        
        Private columnClosingCash As Global.System.Data.DataColumn
        
        Private columnClosingCashDate As Global.System.Data.DataColumn
        
        Private columnClosingCashTime As Global.System.Data.DataColumn
        
        Private columnCashSales As Global.System.Data.DataColumn
        
        Private columnCreditCardSales As Global.System.Data.DataColumn
        
        Private columnCheckSales As Global.System.Data.DataColumn
        
        Private columnServiceSales As Global.System.Data.DataColumn
        
        Private columnServicePackageSales As Global.System.Data.DataColumn
        
        Private columnVariance As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnTotalSales As Global.System.Data.DataColumn
        
        Private columnTotalTax1 As Global.System.Data.DataColumn
        
        Private columnTotalTax2 As Global.System.Data.DataColumn
        
        Private columnTotalSalesPlusTax As Global.System.Data.DataColumn
        
        Private columnTotalSales2 As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnProductSales As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptDayClose"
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
        Public ReadOnly Property OpeningCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpeningCashUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningCashUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClosingCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosingCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClosingCashDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosingCashDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClosingCashTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosingCashTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditCardSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditCardSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServicePackageSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicePackageSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalTax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalTax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalSalesPlusTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesPlusTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalSales2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSales2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductSales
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptDayCloseRow
            Get
                Return CType(Me.Rows(index),rptDayCloseRow)
            End Get
        End Property
        
        Public Event rptDayCloseRowChanging As rptDayCloseRowChangeEventHandler
        
        Public Event rptDayCloseRowChanged As rptDayCloseRowChangeEventHandler
        
        Public Event rptDayCloseRowDeleting As rptDayCloseRowChangeEventHandler
        
        Public Event rptDayCloseRowDeleted As rptDayCloseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrptDayCloseRow(ByVal row As rptDayCloseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrptDayCloseRow( _
                    ByVal OpeningCash As Decimal,  _
                    ByVal OpeningCashUser As String,  _
                    ByVal ClosingCash As Decimal,  _
                    ByVal ClosingCashDate As Date,  _
                    ByVal ClosingCashTime As String,  _
                    ByVal CashSales As Decimal,  _
                    ByVal CreditCardSales As Decimal,  _
                    ByVal CheckSales As Decimal,  _
                    ByVal ServiceSales As Decimal,  _
                    ByVal ServicePackageSales As Decimal,  _
                    ByVal Variance As Decimal,  _
                    ByVal CompanyName As String,  _
                    ByVal TotalSales As Decimal,  _
                    ByVal TotalTax1 As Decimal,  _
                    ByVal TotalTax2 As Decimal,  _
                    ByVal TotalSalesPlusTax As Decimal,  _
                    ByVal TotalSales2 As Decimal,  _
                    ByVal BusinessName As String,  _
                    ByVal Logo1 As String,  _
                    ByVal ProductSales As Decimal) As rptDayCloseRow
            Dim rptDayCloseRowrptDayCloseRow As rptDayCloseRow = CType(Me.NewRow,rptDayCloseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OpeningCash, OpeningCashUser, ClosingCash, ClosingCashDate, ClosingCashTime, CashSales, CreditCardSales, CheckSales, ServiceSales, ServicePackageSales, Variance, CompanyName, TotalSales, TotalTax1, TotalTax2, TotalSalesPlusTax, TotalSales2, BusinessName, Logo1, ProductSales}
            rptDayCloseRowrptDayCloseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rptDayCloseRowrptDayCloseRow)
            Return rptDayCloseRowrptDayCloseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptDayCloseDataTable = CType(MyBase.Clone,rptDayCloseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptDayCloseDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOpeningCash = MyBase.Columns("OpeningCash")
            Me.columnOpeningCashUser = MyBase.Columns("OpeningCashUser")
            Me.columnClosingCash = MyBase.Columns("ClosingCash")
            Me.columnClosingCashDate = MyBase.Columns("ClosingCashDate")
            Me.columnClosingCashTime = MyBase.Columns("ClosingCashTime")
            Me.columnCashSales = MyBase.Columns("CashSales")
            Me.columnCreditCardSales = MyBase.Columns("CreditCardSales")
            Me.columnCheckSales = MyBase.Columns("CheckSales")
            Me.columnServiceSales = MyBase.Columns("ServiceSales")
            Me.columnServicePackageSales = MyBase.Columns("ServicePackageSales")
            Me.columnVariance = MyBase.Columns("Variance")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnTotalSales = MyBase.Columns("TotalSales")
            Me.columnTotalTax1 = MyBase.Columns("TotalTax1")
            Me.columnTotalTax2 = MyBase.Columns("TotalTax2")
            Me.columnTotalSalesPlusTax = MyBase.Columns("TotalSalesPlusTax")
            Me.columnTotalSales2 = MyBase.Columns("TotalSales2")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnProductSales = MyBase.Columns("ProductSales")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOpeningCash = New Global.System.Data.DataColumn("OpeningCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCash)
            Me.columnOpeningCashUser = New Global.System.Data.DataColumn("OpeningCashUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCashUser)
            Me.columnClosingCash = New Global.System.Data.DataColumn("ClosingCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCash)
            Me.columnClosingCashDate = New Global.System.Data.DataColumn("ClosingCashDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCashDate)
            Me.columnClosingCashTime = New Global.System.Data.DataColumn("ClosingCashTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCashTime)
            Me.columnCashSales = New Global.System.Data.DataColumn("CashSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashSales)
            Me.columnCreditCardSales = New Global.System.Data.DataColumn("CreditCardSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardSales)
            Me.columnCheckSales = New Global.System.Data.DataColumn("CheckSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckSales)
            Me.columnServiceSales = New Global.System.Data.DataColumn("ServiceSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceSales)
            Me.columnServicePackageSales = New Global.System.Data.DataColumn("ServicePackageSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicePackageSales)
            Me.columnVariance = New Global.System.Data.DataColumn("Variance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariance)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnTotalSales = New Global.System.Data.DataColumn("TotalSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSales)
            Me.columnTotalTax1 = New Global.System.Data.DataColumn("TotalTax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTax1)
            Me.columnTotalTax2 = New Global.System.Data.DataColumn("TotalTax2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTax2)
            Me.columnTotalSalesPlusTax = New Global.System.Data.DataColumn("TotalSalesPlusTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSalesPlusTax)
            Me.columnTotalSales2 = New Global.System.Data.DataColumn("TotalSales2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSales2)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnProductSales = New Global.System.Data.DataColumn("ProductSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductSales)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnOpeningCashUser.MaxLength = 50
            Me.columnClosingCashTime.MaxLength = 20
            Me.columnCompanyName.MaxLength = 75
            Me.columnBusinessName.MaxLength = 50
            Me.columnLogo1.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrptDayCloseRow() As rptDayCloseRow
            Return CType(Me.NewRow,rptDayCloseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptDayCloseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptDayCloseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rptDayCloseRowChangedEvent) Is Nothing) Then
                RaiseEvent rptDayCloseRowChanged(Me, New rptDayCloseRowChangeEvent(CType(e.Row,rptDayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rptDayCloseRowChangingEvent) Is Nothing) Then
                RaiseEvent rptDayCloseRowChanging(Me, New rptDayCloseRowChangeEvent(CType(e.Row,rptDayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rptDayCloseRowDeletedEvent) Is Nothing) Then
                RaiseEvent rptDayCloseRowDeleted(Me, New rptDayCloseRowChangeEvent(CType(e.Row,rptDayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rptDayCloseRowDeletingEvent) Is Nothing) Then
                RaiseEvent rptDayCloseRowDeleting(Me, New rptDayCloseRowChangeEvent(CType(e.Row,rptDayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverptDayCloseRow(ByVal row As rptDayCloseRow)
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
            attribute2.FixedValue = "rptDayCloseDataTable"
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
    Partial Public Class rptTotalsEndOfDayDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTransactionDate As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnChecks As Global.System.Data.DataColumn
        
        Private columnCreditCard As Global.System.Data.DataColumn
        
        Private columnTips As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptTotalsEndOfDay"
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
        Public ReadOnly Property TransactionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChecksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptTotalsEndOfDayRow
            Get
                Return CType(Me.Rows(index),rptTotalsEndOfDayRow)
            End Get
        End Property
        
        Public Event rptTotalsEndOfDayRowChanging As rptTotalsEndOfDayRowChangeEventHandler
        
    End Class
    
End Class
