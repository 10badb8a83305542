'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("CalvaTorDataSetSQL"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet

    Private tableCustomersMain As CustomersMainDataTable

    Private tableEmployeesMain As EmployeesMainDataTable

    Private tablerptEmployeeCommissionsmelraVio As rptEmployeeCommissionsmelraVioDataTable

    Private tableSalesItems As SalesItemsDataTable

    Private tableSalesMain As SalesMainDataTable

    Private tableTipsMain As TipsMainDataTable

    Private tablerptBarCodeLabelsmelraVio As rptBarCodeLabelsmelraVioDataTable

    Private tablerptEmloyeeOpenAppointmentsmelraVio As rptEmloyeeOpenAppointmentsmelraVioDataTable

    Private tablerptProductSalesmelraVio As rptProductSalesmelraVioDataTable

    Private tablerptSalesTicketsContainingmelraVio As rptSalesTicketsContainingmelraVioDataTable

    Private tablerptTotalTipsmelraVio As rptTotalTipsmelraVioDataTable

    Private tablerptDayClose As rptDayCloseDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CustomersMain")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersMainDataTable(ds.Tables("CustomersMain")))
            End If
            If (Not (ds.Tables("EmployeesMain")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesMainDataTable(ds.Tables("EmployeesMain")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissionsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsmelraVioDataTable(ds.Tables("rptEmployeeCommissionsmelraVio")))
            End If
            If (Not (ds.Tables("SalesItems")) Is Nothing) Then
                MyBase.Tables.Add(New SalesItemsDataTable(ds.Tables("SalesItems")))
            End If
            If (Not (ds.Tables("SalesMain")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMainDataTable(ds.Tables("SalesMain")))
            End If
            If (Not (ds.Tables("TipsMain")) Is Nothing) Then
                MyBase.Tables.Add(New TipsMainDataTable(ds.Tables("TipsMain")))
            End If
            If (Not (ds.Tables("rptBarCodeLabelsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptBarCodeLabelsmelraVioDataTable(ds.Tables("rptBarCodeLabelsmelraVio")))
            End If
            If (Not (ds.Tables("rptEmloyeeOpenAppointmentsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmloyeeOpenAppointmentsmelraVioDataTable(ds.Tables("rptEmloyeeOpenAppointmentsmelraVio")))
            End If
            If (Not (ds.Tables("rptProductSalesmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductSalesmelraVioDataTable(ds.Tables("rptProductSalesmelraVio")))
            End If
            If (Not (ds.Tables("rptSalesTicketsContainingmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesTicketsContainingmelraVioDataTable(ds.Tables("rptSalesTicketsContainingmelraVio")))
            End If
            If (Not (ds.Tables("rptTotalTipsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsmelraVioDataTable(ds.Tables("rptTotalTipsmelraVio")))
            End If
            If (Not (ds.Tables("rptDayClose")) Is Nothing) Then
                MyBase.Tables.Add(New rptDayCloseDataTable(ds.Tables("rptDayClose")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CustomersMain() As CustomersMainDataTable
        Get
            Return Me.tableCustomersMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EmployeesMain() As EmployeesMainDataTable
        Get
            Return Me.tableEmployeesMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptEmployeeCommissionsmelraVio() As rptEmployeeCommissionsmelraVioDataTable
        Get
            Return Me.tablerptEmployeeCommissionsmelraVio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SalesItems() As SalesItemsDataTable
        Get
            Return Me.tableSalesItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SalesMain() As SalesMainDataTable
        Get
            Return Me.tableSalesMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TipsMain() As TipsMainDataTable
        Get
            Return Me.tableTipsMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptBarCodeLabelsmelraVio() As rptBarCodeLabelsmelraVioDataTable
        Get
            Return Me.tablerptBarCodeLabelsmelraVio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptEmloyeeOpenAppointmentsmelraVio() As rptEmloyeeOpenAppointmentsmelraVioDataTable
        Get
            Return Me.tablerptEmloyeeOpenAppointmentsmelraVio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptProductSalesmelraVio() As rptProductSalesmelraVioDataTable
        Get
            Return Me.tablerptProductSalesmelraVio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptSalesTicketsContainingmelraVio() As rptSalesTicketsContainingmelraVioDataTable
        Get
            Return Me.tablerptSalesTicketsContainingmelraVio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptTotalTipsmelraVio() As rptTotalTipsmelraVioDataTable
        Get
            Return Me.tablerptTotalTipsmelraVio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptDayClose() As rptDayCloseDataTable
        Get
            Return Me.tablerptDayClose
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CalvaTorDataSetSQL = CType(MyBase.Clone, CalvaTorDataSetSQL)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CustomersMain")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersMainDataTable(ds.Tables("CustomersMain")))
            End If
            If (Not (ds.Tables("EmployeesMain")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesMainDataTable(ds.Tables("EmployeesMain")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissionsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsmelraVioDataTable(ds.Tables("rptEmployeeCommissionsmelraVio")))
            End If
            If (Not (ds.Tables("SalesItems")) Is Nothing) Then
                MyBase.Tables.Add(New SalesItemsDataTable(ds.Tables("SalesItems")))
            End If
            If (Not (ds.Tables("SalesMain")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMainDataTable(ds.Tables("SalesMain")))
            End If
            If (Not (ds.Tables("TipsMain")) Is Nothing) Then
                MyBase.Tables.Add(New TipsMainDataTable(ds.Tables("TipsMain")))
            End If
            If (Not (ds.Tables("rptBarCodeLabelsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptBarCodeLabelsmelraVioDataTable(ds.Tables("rptBarCodeLabelsmelraVio")))
            End If
            If (Not (ds.Tables("rptEmloyeeOpenAppointmentsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmloyeeOpenAppointmentsmelraVioDataTable(ds.Tables("rptEmloyeeOpenAppointmentsmelraVio")))
            End If
            If (Not (ds.Tables("rptProductSalesmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductSalesmelraVioDataTable(ds.Tables("rptProductSalesmelraVio")))
            End If
            If (Not (ds.Tables("rptSalesTicketsContainingmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesTicketsContainingmelraVioDataTable(ds.Tables("rptSalesTicketsContainingmelraVio")))
            End If
            If (Not (ds.Tables("rptTotalTipsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsmelraVioDataTable(ds.Tables("rptTotalTipsmelraVio")))
            End If
            If (Not (ds.Tables("rptDayClose")) Is Nothing) Then
                MyBase.Tables.Add(New rptDayCloseDataTable(ds.Tables("rptDayClose")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomersMain = CType(MyBase.Tables("CustomersMain"), CustomersMainDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCustomersMain) Is Nothing) Then
                Me.tableCustomersMain.InitVars()
            End If
        End If
        Me.tableEmployeesMain = CType(MyBase.Tables("EmployeesMain"), EmployeesMainDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEmployeesMain) Is Nothing) Then
                Me.tableEmployeesMain.InitVars()
            End If
        End If
        Me.tablerptEmployeeCommissionsmelraVio = CType(MyBase.Tables("rptEmployeeCommissionsmelraVio"), rptEmployeeCommissionsmelraVioDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptEmployeeCommissionsmelraVio) Is Nothing) Then
                Me.tablerptEmployeeCommissionsmelraVio.InitVars()
            End If
        End If
        Me.tableSalesItems = CType(MyBase.Tables("SalesItems"), SalesItemsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSalesItems) Is Nothing) Then
                Me.tableSalesItems.InitVars()
            End If
        End If
        Me.tableSalesMain = CType(MyBase.Tables("SalesMain"), SalesMainDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSalesMain) Is Nothing) Then
                Me.tableSalesMain.InitVars()
            End If
        End If
        Me.tableTipsMain = CType(MyBase.Tables("TipsMain"), TipsMainDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipsMain) Is Nothing) Then
                Me.tableTipsMain.InitVars()
            End If
        End If
        Me.tablerptBarCodeLabelsmelraVio = CType(MyBase.Tables("rptBarCodeLabelsmelraVio"), rptBarCodeLabelsmelraVioDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptBarCodeLabelsmelraVio) Is Nothing) Then
                Me.tablerptBarCodeLabelsmelraVio.InitVars()
            End If
        End If
        Me.tablerptEmloyeeOpenAppointmentsmelraVio = CType(MyBase.Tables("rptEmloyeeOpenAppointmentsmelraVio"), rptEmloyeeOpenAppointmentsmelraVioDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptEmloyeeOpenAppointmentsmelraVio) Is Nothing) Then
                Me.tablerptEmloyeeOpenAppointmentsmelraVio.InitVars()
            End If
        End If
        Me.tablerptProductSalesmelraVio = CType(MyBase.Tables("rptProductSalesmelraVio"), rptProductSalesmelraVioDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptProductSalesmelraVio) Is Nothing) Then
                Me.tablerptProductSalesmelraVio.InitVars()
            End If
        End If
        Me.tablerptSalesTicketsContainingmelraVio = CType(MyBase.Tables("rptSalesTicketsContainingmelraVio"), rptSalesTicketsContainingmelraVioDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptSalesTicketsContainingmelraVio) Is Nothing) Then
                Me.tablerptSalesTicketsContainingmelraVio.InitVars()
            End If
        End If
        Me.tablerptTotalTipsmelraVio = CType(MyBase.Tables("rptTotalTipsmelraVio"), rptTotalTipsmelraVioDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptTotalTipsmelraVio) Is Nothing) Then
                Me.tablerptTotalTipsmelraVio.InitVars()
            End If
        End If
        Me.tablerptDayClose = CType(MyBase.Tables("rptDayClose"), rptDayCloseDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptDayClose) Is Nothing) Then
                Me.tablerptDayClose.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "CalvaTorDataSetSQL"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CalvaTorDataSetSQL.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomersMain = New CustomersMainDataTable()
        MyBase.Tables.Add(Me.tableCustomersMain)
        Me.tableEmployeesMain = New EmployeesMainDataTable()
        MyBase.Tables.Add(Me.tableEmployeesMain)
        Me.tablerptEmployeeCommissionsmelraVio = New rptEmployeeCommissionsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeCommissionsmelraVio)
        Me.tableSalesItems = New SalesItemsDataTable()
        MyBase.Tables.Add(Me.tableSalesItems)
        Me.tableSalesMain = New SalesMainDataTable()
        MyBase.Tables.Add(Me.tableSalesMain)
        Me.tableTipsMain = New TipsMainDataTable()
        MyBase.Tables.Add(Me.tableTipsMain)
        Me.tablerptBarCodeLabelsmelraVio = New rptBarCodeLabelsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptBarCodeLabelsmelraVio)
        Me.tablerptEmloyeeOpenAppointmentsmelraVio = New rptEmloyeeOpenAppointmentsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptEmloyeeOpenAppointmentsmelraVio)
        Me.tablerptProductSalesmelraVio = New rptProductSalesmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptProductSalesmelraVio)
        Me.tablerptSalesTicketsContainingmelraVio = New rptSalesTicketsContainingmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptSalesTicketsContainingmelraVio)
        Me.tablerptTotalTipsmelraVio = New rptTotalTipsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptTotalTipsmelraVio)
        Me.tablerptDayClose = New rptDayCloseDataTable()
        MyBase.Tables.Add(Me.tablerptDayClose)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCustomersMain() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEmployeesMain() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptEmployeeCommissionsmelraVio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSalesItems() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSalesMain() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTipsMain() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptBarCodeLabelsmelraVio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptEmloyeeOpenAppointmentsmelraVio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptProductSalesmelraVio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptSalesTicketsContainingmelraVio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptTotalTipsmelraVio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializerptDayClose() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CalvaTorDataSetSQL = New CalvaTorDataSetSQL()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
