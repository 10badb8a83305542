''' <summary>
''' The Reports menu: each report opened from its menu item, its rows read from the viewer's data source
''' after RefreshReport, on a database holding a few clients, employees, items and appointments.
''' </summary>
Public Class ReportsTests

    ''' <summary>Starts the program on a fresh database holding three of everything (two inside 10-12 Nov 2026, one on 20 Nov).</summary>
    Friend Shared Function StartWithData() As frmMain
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Dim main As frmMain = StartProgram()
        Dim names() As String = {"Ann Able", "Bob Baker", "Cal Cole"}
        Dim days() As String = {"11/10/2026", "11/12/2026", "11/20/2026"}
        For i As Integer = 0 To 2
            Dim last As String = names(i).Split(" "c)(1)
            RunSQL("insert into CustomersMain (FirstName, LastName, FullName, HomePhone, CellPhone, ContactPhone, Email, LastVisit, AppID) values ('" & names(i).Split(" "c)(0) & "', '" & last & "', '" & names(i) & "', '555-010" & i & "', '555-020" & i & "', '555-030" & i & "', 'c" & i & "@x.test', '" & days(i) & "', '5')", "test")
            RunSQL("insert into EmployeesMain (FirstName, LastName, FullName, Department, HomePhone, Email, AppID, RegularPay, OvertimePay, [ServiceCommission], [ProductCommission]) values ('E" & i & "', 'Staff" & i & "', 'Emp " & last & "', 'Hair', '555-040" & i & "', 'e" & i & "@x.test', '5', 10, 15, 10, 20)", "test")
            RunSQL("insert into ItemsMainSalon (ItemCode, ItemName, ItemType, Category, Price, Cost, Quantity, StockLevel, AppID) values ('S" & i & "', 'Service " & last & "', 'Services', 'Cuts', " & (20 + i) & ", 0, 0, 0, '5')", "test")
            RunSQL("insert into ItemsMainSalon (ItemCode, ItemName, ItemType, Category, Brand, SupplierID, ReorderQty, Price, Cost, Quantity, StockLevel, AppID) values ('P" & i & "', 'Product " & last & "', 'Products', 'Retail', 'Brand', 1, 12, " & (10 + i) & ", 4, " & (i * 5) & ", 6, '5')", "test")
            RunSQL("insert into SuppliersMain (CompanyName, ContactFirstName, ContactLastName, Phone1, AppID) values ('Supplier " & last & "', 'S', '" & last & "', '555-050" & i & "', '5')", "test")
        Next
        ' Appointments: Emp Able has two open ones from today on; the others arrived, were no-shows or were deleted.
        Appointment(days(0), "Ann Able", "Emp Able", "Service Able", arrived:=1, deleted:=0, inService:=1)
        Appointment(days(1), "Bob Baker", "Emp Able", "Service Baker", arrived:=1, deleted:=0, inService:=1)
        Appointment(days(2), "Cal Cole", "Emp Able", "Service Cole", arrived:=1, deleted:=0, inService:=1)
        Appointment(days(0), "Ann Able", "Emp Baker", "Service Able", arrived:=0, deleted:=0, inService:=0)
        Appointment(days(1), "Bob Baker", "Emp Baker", "Service Baker", arrived:=0, deleted:=0, inService:=0)
        Appointment(days(2), "Cal Cole", "Emp Baker", "Service Cole", arrived:=0, deleted:=0, inService:=0)
        Appointment(days(0), "Ann Able", "Emp Cole", "Service Able", arrived:=0, deleted:=1, inService:=0)
        Appointment(days(1), "Bob Baker", "Emp Cole", "Service Baker", arrived:=0, deleted:=1, inService:=0)
        Appointment(days(2), "Cal Cole", "Emp Cole", "Service Cole", arrived:=0, deleted:=1, inService:=0)
        Appointment(Date.Today.AddDays(1).ToString("MM/dd/yyyy"), "Ann Able", "Emp Able", "Service Able", 0, 0, 0)
        Appointment(Date.Today.AddDays(2).ToString("MM/dd/yyyy"), "Bob Baker", "Emp Able", "Service Baker", 0, 0, 0)
        Appointment(Date.Today.AddDays(-3).ToString("MM/dd/yyyy"), "Cal Cole", "Emp Able", "Service Cole", 0, 0, 0)
        Return main
    End Function

    Private Shared Sub Appointment(ByVal day As String, ByVal customer As String, ByVal employee As String, ByVal service As String, ByVal arrived As Integer, ByVal deleted As Integer, ByVal inService As Integer)
        RunSQL("insert into SsAppointmentsMain (StartDate, StartTime, CustomerName, EmployeeName, Service1Name, CustomerArrived, Deleted, CustomerInService, NoShow, Length) values ('" & day & "', '" & day & " 10:00:00 AM', '" & customer & "', '" & employee & "', '" & service & "', " & arrived & ", " & deleted & ", " & inService & ", 0, 30)", "test")
    End Sub

    ''' <summary>Opens a report dialog with the menu item, runs the action on it once it is shown, and returns the rows its viewer shows then.</summary>
    Friend Shared Function ReportRows(Of T As Form)(ByVal item As ToolStripMenuItem, ByVal action As Action(Of T)) As DataTable
        Dim rows As DataTable = Nothing
        Dim failure As Exception = Nothing
        Answer(Of T)(Sub(f)
                         Try
                             If action IsNot Nothing Then action(f)
                             rows = ViewerRows(f)
                         Catch ex As Exception
                             failure = ex
                         End Try
                         f.Close()
                     End Sub)
        item.PerformClick()
        If failure IsNot Nothing Then Throw New Exception(GetType(T).Name, failure)
        Assert.True(rows IsNot Nothing, GetType(T).Name & " did not open")
        Return rows
    End Function

    ''' <summary>The rows of the viewer's first data source (the binding source over the report's table).</summary>
    Friend Shared Function ViewerRows(ByVal f As Form) As DataTable
        Dim viewer As Object = f.Controls.Find("ReportViewer1", True)(0)
        Dim source As BindingSource = viewer.LocalReport.DataSources(0).Value
        Return CType(source.List, DataView).ToTable()
    End Function

    Friend Shared Function Column(ByVal rows As DataTable, ByVal name As String) As String()
        Return rows.Rows.Cast(Of DataRow)().Select(Function(r) r(name).ToString()).ToArray()
    End Function

    Private Shared Sub Range(ByVal startDate As Object, ByVal endDate As Object)
        startDate.Value = New Date(2026, 11, 10)
        endDate.Value = New Date(2026, 11, 12)
    End Sub

    <Fact>
    Public Sub ClientReports()
        Dim main As frmMain = StartWithData()
        Assert.Equal({"Ann Able", "Bob Baker", "Cal Cole"}, Column(ReportRows(Of frmRptCustomerList)(main.ClientListToolStripMenuItem, Nothing), "FullName"))
        RunSQL("update CustomersMain set ContactPhone = NULL where FullName = 'Ann Able'", "test") ' a client with no contact phone still counts
        Dim lastVisit = ReportRows(Of frmRptCustomerLastVisit)(main.LastVisitToolStripMenuItem, Sub(f)
                                                                                                     Range(f.dtStartDate, f.dtEndDate)
                                                                                                     f.btnRunReport.PerformClick()
                                                                                                 End Sub)
        Assert.Equal({"Ann Able", "Bob Baker"}, Column(lastVisit, "FullName"))
        Dim visits = ReportRows(Of frmRptCustomerVisits)(main.ToolStripMenuItem4, Sub(f)
                                                                                           f.cmbCustomerName.Text = "Bob Baker"
                                                                                           f.btnRunReport.PerformClick()
                                                                                       End Sub)
        Assert.Equal({"Bob Baker"}, Column(visits, "FullName").Distinct())
        Dim noShows = ReportRows(Of frmRptCustomerNoShows)(main.ToolStripMenuItem1, Sub(f)
                                                                                        Range(f.dtStartDate, f.dtEndDate)
                                                                                        f.btnRunReport.PerformClick()
                                                                                    End Sub)
        Assert.Equal({"Ann Able", "Bob Baker"}, Column(noShows, "FullName"))
        Dim deleted = ReportRows(Of frmRptCustomerDeletedAppointments)(main.DeletedAppointmentsToolStripMenuItem, Sub(f)
                                                                                                                      Range(f.dtStartDate, f.dtEndDate)
                                                                                                                      f.btnGenerate.PerformClick()
                                                                                                                  End Sub)
        Assert.Equal({"Ann Able", "Bob Baker"}, Column(deleted, "CustomerName"))
        ' A range starting on the 11th leaves out the 10th.
        deleted = ReportRows(Of frmRptCustomerDeletedAppointments)(main.DeletedAppointmentsToolStripMenuItem, Sub(f)
                                                                                                                 Range(f.dtStartDate, f.dtEndDate)
                                                                                                                 f.dtStartDate.Value = New Date(2026, 11, 11)
                                                                                                                 f.btnGenerate.PerformClick()
                                                                                                             End Sub)
        Assert.Equal({"Bob Baker"}, Column(deleted, "CustomerName"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub EmployeeReports()
        Dim main As frmMain = StartWithData()
        Assert.Equal({"Emp Able", "Emp Baker", "Emp Cole"}, Column(ReportRows(Of frmRptEmployeeList)(main.ListToolStripMenuItem, Nothing), "FullName"))
        Dim open = ReportRows(Of frmRptEmployeeOpenAppointments)(main.OpenAppointmentsToolStripMenuItem, Sub(f)
                                                                                                             f.ComboBox1.SelectedIndex = 0
                                                                                                             f.btnGenerate.PerformClick()
                                                                                                         End Sub)
        Assert.Equal({"Ann Able", "Bob Baker"}, Column(open, "FullName"))
        Dim schedule = ReportRows(Of frmRptApptSingleEmployeeSchedule)(main.EmployeeScheduleToolStripMenuItem, Sub(f)
                                                                                                                   f.ComboBox1.SelectedIndex = 1
                                                                                                                   Range(f.dtStartDate, f.dtEndDate)
                                                                                                                   f.btnGenerate.PerformClick()
                                                                                                               End Sub)
        Assert.Equal({"Ann Able", "Bob Baker"}, Column(schedule, "CustomerName"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ItemAndSupplierLists()
        Dim main As frmMain = StartWithData()
        Assert.Equal({"Product Able", "Product Baker", "Product Cole"}, Column(ReportRows(Of frmRptProductsList)(main.ProductListToolStripMenuItem, Nothing), "ItemName"))
        ' Reorder lists the products whose quantity (0, 5, 10) is below the stock level of 6, one with no brand, supplier or reorder quantity too.
        RunSQL("update ItemsMainSalon set Brand = NULL, SupplierID = NULL, ReorderQty = NULL where ItemCode = 'P0'", "test")
        Assert.Equal({"Product Able", "Product Baker"}, Column(ReportRows(Of frmRptProductsReorder)(main.ProductReorderToolStripMenuItem, Nothing), "ItemName"))
        Assert.Equal({"Service Able", "Service Baker", "Service Cole"}, Column(ReportRows(Of frmRptServicesList)(main.ServicesListToolStripMenuItem, Nothing), "ItemName"))
        Assert.Equal({"Supplier Able", "Supplier Baker", "Supplier Cole"}, Column(ReportRows(Of frmRptSuppliersList)(main.SupplierListToolStripMenuItem, Nothing), "CompanyName"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub BarCodeLabelsFillPagesOfThirty()
        Dim main As frmMain = StartWithData()
        Dim labels As DataTable = Nothing
        Answer(Of frmRptBarCodeLabelsShow)(Sub(f)
                                               labels = CType(f.CrystalReportViewer1.Controls.OfType(Of DataGridView)().First().DataSource, DataTable)
                                               f.Close()
                                           End Sub)
        Answer(Of frmReportPrintBarcodeLabels)(Sub(f)
                                                   f.cmbItem.SelectedIndex = 1
                                                   f.btnPrint.PerformClick()
                                                   f.cmbNumberOfPages.SelectedIndex = 1
                                                   f.btnPrint.PerformClick()
                                                   f.Close()
                                               End Sub)
        main.BarCodeLabelsToolStripMenuItem.PerformClick()
        Assert.Equal({"Invalid Number of Pages."}, Messages)
        Assert.Equal(60, labels.Rows.Count)
        Assert.Equal({"P1"}, Column(labels, "ItemCode").Distinct())
        Assert.Equal({"Product Baker"}, Column(labels, "ItemName").Distinct())
    End Sub

    <Fact>
    Public Sub ClientFormulasReport()
        Dim main As frmMain = StartWithData()
        ' Ann has two formulas and a plain note; Bob has a formula of his own.
        RunSQL("insert into CustomersNotes (CustomerID, Subject, Details, NoteType, AppID) values (1, 'Base color', '6N 30 vol', 'Formulas', '5'), (1, 'Toner', '9V', 'Formulas', '5'), (1, 'Allergy', 'none', 'Notes', '5'), (2, 'Perm', 'acid', 'Formulas', '5')", "test")
        RunSQL("update CustomersMain set PreferredEmployeeID = 1, Birthday = '05/01/1990', Anniversary = '06/01/2015' where ID = 1", "test")
        main.ToolStripButtonClients.PerformClick()
        Dim clients As frmCustomersMain = OpenForm(Of frmCustomersMain)()
        clients.ListBox1.SelectedIndex = clients.ListBox1.Items.Cast(Of Object)().ToList().FindIndex(Function(i) i.ToString() = "Ann Able")
        Dim rows As DataTable = Nothing
        Answer(Of frmRptCustomersNotes)(Sub(f)
                                            rows = ViewerRows(f)
                                            f.Close()
                                        End Sub)
        Answer(Of frmCustomersNotes)(Sub(f)
                                         f.btnPrint.PerformClick()
                                         f.Close()
                                     End Sub)
        Answer(Of frmCustomersMod)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage4
                                       f.btnFormulas.PerformClick()
                                       f.Close()
                                   End Sub)
        clients.btnEdit.PerformClick()
        Assert.Equal({"Base color", "Toner"}, Column(rows, "Subject"))
    End Sub

End Class
