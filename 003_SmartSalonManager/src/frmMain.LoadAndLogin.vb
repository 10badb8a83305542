' Starts the main salon form and runs the user session. On load it reads shared settings into
' public variables, records the session in the LiveLogins table, optionally shows a login dialog,
' trims sessions against the multi-user limit, and applies edition and licence limits. The session
' state lives in shared public variables such as the login ID, app ID, connection string and
' software type. Later steps and the access checks read these, so the load order matters. Closing
' or exiting deletes the user's LiveLogins rows, runs a backup and ends the process.
Imports Gravitybox.Schedule

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Settings are loaded before anything reads them. The software type is read before
    ''' SetupCaption and the Lite branch below use it.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmToolsSplash.Visible = False
        ' The ID is fixed to melraVio here because LogIn and ValidateLogin both rely on a known
        ' starting ID.
        strPublicLoginID = "melraVio"

        SetSize()
        LoadPublicVars()

        CheckIfTrial()
        GetMultiUserAndSoftwareType()


        LogIn()
        ' ValidateLogin runs after LogIn, so the LiveLogins row inserted above carries melraVio and
        ' not any ID chosen in the login dialog.
        ValidateLogin()
        ' Only these two login IDs get modify rights. The check follows ValidateLogin, so it sees
        ' the ID chosen in the login dialog.
        If strPublicLoginID = "melraVio" Or strPublicLoginID = "admin" Then
            booPublicSecurityAllowModify = True
        End If
        SetupCaption()
        ' These session checks run after the caption is set and after the login ID is final, so
        ' they work on the ID actually in use.
        CheckLoginPingTime()
        CheckDuplicatedLogin()
        PingLiveLogins()
        ' The settings dialog is modal, so the first-run flag is cleared only after the user
        ' closes it, and it shows once per run.
        If booPublicFirstRun = True Then
            frmSettingsMain.ShowDialog()
            booPublicFirstRun = False
        End If
        booExitFirstRun = False
        ' The Lite edition only gets its features disabled. Every other edition runs the two price
        ' switch routines in this order.
        If strPublicSoftwareType = "Lite" Then
            LiteDisables()
        Else
            Me.ChangeToSalesPrice()
            ChangeBackToNormalPrice()
        End If

        ' Licence counts are checked after the edition is known and before the home screen opens.
        LicenceComplianceCheckEmployeeCount()
        LicenceComplianceCheckProductServiceCount()
        LoadHome()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EndProgram()
    End Sub

    ''' <summary>
    ''' LogOut runs before AutoBackup, so the session rows are gone before the backup is taken. End
    ''' then stops the process at once, and no code after a call to EndProgram runs.
    ''' </summary>
    Private Sub EndProgram()
        LogOut()
        AutoBackup()
        End
    End Sub

    ''' <summary>
    ''' Counts the LiveLogins rows whose AppID contains the current app ID and whose LoginID
    ''' matches, and keeps the ID of the last row read. For example, with intMultiUser at 1 and two
    ''' matching rows, applvl becomes 2, so the last-read row is deleted, then every row for this
    ''' machine and app. If the query fails, applvl stays 0 and nothing is deleted.
    ''' </summary>
    Private Sub CheckDuplicatedLogin()
        Dim applvl, intID As Integer
        Dim addyourmachinename As String
        addyourmachinename = Environment.MachineName.ToString
        applvl = 0
        intID = 0

        Try
            Dim StrLocalSQL As String
            StrLocalSQL = "select * from LiveLogins where AppID LIKE @AppID and LoginID=@LoginID"
            Dim ConMyLoc As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            ConMyLoc.Open()
            Dim Command As New SqlServerCe.SqlCeCommand(StrLocalSQL, ConMyLoc)
            ' The % wildcards on both sides match any AppID that contains the current app ID, not
            ' only an exact match.
            Command.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Command.Parameters.AddWithValue("@LoginID", "" & strPublicLoginID)
            Dim dr As SqlServerCe.SqlCeDataReader = Command.ExecuteReader
            Do While dr.Read
                applvl = applvl + 1
                intID = dr("ID")
            Loop
            dr.Close()
            ConMyLoc.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' The count is compared only after the reader and connection are closed, and RunSQL opens
        ' its own connection for the deletes.
        If applvl > intMultiUser Then
            strSQL = "DELETE from LiveLogins where ID=" & intID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)

            ' Single quotes are doubled so a machine name or app ID that holds an apostrophe stays
            ' inside its SQL string literal.
            strSQL = "DELETE from LiveLogins where MachineName='" & Replace(addyourmachinename, "'", "''") & "' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'"
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        End If
    End Sub

    ''' <summary>
    ''' Inserts one LiveLogins row holding the current time as formatted by MakeUSDateLongDate, the
    ''' login ID, the machine name and the app ID. CheckDuplicatedLogin later counts these rows per
    ''' login ID.
    ''' </summary>
    Private Sub LogIn()
        Dim TranslateDates As New TranslateDates

        strSQL = "Insert into LiveLogins ("
        strSQL = strSQL & "LastPing, "
        strSQL = strSQL & "LoginID, "
        strSQL = strSQL & "MachineName, "
        strSQL = strSQL & "AppID "
        strSQL = strSQL & ") Values ("

        strSQL = strSQL & "'" & TranslateDates.MakeUSDateLongDate(Date.Now) & "',"
        strSQL = strSQL & "'" & Replace(strPublicLoginID, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Environment.MachineName.ToString, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(strPublicAppID, "'", "''") & "')"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub


    ''' <summary>
    ''' Trial builds send feedback before the session ends. EndProgram ends the process, so this
    ''' handler does not return.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If booPublicTrial = True Then
            SendFeedbackRoutine(True)
        End If
        EndProgram()
    End Sub

    Private Sub ValidateLogin()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim strValidateLogin As Object
        ' Only the decrypted value "validateloginyes" turns on the login dialog. Any other value,
        ' including a missing setting, keeps the session as melraVio with no menu restriction.
        strValidateLogin = Dcrypt(GetStringSetting("Settings" & strPublicAppInitials, "ValidateLogin"))
        ' The ID is reset to melraVio before the dialog opens. If the dialog leaves
        ' strPublicLoginID unchanged, the session keeps unrestricted access.
        If strValidateLogin = "validateloginyes" Then
            strPublicLoginID = "melraVio"
            booPublicValidateLogin = True
            frmToolsLogin.ShowDialog()
        Else
            strPublicLoginID = "melraVio"
        End If

        ' Only IDs other than melraVio and admin get the Tools menu disabled and the per-module
        ' menu security applied.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ToolsToolStripMenuItem.Enabled = False
            CheckMenuSecurity()
        End If
    End Sub

    ''' <summary>
    ''' Reads the first row of SettingsMain and the first row of the Settings table for these app
    ''' initials into public variables. Each read is in its own Try, so if one fails the error is
    ''' logged and the other still runs. Unread values keep their defaults.
    ''' </summary>
    Sub LoadPublicVars()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        strPublicLogFileLocation = System.Windows.Forms.Application.StartupPath.ToString & "\"

        Try
            Dim StrLocalSQL As String
            StrLocalSQL = "select * from SettingsMain"

            Dim ConMyLoc As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            ConMyLoc.Open()
            Dim Command As New SqlServerCe.SqlCeCommand(StrLocalSQL, ConMyLoc)
            Dim dr As SqlServerCe.SqlCeDataReader = Command.ExecuteReader

            If dr.Read() Then
                ' Prefixing "" turns DBNull into an empty string, which Val turns into 0, so a
                ' null rate becomes 0.
                dblPublicTax1Rate = Val("" & dr("Tax1Rate"))
                dblPublicTax2Rate = Val("" & dr("Tax2Rate"))
                ' Any nonzero stored value means the second tax is applied on top of the first.
                booPublicSecondTaxApplyOnFirst = Not (Val("" & dr("SecondTaxApplyOnFirstTax")) = 0)
                intPublicRoundingDecimalPlaces = Val("" & dr("RoundingDecimalPlaces"))

                strPublicWorkdayStartTime = "" & dr("WorkdayStartTime")
                strPublicWorkdayEndTime = "" & dr("WorkdayEndTime")
                If strPublicWorkdayStartTime = "" Then strPublicWorkdayStartTime = "8:00 AM"
                If strPublicWorkdayEndTime = "" Then strPublicWorkdayEndTime = "6:00 PM"

                strPublicLogo1 = "" & dr("MainImageName")
                ' The executable name is always appended. An empty XChargePath gives
                ' "\XCharge.exe".
                strPublicXChargePath = "" & dr("XChargePath") & "\XCharge.exe"
            End If

            dr.Close()
            ConMyLoc.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' These three flags are reset before the read, so they stay False if the table is empty or
        ' the query fails.
        booPublicEnableLoyaltyPoints = False
        booPublicEnableDayCloseSMS = False
        booPublicEnableReminders = False

        Try
            Dim StrLocalSQL As String
            StrLocalSQL = "select * from Settings" & strPublicAppInitials

            Dim ConMyLoc As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            ConMyLoc.Open()
            Dim Command As New SqlServerCe.SqlCeCommand(StrLocalSQL, ConMyLoc)
            Dim dr As SqlServerCe.SqlCeDataReader = Command.ExecuteReader

            If dr.Read() Then
                ' The DBNull test must come before comparing with True. A non-null False leaves
                ' the menu item's visibility as it was.
                If IsDBNull(dr("EnableLoyaltyPoints")) = False Then
                    If dr("EnableLoyaltyPoints") = True Then
                        booPublicEnableLoyaltyPoints = True
                        Me.LoyaltyPointSettingsToolStripMenuItem.Visible = True
                    End If
                Else
                    Me.LoyaltyPointSettingsToolStripMenuItem.Visible = False
                End If

                If IsDBNull(dr("EnableSMSDayCloseReports")) = False Then
                    If dr("EnableSMSDayCloseReports") = True Then
                        booPublicEnableDayCloseSMS = True
                        strPublicSMSDayCloseReportTime = "" & dr("SMSDayCloseReportTime")
                    End If
                End If

                ' Unlike the three flags above, this one is not reset first. Only a null sets it
                ' to False, and a non-null False leaves its earlier value.
                If IsDBNull(dr("AllowTanPkgUpgrades")) = False Then
                    If dr("AllowTanPkgUpgrades") = True Then
                        booPublicAllowTanPkgUpgrades = True
                    End If
                Else
                    booPublicAllowTanPkgUpgrades = False
                End If

                If IsDBNull(dr("EnableReminders")) = False Then
                    If dr("EnableReminders") = True Then
                        booPublicEnableReminders = True
                    End If
                Else
                    booPublicEnableReminders = False
                End If

                strPublicOvertimeType = "" & dr("OvertimeType")
                ' An empty overtime type defaults to "Pay Period". A null hours value becomes 0
                ' through Val.
                If strPublicOvertimeType = "" Then strPublicOvertimeType = "Pay Period"
                intPublicDailyWeeklyOvertimeHours = Val("" & dr("DailyWeeklyOvertimeHours"))
                strPublicRoundingType = "" & dr("RoundingType")
            End If

            dr.Close()
            ConMyLoc.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'screen resolution setup
        intPublicScreenResolutionWidth = 1024
        ' Width always stays 1024. Only the exact setting text "Netbook (1024 x 600)" lowers the
        ' height to 600.
        intPublicScreenResolutionHeight = 768

        Dim strDetail As String
        strDetail = "" & My.Settings.ScreenResolution
        If strDetail = "Netbook (1024 x 600)" Then intPublicScreenResolutionHeight = 600
    End Sub

    ''' <summary>
    ''' Used by CheckSecurityAccess to tell the user which module was refused.
    ''' </summary>
    Private Sub SecurityAccessDenied(ByVal ModuleName As String)
        MsgBox("Access to " & ModuleName & " is Denied." & vbCrLf & _
                     "Please contact your Administrator to obtain access permissions.", MsgBoxStyle.Exclamation, "")
    End Sub

    Private Sub LockItDown()
        ' Stores the Ncrypt result of the text "lockitdown" under key XT3 in the Settings2 section
        ' for these app initials.
        WriteTextSetting("Settings2" & strPublicAppInitials, "XT3", Ncrypt("lockitdown"))
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' melraVio and admin always pass. Every other user needs AllowAccessToModule to return True,
    ''' and a denial shows the message box.
    ''' </summary>
    Private Function CheckSecurityAccess(ByVal ModuleToAccess As String) As Boolean
        Dim result As Boolean = True
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            If AllowAccessToModule(ModuleToAccess) = False Then
                result = False
                SecurityAccessDenied(ModuleToAccess)
            Else
            End If
        Else
        End If
        Return result
    End Function

    ''' <summary>
    ''' Reads the user's row from the SecuritySettings table for these app initials and returns the
    ''' column named after the module plus "View". For example, "Customers" reads CustomersView. It
    ''' returns False when there is no row, when the value is not True, or when any exception
    ''' occurs, such as a missing column; an exception is also logged.
    ''' </summary>
    Private Function AllowAccessToModule(ByVal ModuleToAccess As String) As Boolean
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim result As Boolean = False

        Try
            strSQL = "select * from SecuritySettings" & strPublicAppInitials & " where LoginID=@LoginID"

            Using ConMyLoc As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            ConMyLoc.Open()
            Dim Command As New SqlServerCe.SqlCeCommand(strSQL, ConMyLoc)
            Command.Parameters.AddWithValue("@LoginID", "" & strPublicLoginID)
            Using dr As SqlServerCe.SqlCeDataReader = Command.ExecuteReader

            If dr.Read() Then
                If dr(ModuleToAccess & "View") = True Then
                    result = True
                End If
            End If

            dr.Close()
            End Using
            ConMyLoc.Close()
            End Using
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return result
    End Function

    Private Sub LogOut()
        ' Deletes every LiveLogins row for this login ID, whatever its machine or app ID. Sessions
        ' sharing melraVio elsewhere are removed too.
        strSQL = "DELETE from LiveLogins where LoginID='" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    ''' <summary>
    ''' Outside trial mode, each tick decrypts the E2 value from Settings2 with BusDcrypt and writes
    ''' the result to E2 in the Settings section.
    ''' </summary>
    Private Sub timBusinessName_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timBusinessName.Tick
        If booPublicTrial = False Then
            Dim strData As String
            strData = BusDcrypt(GetStringSetting("Settings2" & strPublicAppInitials, "E2"))
            WriteTextSetting("Settings", "E2", strData)
        End If
    End Sub

    Private Sub SetupTimers()
        timBusinessName.Enabled = True
        ' Both timers fire every 10000 ms, that is every 10 seconds, once enabled here.
        timBusinessName.Interval = 10000

        tim5Minute.Enabled = True
        tim5Minute.Interval = 10000

    End Sub

    Private Sub SetupSoftwareExpiredRoutine()
        timSoftwareExpired.Enabled = True
        ' The expiry timer fires every 30 seconds.
        timSoftwareExpired.Interval = 30000

    End Sub

    Sub SetupCaption()
        ' The user name appears in the title only when login validation was switched on. For
        ' example, "Shop - AppName Pro - User: admin". The final text is kept in strPublicCaption
        ' for reuse.
        If booPublicValidateLogin = True Then
            Me.Text = GetStringSetting("SettingsMain", "BusinessName") & " - " & strPublicAppName & " " & strPublicSoftwareType & " - User: " & strPublicLoginID
        Else
            Me.Text = GetStringSetting("SettingsMain", "BusinessName") & " - " & strPublicAppName & " " & strPublicSoftwareType
        End If
        strPublicCaption = Me.Text
    End Sub

    Private Sub SetupMenu()
        If strPublicSoftwareType <> "Pro" And strPublicSoftwareType <> "Standard" Then
        End If

    End Sub

    Sub FirstRunSetup()

    End Sub

    Private Sub btnCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A new MDI child is created on each click, so several customer windows can be open at
        ' once.
        Dim frm1 As New frmCustomersMain
        frm1.MdiParent = Me
        frm1.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        EndProgram()
    End Sub

    Private Sub btnSalesTickets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The shared order type is set before the modal dialog opens, so it is in place while the
        ' dialog runs.
        strPublicOrderType = "Invoice"
        frmSalesTicketsMain.ShowDialog()
    End Sub

    Private Sub btnServicePackages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Service packages, gift certificates and loyalty settings show the Lite message instead
        ' of opening in the Lite edition.
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            strPublicItemType = "Service Packages"
            frmItemsMain.ShowDialog()
        End If
    End Sub

    Private Sub btnServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Services and service packages share frmItemsMain, which is told apart only by
        ' strPublicItemType. Products use frmItemsProductsMain.
        strPublicItemType = "Services"
        frmItemsMain.ShowDialog()
    End Sub

    Private Sub btnGiftCerts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            frmGiftCertsMain.ShowDialog()
        End If
    End Sub

    Private Sub btnProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicItemType = "Products"
        frmItemsProductsMain.ShowDialog()
    End Sub

    Private Sub btnEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmEmployeesMain.ShowDialog()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        frmSettingsMain.ShowDialog()
    End Sub

    Private Sub btnOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmOnlineApptsMain.ShowDialog()
    End Sub

    Private Sub btnSuppliers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSuppliersMain.Show()
    End Sub


    Private Sub LoyaltyPointSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoyaltyPointSettingsToolStripMenuItem.Click
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            frmToolsLoyaltyPoints.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Counts employees flagged in the IncludeInApptNotebook column for these initials whose AppID
    ''' contains the app ID. With none, it asks again after each quick add until one exists. Yes
    ''' opens the quick-add dialog and, once an employee exists, opens appointments, which ends the
    ''' loop. No explains the requirement and leaves.
    ''' </summary>
    Private Sub btnAppts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strcheck As System.Windows.Forms.DialogResult
        Dim strcheckMessage As String
        If DBGetSet.GetRecordCount("select ID from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=true and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'") < 1 Then
            Do While DBGetSet.GetRecordCount("select ID from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=true and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'") < 1
                strcheckMessage = "No Employees found." & vbCrLf & "Create Employee?"
                strcheck = MessageBox.Show(strcheckMessage, "", MessageBoxButtons.YesNo)
                If strcheck.Equals(System.Windows.Forms.DialogResult.Yes) Then
                    frmApptsEmployeeQuickAdd.ShowDialog()
                    If DBGetSet.GetRecordCount("select ID from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=true and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'") > 0 Then
                        frmApptsMain.Show()
                    End If
                Else
                    MsgBox("At least 1 employee is required to schedule appointments.")
                    Exit Sub
                End If
            Loop
        Else
            frmApptsMain.Show()
        End If
    End Sub


    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each click opens another home window as an MDI child of this form.
        Dim frm1 As New frmHome
        frm1.MdiParent = Me
        frm1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the category colour maintenance dialog modally.
        frmServiceCategoryColorMaintenance.ShowDialog()
    End Sub

End Class
