' Backs the appointment grid on this form with SQL Server CE lookups: item clicks, edit and remove
' checks, time-off entries, and grey or white shading of employee columns. Each method opens its
' own connection from strPublicConnectionString, reads what it needs and closes it again. Errors
' are logged through LogError with the form and method name instead of being rethrown. Shared form
' fields carry state between calls: the item-click handler sets booClientArrived and
' intCustomerIDClicked, which BeforeEdit and PopulateImage then read. The colouring methods all
' draw keys from intColoredAreaCollection, and strDayName and strPublicAppInitials choose which
' per-day and per-app columns are queried.
Imports System.Data.SqlServerCe

Partial Public Class frmApptsMain
    Inherits System.Windows.Forms.Form

    '*****************************************************************
    '               START PUBLIC/PRIVATE SECTION
    '*****************************************************************
    Private Function GetCustomerPhone(ByVal CustomerID As Integer) As String
        ' The "" default is what callers get when no row matches, when all three phone columns are
        ' blank, or when the query throws.
        GetCustomerPhone = ""
        Try
            Dim strSQL As String
            Dim objCmd As SqlCeCommand
            Dim dbCon As SqlCeConnection
            Dim dbReader As SqlCeDataReader

            strSQL = "select ContactPhone, HomePhone, WorkPhone from CustomersMain where ID=" & CustomerID
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            dbReader = objCmd.ExecuteReader
            If dbReader.Read Then
                ' Prefixing "" turns a DBNull column into an empty string, so a null phone falls
                ' through to the next column. The priority order is contact, then home, then work.
                If "" & dbReader.Item("ContactPhone") <> "" Then
                    GetCustomerPhone = "" & dbReader.Item("ContactPhone")
                ElseIf "" & dbReader.Item("HomePhone") <> "" Then
                    GetCustomerPhone = "" & dbReader.Item("HomePhone")
                ElseIf "" & dbReader.Item("WorkPhone") <> "" Then
                    GetCustomerPhone = "" & dbReader.Item("WorkPhone")
                End If
            End If
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            ' Records the current method name in the shared field so the log line identifies where
            ' the error came from.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Private Sub PopulateImage()
        Try
            Dim objAppIDCmd As SqlCeCommand
            Dim dbAppIDCon As SqlCeConnection
            Dim dbAppIDReader As SqlCeDataReader
            Dim strSQL As String

            ' Reads intCustomerIDClicked, so the customer must be chosen before this runs, as the
            ' item-click handler does. Wrapping the app ID in % matches any AppID that contains
            ' strPublicAppID.
            strSQL = "select ImageNameMain from CustomersMain where ID=" & intCustomerIDClicked _
                    & " and AppID LIKE @AppID"

            dbAppIDCon = New SqlCeConnection(strPublicConnectionString)
            dbAppIDCon.Open()
            objAppIDCmd = New SqlCeCommand(strSQL, dbAppIDCon)
            objAppIDCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbAppIDReader = objAppIDCmd.ExecuteReader
            If dbAppIDReader.Read Then
                ' A non-blank value is treated as a file path and loaded straight into the picture
                ' box. If the file cannot be loaded, the Catch below hides the box instead.
                If "" & dbAppIDReader!ImageNameMain <> "" Then
                    PictureBox1.Image = Image.FromFile(dbAppIDReader!ImageNameMain)
                    PictureBox1.Visible = True
                End If
                ' A blank image name hides the box. When no customer row is found at all, the box
                ' keeps whatever visibility it already had.
                If "" & dbAppIDReader!ImageNameMain = "" Then
                    PictureBox1.Visible = False
                End If
            End If
            dbAppIDReader.Close()
            dbAppIDCon.Close()
        Catch ex As Exception
            PictureBox1.Visible = False
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub Schedule1_ValidateAppointmentRemove(ByVal sender As Object, ByVal e As Gravitybox.Objects.EventArgs.AfterBaseObjectEventArgs)
        Try
            Dim strSQL As String
            Dim objCmd As SqlCeCommand
            Dim dbCon As SqlCeConnection
            Dim dbReader As SqlCeDataReader

            strSQL = ""
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            dbReader = objCmd.ExecuteReader
            If dbReader.Read Then
                ' booDeleteTimeOff is a form-level flag, so the result of this check stays
                ' available after the handler returns.
                If dbReader!ServiceDescDisplay = "Time Off" Then
                    booDeleteTimeOff = True
                Else
                    booDeleteTimeOff = False
                End If
                ' A sales ticket is removed only when the appointment row shows the customer as
                ' arrived and the item is not a time-off block. The row's ID is passed on as the
                ' schedule ID to match in TicketItems.
                If dbReader!CustomerArrived = 1 And Not booDeleteTimeOff Then
                    DeleteSalesTicket(dbReader!ID)
                End If
            End If
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub Schedule1_ScheduleItemClick(ByVal ItemIndex As Long, ByVal Button As Integer, ByVal Shift As Integer)
        Dim i As Integer
        Dim strSQL As String
        Dim objCmd As SqlCeCommand
        Dim dbCon As SqlCeConnection
        Dim dbReader As SqlCeDataReader

        ' The grid hands over a Long index. It is narrowed to Integer before being used as a key
        ' lookup in the appointment collection.
        i = CInt(ItemIndex)
        txtServiceDescription.Text = Schedule1.AppointmentCollection.IndexOf(CStr(i)).ToString

        Try
            strSQL = ""
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            dbReader = objCmd.ExecuteReader
            ' With no matching row, the arrived flag is reset so BeforeEdit does not keep a stale
            ' value from an earlier click.
            If Not dbReader.Read Then
                booClientArrived = False
            Else
                If dbReader!CustomerArrived = True Then
                    booClientArrived = True
                Else
                    booClientArrived = False
                End If
                ' The customer ID has to be stored before PopulateImage runs, because that method
                ' builds its query from intCustomerIDClicked.
                intCustomerIDClicked = dbReader!CustomerID
                PopulateServiceBox()
                PopulateImage()
            End If
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub Schedule1_BeforeEdit(ByVal Index As Long, ByVal Cancel As Boolean)
        Dim MyMessage As String
        Cancel = True
        ' booClientArrived was set by the most recent item click. Arrived clients are sent to
        ' Sales Tickets rather than the edit dialog.
        If booClientArrived Then
            MyMessage = "Cannot Edit Appointment.  Client has already arrived" & vbCrLf
            MyMessage = MyMessage & "You can modify the appointment in Sales Tickets."
            MsgBox(MyMessage)
            Exit Sub
        End If
        ' strButtonClicked stays "Edit" for the whole modal dialog and is cleared once the dialog
        ' closes.
        strButtonClicked = "Edit"
        frmApptsEdit.ShowDialog()
        strButtonClicked = ""
    End Sub
    Private Sub ColorEmployeesDayOff2()
        ' Declared outside the Try so the Catch block can close whatever was opened before the
        ' failure.
        Dim dbCon As SqlCeConnection = Nothing
        Dim dbReader As SqlCeDataReader = Nothing
        Try
            Dim strSQL As String
            Dim objCmd As SqlCeCommand
            Dim MyRoom As Gravitybox.Objects.Room
            Dim r As Integer

            ' Unlike ColorEmployeesDayOff, there is no day-of-week Work filter here, so every
            ' employee included in this app's notebook gets their whole column greyed.
            strSQL = "select * from EmployeesMain where AppID LIKE @AppID" _
                    & " and IncludeInApptNotebook" & strPublicAppInitials & "=1"
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = objCmd.ExecuteReader
            Do While dbReader.Read()
                ' NotebookSortOrder is one-based while RoomCollection is zero-based; for example,
                ' a sort order of 3 gives room index 2. A non-numeric value gives Val = 0 and an
                ' index of -1, which throws and stops the loop in the Catch.
                r = Val(dbReader.Item("NotebookSortOrder" & strPublicAppInitials)) - 1
                MyRoom = Schedule1.RoomCollection(r)
                ' This overload takes only a room, so it shades that employee's entire column.
                ' intColoredAreaCollection supplies the key and is bumped after each add so the
                ' next area gets a new one.
                Schedule1.ColoredAreaCollection.Add(intColoredAreaCollection, Color.LightGray, MyRoom)
                intColoredAreaCollection = intColoredAreaCollection + 1
            Loop
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            If dbReader IsNot Nothing Then dbReader.Close()
            If dbCon IsNot Nothing Then dbCon.Close()
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ColorEmployeesDayOff()
        Try
            Dim strSQL As String
            Dim objCmd As SqlCeCommand
            Dim dbCon As SqlCeConnection
            Dim dbReader As SqlCeDataReader
            Dim MyRoom As Gravitybox.Objects.Room
            Dim r As Integer

            strSQL = "select * from EmployeesMain where AppID LIKE @AppID" _
                    & " and IncludeInApptNotebook" & strPublicAppInitials & "=1 AND " & strDayName & "Work=0"
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = objCmd.ExecuteReader
            Do While dbReader.Read()
                r = Val(dbReader.Item("NotebookSortOrder" & strPublicAppInitials)) - 1
                MyRoom = Schedule1.RoomCollection(r)
                Schedule1.ColoredAreaCollection.Add(intColoredAreaCollection, Color.LightGray, MyRoom)
                intColoredAreaCollection = intColoredAreaCollection + 1
            Loop
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ColorEmployeesTimeOff2()
        Dim strSQL As String
        Dim objCmd As SqlCeCommand
        Dim dbCon As SqlCeConnection
        Dim dbReader As SqlCeDataReader
        Dim MyRoom As Gravitybox.Objects.Room
        Dim r As Integer = 0
        Dim t As Integer

        Try
            ' The day's start and end columns are aliased to StartTime and EndTime so the loop can
            ' read them without rebuilding the names.
            strSQL = "select ID, FullName, " & strDayName & "StartTime as StartTime, " _
                    & strDayName & "EndTime as EndTime, " & strDayName & "Work, NotebookSortOrder" _
                    & strPublicAppInitials & "," & strDayName & "StartTime" _
                    & " from EmployeesMain where " & strDayName & "Work=1 and IncludeInApptNotebook" _
                    & strPublicAppInitials & "=1 and AppID LIKE @AppID"

            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = objCmd.ExecuteReader
            Do While dbReader.Read()
                ' Working minutes for the day; for example, 09:00 to 17:00 gives t = 480.
                t = CInt(DateDiff(DateInterval.Minute, dbReader.Item("StartTime"), dbReader.Item("EndTime")))
                r = Val(dbReader.Item("NotebookSortOrder" & strPublicAppInitials)) - 1
                MyRoom = Schedule1.RoomCollection(r)
                ' Paints the employee's working span white, starting at their start time for t
                ' minutes, inside their own column.
                Schedule1.ColoredAreaCollection.Add(intColoredAreaCollection, Color.White, dbReader.Item("StartTime"), t, MyRoom)
                intColoredAreaCollection = intColoredAreaCollection + 1
            Loop
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ColorEmployeesTimeOff()
        Dim strSQL As String
        Dim objCmd As SqlCeCommand
        Dim dbCon As SqlCeConnection
        Dim dbReader As SqlCeDataReader
        Dim MyRoom As Gravitybox.Objects.Room
        Dim r As Integer = 0
        Dim t As Integer

        Try
            ' The start column is selected twice, once as the alias StartTime and once under its
            ' raw name, so the loop below can read it both ways.
            strSQL = "select ID, FullName, " & strDayName & "StartTime as StartTime, " _
                    & strDayName & "EndTime as EndTime, " & strDayName & "Work, NotebookSortOrder" _
                    & strPublicAppInitials & "," & strDayName & "StartTime" _
                    & " from EmployeesMain where " & strDayName & "Work=1 and IncludeInApptNotebook" _
                    & strPublicAppInitials & "=1 and AppID LIKE @AppID"

            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = objCmd.ExecuteReader
            Do While dbReader.Read()
                ' Minutes from the top of the grid to the employee's start; for example, a grid
                ' starting at 08:00 and a start of 10:30 gives t = 150.
                t = CInt(DateDiff(DateInterval.Minute, Schedule1.StartTime, dbReader.Item("StartTime")))
                r = Val(dbReader.Item("NotebookSortOrder" & strPublicAppInitials)) - 1
                MyRoom = Schedule1.RoomCollection(r)
                ' When the employee starts exactly at the grid's first slot there is nothing
                ' before their shift to grey, so no area is added.
                If Schedule1.StartTime <> dbReader.Item(strDayName & "StartTime") Then
                    Schedule1.ColoredAreaCollection.Add(intColoredAreaCollection, Color.LightGray, Schedule1.StartTime, t, MyRoom)
                    intColoredAreaCollection = intColoredAreaCollection + 1
                End If
            Loop
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            ' The grid's last time is its start plus DayLength hours; the end-of-day shading below
            ' is measured against it.
            Dim dtEndTime As Date = Schedule1.StartTime.AddHours(Schedule1.DayLength)
            ' This query leaves out the raw start column, so the loop may read only the aliased
            ' StartTime and EndTime.
            strSQL = "select ID, FullName, " & strDayName & "StartTime as StartTime, " _
                    & strDayName & "EndTime as EndTime, " & strDayName & "Work, NotebookSortOrder" _
                    & strPublicAppInitials _
                    & " from EmployeesMain where " & strDayName & "Work=1 and IncludeInApptNotebook" _
                    & strPublicAppInitials & "=1 and AppID LIKE @AppID"
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = objCmd.ExecuteReader
            Do While dbReader.Read()
                r = Val(dbReader.Item("NotebookSortOrder" & strPublicAppInitials)) - 1
                MyRoom = Schedule1.RoomCollection(r)
                ' The length is the minutes from the grid's end to the employee's start time moved
                ' 15 hours later. The grey area then begins at the employee's EndTime.
                t = CInt(DateDiff(DateInterval.Minute, dtEndTime, DateAdd("h", 15, dbReader.Item("StartTime"))))

                Schedule1.ColoredAreaCollection.Add(intColoredAreaCollection, Color.LightGray, dbReader.Item("EndTime"), t, MyRoom)
                intColoredAreaCollection = intColoredAreaCollection + 1
            Loop
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            ' The first Try has no cleanup, but this one closes the reader and connection when
            ' they were opened before the failure.
            If dbReader IsNot Nothing Then dbReader.Close()
            If dbCon IsNot Nothing Then dbCon.Close()
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Function GetTodayStartTime(ByVal EmployeeName As String) As Date
        Dim strSQL As String
        Dim objCmd As SqlCeCommand
        Dim dbCon As SqlCeConnection
        Dim dbReader As SqlCeDataReader
        Dim dtEndTime As Date

        Try
            dtEndTime = Schedule1.StartTime.AddHours(Schedule1.DayLength)
            ' Matches the employee by FullName among staff who work on strDayName. When no row is
            ' found, the function returns the default Date value.
            strSQL = "select ID, " & strDayName & "StartTime from EmployeesMain where " _
                    & strDayName & "Work=1 and FullName=@FullName" _
                    & " AND AppID LIKE @AppID"
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@FullName", "" & EmployeeName)
            objCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = objCmd.ExecuteReader
            If dbReader.Read Then
                GetTodayStartTime = dbReader.Item(strDayName & "StartTime")
            End If
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Public Sub SetTimeOff(ByVal Duration As Integer)
        Dim MyRoom As Gravitybox.Objects.Room
        Dim MyAppointment As Gravitybox.Objects.Appointment
        Dim ApptDate As Date
        Dim BeginTime As Date

        ' The new unique ID is the key for both the database record and the grid appointment,
        ' which ties the two together.
        strRefID = CreateUniqueID()

        strDateClicked = dtStartDate.ToString
        ' The clicked date is normalised through ParseDate and then converted back to a Date for
        ' the insert.
        strDateClicked = ParseDate(strDateClicked)
        ApptDate = CDate(strDateClicked)
        BeginTime = dtStartTime

        ' Stores the block as an appointment whose service and description are both "Time Off".
        ' That text is what the remove handler checks to tell time off apart from client visits.
        InsertApptRecord(False, ApptDate, BeginTime, intCustomerIDAdd, "Time Off", strRoom, intEmployeeID, "", intTimeOffColor, _
                         Duration, 1, "Normal", 0, 1, strRefID, intServiceCategory1ID, Date.Now, 0, "Time Off", _
                         0, "", 0, "", 0, "", 0, "", 0, 0, 0, 0, 0, "Time Off", "", 0)

        ' The target column is found from the clicked room name through its sort index, not from
        ' strRoom.
        MyRoom = Schedule1.RoomCollection.Item(GetEmployeeSortIndex(strRoomClicked))

        MyAppointment = Schedule1.AppointmentCollection.Add(strRefID, ApptDate, MyRoom, BeginTime, 60, intApptIndex)
        ' Clearing booSetTimeOff ends time-off mode. booCalendarClicked is set before RefreshGrid
        ' so the redraw runs with that flag on.
        booSetTimeOff = False

        booCalendarClicked = True
        RefreshGrid()
    End Sub
    Private Sub DeleteSalesTicket(ByVal SchedID As Object)
        Dim MainRecord As Integer
        Try
            ' Finds the ticket that owns the line item linked to this schedule entry. The first
            ' matching row decides which ticket is deleted.
            Dim strSQL As String = "select ID, TicketsMainID, SchedID from TicketItems where SchedID=@SchedID"
            Dim objCmd As SqlCeCommand
            Dim dbCon As SqlCeConnection
            Dim dbReader As SqlCeDataReader
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            objCmd.Parameters.AddWithValue("@SchedID", "" & SchedID)
            dbReader = objCmd.ExecuteReader
            If dbReader.Read Then
                ' When no line item matches, MainRecord keeps its default of 0, and both deletes
                ' below then target ticket ID 0.
                MainRecord = dbReader.Item("TicketsMainID")
            End If
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Line items are removed before their parent ticket row, so no item is left pointing at a
        ' deleted ticket.
        DeleteRoutine("DELETE from TicketItems where TicketsMainID=" & MainRecord)
        DeleteRoutine("DELETE from TicketsMain where ID=" & MainRecord)
    End Sub
    ''' <summary>
    ''' The result goes into the form fields strCategory and intCellColor rather than the return
    ''' value, which stays "".
    ''' </summary>
    Private Function GetCellColorAndCategory()
        GetCellColorAndCategory = ""
        Try
            Dim strSQL As String
            Dim objCmd As SqlCeCommand
            Dim dbCon As SqlCeConnection
            Dim dbReader As SqlCeDataReader

            strSQL = ""
            dbCon = New SqlCeConnection(strPublicConnectionString)
            dbCon.Open()
            objCmd = New SqlCeCommand(strSQL, dbCon)
            dbReader = objCmd.ExecuteReader
            If dbReader.Read() Then
                strCategory = dbReader.Item("Category")
                ' A null colour is stored as 0 so intCellColor always holds a number after a row
                ' is read.
                If Not IsDBNull(dbReader.Item("Color")) Then
                    intCellColor = dbReader.Item("Color")
                Else
                    intCellColor = 0
                End If
            End If
            dbReader.Close()
            dbCon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Private Sub DeleteRoutine(ByVal SQLStatement As String)
        ' The SQL is passed on to RunSQL together with a "form:method" label built from the form
        ' name and this method's name.
        RunSQL(SQLStatement, Me.Name.ToString & ":" & _
               System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
End Class
