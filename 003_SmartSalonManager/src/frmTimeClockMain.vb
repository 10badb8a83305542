' Runs a punch clock: the user picks an employee from a list, and the form clocks that employee in
' or out against a TimeTransactions table whose name is prefixed with strPublicAppInitials. On
' load it reads settings into shared public flags, sets button captions, deletes placeholder
' employee rows and fills the list. Selecting a name looks up the employee's ID and picture, may
' show an employee login dialog, and then InOutButtonRoutine enables one clock button based on the
' newest transaction row. Clocking out reads the stored times back, rounds the worked time and
' writes hours and minutes to that same row. intEmployeeIDClicked and intTimeTransactionID carry
' the selection between these handlers.
Imports System.Data.SqlServerCe

Public Class frmTimeClockMain
    Dim dsEmployees As New DataSet
    Dim strHour As String
    Dim strMinute As String
    Dim strSecond As String
    Dim strImageName As String
    Dim strLastAction As String
    Dim EmployeePicture As Bitmap

    ''' <summary>
    ''' ID of the employee selected in ListBox1. Zero means no selection, and both clock handlers
    ''' check for it before doing anything.
    ''' </summary>
    Public intEmployeeIDClicked As Integer
    ''' <summary>
    ''' ID of the open transaction row. InOutButtonRoutine or ClockOutNextDay set it, and
    ''' btnClockOut_Click closes and updates the row it points to.
    ''' </summary>
    Public intTimeTransactionID As Integer
    ''' <summary>
    ''' Read right after frmTimeClockLoginEmployee closes to decide whether the selection may go on.
    ''' Nothing in this class assigns it.
    ''' </summary>
    Public booPassEmployeeLogin As Boolean
    Public strEmployeeNameClicked As String
    Public strSoftwareExpiredMessage As String
    ''' <summary>
    ''' intTimeRoundHours and intTimeRoundMinutes are the values written as Hours and Minutes on
    ''' clock-out. This class reads them after TimeRound but never assigns them.
    ''' </summary>
    Public intTimeRoundHours As Integer
    Public intTimeRoundMinutes As Integer
    Public intGetBeforeDecimal As Integer
    Public intMultiUser As Integer
    Dim strAppType As String
    Dim strMultiUser As String
    Dim strSQL As String

    Private Sub frmTimeClockMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Pressing Esc triggers btnClose, which closes the form.
        Me.CancelButton = btnClose
        ' Settings are loaded before the list is filled, so the login and view-hours flags are in
        ' place before any selection is handled.
        LoadPublicVars()
        intEmployeeIDClicked = 0
        GetLanguageLabels()
        PictureBox1.Visible = False
        Timer1.Enabled = True

        ''show clock
        strHour = CStr(DateTime.Now.Hour)
        ' The parts are not zero-padded, so 9:05:03 shows as "9:5:3". The first Timer1 tick
        ' replaces it with the long time format.
        strMinute = CStr(DateTime.Now.Minute)
        strSecond = CStr(DateTime.Now.Second)
        lblCurrentTime.Text = strHour & ":" & strMinute & ":" & strSecond

        ' DeleteBlankRecords already refills the list itself, and the next call fills it once
        ' more.
        DeleteBlankRecords()
        FillListBox()

        ' The settings dialog is modal. The shared flag is cleared only after it closes, so it
        ' opens once for each first run.
        If (booPublicFirstRun = True) Then
            frmSettingsMain.ShowDialog()
            booPublicFirstRun = False
        End If

    End Sub


    Private Sub btnClockIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockIn.Click
        ' With no employee selected, both clock buttons are just disabled.
        If intEmployeeIDClicked = 0 Then
            DisableButtons()
            Exit Sub
        End If

        Dim strStartTimeClockQuotes As String = Replace(My.Settings.PathToData, " ", "~")
        Try
            ClockIn(intEmployeeIDClicked)
        Catch ex As Exception
            ' strPublicProcedureName is not set in this handler, so the prefix is whatever
            ' procedure name was stored last.
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Both buttons are disabled after every punch, so the next punch needs the employee to be
        ' selected again. Selecting again re-runs InOutButtonRoutine and shows the new state.
        DisableButtons()
        Exit Sub
    End Sub
    Private Sub btnClockOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockOut.Click
        Dim TimeIn As DateTime
        Dim TimeOut As DateTime
        If intEmployeeIDClicked = 0 Then
            DisableButtons()
            Exit Sub
        End If

        Dim strStartTimeClockQuotes As String = Replace(My.Settings.PathToData, " ", "~")
        Try
            ' Closes the row whose ID the last selection found open.
            ClockOut(intTimeTransactionID)
        Catch ex As Exception
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
            DisableButtons()
            Exit Sub
        End Try

        ' TimeIn and TimeOut are re-read only after ClockOut runs, so the stored TimeOut is the
        ' one used. A failure in ClockOut, or a TimeOut it did not write, is reported and ends the
        ' clock-out here.
        PauseTime(1)

        Try
            Dim strDateTimeIn As String
            strDateTimeIn = "SELECT TimeIn, TimeOut from " & strPublicAppInitials & "TimeTransactions" & " where ID=" & intTimeTransactionID
            Using MyConnection As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            Dim MyCommand As SqlCeCommand = New SqlCeCommand(strDateTimeIn, MyConnection)
            Using MyReader As SqlCeDataReader = MyCommand.ExecuteReader()
            ' If no row matches, TimeIn and TimeOut keep the default DateTime, so the span below
            ' comes out as zero minutes.
            If MyReader.Read Then
                TimeIn = CType(MyReader("TimeIn"), DateTime)
                TimeOut = CType(MyReader("TimeOut"), DateTime)
            End If
            MyReader.Close()
            End Using
            MyConnection.Close()
            End Using

        Catch ex As Exception
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
            DisableButtons()
            Exit Sub
        End Try

        ' Whole minutes between the two punches. For example, 08:15 in and 16:45 out gives 510,
        ' which is then split by GetHours and GetMinutes.
        Dim intTotalMin As Integer = CInt(DateDiff(DateInterval.Minute, TimeIn, TimeOut))

        Dim intHours As Integer = CInt(GetHours(intTotalMin))
        Dim intMinutes As Integer = CInt(GetMinutes(intTotalMin))

        ' The UPDATE below writes intTimeRoundHours and intTimeRoundMinutes, not intHours and
        ' intMinutes, so the stored values are the ones after TimeRound.
        TimeRound(intHours, intMinutes)

        strSQL = "Update " & strPublicAppInitials & "TimeTransactions SET "
        strSQL = strSQL & "Hours=" & intTimeRoundHours & ", "
        strSQL = strSQL & "Minutes=" & intTimeRoundMinutes & " "
        strSQL = strSQL & "where ID=" & intTimeTransactionID
        ' The second argument labels the caller as form name and method name, for RunSQL's own
        ' reporting.
        RunSQL(strSQL, Me.Name.ToString() & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)

        MsgBox("Employee Clocked Out.", MsgBoxStyle.Information, "Smart Punch Clock")

        DisableButtons()
        Exit Sub
    End Sub
    Private Sub InOutButtonRoutine()
        Dim strSQL As String
        Dim MyConnection As SqlCeConnection
        Dim MyCommand As SqlCeCommand
        Dim MyReader As SqlCeDataReader
        Try
            ' Gets this employee's rows for the date shown in lblCurrentDate, newest ID first, so
            ' one Read returns the latest punch. The label text is parsed back to a Date, so this
            ' needs Timer1 to have ticked at least once.
            strSQL = "SELECT * from  " & strPublicAppInitials & "TimeTransactions where EmployeeID=" & intEmployeeIDClicked & " and TransactionDate = '" & CType(lblCurrentDate.Text, Date).ToShortDateString & "' order by ID DESC"
            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            MyCommand = New SqlCeCommand(strSQL, MyConnection)
            MyReader = MyCommand.ExecuteReader()
            If MyReader.Read Then

                ' Both times null means a row with no punch yet, so clock-in is offered.
                If IsDBNull(MyReader("TimeIn")) And IsDBNull(MyReader("TimeOut")) Then
                    btnClockIn.Enabled = True
                    btnClockOut.Enabled = False
                    lblStatus.Text = ""
                ElseIf Not IsDBNull(MyReader("TimeIn")) And IsDBNull(MyReader("TimeOut")) Then
                    btnClockIn.Enabled = False
                    btnClockOut.Enabled = True
                    lblStatus.Text = "Clocked IN - " & (MyReader("TimeIn"))
                    intTimeTransactionID = CType(MyReader("ID"), Integer)
                ElseIf Not IsDBNull(MyReader("TimeIn")) And Not IsDBNull(MyReader("TimeOut")) Then
                    btnClockIn.Enabled = True
                    btnClockOut.Enabled = False
                    lblStatus.Text = "Clocked OUT - " & (MyReader("TimeOut"))
                End If
            Else
                ' No row today: looks for an open punch left from an earlier date, such as a shift
                ' that ran past midnight.
                ClockOutNextDay()
                btnClockIn.Enabled = True
                btnClockOut.Enabled = False
                lblStatus.Text = "Status: "
            End If

            MyReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ClockOutNextDay()
        Dim strSQL As String
        Dim MyConnection As SqlCeConnection
        Dim MyCommand As SqlCeCommand
        Dim MyReader As SqlCeDataReader

        Try
            ' Matches any row for this employee with no TimeOut, whatever its date, newest first.
            strSQL = "SELECT * from " & strPublicAppInitials & "TimeTransactions where EmployeeID=" & intEmployeeIDClicked & " and TimeOut is null order by ID DESC"
            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            MyCommand = New SqlCeCommand(strSQL, MyConnection)
            MyReader = MyCommand.ExecuteReader()
            If MyReader.Read Then
                btnClockIn.Enabled = False
                btnClockOut.Enabled = True
                lblStatus.Text = "Clocked IN - " & (MyReader("TimeIn"))
                intTimeTransactionID = CType(MyReader("ID"), Integer)
            Else
                btnClockIn.Enabled = True
                btnClockOut.Enabled = False
                lblStatus.Text = "Status: "
            End If

            MyReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Try
            Dim strSQL As String
            ' The employee is found by display name. If two employees share a FullName, the loop
            ' leaves the last row's ID and picture.
            strSQL = "SELECT ID, ImageName, FullName from  " & "EmployeesMain where FullName=@FullName"

            Dim MyConnection As SqlCeConnection
            Dim MyCommand As SqlCeCommand
            Dim MyReader As SqlCeDataReader
            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            MyCommand = New SqlCeCommand(strSQL, MyConnection)
            ' Concatenating with "" turns a cleared selection (Nothing) into an empty string,
            ' which matches no employee.
            MyCommand.Parameters.AddWithValue("@FullName", "" & ListBox1.SelectedItem)
            MyReader = MyCommand.ExecuteReader()
            Do While MyReader.Read
                intEmployeeIDClicked = CInt("" & (MyReader("ID")))
                strEmployeeNameClicked = "" & (MyReader("FullName"))
                strImageName = "" & (MyReader("ImageName"))
                LoadImage()
            Loop
            MyReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try


        ' The login check and the button state only run with an employee selected.
        If Not (intEmployeeIDClicked = 0) Then
            If (booPublicRequireEmployeeLogin = True) Then
                ' Modal dialog; its outcome is read from booPassEmployeeLogin once it closes.
                frmTimeClockLoginEmployee.ShowDialog()
                If (booPassEmployeeLogin = False) Then
                    DisableButtons()
                    Exit Sub
                End If
            End If
            ' The hours button shows only when the setting allows it. DisableButtons hides it
            ' again.
            If (booPublicAllowViewPrintHours = True) Then btnViewPrintHours.Visible = True
            InOutButtonRoutine()
        End If

        Exit Sub
    End Sub
    Public Sub FillListBox()
        ListBox1.Items.Clear()
        Try
            Dim strSQL As String
            ' LIKE with the app ID wrapped in % (added to the parameter value below) also matches
            ' AppID values that hold the current ID among other text. The list is ordered by
            ' LastName but shows FullName, which the selection handler uses to look the employee
            ' up again.
            strSQL = "SELECT FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"

            Dim MyConnection As SqlCeConnection
            Dim MyCommand As SqlCeCommand
            Dim MyReader As SqlCeDataReader
            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            MyCommand = New SqlCeCommand(strSQL, MyConnection)
            MyCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            MyReader = MyCommand.ExecuteReader()
            Do While MyReader.Read
                ListBox1.Items.Add(MyReader("FullName"))
            Loop
            MyReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub GetDateDiff(ByVal TimeIn As DateTime, ByVal TimeOut As DateTime)

        Dim intTotalMin As Integer = CInt(DateDiff(DateInterval.Minute, TimeIn, TimeOut))

    End Sub
    ''' <summary>
    ''' Hides only the controls that depend on the current selection. intEmployeeIDClicked is left
    ''' as it is.
    ''' </summary>
    Private Sub DisableButtons()
            'disable buttons
            btnClockIn.Enabled = False
            btnClockOut.Enabled = False
        btnViewPrintHours.Visible = False
    End Sub
    ''' <summary>
    ''' Reads two settings tables, each in its own Try, so a failure on the first does not skip the
    ''' second. The second table, named Settings plus the app initials, supplies the shared flags
    ''' used by the selection handler.
    ''' </summary>
    Public Sub LoadPublicVars()

        Try
            Dim strSQL As String
            strSQL = "SELECT * from  " & "SettingsMain"

            Dim MyConnection As SqlCeConnection
            Dim MyCommand As SqlCeCommand
            Dim MyReader As SqlCeDataReader
            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            MyCommand = New SqlCeCommand(strSQL, MyConnection)
            MyReader = MyCommand.ExecuteReader()

            If MyReader.Read Then
                booPublicUseSSN = True
            End If
            MyReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            Dim strSQL As String
            strSQL = "SELECT * from  " & "Settings" & strPublicAppInitials

            Dim MyConnection As SqlCeConnection
            Dim MyCommand As SqlCeCommand
            Dim MyReader As SqlCeDataReader
            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()
            MyCommand = New SqlCeCommand(strSQL, MyConnection)
            MyReader = MyCommand.ExecuteReader()

            If MyReader.Read Then
                ' Each null flag column falls back to False.
                If Not IsDBNull(MyReader("RequireEmployeeLogin")) Then
                    booPublicRequireEmployeeLogin = CType(MyReader("RequireEmployeeLogin"), Boolean)
                Else
                    booPublicRequireEmployeeLogin = False
                End If

                If Not IsDBNull(MyReader("UseSSN")) Then
                    booPublicUseSSN = CType(MyReader("UseSSN"), Boolean)
                Else
                    booPublicUseSSN = False
                End If

                If Not IsDBNull(MyReader("AllowViewPrintHours")) Then
                    ' Compared loosely to True, so any value that converts to True turns the
                    ' option on.
                    If (MyReader("AllowViewPrintHours") = True) Then
                        booPublicAllowViewPrintHours = True
                    Else
                        booPublicAllowViewPrintHours = False
                    End If
                Else
                    booPublicAllowViewPrintHours = False
                End If

                strPublicOvertimeType = "" & (MyReader("OvertimeType"))
                ' Val returns 0 for an empty or null column, so a missing overtime threshold
                ' becomes 0. "40" gives 40.
                intPublicDailyWeeklyOvertimeHours = CType(Val("" & (MyReader("DailyWeeklyOvertimeHours"))), Integer)
            End If
            MyReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Puts the new picture in place before disposing the old one, so the PictureBox never holds a
    ''' disposed image. Any load error just hides the box.
    ''' </summary>
    Private Sub LoadImage()
        If Not (strImageName = "") Then
            Try
                Dim oldImage As Image = PictureBox1.Image
                PictureBox1.Image = Image.FromFile(strImageName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
                PictureBox1.Visible = True
            Catch
                PictureBox1.Visible = False
            End Try
        Else
            PictureBox1.Visible = False
        End If

    End Sub

    Public Sub GetLanguageLabels()
        ' An empty setting keeps the caption set in the designer. The same holds for each label
        ' below.
        If Not (My.Settings.InText = "") Then
            btnClockIn.Text = "" & My.Settings.InText
        End If

        If Not (My.Settings.OutText = "") Then
            btnClockOut.Text = "" & My.Settings.OutText
        End If

        If Not (My.Settings.ViewHoursText = "") Then
            btnViewPrintHours.Text = "" & My.Settings.ViewHoursText
        End If

        If Not (My.Settings.StatusText = "") Then
            lblStatus.Text = "" & My.Settings.StatusText & ":"
        End If

    End Sub

    Public Sub DeleteBlankRecords()
        ' Deletes placeholder employees named "*" plus the login ID for this app. Single quotes
        ' are doubled so the literal stays closed: a login ID ab'c becomes '*ab''c'.
        strSQL = "DELETE from EmployeesMain where FullName='*" & Replace("" & strPublicLoginID, "'", "''") & "' and AppID LIKE '%" & Replace("" & strPublicAppID, "'", "''") & "%'"
        RunSQL(strSQL, Me.Name.ToString() & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)
        FillListBox()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every tick. lblCurrentDate is also the date InOutButtonRoutine queries by, so
    ''' punches are looked up by the date shown at the last tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim strCurrentDate As String = Now.ToLongDateString
        Dim strCurrentTime As String = Now.ToLongTimeString

        lblCurrentTime.Text = strCurrentTime
        lblCurrentDate.Text = strCurrentDate
    End Sub


End Class
