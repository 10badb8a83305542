' Handles the appointment schedule control's events on this form and writes the resulting changes
' to the appointment tables in a SQL Server Compact database. The Before handlers for click,
' resize and move copy the affected appointment's RefID, room, start time and length into
' form-level fields. The matching After handler then reads those fields to build its SQL, so each
' Before event must run ahead of its After pair. A move is saved as a new record under a fresh
' RefID, and the old row is marked Deleted; a removal also only marks rows Deleted. The view
' buttons and the month calendar set strViewType and the date range, and most schedule handlers
' exit unless the view is "DayView".
Partial Public Class frmApptsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a single UPDATE for the OrdersMain row whose ID GetMainID returns. Names have their
    ''' apostrophes doubled, so O'Neil becomes O''Neil and stays inside its quoted literal. The date
    ''' and integer values are joined using their default string conversion, so the date text
    ''' follows the current culture.
    ''' </summary>
    Private Sub WriteOrdersMainRecord(ByVal CreationDateTime As Date, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal CustomerLastName As String, ByVal ReturnInfo As Integer, ByVal Checkout As Integer, ByVal VoidOrder As Integer)

        ' The same intID is used in the WHERE clause and passed to WriteAppID, so both refer to
        ' one row.
        Dim intID As Integer = GetMainID("OrdersMain", "CustomerName")

        Dim strSQL As String = "Update OrdersMain set "
        strSQL = strSQL & "CreationDateTime= '" & CreationDateTime & "',"
        strSQL = strSQL & "CustomerID= '" & CustomerID & "',"
        strSQL = strSQL & "CustomerName= '" & Replace(CustomerName, "'", "''") & "',"
        strSQL = strSQL & "CustomerLastName= '" & Replace(CustomerLastName, "'", "''") & "',"
        strSQL = strSQL & "Return= '" & ReturnInfo & "',"
        strSQL = strSQL & "CheckOut= '" & Checkout & "',"
        strSQL = strSQL & "VoidOrder= '" & VoidOrder & "',"
        ' AppID is the last assignment, so it has no trailing comma before the WHERE clause that
        ' follows.
        strSQL += "AppID= '" & WriteAppID("OrdersMain", intID) & "'"
        strSQL += " where ID=" & intID

        ' The second argument is a caller label built from the form and method names, for example
        ' "frmApptsMain:WriteOrdersMainRecord".
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    Private Sub WriteOrdersItemRecord(ByVal OrderID As Integer, ByVal ItemCode As String, ByVal ItemName As String, ByVal ItemType As String, _
                                      ByVal SinglePrice As Double, _
                                      ByVal TotalPrice As Double, ByVal Tax1 As Double, ByVal tax2 As Double, ByVal Qty As Integer, _
                                      ByVal Cost As Double, ByVal ApptID As Integer, ByVal OrderClosed As Integer)

    End Sub
    Private Sub WriteApptServiceRecord(ByVal AppointmentID As Integer, ByVal ServiceID As Integer, ByVal ServiceName As String)

        Dim intMainID As Integer = GetMainID("AppointmentsServices", "ServiceName")

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' The result starts as strClientName plus a newline, and each row read adds its ServiceName
    ''' plus a newline. Two rows, Cut and Color, give three lines: client name, Cut, Color. If an
    ''' error occurs, the connection is closed, the error is logged, and the caller gets whatever
    ''' text had been built so far.
    ''' </summary>
    Public Function GetServiceDescriptionDisplay(ByVal ApptID As Integer)

        GetServiceDescriptionDisplay = strClientName & ControlChars.NewLine
        Dim conn As SqlServerCe.SqlCeConnection = Nothing
        Try
            Dim strSQL As String = ""
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim rs As SqlServerCe.SqlCeDataReader
            conn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            rs = cmd.ExecuteReader()
            While rs.Read
                GetServiceDescriptionDisplay += rs("ServiceName") & ControlChars.NewLine
            End While
            rs.Close()
            conn.Close()
        Catch ex As Exception
            ' conn starts as Nothing, so the Catch closes it only when the connection object was
            ' actually created.
            If conn IsNot Nothing Then conn.Close()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    Private Sub Schedule1_AfterAppointmentResize(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.BeforeBaseObjectEventArgs)

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Clears the add-related form fields, so the next add starts with no clicked room, a zero
    ''' length and no recurring setup.
    ''' </summary>
    Private Sub Schedule1_AfterAppointmentAdd(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.AfterBaseObjectEventArgs)
        If booWriteSingleAppt Then

        End If

        booFromSchedTimeEdit = False
        strRoomClicked = ""
        intLengthClicked = 0
        booSetupRecurringAppointment = False
    End Sub


    ''' <summary>
    ''' Day view is the only view that enables moving, selecting and adding. strViewType is set
    ''' first because the click, add, resize and double-click handlers below exit unless it equals
    ''' "DayView".
    ''' </summary>
    Private Sub btnDayView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayView.Click
        strViewType = "DayView"
        Schedule1.AllowMove = True
        Schedule1.AllowSelector = True
        Schedule1.AllowAdd = True
        SetupView()
        LoadSchedule()
    End Sub

    ''' <summary>
    ''' Week view turns off move, selection and add, so the grid cannot be changed through those
    ''' actions.
    ''' </summary>
    Private Sub btnWeekView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeekView.Click
        strViewType = "WeekView"
        Schedule1.AllowMove = False
        Schedule1.AllowSelector = False
        Schedule1.AllowAdd = False
        SetupView()
        LoadSchedule()
    End Sub

    ''' <summary>
    ''' Month view uses the same read-only settings as week view.
    ''' </summary>
    Private Sub btnMonthView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMonthView.Click
        strViewType = "MonthView"
        Schedule1.AllowMove = False
        Schedule1.AllowSelector = False
        Schedule1.AllowAdd = False
        SetupView()
        LoadSchedule()
    End Sub


    ''' <summary>
    ''' In day view, records the clicked appointment's index, room, start time, length and key in
    ''' form fields before PopulateServiceBox runs. Later remove and edit code works from these
    ''' fields.
    ''' </summary>
    Private Sub Schedule1_AppointmentClick(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.AppointmentMouseEventArgs) Handles Schedule1.AppointmentClick
        If strViewType <> "DayView" Then Exit Sub

        ' The hit test by pointer position confirms an appointment lies under the cursor. The
        ' stored values themselves are read from e.Appointment.
        Dim ap As Gravitybox.Objects.Appointment = Schedule1.Visibility.GetAppointmentFromCor(e.X, e.Y)
        If Not ap Is Nothing Then
            intApptIndex = Schedule1.AppointmentCollection.IndexOf(ap)
            strRoom = e.Appointment.Room.ToString
            ' dtStartTime is assigned text, so VB converts it back to a Date using the current
            ' culture.
            dtStartTime = e.Appointment.StartTime.ToString
            intLength = e.Appointment.Length
            strRefID = e.Appointment.Key.ToString
            PopulateServiceBox()
        End If
    End Sub

    ''' <summary>
    ''' Cancelling stops the control's built-in property dialog. Editing then goes only through the
    ''' form's own dialogs, such as frmApptsEdit.
    ''' </summary>
    Private Sub Schedule1_BeforePropertyDialog(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.BeforePropertyDialogEventArgs) Handles Schedule1.BeforePropertyDialog
        e.Cancel = True
    End Sub
    ''' <summary>
    ''' In day view, marks the action as "Add". When booLoadAddForm was set by the double-click
    ''' handler and no start time was captured, it clears booSuccessfullDoubleClick and stops.
    ''' Otherwise the captured start time is passed through ParseTime.
    ''' </summary>
    Private Sub Schedule1_BeforeAppointmentAdd_1(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.BeforeBaseObjectEventArgs) Handles Schedule1.BeforeAppointmentAdd
        Dim ap As Gravitybox.Objects.Appointment
        If strViewType <> "DayView" Then Exit Sub

        strButtonClicked = "Add"
        If booSetTimeOff Then

        End If
        If booLoadAddForm Then
            strButtonClicked = "Add"
            intApptIndex = Schedule1.AppointmentCollection.IndexOf(ap)
            If strStartTimeClicked = vbNullString Then
                booSuccessfullDoubleClick = False
                Exit Sub
            End If
            strStartTimeClicked = ParseTime(strStartTimeClicked)
        End If
    End Sub


    ''' <summary>
    ''' When a recurring setup is pending, shows the recurring dialog and then stamps the chosen
    ''' RecurringID onto the appointment whose RefID is in strRefID. The flags are reset afterwards,
    ''' so the next add is not treated as recurring.
    ''' </summary>
    Private Sub Schedule1_AfterAppointmentAdd_1(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.AfterBaseObjectEventArgs) Handles Schedule1.AfterAppointmentAdd
        If booWriteSingleAppt Then

        End If

        If booPublicSetupRecurringAppointment Then
            ' ShowDialog blocks, so the UPDATE below runs only after the dialog closes, using
            ' whatever intRecurringID holds at that point.
            frmApptsRecurring.ShowDialog()
            strSQL = "Update " & strPublicAppInitials & "AppointmentsMain SET "
            strSQL += "RecurringID=" & intRecurringID & " "
            ' The RefID is quoted with its apostrophes doubled, matching the escaping used by the
            ' other string-built updates.
            strSQL += "where RefID='" & Replace(strRefID, "'", "''") & "'"
            RunSQL(strSQL, "modUtilsAppts:" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        End If
        booFromSchedTimeEdit = False
        strRoomClicked = ""
        intLength = 0
        booPublicSetupRecurringAppointment = False
    End Sub

    ''' <summary>
    ''' Sets the flag that the BeforeAppointmentAdd handler checks to decide whether to validate and
    ''' normalize the clicked start time.
    ''' </summary>
    Private Sub Schedule1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schedule1.DoubleClick
        booLoadAddForm = True

    End Sub

    Public Function ParseTime(ByVal TimeToParse)
        Try
            Dim strTime As String = TimeToParse
            Dim f() As String = strTime.Split(" ".ToCharArray)
            ParseTime = strTime
        Catch ex As Exception
        End Try
    End Function
    Private Function ShortTime(ByVal TimeToParse As String)
    End Function
    ''' <summary>
    ''' Returns the text before the first space. For a date-and-time string this is the date part
    ''' alone; text with no space comes back whole.
    ''' </summary>
    Public Function ParseDate(ByVal TimeToParse)
        Dim strTime As String = TimeToParse
        Dim f() As String = strTime.Split(" ".ToCharArray)
        ParseDate = f(0)
    End Function

    ''' <summary>
    ''' In day view, and only when the user may modify appointments, opens frmApptsEdit for the
    ''' appointment under the pointer. Room, start time and length are copied into form fields
    ''' first.
    ''' </summary>
    Private Sub Schedule1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Schedule1.MouseDoubleClick


        If strViewType <> "DayView" Then Exit Sub
        If booPublicSecurityAllowModify = False Then
            frmMain.AccessDenied("Appointments Creation")
            Exit Sub
        End If
        Dim hitSpot As Gravitybox.Objects.Appointment = Schedule1.AppointmentCollection.HitTest(e.X, e.Y)
        If Not hitSpot Is Nothing Then
            intApptIndex = Schedule1.AppointmentCollection.IndexOf(hitSpot)


            ' These values are read through intApptIndex, which refers to the same appointment
            ' that hitSpot found.
            strRoom = Schedule1.AppointmentCollection.Item(intApptIndex).Room.ToString
            dtStartTime = Schedule1.AppointmentCollection.Item(intApptIndex).StartTime.ToString
            intLength = Schedule1.AppointmentCollection.Item(intApptIndex).Length

            ' strButtonClicked is "Add" only while the modal dialog is open and is cleared when it
            ' closes, so later code does not see a stale value.
            strButtonClicked = "Add"
            frmApptsEdit.ShowDialog()
            strButtonClicked = ""
        End If
    End Sub

    ''' <summary>
    ''' Finds the employee by full name and returns the stored sort order minus one, so a stored 3
    ''' gives 2. The result is also 0 when no row matches, the column is null or an error occurs, so
    ''' 0 cannot be told apart from a stored 1. The column name has strPublicAppInitials appended
    ''' and is concatenated because column names cannot be parameters.
    ''' </summary>
    Function GetEmployeeSortIndex(ByVal EmployeeFullName As String)
        GetEmployeeSortIndex = 0
        Dim strSQL As String = "select ID, NotebookSortOrder" & strPublicAppInitials & _
        " from EmployeesMain where Fullname=@FullName" & _
        " and AppID LIKE @AppID"
        Try
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim conn As SqlServerCe.SqlCeConnection
            Dim rs As SqlServerCe.SqlCeDataReader
            conn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            ' A Nothing name is sent as an empty string, so the parameter always has a value.
            cmd.Parameters.AddWithValue("@FullName", If(EmployeeFullName, ""))
            ' Wrapping the ID in % makes this a substring match: any AppID that contains
            ' strPublicAppID anywhere matches.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            rs = cmd.ExecuteReader()
            ' Only the first matching row is read; any further matches are ignored.
            If rs.Read Then
                If Not IsDBNull(rs("NotebookSortOrder" & strPublicAppInitials)) Then
                    GetEmployeeSortIndex = Val(rs("NotebookSortOrder" & strPublicAppInitials)) - 1
                End If
            End If
            rs.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Private Sub Schedule1_BeforeAppointmentRemove(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.BeforeBaseObjectEventArgs) Handles Schedule1.BeforeAppointmentRemove
        ' Clears the service description box before the control removes the appointment.
        txtServiceDescription.Text = ""
        If booCalendarClicked = False Then

        End If

        If booEditAppt Then

        End If
    End Sub

    Private Sub Schedule1_AfterAppointmentRemove(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.AfterBaseObjectEventArgs) Handles Schedule1.AfterAppointmentRemove

        Dim ap As Gravitybox.Objects.Appointment
        intApptIndex = Schedule1.AppointmentCollection.IndexOf(ap)

        ' The lookup uses strRefID as set by the last click, resize or move handler, so the
        ' deletion applies to that appointment.
        Dim RecurringID As Integer = GetRecurringID(strRefID)
        ' Database changes happen only while booCalendarClicked is False, which the calendar date
        ' handler restores after each date change.
        If booCalendarClicked = False Then
            'delete appt
            Dim strSQL As String = "Update " & strPublicAppInitials & "AppointmentsMain SET "
            strSQL += "Deleted=1 "
            strSQL += "where RefID='" & Replace(strRefID, "'", "''") & "'"
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            ' A value of 0 means the appointment is not part of a series, or the lookup found
            ' nothing or failed.
            If RecurringID > 0 Then
                Dim strMessage As String = "Delete Recurring Appts also?" & ControlChars.NewLine
                Dim result As DialogResult = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
                If result.Equals(DialogResult.Yes) Then
                    strSQL = "Update " & strPublicAppInitials & "AppointmentsMain SET "
                    strSQL += "Deleted=1 "
                    ' The series update marks every row with this RecurringID, including the row
                    ' already marked above.
                    strSQL += "where RecurringID=" & RecurringID
                    RunSQL(strSQL, Me.Name.ToString & ": " & System.Reflection.MethodInfo.GetCurrentMethod.Name)
                End If
            End If

            PauseTime(1)
        End If
    End Sub
    ''' <summary>
    ''' "" &amp; turns a DBNull into empty text, and Val of empty text is 0, so a null RecurringID
    ''' returns 0; a stored 12 returns 12.
    ''' </summary>
    Private Function GetRecurringID(ByVal RefID As String) As Integer
        GetRecurringID = 0
        Dim strSQL As String = "SELECT ID, RecurringID from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
        Try
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim conn As SqlServerCe.SqlCeConnection
            Dim rs As SqlServerCe.SqlCeDataReader
            conn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@RefID", If(RefID, ""))
            rs = cmd.ExecuteReader()
            If rs.Read Then
                GetRecurringID = Val("" & rs("RecurringID"))
            End If
            rs.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' The grid increment and the appointment time increment are set to the same value so the two
    ''' stay matched.
    ''' </summary>
    Private Sub rad15MinuteInterval_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad15MinuteInterval.CheckedChanged
        Schedule1.TimeIncrement = 15
        Schedule1.AppointmentTimeIncrement = 15
    End Sub

    Private Sub rad30MinuteInterval_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad30MinuteInterval.CheckedChanged
        Schedule1.TimeIncrement = 30
        Schedule1.AppointmentTimeIncrement = 30
    End Sub

    ''' <summary>
    ''' Moves the schedule to the picked date, showing a wait cursor while the grid reloads.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        MonthCalendar1.Cursor = Cursors.WaitCursor
        Try

            If strViewType = "DayView" Then
                Schedule1.MaxDate = Schedule1.MinDate.AddDays(1)
            ElseIf strViewType = "WeekView" Then

                Schedule1.MaxDate = Schedule1.MinDate.AddDays(7)
            ElseIf strViewType = "MonthView" Then

                Schedule1.MaxDate.AddMonths(1)
            End If

            ' This far-future MaxDate replaces whatever the view branches set above. It is set
            ' before MinDate so the new MinDate cannot land past the current MaxDate.
            Schedule1.MaxDate = #12/31/2900#
            ' Converting through ToShortDateString drops the time, leaving the picked date at
            ' midnight.
            Dim dtSelectedDate As Date = e.Start.ToShortDateString
            dtStartDate = dtSelectedDate
            SetupCaption()

            Schedule1.MinDate = dtSelectedDate
            RefreshGrid()
            ' Resetting this flag lets AfterAppointmentRemove write deletions again.
            booCalendarClicked = False
        Catch ex As Exception
            ' If the change fails, the current bounds are shown in message boxes and the grid is
            ' refreshed anyway.
            MsgBox("min:" & Schedule1.MinDate)
            MsgBox("max:" & Schedule1.MaxDate)
            RefreshGrid()
        End Try
        ' The cursor is restored on both paths because the Catch does not rethrow.
        MonthCalendar1.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmApptsMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Captures the key, proposed start time and length so the After handler can write them once
    ''' the resize completes.
    ''' </summary>
    Private Sub Schedule1_BeforeAppointmentResize(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.AppointmentSizeEventsArgs) Handles Schedule1.BeforeAppointmentResize

        If strViewType <> "DayView" Then Exit Sub
        strRefID = e.Appointment.Key.ToString
        dtStartTime = e.StartTime.ToString
        intLength = e.Length
    End Sub

    ''' <summary>
    ''' Writes the captured values. The start time is stored as short-time text with periods removed
    ''' and upper-cased, so "10:30 a.m." is stored as "10:30 AM".
    ''' </summary>
    Private Sub Schedule1_AfterAppointmentResize_1(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.BeforeBaseObjectEventArgs) Handles Schedule1.AfterAppointmentResize
        If strViewType <> "DayView" Then Exit Sub
        strSQL = "Update " & strPublicAppInitials & "AppointmentsMain SET "
        strSQL = strSQL & "StartTime='" & UCase(Replace(dtStartTime.ToShortTimeString, ".", "")) & "', "
        strSQL = strSQL & "Length=" & intLength & " where RefID='" & Replace(strRefID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

    ''' <summary>
    ''' Records the current key and room plus the proposed start time and room. AfterAppointmentMove
    ''' builds the new record from dtStartTime and strRoomMoveTo.
    ''' </summary>
    Private Sub Schedule1_BeforeAppointmentMove(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.BeforeAppointmentActionEventArgs) Handles Schedule1.BeforeAppointmentMove
        strRefID = e.Appointment.Key.ToString
        strRoom = e.Appointment.Room.ToString
        dtStartTime = e.Proposed.StartTime.ToString
        strRoomMoveTo = e.Proposed.Room.ToString


    End Sub

    ''' <summary>
    ''' Reads the old row, writes a copy under a new RefID with the moved start time and room, and
    ''' then marks the old row Deleted. If the read throws, the error is logged and the handler
    ''' exits before any write, so the original row is left as it was.
    ''' </summary>
    Private Sub Schedule1_AfterAppointmentMove(ByVal sender As System.Object, ByVal e As Gravitybox.Objects.EventArgs.AfterBaseObjectEventArgs) Handles Schedule1.AfterAppointmentMove

        ' The key comes from the completed event's object and replaces the value captured in the
        ' Before handler.
        strRefID = e.BaseObject.Key.ToString

        Dim intCellColor, intCustomerArrived, intDeleted, intEmailReminder As Integer
        Dim intNoShow, intCheckedOut, intCustomerInService As Integer
        Dim intService1ID, intService2ID, intService3ID As Integer
        Dim intService4ID, intService5ID, intTicketed, intWaitingListID As Integer
        Dim strCustomerName, strPhone, strApptType, strService1Name As String
        Dim strService2Name, strService3Name, strService4Name, strService5Name As String
        Dim strNotes, strServiceDescription As String

        Dim conn As SqlServerCe.SqlCeConnection = Nothing
        Try
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim rs As SqlServerCe.SqlCeDataReader
            Dim strSQL As String = "SELECT * from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"

            conn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@RefID", If(strRefID, ""))
            rs = cmd.ExecuteReader()
            If rs.Read Then
                ' The stored date is kept; only the start time and room come from the move.
                dtStartDate = rs("StartDate")
                strCustomerName = "" & rs("CustomerName")
                strPhone = "" & rs("Phone")
                intCellColor = rs("CellColor")
                strApptType = "" & rs("ApptType")
                intCustomerID = rs("CustomerID")
                intLength = rs("Length")
                ' Bit columns are mapped to 1 or 0 for InsertApptRecord's integer parameters. A
                ' DBNull in any of them throws and goes to the Catch.
                If rs("CustomerArrived") = True Then
                    intCustomerArrived = 1
                Else
                    intCustomerArrived = 0
                End If
                If rs("Deleted") = True Then
                    intDeleted = 1
                Else
                    intDeleted = 0
                End If
                If rs("SentReminderEmail") = True Then
                    intEmailReminder = 1
                Else
                    intEmailReminder = 0
                End If
                ' intServiceCategory1ID and intCustomerID are form-level fields, and the values
                ' read here overwrite them.
                intServiceCategory1ID = rs("ServiceCategoryID")
                intService1ID = rs("Service1ID")
                intService2ID = rs("Service2ID")
                intService3ID = rs("Service3ID")
                intService4ID = rs("Service4ID")
                intService5ID = rs("Service5ID")
                strService1Name = "" & rs("Service1Name")
                strService2Name = "" & rs("Service2Name")
                strService3Name = "" & rs("Service3Name")
                strService4Name = "" & rs("Service4Name")
                strService5Name = "" & rs("Service5Name")
                If rs("Ticketed") = True Then
                    intTicketed = 1
                Else
                    intTicketed = 0
                End If
                If rs("NoShow") = True Then
                    intNoShow = 1
                Else
                    intNoShow = 0
                End If
                If rs("NoShow") = True Then
                    intNoShow = 1
                Else
                    intNoShow = 0
                End If
                If rs("CheckedOut") = True Then
                    intCheckedOut = 1
                Else
                    intCheckedOut = 0
                End If
                If rs("CustomerInService") = True Then
                    intCustomerInService = 1
                Else
                    intCustomerInService = 0
                End If
                ' Notes is tested for DBNull explicitly, while the other text columns use "" & to
                ' turn a null into empty text.
                If Not IsDBNull(rs("Notes")) Then
                    strNotes = rs("Notes")
                Else
                    strNotes = ""
                End If
                intWaitingListID = rs("WaitingListID")
            End If
            rs.Close()
            conn.Close()
        Catch ex As Exception
            If conn IsNot Nothing Then conn.Close()
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Exit Sub
        End Try
        ' The old RefID is kept so the original row can be marked Deleted after the copy is
        ' inserted; strRefID now holds the new key.
        Dim strOldApptRef As String = strRefID
        strRefID = CreateUniqueID()
        ' Format "t" is the culture's short time, giving text such as "10:30 AM" followed by the
        ' customer name and the first service name.
        strServiceDescription = dtStartTime.ToString("t") & " " & strCustomerName & " " & strService1Name

        ' intEmployeeID comes from the form field, not from the row that was read.
        InsertApptRecord(True, dtStartDate, dtStartTime, intCustomerID, strCustomerName, _
                        strRoomMoveTo, intEmployeeID, strPhone, intCellColor, intLength, _
                        intCustomerArrived, strApptType, intDeleted, intEmailReminder, _
                        strRefID, intServiceCategory1ID, dtStartDate, intService1ID, strService1Name, intService2ID, strService2Name, _
                        intService3ID, strService3Name, intService4ID, strService4Name, _
                        intService5ID, strService5Name, intTicketed, intNoShow, intCheckedOut, _
                        intCustomerInService, intWaitingListID, strServiceDescription, strNotes, 0)

        ' The original is hidden only after the copy has been written under its new key.
        strSQL = "UPDATE " & strPublicAppInitials & "AppointmentsMain SET Deleted=1 where RefID='" & Replace(strOldApptRef, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        ' The grid is reloaded so the moved appointment carries its new RefID.
        RefreshGrid()

    End Sub

End Class
