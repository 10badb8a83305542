'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ReportViewerSqlCE"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ReportViewerSqlCE
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Backing field for the first of the typed report tables; each field from here down to the
    ''' customer notes table is returned as-is by its matching read-only property, and nothing in
    ''' this class assigns them directly, so a property yields Nothing until the field is bound to a
    ''' table object.
    ''' </summary>
    Private tablerptDeletedAppointments As rptDeletedAppointmentsDataTable
    
    Private tablerptCustomerLastVisit As rptCustomerLastVisitDataTable
    
    Private tablerptCustomerList As rptCustomerListDataTable
    
    Private tablerptNoShows As rptNoShowsDataTable
    
    Private tablerptCustomerVisits As rptCustomerVisitsDataTable
    
    Private tablerptEmployeeList As rptEmployeeListDataTable
    
    Private tablerptEmployeeOpenAppointments As rptEmployeeOpenAppointmentsDataTable
    
    Private tablerptProductsReorder As rptProductsReorderDataTable
    
    Private tablerptProductsList As rptProductsListDataTable
    
    Private tablerptSuppliersList As rptSuppliersListDataTable
    
    Private tablerptServicesList As rptServicesListDataTable
    
    Private tablerptTotalsEndOfDay As rptTotalsEndOfDayDataTable
    
    Private tablerptTotalTax As rptTotalTaxDataTable
    
    Private tablerptTotalTips As rptTotalTipsDataTable
    
    Private tablerptProductSales As rptProductSalesDataTable
    
    Private tablerptSalesTicketsContaining As rptSalesTicketsContainingDataTable
    
    Private tablerptEmployeeCommissions As rptEmployeeCommissionsDataTable
    
    Private tablerptMultipleEmployeePayroll As rptMultipleEmployeePayrollDataTable
    
    Private tablerptSalesByCategory As rptSalesByCategoryDataTable
    
    Private tablerptTotalSales As rptTotalSalesDataTable
    
    Private tablerptPaymentReceipt As rptPaymentReceiptDataTable
    
    Private tablerptGiftCertificates As rptGiftCertificatesDataTable
    
    Private tablerptMarketingLabels As rptMarketingLabelsDataTable
    
    Private tablerptBarCodeLabels As rptBarCodeLabelsDataTable
    
    Private tablerptReturn As rptReturnDataTable
    
    Private tablerptApptSingleEmployeeSchedule As rptApptSingleEmployeeScheduleDataTable
    
    ''' <summary>
    ''' Last typed table field; its table is also the last one checked and wrapped in the
    ''' deserialization constructor, so the field order here matches the order in which typed tables
    ''' are added to the Tables collection there.
    ''' </summary>
    Private tablerptCustomersNotes As rptCustomersNotesDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so a fresh instance writes its schema along with its data unless
    ''' the property is changed; the deserialization constructor does not read this field and asks
    ''' DetermineSchemaSerializationMode instead.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Parameterless construction brackets schema setup between BeginInit and EndInit, so table
        ' and relation changes made by InitClass are treated as part of one initialization.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The same delegate is shared by the Tables and Relations collections, so adding or
        ' removing either a table or a relation routes to the single SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Handlers are attached only after InitClass has run, so the collection changes made while
        ' building the schema do not reach SchemaChanged; moving these lines above InitClass would
        ' fire it for every table added during setup.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base DataSet constructor not to build the schema from the
        ' serialization info itself, which leaves this constructor responsible for rebuilding
        ' tables and loading rows.
        MyBase.New(info, context, false)
        ' Binary-serialized input takes a short path: the schema and data are handled by the base
        ' class, so only InitVars(false) runs and the handlers are attached before returning,
        ' skipping the XML schema read and GetSerializationData below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string stored under the "XmlSchema" entry; both branches
        ' below parse it through an XmlTextReader over a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a throwaway plain DataSet so that each
        ' known table can be wrapped in its typed class before anything is merged into this
        ' instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known table name is looked up separately and wrapped only if present; for
            ' example, a schema containing only rptCustomerList and rptTotalTax yields exactly
            ' those two typed tables here, and every other typed table is simply not added.
            If (Not (ds.Tables("rptDeletedAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptDeletedAppointmentsDataTable(ds.Tables("rptDeletedAppointments")))
            End If
            ' Same lookup-and-wrap step for the next name; a table name that differs in the stored
            ' schema from the name checked here is not wrapped and can only arrive through the
            ' Merge below as an untyped table.
            If (Not (ds.Tables("rptCustomerLastVisit")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerLastVisitDataTable(ds.Tables("rptCustomerLastVisit")))
            End If
            If (Not (ds.Tables("rptCustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerListDataTable(ds.Tables("rptCustomerList")))
            End If
            If (Not (ds.Tables("rptNoShows")) Is Nothing) Then
                MyBase.Tables.Add(New rptNoShowsDataTable(ds.Tables("rptNoShows")))
            End If
            If (Not (ds.Tables("rptCustomerVisits")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomerVisitsDataTable(ds.Tables("rptCustomerVisits")))
            End If
            If (Not (ds.Tables("rptEmployeeList")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeListDataTable(ds.Tables("rptEmployeeList")))
            End If
            If (Not (ds.Tables("rptEmployeeOpenAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeOpenAppointmentsDataTable(ds.Tables("rptEmployeeOpenAppointments")))
            End If
            If (Not (ds.Tables("rptProductsReorder")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsReorderDataTable(ds.Tables("rptProductsReorder")))
            End If
            If (Not (ds.Tables("rptProductsList")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductsListDataTable(ds.Tables("rptProductsList")))
            End If
            If (Not (ds.Tables("rptSuppliersList")) Is Nothing) Then
                MyBase.Tables.Add(New rptSuppliersListDataTable(ds.Tables("rptSuppliersList")))
            End If
            If (Not (ds.Tables("rptServicesList")) Is Nothing) Then
                MyBase.Tables.Add(New rptServicesListDataTable(ds.Tables("rptServicesList")))
            End If
            ' Wrapping passes the parsed DataTable to the typed table's constructor, so columns
            ' and settings come from the stored schema rather than from a fresh definition.
            If (Not (ds.Tables("rptTotalsEndOfDay")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalsEndOfDayDataTable(ds.Tables("rptTotalsEndOfDay")))
            End If
            If (Not (ds.Tables("rptTotalTax")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTaxDataTable(ds.Tables("rptTotalTax")))
            End If
            If (Not (ds.Tables("rptTotalTips")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalTipsDataTable(ds.Tables("rptTotalTips")))
            End If
            If (Not (ds.Tables("rptProductSales")) Is Nothing) Then
                MyBase.Tables.Add(New rptProductSalesDataTable(ds.Tables("rptProductSales")))
            End If
            If (Not (ds.Tables("rptSalesTicketsContaining")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesTicketsContainingDataTable(ds.Tables("rptSalesTicketsContaining")))
            End If
            If (Not (ds.Tables("rptEmployeeCommissions")) Is Nothing) Then
                MyBase.Tables.Add(New rptEmployeeCommissionsDataTable(ds.Tables("rptEmployeeCommissions")))
            End If
            If (Not (ds.Tables("rptMultipleEmployeePayroll")) Is Nothing) Then
                MyBase.Tables.Add(New rptMultipleEmployeePayrollDataTable(ds.Tables("rptMultipleEmployeePayroll")))
            End If
            If (Not (ds.Tables("rptSalesByCategory")) Is Nothing) Then
                MyBase.Tables.Add(New rptSalesByCategoryDataTable(ds.Tables("rptSalesByCategory")))
            End If
            If (Not (ds.Tables("rptTotalSales")) Is Nothing) Then
                MyBase.Tables.Add(New rptTotalSalesDataTable(ds.Tables("rptTotalSales")))
            End If
            If (Not (ds.Tables("rptPaymentReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New rptPaymentReceiptDataTable(ds.Tables("rptPaymentReceipt")))
            End If
            If (Not (ds.Tables("rptGiftCertificates")) Is Nothing) Then
                MyBase.Tables.Add(New rptGiftCertificatesDataTable(ds.Tables("rptGiftCertificates")))
            End If
            If (Not (ds.Tables("rptMarketingLabels")) Is Nothing) Then
                MyBase.Tables.Add(New rptMarketingLabelsDataTable(ds.Tables("rptMarketingLabels")))
            End If
            If (Not (ds.Tables("rptBarCodeLabels")) Is Nothing) Then
                MyBase.Tables.Add(New rptBarCodeLabelsDataTable(ds.Tables("rptBarCodeLabels")))
            End If
            If (Not (ds.Tables("rptReturn")) Is Nothing) Then
                MyBase.Tables.Add(New rptReturnDataTable(ds.Tables("rptReturn")))
            End If
            If (Not (ds.Tables("rptApptSingleEmployeeSchedule")) Is Nothing) Then
                MyBase.Tables.Add(New rptApptSingleEmployeeScheduleDataTable(ds.Tables("rptApptSingleEmployeeSchedule")))
            End If
            ' Final table check in the sequence; after it every typed table that the stored schema
            ' contains is already in MyBase.Tables, ahead of the Merge.
            If (Not (ds.Tables("rptCustomersNotes")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomersNotesDataTable(ds.Tables("rptCustomersNotes")))
            End If
            ' Dataset-level settings are copied from the parsed schema before merging, so that the
            ' name, namespace, locale, case sensitivity and constraint enforcement match what was
            ' serialized when the merged tables arrive.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add brings in everything
            ' from the parsed DataSet that is not already present, so tables, columns or relations
            ' outside the typed set are added as plain schema objects instead of being dropped.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after all typed tables and merged schema are in place, so it sees
            ' the final table collection.
            Me.InitVars
        Else
            ' With ExcludeSchema the stored schema is read straight into this instance, and no
            ' typed wrapping is done in this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded from the serialization info only after the schema exists in either
        ' branch; calling this earlier would leave the data without matching tables and columns to
        ' load into.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, the SchemaChanged handler is attached last, so the table
        ' additions and Merge above do not raise it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations is the shadowing property defined below, which returns MyBase.Relations, so
        ' this attaches to the same collection used in the other constructors.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Content visibility tells the designer to serialize the table's contents through this
    ''' property, while Browsable(false) hides it from the property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptDeletedAppointments() As rptDeletedAppointmentsDataTable
        Get
            ' Returns the cached field rather than looking the table up in Tables by name, so the
            ' result follows whatever object the field currently holds even if the collection has
            ' changed.
            Return Me.tablerptDeletedAppointments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerLastVisit() As rptCustomerLastVisitDataTable
        Get
            Return Me.tablerptCustomerLastVisit
        End Get
    End Property
    
    ''' <summary>
    ''' Like every typed table property in this class, this has no setter; callers get the table
    ''' object itself and change it through its rows and columns, not by replacing it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerList() As rptCustomerListDataTable
        Get
            Return Me.tablerptCustomerList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptNoShows() As rptNoShowsDataTable
        Get
            Return Me.tablerptNoShows
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomerVisits() As rptCustomerVisitsDataTable
        Get
            Return Me.tablerptCustomerVisits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeList() As rptEmployeeListDataTable
        Get
            Return Me.tablerptEmployeeList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeOpenAppointments() As rptEmployeeOpenAppointmentsDataTable
        Get
            Return Me.tablerptEmployeeOpenAppointments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductsReorder() As rptProductsReorderDataTable
        Get
            Return Me.tablerptProductsReorder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductsList() As rptProductsListDataTable
        Get
            Return Me.tablerptProductsList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptSuppliersList() As rptSuppliersListDataTable
        Get
            Return Me.tablerptSuppliersList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptServicesList() As rptServicesListDataTable
        Get
            Return Me.tablerptServicesList
        End Get
    End Property
    
    ''' <summary>
    ''' Getter returns the cached field without checking it, so callers reading a table that the
    ''' deserialized schema did not include can receive Nothing and must test for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalsEndOfDay() As rptTotalsEndOfDayDataTable
        Get
            Return Me.tablerptTotalsEndOfDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalTax() As rptTotalTaxDataTable
        Get
            Return Me.tablerptTotalTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalTips() As rptTotalTipsDataTable
        Get
            Return Me.tablerptTotalTips
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptProductSales() As rptProductSalesDataTable
        Get
            Return Me.tablerptProductSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptSalesTicketsContaining() As rptSalesTicketsContainingDataTable
        Get
            Return Me.tablerptSalesTicketsContaining
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptEmployeeCommissions() As rptEmployeeCommissionsDataTable
        Get
            Return Me.tablerptEmployeeCommissions
        End Get
    End Property
    
    ''' <summary>
    ''' Same direct field return as the other typed table properties; no copy is made, so changes
    ''' through the returned table are changes to this DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptMultipleEmployeePayroll() As rptMultipleEmployeePayrollDataTable
        Get
            Return Me.tablerptMultipleEmployeePayroll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptSalesByCategory() As rptSalesByCategoryDataTable
        Get
            Return Me.tablerptSalesByCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptTotalSales() As rptTotalSalesDataTable
        Get
            Return Me.tablerptTotalSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptPaymentReceipt() As rptPaymentReceiptDataTable
        Get
            Return Me.tablerptPaymentReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptGiftCertificates() As rptGiftCertificatesDataTable
        Get
            Return Me.tablerptGiftCertificates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptMarketingLabels() As rptMarketingLabelsDataTable
        Get
            Return Me.tablerptMarketingLabels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptBarCodeLabels() As rptBarCodeLabelsDataTable
        Get
            Return Me.tablerptBarCodeLabels
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the typed table for the name checked as "rptReturn" during deserialization; the
    ''' property name, field name and schema table name must stay in step for that path to wrap it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptReturn() As rptReturnDataTable
        Get
            Return Me.tablerptReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptApptSingleEmployeeSchedule() As rptApptSingleEmployeeScheduleDataTable
        Get
            Return Me.tablerptApptSingleEmployeeSchedule
        End Get
    End Property
    
    ''' <summary>
    ''' Last typed table accessor; like the others it carries Browsable(false) and Content
    ''' visibility, unlike the Tables and Relations collections further down, which are hidden from
    ''' designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCustomersNotes() As rptCustomersNotesDataTable
        Get
            Return Me.tablerptCustomersNotes
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode is stored in this class's own field; Browsable(true) with Visible
    ''' serialization lets the designer both show and persist the chosen mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Setting the mode only updates the field; it has no effect on an instance already
            ' built by the deserialization constructor, which decided its path from the incoming
            ' info.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property but returns the same MyBase.Tables collection; Hidden visibility
    ''' keeps the designer from writing the collection out, since table contents are serialized
    ''' through the typed properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern as Tables: the same base collection is returned, and Hidden visibility keeps
    ''' the designer from persisting relations through this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Hook override that rebuilds this class's schema through BeginInit, InitClass and EndInit;
    ''' unlike the public constructor it attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast relies on the base Clone producing an instance of this same type; it copies
        ' structure without rows.
        Dim cln As ReportViewerSqlCE = CType(MyBase.Clone,ReportViewerSqlCE)
        ' InitVars is run on the copy rather than on this instance, so whatever it prepares refers
        ' to the copy's own tables.
        cln.InitVars
        ' The mode lives in this class's private field, so it is copied explicitly; without this
        ' line the clone would keep its field's IncludeSchema starting value whatever this
        ' instance was set to.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false stops the designer from serializing the Tables collection, matching the
        ' Hidden visibility on the shadowing Tables property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning false likewise keeps the Relations collection out of designer serialization,
        ' consistent with the hidden Relations property.
        Return false
    End Function
    
End Class
