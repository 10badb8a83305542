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
    End Sub

End Class
