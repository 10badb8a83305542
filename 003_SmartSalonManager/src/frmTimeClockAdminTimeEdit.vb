' Lets an administrator add, edit or delete an employee's time-clock entries stored in a SQL
' Server Compact database. Three radio buttons set a mode string, and the mode decides what Save
' does: Add inserts a row for the date in dtAddDate, Edit updates the chosen row, and Delete
' removes it. The employee is picked in cmbSearch and checked against EmployeesMain, and the
' employee ID is kept in a field. In Edit and Delete modes, Get Info lists that employee's
' finished entries for a date range, and picking one loads its times and notes and keeps its ID.
' Validations and ValidateEmployee report through the shared booPassValidations flag, which
' callers read straight after each call.
Imports System.Data.SqlServerCe

Public Class frmTimeClockAdminTimeEdit
    ''' <summary>
    ''' Only meaningful right after ValidateEmployee or Validations has run, since each resets it to
    ''' True before checking.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Holds "Add", "Edit" or "Delete", set on load and by the radio handlers; it picks the Save
    ''' branch and the checks Validations runs.
    ''' </summary>
    Dim strButtonClicked As String
    ''' <summary>
    ''' Holds the last write statement built here; the read methods declare their own local strSQL,
    ''' which hides this one.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Set only after a name passes ValidateEmployee, either on selection or during an Add save. It
    ''' stays 0 until then, so Get Info in Edit mode needs an employee chosen first.
    ''' </summary>
    Dim intEmployeeID As Integer
    ''' <summary>
    ''' ID of the entry chosen in ListBox1, or 0 when none; ClearFields and FillListBox reset it,
    ''' and Validations refuses Edit or Delete while it is 0.
    ''' </summary>
    Dim intTimeTransactionID As Integer

    Private Sub frmTimeClockAdminTimeEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Makes Esc click btnClose, so the form closes.
        Me.CancelButton = btnClose
        intTimeTransactionID = 0
        cmbSearch.Text = ""
        strButtonClicked = "Add"
        ' When this changes the radio's state, its CheckedChanged handler runs, which also
        ' disables the date-range controls, enables the add-date controls and clears fields.
        radAddTimeEntries.Checked = True
        PopulateNote()
        InitializeFields()
        ClearFields()
        ' The employee list and time lists are filled after ClearFields, which blanks only the
        ' entry fields, the time-entry list and its chosen entry ID.
        PopulateSearch()
        PopulateTime()

    End Sub
    ''' <summary>
    ''' Fills the employee combo with one VDPair per employee, built from ID and FullName and
    ''' ordered by last name. AppID is matched as a substring because of the surrounding % signs, so
    ''' "AB" matches both "AB" and "XAB,CD". Errors are shown with the method name and leave the
    ''' combo empty.
    ''' </summary>
    Private Sub PopulateSearch()

        cmbSearch.Items.Clear()

        Try

            Dim sqlCmd As SqlCeCommand
            Dim sqlConn As SqlCeConnection
            Dim sqlReader As SqlCeDataReader

            Dim strSQL As String = "SELECT ID, FullName from EmployeesMain where AppID LIKE @AppID order by LastName"

            sqlConn = New SqlCeConnection(strPublicConnectionString)
            sqlConn.Open()

            sqlCmd = New SqlCeCommand(strSQL, sqlConn)
            sqlCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

            sqlReader = sqlCmd.ExecuteReader

            While sqlReader.Read()
                cmbSearch.Items.Add(New VDPair((sqlReader("ID")), CStr(sqlReader("FullName"))))
            End While

            sqlReader.Close()
            sqlConn.Close()

        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    Private Sub EnableControls()

        lblFrom.Enabled = True
        lblTo.Enabled = True
        dtFrom.Enabled = True
        dtTo.Enabled = True
        ListBox1.Enabled = True
        btnGetInfo.Enabled = True
        lblAddDate.Enabled = True
        dtAddDate.Enabled = True

    End Sub
    Private Sub DisableControls()

        lblFrom.Enabled = False
        lblTo.Enabled = False
        dtFrom.Enabled = False
        dtTo.Enabled = False
        ListBox1.Enabled = False
        btnGetInfo.Enabled = False
        lblAddDate.Enabled = False
        dtAddDate.Enabled = False

    End Sub
    ''' <summary>
    ''' Empty text is ignored. An unknown name shows a message and leaves intEmployeeID at its
    ''' previous value.
    ''' </summary>
    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged

        If cmbSearch.Text <> "" Then
            ValidateEmployee()
            If booPassValidations = True Then
                intEmployeeID = GetEmployeeID(cmbSearch.Text)
            Else
                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Passes only if a row has exactly this FullName and an AppID containing the current app ID.
    ''' The reader and connection are closed before the message box, so nothing stays open while the
    ''' box waits.
    ''' </summary>
    Private Sub ValidateEmployee()

        booPassValidations = True

        Try

            Dim sqlCmd As SqlCeCommand
            Dim sqlConn As SqlCeConnection
            Dim sqlReader As SqlCeDataReader

            Dim strSQL As String = "SELECT FullName from EmployeesMain where FullName=@FullName and AppID LIKE @AppID"

            sqlConn = New SqlCeConnection(strPublicConnectionString)
            sqlConn.Open()

            sqlCmd = New SqlCeCommand(strSQL, sqlConn)
            sqlCmd.Parameters.AddWithValue("@FullName", cmbSearch.Text)
            sqlCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

            sqlReader = sqlCmd.ExecuteReader

            If sqlReader.Read = False Then  'employee name does not exist in db
                booPassValidations = False
                sqlReader.Close()
                sqlConn.Close()
                MsgBox("Invalid Employee Name.", MsgBoxStyle.Information)
                Exit Sub
            End If

            sqlReader.Close()
            sqlConn.Close()

        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    ''' <summary>
    ''' Lists entries for intEmployeeID whose TransactionDate is on or after the From date and
    ''' before the day after the To date. For a range from day D to day E, rows stored at any time
    ''' on day E still fall below E+1 at midnight. Each listed item starts with the row ID, followed
    ''' by the date and times, separated by three spaces.
    ''' </summary>
    Public Sub FillListBox()

        Dim intID As Integer
        Dim dteTransDate As Date
        Dim dteTimeIn As Date
        Dim dteTimeOut As Date

        ListBox1.Items.Clear()
        intTimeTransactionID = 0

        Try

            Dim sqlCmd As SqlCeCommand
            Dim sqlConn As SqlCeConnection
            Dim sqlReader As SqlCeDataReader

            Dim strSQL As String = "SELECT * from " & strPublicAppInitials & "TimeTransactions where EmployeeID=" & intEmployeeID & " and TransactionDate >= '" & CDate(dtFrom.Text) & "' and TransactionDate < '" & CDate(dtTo.Text).AddDays(1) & "'"

            sqlConn = New SqlCeConnection(strPublicConnectionString)
            sqlConn.Open()

            sqlCmd = New SqlCeCommand(strSQL, sqlConn)

            sqlReader = sqlCmd.ExecuteReader

            While sqlReader.Read()
                ' Rows with no TimeOut are unfinished and are skipped, which matches the note
                ' shown in lblNote.
                If IsDBNull(sqlReader("TimeOut")) = False Then
                    intID = (sqlReader("ID"))
                    dteTransDate = FormatDateTime(CDate(sqlReader("TransactionDate")), DateFormat.ShortDate)
                    dteTimeIn = Format(sqlReader("TimeIn"), "h:mm tt")
                    dteTimeOut = Format(sqlReader("TimeOut"), "h:mm tt")
                    ListBox1.Items.Add(intID & "   " & dteTransDate & "   " & dteTimeIn & "   " & dteTimeOut)
                End If
            End While

            sqlReader.Close()
            sqlConn.Close()

        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' SelectedItem is Nothing after the list is cleared, so there is nothing to load.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedItem Is Nothing Then
            Exit Sub
        End If
        intTimeTransactionID = GetTimeTransactionID()
        ReadData(intTimeTransactionID)
    End Sub
    ''' <summary>
    ''' Splitting on a char array of three spaces splits at every single space. For "42
    ''' &lt;date&gt;   ...", element 0 is "42" and the empty pieces that follow are ignored, so this
    ''' works only while the ID comes first.
    ''' </summary>
    Private Function GetTimeTransactionID()

        Dim strIDSplit As String()
        strIDSplit = ListBox1.SelectedItem.Split("   ".ToCharArray)
        Return CInt(strIDSplit(0))

    End Function
    ''' <summary>
    ''' Copies the row's times and notes into the entry fields. If no row matches, the fields keep
    ''' their current text.
    ''' </summary>
    Private Sub ReadData(ByVal ID As Integer)

        Try

            Dim sqlCmd As SqlCeCommand
            Dim sqlConn As SqlCeConnection
            Dim sqlReader As SqlCeDataReader

            sqlConn = New SqlCeConnection(strPublicConnectionString)

            Dim strSQL As String = "SELECT * from " & strPublicAppInitials & "TimeTransactions where ID=" & ID

            sqlConn = New SqlCeConnection(strPublicConnectionString)
            sqlConn.Open()

            sqlCmd = New SqlCeCommand(strSQL, sqlConn)

            sqlReader = sqlCmd.ExecuteReader

            If sqlReader.Read Then

                ' "h:mm tt" gives text such as "9:30 AM", the same form PopulateTime lists, which
                ' Validations can parse with CDate.
                cmbTimeIn.Text = Format(sqlReader("TimeIn"), "h:mm tt")
                cmbTimeOut.Text = Format(sqlReader("TimeOut"), "h:mm tt")

                If IsDBNull(sqlReader("Notes")) = False Then
                    txtNotes.Text = sqlReader("Notes")
                Else
                    txtNotes.Text = ""
                End If

            End If

            sqlReader.Close()
            sqlConn.Close()

        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    ''' <summary>
    ''' Both range pickers start at today, so Get Info lists only today's entries until the range is
    ''' changed.
    ''' </summary>
    Private Sub InitializeFields()

        dtFrom.Value = DateTime.Now
        dtTo.Value = DateTime.Now
        txtNotes.Text = ""

    End Sub
    ''' <summary>
    ''' Nothing is written unless Validations passes. After any write, ClearFields empties the list
    ''' and resets the chosen ID, so a further Edit or Delete needs Get Info and a new selection.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Call Validations()

        If booPassValidations = False Then
            Exit Sub
        End If
        If strButtonClicked = "Edit" Then
            UpdateTimeEntry()
            FillListBox()
            ClearFields()
        ElseIf strButtonClicked = "Add" Then
            WriteTimeEntry()
            ClearFields()
        ElseIf strButtonClicked = "Delete" Then
            DeleteTimeEntry()
            ClearFields()
        End If

    End Sub
    ''' <summary>
    ''' Works out the span in minutes between the two times, such as 510 for 9:00 AM to 5:30 PM, and
    ''' passes it through GetHours, GetMinutes and TimeRound. The Hours and Minutes written are then
    ''' read from frmTimeClockMain's intTimeRoundHours and intTimeRoundMinutes.
    ''' </summary>
    Private Sub UpdateTimeEntry()

        Dim dteTimeIn As Date
        Dim dteTimeOut As Date
        Dim intDifference As Integer
        Dim intHours As Integer
        Dim intMinutes As Integer

        dteTimeIn = CDate(cmbTimeIn.Text)
        dteTimeOut = CDate(cmbTimeOut.Text)
        intDifference = DateDiff(DateInterval.Minute, dteTimeIn, dteTimeOut)
        intHours = GetHours(intDifference)
        intMinutes = GetMinutes(intDifference)
        TimeRound(intHours, intMinutes)

        strSQL = "Update " & strPublicAppInitials & "TimeTransactions SET "
        strSQL = strSQL & "TimeIn='" & cmbTimeIn.Text & "',"
        strSQL = strSQL & "TimeOut='" & cmbTimeOut.Text & "',"
        ' The row is flagged with AdminModified 1, as WriteTimeEntry also does on insert.
        strSQL = strSQL & "AdminModified=1, "
        ' Single quotes are doubled, so a note such as don't stays inside one SQL literal.
        strSQL = strSQL & "Notes='" & Replace(txtNotes.Text, "'", "''") & "', "
        strSQL = strSQL & "Hours='" & frmTimeClockMain.intTimeRoundHours & "', "
        strSQL = strSQL & "Minutes='" & frmTimeClockMain.intTimeRoundMinutes & "' "
        strSQL = strSQL & "WHERE ID = " & intTimeTransactionID

        Call RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
        MsgBox("Customer Updated.", MsgBoxStyle.Information)

    End Sub
    ''' <summary>
    ''' Only Edit and Delete modes list entries; in Add mode the click does nothing.
    ''' </summary>
    Private Sub btnGetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetInfo.Click

        If radEditTimeEntries.Checked = True Or radDeleteTimeEntries.Checked = True Then
            FillListBox()
        End If

    End Sub
    ''' <summary>
    ''' Toggles the date range, Get Info and the list label, but not ListBox1 itself.
    ''' </summary>
    Private Sub EnableEditControls()

        dtFrom.Enabled = True
        dtTo.Enabled = True
        btnGetInfo.Enabled = True
        lblTimeEntries.Enabled = True

    End Sub
    Private Sub DisableEditControls()

        dtFrom.Enabled = False
        dtTo.Enabled = False
        btnGetInfo.Enabled = False
        lblTimeEntries.Enabled = False

    End Sub
    ''' <summary>
    ''' Switching mode clears the list and the chosen ID, so entries must be fetched again under the
    ''' new mode.
    ''' </summary>
    Private Sub radEditTimeEntries_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEditTimeEntries.CheckedChanged

        If radEditTimeEntries.Checked = True Then
            strButtonClicked = "Edit"
            EnableEditControls()
            DisableAddControls()
            ClearFields()
            btnSave.Text = "Update"
        End If

    End Sub
    Private Sub radAddTimeEntries_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAddTimeEntries.CheckedChanged

        If radAddTimeEntries.Checked = True Then
            strButtonClicked = "Add"
            DisableEditControls()
            EnableAddControls()
            ClearFields()
            btnSave.Text = "Add"
        End If

    End Sub
    ''' <summary>
    ''' Fills both time combos from 12:00 AM upward in steps of 15 minutes when
    ''' strPublicRoundingType is "15 Minute", or 30 minutes otherwise. The loop stops before 11:45
    ''' PM, so both step sizes end at 11:30 PM, giving 95 items at 15 minutes and 48 at 30.
    ''' </summary>
    Private Sub PopulateTime()

        cmbTimeIn.Items.Clear()
        cmbTimeOut.Items.Clear()
        Dim dteTime As Date = CDate("12:00 AM")
        Dim dteEnd As Date = CDate("11:45 PM")
        Dim intIncrement As Integer

        If strPublicRoundingType = "15 Minute" Then
            intIncrement = 15
        Else
            intIncrement = 30
        End If

        Do While dteTime < dteEnd
            cmbTimeIn.Items.Add(Format(dteTime, "h:mm tt"))
            cmbTimeOut.Items.Add(Format(dteTime, "h:mm tt"))
            dteTime = DateAdd("n", intIncrement, dteTime)
        Loop

    End Sub

    ''' <summary>
    ''' Leaves the employee combo, the date pickers and intEmployeeID untouched, so the chosen
    ''' employee carries across modes.
    ''' </summary>
    Private Sub ClearFields()
        ListBox1.Items.Clear()
        intTimeTransactionID = 0
        cmbTimeIn.Text = ""
        cmbTimeOut.Text = ""
        txtNotes.Text = ""
    End Sub
    Private Sub EnableAddControls()

        lblAddDate.Enabled = True
        dtAddDate.Enabled = True

    End Sub
    Private Sub DisableAddControls()

        lblAddDate.Enabled = False
        dtAddDate.Enabled = False

    End Sub
    ''' <summary>
    ''' Uses the same minutes-to-rounded-hours steps as UpdateTimeEntry. TransactionDate comes from
    ''' dtAddDate, while the time-in and time-out values are parsed from the combo text alone.
    ''' </summary>
    Private Sub WriteTimeEntry()

        Dim dteStart As Date
        Dim dteEnd As Date
        Dim intDifference As Integer
        Dim intHours As Integer
        Dim intMinutes As Integer

        dteStart = CDate(cmbTimeIn.Text)
        dteEnd = CDate(cmbTimeOut.Text)
        intDifference = DateDiff(DateInterval.Minute, dteStart, dteEnd)
        intHours = GetHours(intDifference)
        intMinutes = GetMinutes(intDifference)
        TimeRound(intHours, intMinutes)

        strSQL = "INSERT INTO " & strPublicAppInitials & "TimeTransactions "
        strSQL = strSQL & "(TransactionDate, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "TimeIn, "
        strSQL = strSQL & "TimeOut, "
        strSQL = strSQL & "Hours, "
        strSQL = strSQL & "Minutes, "
        strSQL = strSQL & "AdminModified, "
        strSQL = strSQL & "Notes "
        strSQL = strSQL & ") values ("
        strSQL = strSQL & "'" & CDate(dtAddDate.Text) & "',"
        strSQL = strSQL & "'" & intEmployeeID & "',"
        strSQL = strSQL & "'" & CDate(cmbTimeIn.Text) & "',"
        strSQL = strSQL & "'" & CDate(cmbTimeOut.Text) & "',"
        strSQL = strSQL & "'" & frmTimeClockMain.intTimeRoundHours & "',"
        strSQL = strSQL & "'" & frmTimeClockMain.intTimeRoundMinutes & "',"
        strSQL = strSQL & "1,"
        strSQL = strSQL & "'" & Replace(txtNotes.Text, "'", "''") & "')"

        Call RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
        MsgBox("Time entry added.", MsgBoxStyle.Information)

    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure. Both times must be present and parse as
    ''' dates, even for Delete, where ReadData has filled them on selection. For Add, the typed
    ''' employee name is checked and its ID looked up, so a name that was never selected from the
    ''' list still works. For Add and Edit, Time Out must be strictly later than Time In, so 5:00 PM
    ''' in and 9:00 AM out is rejected, as are equal times.
    ''' </summary>
    Private Sub Validations()

        booPassValidations = True

        If Trim(cmbTimeIn.Text) = "" OrElse Not IsDate(cmbTimeIn.Text) Then
            booPassValidations = False
            MsgBox("Invalid Time In.", MsgBoxStyle.Information)
            Exit Sub

        ElseIf Trim(cmbTimeOut.Text) = "" OrElse Not IsDate(cmbTimeOut.Text) Then
            booPassValidations = False
            MsgBox("Invalid Time Out.", MsgBoxStyle.Information)
            Exit Sub

        End If

        If strButtonClicked = "Add" Then
            ValidateEmployee()
            If booPassValidations = False Then
                Exit Sub
            End If
            intEmployeeID = GetEmployeeID(cmbSearch.Text)
        End If

        If strButtonClicked = "Add" Or strButtonClicked = "Edit" Then
            If CDate(cmbTimeIn.Text) > CDate(cmbTimeOut.Text) Or CDate(cmbTimeIn.Text) = CDate(cmbTimeOut.Text) Then
                booPassValidations = False
                MsgBox("Invalid Time In and Time Out.", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If

        If strButtonClicked = "Edit" Or strButtonClicked = "Delete" Then
            ' A value of 0 means no entry has been chosen from the list since it was last cleared.
            If intTimeTransactionID = 0 Then
                booPassValidations = False
                MsgBox("Please select a Time Entry.", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If


    End Sub
    ''' <summary>
    ''' Uses the same range controls as Edit; only the mode string and the Save label differ.
    ''' </summary>
    Private Sub radDeleteTimeEntries_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDeleteTimeEntries.CheckedChanged

        If radDeleteTimeEntries.Checked = True Then
            strButtonClicked = "Delete"
            EnableEditControls()
            DisableAddControls()
            ClearFields()
            btnSave.Text = "Delete"
        End If

    End Sub
    ''' <summary>
    ''' Removes the single row whose ID was taken from the list, and the list only ever holds rows
    ''' for intEmployeeID.
    ''' </summary>
    Private Sub DeleteTimeEntry()

        strSQL = "DELETE FROM " & strPublicAppInitials & "TimeTransactions where ID=" & intTimeTransactionID

        Call RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
        MsgBox("Time Entry Deleted.", MsgBoxStyle.Information)

    End Sub
    Private Sub PopulateNote()

        lblNote.Text = "Note: Only valid time entries with both starting and ending times will be available for Editing."

    End Sub

End Class
