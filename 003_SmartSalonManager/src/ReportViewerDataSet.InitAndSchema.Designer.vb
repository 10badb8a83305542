Option Strict Off
Option Explicit On

Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerptCustomerLastVisit = CType(MyBase.Tables("rptCustomerLastVisit"),rptCustomerLastVisitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerLastVisit) Is Nothing) Then
                Me.tablerptCustomerLastVisit.InitVars
            End If
        End If
        Me.tableSettingsMain = CType(MyBase.Tables("SettingsMain"),SettingsMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettingsMain) Is Nothing) Then
                Me.tableSettingsMain.InitVars
            End If
        End If
        Me.tablerptNoShows = CType(MyBase.Tables("rptNoShows"),rptNoShowsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptNoShows) Is Nothing) Then
                Me.tablerptNoShows.InitVars
            End If
        End If
        Me.tablerptCustomerVisits = CType(MyBase.Tables("rptCustomerVisits"),rptCustomerVisitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerVisits) Is Nothing) Then
                Me.tablerptCustomerVisits.InitVars
            End If
        End If
        Me.tablerptEmployeeCommissions = CType(MyBase.Tables("rptEmployeeCommissions"),rptEmployeeCommissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeCommissions) Is Nothing) Then
                Me.tablerptEmployeeCommissions.InitVars
            End If
        End If
        Me.tablerptEmployeeOpenAppointments = CType(MyBase.Tables("rptEmployeeOpenAppointments"),rptEmployeeOpenAppointmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeOpenAppointments) Is Nothing) Then
                Me.tablerptEmployeeOpenAppointments.InitVars
            End If
        End If
        Me.tablerptCustomerList = CType(MyBase.Tables("rptCustomerList"),rptCustomerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerList) Is Nothing) Then
                Me.tablerptCustomerList.InitVars
            End If
        End If
        Me.tablerptEmployeeList = CType(MyBase.Tables("rptEmployeeList"),rptEmployeeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeList) Is Nothing) Then
                Me.tablerptEmployeeList.InitVars
            End If
        End If
        Me.tablerptProductsList = CType(MyBase.Tables("rptProductsList"),rptProductsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptProductsList) Is Nothing) Then
                Me.tablerptProductsList.InitVars
            End If
        End If
        Me.tablerptProductsReorder = CType(MyBase.Tables("rptProductsReorder"),rptProductsReorderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptProductsReorder) Is Nothing) Then
                Me.tablerptProductsReorder.InitVars
            End If
        End If
        Me.tablerptSuppliersList = CType(MyBase.Tables("rptSuppliersList"),rptSuppliersListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptSuppliersList) Is Nothing) Then
                Me.tablerptSuppliersList.InitVars
            End If
        End If
        Me.tablerptProductSales = CType(MyBase.Tables("rptProductSales"),rptProductSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptProductSales) Is Nothing) Then
                Me.tablerptProductSales.InitVars
            End If
        End If
        Me.tablerptSalesTicketsContaining = CType(MyBase.Tables("rptSalesTicketsContaining"),rptSalesTicketsContainingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptSalesTicketsContaining) Is Nothing) Then
                Me.tablerptSalesTicketsContaining.InitVars
            End If
        End If
        Me.tablerptServicesList = CType(MyBase.Tables("rptServicesList"),rptServicesListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptServicesList) Is Nothing) Then
                Me.tablerptServicesList.InitVars
            End If
        End If
        Me.tablerptDayClose = CType(MyBase.Tables("rptDayClose"),rptDayCloseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptDayClose) Is Nothing) Then
                Me.tablerptDayClose.InitVars
            End If
        End If
        Me.tablerptTotalsEndOfDay = CType(MyBase.Tables("rptTotalsEndOfDay"),rptTotalsEndOfDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalsEndOfDay) Is Nothing) Then
                Me.tablerptTotalsEndOfDay.InitVars
            End If
        End If
        Me.tablerptTotalTips = CType(MyBase.Tables("rptTotalTips"),rptTotalTipsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalTips) Is Nothing) Then
                Me.tablerptTotalTips.InitVars
            End If
        End If
        Me.tablerptTotalTax = CType(MyBase.Tables("rptTotalTax"),rptTotalTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalTax) Is Nothing) Then
                Me.tablerptTotalTax.InitVars
            End If
        End If
        Me.tablerptTotalSales = CType(MyBase.Tables("rptTotalSales"),rptTotalSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalSales) Is Nothing) Then
                Me.tablerptTotalSales.InitVars
            End If
        End If
        Me.tablerptDeletedAppointments = CType(MyBase.Tables("rptDeletedAppointments"),rptDeletedAppointmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptDeletedAppointments) Is Nothing) Then
                Me.tablerptDeletedAppointments.InitVars
            End If
        End If
        Me.tablerptGiftCertificates = CType(MyBase.Tables("rptGiftCertificates"),rptGiftCertificatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptGiftCertificates) Is Nothing) Then
                Me.tablerptGiftCertificates.InitVars
            End If
        End If
        Me.tablerptPaymentReceipt = CType(MyBase.Tables("rptPaymentReceipt"),rptPaymentReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptPaymentReceipt) Is Nothing) Then
                Me.tablerptPaymentReceipt.InitVars
            End If
        End If
        Me.tablerptMultipleEmployeePayroll = CType(MyBase.Tables("rptMultipleEmployeePayroll"),rptMultipleEmployeePayrollDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptMultipleEmployeePayroll) Is Nothing) Then
                Me.tablerptMultipleEmployeePayroll.InitVars
            End If
        End If
        Me.tablerptItemsList = CType(MyBase.Tables("rptItemsList"),rptItemsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptItemsList) Is Nothing) Then
                Me.tablerptItemsList.InitVars
            End If
        End If
        Me.tablerptSalesByCategory = CType(MyBase.Tables("rptSalesByCategory"),rptSalesByCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptSalesByCategory) Is Nothing) Then
                Me.tablerptSalesByCategory.InitVars
            End If
        End If
        Me.tablerptMarketingLabels = CType(MyBase.Tables("rptMarketingLabels"),rptMarketingLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptMarketingLabels) Is Nothing) Then
                Me.tablerptMarketingLabels.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ReportViewerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ReportViewerDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerptCustomerLastVisit = New rptCustomerLastVisitDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerLastVisit)
        Me.tableSettingsMain = New SettingsMainDataTable()
        MyBase.Tables.Add(Me.tableSettingsMain)
        Me.tablerptNoShows = New rptNoShowsDataTable()
        MyBase.Tables.Add(Me.tablerptNoShows)
        Me.tablerptCustomerVisits = New rptCustomerVisitsDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerVisits)
        Me.tablerptEmployeeCommissions = New rptEmployeeCommissionsDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeCommissions)
        Me.tablerptEmployeeOpenAppointments = New rptEmployeeOpenAppointmentsDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeOpenAppointments)
        Me.tablerptCustomerList = New rptCustomerListDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerList)
        Me.tablerptEmployeeList = New rptEmployeeListDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeList)
        Me.tablerptProductsList = New rptProductsListDataTable()
        MyBase.Tables.Add(Me.tablerptProductsList)
        Me.tablerptProductsReorder = New rptProductsReorderDataTable()
        MyBase.Tables.Add(Me.tablerptProductsReorder)
        Me.tablerptSuppliersList = New rptSuppliersListDataTable()
        MyBase.Tables.Add(Me.tablerptSuppliersList)
        Me.tablerptProductSales = New rptProductSalesDataTable()
        MyBase.Tables.Add(Me.tablerptProductSales)
        Me.tablerptSalesTicketsContaining = New rptSalesTicketsContainingDataTable()
        MyBase.Tables.Add(Me.tablerptSalesTicketsContaining)
        Me.tablerptServicesList = New rptServicesListDataTable()
        MyBase.Tables.Add(Me.tablerptServicesList)
        Me.tablerptDayClose = New rptDayCloseDataTable()
        MyBase.Tables.Add(Me.tablerptDayClose)
        Me.tablerptTotalsEndOfDay = New rptTotalsEndOfDayDataTable()
        MyBase.Tables.Add(Me.tablerptTotalsEndOfDay)
        Me.tablerptTotalTips = New rptTotalTipsDataTable()
        MyBase.Tables.Add(Me.tablerptTotalTips)
        Me.tablerptTotalTax = New rptTotalTaxDataTable()
        MyBase.Tables.Add(Me.tablerptTotalTax)
        Me.tablerptTotalSales = New rptTotalSalesDataTable()
        MyBase.Tables.Add(Me.tablerptTotalSales)
        Me.tablerptDeletedAppointments = New rptDeletedAppointmentsDataTable()
        MyBase.Tables.Add(Me.tablerptDeletedAppointments)
        Me.tablerptGiftCertificates = New rptGiftCertificatesDataTable()
        MyBase.Tables.Add(Me.tablerptGiftCertificates)
        Me.tablerptPaymentReceipt = New rptPaymentReceiptDataTable()
        MyBase.Tables.Add(Me.tablerptPaymentReceipt)
        Me.tablerptMultipleEmployeePayroll = New rptMultipleEmployeePayrollDataTable()
        MyBase.Tables.Add(Me.tablerptMultipleEmployeePayroll)
        Me.tablerptItemsList = New rptItemsListDataTable()
        MyBase.Tables.Add(Me.tablerptItemsList)
        Me.tablerptSalesByCategory = New rptSalesByCategoryDataTable()
        MyBase.Tables.Add(Me.tablerptSalesByCategory)
        Me.tablerptMarketingLabels = New rptMarketingLabelsDataTable()
        MyBase.Tables.Add(Me.tablerptMarketingLabels)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerLastVisit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSettingsMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptNoShows() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerVisits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptEmployeeCommissions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptEmployeeOpenAppointments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptEmployeeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptProductsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptProductsReorder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptSuppliersList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptProductSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptSalesTicketsContaining() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptServicesList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptDayClose() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalsEndOfDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalTips() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptDeletedAppointments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptGiftCertificates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptPaymentReceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptMultipleEmployeePayroll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptItemsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptSalesByCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptMarketingLabels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ReportViewerDataSet = New ReportViewerDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rptCustomerLastVisitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnLastVisit As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptCustomerLastVisit"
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
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastVisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastVisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptCustomerLastVisitRow
            Get
                Return CType(Me.Rows(index),rptCustomerLastVisitRow)
            End Get
        End Property
        
        Public Event rptCustomerLastVisitRowChanging As rptCustomerLastVisitRowChangeEventHandler
        
        Public Event rptCustomerLastVisitRowChanged As rptCustomerLastVisitRowChangeEventHandler
        
        Public Event rptCustomerLastVisitRowDeleting As rptCustomerLastVisitRowChangeEventHandler
        
        Public Event rptCustomerLastVisitRowDeleted As rptCustomerLastVisitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrptCustomerLastVisitRow(ByVal row As rptCustomerLastVisitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrptCustomerLastVisitRow(ByVal FullName As String, ByVal ContactPhone As String, ByVal LastVisit As Date, ByVal Logo1 As String, ByVal BusinessName As String) As rptCustomerLastVisitRow
            Dim rowrptCustomerLastVisitRow As rptCustomerLastVisitRow = CType(Me.NewRow,rptCustomerLastVisitRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FullName, ContactPhone, LastVisit, Logo1, BusinessName}
            rowrptCustomerLastVisitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptCustomerLastVisitRow)
            Return rowrptCustomerLastVisitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptCustomerLastVisitDataTable = CType(MyBase.Clone,rptCustomerLastVisitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptCustomerLastVisitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnLastVisit = MyBase.Columns("LastVisit")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnLastVisit = New Global.System.Data.DataColumn("LastVisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastVisit)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnFullName.MaxLength = 50
            Me.columnContactPhone.MaxLength = 50
            Me.columnLogo1.MaxLength = 536870910
            Me.columnBusinessName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrptCustomerLastVisitRow() As rptCustomerLastVisitRow
            Return CType(Me.NewRow,rptCustomerLastVisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rptCustomerLastVisitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rptCustomerLastVisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rptCustomerLastVisitRowChangedEvent) Is Nothing) Then
                RaiseEvent rptCustomerLastVisitRowChanged(Me, New rptCustomerLastVisitRowChangeEvent(CType(e.Row,rptCustomerLastVisitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rptCustomerLastVisitRowChangingEvent) Is Nothing) Then
                RaiseEvent rptCustomerLastVisitRowChanging(Me, New rptCustomerLastVisitRowChangeEvent(CType(e.Row,rptCustomerLastVisitRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
