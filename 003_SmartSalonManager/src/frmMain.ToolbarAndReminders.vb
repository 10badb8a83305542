' Switches the main window between module screens, opens report and tool dialogs, and runs timed
' day-close text and reminder checks. Every module switch follows one order: a CheckSecurityAccess
' gate, an optional Lite-edition gate, then UnloadForms, and only then is strLoadedModule set and
' the child form shown with this form as its MDI parent. strLoadedModule is the shared state that
' stops the same screen from reloading and tells SetSize which child to resize. The timer tick
' calls CheckForAndSendDayCloseSMS and then CheckForReminders. Both read SQL Server Compact tables
' whose names are built by appending strPublicAppInitials.
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Appointments"
    ''' <summary>
    ''' Opens the appointments screen only once at least one employee row has the per-app
    ''' appointment flag set and an AppID containing strPublicAppID; until then it keeps prompting
    ''' the user to add such an employee.
    ''' </summary>
    Public Sub LoadAppts()
        If Not CheckSecurityAccess("Appointments") Then Exit Sub
        ' Returning here when the screen is already up keeps that screen's state instead of
        ' unloading and rebuilding it.
        If strLoadedModule = "Appointments" Then Exit Sub

        ' Forms are unloaded before the employee check, so declining the prompt below leaves no
        ' module screen open.
        UnloadForms()

        ' The flag column name is suffixed with strPublicAppInitials, and the LIKE pattern matches
        ' any AppID that merely contains strPublicAppID, such as an AppID holding several app
        ' codes.
        If DBGetSet.GetRecordCount("select ID from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=1 and AppID LIKE '%" & strPublicAppID & "%'") < 1 Then
            ' Each pass re-counts, so the loop ends as soon as the quick-add dialog has saved a
            ' qualifying employee. The screen is already shown by then, and the Exit Sub after the
            ' loop skips the normal show path.
            Do While DBGetSet.GetRecordCount("select ID from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=1 and AppID LIKE '%" & strPublicAppID & "%'") < 1
                Dim response As DialogResult
                response = MessageBox.Show("No Employees found with Appts Enabled." & vbNewLine & _
                                            "Create Employee?", "", _
                                           MessageBoxButtons.YesNo)
                If response = DialogResult.Yes Then
                    frmApptsEmployeeQuickAdd.ShowDialog()
                    ' Only when the quick-add dialog actually produced a qualifying employee is
                    ' the module marked loaded and shown; otherwise the loop asks again.
                    If DBGetSet.GetRecordCount("select ID from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=1 and AppID LIKE '%" & strPublicAppID & "%'") > 0 Then
                        strLoadedModule = "Appointments"
                        frmApptsMain.MdiParent = Me
                        frmApptsMain.Show()
                    End If
                Else
                    ' Answering No clears strLoadedModule, because UnloadForms has already removed
                    ' the previous screen.
                    MsgBox("At least 1 employee is required to schedule appointments.")
                    strLoadedModule = ""
                    Exit Sub
                End If
            Loop
            Exit Sub
        End If

        ' Normal path, taken when qualifying employees already exist.
        frmApptsMain.MdiParent = Me
        strLoadedModule = "Appointments"
        frmApptsMain.Show()

    End Sub
#End Region

#Region "Toolstrip Buttons"

    ''' <summary>
    ''' Service packages are refused for the Lite edition after the security check.
    ''' strPublicItemType is set before Show so it is in place when the screen opens.
    ''' </summary>
    Private Sub ToolStripButtonServicePackages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonServicePackages.Click
        If Not CheckSecurityAccess("Packages") Then Exit Sub
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
            Exit Sub
        End If

        ' Clicking the button of the module already shown does nothing, which keeps that screen's
        ' state.
        If Not strLoadedModule = "Service Packages" Then

            UnloadForms()
            strLoadedModule = "Service Packages"
            strPublicItemType = "Service Packages"
            frmServicePackagesMain.MdiParent = Me
            frmServicePackagesMain.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same switch pattern as the other modules, but with no edition gate.
    ''' </summary>
    Private Sub ToolStripButtonEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEmployees.Click
        If Not CheckSecurityAccess("Employees") Then Exit Sub
        If Not strLoadedModule = "Employees" Then
            UnloadForms()
            strLoadedModule = "Employees"
            frmEmployeesMain.MdiParent = Me
            frmEmployeesMain.Show()
        End If
    End Sub

    Private Sub ToolStripButtonProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonProducts.Click
        LoadProducts()
    End Sub
    ''' <summary>
    ''' Public so other code can open the products screen; it tags the shared item type as
    ''' "Products" before the screen is shown.
    ''' </summary>
    Public Sub LoadProducts()
        If Not CheckSecurityAccess("Products") Then Exit Sub
        If Not strLoadedModule = "Products" Then
            UnloadForms()
            strLoadedModule = "Products"
            strPublicItemType = "Products"
            frmItemsProductsMain.MdiParent = Me
            frmItemsProductsMain.Show()
        End If
    End Sub

    Private Sub ToolStripButtonSuppliers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSuppliers.Click
        If Not CheckSecurityAccess("Suppliers") Then Exit Sub
        If Not strLoadedModule = "Suppliers" Then
            UnloadForms()
            strLoadedModule = "Suppliers"
            strPublicItemType = "Suppliers"
            frmSuppliersMain.MdiParent = Me
            frmSuppliersMain.Show()
        End If
    End Sub

    Private Sub ToolStripButtonSalesTickets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSalesTickets.Click
        LoadSalesTickets()
    End Sub
    ''' <summary>
    ''' Public entry point for the sales screen; strPublicOrderType is set to "Invoice" before the
    ''' screen opens.
    ''' </summary>
    Public Sub LoadSalesTickets()
        If Not CheckSecurityAccess("Sales") Then Exit Sub
        If Not strLoadedModule = "Sales Tickets" Then
            UnloadForms()
            strLoadedModule = "Sales Tickets"
            strPublicOrderType = "Invoice"
            frmSalesTicketsMain.MdiParent = Me
            frmSalesTicketsMain.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens the online appointments form outside the module switch: there is no UnloadForms, no
    ''' MDI parent and no change to strLoadedModule, so SetSize never resizes it.
    ''' </summary>
    Private Sub ToolStripButtonOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonOnline.Click
        If Not CheckSecurityAccess("Online") Then Exit Sub
        frmOnlineApptsMain.Show()
    End Sub

    ''' <summary>
    ''' Gift certificates are refused for the Lite edition, the same way as service packages.
    ''' </summary>
    Private Sub ToolStripButtonGiftCerts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonGiftCerts.Click
        If Not CheckSecurityAccess("GiftCerts") Then Exit Sub
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
            Exit Sub
        End If

        If Not strLoadedModule = "Gift Certs" Then
            UnloadForms()
            strLoadedModule = "Gift Certs"
            frmGiftCertsMain.MdiParent = Me
            frmGiftCertsMain.Show()
        End If
    End Sub

    Private Sub ToolStripButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EndProgram()
    End Sub

    ''' <summary>
    ''' This is the handler wired to the exit button, and it simply calls EndProgram.
    ''' </summary>
    Private Sub ToolStripButtonExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonExit.Click
        EndProgram()
    End Sub

#End Region

#Region "Resizers"
    ''' <summary>
    ''' Any size change of the main window re-applies the size of the loaded child.
    ''' </summary>
    Private Sub frmMain_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        SetSize()
    End Sub

    ''' <summary>
    ''' Sizes only the child named by strLoadedModule, using the primary screen's bounds rather than
    ''' this window's size; for example, a 1920×1080 screen gives 1883×909. A module name that is
    ''' not listed, such as an empty string, leaves every child untouched. The screen resolution is
    ''' also stored in the public width and height fields.
    ''' </summary>
    Private Sub SetSize()
        intPublicCurrentScreenResWidth = Screen.PrimaryScreen.Bounds.Width
        intPublicCurrentScreenResHeight = Screen.PrimaryScreen.Bounds.Height
        intPublicResizeWidth = Screen.PrimaryScreen.Bounds.Width - 37
        intPublicResizeHeight = Screen.PrimaryScreen.Bounds.Height - 171
        If strLoadedModule = "Clients" Then
            frmCustomersMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Employees" Then
            frmEmployeesMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Employees" Then
            frmEmployeesMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Services" Then
            frmItemsMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Products" Then
            frmItemsProductsMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Service Packages" Then
            frmServicePackagesMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Suppliers" Then
            frmSuppliersMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Sales Tickets" Then
            frmSalesTicketsMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Home" Then
            frmHome.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Appointments" Then
            frmApptsMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ElseIf strLoadedModule = "Gift Certs" Then
            frmGiftCertsMain.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        End If
    End Sub
#End Region

#Region "Toolstrip Menu"

    ''' <summary>
    ''' The messaging dialog is refused for Lite and is otherwise opened modally.
    ''' </summary>
    Private Sub EmployeeMessagingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeMessagingToolStripMenuItem.Click
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
            Exit Sub
        End If
        frmToolsEmployeeMessaging.ShowDialog()
    End Sub

#End Region

#Region "Reminders"

    ''' <summary>
    ''' The day-close check finishes before reminders are read within the same tick.
    ''' </summary>
    Private Sub tim1Minute_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tim1Minute.Tick
        ' Each tick tries the day-close text and checks for due reminders.
        CheckForAndSendDayCloseSMS()
        CheckForReminders()
    End Sub

#Region "Day Close SMS"
    ''' <summary>
    ''' Sends the manager one day-close text per day, during the hour of the configured report time.
    ''' The gates run in order: feature flag, hour match, not already marked sent, then carrier
    ''' suffix and manager number present. For example, a setting of "9:00 PM" gives hour 21, so any
    ''' tick from 21:00 to 21:59 may send.
    ''' </summary>
    Private Sub CheckForAndSendDayCloseSMS()
        If Not booPublicEnableDayCloseSMS Then
            Exit Sub
        End If

        ' Only the hour is compared, so minutes in the setting are ignored; CDate parses the
        ' setting text using the current culture.
        If Hour(CDate(strPublicSMSDayCloseReportTime)) <> Hour(Now) Then
            Exit Sub
        End If

        'Check to see if the day close SMS has already been sent today
        If DayCloseSMSSentToday() Then
            Exit Sub
        End If

        'Send SMS
        Dim strMsg As String = SMSDayClose()
        ' The carrier suffix is looked up from the SMSCarrier1 setting and passed to
        ' SendSMSMessage separately from the phone number.
        Dim SMSSuffix As String = CStr(GetSMSSuffix(CStr(GetStringSetting("Settings" & strPublicAppInitials, "SMSCarrier1"))))
        Dim MgrCellPhoneNumber As String = CStr(GetStringSetting("Settings" & strPublicAppInitials, "Mgr1CellPhoneNumber"))
        ' If either the suffix or the number is blank, nothing is sent and nothing is marked, so
        ' the check repeats on each tick of that hour.
        If SMSSuffix.Trim = "" Or MgrCellPhoneNumber.Trim = "" Then Exit Sub
        SendSMSMessage(MgrCellPhoneNumber, SMSSuffix, strMsg)

        'Mark SMS sent for today
        MarkDayCloseSMSSentToday()
    End Sub

    ''' <summary>
    ''' Defaults to True, so an error or the absence of a DayClose row for today counts as already
    ''' sent and suppresses the text. Only a row whose flag is Null or False returns False.
    ''' </summary>
    Private Function DayCloseSMSSentToday() As Boolean
        DayCloseSMSSentToday = True
        Try
            strSQL = "select ID, SMSDayCloseSentToday from DayClose" & strPublicAppInitials
            ' Date.Today is concatenated as text in the current culture's format and carries
            ' midnight, so only a row whose OpeningCashDateTime equals today at 00:00 matches.
            strSQL &= " where OpeningCashDateTime='" & Date.Today & "'"

            Dim sqlconn As New SqlCeConnection(strPublicConnectionString)
            sqlconn.Open()
            Dim SQLcmd As New SqlCeCommand(strSQL, sqlconn)
            Dim SQLdr As SqlCeDataReader
            SQLdr = SQLcmd.ExecuteReader
            ' Only the first matching row is read.
            If SQLdr.Read Then
                ' Each branch closes the reader and the connection itself, because Exit Function
                ' skips the closes further down.
                If IsDBNull(SQLdr.Item("SMSDayCloseSentToday")) Then DayCloseSMSSentToday = False : SQLdr.Close() : sqlconn.Close() : Exit Function
                If SQLdr.Item("SMSDayCloseSentToday") = False Then DayCloseSMSSentToday = False : SQLdr.Close() : sqlconn.Close() : Exit Function
                If SQLdr.Item("SMSDayCloseSentToday") = True Then DayCloseSMSSentToday = True : SQLdr.Close() : sqlconn.Close() : Exit Function
            End If
            SQLdr.Close()
            sqlconn.Close()
        Catch ex As Exception
            ' Errors are logged with strPublicProcedureName as it currently stands, since this
            ' function does not set it.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' Sets the flag on today's DayClose row using the same text date match as
    ''' DayCloseSMSSentToday. If no row matches, nothing is updated, and the lookup keeps treating
    ''' the day as sent because of its True default.
    ''' </summary>
    Private Sub MarkDayCloseSMSSentToday()
        strSQL = "Update DayClose" & strPublicAppInitials
        strSQL &= " SET SMSDayCloseSentToday = 1 "
        strSQL &= "where OpeningCashDateTime='" & Date.Today & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

#End Region

#Region "Reminders (checks for reminders every minute)"
    ''' <summary>
    ''' Reads every undismissed reminder item that starts before tomorrow and acts on each due item
    ''' according to its parent's type. "Popup" shows the popup form; "Text Message" emails the
    ''' linked customer or employee and marks the item dismissed. Popup items are not dismissed
    ''' here, so they stay in the result on every later tick.
    ''' </summary>
    Private Sub CheckForReminders()
        Dim strType As String

        Dim translate As New TranslateDates
        ' When reminders are off, the method returns before any database work.
        If Not booPublicEnableReminders Then Exit Sub
        Try
            ' Only reminders not yet dismissed and with a start date on or before today are read;
            ' today's are due once their start time (text such as "9:00 AM") has come.
            strSQL = "select * from " & strPublicAppInitials & "RemindersItems where StartDate<@Tomorrow"
            strSQL &= " and Dismissed=0"

            Dim sqlconn As New SqlCeConnection(strPublicConnectionString)
            sqlconn.Open()
            Dim SQLcmd As New SqlCeCommand(strSQL, sqlconn)
            ' Passing tomorrow at midnight as the parameter keeps every earlier date in the
            ' result, including past days.
            SQLcmd.Parameters.AddWithValue("@Tomorrow", Date.Today.AddDays(1))
            Dim SQLdr As SqlCeDataReader
            SQLdr = SQLcmd.ExecuteReader
            While SQLdr.Read
                ' Items dated today wait until their time of day has passed, while items from
                ' earlier days are due at once. For example, at 10:15 a 9:00 AM item for today is
                ' handled, and an 11:00 AM one is skipped until a later tick.
                If CDate(SQLdr.Item("StartDate")).Date = Date.Today AndAlso CDate(SQLdr.Item("StartTime")).TimeOfDay > Now.TimeOfDay Then Continue While
                ' A missing parent row or a failed lookup yields an empty type, which matches
                ' neither branch, so the item is skipped.
                strType = GetReminderType(SQLdr.Item("RemindersMainID"))
                ' The shared item ID is set before either branch, so the current row's ID is in
                ' place when the popup form is shown. When several popup items are due, the field
                ' ends up holding the last one.
                intRemindersItemID = SQLdr.Item("ID")
                If strType = "Popup" Then
                    frmToolsReminderPopup.Show()
                ElseIf strType = "Text Message" Then 'stored by frmRemindersMod for its Email choice
                    Dim intMainID As Integer = SQLdr.Item("RemindersMainID")
                    ' The parent row's CustomerReminder text is compared to "True" to choose
                    ' between the customer's and the employee's email; the reminder's name and
                    ' notes are passed as the other two texts.
                    SendEmail(GetReminderEmailAddress(GetStringValue(strPublicAppInitials & "RemindersMain", "CustomerReminder", intMainID) = "True", intMainID), "" & GetStringValue(strPublicAppInitials & "RemindersMain", "ReminderName", intMainID), "" & GetStringValue(strPublicAppInitials & "RemindersMain", "ReminderNotes", intMainID), False)
                    ' Sent once: the item is dismissed so later ticks do not send it again.
                    Dim cmdSent As New SqlCeCommand("Update " & strPublicAppInitials & "RemindersItems SET Dismissed=1 where ID=@ID", sqlconn)
                    ' The update runs on the same connection while the reader is still open.
                    cmdSent.Parameters.AddWithValue("@ID", intRemindersItemID)
                    cmdSent.ExecuteNonQuery()
                End If
            End While
            SQLdr.Close()
            sqlconn.Close()
        Catch ex As Exception
            ' Records this method's name in the shared procedure field before logging.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Takes the parent reminder's CustomerEmployeeID and reads Email from CustomersMain when the
    ''' flag is True, otherwise from EmployeesMain; the "" prefix makes a Nothing result come back
    ''' as an empty string.
    ''' </summary>
    Private Function GetReminderEmailAddress(ByVal CustomerReminder As Boolean, ByVal RemindersMainID As Integer) As String
        Dim strEmails As String = ""

        Dim intID As Integer = GetNumberValue(strPublicAppInitials & "RemindersMain", "CustomerEmployeeID", RemindersMainID)
        If CustomerReminder = True Then 'Customer reminder
            strEmails = "" & GetStringValue("CustomersMain", "Email", intID)
        Else 'Employee Reminder
            strEmails = "" & GetStringValue("EmployeesMain", "Email", intID)
        End If


        Return strEmails

    End Function

    ''' <summary>
    ''' Returns the ReminderType text of one parent reminder, or "" when the row is missing or the
    ''' query fails.
    ''' </summary>
    Private Function GetReminderType(ByVal RemindersMainID As Integer) As String
        GetReminderType = ""
        Try
            strSQL = "select ID, ReminderType from " & strPublicAppInitials & "RemindersMain where ID=@ID"

            Dim sqlconn As New SqlCeConnection(strPublicConnectionString)
            sqlconn.Open()
            Dim SQLcmd As New SqlCeCommand(strSQL, sqlconn)
            SQLcmd.Parameters.AddWithValue("@ID", RemindersMainID)
            Dim SQLdr As SqlCeDataReader
            SQLdr = SQLcmd.ExecuteReader
            If SQLdr.Read Then
                GetReminderType = "" & SQLdr.Item("ReminderType")
            End If
            SQLdr.Close()
            sqlconn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
#End Region

#End Region

#Region "Toolstrip Menus"

    ''' <summary>
    ''' The customer ID tool opens non-modally and takes no part in the module switch.
    ''' </summary>
    Private Sub ToolStripButtonCustomerID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCustomerID.Click
        If Not CheckSecurityAccess("ClientID") Then Exit Sub
        frmToolsCustomerID.Show()
    End Sub

    ''' <summary>
    ''' Reminder setup is refused for Lite and otherwise opened modally.
    ''' </summary>
    Private Sub RemindersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemindersToolStripMenuItem.Click
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
            Exit Sub
        End If
        frmRemindersMain.ShowDialog()
    End Sub

    ''' <summary>
    ''' Strips two fixed connection-string fragments so the message shows just the data source; if a
    ''' fragment is not present, Replace leaves the text unchanged.
    ''' </summary>
    Private Sub DisplayDatabasePathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayDatabasePathToolStripMenuItem.Click

        Dim strTmp As String
        strTmp = strPublicConnectionString
        strTmp = Replace(strTmp, ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;", "")
        strTmp = Replace(strTmp, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=", "")

        MsgBox("Your database is located here:" & vbNewLine & strTmp)
    End Sub

    ''' <summary>
    ''' The time clock opens non-modally, while admin time editing opens as a modal dialog.
    ''' </summary>
    Private Sub ClockInOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockInOutToolStripMenuItem.Click
        frmTimeClockMain.Show()
    End Sub

    Private Sub AddEditEmployeeTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEditEmployeeTimeToolStripMenuItem.Click
        frmTimeClockAdminTimeEdit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same report form as ToolStripMenuItem3.
    ''' </summary>
    Private Sub DeletedAppointmentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletedAppointmentsToolStripMenuItem.Click
        frmRptCustomerDeletedAppointments.ShowDialog()
    End Sub

    Private Sub SecuritySettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecuritySettingsToolStripMenuItem.Click
        frmSettingsSecurity.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        frmRptCustomerLastVisit.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        frmRptCustomerDeletedAppointments.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        frmRptCustomerVisits.ShowDialog()
    End Sub

    Private Sub ModuleAccessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModuleAccessToolStripMenuItem.Click
        frmToolsSecuritySettings.ShowDialog()
    End Sub

    Private Sub SalesByCategoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesByCategoryToolStripMenuItem.Click
        frmRptTotalSalesByCategory.ShowDialog()
    End Sub

    ''' <summary>
    ''' strPublicReportName is set before ShowDialog so the shared report form opens in the service
    ''' variant or the product variant.
    ''' </summary>
    Private Sub SalesTicketsContainingASpecificServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesTicketsContainingASpecificServiceToolStripMenuItem.Click
        strPublicReportName = "Sales Tickets Containing a Specific Service"
        frmRptSalesTicketsContaining.ShowDialog()
    End Sub

    Private Sub SalesTicketsContainingASpecificProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesTicketsContainingASpecificProductToolStripMenuItem.Click
        strPublicReportName = "Sales Tickets Containing a Specific Product"
        frmRptSalesTicketsContaining.ShowDialog()
    End Sub

    ''' <summary>
    ''' The daily, weekly, monthly, quarterly, yearly and last calendar month or year items all open
    ''' frmRptTotalSales, differing only in the report name set first.
    ''' </summary>
    Private Sub DailySalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailySalesToolStripMenuItem.Click
        strPublicReportName = "Daily Sales"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub WeeklySalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeeklySalesToolStripMenuItem.Click
        strPublicReportName = "Weekly Sales"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub EndOfDayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndOfDayToolStripMenuItem.Click
        frmRptTotalsEndOfDay.ShowDialog()
    End Sub

    Private Sub TotalTipsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalTipsToolStripMenuItem.Click
        frmRptTotalTips.ShowDialog()
    End Sub

    ''' <summary>
    ''' The three tax items share frmRptTotalTax and are told apart only by the report name set
    ''' before opening.
    ''' </summary>
    Private Sub AllTaxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllTaxToolStripMenuItem.Click
        strPublicReportName = "All Tax"
        frmRptTotalTax.ShowDialog()
    End Sub

    Private Sub Tax1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tax1ToolStripMenuItem.Click
        strPublicReportName = "Total Tax 1"
        frmRptTotalTax.ShowDialog()
    End Sub

    Private Sub Tax2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tax2ToolStripMenuItem.Click
        strPublicReportName = "Total Tax 2"
        frmRptTotalTax.ShowDialog()
    End Sub

    Private Sub YearlySalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearlySalesToolStripMenuItem.Click
        strPublicReportName = "Yearly Sales"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub QuarterlySalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuarterlySalesToolStripMenuItem.Click
        strPublicReportName = "Quarterly Sales"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub MonthlySalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthlySalesToolStripMenuItem.Click
        strPublicReportName = "Monthly Sales"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub LastCalendarMonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastCalendarMonthToolStripMenuItem.Click
        strPublicReportName = "Last Calendar Month"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub LastCalendarYearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastCalendarYearToolStripMenuItem.Click
        strPublicReportName = "Last Calendar Year"
        frmRptTotalSales.ShowDialog()
    End Sub

    Private Sub ProductSalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductSalesToolStripMenuItem.Click
        frmRptProductSales.ShowDialog()
    End Sub

    Private Sub CommissionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommissionsToolStripMenuItem.Click
        frmRptEmployeeCommissions.ShowDialog()
    End Sub

    Private Sub PayrollToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayrollToolStripMenuItem.Click
        frmRptMultipleEmployeePayroll.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves two menu items that open the same no-show report.
    ''' </summary>
    Private Sub NoShowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoShowsToolStripMenuItem.Click, ToolStripMenuItem1.Click
        frmRptCustomerNoShows.ShowDialog()
    End Sub

    Private Sub SalesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesToolStripMenuItem1.Click
        frmRptTotalSalesByEmployee.ShowDialog()
    End Sub

#End Region

End Class
