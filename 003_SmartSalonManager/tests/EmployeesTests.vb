''' <summary>Employee records: the employees list, its employee form and the dialogs it opens.</summary>
Public Class EmployeesTests

    Private Shared Function Names(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub AddEditDeleteEmployeesWithDepartmentPayrollNotesAndExclusions()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Cut', 'Services', '" & strPublicAppID & "')", "test")
        main.ToolStripButtonEmployees.PerformClick()
        Dim list As frmEmployeesMain = OpenForm(Of frmEmployeesMain)()

        Answer(Of frmEmployeeDepartmentsMod)(Sub(f)
                                                 f.btnSaveAndClose.PerformClick()
                                                 f.txtDepartmentName.Text = "Hair"
                                                 f.btnSaveAndClose.PerformClick()
                                             End Sub)
        Answer(Of frmEmployeesDepartmentsMain)(Sub(f)
                                                   f.btnAdd.PerformClick()
                                                   f.Close()
                                               End Sub)
        list.btnDepartments.PerformClick()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from DepartmentsMain where DepartmentName='Hair'")))

        Answer(Of frmEmployeesPayrollInfo)(Sub(f)
                                               f.cmbDepartment.Text = "Hair"
                                               f.txtRegularPay.Text = "15.50"
                                               f.btnSaveAndClose.PerformClick()
                                           End Sub)
        Answer(Of frmEmployeePersonnelNotes)(Sub(f)
                                                 f.txtSubject.Text = "Start"
                                                 f.btnAdd.PerformClick()
                                                 f.txtDetails.Text = "First day"
                                                 f.btnAdd.PerformClick()
                                                 f.Close()
                                             End Sub)
        Answer(Of frmEmployeesMod)(Sub(f)
                                       f.btnSaveAndClose.PerformClick()
                                       f.txtFirstName.Text = "Mia"
                                       f.txtLastName.Text = "Stone"
                                       f.btnPayrollInfo.PerformClick()
                                       f.btnNotes.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnAdd.PerformClick()
        Assert.Contains("Invalid First Name.", Messages)
        Answer(Of frmEmployeesMod)(Sub(f)
                                       f.txtFirstName.Text = "Ben"
                                       f.txtLastName.Text = "Ray"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnAdd.PerformClick()
        Assert.Equal({"Ben Ray", "Mia Stone"}, Names(list.ListBox1))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from EmployeesMain where FullName='Mia Stone' and Department='Hair' and RegularPay=15.5")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from EmployeePersonnelNotes where Subject='Start' and Details='First day'")))

        list.ListBox1.SelectedIndex = 1
        Answer(Of frmEmployeeServiceExclusionsAdd)(Sub(f)
                                                       f.lstServices.SelectedIndex = 0
                                                       f.btnAdd.PerformClick()
                                                   End Sub)
        Answer(Of frmEmployeeServiceExclusions)(Sub(f)
                                                    f.btnAdd.PerformClick()
                                                    Assert.Equal({"Cut"}, Names(f.ListBox1))
                                                    f.Close()
                                                End Sub)
        Answer(Of frmEmployeesMod)(Sub(f)
                                       Assert.Equal("Stone", f.txtLastName.Text)
                                       f.btnServiceExclusions.PerformClick()
                                       f.txtCity.Text = "Bergen"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "EmployeesServiceExclusions")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from EmployeesMain where City='Bergen' and Department='Hair'")))

        MessageAnswer = DialogResult.Yes
        list.ListBox1.SelectedIndex = 0
        list.btnDelete.PerformClick()
        Assert.Equal({"Mia Stone"}, Names(list.ListBox1))

        ' A second Delete with nothing picked since the first removes no other exclusion.
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Dye', 'Services', '" & strPublicAppID & "')", "test")
        list.ListBox1.SelectedIndex = 0
        Dim left() As String = Nothing
        Answer(Of frmEmployeeServiceExclusionsAdd)(Sub(f)
                                                       f.lstServices.SelectedIndex = f.lstServices.FindStringExact("Dye")
                                                       f.btnAdd.PerformClick()
                                                   End Sub)
        Answer(Of frmEmployeeServiceExclusions)(Sub(f)
                                                    f.btnAdd.PerformClick()
                                                    f.ListBox1.SelectedIndex = f.ListBox1.FindStringExact("Cut")
                                                    f.btnDelete.PerformClick()
                                                    f.btnDelete.PerformClick()
                                                    left = Names(f.ListBox1)
                                                    f.Close()
                                                End Sub)
        Answer(Of frmEmployeesMod)(Sub(f)
                                       f.btnServiceExclusions.PerformClick()
                                       f.Close()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Equal({"Dye"}, left)
    End Sub

    <Fact>
    Public Sub DeleteOneOfTwoPersonnelNotes()
        Dim main As frmMain = ClientsTests.Started()
        main.ToolStripButtonEmployees.PerformClick()
        Dim list As frmEmployeesMain = OpenForm(Of frmEmployeesMain)()
        Answer(Of frmEmployeesMod)(Sub(f)
                                       f.txtFirstName.Text = "Dana"
                                       f.txtLastName.Text = "Hill"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnAdd.PerformClick()
        list.ListBox1.SelectedIndex = 0
        Answer(Of frmEmployeePersonnelNotes)(Sub(f)
                                                 For Each subject As String In {"Start", "Review"}
                                                     f.txtSubject.Text = subject
                                                     f.txtDetails.Text = "Fine"
                                                     f.btnAdd.PerformClick()
                                                 Next
                                                 f.ListBox1.SelectedIndex = f.ListBox1.FindStringExact("Start")
                                                 f.btnDelete.PerformClick()
                                                 f.Close()
                                             End Sub)
        Answer(Of frmEmployeesMod)(Sub(f)
                                       f.btnNotes.PerformClick()
                                       f.Close()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Empty(Messages)
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from EmployeePersonnelNotes where Subject='Review'")))
        Assert.Equal(0, CInt(New DBGetSet().GetRecordCount("select ID from EmployeePersonnelNotes where Subject='Start'")))
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from EmployeePersonnelNotes"))) ' no placeholder rows left by Add
    End Sub

    ''' <summary>A commission typed as a percentage on the employee form: that share of a sale at checkout, shown back as typed.</summary>
    <Fact>
    Public Sub CommissionPercentFromTheEmployeeFormAtCheckout()
        SalesTests.SalonWithProduct()
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.ToolStripButtonEmployees.PerformClick()
        Dim list As frmEmployeesMain = OpenForm(Of frmEmployeesMain)()
        list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact("Bea Stylist")
        Answer(Of frmEmployeesMod)(Sub(f)
                                       f.txtFirstName.Text = "Bea"
                                       f.txtProductCommission.Text = "15"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnEdit.PerformClick()
        Dim shown As String = ""
        list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact("Bea Stylist")
        Answer(Of frmEmployeesMod)(Sub(f)
                                       shown = f.txtProductCommission.Text
                                       f.Close()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Equal("15", shown)
        SalesTests.NewTicket(1, Sub(li) SalesTests.AddShampoo(li, "2"), Sub(c)
                                                                          c.txtCash.Text = "5000"
                                                                          c.btnProcessPayment.PerformClick()
                                                                      End Sub)
        Assert.Equal(6, SalesTests.Number("select Employee1Commission as V from SalesMain")) ' 15% of 2 x 20.00
    End Sub

End Class
