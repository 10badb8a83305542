Partial Public Class ReportViewerSqlCE
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("rptDeletedAppointments")) Is Nothing) Then
                MyBase.Tables.Add(New rptDeletedAppointmentsDataTable(ds.Tables("rptDeletedAppointments")))
            End If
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
            If (Not (ds.Tables("rptCustomersNotes")) Is Nothing) Then
                MyBase.Tables.Add(New rptCustomersNotesDataTable(ds.Tables("rptCustomersNotes")))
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
        Me.tablerptDeletedAppointments = CType(MyBase.Tables("rptDeletedAppointments"),rptDeletedAppointmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptDeletedAppointments) Is Nothing) Then
                Me.tablerptDeletedAppointments.InitVars
            End If
        End If
        Me.tablerptCustomerLastVisit = CType(MyBase.Tables("rptCustomerLastVisit"),rptCustomerLastVisitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerLastVisit) Is Nothing) Then
                Me.tablerptCustomerLastVisit.InitVars
            End If
        End If
        Me.tablerptCustomerList = CType(MyBase.Tables("rptCustomerList"),rptCustomerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomerList) Is Nothing) Then
                Me.tablerptCustomerList.InitVars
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
        Me.tablerptEmployeeList = CType(MyBase.Tables("rptEmployeeList"),rptEmployeeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeList) Is Nothing) Then
                Me.tablerptEmployeeList.InitVars
            End If
        End If
        Me.tablerptEmployeeOpenAppointments = CType(MyBase.Tables("rptEmployeeOpenAppointments"),rptEmployeeOpenAppointmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeOpenAppointments) Is Nothing) Then
                Me.tablerptEmployeeOpenAppointments.InitVars
            End If
        End If
        Me.tablerptProductsReorder = CType(MyBase.Tables("rptProductsReorder"),rptProductsReorderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptProductsReorder) Is Nothing) Then
                Me.tablerptProductsReorder.InitVars
            End If
        End If
        Me.tablerptProductsList = CType(MyBase.Tables("rptProductsList"),rptProductsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptProductsList) Is Nothing) Then
                Me.tablerptProductsList.InitVars
            End If
        End If
        Me.tablerptSuppliersList = CType(MyBase.Tables("rptSuppliersList"),rptSuppliersListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptSuppliersList) Is Nothing) Then
                Me.tablerptSuppliersList.InitVars
            End If
        End If
        Me.tablerptServicesList = CType(MyBase.Tables("rptServicesList"),rptServicesListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptServicesList) Is Nothing) Then
                Me.tablerptServicesList.InitVars
            End If
        End If
        Me.tablerptTotalsEndOfDay = CType(MyBase.Tables("rptTotalsEndOfDay"),rptTotalsEndOfDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalsEndOfDay) Is Nothing) Then
                Me.tablerptTotalsEndOfDay.InitVars
            End If
        End If
        Me.tablerptTotalTax = CType(MyBase.Tables("rptTotalTax"),rptTotalTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalTax) Is Nothing) Then
                Me.tablerptTotalTax.InitVars
            End If
        End If
        Me.tablerptTotalTips = CType(MyBase.Tables("rptTotalTips"),rptTotalTipsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalTips) Is Nothing) Then
                Me.tablerptTotalTips.InitVars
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
        Me.tablerptEmployeeCommissions = CType(MyBase.Tables("rptEmployeeCommissions"),rptEmployeeCommissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptEmployeeCommissions) Is Nothing) Then
                Me.tablerptEmployeeCommissions.InitVars
            End If
        End If
        Me.tablerptMultipleEmployeePayroll = CType(MyBase.Tables("rptMultipleEmployeePayroll"),rptMultipleEmployeePayrollDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptMultipleEmployeePayroll) Is Nothing) Then
                Me.tablerptMultipleEmployeePayroll.InitVars
            End If
        End If
        Me.tablerptSalesByCategory = CType(MyBase.Tables("rptSalesByCategory"),rptSalesByCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptSalesByCategory) Is Nothing) Then
                Me.tablerptSalesByCategory.InitVars
            End If
        End If
        Me.tablerptTotalSales = CType(MyBase.Tables("rptTotalSales"),rptTotalSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTotalSales) Is Nothing) Then
                Me.tablerptTotalSales.InitVars
            End If
        End If
        Me.tablerptPaymentReceipt = CType(MyBase.Tables("rptPaymentReceipt"),rptPaymentReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptPaymentReceipt) Is Nothing) Then
                Me.tablerptPaymentReceipt.InitVars
            End If
        End If
        Me.tablerptGiftCertificates = CType(MyBase.Tables("rptGiftCertificates"),rptGiftCertificatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptGiftCertificates) Is Nothing) Then
                Me.tablerptGiftCertificates.InitVars
            End If
        End If
        Me.tablerptMarketingLabels = CType(MyBase.Tables("rptMarketingLabels"),rptMarketingLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptMarketingLabels) Is Nothing) Then
                Me.tablerptMarketingLabels.InitVars
            End If
        End If
        Me.tablerptBarCodeLabels = CType(MyBase.Tables("rptBarCodeLabels"),rptBarCodeLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptBarCodeLabels) Is Nothing) Then
                Me.tablerptBarCodeLabels.InitVars
            End If
        End If
        Me.tablerptReturn = CType(MyBase.Tables("rptReturn"),rptReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptReturn) Is Nothing) Then
                Me.tablerptReturn.InitVars
            End If
        End If
        Me.tablerptApptSingleEmployeeSchedule = CType(MyBase.Tables("rptApptSingleEmployeeSchedule"),rptApptSingleEmployeeScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptApptSingleEmployeeSchedule) Is Nothing) Then
                Me.tablerptApptSingleEmployeeSchedule.InitVars
            End If
        End If
        Me.tablerptCustomersNotes = CType(MyBase.Tables("rptCustomersNotes"),rptCustomersNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCustomersNotes) Is Nothing) Then
                Me.tablerptCustomersNotes.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ReportViewerSqlCE"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ReportViewerSqlCE.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerptDeletedAppointments = New rptDeletedAppointmentsDataTable()
        MyBase.Tables.Add(Me.tablerptDeletedAppointments)
        Me.tablerptCustomerLastVisit = New rptCustomerLastVisitDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerLastVisit)
        Me.tablerptCustomerList = New rptCustomerListDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerList)
        Me.tablerptNoShows = New rptNoShowsDataTable()
        MyBase.Tables.Add(Me.tablerptNoShows)
        Me.tablerptCustomerVisits = New rptCustomerVisitsDataTable()
        MyBase.Tables.Add(Me.tablerptCustomerVisits)
        Me.tablerptEmployeeList = New rptEmployeeListDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeList)
        Me.tablerptEmployeeOpenAppointments = New rptEmployeeOpenAppointmentsDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeOpenAppointments)
        Me.tablerptProductsReorder = New rptProductsReorderDataTable()
        MyBase.Tables.Add(Me.tablerptProductsReorder)
        Me.tablerptProductsList = New rptProductsListDataTable()
        MyBase.Tables.Add(Me.tablerptProductsList)
        Me.tablerptSuppliersList = New rptSuppliersListDataTable()
        MyBase.Tables.Add(Me.tablerptSuppliersList)
        Me.tablerptServicesList = New rptServicesListDataTable()
        MyBase.Tables.Add(Me.tablerptServicesList)
        Me.tablerptTotalsEndOfDay = New rptTotalsEndOfDayDataTable()
        MyBase.Tables.Add(Me.tablerptTotalsEndOfDay)
        Me.tablerptTotalTax = New rptTotalTaxDataTable()
        MyBase.Tables.Add(Me.tablerptTotalTax)
        Me.tablerptTotalTips = New rptTotalTipsDataTable()
        MyBase.Tables.Add(Me.tablerptTotalTips)
        Me.tablerptProductSales = New rptProductSalesDataTable()
        MyBase.Tables.Add(Me.tablerptProductSales)
        Me.tablerptSalesTicketsContaining = New rptSalesTicketsContainingDataTable()
        MyBase.Tables.Add(Me.tablerptSalesTicketsContaining)
        Me.tablerptEmployeeCommissions = New rptEmployeeCommissionsDataTable()
        MyBase.Tables.Add(Me.tablerptEmployeeCommissions)
        Me.tablerptMultipleEmployeePayroll = New rptMultipleEmployeePayrollDataTable()
        MyBase.Tables.Add(Me.tablerptMultipleEmployeePayroll)
        Me.tablerptSalesByCategory = New rptSalesByCategoryDataTable()
        MyBase.Tables.Add(Me.tablerptSalesByCategory)
        Me.tablerptTotalSales = New rptTotalSalesDataTable()
        MyBase.Tables.Add(Me.tablerptTotalSales)
        Me.tablerptPaymentReceipt = New rptPaymentReceiptDataTable()
        MyBase.Tables.Add(Me.tablerptPaymentReceipt)
        Me.tablerptGiftCertificates = New rptGiftCertificatesDataTable()
        MyBase.Tables.Add(Me.tablerptGiftCertificates)
        Me.tablerptMarketingLabels = New rptMarketingLabelsDataTable()
        MyBase.Tables.Add(Me.tablerptMarketingLabels)
        Me.tablerptBarCodeLabels = New rptBarCodeLabelsDataTable()
        MyBase.Tables.Add(Me.tablerptBarCodeLabels)
        Me.tablerptReturn = New rptReturnDataTable()
        MyBase.Tables.Add(Me.tablerptReturn)
        Me.tablerptApptSingleEmployeeSchedule = New rptApptSingleEmployeeScheduleDataTable()
        MyBase.Tables.Add(Me.tablerptApptSingleEmployeeSchedule)
        Me.tablerptCustomersNotes = New rptCustomersNotesDataTable()
        MyBase.Tables.Add(Me.tablerptCustomersNotes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptDeletedAppointments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerLastVisit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomerList() As Boolean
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
    Private Function ShouldSerializerptEmployeeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptEmployeeOpenAppointments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptProductsReorder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptProductsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptSuppliersList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptServicesList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalsEndOfDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalTips() As Boolean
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
    Private Function ShouldSerializerptEmployeeCommissions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptMultipleEmployeePayroll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptSalesByCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptTotalSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptPaymentReceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptGiftCertificates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptMarketingLabels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptBarCodeLabels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptApptSingleEmployeeSchedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerptCustomersNotes() As Boolean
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
        Dim ds As ReportViewerSqlCE = New ReportViewerSqlCE()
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
    Partial Public Class rptDeletedAppointmentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnService1Name As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptDeletedAppointments"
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
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event rptDeletedAppointmentsRowChanging As rptDeletedAppointmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event rptDeletedAppointmentsRowChanged As rptDeletedAppointmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event rptDeletedAppointmentsRowDeleting As rptDeletedAppointmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event rptDeletedAppointmentsRowDeleted As rptDeletedAppointmentsRowChangeEventHandler
        
    End Class
    
End Class
