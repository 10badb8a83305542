Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButtonExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmployeeMessagingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tim1Minute As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButtonCustomerID As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOnline As System.Windows.Forms.ToolStripButton
    Friend WithEvents RemindersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayDatabasePathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeClockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClockInOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddEditEmployeeTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeletedAppointmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecurityToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecuritySettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModuleAccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinancialReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalsReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DayCloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndOfDayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalTipsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesTaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllTaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tax1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tax2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DailySalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeeklySalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthlySalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuarterlySalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YearlySalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductSalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesTicketsContainingASpecificProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesTicketsContainingASpecificServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommissionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayrollToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppointmentReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoShowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByCategoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastCalendarMonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
