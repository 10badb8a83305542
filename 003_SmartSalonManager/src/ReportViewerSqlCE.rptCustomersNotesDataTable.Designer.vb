Option Strict Off
Option Explicit On

Partial Public Class ReportViewerSqlCE
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rptCustomersNotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSubject As Global.System.Data.DataColumn
        
        Private columnDetails As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptCustomersNotes"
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
        Public ReadOnly Property SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetails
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptCustomersNotesRow
            Get
                Return CType(Me.Rows(index),rptCustomersNotesRow)
            End Get
        End Property
        
        Public Event rptCustomersNotesRowChanging As rptCustomersNotesRowChangeEventHandler
        
        Public Event rptCustomersNotesRowChanged As rptCustomersNotesRowChangeEventHandler
        
        Public Event rptCustomersNotesRowDeleting As rptCustomersNotesRowChangeEventHandler
        
        Public Event rptCustomersNotesRowDeleted As rptCustomersNotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrptCustomersNotesRow(ByVal row As rptCustomersNotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrptCustomersNotesRow(ByVal Subject As String, ByVal Details As String) As rptCustomersNotesRow
            Dim rowrptCustomersNotesRow As rptCustomersNotesRow = CType(Me.NewRow,rptCustomersNotesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Subject, Details}
            rowrptCustomersNotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptCustomersNotesRow)
            Return rowrptCustomersNotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptCustomersNotesDataTable = CType(MyBase.Clone,rptCustomersNotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptCustomersNotesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnDetails = MyBase.Columns("Details")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnDetails = New Global.System.Data.DataColumn("Details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetails)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnSubject.MaxLength = 75
            Me.columnDetails.MaxLength = 536870911
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrptCustomersNotesRow() As rptCustomersNotesRow
            Return CType(Me.NewRow,rptCustomersNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptCustomersNotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptCustomersNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rptCustomersNotesRowChanged(Me, New rptCustomersNotesRowChangeEvent(CType(e.Row,rptCustomersNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rptCustomersNotesRowChanging(Me, New rptCustomersNotesRowChangeEvent(CType(e.Row,rptCustomersNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rptCustomersNotesRowDeleted(Me, New rptCustomersNotesRowChangeEvent(CType(e.Row,rptCustomersNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rptCustomersNotesRowDeleting(Me, New rptCustomersNotesRowChangeEvent(CType(e.Row,rptCustomersNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverptCustomersNotesRow(ByVal row As rptCustomersNotesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReportViewerSqlCE = New ReportViewerSqlCE()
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
            attribute2.FixedValue = "rptCustomersNotesDataTable"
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
    
    Partial Public Class rptApptSingleEmployeeScheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReportViewerSqlCE = New ReportViewerSqlCE()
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
            attribute2.FixedValue = "rptApptSingleEmployeeScheduleDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rptCustomerLastVisitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptCustomerLastVisit = CType(Me.Table,rptCustomerLastVisitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptCustomerLastVisit.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastVisit() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.LastVisitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastVisit' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.LastVisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.BusinessNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rptDeletedAppointmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptDeletedAppointments As rptDeletedAppointmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptDeletedAppointments = CType(Me.Table,rptDeletedAppointmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptDeletedAppointments.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptDeletedAppointments.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptDeletedAppointments.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'rptDeletedAppointments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDeletedAppointments.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDeletedAppointments.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'rptDeletedAppointments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDeletedAppointments.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDeletedAppointments.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'rptDeletedAppointments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDeletedAppointments.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Service1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDeletedAppointments.Service1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Service1Name' in table 'rptDeletedAppointments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDeletedAppointments.Service1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDeletedAppointments.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptDeletedAppointments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDeletedAppointments.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tablerptDeletedAppointments.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tablerptDeletedAppointments.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablerptDeletedAppointments.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tablerptDeletedAppointments.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablerptDeletedAppointments.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablerptDeletedAppointments.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsService1NameNull() As Boolean
            Return Me.IsNull(Me.tablerptDeletedAppointments.Service1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetService1NameNull()
            Me(Me.tablerptDeletedAppointments.Service1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptDeletedAppointments.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptDeletedAppointments.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptEmployeeListRowChangeEventHandler(ByVal sender As Object, ByVal e As rptEmployeeListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptEmployeeOpenAppointmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As rptEmployeeOpenAppointmentsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptGiftCertificatesRowChangeEventHandler(ByVal sender As Object, ByVal e As rptGiftCertificatesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptMarketingLabelsRowChangeEventHandler(ByVal sender As Object, ByVal e As rptMarketingLabelsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptMultipleEmployeePayrollRowChangeEventHandler(ByVal sender As Object, ByVal e As rptMultipleEmployeePayrollRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptNoShowsRowChangeEventHandler(ByVal sender As Object, ByVal e As rptNoShowsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptPaymentReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As rptPaymentReceiptRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptProductSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As rptProductSalesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptProductsListRowChangeEventHandler(ByVal sender As Object, ByVal e As rptProductsListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptProductsReorderRowChangeEventHandler(ByVal sender As Object, ByVal e As rptProductsReorderRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptReturnRowChangeEventHandler(ByVal sender As Object, ByVal e As rptReturnRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptSalesByCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As rptSalesByCategoryRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptSalesTicketsContainingRowChangeEventHandler(ByVal sender As Object, ByVal e As rptSalesTicketsContainingRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptServicesListRowChangeEventHandler(ByVal sender As Object, ByVal e As rptServicesListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptSuppliersListRowChangeEventHandler(ByVal sender As Object, ByVal e As rptSuppliersListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptTotalSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTotalSalesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptTotalTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTotalTaxRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptTotalTipsRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTotalTipsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events.
    '''</summary>
    Public Delegate Sub rptTotalsEndOfDayRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTotalsEndOfDayRowChangeEvent)
    
End Class
