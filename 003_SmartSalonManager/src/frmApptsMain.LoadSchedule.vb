' Sets up the appointments form and fills its schedule control with appointments read from a SQL
' Server CE table. The form's Load handler reads the workday settings, sizes the form and the
' schedule, sets day view for today and calls RefreshGrid. LoadSchedule clears the control and
' reloads it, either for the single date in dtStartDate or for a week or month range. It puts each
' appointment in the room column for its employee. LoadSchedule depends on strViewType and
' dtStartDate, which Load sets first, and on the booGradientBackground and booRoundedCorners
' flags.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Math
Imports vb = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks
Imports Gravitybox.Controls
Imports Gravitybox.Objects
Imports Gravitybox.Builders
Imports Smart_Salon_Manager.modUtilsAppts
Imports Smart_Salon_Manager.modUtils
Imports IPADLib
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

Partial Public Class frmApptsMain
    Inherits System.Windows.Forms.Form

    Private Sub frmApptsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.Size = New Size(intPublicResizeWidth, intPublicResizeHeight)

        ' The schedule is 293 pixels narrower and 63 shorter than the form, so a resize width of
        ' 1200 gives a schedule width of 907.
        Schedule1.Size = New Size(intPublicResizeWidth - 293, intPublicResizeHeight - 63)

        booSalesTicketCreated = False

        ' Prefixing "" turns a Nothing setting into an empty string, so the single check below
        ' covers both missing and blank start times.
        Dim strWorkdayStartTime As String = "" & GetStringSetting("SettingsMain", "WorkdayStartTime")
        If strWorkdayStartTime = "" Then
            WriteGenericStartEndTime()
        End If


        ' A blank or DBNull end time closes the form, and Exit Sub stops the rest of the setup
        ' from running on it.
        If IsDBNull(GetStringSetting("SettingsMain", "WorkdayEndTime")) _
            Or GetStringSetting("SettingsMain", "WorkdayEndTime") = "" Then

            MsgBox("Invalid Workday EndTime.  Please change by clicking Tools/Settings")
            Me.Close()
            Exit Sub
        Else
            If GetBooleanSetting("Settings" & strPublicAppInitials, "UseEmployeeSchedule") = True Then
                booUseEmployeeSchedule = True
            Else
                booUseEmployeeSchedule = False
            End If


            Schedule1.StartTime = GetStringSetting("SettingsMain", "WorkdayStartTime")
            ' With a WorkdayLength setting of 8, the day length becomes 9; the default of 9 is
            ' kept only when the setting is DBNull.
            Schedule1.DayLength = 9
            If Not IsDBNull(GetNumberSetting("SettingsMain", "WorkdayLength")) Then
                Schedule1.DayLength = GetNumberSetting("SettingsMain", "WorkdayLength") + 1
            End If

            GetDefaultApptINterval()

            ' "DayView" selects the single-date branch of LoadSchedule.
            strViewType = "DayView"

            GetFirstDayOfWeek()

            intAlarmReminderMinutes = 15

            SetupAppearance()

            SetupView()

            Schedule1.ViewMode = Schedule.ViewModeConstants.Day

            intLength = 60

            booSuccessfullDoubleClick = True

            ' dtStartDate holds today's date as text, and it is the date the day-view query in
            ' LoadSchedule filters on.
            dtStartDate = CStr(Date.Today)
            strDayName = CStr(DayName(dtStartDate))

            MonthCalendar1.TodayDate = Date.Today
            MonthCalendar1.MaxSelectionCount = 1
            Schedule1.MinDate = Date.Today
            GetDayTimeOff()
            Me.Size = New Size(intPublicScreenResolutionWidth, intPublicScreenResolutionHeight)

            SetupCaption()

            RefreshGrid()

            ' The form is sized to the screen resolution while the caption and grid are built,
            ' then shrunk to fit inside frmMain. A frmMain of 1280 by 900 gives 1260 by 732.
            Me.Size = New Size(frmMain.Width - 20, frmMain.Height - 168)

            ' Only the two listed login IDs skip ValidateSecurity; every other login goes through
            ' it.
            If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
                ValidateSecurity()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Clears the control and rebuilds it from the database for the current view, then redraws it
    ''' once at the end.
    ''' </summary>
    Private Sub LoadSchedule()

        Schedule1.AutoRedraw = True

        Schedule1.AppointmentCollection.Clear()
        ' Resetting the index means each load numbers its appointments from 0 in read order.
        intApptIndex = 0

        If strViewType = "DayView" Then

            Try
                ' The table name is prefixed with the app initials. The date is passed as a
                ' parameter in US format, and Deleted = 0 leaves out rows flagged as deleted.
                Dim strSql As String = "select * from " + strPublicAppInitials + _
                "AppointmentsMain where StartDate = @StartDate and Deleted =0"

                Using myConnection As New SqlCeConnection(strPublicConnectionString)
                myConnection.Open()
                Dim Command As New SqlCeCommand(strSql, myConnection)
                Command.Parameters.AddWithValue("@StartDate", TranslateDates.MakeUSDate(dtStartDate))
                Using objAppointmentReader As SqlCeDataReader = Command.ExecuteReader

                ' Redraw is turned off while appointments are added and turned back on after both
                ' branches, including after an error that was caught.
                Schedule1.AutoRedraw = False

                Do While objAppointmentReader.Read()
                    Dim intColumnIndex As Integer

                    ' The employee name is mapped to a sort index, and that index picks the room
                    ' column the appointment is drawn in.
                    intColumnIndex = GetEmployeeSortIndex(objAppointmentReader("EmployeeName"))
                    Dim objRoom As Room = Me.Schedule1.RoomCollection.Item(intColumnIndex)

                    ' Every row matched dtStartDate, so that date is used for every appointment
                    ' here. The week and month branch uses each row's own StartDate instead.
                    Dim app As Appointment = Schedule1.AppointmentCollection.Add _
                        (CStr(objAppointmentReader("RefID")), _
                        dtStartDate, _
                        objRoom, _
                        ParseTime(objAppointmentReader("StartTime")), _
                        CInt(objAppointmentReader("Length")), _
                                              intApptIndex)

                    app.Subject = "" & objAppointmentReader("ServiceDescription")

                    ' CellColor is stored as numeric text. Val of an empty value gives 0, and
                    ' FromArgb(0) is a fully transparent color.
                    app.Appearance.BackColor = Color.FromArgb(Val("" & objAppointmentReader("CellColor")))
                    If booGradientBackground = True Then
                        app.Appearance.BackGradientStyle = Gravitybox.Objects.GradientStyleConstants.Horizontal
                    End If

                    If booRoundedCorners = True Then
                        app.Appearance.IsRound = True
                    End If

                    intApptIndex += 1
                    
                Loop
                objAppointmentReader.Close()
                End Using
                myConnection.Close()
                End Using

            Catch ex As Exception
                ' Errors are logged as form name, method name and message, and are not rethrown,
                ' so the schedule keeps whatever appointments were added before the failure.
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

        ElseIf strViewType = "WeekView" Or strViewType = "MonthView" Then

            ' This call must run first, because the query bounds come from dtPublicApptStartDate
            ' and dtPublicApptEndDate. BETWEEN includes both end dates.
            Call GetWeekMonthViewDates(dtStartDate, strViewType)

            Try


                Dim strSql As String = "select * from " + strPublicAppInitials + _
                "AppointmentsMain where StartDate BETWEEN @StartDate and @EndDate AND Deleted =0"

                Using myConnection As New SqlCeConnection(strPublicConnectionString)
                myConnection.Open()
                Dim Command As New SqlCeCommand(strSql, myConnection)
                Command.Parameters.AddWithValue("@StartDate", TranslateDates.MakeUSDate(dtPublicApptStartDate.ToShortDateString))
                Command.Parameters.AddWithValue("@EndDate", TranslateDates.MakeUSDate(dtPublicApptEndDate.ToShortDateString))
                Using objAppointmentReader As SqlCeDataReader = Command.ExecuteReader

                Schedule1.AutoRedraw = False

                Do While objAppointmentReader.Read()
                    Dim intColumnIndex As Integer

                    intColumnIndex = GetEmployeeSortIndex(objAppointmentReader("EmployeeName"))
                    Dim objRoom As Room = Me.Schedule1.RoomCollection.Item(intColumnIndex)

                    ' The row's own StartDate places each appointment on its day within the week
                    ' or month.
                    Dim app As Appointment = Schedule1.AppointmentCollection.Add _
                        (CStr(objAppointmentReader("RefID")), _
                        objAppointmentReader("StartDate"), _
                        objRoom, _
                        ParseTime(objAppointmentReader("StartTime")), _
                        CInt(objAppointmentReader("Length")), _
                            intApptIndex)

                    app.Subject = "" & objAppointmentReader("ServiceDescription")

                    app.Appearance.BackColor = Color.FromArgb(Val("" & objAppointmentReader("CellColor")))
                    If booGradientBackground = True Then
                        app.Appearance.BackGradientStyle = Gravitybox.Objects.GradientStyleConstants.Horizontal
                    End If

                    If booRoundedCorners = True Then
                        app.Appearance.IsRound = True
                    End If

                    intApptIndex = intApptIndex + 1

                Loop
                objAppointmentReader.Close()
                End Using
                myConnection.Close()
                End Using

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

        End If


        ' Redraw is turned back on and the control refreshed once, after all the appointments are
        ' in.
        Schedule1.AutoRedraw = True
        Schedule1.Refresh()

    End Sub

End Class
