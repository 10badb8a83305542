' Builds the appointment grid: one column per employee from EmployeesMain, optional shading of
' days off and time off, the view mode, the first weekday and the main window caption. RefreshGrid
' is the entry point. It clears the working-today flag, rebuilds the employee columns only in day
' view, then reloads appointments, keeping booLoadAddForm False while the grid is rebuilt.
' GetDayName and DayName turn a date into an English weekday name, which is used to pick the
' per-day work columns. PopulateServiceBox fills the detail text box and the clicked-appointment
' fields from one appointment row.
Imports System.Data.SqlServerCe

Partial Public Class frmApptsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds Schedule1's room list so that each notebook employee for this app becomes one
    ''' column, numbered from 1 in LastName order; for example, three matching employees become
    ''' rooms 1, 2 and 3, and intRoomIndex ends at 3. Shading for days off and time off runs
    ''' afterwards, only when booUseEmployeeSchedule is True.
    ''' </summary>
    Private Sub LoadRooms2()
        intRoomIndex = 0
        ' strDayName is refreshed from dtStartDate so it matches the date whose columns are being
        ' built.
        strDayName = GetDayName(dtStartDate)

        Try 'Get employees   
            ' The app initials pick which IncludeInApptNotebook column filters employees, so each
            ' app keeps its own list; the LIKE test matches any AppID that contains the current
            ' app ID.
            Dim SQLString As String = "select * from EmployeesMain where AppID LIKE '%" & strPublicAppID & "%' and IncludeInApptNotebook" & strPublicAppInitials & "=1 order by LastName"

            Dim myconnection5 As New SqlCeConnection(strPublicConnectionString)
            myconnection5.Open()

            Dim mycommand5 As New SqlCeCommand(SQLString, myconnection5)
            Dim reader5 As SqlCeDataReader = mycommand5.ExecuteReader()

            ' Rooms are cleared before reading, so if the query fails partway, the grid keeps only
            ' the rooms added before the failure, possibly none.
            Schedule1.RoomCollection.Clear()
            Do While reader5.Read
                ' Prefixing "" turns a null FullName into an empty caption instead of raising an
                ' error; room keys are 1-based.
                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                intRoomIndex = intRoomIndex + 1
            Loop

            reader5.Close()
            myconnection5.Close()
        Catch ex As Exception
            ' The error is logged with the form and method name, and execution still goes on to
            ' the coloring step below.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try


        ' The coloring pass starts with the area counter at zero and an empty area collection, so
        ' areas from a previous date are not kept.
        intColoredAreaCollection = 0
        If booUseEmployeeSchedule = True Then
            Schedule1.ColoredAreaCollection.Clear()
            ' Days off are shaded whenever the employee schedule is on; time-off shading also
            ' needs at least one working employee.
            ColorEmployeesDayOff2()

            'Are any employees working today?
            If IsAnyEmployeesWorkingToday() = True Then
                ColorEmployeesTimeOff2()
            Else
                'do not color employees available.  No employees are working today.
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True when at least one notebook employee for this app has any of the seven weekday
    ''' work flags set. The query does not look at dtStartDate, so working on any day of the week
    ''' counts.
    ''' </summary>
    Private Function IsAnyEmployeesWorkingToday()

        IsAnyEmployeesWorkingToday = False
        strSQL = "select * from EmployeesMain where AppID LIKE '%" & strPublicAppID & "%' "
        strSQL = strSQL & "AND (SundayWork=1 or MondayWork=1 or TuesdayWork=1 or WednesdayWork=1 or ThursdayWork=1 or FridayWork=1 or SaturdayWork=1) "
        strSQL = strSQL & "AND IncludeInApptNotebook" & strPublicAppInitials & "=1 order by LastName"

        Dim DBGetSet As New DBGetSet()
        ' Any positive row count is enough; the order by clause does not affect the count.
        If DBGetSet.GetRecordCount(strSQL) > 0 Then
            IsAnyEmployeesWorkingToday = True
        End If


    End Function
    ''' <summary>
    ''' Loads rooms with per-day filtering. When booUseEmployeeSchedule is True, only employees
    ''' whose work flag for strDayName is set get a column, and booEmployeesWorkingToday is raised
    ''' for them. Otherwise every notebook employee gets one. For example, on a Tuesday an employee
    ''' with TuesdayWork=0 gets no column.
    ''' </summary>
    Private Sub LoadRoomsold()
        intRoomIndex = 0
        strDayName = GetDayName(dtStartDate)

        Try 'Get employees   
            Dim SQLString As String = "select * from EmployeesMain where AppID LIKE '%" & strPublicAppID & "%' and IncludeInApptNotebook" & strPublicAppInitials & "=1 order by LastName"
            Dim DBGetSet As New DBGetSet()
            ' The matching employee count is shown in a message box before the rooms are loaded.
            MsgBox(DBGetSet.GetRecordCount(SQLString))

            Dim myconnection5 As New SqlCeConnection(strPublicConnectionString)
            myconnection5.Open()

            Dim mycommand5 As New SqlCeCommand(SQLString, myconnection5)
            Dim reader5 As SqlCeDataReader = mycommand5.ExecuteReader()

            Schedule1.RoomCollection.Clear()
            If booUseEmployeeSchedule = True Then

                Do While reader5.Read
                    ' strDayName must be one of the seven English names produced by GetDayName;
                    ' any other value matches no case and adds no rooms.
                    Select Case strDayName
                        Case "Sunday"
                            If reader5("SundayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                        Case "Monday"
                            If reader5("MondayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                        Case "Tuesday"
                            If reader5("TuesdayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                        Case "Wednesday"
                            If reader5("WednesdayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                        Case "Thursday"
                            If reader5("ThursdayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                        Case "Friday"
                            If reader5("FridayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                        Case "Saturday"
                            If reader5("SaturdayWork") = True Then
                                booEmployeesWorkingToday = True
                                Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                                intRoomIndex = intRoomIndex + 1
                            End If
                    End Select
                Loop
            Else
                ' Without the employee schedule, every notebook employee gets a column whatever
                ' the weekday.
                Do While reader5.Read
                    Schedule1.RoomCollection.Add(intRoomIndex + 1, "" & reader5("FullName"))
                    intRoomIndex = intRoomIndex + 1
                Loop
            End If
            reader5.Close()
            myconnection5.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        If booEmployeesWorkingToday Then
        End If
    End Sub
    ''' <summary>
    ''' Resets booEmployeesWorkingToday so a loader can raise it again for the current date. Week
    ''' and month views keep the existing room list and only reload appointments. booLoadAddForm is
    ''' True again only after LoadSchedule returns.
    ''' </summary>
    Public Sub RefreshGrid()
        booLoadAddForm = False
        booEmployeesWorkingToday = False
        If strViewType = "DayView" Then
            LoadRooms2()
        End If

        LoadSchedule()
        booLoadAddForm = True
    End Sub
    Private Sub GetFirstDayOfWeek()
        ' The setting is stored under "Settings" plus the app initials, so each app can have its
        ' own first weekday.
        Dim strFirstDayOfWeek As String = GetStringSetting("Settings" & strPublicAppInitials, "FirstDayOfWeek")
        If strFirstDayOfWeek = "Monday" Then
            Schedule1.FirstDayOfWeek = DayOfWeek.Monday
        ElseIf strFirstDayOfWeek = "Tuesday" Then
            Schedule1.FirstDayOfWeek = DayOfWeek.Tuesday
        ElseIf strFirstDayOfWeek = "Wednesday" Then
            Schedule1.FirstDayOfWeek = DayOfWeek.Wednesday
        ElseIf strFirstDayOfWeek = "Thursday" Then
            Schedule1.FirstDayOfWeek = DayOfWeek.Thursday
        ElseIf strFirstDayOfWeek = "Friday" Then
            Schedule1.FirstDayOfWeek = DayOfWeek.Friday
        ElseIf strFirstDayOfWeek = "Saturday" Then
            Schedule1.FirstDayOfWeek = DayOfWeek.Saturday
        Else
            ' Any value other than Monday to Saturday falls back to Sunday, including an empty or
            ' misspelled setting; the comparisons are case-sensitive, so "monday" also gives
            ' Sunday.
            Schedule1.FirstDayOfWeek = DayOfWeek.Sunday
        End If

    End Sub

    ''' <summary>
    ''' Maps strViewType onto the Gravitybox schedule view mode; any value other than the three
    ''' names leaves the current ViewMode unchanged.
    ''' </summary>
    Private Sub SetupView()
        If strViewType = "DayView" Then
            Schedule1.ViewMode = Gravitybox.Controls.Schedule.ViewModeConstants.Day
        ElseIf strViewType = "WeekView" Then
            Schedule1.ViewMode = Gravitybox.Controls.Schedule.ViewModeConstants.Week
        ElseIf strViewType = "MonthView" Then
            Schedule1.ViewMode = Gravitybox.Controls.Schedule.ViewModeConstants.Month
        End If
    End Sub

    Private Sub SetupCaption()

        ' The date is written in the current culture's long date format, after the app caption.
        frmMain.Text = strPublicCaption & " - Appointment Notebook for -- " & Format(dtStartDate, "Long Date")
    End Sub
    ''' <summary>
    ''' Weekday with FirstDayOfWeek.Sunday numbers Sunday as 1 through Saturday as 7, matching
    ''' vbSunday to vbSaturday, so the result does not depend on the system's first-day setting. For
    ''' example, a Wednesday gives 4, which equals vbWednesday, so the result is "Wednesday". The
    ''' empty default is not reached for a valid date.
    ''' </summary>
    Private Function GetDayName(ByVal OnlineDate As Date)

        GetDayName = ""
        If Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbSunday Then
            GetDayName = "Sunday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbMonday Then
            GetDayName = "Monday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbTuesday Then
            GetDayName = "Tuesday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbWednesday Then
            GetDayName = "Wednesday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbThursday Then
            GetDayName = "Thursday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbFriday Then
            GetDayName = "Friday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbSaturday Then
            GetDayName = "Saturday"
        End If
    End Function
    ''' <summary>
    ''' Public form of the same weekday mapping, returning "Sunday" to "Saturday" for callers
    ''' outside this form.
    ''' </summary>
    Public Function DayName(ByVal DateToTranslate As Date)
        DayName = ""
        If Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbSunday Then
            DayName = "Sunday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbMonday Then
            DayName = "Monday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbTuesday Then
            DayName = "Tuesday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbWednesday Then
            DayName = "Wednesday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbThursday Then
            DayName = "Thursday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbFriday Then
            DayName = "Friday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbSaturday Then
            DayName = "Saturday"
        End If
    End Function
    Private Sub btnPrintSchedule_Click()
        ' Records which screen started the print request so the print form can read it from the
        ' shared field.
        strPublicFrmPrintScheduleCalledFrom = "frmSchedMult"
    End Sub
    Private Sub mnuSendReminderEmails_Click()
        Dim strMsg As String = "Send Reminder Emails to Clients that have Appointments scheduled tomorrow?" & vbCrLf
        ' Nothing is queried unless the user answers Yes.
        Dim reply As DialogResult = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo)
        If reply.Equals(DialogResult.Yes) Then
            SendClientEmailsForTomorrowAppts()
        End If
    End Sub

    Private Sub SendClientEmailsForTomorrowAppts()

        Try 'Get clients who have appoinrments scheduled tomorrow  
            ' "Tomorrow" comes from the machine clock, not from dtStartDate. The date is converted
            ' with TranslateDates.MakeUSDate before it goes into the query, and appointments
            ' flagged Deleted are excluded.
            Dim sqlAppts As String = "select * from " & strPublicAppInitials & "AppointmentsMain where StartDate = '" & TranslateDates.MakeUSDate(Date.Now.AddDays(1).ToShortDateString) & "' and Deleted =0"
            Dim myconnection1 As New SqlCeConnection(strPublicConnectionString)
            myconnection1.Open()

            Dim mycommand1 As New SqlCeCommand(sqlAppts, myconnection1)
            Dim reader1 As SqlCeDataReader = mycommand1.ExecuteReader()

            Do While reader1.Read

                Try 'Get customer email addresses
                    ' Looks up the appointment's customer through a parameter, returning the row
                    ' only when an email address is stored. A failure for one customer is logged
                    ' by the inner handler, and the loop moves on to the next appointment.
                    Dim SQLString As String = "select ID, EmailAddress from CustomersMain where ID = @CustomerID and EmailAddress <> ''"
                    Dim myconnection2 As New SqlCeConnection(strPublicConnectionString)
                    myconnection2.Open()
                    Dim mycommand2 As New SqlCeCommand(SQLString, myconnection2)
                    mycommand2.Parameters.AddWithValue("@CustomerID", reader1("CustomerID"))
                    Dim reader2 As SqlCeDataReader = mycommand2.ExecuteReader()
                    Do While reader2.Read
                    Loop
                    reader2.Close()
                    myconnection2.Close()
                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try

            Loop
            reader1.Close()
            myconnection1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Finds the appointment whose RefID equals strRefID, treating a null strRefID as an empty
    ''' string. It copies the appointment, customer, employee and sales ticket IDs into form fields
    ''' and builds a multi-line summary. If no row matches, the text box is emptied.
    ''' </summary>
    Private Sub PopulateServiceBox()
        Dim strText As String = ""

        Try 'Get employees   
            Dim strSQL As String = "select * from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@RefID", If(strRefID, ""))
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Dim CustomerInService As String
            Dim CustomerArrived As String
            Dim strTime As Date
            If reader.Read Then
                ' Val("" & ...) turns a null or non-numeric ID into 0, while CustomerID is read
                ' without that conversion.
                intApptIDClicked = Val("" & reader("ID"))
                intCustomerIDClicked = reader("CustomerID")
                intCustomerID = reader("CustomerID")
                strEmployeeName = reader("EmployeeName")
                intSalesTicketsMainID = Val("" & reader("SalesTicketsMainID"))
                If reader("CustomerInService") = True Then
                    CustomerInService = "Yes"
                Else
                    CustomerInService = "No"
                End If

                ' One flag drives both booSalesTicketCreated and the "Sales Ticket Created" line,
                ' so the two always agree.
                If reader("CustomerArrived") = True Then
                    booSalesTicketCreated = True
                    CustomerArrived = "Yes"
                Else
                    booSalesTicketCreated = False
                    CustomerArrived = "No"
                End If

                ' ParseTime turns the stored StartTime into a Date, and only its short time part
                ' is shown.
                strTime = ParseTime(reader("StartTime"))
                strText = strText & "Time: " & strTime.ToShortTimeString & vbCrLf
                strText = strText & "Employee: " & reader("EmployeeName") & vbCrLf

                strText = strText & "------------------------------" & vbCrLf

                strText = strText & "Client: " & reader("CustomerName") & vbCrLf
                Dim strPhoneNum As String = "" & reader("Phone")
                ' When the appointment has no phone, the customer's stored phone is looked up by
                ' CustomerID.
                If strPhoneNum.Trim = "" Then strPhoneNum = GetCustomerPhone((Val("" & reader("CustomerID"))))
                strText = strText & "Phone: " & strPhoneNum & vbCrLf

                strText = strText & "Client In-Service: " & CustomerInService & vbCrLf
                strText = strText & "Sales Ticket Created: " & CustomerArrived & vbCrLf
                ' The first service is always shown; services two to five are added only when
                ' their names are not blank.
                strText = strText & reader("Service1Name") & vbCrLf
                If Trim("" & reader("Service2Name")) <> "" Then
                    strText = strText & "" & reader("Service2Name") & vbCrLf
                End If

                If Trim("" & reader("Service3Name")) <> "" Then
                    strText = strText & "" & reader("Service3Name") & vbCrLf
                End If

                If Trim("" & reader("Service4Name")) <> "" Then
                    strText = strText & "" & reader("Service4Name") & vbCrLf
                End If

                If Trim("" & reader("Service5Name")) <> "" Then
                    strText = strText & "" & reader("Service5Name") & vbCrLf
                End If

                If Trim("" & reader("Notes")) <> "" Then
                    ' Notes come last, without a trailing line break.
                    strText = strText & "Notes:" & reader("Notes")
                End If
            End If
            reader.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' The text box is set even after an error, so it shows whatever was built before the
        ' failure; PopulateImage runs afterwards.
        txtServiceDescription.Text = strText
        PopulateImage()
    End Sub

End Class
