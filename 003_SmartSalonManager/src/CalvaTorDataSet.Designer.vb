'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CalvaTorDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablerptGiftCertificatesmelraVio As rptGiftCertificatesmelraVioDataTable
    
    Private tableCustomersMain As CustomersMainDataTable
    
    Private tablerptCustomerLastVisitmelraVio As rptCustomerLastVisitmelraVioDataTable
    
    Private tablerptNoShowsmelraVio As rptNoShowsmelraVioDataTable
    
    Private tablerptCustomerVisitsmelraVio As rptCustomerVisitsmelraVioDataTable
    
    Private tableEmployeesMain As EmployeesMainDataTable
    
    Private tablerptEmployeeCommissionsmelraVio As rptEmployeeCommissionsmelraVioDataTable
    
    Private tableItemsMainSalon As ItemsMainSalonDataTable
    
    Private tablerptProductsReordermelraVio As rptProductsReordermelraVioDataTable
    
    Private tablerptTotalsEndOfDaymelraVio As rptTotalsEndOfDaymelraVioDataTable
    
    Private tableSuppliersMain As SuppliersMainDataTable
    
    Private tableSalesMain As SalesMainDataTable
    
    Private tableSalesItems As SalesItemsDataTable
    
    Private tableTipsMain As TipsMainDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("rptGiftCertificatesmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptGiftCertificatesmelraVioDataTable(ds.Tables("rptGiftCertificatesmelraVio")))
            End If
            If (Not (ds.Tables("CustomersMain")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersMainDataTable(ds.Tables("CustomersMain")))
            End If
            If (Not (ds.Tables("rptCustomerLastVisitmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerLastVisitmelraVioDataTable(ds.Tables("rptCustomerLastVisitmelraVio")))
            End If
            If (Not (ds.Tables("rptNoShowsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptNoShowsmelraVioDataTable(ds.Tables("rptNoShowsmelraVio")))
            End If
            If (Not (ds.Tables("rptCustomerVisitsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerVisitsmelraVioDataTable(ds.Tables("rptCustomerVisitsmelraVio")))
            End If
            If (Not (ds.Tables("EmployeesMain")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesMainDataTable(ds.Tables("EmployeesMain")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissionsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsmelraVioDataTable(ds.Tables("rptEmployeeCommissionsmelraVio")))
            End If
            If (Not (ds.Tables("ItemsMainSalon")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsMainSalonDataTable(ds.Tables("ItemsMainSalon")))
            End If
            If (Not (ds.Tables("rptProductsReordermelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsReordermelraVioDataTable(ds.Tables("rptProductsReordermelraVio")))
            End If
            If (Not (ds.Tables("rptTotalsEndOfDaymelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalsEndOfDaymelraVioDataTable(ds.Tables("rptTotalsEndOfDaymelraVio")))
            End If
            If (Not (ds.Tables("SuppliersMain")) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersMainDataTable(ds.Tables("SuppliersMain")))
            End If
            If (Not (ds.Tables("SalesMain")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMainDataTable(ds.Tables("SalesMain")))
            End If
            If (Not (ds.Tables("SalesItems")) Is Nothing) Then
                MyBase.Tables.Add(New SalesItemsDataTable(ds.Tables("SalesItems")))
            End If
            If (Not (ds.Tables("TipsMain")) Is Nothing) Then
                MyBase.Tables.Add(New TipsMainDataTable(ds.Tables("TipsMain")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptGiftCertificatesmelraVio() As rptGiftCertificatesmelraVioDataTable
        Get
            Return Me.tablerptGiftCertificatesmelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomersMain() As CustomersMainDataTable
        Get
            Return Me.tableCustomersMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerLastVisitmelraVio() As rptCustomerLastVisitmelraVioDataTable
        Get
            Return Me.tablerptCustomerLastVisitmelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptNoShowsmelraVio() As rptNoShowsmelraVioDataTable
        Get
            Return Me.tablerptNoShowsmelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerVisitsmelraVio() As rptCustomerVisitsmelraVioDataTable
        Get
            Return Me.tablerptCustomerVisitsmelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeesMain() As EmployeesMainDataTable
        Get
            Return Me.tableEmployeesMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeCommissionsmelraVio() As rptEmployeeCommissionsmelraVioDataTable
        Get
            Return Me.tablerptEmployeeCommissionsmelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItemsMainSalon() As ItemsMainSalonDataTable
        Get
            Return Me.tableItemsMainSalon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductsReordermelraVio() As rptProductsReordermelraVioDataTable
        Get
            Return Me.tablerptProductsReordermelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalsEndOfDaymelraVio() As rptTotalsEndOfDaymelraVioDataTable
        Get
            Return Me.tablerptTotalsEndOfDaymelraVio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SuppliersMain() As SuppliersMainDataTable
        Get
            Return Me.tableSuppliersMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesMain() As SalesMainDataTable
        Get
            Return Me.tableSalesMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesItems() As SalesItemsDataTable
        Get
            Return Me.tableSalesItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipsMain() As TipsMainDataTable
        Get
            Return Me.tableTipsMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CalvaTorDataSet = CType(MyBase.Clone,CalvaTorDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("rptGiftCertificatesmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptGiftCertificatesmelraVioDataTable(ds.Tables("rptGiftCertificatesmelraVio")))
            End If
            If (Not (ds.Tables("CustomersMain")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersMainDataTable(ds.Tables("CustomersMain")))
            End If
            If (Not (ds.Tables("rptCustomerLastVisitmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerLastVisitmelraVioDataTable(ds.Tables("rptCustomerLastVisitmelraVio")))
            End If
            If (Not (ds.Tables("rptNoShowsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptNoShowsmelraVioDataTable(ds.Tables("rptNoShowsmelraVio")))
            End If
            If (Not (ds.Tables("rptCustomerVisitsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerVisitsmelraVioDataTable(ds.Tables("rptCustomerVisitsmelraVio")))
            End If
            If (Not (ds.Tables("EmployeesMain")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesMainDataTable(ds.Tables("EmployeesMain")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissionsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsmelraVioDataTable(ds.Tables("rptEmployeeCommissionsmelraVio")))
            End If
            If (Not (ds.Tables("ItemsMainSalon")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsMainSalonDataTable(ds.Tables("ItemsMainSalon")))
            End If
            If (Not (ds.Tables("rptProductsReordermelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsReordermelraVioDataTable(ds.Tables("rptProductsReordermelraVio")))
            End If
            If (Not (ds.Tables("rptTotalsEndOfDaymelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalsEndOfDaymelraVioDataTable(ds.Tables("rptTotalsEndOfDaymelraVio")))
            End If
            If (Not (ds.Tables("SuppliersMain")) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersMainDataTable(ds.Tables("SuppliersMain")))
            End If
            If (Not (ds.Tables("SalesMain")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMainDataTable(ds.Tables("SalesMain")))
            End If
            If (Not (ds.Tables("SalesItems")) Is Nothing) Then
                MyBase.Tables.Add(New SalesItemsDataTable(ds.Tables("SalesItems")))
            End If
            If (Not (ds.Tables("TipsMain")) Is Nothing) Then
                MyBase.Tables.Add(New TipsMainDataTable(ds.Tables("TipsMain")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerptGiftCertificatesmelraVio = CType(MyBase.Tables("rptGiftCertificatesmelraVio"),rptGiftCertificatesmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptGiftCertificatesmelraVio) Is Nothing) Then
                Me.tablerptGiftCertificatesmelraVio.InitVars
            End If
        End If
        Me.tableCustomersMain = CType(MyBase.Tables("CustomersMain"),CustomersMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomersMain) Is Nothing) Then
                Me.tableCustomersMain.InitVars
            End If
        End If
        Me.tablerptCustomerLastVisitmelraVio = CType(MyBase.Tables("rptCustomerLastVisitmelraVio"),rptCustomerLastVisitmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerLastVisitmelraVio) Is Nothing) Then
                Me.tablerptCustomerLastVisitmelraVio.InitVars
            End If
        End If
        Me.tablerptNoShowsmelraVio = CType(MyBase.Tables("rptNoShowsmelraVio"),rptNoShowsmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptNoShowsmelraVio) Is Nothing) Then
                Me.tablerptNoShowsmelraVio.InitVars
            End If
        End If
        Me.tablerptCustomerVisitsmelraVio = CType(MyBase.Tables("rptCustomerVisitsmelraVio"),rptCustomerVisitsmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerVisitsmelraVio) Is Nothing) Then
                Me.tablerptCustomerVisitsmelraVio.InitVars
            End If
        End If
        Me.tableEmployeesMain = CType(MyBase.Tables("EmployeesMain"),EmployeesMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeesMain) Is Nothing) Then
                Me.tableEmployeesMain.InitVars
            End If
        End If
        Me.tablerptEmployeeCommissionsmelraVio = CType(MyBase.Tables("rptEmployeeCommissionsmelraVio"),rptEmployeeCommissionsmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeCommissionsmelraVio) Is Nothing) Then
                Me.tablerptEmployeeCommissionsmelraVio.InitVars
            End If
        End If
        Me.tableItemsMainSalon = CType(MyBase.Tables("ItemsMainSalon"),ItemsMainSalonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemsMainSalon) Is Nothing) Then
                Me.tableItemsMainSalon.InitVars
            End If
        End If
        Me.tablerptProductsReordermelraVio = CType(MyBase.Tables("rptProductsReordermelraVio"),rptProductsReordermelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptProductsReordermelraVio) Is Nothing) Then
                Me.tablerptProductsReordermelraVio.InitVars
            End If
        End If
        Me.tablerptTotalsEndOfDaymelraVio = CType(MyBase.Tables("rptTotalsEndOfDaymelraVio"),rptTotalsEndOfDaymelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalsEndOfDaymelraVio) Is Nothing) Then
                Me.tablerptTotalsEndOfDaymelraVio.InitVars
            End If
        End If
        Me.tableSuppliersMain = CType(MyBase.Tables("SuppliersMain"),SuppliersMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuppliersMain) Is Nothing) Then
                Me.tableSuppliersMain.InitVars
            End If
        End If
        Me.tableSalesMain = CType(MyBase.Tables("SalesMain"),SalesMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesMain) Is Nothing) Then
                Me.tableSalesMain.InitVars
            End If
        End If
        Me.tableSalesItems = CType(MyBase.Tables("SalesItems"),SalesItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesItems) Is Nothing) Then
                Me.tableSalesItems.InitVars
            End If
        End If
        Me.tableTipsMain = CType(MyBase.Tables("TipsMain"),TipsMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipsMain) Is Nothing) Then
                Me.tableTipsMain.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CalvaTorDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CalvaTorDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerptGiftCertificatesmelraVio = New rptGiftCertificatesmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptGiftCertificatesmelraVio)
        Me.tableCustomersMain = New CustomersMainDataTable()
        MyBase.Tables.Add(Me.tableCustomersMain)
        Me.tablerptCustomerLastVisitmelraVio = New rptCustomerLastVisitmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerLastVisitmelraVio)
        Me.tablerptNoShowsmelraVio = New rptNoShowsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptNoShowsmelraVio)
        Me.tablerptCustomerVisitsmelraVio = New rptCustomerVisitsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerVisitsmelraVio)
        Me.tableEmployeesMain = New EmployeesMainDataTable()
        MyBase.Tables.Add(Me.tableEmployeesMain)
        Me.tablerptEmployeeCommissionsmelraVio = New rptEmployeeCommissionsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeCommissionsmelraVio)
        Me.tableItemsMainSalon = New ItemsMainSalonDataTable()
        MyBase.Tables.Add(Me.tableItemsMainSalon)
        Me.tablerptProductsReordermelraVio = New rptProductsReordermelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptProductsReordermelraVio)
        Me.tablerptTotalsEndOfDaymelraVio = New rptTotalsEndOfDaymelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptTotalsEndOfDaymelraVio)
        Me.tableSuppliersMain = New SuppliersMainDataTable()
        MyBase.Tables.Add(Me.tableSuppliersMain)
        Me.tableSalesMain = New SalesMainDataTable()
        MyBase.Tables.Add(Me.tableSalesMain)
        Me.tableSalesItems = New SalesItemsDataTable()
        MyBase.Tables.Add(Me.tableSalesItems)
        Me.tableTipsMain = New TipsMainDataTable()
        MyBase.Tables.Add(Me.tableTipsMain)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptGiftCertificatesmelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomersMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerLastVisitmelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptNoShowsmelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerVisitsmelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployeesMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptEmployeeCommissionsmelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItemsMainSalon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptProductsReordermelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalsEndOfDaymelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSuppliersMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipsMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
