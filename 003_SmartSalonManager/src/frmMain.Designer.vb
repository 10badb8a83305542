Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppointmentReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoShowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastVisitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VisitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeletedAppointmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenAppointmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductReorderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupplierListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarCodeLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ServicesReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ServicesListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FinancialReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TotalsReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DayCloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndOfDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TotalTipsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesTaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllTaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tax1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tax2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DailySalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeeklySalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MonthlySalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuarterlySalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YearlySalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastCalendarMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastCalendarYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductSalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesTicketsContainingASpecificProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesTicketsContainingASpecificServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommissionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PayrollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesByCategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoyaltyPointSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoftwareActivationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayDatabasePathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeMessagingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemindersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClockInOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddEditEmployeeTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecurityToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SecuritySettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModuleAccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReindexAppointmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppointmentSchedulingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ServicePackagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesTicketsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiftCertificatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecuritySettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineBookingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MagtekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.timBusinessName = New System.Windows.Forms.Timer(Me.components)
        Me.tim5Minute = New System.Windows.Forms.Timer(Me.components)
        Me.timSoftwareExpired = New System.Windows.Forms.Timer(Me.components)
        Me.timLicenseCompliance = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonHome = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonAppts = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonClients = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonServices = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonServicePackages = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonEmployees = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonProducts = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSalesTickets = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonTanBeds = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonTanServices = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonTanPkgs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSuppliers = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCustomerID = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonOnline = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonGiftCerts = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonMarketing = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonReminders = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonExit = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tim1Minute = New System.Windows.Forms.Timer(Me.components)
        Me.EmployeeScheduleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.MagtekToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1201, 24)
        Me.MenuStrip1.TabIndex = 82
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppointmentReportsToolStripMenuItem, Me.ClientReportsToolStripMenuItem, Me.EmployeeReportsToolStripMenuItem, Me.ProductReportsToolStripMenuItem, Me.ServicesReportsToolStripMenuItem, Me.FinancialReportToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'AppointmentReportsToolStripMenuItem
        '
        Me.AppointmentReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoShowsToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.EmployeeScheduleToolStripMenuItem})
        Me.AppointmentReportsToolStripMenuItem.Name = "AppointmentReportsToolStripMenuItem"
        Me.AppointmentReportsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AppointmentReportsToolStripMenuItem.Text = "&Appointment Reports"
        '
        'NoShowsToolStripMenuItem
        '
        Me.NoShowsToolStripMenuItem.Name = "NoShowsToolStripMenuItem"
        Me.NoShowsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.NoShowsToolStripMenuItem.Text = "&No Shows"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem2.Text = "&Last Visit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem3.Text = "&Deleted Appointments"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem4.Text = "&Visits"
        '
        'ClientReportsToolStripMenuItem
        '
        Me.ClientReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientListToolStripMenuItem, Me.LastVisitToolStripMenuItem, Me.ToolStripMenuItem1, Me.VisitsToolStripMenuItem, Me.ClientLabelsToolStripMenuItem, Me.DeletedAppointmentsToolStripMenuItem})
        Me.ClientReportsToolStripMenuItem.Name = "ClientReportsToolStripMenuItem"
        Me.ClientReportsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ClientReportsToolStripMenuItem.Text = "&Client Reports"
        '
        'ClientListToolStripMenuItem
        '
        Me.ClientListToolStripMenuItem.Name = "ClientListToolStripMenuItem"
        Me.ClientListToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ClientListToolStripMenuItem.Text = "&Client List"
        '
        'LastVisitToolStripMenuItem
        '
        Me.LastVisitToolStripMenuItem.Name = "LastVisitToolStripMenuItem"
        Me.LastVisitToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.LastVisitToolStripMenuItem.Text = "&Last Visit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem1.Text = "&No Shows"
        '
        'VisitsToolStripMenuItem
        '
        Me.VisitsToolStripMenuItem.Name = "VisitsToolStripMenuItem"
        Me.VisitsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.VisitsToolStripMenuItem.Text = "&Visits"
        '
        'ClientLabelsToolStripMenuItem
        '
        Me.ClientLabelsToolStripMenuItem.Name = "ClientLabelsToolStripMenuItem"
        Me.ClientLabelsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ClientLabelsToolStripMenuItem.Text = "Client L&abels"
        Me.ClientLabelsToolStripMenuItem.Visible = False
        '
        'DeletedAppointmentsToolStripMenuItem
        '
        Me.DeletedAppointmentsToolStripMenuItem.Name = "DeletedAppointmentsToolStripMenuItem"
        Me.DeletedAppointmentsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DeletedAppointmentsToolStripMenuItem.Text = "&Deleted Appointments"
        '
        'EmployeeReportsToolStripMenuItem
        '
        Me.EmployeeReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListToolStripMenuItem, Me.OpenAppointmentsToolStripMenuItem, Me.SalesToolStripMenuItem1})
        Me.EmployeeReportsToolStripMenuItem.Name = "EmployeeReportsToolStripMenuItem"
        Me.EmployeeReportsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.EmployeeReportsToolStripMenuItem.Text = "&Employee Reports"
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ListToolStripMenuItem.Text = "&List"
        '
        'OpenAppointmentsToolStripMenuItem
        '
        Me.OpenAppointmentsToolStripMenuItem.Name = "OpenAppointmentsToolStripMenuItem"
        Me.OpenAppointmentsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.OpenAppointmentsToolStripMenuItem.Text = "&Open Appointments"
        '
        'SalesToolStripMenuItem1
        '
        Me.SalesToolStripMenuItem1.Name = "SalesToolStripMenuItem1"
        Me.SalesToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.SalesToolStripMenuItem1.Text = "&Sales By Employee"
        '
        'ProductReportsToolStripMenuItem
        '
        Me.ProductReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductListToolStripMenuItem, Me.ProductReorderToolStripMenuItem, Me.SupplierListToolStripMenuItem, Me.BarCodeLabelsToolStripMenuItem})
        Me.ProductReportsToolStripMenuItem.Name = "ProductReportsToolStripMenuItem"
        Me.ProductReportsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ProductReportsToolStripMenuItem.Text = "&Product Reports"
        '
        'ProductListToolStripMenuItem
        '
        Me.ProductListToolStripMenuItem.Name = "ProductListToolStripMenuItem"
        Me.ProductListToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ProductListToolStripMenuItem.Text = "Product &List"
        '
        'ProductReorderToolStripMenuItem
        '
        Me.ProductReorderToolStripMenuItem.Name = "ProductReorderToolStripMenuItem"
        Me.ProductReorderToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ProductReorderToolStripMenuItem.Text = "Product &Reorder"
        '
        'SupplierListToolStripMenuItem
        '
        Me.SupplierListToolStripMenuItem.Name = "SupplierListToolStripMenuItem"
        Me.SupplierListToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SupplierListToolStripMenuItem.Text = "&Suppliers List"
        '
        'BarCodeLabelsToolStripMenuItem
        '
        Me.BarCodeLabelsToolStripMenuItem.Name = "BarCodeLabelsToolStripMenuItem"
        Me.BarCodeLabelsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BarCodeLabelsToolStripMenuItem.Text = "&Bar Code Labels"
        Me.BarCodeLabelsToolStripMenuItem.Visible = False
        '
        'ServicesReportsToolStripMenuItem
        '
        Me.ServicesReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ServicesListToolStripMenuItem})
        Me.ServicesReportsToolStripMenuItem.Name = "ServicesReportsToolStripMenuItem"
        Me.ServicesReportsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ServicesReportsToolStripMenuItem.Text = "&Services Reports"
        '
        'ServicesListToolStripMenuItem
        '
        Me.ServicesListToolStripMenuItem.Name = "ServicesListToolStripMenuItem"
        Me.ServicesListToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ServicesListToolStripMenuItem.Text = "Services &List"
        '
        'FinancialReportToolStripMenuItem
        '
        Me.FinancialReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalsReportsToolStripMenuItem, Me.ProductSalesToolStripMenuItem, Me.SalesTicketsContainingASpecificProductToolStripMenuItem, Me.SalesTicketsContainingASpecificServiceToolStripMenuItem, Me.CommissionsToolStripMenuItem, Me.PayrollToolStripMenuItem, Me.SalesByCategoryToolStripMenuItem})
        Me.FinancialReportToolStripMenuItem.Name = "FinancialReportToolStripMenuItem"
        Me.FinancialReportToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.FinancialReportToolStripMenuItem.Text = "&Financial Reports"
        '
        'TotalsReportsToolStripMenuItem
        '
        Me.TotalsReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DayCloseToolStripMenuItem, Me.EndOfDayToolStripMenuItem, Me.TotalTipsToolStripMenuItem, Me.SalesTaxToolStripMenuItem, Me.SalesToolStripMenuItem})
        Me.TotalsReportsToolStripMenuItem.Name = "TotalsReportsToolStripMenuItem"
        Me.TotalsReportsToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.TotalsReportsToolStripMenuItem.Text = "&Totals and Sales Reports"
        '
        'DayCloseToolStripMenuItem
        '
        Me.DayCloseToolStripMenuItem.Name = "DayCloseToolStripMenuItem"
        Me.DayCloseToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.DayCloseToolStripMenuItem.Text = "&Day Close"
        '
        'EndOfDayToolStripMenuItem
        '
        Me.EndOfDayToolStripMenuItem.Name = "EndOfDayToolStripMenuItem"
        Me.EndOfDayToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.EndOfDayToolStripMenuItem.Text = "&End Of Day"
        '
        'TotalTipsToolStripMenuItem
        '
        Me.TotalTipsToolStripMenuItem.Name = "TotalTipsToolStripMenuItem"
        Me.TotalTipsToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.TotalTipsToolStripMenuItem.Text = "Total &Tips"
        '
        'SalesTaxToolStripMenuItem
        '
        Me.SalesTaxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllTaxToolStripMenuItem, Me.Tax1ToolStripMenuItem, Me.Tax2ToolStripMenuItem})
        Me.SalesTaxToolStripMenuItem.Name = "SalesTaxToolStripMenuItem"
        Me.SalesTaxToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.SalesTaxToolStripMenuItem.Text = "S&ales Tax"
        '
        'AllTaxToolStripMenuItem
        '
        Me.AllTaxToolStripMenuItem.Name = "AllTaxToolStripMenuItem"
        Me.AllTaxToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.AllTaxToolStripMenuItem.Text = "&All Tax"
        '
        'Tax1ToolStripMenuItem
        '
        Me.Tax1ToolStripMenuItem.Name = "Tax1ToolStripMenuItem"
        Me.Tax1ToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.Tax1ToolStripMenuItem.Text = "Tax 1"
        '
        'Tax2ToolStripMenuItem
        '
        Me.Tax2ToolStripMenuItem.Name = "Tax2ToolStripMenuItem"
        Me.Tax2ToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.Tax2ToolStripMenuItem.Text = "Tax 2"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailySalesToolStripMenuItem, Me.WeeklySalesToolStripMenuItem, Me.MonthlySalesToolStripMenuItem, Me.QuarterlySalesToolStripMenuItem, Me.YearlySalesToolStripMenuItem, Me.LastCalendarMonthToolStripMenuItem, Me.LastCalendarYearToolStripMenuItem})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.SalesToolStripMenuItem.Text = "&Sales"
        '
        'DailySalesToolStripMenuItem
        '
        Me.DailySalesToolStripMenuItem.Name = "DailySalesToolStripMenuItem"
        Me.DailySalesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DailySalesToolStripMenuItem.Text = "&Daily Sales"
        '
        'WeeklySalesToolStripMenuItem
        '
        Me.WeeklySalesToolStripMenuItem.Name = "WeeklySalesToolStripMenuItem"
        Me.WeeklySalesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.WeeklySalesToolStripMenuItem.Text = "&Weekly Sales"
        '
        'MonthlySalesToolStripMenuItem
        '
        Me.MonthlySalesToolStripMenuItem.Name = "MonthlySalesToolStripMenuItem"
        Me.MonthlySalesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.MonthlySalesToolStripMenuItem.Text = "&Monthly Sales"
        '
        'QuarterlySalesToolStripMenuItem
        '
        Me.QuarterlySalesToolStripMenuItem.Name = "QuarterlySalesToolStripMenuItem"
        Me.QuarterlySalesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.QuarterlySalesToolStripMenuItem.Text = "&Quarterly Sales"
        '
        'YearlySalesToolStripMenuItem
        '
        Me.YearlySalesToolStripMenuItem.Name = "YearlySalesToolStripMenuItem"
        Me.YearlySalesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.YearlySalesToolStripMenuItem.Text = "&Yearly Sales"
        '
        'LastCalendarMonthToolStripMenuItem
        '
        Me.LastCalendarMonthToolStripMenuItem.Name = "LastCalendarMonthToolStripMenuItem"
        Me.LastCalendarMonthToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.LastCalendarMonthToolStripMenuItem.Text = "&Last Calendar Month"
        '
        'LastCalendarYearToolStripMenuItem
        '
        Me.LastCalendarYearToolStripMenuItem.Name = "LastCalendarYearToolStripMenuItem"
        Me.LastCalendarYearToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.LastCalendarYearToolStripMenuItem.Text = "Last &Calendar Year"
        '
        'ProductSalesToolStripMenuItem
        '
        Me.ProductSalesToolStripMenuItem.Name = "ProductSalesToolStripMenuItem"
        Me.ProductSalesToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.ProductSalesToolStripMenuItem.Text = "Product &Sales"
        '
        'SalesTicketsContainingASpecificProductToolStripMenuItem
        '
        Me.SalesTicketsContainingASpecificProductToolStripMenuItem.Name = "SalesTicketsContainingASpecificProductToolStripMenuItem"
        Me.SalesTicketsContainingASpecificProductToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.SalesTicketsContainingASpecificProductToolStripMenuItem.Text = "Sales T&ickets Containing a Specific Product"
        '
        'SalesTicketsContainingASpecificServiceToolStripMenuItem
        '
        Me.SalesTicketsContainingASpecificServiceToolStripMenuItem.Name = "SalesTicketsContainingASpecificServiceToolStripMenuItem"
        Me.SalesTicketsContainingASpecificServiceToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.SalesTicketsContainingASpecificServiceToolStripMenuItem.Text = "Sales &Tickets Containing a Specific Service"
        '
        'CommissionsToolStripMenuItem
        '
        Me.CommissionsToolStripMenuItem.Name = "CommissionsToolStripMenuItem"
        Me.CommissionsToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.CommissionsToolStripMenuItem.Text = "&Commissions"
        '
        'PayrollToolStripMenuItem
        '
        Me.PayrollToolStripMenuItem.Name = "PayrollToolStripMenuItem"
        Me.PayrollToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.PayrollToolStripMenuItem.Text = "Payroll"
        '
        'SalesByCategoryToolStripMenuItem
        '
        Me.SalesByCategoryToolStripMenuItem.Name = "SalesByCategoryToolStripMenuItem"
        Me.SalesByCategoryToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.SalesByCategoryToolStripMenuItem.Text = "Sales &By Category"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.LoyaltyPointSettingsToolStripMenuItem, Me.SoftwareActivationToolStripMenuItem, Me.SelectDatabaseToolStripMenuItem, Me.DisplayDatabasePathToolStripMenuItem, Me.EmployeeMessagingToolStripMenuItem, Me.RemindersToolStripMenuItem, Me.TimeClockToolStripMenuItem, Me.SecurityToolStripMenuItem1, Me.ReindexAppointmentsToolStripMenuItem, Me.ImportToolStripMenuItem, Me.ToolStripMenuItem6})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'LoyaltyPointSettingsToolStripMenuItem
        '
        Me.LoyaltyPointSettingsToolStripMenuItem.Name = "LoyaltyPointSettingsToolStripMenuItem"
        Me.LoyaltyPointSettingsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.LoyaltyPointSettingsToolStripMenuItem.Text = "&Loyalty Point Settings"
        Me.LoyaltyPointSettingsToolStripMenuItem.Visible = False
        '
        'SoftwareActivationToolStripMenuItem
        '
        Me.SoftwareActivationToolStripMenuItem.Name = "SoftwareActivationToolStripMenuItem"
        Me.SoftwareActivationToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SoftwareActivationToolStripMenuItem.Text = "Software &Activation"
        '
        'SelectDatabaseToolStripMenuItem
        '
        Me.SelectDatabaseToolStripMenuItem.Name = "SelectDatabaseToolStripMenuItem"
        Me.SelectDatabaseToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SelectDatabaseToolStripMenuItem.Text = "Select &Database"
        Me.SelectDatabaseToolStripMenuItem.Visible = False
        '
        'DisplayDatabasePathToolStripMenuItem
        '
        Me.DisplayDatabasePathToolStripMenuItem.Name = "DisplayDatabasePathToolStripMenuItem"
        Me.DisplayDatabasePathToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DisplayDatabasePathToolStripMenuItem.Text = "D&isplay Database Path"
        Me.DisplayDatabasePathToolStripMenuItem.Visible = False
        '
        'EmployeeMessagingToolStripMenuItem
        '
        Me.EmployeeMessagingToolStripMenuItem.Name = "EmployeeMessagingToolStripMenuItem"
        Me.EmployeeMessagingToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.EmployeeMessagingToolStripMenuItem.Text = "&Employee Messaging"
        '
        'RemindersToolStripMenuItem
        '
        Me.RemindersToolStripMenuItem.Enabled = False
        Me.RemindersToolStripMenuItem.Name = "RemindersToolStripMenuItem"
        Me.RemindersToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RemindersToolStripMenuItem.Text = "&Reminders"
        Me.RemindersToolStripMenuItem.Visible = False
        '
        'TimeClockToolStripMenuItem
        '
        Me.TimeClockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClockInOutToolStripMenuItem, Me.AddEditEmployeeTimeToolStripMenuItem})
        Me.TimeClockToolStripMenuItem.Name = "TimeClockToolStripMenuItem"
        Me.TimeClockToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TimeClockToolStripMenuItem.Text = "&Time Clock"
        '
        'ClockInOutToolStripMenuItem
        '
        Me.ClockInOutToolStripMenuItem.Name = "ClockInOutToolStripMenuItem"
        Me.ClockInOutToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ClockInOutToolStripMenuItem.Text = "&Clock In/Out"
        '
        'AddEditEmployeeTimeToolStripMenuItem
        '
        Me.AddEditEmployeeTimeToolStripMenuItem.Name = "AddEditEmployeeTimeToolStripMenuItem"
        Me.AddEditEmployeeTimeToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.AddEditEmployeeTimeToolStripMenuItem.Text = "&Add/Edit Employee Time"
        '
        'SecurityToolStripMenuItem1
        '
        Me.SecurityToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecuritySettingsToolStripMenuItem, Me.ModuleAccessToolStripMenuItem})
        Me.SecurityToolStripMenuItem1.Name = "SecurityToolStripMenuItem1"
        Me.SecurityToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.SecurityToolStripMenuItem1.Text = "&Security"
        '
        'SecuritySettingsToolStripMenuItem
        '
        Me.SecuritySettingsToolStripMenuItem.Name = "SecuritySettingsToolStripMenuItem"
        Me.SecuritySettingsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SecuritySettingsToolStripMenuItem.Text = "&Security Settings"
        '
        'ModuleAccessToolStripMenuItem
        '
        Me.ModuleAccessToolStripMenuItem.Name = "ModuleAccessToolStripMenuItem"
        Me.ModuleAccessToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ModuleAccessToolStripMenuItem.Text = "&Module Access"
        '
        'ReindexAppointmentsToolStripMenuItem
        '
        Me.ReindexAppointmentsToolStripMenuItem.Name = "ReindexAppointmentsToolStripMenuItem"
        Me.ReindexAppointmentsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ReindexAppointmentsToolStripMenuItem.Text = "&Reindex Appointments"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ImportToolStripMenuItem.Text = "&Import Data"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem6.Text = "."
        Me.ToolStripMenuItem6.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ManualToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppointmentSchedulingToolStripMenuItem, Me.ClientsToolStripMenuItem, Me.EmployeesToolStripMenuItem, Me.ServicePackagesToolStripMenuItem, Me.ProductsToolStripMenuItem, Me.SalesTicketsToolStripMenuItem, Me.GiftCertificatesToolStripMenuItem, Me.SecuritySettingsToolStripMenuItem1, Me.SettingsToolStripMenuItem1, Me.ImportDataToolStripMenuItem, Me.OnlineBookingToolStripMenuItem1})
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        Me.ManualToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.ManualToolStripMenuItem.Text = "&Manual"
        '
        'AppointmentSchedulingToolStripMenuItem
        '
        Me.AppointmentSchedulingToolStripMenuItem.Name = "AppointmentSchedulingToolStripMenuItem"
        Me.AppointmentSchedulingToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AppointmentSchedulingToolStripMenuItem.Text = "&Appointment Scheduling"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ClientsToolStripMenuItem.Text = "&Clients"
        '
        'EmployeesToolStripMenuItem
        '
        Me.EmployeesToolStripMenuItem.Name = "EmployeesToolStripMenuItem"
        Me.EmployeesToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.EmployeesToolStripMenuItem.Text = "&Employees"
        '
        'ServicePackagesToolStripMenuItem
        '
        Me.ServicePackagesToolStripMenuItem.Name = "ServicePackagesToolStripMenuItem"
        Me.ServicePackagesToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ServicePackagesToolStripMenuItem.Text = "Se&rvice Packages"
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ProductsToolStripMenuItem.Text = "&Products"
        '
        'SalesTicketsToolStripMenuItem
        '
        Me.SalesTicketsToolStripMenuItem.Name = "SalesTicketsToolStripMenuItem"
        Me.SalesTicketsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SalesTicketsToolStripMenuItem.Text = "Sales &Tickets"
        '
        'GiftCertificatesToolStripMenuItem
        '
        Me.GiftCertificatesToolStripMenuItem.Name = "GiftCertificatesToolStripMenuItem"
        Me.GiftCertificatesToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GiftCertificatesToolStripMenuItem.Text = "&Gift Certificates"
        '
        'SecuritySettingsToolStripMenuItem1
        '
        Me.SecuritySettingsToolStripMenuItem1.Name = "SecuritySettingsToolStripMenuItem1"
        Me.SecuritySettingsToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.SecuritySettingsToolStripMenuItem1.Text = "&Security Settings"
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.SettingsToolStripMenuItem1.Text = "S&ettings"
        '
        'ImportDataToolStripMenuItem
        '
        Me.ImportDataToolStripMenuItem.Name = "ImportDataToolStripMenuItem"
        Me.ImportDataToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ImportDataToolStripMenuItem.Text = "&Import Data"
        '
        'OnlineBookingToolStripMenuItem1
        '
        Me.OnlineBookingToolStripMenuItem1.Name = "OnlineBookingToolStripMenuItem1"
        Me.OnlineBookingToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.OnlineBookingToolStripMenuItem1.Text = "&Online Booking"
        '
        'MagtekToolStripMenuItem
        '
        Me.MagtekToolStripMenuItem.Name = "MagtekToolStripMenuItem"
        Me.MagtekToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.MagtekToolStripMenuItem.Text = "magtek"
        Me.MagtekToolStripMenuItem.Visible = False
        '
        'tim5Minute
        '
        Me.tim5Minute.Interval = 300000
        '
        'timLicenseCompliance
        '
        Me.timLicenseCompliance.Interval = 30000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.background13
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(71, 67)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonHome, Me.ToolStripButtonAppts, Me.ToolStripButtonClients, Me.ToolStripButtonServices, Me.ToolStripButtonServicePackages, Me.ToolStripButtonEmployees, Me.ToolStripButtonProducts, Me.ToolStripButtonSalesTickets, Me.ToolStripButton3, Me.ToolStripButtonTanBeds, Me.ToolStripButtonTanServices, Me.ToolStripButtonTanPkgs, Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButtonSuppliers, Me.ToolStripButtonCustomerID, Me.ToolStripButtonOnline, Me.ToolStripButtonGiftCerts, Me.ToolStripButtonMarketing, Me.ToolStripButtonReminders, Me.ToolStripButtonExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1201, 85)
        Me.ToolStrip1.TabIndex = 99
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonHome
        '
        Me.ToolStripButtonHome.Image = My.Resources.Resources._0076_home1
        Me.ToolStripButtonHome.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHome.Name = "ToolStripButtonHome"
        Me.ToolStripButtonHome.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonHome.Size = New System.Drawing.Size(57, 82)
        Me.ToolStripButtonHome.Text = "Home"
        Me.ToolStripButtonHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonAppts
        '
        Me.ToolStripButtonAppts.Image = My.Resources.Resources.appts
        Me.ToolStripButtonAppts.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAppts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAppts.Name = "ToolStripButtonAppts"
        Me.ToolStripButtonAppts.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonAppts.Size = New System.Drawing.Size(57, 82)
        Me.ToolStripButtonAppts.Text = "Appts"
        Me.ToolStripButtonAppts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonClients
        '
        Me.ToolStripButtonClients.Image = My.Resources.Resources.clients
        Me.ToolStripButtonClients.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClients.Name = "ToolStripButtonClients"
        Me.ToolStripButtonClients.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonClients.Size = New System.Drawing.Size(57, 82)
        Me.ToolStripButtonClients.Text = "Clients"
        Me.ToolStripButtonClients.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonServices
        '
        Me.ToolStripButtonServices.Image = My.Resources.Resources.services
        Me.ToolStripButtonServices.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonServices.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonServices.Name = "ToolStripButtonServices"
        Me.ToolStripButtonServices.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonServices.Size = New System.Drawing.Size(58, 82)
        Me.ToolStripButtonServices.Text = "Services"
        Me.ToolStripButtonServices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonServicePackages
        '
        Me.ToolStripButtonServicePackages.Image = My.Resources.Resources.servicepackages
        Me.ToolStripButtonServicePackages.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonServicePackages.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonServicePackages.Name = "ToolStripButtonServicePackages"
        Me.ToolStripButtonServicePackages.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonServicePackages.Size = New System.Drawing.Size(65, 82)
        Me.ToolStripButtonServicePackages.Text = "Packages"
        Me.ToolStripButtonServicePackages.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonEmployees
        '
        Me.ToolStripButtonEmployees.Image = My.Resources.Resources.employees
        Me.ToolStripButtonEmployees.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonEmployees.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEmployees.Name = "ToolStripButtonEmployees"
        Me.ToolStripButtonEmployees.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonEmployees.Size = New System.Drawing.Size(73, 82)
        Me.ToolStripButtonEmployees.Text = "Employees"
        Me.ToolStripButtonEmployees.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonProducts
        '
        Me.ToolStripButtonProducts.Image = My.Resources.Resources.products
        Me.ToolStripButtonProducts.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonProducts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonProducts.Name = "ToolStripButtonProducts"
        Me.ToolStripButtonProducts.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonProducts.Size = New System.Drawing.Size(63, 82)
        Me.ToolStripButtonProducts.Text = "Products"
        Me.ToolStripButtonProducts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonSalesTickets
        '
        Me.ToolStripButtonSalesTickets.Image = My.Resources.Resources.sales
        Me.ToolStripButtonSalesTickets.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSalesTickets.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSalesTickets.Name = "ToolStripButtonSalesTickets"
        Me.ToolStripButtonSalesTickets.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonSalesTickets.Size = New System.Drawing.Size(57, 82)
        Me.ToolStripButtonSalesTickets.Text = "Sales"
        Me.ToolStripButtonSalesTickets.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources._0084_doc_clock
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButton3.Size = New System.Drawing.Size(70, 82)
        Me.ToolStripButton3.Text = "Tan Appts"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonTanBeds
        '
        Me.ToolStripButtonTanBeds.Image = My.Resources.Resources._0188_door
        Me.ToolStripButtonTanBeds.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonTanBeds.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTanBeds.Name = "ToolStripButtonTanBeds"
        Me.ToolStripButtonTanBeds.Size = New System.Drawing.Size(59, 82)
        Me.ToolStripButtonTanBeds.Text = "Tan Beds"
        Me.ToolStripButtonTanBeds.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonTanServices
        '
        Me.ToolStripButtonTanServices.Image = My.Resources.Resources._0183_cabinet_closed
        Me.ToolStripButtonTanServices.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonTanServices.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTanServices.Name = "ToolStripButtonTanServices"
        Me.ToolStripButtonTanServices.Size = New System.Drawing.Size(63, 82)
        Me.ToolStripButtonTanServices.Text = "Tan Svces"
        Me.ToolStripButtonTanServices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonTanPkgs
        '
        Me.ToolStripButtonTanPkgs.Image = My.Resources.Resources._0182_cabinet_open
        Me.ToolStripButtonTanPkgs.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonTanPkgs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTanPkgs.Name = "ToolStripButtonTanPkgs"
        Me.ToolStripButtonTanPkgs.Size = New System.Drawing.Size(59, 82)
        Me.ToolStripButtonTanPkgs.Text = "Tan Pkgs"
        Me.ToolStripButtonTanPkgs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources._0008_doc_edit
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButton2.Size = New System.Drawing.Size(69, 82)
        Me.ToolStripButton2.Text = "Res Sched"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources._0007_doc
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButton1.Size = New System.Drawing.Size(69, 82)
        Me.ToolStripButton1.Text = "Resources"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonSuppliers
        '
        Me.ToolStripButtonSuppliers.Image = My.Resources.Resources.vendors
        Me.ToolStripButtonSuppliers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSuppliers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSuppliers.Name = "ToolStripButtonSuppliers"
        Me.ToolStripButtonSuppliers.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonSuppliers.Size = New System.Drawing.Size(64, 82)
        Me.ToolStripButtonSuppliers.Text = "Suppliers"
        Me.ToolStripButtonSuppliers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonCustomerID
        '
        Me.ToolStripButtonCustomerID.AutoToolTip = False
        Me.ToolStripButtonCustomerID.Image = My.Resources.Resources.clientid
        Me.ToolStripButtonCustomerID.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonCustomerID.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCustomerID.Name = "ToolStripButtonCustomerID"
        Me.ToolStripButtonCustomerID.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonCustomerID.Size = New System.Drawing.Size(61, 82)
        Me.ToolStripButtonCustomerID.Text = "Client ID"
        Me.ToolStripButtonCustomerID.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonOnline
        '
        Me.ToolStripButtonOnline.AutoToolTip = False
        Me.ToolStripButtonOnline.Image = My.Resources.Resources.online1
        Me.ToolStripButtonOnline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonOnline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonOnline.Name = "ToolStripButtonOnline"
        Me.ToolStripButtonOnline.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonOnline.Size = New System.Drawing.Size(57, 82)
        Me.ToolStripButtonOnline.Text = "Online"
        Me.ToolStripButtonOnline.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonGiftCerts
        '
        Me.ToolStripButtonGiftCerts.Image = My.Resources.Resources.giftcerts
        Me.ToolStripButtonGiftCerts.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonGiftCerts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGiftCerts.Name = "ToolStripButtonGiftCerts"
        Me.ToolStripButtonGiftCerts.Padding = New System.Windows.Forms.Padding(0, 15, 5, 0)
        Me.ToolStripButtonGiftCerts.Size = New System.Drawing.Size(65, 82)
        Me.ToolStripButtonGiftCerts.Text = "Gift Certs"
        Me.ToolStripButtonGiftCerts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonMarketing
        '
        Me.ToolStripButtonMarketing.Image = My.Resources.Resources._0161_write_email
        Me.ToolStripButtonMarketing.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonMarketing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonMarketing.Name = "ToolStripButtonMarketing"
        Me.ToolStripButtonMarketing.Size = New System.Drawing.Size(65, 67)
        Me.ToolStripButtonMarketing.Text = "Marketing"
        Me.ToolStripButtonMarketing.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonReminders
        '
        Me.ToolStripButtonReminders.Image = My.Resources.Resources._1050_flag_red1
        Me.ToolStripButtonReminders.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonReminders.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReminders.Name = "ToolStripButtonReminders"
        Me.ToolStripButtonReminders.Size = New System.Drawing.Size(67, 67)
        Me.ToolStripButtonReminders.Text = "Reminders"
        Me.ToolStripButtonReminders.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonExit
        '
        Me.ToolStripButtonExit.Image = My.Resources.Resources._1005_exit3
        Me.ToolStripButtonExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExit.Name = "ToolStripButtonExit"
        Me.ToolStripButtonExit.Size = New System.Drawing.Size(52, 67)
        Me.ToolStripButtonExit.Text = "Exit"
        Me.ToolStripButtonExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 710)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1201, 22)
        Me.StatusStrip1.TabIndex = 102
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tim1Minute
        '
        Me.tim1Minute.Enabled = True
        Me.tim1Minute.Interval = 60000
        '
        'EmployeeScheduleToolStripMenuItem
        '
        Me.EmployeeScheduleToolStripMenuItem.Name = "EmployeeScheduleToolStripMenuItem"
        Me.EmployeeScheduleToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EmployeeScheduleToolStripMenuItem.Text = "&Employee Schedule"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = My.Resources.Resources.background4
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1201, 732)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Smart Salon Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
