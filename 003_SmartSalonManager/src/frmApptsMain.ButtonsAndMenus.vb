' The appointment screen's buttons, menus and schedule events read settings and appointment rows
' from the SQL Server Compact database, write status changes back, and open other forms. Most
' handlers follow one path. They treat a blank txtServiceDescription as no appointment selected,
' look up the AppointmentsMain row by strRefID (the table name is prefixed with
' strPublicAppInitials), then confirm with the user and call a helper. State is shared through
' fields rather than parameters: strRefID, intCustomerIDClicked, dtStartDate, booClientArrived and
' booSalesTicketCreated, plus public fields that are set just before ShowDialog so the opened form
' can read them. Exceptions are caught and sent to LogError with the form and method name, so
' failures reach the log, not the user.
Imports Gravitybox.Objects
Imports Gravitybox.Controls
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class frmApptsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The defaults set here (white headers, flags False) stay in force when no settings row exists
    ''' or the query throws, because the row only ever switches a flag on.
    ''' </summary>
    Private Sub SetupAppearance()
        Me.Schedule1.ColumnHeader.Appearance.BackColor = System.Drawing.Color.White
        Me.Schedule1.ColumnHeader.Appearance.BackColor2 = System.Drawing.Color.White
        Me.Schedule1.ColumnHeader.Appearance.BackGradientStyle = Gravitybox.Objects.GradientStyleConstants.Horizontal
        Me.Schedule1.RowHeader.Appearance.BackColor = System.Drawing.Color.White
        Me.Schedule1.RowHeader.Appearance.BackColor2 = System.Drawing.Color.White
        Me.Schedule1.Appearance.BackColor = System.Drawing.Color.White
        booRoundedCorners = False
        booGradientBackground = False
        booAutoSizeColumns = False

        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            ' The table name is "Settings" with strPublicAppInitials appended; there is no WHERE,
            ' so only the first row returned is used.
            SQL = "select ID, RoundedCorners, GradientBackground, TimeOffColor, AutoSizeColumns from Settings" & strPublicAppInitials
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            dr = cmd.ExecuteReader()

            ' AutoRedraw is left False when this method returns; nothing here turns it back on.
            Me.Schedule1.AutoRedraw = False
            If dr.Read Then
                If dr("Roundedcorners") = True Then
                    booRoundedCorners = True
                End If
                If dr("GradientBackground") = True Then
                    booGradientBackground = True
                End If
                ' Concatenating with "" turns DBNull into an empty string, and Val of that is 0,
                ' so a missing colour yields 0 instead of an error; "255" yields 255.
                intTimeOffColor = Val("" & dr("TimeOffColor"))
                ' AutoFit is assigned on both branches, so the stored setting always replaces the
                ' designer value; booAutoSizeColumns stays False either way.
                If dr("AutoSizeColumns") = True Then
                    Me.Schedule1.ColumnHeader.AutoFit = True
                Else
                    Me.Schedule1.ColumnHeader.AutoFit = False
                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The UPDATE has no WHERE, so every SettingsMain row gets the fixed 8:00 AM and 6:00 PM
    ''' strings; RunSQL receives "form:method" as its label.
    ''' </summary>
    Private Sub WriteGenericStartEndTime()
        strSQL = "Update SettingsMain SET "
        strSQL = strSQL & "WorkDayStartTime='8:00 AM',"
        strSQL = strSQL & "WorkDayEndTime='6:00 PM'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Marks the selected appointment's client in service after a Yes/No prompt; it only ever sets
    ''' the flag to 1, and a row already at 1 just gets a message.
    ''' </summary>
    Private Sub btnCustomerInService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomerInService.Click
        If Trim(Me.txtServiceDescription.Text) = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If

        Dim strQuestion As String
        Dim intAnswer As DialogResult
        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, RefID, CustomerName, CustomerInService from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            ' Prefixing "" makes a Nothing strRefID an empty string, so the parameter is never
            ' null; no row then matches and nothing happens.
            cmd.Parameters.AddWithValue("@RefID", "" & strRefID)
            dr = cmd.ExecuteReader()

            Me.Schedule1.AutoRedraw = False
            If dr.Read Then
                ' Exit Sub inside the Try skips the closes further down, so this branch closes the
                ' reader and connection itself first.
                If dr("CustomerInService") = 1 Then
                    MsgBox("Client has already been marked 'In-Service'")
                    dr.Close()
                    conn.Close()
                    Exit Sub
                Else
                    strQuestion = "Toggle " & dr("CustomerName") & " In-Service?"
                    intAnswer = MessageBox.Show(strQuestion, "", MessageBoxButtons.YesNo)
                    If intAnswer.Equals(Windows.Forms.DialogResult.Yes) Then
                        MarkAsInService(dr("ID"), strPublicAppInitials & "AppointmentsMain")
                    End If
                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Arrival gates ticket creation: a row already marked CustomerArrived=1 is refused, so this
    ''' button creates at most one ticket per appointment.
    ''' </summary>
    Private Sub btnCreateSalesTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateSalesTicket.Click
        If Trim(Me.txtServiceDescription.Text) = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If

        Dim strQuestion As String
        Dim intAnswer As DialogResult
        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, RefID, CustomerName, CustomerArrived from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@RefID", "" & strRefID)
            dr = cmd.ExecuteReader()

            Me.Schedule1.AutoRedraw = False
            If dr.Read Then
                If dr("CustomerArrived") = 1 Then
                    MsgBox("Client has already arrived.")
                    dr.Close()
                    conn.Close()
                    Exit Sub
                Else
                    strQuestion = "Mark " & dr("CustomerName") & " Arrived?"
                    intAnswer = MessageBox.Show(strQuestion, "", MessageBoxButtons.YesNo)
                    If intAnswer.Equals(Windows.Forms.DialogResult.Yes) Then
                        ' Order matters: CustomerArrivedRoutine sets booSalesTicketCreated, which
                        ' Check Out tests, before CreateSalesTicket runs. The success message is
                        ' shown whatever CreateSalesTicket logged, because that method catches its
                        ' own errors.
                        Call CustomerArrivedRoutine(dr("ID"), strPublicAppInitials & "AppointmentsMain")
                        Call CreateSalesTicket(dr("ID"), strPublicAppInitials & "AppointmentsMain")
                        MsgBox("Client marked as Arrived and Sales Ticket Created.")
                        ' Both visit writers use intCustomerIDClicked and dtStartDate, not the
                        ' CustomerID of the row read here.
                        WriteFirstVisit()
                        WriteLastVisit()
                    End If
                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the customer's FirstVisit from dtStartDate only while it is empty, so the first
    ''' ticketed appointment's date sticks.
    ''' </summary>
    Private Sub WriteFirstVisit()
        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, FirstVisit from CustomersMain where ID=@ID"
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@ID", intCustomerIDClicked)
            dr = cmd.ExecuteReader()

            Me.Schedule1.AutoRedraw = False
            If dr.Read Then
                ' "" & DBNull gives "", so a NULL and an empty string both count as no first visit
                ' yet.
                If "" & dr("FirstVisit") = "" Then
                    SQL = "Update CustomersMain set "
                    SQL = SQL & "FirstVisit= '" & TranslateDates.MakeUSDate(dtStartDate.ToShortDateString) & "'"
                    SQL = SQL & " where ID=" & intCustomerIDClicked
                    ' The update goes through RunSQL while this method's reader is still open on
                    ' its own connection.
                    RunSQL(SQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Finally closes the connection even when the read threw, and a second Close on an
            ' already closed connection does nothing.
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike FirstVisit, LastVisit is overwritten unconditionally, so ticketing an appointment
    ''' dated before the stored last visit moves LastVisit back to that earlier date.
    ''' </summary>
    Private Sub WriteLastVisit()
        strSQL = "Update CustomersMain set "
        strSQL = strSQL & "LastVisit= '" & TranslateDates.MakeUSDate(dtStartDate.ToShortDateString) & "'"
        strSQL = strSQL & " where ID=" & intCustomerIDClicked
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

    ''' <summary>
    ''' When strPublicSoftwareType is "Lite", only LiteVersionMessage runs and the waiting list form
    ''' is not shown.
    ''' </summary>
    Private Sub btnWaitingList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitingList.Click
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            frmApptsWaitingListMain.Show()
        End If
    End Sub

    ''' <summary>
    ''' Returns an Object: the Email column value, which is DBNull when the column is null, or ""
    ''' when no row matches or the query throws.
    ''' </summary>
    Private Function GetEmailAddress(CustomerID As Integer)
        Dim strEmailAddress As Object
        strEmailAddress = ""
        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, Email from CustomersMain where ID=@ID"
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@ID", CustomerID)
            dr = cmd.ExecuteReader()

            Me.Schedule1.AutoRedraw = False
            If dr.Read Then
                strEmailAddress = dr("Email")
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return strEmailAddress
    End Function

    ''' <summary>
    ''' The file is the user's Documents folder joined with strPublicAppInitials and ".vcs", built
    ''' by simple string joining with a backslash.
    ''' </summary>
    Private Sub ExportToVirtualCalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToVirtualCalendarToolStripMenuItem.Click
        Dim fileName As String
        fileName = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
        fileName = fileName & "\" & strPublicAppInitials & ".vcs"
        Me.Schedule1.AppointmentCollection.ToVCAL(fileName, True)
        MsgBox("Schedule has been saved to " & fileName)
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refuses when the client has arrived or is in service. Otherwise it fills
    ''' strReminderEmailAddress, the subject and strPublicFrmToolsSendEmailCalledFrom before the
    ''' modal email form opens, since that form reads them.
    ''' </summary>
    Private Sub SendReminderEmailToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendReminderEmailToolStripMenuItem1.Click
        If Trim(Me.txtServiceDescription.Text) = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If

        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, RefID, CustomerID, CustomerName, CustomerInService, CustomerArrived from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@RefID", "" & strRefID)
            dr = cmd.ExecuteReader()

            Me.Schedule1.AutoRedraw = False
            If dr.Read Then
                ' These flags are compared with True, while other handlers compare the same kind
                ' of column with 1.
                If dr("CustomerArrived") = True Then
                    MsgBox("Client has already arrived.")
                    dr.Close()
                    conn.Close()
                    Exit Sub
                End If
                If dr("CustomerInService") = True Then
                    MsgBox("Client is in service.")
                    dr.Close()
                    conn.Close()
                    Exit Sub
                End If
                ' GetEmailAddress opens a second connection while this reader is still open.
                strReminderEmailAddress = GetEmailAddress(dr("CustomerID"))
                strReminderEmailSubject = GetStringSetting("SettingsOnline" & strPublicAppInitials, "CustomerAppointmentsReminderMessageSubject")
                strPublicFrmToolsSendEmailCalledFrom = "frmApptsMain"
                frmToolsSendEmail.ShowDialog()
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        frmApptsPrintSchedule.ShowDialog()
    End Sub

    ''' <summary>
    ''' Check Out relies on the in-memory booSalesTicketCreated, not on the appointment's Ticketed
    ''' column, so the gate reflects what this form has set.
    ''' </summary>
    Private Sub btnCheckOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckOut.Click
        If Trim(Me.txtServiceDescription.Text) = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If
        If booSalesTicketCreated = False Then
            MsgBox("Sales Ticket has not been created for this appointment." & vbCrLf & "Click the Create Sales Ticket button to create a sales ticket.")
            Exit Sub
        End If
        strPublicFrmSalesTicketsCheckOutCalledFrom = "frmApptsMain"
        frmSalesTicketsCheckOut.ShowDialog()
    End Sub

    Private Sub btnFormulas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormulas.Click
        ' The caller name is set before the selection check, so it is assigned even when the
        ' handler then exits.
        strPublicFrmCustomersNotesCalledFrom = "frmApptsMain"

        If Trim(Me.txtServiceDescription.Text) = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If

        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, CustomerID from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@RefID", "" & strRefID)
            dr = cmd.ExecuteReader()

            If dr.Read Then
                ' intCustomerID and strPublicNoteType must be set before ShowDialog so the notes
                ' form opens on this customer's Formulas.
                intCustomerID = dr("CustomerID")
                strPublicNoteType = "Formulas"
                frmCustomersNotes.ShowDialog()
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every mouse move over an appointment. Each time it opens a connection, looks the row
    ''' up by the appointment Key (used as RefID), and sets the tooltip to "ServiceDescription
    ''' Phone".
    ''' </summary>
    Private Sub Schedule1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Schedule1.MouseMove
        Dim appointment As Gravitybox.Objects.Appointment
        appointment = Me.Schedule1.Visibility.GetAppointmentFromCor(e.X, e.Y)
        Dim key As String
        key = ""
        If Not appointment Is Nothing Then
            key = appointment.Key.ToString

            Dim SQL As String
            Dim cmd As SqlCeCommand
            Dim conn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Try
                SQL = "select ID, ServiceDescription, Phone from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
                conn = New SqlCeConnection(strPublicConnectionString)
                conn.Open()
                cmd = New SqlCeCommand(SQL, conn)
                cmd.Parameters.AddWithValue("@RefID", "" & key)
                dr = cmd.ExecuteReader()

                If dr.Read() Then
                    appointment.ToolTipText = "" & dr("ServiceDescription") & " " & dr("Phone")
                End If
                dr.Close()
                conn.Close()
            Catch Ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Ex.Message & " ")
            End Try
        End If
    End Sub

    Private Sub Schedule1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schedule1.Load
    End Sub

    ''' <summary>
    ''' When booPublicValidateLogin is False the buttons keep their current Enabled state. Each
    ''' SecurityModifyCheck call sets booPublicSecurityAllowModify, which must be read before the
    ''' next check replaces it.
    ''' </summary>
    Private Sub ValidateSecurity()
        If booPublicValidateLogin = False Then
            Exit Sub
        End If
        SecurityModifyCheck("Appointments")
        If booPublicSecurityAllowModify = True Then
            Me.btnCustomerInService.Enabled = True
        Else
            Me.btnCustomerInService.Enabled = False
        End If

        SecurityModifyCheck("Sales")
        If booPublicSecurityAllowModify = True Then
            Me.btnCheckOut.Enabled = True
            Me.btnCreateSalesTicket.Enabled = True
        Else
            Me.btnCheckOut.Enabled = False
            Me.btnCreateSalesTicket.Enabled = False
        End If
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked
    End Sub

    Private Sub chkAutoFit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reads every settings row; each non-null value overwrites the field, so with several rows the
    ''' last non-null ColorDayOff and ColorTimeOff win.
    ''' </summary>
    Private Sub GetDayTimeOff()
        Dim SQL As String
        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Try
            SQL = "select ID, ColorDayOff, ColorTimeOff from Settings" & strPublicAppInitials
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(SQL, conn)
            dr = cmd.ExecuteReader()

            Do While dr.Read
                If Not IsDBNull(dr("ColorDayOff")) Then
                    booColorDayOff = "" & dr("ColorDayOff")
                End If
                If Not IsDBNull(dr("ColorTimeOff")) Then
                    booColorTimeOff = "" & dr("ColorTimeOff")
                End If
            Loop
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Sets both the grid's time increment and the appointment increment, so slots and appointment
    ''' lengths move in 5-minute steps together.
    ''' </summary>
    Private Sub rad5MinuteInterval_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad5MinuteInterval.CheckedChanged
        Me.Schedule1.TimeIncrement = Gravitybox.Controls.Schedule.TimeIncrementConstants.TimeIncrement5Minutes
        Me.Schedule1.AppointmentTimeIncrement = Gravitybox.Controls.Schedule.TimeIncrementConstants.TimeIncrement5Minutes
    End Sub

    ''' <summary>
    ''' Editing is refused once booClientArrived is True. strButtonClicked holds "Edit" only while
    ''' the modal edit form is open and is cleared afterwards, so later openings don't see a stale
    ''' value.
    ''' </summary>
    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        Dim strMsg As String
        If Trim(Me.txtServiceDescription.Text) = "" Then
            MsgBox("Please choose an appointment.")
            Exit Sub
        End If
        If booClientArrived = True Then
            strMsg = "Cannot Edit Appointment.  Client has already arrived." & vbCrLf
            MsgBox(strMsg)
            Exit Sub
        End If

        strButtonClicked = "Edit"
        frmApptsEdit.ShowDialog()
        strButtonClicked = ""
    End Sub

    Private Sub AddAppointmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAppointmentToolStripMenuItem.Click
        MsgBox("To add an appointment, double-click the time slot.")
    End Sub

    Private Sub DeleteAppointmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAppointmentToolStripMenuItem.Click
        MsgBox("To Delete an appointment, select the appointment by clicking it," & vbCrLf & "then press the delete key on your computer's keyboard.")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim strAppPath As String
        ' The help PDF is expected in the folder of the running assembly.
        strAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        RunExternalProgram(strAppPath & "\SSAppointments.pdf")
    End Sub

    ''' <summary>
    ''' Only the exact strings "5 minutes" and "30 minutes" are recognised; anything else, including
    ''' an empty setting, selects 15 minutes. Checking a radio button raises its CheckedChanged
    ''' handler, which applies the increment.
    ''' </summary>
    Private Sub GetDefaultApptINterval()
        Dim strInterval As String
        strInterval = GetStringSetting("Settings" & strPublicAppInitials, "DefaultApptInterval")
        If strInterval = "5 minutes" Then
            Me.rad5MinuteInterval.Checked = True
        ElseIf strInterval = "30 minutes" Then
            Me.rad30MinuteInterval.Checked = True
        Else
            Me.rad15MinuteInterval.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Sets dtPublicApptStartDate and dtPublicApptEndDate to the week (from the schedule's first day
    ''' of the week) or the calendar month that holds StartDate.
    ''' </summary>
    Private Sub GetWeekMonthViewDates(ByVal StartDate As Date, ByVal ViewType As String)
        If ViewType = "MonthView" Then
            dtPublicApptStartDate = New Date(StartDate.Year, StartDate.Month, 1)
            ' The month's last day is the first of the next month minus one day, which handles 28,
            ' 29, 30 and 31-day months alike.
            dtPublicApptEndDate = dtPublicApptStartDate.AddMonths(1).AddDays(-1)
        Else
            ' Both values are treated as numbers 0–6, and adding 7 keeps the Mod operand
            ' non-negative. With a Wednesday (3) and a first day of Sunday (0), (7+3-0) Mod 7 = 3,
            ' so the week runs back 3 days to Sunday. With a Sunday (0) and a first day of Monday
            ' (1), (7+0-1) Mod 7 = 6, so it goes back to the prior Monday.
            dtPublicApptStartDate = StartDate.Date.AddDays(-((7 + StartDate.DayOfWeek - Schedule1.FirstDayOfWeek) Mod 7))
            dtPublicApptEndDate = dtPublicApptStartDate.AddDays(6)
        End If
    End Sub

    ''' <summary>
    ''' The ID is concatenated into the statement, and the caller supplies the prefixed table name.
    ''' </summary>
    Private Sub MarkAsInService(ByVal ApptID As Integer, ByVal TableName As String)
        RunSQL("Update " & TableName & " SET CustomerInService=1 where ID=" & ApptID, _
               Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub CustomerArrivedRoutine(ByVal ApptID As Integer, ByVal TableName As String)
        RunSQL("Update " & TableName & " SET CustomerArrived=1 where ID=" & ApptID, _
               Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        ' The flag is set after the RunSQL call with no check of its outcome, and it is what
        ' unlocks Check Out.
        booSalesTicketCreated = True
    End Sub

    ''' <summary>
    ''' Opens a sales ticket for the appointment's client and employee with one line per booked
    ''' service, and links the ticket to the appointment (SalesTicketsMainID, Ticketed), which is
    ''' what Check Out and its CheckedOut marking read.
    ''' </summary>
    Private Sub CreateSalesTicket(ByVal ApptID As Integer, ByVal TableName As String)
        Dim intServiceIDs As New List(Of Integer)
        Dim intApptCustomerID As Integer
        Dim strApptCustomerName As String = ""
        Dim strApptEmployeeName As String = ""
        Dim conn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader
        Try
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand("select * from " & TableName & " where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@ID", ApptID)
            dr = cmd.ExecuteReader()
            If dr.Read Then
                intApptCustomerID = Val("" & dr("CustomerID"))
                strApptCustomerName = "" & dr("CustomerName")
                strApptEmployeeName = "" & dr("EmployeeName")
                ' Only the Service1ID to Service5ID columns are read, and values of 0 or less are
                ' dropped. For example, 12, NULL, 7, 0, NULL gives the list [12, 7].
                For i As Integer = 1 To 5
                    If Val("" & dr("Service" & i & "ID")) > 0 Then intServiceIDs.Add(CInt(Val("" & dr("Service" & i & "ID"))))
                Next
            End If
            dr.Close()
            conn.Close()

            ' The ticket's fields are filled by the UPDATE below, so a SalesTicketsMainSalon row
            ' must already exist under the ID that GetMainID returns for that update to affect
            ' anything.
            intSalesTicketsMainID = GetMainID("SalesTicketsMainSalon", "CustomerName")
            Dim lngOrderNumber As Long = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentSalesTicketNumber")
            ' The current counter is used as this ticket's number and the setting is moved one
            ' ahead. For example, a stored 1005 gives this ticket 1005 and leaves 1006 for the
            ' next one.
            IncrementOrderNumber("CurrentSalesTicketNumber", (lngOrderNumber + 1))

            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand("Update SalesTicketsMainSalon SET CreationDateTime=@CreationDateTime, CustomerID=@CustomerID, " & _
                "CustomerName=@CustomerName, Employee1ID=@Employee1ID, Employee2ID=0, OrderNumber=@OrderNumber, Closed=0 where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@CreationDateTime", TranslateDates.MakeUSDateLongDate(DateTime.Now))
            cmd.Parameters.AddWithValue("@CustomerID", intApptCustomerID)
            cmd.Parameters.AddWithValue("@CustomerName", strApptCustomerName)
            ' The employee is matched by name; Val turns an empty or non-numeric result into 0.
            cmd.Parameters.AddWithValue("@Employee1ID", Val("" & GetEmployeeID(strApptEmployeeName)))
            cmd.Parameters.AddWithValue("@OrderNumber", lngOrderNumber)
            cmd.Parameters.AddWithValue("@ID", intSalesTicketsMainID)
            cmd.ExecuteNonQuery()

            ' These totals are locals, but dblSinglePrice, dblCost, dblTax1 and dblTax2 are fields
            ' shared beyond this method.
            Dim dblTotalServices, dblTotalTax1, dblTotalTax2 As Double
            For Each intServiceID As Integer In intServiceIDs
                ' The connection stays open across the loop, and each reader is closed before the
                ' next command runs on it.
                cmd = New SqlCeCommand("select ItemCode, ItemName, Price, Cost, Tax1, Tax2 from ItemsMainSalon where ID=@ID", conn)
                cmd.Parameters.AddWithValue("@ID", intServiceID)
                dr = cmd.ExecuteReader()
                If dr.Read Then
                    dblSinglePrice = Val("" & dr("Price"))
                    dblCost = Val("" & dr("Cost"))
                    ' Tax is added only when the item's Tax1 or Tax2 flag is non-zero, with the
                    ' amount computed from the unit price. Each service goes in as quantity 1 with
                    ' the same unit and line price.
                    dblTax1 = If(Val("" & dr("Tax1")) <> 0, GetTax1(dblSinglePrice), 0)
                    dblTax2 = If(Val("" & dr("Tax2")) <> 0, GetTax2(dblSinglePrice), 0)
                    InsertSalesTicketItem(intSalesTicketsMainID, "" & dr("ItemCode"), "" & dr("ItemName"), "Services", _
                                          dblSinglePrice, dblSinglePrice, dblTax1, dblTax2, 1, dblCost, "")
                    ' Services with no matching ItemsMainSalon row add no line and nothing to the
                    ' totals.
                    dblTotalServices += dblSinglePrice
                    dblTotalTax1 += dblTax1
                    dblTotalTax2 += dblTax2
                End If
                dr.Close()
            Next

            ' TotalProducts is forced to 0 and the grand total is services plus both taxes. For
            ' example, services of 40 and 25 with a Tax1 of 3.20 on the first give TotalServices
            ' 65 and TotalTotal 68.20.
            cmd = New SqlCeCommand("Update SalesTicketsMainSalon SET TotalProducts=0, TotalServices=@Total, TotalTax1=@Tax1, TotalTax2=@Tax2, TotalTotal=@GrandTotal where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@Total", dblTotalServices)
            cmd.Parameters.AddWithValue("@Tax1", dblTotalTax1)
            cmd.Parameters.AddWithValue("@Tax2", dblTotalTax2)
            cmd.Parameters.AddWithValue("@GrandTotal", dblTotalServices + dblTotalTax1 + dblTotalTax2)
            cmd.Parameters.AddWithValue("@ID", intSalesTicketsMainID)
            cmd.ExecuteNonQuery()
            ' Linking the appointment comes last. The steps share no transaction, so an exception
            ' earlier leaves the prior updates in place and this link unwritten.
            cmd = New SqlCeCommand("Update " & TableName & " SET SalesTicketsMainID=@TicketID, Ticketed=1 where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@TicketID", intSalesTicketsMainID)
            cmd.Parameters.AddWithValue("@ID", ApptID)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

End Class
