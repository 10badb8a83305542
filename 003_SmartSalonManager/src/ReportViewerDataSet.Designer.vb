'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ReportViewerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablerptCustomerLastVisit As rptCustomerLastVisitDataTable
    
    Private tableSettingsMain As SettingsMainDataTable
    
    Private tablerptNoShows As rptNoShowsDataTable
    
    Private tablerptCustomerVisits As rptCustomerVisitsDataTable
    
    Private tablerptEmployeeCommissions As rptEmployeeCommissionsDataTable
    
    Private tablerptEmployeeOpenAppointments As rptEmployeeOpenAppointmentsDataTable
    
    Private tablerptCustomerList As rptCustomerListDataTable
    
    Private tablerptEmployeeList As rptEmployeeListDataTable
    
    Private tablerptProductsList As rptProductsListDataTable
    
    Private tablerptProductsReorder As rptProductsReorderDataTable
    
    Private tablerptSuppliersList As rptSuppliersListDataTable
    
    Private tablerptProductSales As rptProductSalesDataTable
    
    Private tablerptSalesTicketsContaining As rptSalesTicketsContainingDataTable
    
    Private tablerptServicesList As rptServicesListDataTable
    
    Private tablerptDayClose As rptDayCloseDataTable
    
    Private tablerptTotalsEndOfDay As rptTotalsEndOfDayDataTable
    
    Private tablerptTotalTips As rptTotalTipsDataTable
    
    Private tablerptTotalTax As rptTotalTaxDataTable
    
    Private tablerptTotalSales As rptTotalSalesDataTable
    
    Private tablerptDeletedAppointments As rptDeletedAppointmentsDataTable
    
    Private tablerptGiftCertificates As rptGiftCertificatesDataTable
    
    Private tablerptPaymentReceipt As rptPaymentReceiptDataTable
    
    Private tablerptMultipleEmployeePayroll As rptMultipleEmployeePayrollDataTable
    
    Private tablerptItemsList As rptItemsListDataTable
    
    Private tablerptSalesByCategory As rptSalesByCategoryDataTable
    
    Private tablerptMarketingLabels As rptMarketingLabelsDataTable
    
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
            If (Not (ds.Tables("rptCustomerLastVisit")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerLastVisitDataTable(ds.Tables("rptCustomerLastVisit")))
            End If
            If (Not (ds.Tables("SettingsMain")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsMainDataTable(ds.Tables("SettingsMain")))
            End If
            If (Not (ds.Tables("rptNoShows")) Is Nothing) Then
                MyBase.Tables.Add(New rptNoShowsDataTable(ds.Tables("rptNoShows")))
            End If
            If (Not (ds.Tables("rptCustomerVisits")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerVisitsDataTable(ds.Tables("rptCustomerVisits")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissions")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsDataTable(ds.Tables("rptEmployeeCommissions")))
            End If
            If (Not (ds.Tables("rptEmployeeOpenAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeOpenAppointmentsDataTable(ds.Tables("rptEmployeeOpenAppointments")))
            End If
            If (Not (ds.Tables("rptCustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerListDataTable(ds.Tables("rptCustomerList")))
            End If
            If (Not (ds.Tables("rptEmployeeList")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeListDataTable(ds.Tables("rptEmployeeList")))
            End If
            If (Not (ds.Tables("rptProductsList")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsListDataTable(ds.Tables("rptProductsList")))
            End If
            If (Not (ds.Tables("rptProductsReorder")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsReorderDataTable(ds.Tables("rptProductsReorder")))
            End If
            If (Not (ds.Tables("rptSuppliersList")) Is Nothing) Then
                MyBase.Tables.Add(New rptSuppliersListDataTable(ds.Tables("rptSuppliersList")))
            End If
            If (Not (ds.Tables("rptProductSales")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductSalesDataTable(ds.Tables("rptProductSales")))
            End If
            If (Not (ds.Tables("rptSalesTicketsContaining")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesTicketsContainingDataTable(ds.Tables("rptSalesTicketsContaining")))
            End If
            If (Not (ds.Tables("rptServicesList")) Is Nothing) Then
                MyBase.Tables.Add(New rptServicesListDataTable(ds.Tables("rptServicesList")))
            End If
            If (Not (ds.Tables("rptDayClose")) Is Nothing) Then
                MyBase.Tables.Add(New rptDayCloseDataTable(ds.Tables("rptDayClose")))
            End If
            If (Not (ds.Tables("rptTotalsEndOfDay")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalsEndOfDayDataTable(ds.Tables("rptTotalsEndOfDay")))
            End If
            If (Not (ds.Tables("rptTotalTips")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsDataTable(ds.Tables("rptTotalTips")))
            End If
            If (Not (ds.Tables("rptTotalTax")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTaxDataTable(ds.Tables("rptTotalTax")))
            End If
            If (Not (ds.Tables("rptTotalSales")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalSalesDataTable(ds.Tables("rptTotalSales")))
            End If
            If (Not (ds.Tables("rptDeletedAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptDeletedAppointmentsDataTable(ds.Tables("rptDeletedAppointments")))
            End If
            If (Not (ds.Tables("rptGiftCertificates")) Is Nothing) Then
                MyBase.Tables.Add(New rptGiftCertificatesDataTable(ds.Tables("rptGiftCertificates")))
            End If
            If (Not (ds.Tables("rptPaymentReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New rptPaymentReceiptDataTable(ds.Tables("rptPaymentReceipt")))
            End If
            If (Not (ds.Tables("rptMultipleEmployeePayroll")) Is Nothing) Then
                MyBase.Tables.Add(New rptMultipleEmployeePayrollDataTable(ds.Tables("rptMultipleEmployeePayroll")))
            End If
            If (Not (ds.Tables("rptItemsList")) Is Nothing) Then
                MyBase.Tables.Add(New rptItemsListDataTable(ds.Tables("rptItemsList")))
            End If
            If (Not (ds.Tables("rptSalesByCategory")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesByCategoryDataTable(ds.Tables("rptSalesByCategory")))
            End If
            If (Not (ds.Tables("rptMarketingLabels")) Is Nothing) Then
                MyBase.Tables.Add(New rptMarketingLabelsDataTable(ds.Tables("rptMarketingLabels")))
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
    Public ReadOnly Property rptCustomerLastVisit() As rptCustomerLastVisitDataTable
        Get
            Return Me.tablerptCustomerLastVisit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SettingsMain() As SettingsMainDataTable
        Get
            Return Me.tableSettingsMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptNoShows() As rptNoShowsDataTable
        Get
            Return Me.tablerptNoShows
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerVisits() As rptCustomerVisitsDataTable
        Get
            Return Me.tablerptCustomerVisits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeCommissions() As rptEmployeeCommissionsDataTable
        Get
            Return Me.tablerptEmployeeCommissions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeOpenAppointments() As rptEmployeeOpenAppointmentsDataTable
        Get
            Return Me.tablerptEmployeeOpenAppointments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerList() As rptCustomerListDataTable
        Get
            Return Me.tablerptCustomerList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeList() As rptEmployeeListDataTable
        Get
            Return Me.tablerptEmployeeList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductsList() As rptProductsListDataTable
        Get
            Return Me.tablerptProductsList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductsReorder() As rptProductsReorderDataTable
        Get
            Return Me.tablerptProductsReorder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptSuppliersList() As rptSuppliersListDataTable
        Get
            Return Me.tablerptSuppliersList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductSales() As rptProductSalesDataTable
        Get
            Return Me.tablerptProductSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptSalesTicketsContaining() As rptSalesTicketsContainingDataTable
        Get
            Return Me.tablerptSalesTicketsContaining
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptServicesList() As rptServicesListDataTable
        Get
            Return Me.tablerptServicesList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptDayClose() As rptDayCloseDataTable
        Get
            Return Me.tablerptDayClose
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalsEndOfDay() As rptTotalsEndOfDayDataTable
        Get
            Return Me.tablerptTotalsEndOfDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalTips() As rptTotalTipsDataTable
        Get
            Return Me.tablerptTotalTips
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalTax() As rptTotalTaxDataTable
        Get
            Return Me.tablerptTotalTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalSales() As rptTotalSalesDataTable
        Get
            Return Me.tablerptTotalSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptDeletedAppointments() As rptDeletedAppointmentsDataTable
        Get
            Return Me.tablerptDeletedAppointments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptGiftCertificates() As rptGiftCertificatesDataTable
        Get
            Return Me.tablerptGiftCertificates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptPaymentReceipt() As rptPaymentReceiptDataTable
        Get
            Return Me.tablerptPaymentReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptMultipleEmployeePayroll() As rptMultipleEmployeePayrollDataTable
        Get
            Return Me.tablerptMultipleEmployeePayroll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptItemsList() As rptItemsListDataTable
        Get
            Return Me.tablerptItemsList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptSalesByCategory() As rptSalesByCategoryDataTable
        Get
            Return Me.tablerptSalesByCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptMarketingLabels() As rptMarketingLabelsDataTable
        Get
            Return Me.tablerptMarketingLabels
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
        Dim cln As ReportViewerDataSet = CType(MyBase.Clone,ReportViewerDataSet)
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
            If (Not (ds.Tables("rptCustomerLastVisit")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerLastVisitDataTable(ds.Tables("rptCustomerLastVisit")))
            End If
            If (Not (ds.Tables("SettingsMain")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsMainDataTable(ds.Tables("SettingsMain")))
            End If
            If (Not (ds.Tables("rptNoShows")) Is Nothing) Then
                MyBase.Tables.Add(New rptNoShowsDataTable(ds.Tables("rptNoShows")))
            End If
            If (Not (ds.Tables("rptCustomerVisits")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerVisitsDataTable(ds.Tables("rptCustomerVisits")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissions")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsDataTable(ds.Tables("rptEmployeeCommissions")))
            End If
            If (Not (ds.Tables("rptEmployeeOpenAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeOpenAppointmentsDataTable(ds.Tables("rptEmployeeOpenAppointments")))
            End If
            If (Not (ds.Tables("rptCustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerListDataTable(ds.Tables("rptCustomerList")))
            End If
            If (Not (ds.Tables("rptEmployeeList")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeListDataTable(ds.Tables("rptEmployeeList")))
            End If
            If (Not (ds.Tables("rptProductsList")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsListDataTable(ds.Tables("rptProductsList")))
            End If
            If (Not (ds.Tables("rptProductsReorder")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsReorderDataTable(ds.Tables("rptProductsReorder")))
            End If
            If (Not (ds.Tables("rptSuppliersList")) Is Nothing) Then
                MyBase.Tables.Add(New rptSuppliersListDataTable(ds.Tables("rptSuppliersList")))
            End If
            If (Not (ds.Tables("rptProductSales")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductSalesDataTable(ds.Tables("rptProductSales")))
            End If
            If (Not (ds.Tables("rptSalesTicketsContaining")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesTicketsContainingDataTable(ds.Tables("rptSalesTicketsContaining")))
            End If
            If (Not (ds.Tables("rptServicesList")) Is Nothing) Then
                MyBase.Tables.Add(New rptServicesListDataTable(ds.Tables("rptServicesList")))
            End If
            If (Not (ds.Tables("rptDayClose")) Is Nothing) Then
                MyBase.Tables.Add(New rptDayCloseDataTable(ds.Tables("rptDayClose")))
            End If
            If (Not (ds.Tables("rptTotalsEndOfDay")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalsEndOfDayDataTable(ds.Tables("rptTotalsEndOfDay")))
            End If
            If (Not (ds.Tables("rptTotalTips")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsDataTable(ds.Tables("rptTotalTips")))
            End If
            If (Not (ds.Tables("rptTotalTax")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTaxDataTable(ds.Tables("rptTotalTax")))
            End If
            If (Not (ds.Tables("rptTotalSales")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalSalesDataTable(ds.Tables("rptTotalSales")))
            End If
            If (Not (ds.Tables("rptDeletedAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptDeletedAppointmentsDataTable(ds.Tables("rptDeletedAppointments")))
            End If
            If (Not (ds.Tables("rptGiftCertificates")) Is Nothing) Then
                MyBase.Tables.Add(New rptGiftCertificatesDataTable(ds.Tables("rptGiftCertificates")))
            End If
            If (Not (ds.Tables("rptPaymentReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New rptPaymentReceiptDataTable(ds.Tables("rptPaymentReceipt")))
            End If
            If (Not (ds.Tables("rptMultipleEmployeePayroll")) Is Nothing) Then
                MyBase.Tables.Add(New rptMultipleEmployeePayrollDataTable(ds.Tables("rptMultipleEmployeePayroll")))
            End If
            If (Not (ds.Tables("rptItemsList")) Is Nothing) Then
                MyBase.Tables.Add(New rptItemsListDataTable(ds.Tables("rptItemsList")))
            End If
            If (Not (ds.Tables("rptSalesByCategory")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesByCategoryDataTable(ds.Tables("rptSalesByCategory")))
            End If
            If (Not (ds.Tables("rptMarketingLabels")) Is Nothing) Then
                MyBase.Tables.Add(New rptMarketingLabelsDataTable(ds.Tables("rptMarketingLabels")))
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
    
End Class
