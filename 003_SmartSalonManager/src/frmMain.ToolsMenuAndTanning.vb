' Handles the main window's Tools, Help, tanning and resource toolbar commands. The
' module-switching commands share the form-wide strLoadedModule string. These are resource
' appointments, resources and tan appointments. Each checks access with CheckSecurityAccess and
' does nothing if its module name is already stored. Otherwise it calls UnloadForms, records its
' name and shows its form as an MDI child of this window. Setup screens such as tan beds, services
' and packages open as modal dialogs instead and leave the loaded module untouched. Help items
' open PDF files kept beside the executable, and the reindex command rewrites every appointment's
' RefID after a confirmation prompt.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Gravitybox.Schedule
Imports System.Security.Permissions
Imports System.Threading.Timer


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub ReindexAppointmentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReindexAppointmentsToolStripMenuItem.Click

        ' The appointments window is closed and the loaded-module marker is cleared before the
        ' confirmation prompt. Both happen even when the user answers No, so the next module
        ' command will load its form again rather than treat it as already open.
        frmApptsMain.Close()

        strLoadedModule = ""

        Dim strMsg As String
        Dim rtnVal As DialogResult

        strMsg = "Reindex Appointments?" & vbCrLf & "(Do this only under the direction of Technical Support)"
        rtnVal = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If rtnVal.Equals(System.Windows.Forms.DialogResult.Yes) Then

            Dim sqlCnt As SqlCeConnection = Nothing
            Dim sqlRd As SqlCeDataReader = Nothing

            Try

                ' Counter written as each RefID. It starts at 0 and grows by 3 per row.
                Dim intNextRefID As Integer = 0
                ' No ORDER BY is given, so RefIDs follow whatever order the reader returns the
                ' rows in. With four rows the values written are 0, 3, 6 and 9.
                strSQL = "select ID, RefID from " & strPublicAppInitials & "AppointmentsMain"
                sqlCnt = New SqlCeConnection(strPublicConnectionString)
                sqlCnt.Open()
                Dim sqlCmd As New SqlCeCommand(strSQL, sqlCnt)
                sqlRd = sqlCmd.ExecuteReader

                While sqlRd.Read

                    ' Each RefID is replaced by the counter value, so repeated passes give the
                    ' same result.
                    WriteTextValue(strPublicAppInitials & "AppointmentsMain", "RefID", intNextRefID.ToString(), CInt(sqlRd("ID")))
                    intNextRefID = intNextRefID + 3

                End While

                sqlRd.Close()
                sqlCnt.Close()

            Catch ex As Exception
                ' Errors are logged and reported. The completion message below is skipped after a
                ' failure, including one part-way through the rows.
                strPublicProcedureName = MethodBase.GetCurrentMethod.Name()
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                MsgBox("Reindexing did not complete." & vbCrLf & ex.Message)
                Exit Sub
            Finally
                ' The Finally block runs on both paths, including after the Exit Sub in Catch. The
                ' reader and connection are therefore closed even when a row update throws
                ' part-way through.
                If sqlRd IsNot Nothing Then sqlRd.Close()
                If sqlCnt IsNot Nothing Then sqlCnt.Close()
            End Try

            MsgBox("Reindexing is Complete.")

        End If

    End Sub


    Private Sub ToolStripButtonReminders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonReminders.Click

        ' Reminders are gated by a settings flag rather than by CheckSecurityAccess. When the flag
        ' is off, only a message is shown and the dialog never opens.
        If booPublicEnableReminders = False Then
            MsgBox("Reminders is disabled." & vbCrLf & "Enable them in Settings.")
            Exit Sub
        End If

        frmRemindersMain.ShowDialog()

    End Sub


    Private Sub ResourcesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ResourceApptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' This is public and is also reached from ToolStripButton2. UnloadForms runs before the
    ''' resource count is checked, so whatever module was open is closed even if the user then
    ''' declines to create a resource.
    ''' </summary>
    Public Sub LoadResourceAppts()

        If Not CheckSecurityAccess("ResourceAppts") Then Exit Sub

        If (strLoadedModule <> "ResourceAppointments") Then

            UnloadForms()

            ' The count decides between two paths. With at least one resource the form opens
            ' directly. With none, the user is prompted to create one.
            If DBGetSet.GetRecordCount("select ID from ResourcesMain" & strPublicAppInitials) < 1 Then
                ' The loop repeats the prompt while the table stays empty. Answering Yes and
                ' closing the quick-add dialog without saving a resource asks again. The loop ends
                ' only when a resource exists, after the form is shown, or when the user answers
                ' No.
                While DBGetSet.GetRecordCount("select ID from ResourcesMain" & strPublicAppInitials) < 1

                    Dim strMsg As String
                    Dim rtnVal As DialogResult

                    strMsg = "No Resources found." & vbCrLf & "Create Resource?"
                    rtnVal = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo)
                    If rtnVal.Equals(System.Windows.Forms.DialogResult.Yes) Then
                        frmResourceApptsQuickAdd.ShowDialog()
                        If DBGetSet.GetRecordCount("select ID from ResourcesMain" & strPublicAppInitials) > 0 Then
                            strLoadedModule = "ResourceAppointments"
                            frmResourceApptsMain.MdiParent = Me
                            frmResourceApptsMain.Show()
                        End If
                    Else
                        MsgBox("At least 1 resource is required to schedule resource appointments.")
                        ' The marker must be cleared here because UnloadForms has already run, so
                        ' no module is loaded at this point.
                        strLoadedModule = ""
                        Exit Sub
                    End If

                End While
            Else

                frmResourceApptsMain.MdiParent = Me
                strLoadedModule = "ResourceAppointments"
                frmResourceApptsMain.Show()

            End If

        End If

    End Sub


    Private Sub FullManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim strLoadedDirectory As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strLoadedDirectory & "\ssmanual.pdf")

    End Sub

    Private Sub SecuritySettingsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecuritySettingsToolStripMenuItem1.Click

        ' The PDF path is built from the folder holding the running assembly rather than the
        ' current directory. The file is found no matter where the program was started from.
        Dim strLoadedDirectory As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strLoadedDirectory & "\sssecuritysettings.pdf")

    End Sub

    Private Sub OnlineBookingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineBookingToolStripMenuItem1.Click

        Dim strLoadedDirectory As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strLoadedDirectory & "\ssOnlineBooking.pdf")

    End Sub

    Private Sub SalesTicketsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesTicketsToolStripMenuItem.Click

        Dim strLoadedDirectory As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strLoadedDirectory & "\SSSalesTickets.pdf")

    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Shares LoadResourceAppts with any other caller, so the access check and the
        ' empty-resources prompt behave the same from here.
        LoadResourceAppts()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        If Not CheckSecurityAccess("Resources") Then Exit Sub

        ' Unlike resource appointments, this module opens without checking that any resources
        ' exist, since it is the place where they are managed.
        If (strLoadedModule <> "Resources") Then

            UnloadForms()

            strLoadedModule = "Resources"
            frmResourcesMain.MdiParent = Me
            frmResourcesMain.Show()

        End If

    End Sub


    Private Sub AppointmentSchedulingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppointmentSchedulingToolStripMenuItem.Click

        Dim strLoadedDirectory As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strLoadedDirectory & "\SSAppointments.pdf")

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmTanApptsMain.ShowDialog()

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        LoadTanAppts()

    End Sub

    Private Sub LoadTanAppts()

        If Not CheckSecurityAccess("TanAppts") Then Exit Sub

        ' The marker value "Tan Appointments" is compared exactly as written. Any other code
        ' testing strLoadedModule for this module must use the same spelling and spacing, or the
        ' guard will reload the form.
        If (strLoadedModule <> "Tan Appointments") Then

            UnloadForms()

            frmTanApptsMain.MdiParent = Me
            strLoadedModule = "Tan Appointments"
            frmTanApptsMain.Show()

        End If

    End Sub


    Private Sub ToolStripButtonTanBeds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonTanBeds.Click

        ' Tanning setup screens open modally after their own access keys are checked. They never
        ' call UnloadForms, so the current MDI module stays loaded behind them.
        If Not CheckSecurityAccess("TanBeds") Then Exit Sub
        frmTanningBedsMain.ShowDialog()

    End Sub

    Private Sub ToolStripButtonTanServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonTanServices.Click

        If Not CheckSecurityAccess("TanSvces") Then Exit Sub
        frmTanningServicesMain.ShowDialog()

    End Sub

    Private Sub ToolStripButtonTanPkgs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonTanPkgs.Click

        If Not CheckSecurityAccess("TanPkgs") Then Exit Sub
        frmTanningPackagesMain.ShowDialog()

    End Sub


    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem.Click

        frmToolsImport.ShowDialog()

    End Sub

    Private Sub ImportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportDataToolStripMenuItem.Click

        ' DisplayHelp is given only the file name, unlike the handlers above that build the full
        ' path from the assembly folder themselves.
        DisplayHelp("SSImportData.pdf")

    End Sub

    Private Sub EmployeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeesToolStripMenuItem.Click

        DisplayHelp("SSEmployees.pdf")

    End Sub

    Private Sub ClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsToolStripMenuItem.Click

        DisplayHelp("SSClients.pdf")

    End Sub

    Private Sub SettingsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem1.Click

        DisplayHelp("SSSettings.pdf")

    End Sub

    Private Sub ProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsToolStripMenuItem.Click

        DisplayHelp("SSProducts.pdf")

    End Sub

    Private Sub ServicePackagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicePackagesToolStripMenuItem.Click

        DisplayHelp("SSServicePackages.pdf")

    End Sub


    Private Sub MagtekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MagtekToolStripMenuItem.Click

        ' The shared charge amount is set to 1.10 before the card dialog opens. ToolStripMenuItem6
        ' opens the same dialog without setting it, leaving whatever amount was last assigned to
        ' dblPublicChargeAmount.
        dblPublicChargeAmount = 1.10
        frmSalesTicketsCreditCard.ShowDialog()

    End Sub

    Private Sub GiftCertificatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiftCertificatesToolStripMenuItem.Click

        Dim strLoadedDirectory As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strLoadedDirectory & "\SSGiftCerts.pdf")

    End Sub

    Private Sub ToolStripMenuItem6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        frmSalesTicketsCreditCard.ShowDialog()

    End Sub

    Private Sub EmployeeScheduleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeScheduleToolStripMenuItem.Click

        ' Opens the single-employee schedule report as a modal dialog without a security check or
        ' any change to the loaded module.
        frmRptApptSingleEmployeeSchedule.ShowDialog()

    End Sub


End Class
