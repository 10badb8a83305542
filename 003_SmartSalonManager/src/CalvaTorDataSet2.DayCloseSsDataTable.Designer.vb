Partial Public Class CalvaTorDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SuppliersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SuppliersMainRowChangedEvent) Is Nothing) Then
                RaiseEvent SuppliersMainRowChanged(Me, New SuppliersMainRowChangeEvent(CType(e.Row,SuppliersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SuppliersMainRowChangingEvent) Is Nothing) Then
                RaiseEvent SuppliersMainRowChanging(Me, New SuppliersMainRowChangeEvent(CType(e.Row,SuppliersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SuppliersMainRowDeletedEvent) Is Nothing) Then
                RaiseEvent SuppliersMainRowDeleted(Me, New SuppliersMainRowChangeEvent(CType(e.Row,SuppliersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SuppliersMainRowDeletingEvent) Is Nothing) Then
                RaiseEvent SuppliersMainRowDeleting(Me, New SuppliersMainRowChangeEvent(CType(e.Row,SuppliersMainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSuppliersMainRow(ByVal row As SuppliersMainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CalvaTorDataSet2 = New CalvaTorDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SuppliersMainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class DayCloseSsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOpeningCash As Global.System.Data.DataColumn
        
        Private columnOpeningCashDate As Global.System.Data.DataColumn
        
        Private columnOpeningCashTime As Global.System.Data.DataColumn
        
        Private columnOpeningCashUser As Global.System.Data.DataColumn
        
        Private columnClosingCash As Global.System.Data.DataColumn
        
        Private columnClosingCashDate As Global.System.Data.DataColumn
        
        Private columnClosingCashTime As Global.System.Data.DataColumn
        
        Private columnCashSales As Global.System.Data.DataColumn
        
        Private columnCreditCardSales As Global.System.Data.DataColumn
        
        Private columnCheckSales As Global.System.Data.DataColumn
        
        Private columnProductSales As Global.System.Data.DataColumn
        
        Private columnServiceSales As Global.System.Data.DataColumn
        
        Private columnVariance As Global.System.Data.DataColumn
        
        Private columnOpeningCashDateTime As Global.System.Data.DataColumn
        
        Private columnServicePackageSales As Global.System.Data.DataColumn
        
        Private columnClosingCashDateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DayCloseSs"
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
        Public ReadOnly Property OpeningCashDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningCashDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpeningCashTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningCashTime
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
        Public ReadOnly Property ProductSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpeningCashDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningCashDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServicePackageSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicePackageSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClosingCashDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosingCashDateTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DayCloseSsRow
            Get
                Return CType(Me.Rows(index),DayCloseSsRow)
            End Get
        End Property
        
        Public Event DayCloseSsRowChanging As DayCloseSsRowChangeEventHandler
        
        Public Event DayCloseSsRowChanged As DayCloseSsRowChangeEventHandler
        
        Public Event DayCloseSsRowDeleting As DayCloseSsRowChangeEventHandler
        
        Public Event DayCloseSsRowDeleted As DayCloseSsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDayCloseSsRow(ByVal row As DayCloseSsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDayCloseSsRow( _
                    ByVal OpeningCash As Decimal,  _
                    ByVal OpeningCashDate As Date,  _
                    ByVal OpeningCashTime As Date,  _
                    ByVal OpeningCashUser As String,  _
                    ByVal ClosingCash As Decimal,  _
                    ByVal ClosingCashDate As Date,  _
                    ByVal ClosingCashTime As Date,  _
                    ByVal CashSales As Decimal,  _
                    ByVal CreditCardSales As Decimal,  _
                    ByVal CheckSales As Decimal,  _
                    ByVal ProductSales As Decimal,  _
                    ByVal ServiceSales As Decimal,  _
                    ByVal Variance As Decimal,  _
                    ByVal OpeningCashDateTime As Date,  _
                    ByVal ServicePackageSales As Decimal,  _
                    ByVal ClosingCashDateTime As Date) As DayCloseSsRow
            Dim rowDayCloseSsRow As DayCloseSsRow = CType(Me.NewRow,DayCloseSsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OpeningCash, OpeningCashDate, OpeningCashTime, OpeningCashUser, ClosingCash, ClosingCashDate, ClosingCashTime, CashSales, CreditCardSales, CheckSales, ProductSales, ServiceSales, Variance, OpeningCashDateTime, ServicePackageSales, ClosingCashDateTime}
            rowDayCloseSsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDayCloseSsRow)
            Return rowDayCloseSsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DayCloseSsDataTable = CType(MyBase.Clone,DayCloseSsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DayCloseSsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOpeningCash = MyBase.Columns("OpeningCash")
            Me.columnOpeningCashDate = MyBase.Columns("OpeningCashDate")
            Me.columnOpeningCashTime = MyBase.Columns("OpeningCashTime")
            Me.columnOpeningCashUser = MyBase.Columns("OpeningCashUser")
            Me.columnClosingCash = MyBase.Columns("ClosingCash")
            Me.columnClosingCashDate = MyBase.Columns("ClosingCashDate")
            Me.columnClosingCashTime = MyBase.Columns("ClosingCashTime")
            Me.columnCashSales = MyBase.Columns("CashSales")
            Me.columnCreditCardSales = MyBase.Columns("CreditCardSales")
            Me.columnCheckSales = MyBase.Columns("CheckSales")
            Me.columnProductSales = MyBase.Columns("ProductSales")
            Me.columnServiceSales = MyBase.Columns("ServiceSales")
            Me.columnVariance = MyBase.Columns("Variance")
            Me.columnOpeningCashDateTime = MyBase.Columns("OpeningCashDateTime")
            Me.columnServicePackageSales = MyBase.Columns("ServicePackageSales")
            Me.columnClosingCashDateTime = MyBase.Columns("ClosingCashDateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOpeningCash = New Global.System.Data.DataColumn("OpeningCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCash)
            Me.columnOpeningCashDate = New Global.System.Data.DataColumn("OpeningCashDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCashDate)
            Me.columnOpeningCashTime = New Global.System.Data.DataColumn("OpeningCashTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCashTime)
            Me.columnOpeningCashUser = New Global.System.Data.DataColumn("OpeningCashUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCashUser)
            Me.columnClosingCash = New Global.System.Data.DataColumn("ClosingCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCash)
            Me.columnClosingCashDate = New Global.System.Data.DataColumn("ClosingCashDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCashDate)
            Me.columnClosingCashTime = New Global.System.Data.DataColumn("ClosingCashTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCashTime)
            Me.columnCashSales = New Global.System.Data.DataColumn("CashSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashSales)
            Me.columnCreditCardSales = New Global.System.Data.DataColumn("CreditCardSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardSales)
            Me.columnCheckSales = New Global.System.Data.DataColumn("CheckSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckSales)
            Me.columnProductSales = New Global.System.Data.DataColumn("ProductSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductSales)
            Me.columnServiceSales = New Global.System.Data.DataColumn("ServiceSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceSales)
            Me.columnVariance = New Global.System.Data.DataColumn("Variance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariance)
            Me.columnOpeningCashDateTime = New Global.System.Data.DataColumn("OpeningCashDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningCashDateTime)
            Me.columnServicePackageSales = New Global.System.Data.DataColumn("ServicePackageSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicePackageSales)
            Me.columnClosingCashDateTime = New Global.System.Data.DataColumn("ClosingCashDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingCashDateTime)
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnOpeningCashUser.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDayCloseSsRow() As DayCloseSsRow
            Return CType(Me.NewRow,DayCloseSsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DayCloseSsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DayCloseSsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DayCloseSsRowChangedEvent) Is Nothing) Then
                RaiseEvent DayCloseSsRowChanged(Me, New DayCloseSsRowChangeEvent(CType(e.Row,DayCloseSsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DayCloseSsRowChangingEvent) Is Nothing) Then
                RaiseEvent DayCloseSsRowChanging(Me, New DayCloseSsRowChangeEvent(CType(e.Row,DayCloseSsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DayCloseSsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DayCloseSsRowDeleted(Me, New DayCloseSsRowChangeEvent(CType(e.Row,DayCloseSsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DayCloseSsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DayCloseSsRowDeleting(Me, New DayCloseSsRowChangeEvent(CType(e.Row,DayCloseSsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDayCloseSsRow(ByVal row As DayCloseSsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CalvaTorDataSet2 = New CalvaTorDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DayCloseSsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class TipsMainSsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDatePurchased As Global.System.Data.DataColumn
        
        Private columnTicketsMainID As Global.System.Data.DataColumn
        
        Private columnEmployeeID As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Public Event TipsMainSsRowChanging As TipsMainSsRowChangeEventHandler
        
        Public Event TipsMainSsRowChanged As TipsMainSsRowChangeEventHandler
        
        Public Event TipsMainSsRowDeleting As TipsMainSsRowChangeEventHandler
        
        Public Event TipsMainSsRowDeleted As TipsMainSsRowChangeEventHandler
        
    End Class
    
End Class
