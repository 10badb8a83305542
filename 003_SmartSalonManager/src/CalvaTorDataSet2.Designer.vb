'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CalvaTorDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CalvaTorDataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableCustomersMain As CustomersMainDataTable
    
    Private tableEmployeesMain As EmployeesMainDataTable
    
    Private tableItemsMainSalon As ItemsMainSalonDataTable
    
    Private tablerptEmployeeCommissionsmelraVio As rptEmployeeCommissionsmelraVioDataTable
    
    Private tableSalesItems As SalesItemsDataTable
    
    Private tableSalesMain As SalesMainDataTable
    
    Private tableSuppliersMain As SuppliersMainDataTable
    
    Private tableDayCloseSs As DayCloseSsDataTable
    
    Private tableTipsMainSs As TipsMainSsDataTable
    
    Private tablerptTotalTipsmelraVio As rptTotalTipsmelraVioDataTable
    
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
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
            If (Not (ds.Tables("CustomersMain")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersMainDataTable(ds.Tables("CustomersMain")))
            End If
            If (Not (ds.Tables("EmployeesMain")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesMainDataTable(ds.Tables("EmployeesMain")))
            End If
            If (Not (ds.Tables("ItemsMainSalon")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsMainSalonDataTable(ds.Tables("ItemsMainSalon")))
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
            If (Not (ds.Tables("SuppliersMain")) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersMainDataTable(ds.Tables("SuppliersMain")))
            End If
            If (Not (ds.Tables("DayCloseSs")) Is Nothing) Then
                MyBase.Tables.Add(New DayCloseSsDataTable(ds.Tables("DayCloseSs")))
            End If
            If (Not (ds.Tables("TipsMainSs")) Is Nothing) Then
                MyBase.Tables.Add(New TipsMainSsDataTable(ds.Tables("TipsMainSs")))
            End If
            If (Not (ds.Tables("rptTotalTipsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsmelraVioDataTable(ds.Tables("rptTotalTipsmelraVio")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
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
    Public ReadOnly Property EmployeesMain() As EmployeesMainDataTable
        Get
            Return Me.tableEmployeesMain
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
    Public ReadOnly Property rptEmployeeCommissionsmelraVio() As rptEmployeeCommissionsmelraVioDataTable
        Get
            Return Me.tablerptEmployeeCommissionsmelraVio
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
    Public ReadOnly Property SalesMain() As SalesMainDataTable
        Get
            Return Me.tableSalesMain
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
    Public ReadOnly Property DayCloseSs() As DayCloseSsDataTable
        Get
            Return Me.tableDayCloseSs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipsMainSs() As TipsMainSsDataTable
        Get
            Return Me.tableTipsMainSs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalTipsmelraVio() As rptTotalTipsmelraVioDataTable
        Get
            Return Me.tablerptTotalTipsmelraVio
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
        Dim cln As CalvaTorDataSet2 = CType(MyBase.Clone,CalvaTorDataSet2)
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
            If (Not (ds.Tables("CustomersMain")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersMainDataTable(ds.Tables("CustomersMain")))
            End If
            If (Not (ds.Tables("EmployeesMain")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesMainDataTable(ds.Tables("EmployeesMain")))
            End If
            If (Not (ds.Tables("ItemsMainSalon")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsMainSalonDataTable(ds.Tables("ItemsMainSalon")))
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
            If (Not (ds.Tables("SuppliersMain")) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersMainDataTable(ds.Tables("SuppliersMain")))
            End If
            If (Not (ds.Tables("DayCloseSs")) Is Nothing) Then
                MyBase.Tables.Add(New DayCloseSsDataTable(ds.Tables("DayCloseSs")))
            End If
            If (Not (ds.Tables("TipsMainSs")) Is Nothing) Then
                MyBase.Tables.Add(New TipsMainSsDataTable(ds.Tables("TipsMainSs")))
            End If
            If (Not (ds.Tables("rptTotalTipsmelraVio")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsmelraVioDataTable(ds.Tables("rptTotalTipsmelraVio")))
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
        Me.tableCustomersMain = CType(MyBase.Tables("CustomersMain"),CustomersMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomersMain) Is Nothing) Then
                Me.tableCustomersMain.InitVars
            End If
        End If
        Me.tableEmployeesMain = CType(MyBase.Tables("EmployeesMain"),EmployeesMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeesMain) Is Nothing) Then
                Me.tableEmployeesMain.InitVars
            End If
        End If
        Me.tableItemsMainSalon = CType(MyBase.Tables("ItemsMainSalon"),ItemsMainSalonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemsMainSalon) Is Nothing) Then
                Me.tableItemsMainSalon.InitVars
            End If
        End If
        Me.tablerptEmployeeCommissionsmelraVio = CType(MyBase.Tables("rptEmployeeCommissionsmelraVio"),rptEmployeeCommissionsmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeCommissionsmelraVio) Is Nothing) Then
                Me.tablerptEmployeeCommissionsmelraVio.InitVars
            End If
        End If
        Me.tableSalesItems = CType(MyBase.Tables("SalesItems"),SalesItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesItems) Is Nothing) Then
                Me.tableSalesItems.InitVars
            End If
        End If
        Me.tableSalesMain = CType(MyBase.Tables("SalesMain"),SalesMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesMain) Is Nothing) Then
                Me.tableSalesMain.InitVars
            End If
        End If
        Me.tableSuppliersMain = CType(MyBase.Tables("SuppliersMain"),SuppliersMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuppliersMain) Is Nothing) Then
                Me.tableSuppliersMain.InitVars
            End If
        End If
        Me.tableDayCloseSs = CType(MyBase.Tables("DayCloseSs"),DayCloseSsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDayCloseSs) Is Nothing) Then
                Me.tableDayCloseSs.InitVars
            End If
        End If
        Me.tableTipsMainSs = CType(MyBase.Tables("TipsMainSs"),TipsMainSsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipsMainSs) Is Nothing) Then
                Me.tableTipsMainSs.InitVars
            End If
        End If
        Me.tablerptTotalTipsmelraVio = CType(MyBase.Tables("rptTotalTipsmelraVio"),rptTotalTipsmelraVioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalTipsmelraVio) Is Nothing) Then
                Me.tablerptTotalTipsmelraVio.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CalvaTorDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CalvaTorDataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomersMain = New CustomersMainDataTable()
        MyBase.Tables.Add(Me.tableCustomersMain)
        Me.tableEmployeesMain = New EmployeesMainDataTable()
        MyBase.Tables.Add(Me.tableEmployeesMain)
        Me.tableItemsMainSalon = New ItemsMainSalonDataTable()
        MyBase.Tables.Add(Me.tableItemsMainSalon)
        Me.tablerptEmployeeCommissionsmelraVio = New rptEmployeeCommissionsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeCommissionsmelraVio)
        Me.tableSalesItems = New SalesItemsDataTable()
        MyBase.Tables.Add(Me.tableSalesItems)
        Me.tableSalesMain = New SalesMainDataTable()
        MyBase.Tables.Add(Me.tableSalesMain)
        Me.tableSuppliersMain = New SuppliersMainDataTable()
        MyBase.Tables.Add(Me.tableSuppliersMain)
        Me.tableDayCloseSs = New DayCloseSsDataTable()
        MyBase.Tables.Add(Me.tableDayCloseSs)
        Me.tableTipsMainSs = New TipsMainSsDataTable()
        MyBase.Tables.Add(Me.tableTipsMainSs)
        Me.tablerptTotalTipsmelraVio = New rptTotalTipsmelraVioDataTable()
        MyBase.Tables.Add(Me.tablerptTotalTipsmelraVio)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomersMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployeesMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItemsMainSalon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptEmployeeCommissionsmelraVio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSuppliersMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDayCloseSs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipsMainSs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalTipsmelraVio() As Boolean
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
        Dim ds As CalvaTorDataSet2 = New CalvaTorDataSet2()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomersMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOnlineCustID As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnWorkPhone As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnPager As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnStreet As Global.System.Data.DataColumn
        
        Private columnStreet2 As Global.System.Data.DataColumn
        
        Private columnStreet3 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPostalCode As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnFirstVisit As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnAnniversary As Global.System.Data.DataColumn
        
        Private columnSpecialDay As Global.System.Data.DataColumn
        
        Private columnPayments As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnCityStateZip As Global.System.Data.DataColumn
        
        Private columnReferredBy As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnPartsMarkup As Global.System.Data.DataColumn
        
        Private columnLaborRate As Global.System.Data.DataColumn
        
        Private columnTaxExempt As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnAccountNumber As Global.System.Data.DataColumn
        
        Private columnBillName As Global.System.Data.DataColumn
        
        Private columnBillStreet As Global.System.Data.DataColumn
        
        Private columnBillCity As Global.System.Data.DataColumn
        
        Private columnBillState As Global.System.Data.DataColumn
        
        Private columnBillPostalCode As Global.System.Data.DataColumn
        
        Private columnBillChargeLimit As Global.System.Data.DataColumn
        
        Private columnBillAttention As Global.System.Data.DataColumn
        
        Private columnBillTerms As Global.System.Data.DataColumn
        
        Private columnTaxExemptID As Global.System.Data.DataColumn
        
        Private columnTerms As Global.System.Data.DataColumn
        
        Private columnEnableOnline As Global.System.Data.DataColumn
        
        Private columnLID As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnLastLogin As Global.System.Data.DataColumn
        
        Private columnPreferredEmployeeID As Global.System.Data.DataColumn
        
        Private columnPartsDiscount As Global.System.Data.DataColumn
        
        Private columnLaborDiscount As Global.System.Data.DataColumn
        
        Private columnProductDiscount As Global.System.Data.DataColumn
        
        Private columnServiceDiscount As Global.System.Data.DataColumn
        
        Private columnOtherDiscount As Global.System.Data.DataColumn
        
        Private columnImageName As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnEnableApptMessage As Global.System.Data.DataColumn
        
        Private columnApptMessage As Global.System.Data.DataColumn
        
        Private columnLoyaltyPoints As Global.System.Data.DataColumn
        
        Private columnAppID As Global.System.Data.DataColumn
        
        Private columnUpload As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnImageNameMain As Global.System.Data.DataColumn
        
        Private columnImageNameBefore As Global.System.Data.DataColumn
        
        Private columnImageNameAfter As Global.System.Data.DataColumn
        
        Private columnEnableCustomerApptMsg As Global.System.Data.DataColumn
        
        Private columnCustomerApptMessage As Global.System.Data.DataColumn
        
        Private columnLoyaltyPointsExpireDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustomersMain"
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
        
        Public Event CustomersMainRowChanging As CustomersMainRowChangeEventHandler
        
        Public Event CustomersMainRowChanged As CustomersMainRowChangeEventHandler
        
        Public Event CustomersMainRowDeleting As CustomersMainRowChangeEventHandler
        
        Public Event CustomersMainRowDeleted As CustomersMainRowChangeEventHandler
        
    End Class
    
End Class
