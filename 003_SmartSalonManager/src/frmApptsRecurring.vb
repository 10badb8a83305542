Public Class frmApptsRecurring
    REM: This form sets up all of the recurring appointments.
    REM: Once the appointments are set here, they appear in frmApptsMain for editing
    REM: All entries use standard default values.
    REM: the strTypeOfRecur variable indicates the status of the radio buttons
    REM: and valid values are DayEveryWeek, EveryNumOfWeeks, DayEveryMonth, EveryNumOfMonths
    Dim strTypeOfRecur As String
    REM: Reference ID is the value given to all recurring appointments.
    REM: This allows me to delete a parent and all children at the same time
    REM: If any appt is edited in any way, the child gets moved out of the parent group.
    Dim strRefID As String
    Dim intDateClicked As String
    Dim intWeekNumber As String
    Dim intWeekDayNumber As String
    Dim intTargetWeekDayNumber As String
    Dim intTargetWeekNumber As Integer
    Dim intEmployeeID As Integer
    Dim intClientID As Integer
    REM: Set up the various date types.  Doing this helps make
    REM: sure that some of the code works properly
    Dim datFirstOfTheMonth As Date
    Dim datDateToWorkWith As Date
    REM: This variable is used to determine if the field validation passed 
    REM: or failed.  Based on the result, a message box and the Exit Sub
    REM: statement is called.  This variable must be Private;  otherwise,
    REM: messages occur when calling another sub
    Dim booPassValidations As Boolean
    REM: This sub deals with the logic of setting the datAppointmentDate
    REM: once the first appointment is setup.  It must be called right after
    REM: the first appointment is setup
    Dim datGetNextMonthScheduledDate As Date
    Private Sub frmApptsRecurring_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearFields blanks cmbDuration, so it has to run before the duration is copied in on the
        ' next line. In the other order the copied length would be erased.
        ClearFields()
        REM: Recurring will have the same time as single appts.  That will be set in frmMain.tabDurationTiming
        cmbDuration.Text = frmApptsEdit.cmbDuration.Text
        REM: closebutton will control this form
        Me.CancelButton = btnClose
        REM: What is this form being called for
        Me.Text = "Recurring Appointment for " & frmApptsMain.strClientName
        ' The designer already checks radRecurWeekly, so ClearFields may raise no CheckedChanged
        ' event. The type is set here directly so SetupRecurType lays out the weekly view.
        strTypeOfRecur = "Weekly"
        SetupRecurType()

        ' Combos are filled after the layout is set up. SetupRecurType writes "1" into
        ' cmbEveryNumOfMonths as text, which needs no list item to exist.
        PopulateCombos()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    REM: This sub clears all of the fields in the recurrance panel
    Private Sub ClearFields()
        REM: This sets the recurrance type to monthly every day
        radRecurWeekly.Checked = True
        REM: Clear the completely open grpApptSchedule groups
        cmbDuration.Text = ""
        ' GetNextMonthScheduledDate branches on this radio. radDayEveryMonth is never made
        ' visible, so the by-date path is the one taken.
        radDateEveryMonth.Checked = True
        txtNumOfOccurances.Text = ""
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        ' Nothing is written unless every check passed, and the form only closes after writing.
        If booPassValidations = True Then
            WriteData()
            MsgBox("Recurring Appointment created.", MsgBoxStyle.Information)
            Me.Close()
        End If
    End Sub

    Private Sub cmbMonthsInAdvance_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    REM: This sub poulates the combo controls
    Private Sub PopulateCombos()
        REM: Set up combos to be populated later.
        REM: I must clear items to make sure that there are no duplicates

        REM: Populate the cmbDayEverWeek
        REM: What day was the appoinmtment for
        cmbDayEveryWeek.Items.Clear()
        cmbDayEveryWeek.Items.Add("Sunday")
        cmbDayEveryWeek.Items.Add("Monday")
        cmbDayEveryWeek.Items.Add("Tuesday")
        cmbDayEveryWeek.Items.Add("Wednesday")
        cmbDayEveryWeek.Items.Add("Thursday")
        cmbDayEveryWeek.Items.Add("Friday")
        cmbDayEveryWeek.Items.Add("Saturday")
        ' Weekday uses Sunday as the first day by default, so 1 is Sunday and 7 is Saturday, the
        ' same numbering TranslateWeekDayName uses.
        If Weekday(frmApptsMain.dtStartTime) = vbSunday Then
            cmbDayEveryWeek.Text = "Sunday"
        ElseIf Weekday(frmApptsMain.dtStartTime) = vbMonday Then
            cmbDayEveryWeek.Text = "Monday"
        ElseIf Weekday(frmApptsMain.dtStartTime) = vbTuesday Then
            cmbDayEveryWeek.Text = "Tuesday"
        ElseIf Weekday(frmApptsMain.dtStartTime) = vbWednesday Then
            cmbDayEveryWeek.Text = "Wednesday"
        ElseIf Weekday(frmApptsMain.dtStartTime) = vbThursday Then
            cmbDayEveryWeek.Text = "Thursday"
        ElseIf Weekday(frmApptsMain.dtStartTime) = vbFriday Then
            cmbDayEveryWeek.Text = "Friday"
        ElseIf Weekday(frmApptsMain.dtStartTime) = vbSaturday Then
            cmbDayEveryWeek.Text = "Saturday"
        End If

        REM: Populate the cmbEveryNumOfWeeks
        cmbEveryNumOfMonths.Items.Clear()
        ' The list holds 1 to 10, the same range that the EveryNumOfWeeks validation accepts. In
        ' weekly mode each step is 7 days.
        For I = 1 To 10 Step 1
            cmbEveryNumOfMonths.Items.Add(I)
        Next
        REM: cmbWhichWeek and cmbWhichDate are populated with the same (almost) values.
        Dim datStartTime As String
        Dim datEndime As String
        Dim compareTime As String
        datStartTime = GetStringSetting("SettingsMain", "WorkDayStartTime")
        datEndime = GetStringSetting("SettingsMain", "WorkDayendTime")
        compareTime = datStartTime
        REM: Populate the cmbWhichWeek
        REM: These are specific values
        cmbWhichWeek.Items.Clear()
        cmbWhichWeek.Items.Add("1st")
        cmbWhichWeek.Items.Add("2nd")
        cmbWhichWeek.Items.Add("3rd")
        cmbWhichWeek.Items.Add("4th")

        REM: Populate the cmbWhichDate.   These are values
        cmbWhichDate.Items.Clear()
        cmbWhichDate.Items.Add("1st")
        cmbWhichDate.Items.Add("2nd")
        cmbWhichDate.Items.Add("3rd")
        cmbWhichDate.Items.Add("4th")
        cmbWhichDate.Items.Add("5th")
        cmbWhichDate.Items.Add("6th")
        cmbWhichDate.Items.Add("7th")
        cmbWhichDate.Items.Add("8th")
        cmbWhichDate.Items.Add("9th")
        cmbWhichDate.Items.Add("10th")
        cmbWhichDate.Items.Add("11th")
        cmbWhichDate.Items.Add("12th")
        cmbWhichDate.Items.Add("13th")
        cmbWhichDate.Items.Add("14th")
        cmbWhichDate.Items.Add("15th")
        cmbWhichDate.Items.Add("16th")
        cmbWhichDate.Items.Add("17th")
        cmbWhichDate.Items.Add("18th")
        cmbWhichDate.Items.Add("19th")
        cmbWhichDate.Items.Add("20th")
        cmbWhichDate.Items.Add("21st")
        cmbWhichDate.Items.Add("22nd")
        cmbWhichDate.Items.Add("23rd")
        cmbWhichDate.Items.Add("24th")
        cmbWhichDate.Items.Add("25th")
        cmbWhichDate.Items.Add("26th")
        cmbWhichDate.Items.Add("27th")
        cmbWhichDate.Items.Add("28th")
        cmbWhichDate.Items.Add("29th")
        cmbWhichDate.Items.Add("30th")
        cmbWhichDate.Items.Add("31st")
        cmbWhichWeek.Items.Clear()
        cmbWhichWeek.Items.Add("1st")
        cmbWhichWeek.Items.Add("2nd")
        cmbWhichWeek.Items.Add("3rd")
        cmbWhichWeek.Items.Add("4th")

        REM: cmbMonthlyWhichDay should have duplicate entries of cmbDayEveryWeek
        REM:Populate the cmbDayEveryVWeek
        REM: What day was the appoinmtment for
        cmbMonthlyWhichDay.Items.Add("Sunday")
        cmbMonthlyWhichDay.Items.Add("Monday")
        cmbMonthlyWhichDay.Items.Add("Tuesday")
        cmbMonthlyWhichDay.Items.Add("Wednesday")
        cmbMonthlyWhichDay.Items.Add("Thursday")
        cmbMonthlyWhichDay.Items.Add("Friday")
        cmbMonthlyWhichDay.Items.Add("Saturday")

        REM: Populate cmbTotalDuration
        Dim intDuration As Integer
        ' There are 16 entries from 15 to 240 minutes in 15-minute steps. These are the values the
        ' duration label handler spells out.
        intDuration = 15
        cmbDuration.Items.Clear()
        Do While intDuration <= 240
            cmbDuration.Items.Add(intDuration)
            intDuration = intDuration + 15
        Loop
    End Sub

    Private Sub radDateEveryMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If radDateEveryMonth.Checked = True Then
            strTypeOfRecur = "DateEveryMonth"
            SetupRecurType()
        End If
    End Sub
    Private Sub radDayEveryMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If radDayEveryMonth.Checked = True Then
            strTypeOfRecur = "DayEveryMonth"
            SetupRecurType()
        End If
    End Sub

    REM: This sub will determine what controls must be visible
    REM: for this type of recurrance setup
    Private Sub SetupRecurType()
        FigureOutWhichWeek()
        REM: This turnes visible the monthly recurrance patterns 
        If strTypeOfRecur = "Monthly" Then
            Me.Width = 461
            Me.Height = 301 + 20
            grpRecurrenceType.Top = 12
            grpRecurrenceType.Left = 12
            grpWeeklyRecurrencePattern.Visible = False
            grpMonthlyRecurrencePattern.Visible = True
            grpMonthlyRecurrencePattern.Top = 74
            grpMonthlyRecurrencePattern.Left = 12
            grpRecurrenceDurationAndRange.Visible = True
            grpRecurrenceDurationAndRange.Left = 12
            grpRecurrenceDurationAndRange.Top = 144 + 20
            Label2.Visible = True
            lblMonthsOnThe.Visible = True
            lblMonthsOnThe.Text = "month(s) on the"
            cmbEveryNumOfMonths.Visible = True
            ' Switching the recurrence type resets the interval to 1, so an interval chosen before
            ' the switch is discarded.
            cmbEveryNumOfMonths.Text = "1"
            btnSaveAndClose.Top = 245
            btnSaveAndClose.Left = 219
            btnClose.Top = 245
            btnClose.Left = 347
            lblDisplayTime.Top = 245
            lblDisplayTime.Left = 12
            lblDisplayTime.Visible = True
            lblDisplayTime.Text = ""
            ' Exit Sub keeps the weekly block below from undoing this layout.
            Exit Sub
        End If
        If strTypeOfRecur = "Weekly" Then
            Me.Width = 461
            Me.Height = 301
            grpMonthlyRecurrencePattern.Visible = False
            grpWeeklyRecurrencePattern.Visible = True
            grpWeeklyRecurrencePattern.Top = 74
            grpWeeklyRecurrencePattern.Left = 12
            grpRecurrenceType.Top = 12
            grpRecurrenceType.Left = 12
            grpRecurrenceDurationAndRange.Visible = True
            grpRecurrenceDurationAndRange.Left = 12
            grpRecurrenceDurationAndRange.Top = 144
            Label2.Text = "Schedule every"
            Label2.Visible = True
            lblMonthsOnThe.Text = "week(s)"
            lblMonthsOnThe.Visible = True
            cmbEveryNumOfMonths.Visible = True
            cmbEveryNumOfMonths.Text = "1"
            btnSaveAndClose.Top = 225
            btnSaveAndClose.Left = 219
            btnClose.Top = 225
            btnClose.Left = 347
            lblDisplayTime.Visible = True
            lblDisplayTime.Text = ""
            Exit Sub
        End If
    End Sub
    REM: This sub writes all data to the db.
    REM: If the number of occurances is entered, the loop will execute making
    REM: all of the appointments requested.
    REM: If the End by date is entered, the number of appointments will
    REM: be calulated and entered.
    Private Sub WriteData()

        REM: Set up the RecurID.
        REM: This is used for tracking of recurring appointments
        frmApptsMain.intRecurringID = GetMainIDNoAppID(strPublicAppInitials & "RecurringAppointments", "TypeOfRecur")

        REM: Save the necessary data
        UpdateRecurringRecord(frmApptsMain.intRecurringID, Now, intClientID, strTypeOfRecur)
        ' Appointments are only added after the ID and series record exist, so a failure here
        ' leaves a series record with fewer appointments than requested.
        AddApptsToSched()
    End Sub

    Private Sub radEveryNumOfMonths_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    REM: This sub calls all routines that make parts of the forms invisible before
    REM: recalling the routine that visible that section
    Private Sub MakeControlsInvisible()

    End Sub

    REM We must figure out what week number it is.
    Private Sub FigureOutWhichWeek()
        Dim datSelectedDate As Date
        Dim intDayOfMonth As Integer
        datSelectedDate = frmApptsMain.dtStartTime
        intDayOfMonth = datSelectedDate.Day
        intWeekNumber = 1
        'Count the whole weeks of the month that come before the selected day
        If datSelectedDate.Day > 7 Then
            Do While intDayOfMonth > 7
                intDayOfMonth = intDayOfMonth - 7
                intWeekNumber = intWeekNumber + 1
            Loop
        End If
        If intWeekNumber = 1 Then cmbWhichWeek.Text = "1st"
        If intWeekNumber = 2 Then cmbWhichWeek.Text = "2nd"
        If intWeekNumber = 3 Then cmbWhichWeek.Text = "3rd"
        If intWeekNumber = 4 Then cmbWhichWeek.Text = "4th"
        ' A fifth week is shown as "4th", since cmbWhichWeek only offers 1st through 4th and
        ' validation accepts only those.
        If intWeekNumber = 5 Then cmbWhichWeek.Text = "4th"

    End Sub

    REM: Some specific validations must take place
    Private Sub Validations()
        ' The flag is reset on every save attempt so an earlier failure does not block a corrected
        ' entry. Each check stops at its first message.
        booPassValidations = True
        REM: Duration and number of sessions CANNOT be blank
        If Val(cmbDuration.Text) = 0 Then
            booPassValidations = False
            MsgBox("Invalid duration.", MsgBoxStyle.Information)
            Exit Sub
        End If
        If radEndAfter.Checked = True Then
            ' Below 1 rejects empty, zero, negative and non-numeric counts. Only the End After
            ' choice is checked, since End By uses the picker.
            If Val(txtNumOfOccurances.Text) < 1 Then
                booPassValidations = False
                MsgBox("Invalid number of occurences.", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        If strTypeOfRecur = "Weekly" Then
            If radEndAfter.Checked = True Then
                If Val(txtNumOfOccurances.Text) = 0 Then
                    booPassValidations = False
                    MsgBox("Invalid number of occurances.", MsgBoxStyle.Information)
                    Exit Sub
                End If
            End If
        End If
        If strTypeOfRecur = "EveryNumOfMonths" Then
            REM: If RadDateEveryMonth then ensure that which date is entered.
            REM: If RadDayEveryMonth then ensure that which week is entered.
            REM: If radMonthsInAdvance is checked the cmbMonthsInAdvance must contain a number greater than zero
            If cmbWhichWeek.Text <> "1st" And cmbWhichWeek.Text <> "2nd" And cmbWhichWeek.Text <> "3rd" And cmbWhichWeek.Text <> "4th" Then
                MsgBox("Invalid Number of Week.", MsgBoxStyle.Information, "'")
                booPassValidations = False
                Exit Sub
            End If
            ' The monthly interval accepts only whole numbers from 1 to 6, matched by text. " 2"
            ' or "02" is rejected.
            If cmbEveryNumOfMonths.Text <> "1" And cmbEveryNumOfMonths.Text <> "2" And cmbEveryNumOfMonths.Text <> "3" And cmbEveryNumOfMonths.Text <> "4" And cmbEveryNumOfMonths.Text <> "5" And cmbEveryNumOfMonths.Text <> "6" Then
                MsgBox("Invalid Number of Months.", MsgBoxStyle.Information, "SSM")
                booPassValidations = False
            Else
            End If
        End If
        If strTypeOfRecur = "Weekly" Then
            REM: If RadDateEveryMonth then ensure that which date is entered.
            REM: If RadDayEveryMonth then ensure that which week is entered.
            REM: If radMonthsInAdvance is checked the cmbMonthsInAdvance must contain a number greater than zero
            If cmbEveryNumOfMonths.Text <> "1" And cmbEveryNumOfMonths.Text <> "2" And cmbEveryNumOfMonths.Text <> "3" And cmbEveryNumOfMonths.Text <> "4" And cmbEveryNumOfMonths.Text <> "5" And cmbEveryNumOfMonths.Text <> "6" And cmbEveryNumOfMonths.Text <> "7" And cmbEveryNumOfMonths.Text <> "8" And cmbEveryNumOfMonths.Text <> "9" And cmbEveryNumOfMonths.Text <> "10" Then
                MsgBox("Invalid Number of Weeks.", MsgBoxStyle.Information, "SSM")
                booPassValidations = False
            Else
            End If
        End If
    End Sub

    Private Sub radEveryNumOfWeeks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    REM: These three routines must be over enriched to allow different logic
    REM: to be put in this routine based on how the person wants to sort the appts
    REM: this routine finds the next appt as long as it is one month away
    Private Function GetNextMonthScheduledDate(ByVal NewDate As Date) As Date
        Dim intAddedDay As Integer = 0
        Dim datAlteredDate As Date
        GetNextMonthScheduledDate = NewDate

        REM: This retrieves the appt for every nth - DateEveryMonth
        If radDateEveryMonth.Checked = True Then
            GetNextMonthScheduledDate = GetNextMonthsScheduledDateDateEveryMonth(NewDate)
        Else
            REM: This retrieves the appt for every nth - DayEveryMonth
            REM: Increment datDateTo work with by addpart to get the first of next month
            datDateToWorkWith = NewDate
            datAlteredDate = datDateToWorkWith.AddMonths(1)
            intAddedDay = DatePart(DateInterval.Day, datAlteredDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            intAddedDay = intAddedDay - 1
            ' Subtracting (day - 1) days moves the shifted date back to the first of its month.
            ' For example, March 14 becomes April 14, minus 13 days, which is April 1.
            datDateToWorkWith = DateAdd("d", -intAddedDay, datAlteredDate)

            REM: This gets the number of the week we need 1ST, 2ND, 3RD, 4TH
            TranslateWeekDayName()
            GetTargetWeekNumber()
            GetTargetWeekDayNumber()
            GetWeekNumber()

            REM: We need to change the week number until we get to the target week number
            REM: We know what week number we are now and we know want week number we want
            REM: the next step is to determine if we need to increment the current week number
            Do Until intWeekNumber = intTargetWeekNumber
                datDateToWorkWith = DateAdd("ww", 1, datDateToWorkWith)
                intWeekNumber = intWeekNumber + 1
            Loop

            REM: We need to move this date to the identified week to the beginning of that week
            REM: in prep for the next step
            GetToBeginningOfTheWeek()

            REM: We now have the proper week.   We know what day of the week
            REM: that selected date is (datWeekOfDay).  We now know what week 
            REM: of the day that we want to work with.   Now we need to select
            REM: the day of the week we now want.  We want "mon", "tue", etc.
            REM: we can now incremented that date until we get the needed date
            REM: both the current week and the current weekday (mon, tue, etc)
            REM: must be in the same month that we incremented by in the addpart
            REM: it IS possible that working with the one week may cannot produce
            REM: this match.

            Do Until Weekday(datDateToWorkWith) = intTargetWeekDayNumber
                datDateToWorkWith = DateAdd("d", 1, datDateToWorkWith)
            Loop

            REM: Make  sure we are getting the correct month
            If DatePart("m", datDateToWorkWith) <> DatePart("m", datAlteredDate) Then
                datDateToWorkWith = DateAdd("ww", 1, datDateToWorkWith)
            End If
        End If
    End Function

    REM: this routine finds the next appt as long as it is one month away
    REM: and it is by the 1ST, 2ND, 3RD 4TH or such
    REM: find the db record from the same m/d day as the starting datNewDate
    REM: find the db record for first day of the month that follows the
    REM: month with the same m/d day
    REM: if still no record then keep incrementing the m/d until an new month occurs
    REM: this routine can easily handle sorting by the 'DAY' of next month but we also need
    REM: sort by 'which' day of next month.   This is a much easier sort - unlike the above routine
    Private Function GetNextMonthsScheduledDateDateEveryMonth(ByVal NewDate As Date) As Date
        Dim strSelectedYear As String
        Dim errMsg As System.Exception
        REM = Error Handling
        REM: If we get the 6/30 component below, the resulting error situations are NOT handled.
        REM: I must put code in the exception to handle them.   Leap year is to be considered 28/29 days

        Dim intSelectedMonth As Integer
        REM: Set the return value to the same value as Newdate.  This is required
        REM: as the db SQL commands are run using datNewDate (or datSelectedDate) as their starting point
        REM: If the new date is the same as the old date, no new record is brought up
        REM: if the new record is more than one day away, all dates between the start time and
        REM: the returned time are skipped and we lose appointments
        GetNextMonthsScheduledDateDateEveryMonth = NewDate

        REM: Get the year wanted.   The basis of this assumption is that we want the NEXT month
        strSelectedYear = NewDate.Year.ToString
        ' The year stays that of NewDate, since the month below is also taken from NewDate.

        Try
            REM: Select the NEXT month - not the CURRENT month
            REM: This assumes that we will never have a DATE in the past.
            REM: This assumption works becuase we NEVER want to retrieve an appointment
            REM: that has preceeded the selected appt date
            If cmbWhichDate.Text = "1st" Then
                intSelectedMonth = NewDate.Month
                ' The date is built from its numeric parts, so no text is parsed. A day the month
                ' lacks, such as 6/31, throws and lands in the Catch.
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 1)
                REM: 12-1-2002
            ElseIf cmbWhichDate.Text = "2nd" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 2)
            ElseIf cmbWhichDate.Text = "3rd" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 3)
            ElseIf cmbWhichDate.Text = "4th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 4)
            ElseIf cmbWhichDate.Text = "5th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 5)
            ElseIf cmbWhichDate.Text = "6th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 6)
            ElseIf cmbWhichDate.Text = "7th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 7)
            ElseIf cmbWhichDate.Text = "8th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 8)
            ElseIf cmbWhichDate.Text = "9th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 9)
            ElseIf cmbWhichDate.Text = "10th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 10)
            ElseIf cmbWhichDate.Text = "11th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 11)
            ElseIf cmbWhichDate.Text = "12th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 12)
            ElseIf cmbWhichDate.Text = "13th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 13)
            ElseIf cmbWhichDate.Text = "14th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 14)
            ElseIf cmbWhichDate.Text = "15th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 15)
            ElseIf cmbWhichDate.Text = "16th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 16)
            ElseIf cmbWhichDate.Text = "17th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 17)
            ElseIf cmbWhichDate.Text = "18th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 18)
            ElseIf cmbWhichDate.Text = "19th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 19)
            ElseIf cmbWhichDate.Text = "20th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 20)
            ElseIf cmbWhichDate.Text = "21st" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 21)
            ElseIf cmbWhichDate.Text = "22nd" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 22)
            ElseIf cmbWhichDate.Text = "23rd" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 23)
            ElseIf cmbWhichDate.Text = "24th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 24)
            ElseIf cmbWhichDate.Text = "25th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 25)
            ElseIf cmbWhichDate.Text = "26th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 26)
            ElseIf cmbWhichDate.Text = "27th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 27)
            ElseIf cmbWhichDate.Text = "28th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 28)
            ElseIf cmbWhichDate.Text = "29th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 29)
            ElseIf cmbWhichDate.Text = "30th" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 30)
            ElseIf cmbWhichDate.Text = "31st" Then
                intSelectedMonth = NewDate.Month
                NewDate = New Date(CInt(strSelectedYear), intSelectedMonth, 31)
            End If
            ' If cmbWhichDate holds none of the listed texts, NewDate is returned unchanged.
            GetNextMonthsScheduledDateDateEveryMonth = NewDate
        Catch errMsg
            REM: 6-31-2004
            REM: This did not produce a correct date.....
            REM: Resort to date - 1
            REM: This is the first of June 2004.
            REM: This code is inadequate.   Leap year is to be considered however the logic
            REM: could function adequately if the first time creating a recurring appointment
            REM: is not done in December (lol.)
            If NewDate.Month.ToString = "6" And cmbWhichDate.Text = "31st" Then
                ' Thirty-day months cannot hold a 31st, so the day is clamped to the 30th.
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 30)
            ElseIf NewDate.Month.ToString = "9" And cmbWhichDate.Text = "31st" Then
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 30)
            ElseIf NewDate.Month.ToString = "4" And cmbWhichDate.Text = "31st" Then
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 30)
            ElseIf NewDate.Month.ToString = "11" And cmbWhichDate.Text = "31st" Then
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 30)
            ElseIf NewDate.Month.ToString = "2" And cmbWhichDate.Text = "31st" Then
                ' February is clamped to the 28th. In a leap year "29th" is a valid date and
                ' never reaches here, but "30th" and "31st" still become the 28th.
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 28)
            ElseIf NewDate.Month.ToString = "2" And cmbWhichDate.Text = "30th" Then
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 28)
            ElseIf NewDate.Month.ToString = "2" And cmbWhichDate.Text = "29th" Then
                NewDate = New Date(CInt(strSelectedYear), NewDate.Month, 28)
            End If
            GetNextMonthsScheduledDateDateEveryMonth = NewDate
        End Try
    End Function

    REM: This routine gets todays week of the year - not today date in the month
    REM: we want the week in the month
    REM: Find out if todays date is on a sunday
    Private Sub GetWeekNumber()
        Dim intTheADJUSTMENTNEEDED As Integer
        Dim datTodaysDate As Date
        Dim intWeekOfYear As Integer
        Dim strTheJANUARY1st As String
        Dim datTheJANUARY1st As Date
        Dim intTheDATENUMBER As Integer

        REM: Get the current selected date
        datTodaysDate = frmApptsMain.dtStartTime

        REM: This value required to bring the JANUARY1st close to the
        REM: proper number of the yearday.
        intTheADJUSTMENTNEEDED = 0

        REM: Get the number of the day in the year
        intTheDATENUMBER = datTodaysDate.DayOfYear

        REM: Gets the day of week of the first of january
        REM: of the next year and the first day of the year
        strTheJANUARY1st = "1/1/" & datTodaysDate.Year.ToString
        datTheJANUARY1st = DateValue(strTheJANUARY1st)
        ' The adjustment is the number of days in the year that come before the first Sunday. For
        ' example, a January 1 on a Wednesday gives 4 (Wed, Thu, Fri, Sat).
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Sunday Then intTheADJUSTMENTNEEDED = 0
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Monday Then intTheADJUSTMENTNEEDED = 6
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Tuesday Then intTheADJUSTMENTNEEDED = 5
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Wednesday Then intTheADJUSTMENTNEEDED = 4
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Thursday Then intTheADJUSTMENTNEEDED = 3
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Friday Then intTheADJUSTMENTNEEDED = 2
        If datTheJANUARY1st.DayOfWeek = DayOfWeek.Saturday Then intTheADJUSTMENTNEEDED = 1

        REM: Adjust the number of days appropriately
        intTheDATENUMBER = intTheDATENUMBER - intTheADJUSTMENTNEEDED
        REM: Get remainder of the day divided by 7 wiithout the number of days
        REM: at the beginning of the year.
        If intTheDATENUMBER Mod 7 = 0 Then
            REM: Need to store the week number
            intWeekOfYear = intTheDATENUMBER / 7
        Else
            REM: Need to store the week number
            intWeekOfYear = ((intTheDATENUMBER \ 7) + 1)
        End If
    End Sub

    REM: This routine assigns the target week number based on the 
    REM: drop down box selection (1st, 2nd, 3rd)
    Private Sub GetTargetWeekNumber()
        ' If the text matches none of these, the target keeps its previous value. cmbWhichWeek is
        ' only ever filled with 1st through 4th, so 5 is never chosen here.
        If cmbWhichWeek.Text = "1st" Then intTargetWeekNumber = 1
        If cmbWhichWeek.Text = "2nd" Then intTargetWeekNumber = 2
        If cmbWhichWeek.Text = "3rd" Then intTargetWeekNumber = 3
        If cmbWhichWeek.Text = "4th" Then intTargetWeekNumber = 4
        If cmbWhichWeek.Text = "5th" Then intTargetWeekNumber = 5
    End Sub

    REM:. SO WHAT WEEK IS IT?
    REM: We need to backup datWeekOfDay date to the beginnig of that date
    REM: in prep for creating a date move loop.   This new loop will
    REM: Make sure that we incrementally move along using a "mon"-"mon" loop
    REM: Just incase the date selector does not work as expected, we should
    REM: mover the datWeekOfDay date to the begining of the selected week.
    REM: There are several possible situations that can result if the
    REM: if block is not used here.
    Private Sub GetToBeginningOfTheWeek()
        ' This backs up to the Sunday of the same week by subtracting (Weekday - 1) days. Thursday
        ' (5) moves back 4 days, and a Sunday (1) is left as it is.
        If Weekday(datDateToWorkWith) = vbSaturday Then
            datDateToWorkWith = DateAdd("d", -6, datDateToWorkWith)
        ElseIf Weekday(datDateToWorkWith) = vbFriday Then
            datDateToWorkWith = DateAdd("d", -5, datDateToWorkWith)
        ElseIf Weekday(datDateToWorkWith) = vbThursday Then
            datDateToWorkWith = DateAdd("d", -4, datDateToWorkWith)
        ElseIf Weekday(datDateToWorkWith) = vbWednesday Then
            datDateToWorkWith = DateAdd("d", -3, datDateToWorkWith)
        ElseIf Weekday(datDateToWorkWith) = vbTuesday Then
            datDateToWorkWith = DateAdd("d", -2, datDateToWorkWith)
        ElseIf Weekday(datDateToWorkWith) = vbMonday Then
            datDateToWorkWith = DateAdd("d", -1, datDateToWorkWith)
        End If
    End Sub

    REM: Translate the text name of the weekday to its number.
    Private Sub TranslateWeekDayName()
        ' This reads the same combo as GetTargetWeekDayNumber, so both numbers always come out
        ' equal. If the text matches no day name, the previous value is kept.
        If cmbDayEveryWeek.Text = "Sunday" Then
            intWeekDayNumber = 1
        ElseIf cmbDayEveryWeek.Text = "Monday" Then
            intWeekDayNumber = 2
        ElseIf cmbDayEveryWeek.Text = "Tuesday" Then
            intWeekDayNumber = 3
        ElseIf cmbDayEveryWeek.Text = "Wednesday" Then
            intWeekDayNumber = 4
        ElseIf cmbDayEveryWeek.Text = "Thursday" Then
            intWeekDayNumber = 5
        ElseIf cmbDayEveryWeek.Text = "Friday" Then
            intWeekDayNumber = 6
        ElseIf cmbDayEveryWeek.Text = "Saturday" Then
            intWeekDayNumber = 7
        End If
    End Sub

    REM: Translate the text name of the weekday to its number for the TARGET WEEKDAY
    Private Sub GetTargetWeekDayNumber()
        If cmbDayEveryWeek.Text = "Sunday" Then
            intTargetWeekDayNumber = 1
        ElseIf cmbDayEveryWeek.Text = "Monday" Then
            intTargetWeekDayNumber = 2
        ElseIf cmbDayEveryWeek.Text = "Tuesday" Then
            intTargetWeekDayNumber = 3
        ElseIf cmbDayEveryWeek.Text = "Wednesday" Then
            intTargetWeekDayNumber = 4
        ElseIf cmbDayEveryWeek.Text = "Thursday" Then
            intTargetWeekDayNumber = 5
        ElseIf cmbDayEveryWeek.Text = "Friday" Then
            intTargetWeekDayNumber = 6
        ElseIf cmbDayEveryWeek.Text = "Saturday" Then
            intTargetWeekDayNumber = 7
        End If
    End Sub

    REM: This routine adds appointment records to the DB
    Private Sub AddApptsToSched()
        Dim datStartTime As Date
        Dim strTitle As String
        Dim datEndRecurDate As Date
        Dim datWithIncrement As Date
        Dim strLocalAppt As String
        REM: There are three criteria that must be met to get an end date to recur
        REM: On set date,  After a number of occurances, Some months in advance
        REM: set the date to recur on to be the start or current appt date
        datStartTime = frmApptsMain.dtStartTime

        REM: Establish the end recur date
        If radEndAfter.Checked = True Then
            ' Val returns 0 for empty or non-numeric text. Validations has already rejected
            ' anything below 1 before this point.
            datEndRecurDate = GetEndRecurDate(Val(txtNumOfOccurances.Text))
        ElseIf radEndBy.Checked = True Then
            ' The picker value is used as it stands, time of day included.
            datEndRecurDate = dtEndBy.Value
        End If
        strTitle = GetCustomerName(frmApptsMain.intCustomerIDAdd)
        REM: This sets the date that the first weekly appt will be recur.
        datWithIncrement = frmApptsMain.dtStartDate

        REM: Do the weekly recurrings
        If strTypeOfRecur = "Weekly" Then
            REM: The first is already create yet; subsequent calls each week 
            REM: moves ahead with one in time to frmApptsMain.datStartdate
            datWithIncrement = datWithIncrement.AddDays(7 * Val(cmbEveryNumOfMonths.Text))
        Else
            REM: Do the monthly recurring
            If strTypeOfRecur = "Monthly" Then
                REM: The first is already create yet; subsequent calls each week 
                REM: moves ahead with one in time to frmApptsMain.datStartdate
                datWithIncrement = datWithIncrement.AddMonths(Math.Max(1, CInt(Val(cmbEveryNumOfMonths.Text))))
            End If

        End If
        REM: This loop increments time until the endtime is hit.
        REM: the variable datwithincrement is driven by the number of weeks or months
        REM: to skip ahead to this routine will work for every or every second of third ect week or month.

        Do Until datWithIncrement > datEndRecurDate

            REM: Save a record to the db for each time (x times a month or y times every Z weeks)
            REM: Save all of the appointment data
            If strTypeOfRecur = "Weekly" Then

                REM: Since we already have an appt - create the next selected appt
                strRefID = CreateUniqueID()

                ' The "t" format is the short time pattern of the current culture, so the display
                ' text follows the machine's regional settings.
                strLocalAppt = datStartTime.ToString("t") & " " & strTitle & " " & frmApptsMain.strService1NameAdd
                REM: Create and store the appwin in the db
                InsertApptRecord(False, datWithIncrement, datStartTime, frmApptsMain.intCustomerIDAdd, strTitle, frmApptsMain.strRoom, frmApptsMain.intEmployeeID, GetCustomerContactPhone(frmApptsMain.intCustomerIDAdd), GetCategoryColor(frmApptsMain.intServiceCategory1ID), Val(cmbDuration.Text), 0, "Recurring", 0, 0, strRefID, frmApptsMain.intServiceCategory1ID, Now, frmApptsMain.intService1IDAdd, frmApptsMain.strService1NameAdd, frmApptsMain.intService2IDAdd, frmApptsMain.strService2NameAdd, frmApptsMain.intService3IDAdd, frmApptsMain.strService3NameAdd, frmApptsMain.intService4IDAdd, frmApptsMain.strService4NameAdd, frmApptsMain.intService5IDAdd, frmApptsMain.strService5NameAdd, 0, 0, 0, 0, 0, strLocalAppt, "", frmApptsMain.intRecurringID)
                REM: add in the time of the free weekly session
                REM: This increments the appt period by the period selected (every week/monthsinadvance
                datWithIncrement = datWithIncrement.AddDays(7 * Val(cmbEveryNumOfMonths.Text))

            ElseIf strTypeOfRecur = "Monthly" Then
                REM: Since we already have an appt - create the next selected appt
                strRefID = CreateUniqueID()

                REM: This routine get the next scheduling data based on the radio selection
                datWithIncrement = GetNextMonthScheduledDate(datWithIncrement)

                strLocalAppt = datStartTime.ToString("t") & " " & strTitle & " " & frmApptsMain.strService1NameAdd
                REM: Create and store the appwin in the db
                InsertApptRecord(False, datWithIncrement, datStartTime, frmApptsMain.intCustomerIDAdd, strTitle, frmApptsMain.strRoom, frmApptsMain.intEmployeeID, GetCustomerContactPhone(frmApptsMain.intCustomerIDAdd), GetCategoryColor(frmApptsMain.intServiceCategory1ID), Val(cmbDuration.Text), 0, "Recurring", 0, 0, strRefID, frmApptsMain.intServiceCategory1ID, Now, frmApptsMain.intService1IDAdd, frmApptsMain.strService1NameAdd, frmApptsMain.intService2IDAdd, frmApptsMain.strService2NameAdd, frmApptsMain.intService3IDAdd, frmApptsMain.strService3NameAdd, frmApptsMain.intService4IDAdd, frmApptsMain.strService4NameAdd, frmApptsMain.intService5IDAdd, frmApptsMain.strService5NameAdd, 0, 0, 0, 0, 0, strLocalAppt, "", frmApptsMain.intRecurringID)
                REM: add in the time of the free monthly appointment
                REM: Adjust the scheduled date to the selected month like this this actually is a once a month sub
                REM: Redo datWithIncrement 
                REM: This increments the appt period by the period selected (every month/monthsinadvance
                datWithIncrement = datWithIncrement.AddMonths(Math.Max(1, CInt(Val(cmbEveryNumOfMonths.Text))))
            End If
        Loop
    End Sub

    Private Sub radRecurMonthly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radRecurMonthly.CheckedChanged
        If radRecurMonthly.Checked = True Then
            strTypeOfRecur = "Monthly"
            SetupRecurType()
        End If
    End Sub


    Private Sub radRecurWeekly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radRecurWeekly.CheckedChanged
        If radRecurWeekly.Checked = True Then
            strTypeOfRecur = "Weekly"
            SetupRecurType()
        End If
    End Sub

    Private Sub cmbDuration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDuration.SelectedIndexChanged
        ' A typed value that is not one of the 15-minute steps leaves the previous label text in
        ' place.
        If Val(cmbDuration.Text) = 15 Then
            lblDisplayTime.Text = "15 minutes"
        ElseIf Val(cmbDuration.Text) = 30 Then
            lblDisplayTime.Text = "30 minutes"
        ElseIf Val(cmbDuration.Text) = 45 Then
            lblDisplayTime.Text = "45 minutes"
        ElseIf Val(cmbDuration.Text) = 60 Then
            lblDisplayTime.Text = "1 hour"
        ElseIf Val(cmbDuration.Text) = 75 Then
            lblDisplayTime.Text = "1 hour 15 minutes"
        ElseIf Val(cmbDuration.Text) = 90 Then
            lblDisplayTime.Text = "1 hour 30 minutes"
        ElseIf Val(cmbDuration.Text) = 105 Then
            lblDisplayTime.Text = "1 hour 45 minutes"
        ElseIf Val(cmbDuration.Text) = 120 Then
            lblDisplayTime.Text = "2 hours"
        ElseIf Val(cmbDuration.Text) = 135 Then
            lblDisplayTime.Text = "2 hours 15 minutes"
        ElseIf Val(cmbDuration.Text) = 150 Then
            lblDisplayTime.Text = "2 hours 30 minutes"
        ElseIf Val(cmbDuration.Text) = 165 Then
            lblDisplayTime.Text = "2 hours 45 minutes"
        ElseIf Val(cmbDuration.Text) = 180 Then
            lblDisplayTime.Text = "3 hours"
        ElseIf Val(cmbDuration.Text) = 195 Then
            lblDisplayTime.Text = "3 hours 15 minutes"
        ElseIf Val(cmbDuration.Text) = 210 Then
            lblDisplayTime.Text = "3 hours 30 minutes"
        ElseIf Val(cmbDuration.Text) = 225 Then
            lblDisplayTime.Text = "3 hours 45 minutes"
        ElseIf Val(cmbDuration.Text) = 240 Then
            lblDisplayTime.Text = "4 hours"
        End If
    End Sub

    REM: this routine determines the last date that
    REM: appointments will be made
    Private Function GetEndRecurDate(ByVal NumberOfAppointments As Integer) As Date
        Dim datAlteredDate As Date
        Dim intRecurFrequency As Integer
        ' Val turns the combo text into a number. SetupRecurType always sets it to "1" when the
        ' type changes.
        intRecurFrequency = Val(cmbEveryNumOfMonths.Text)
        REM: We should really just enter monthsinadvance * 4
        REM: table the issue of leapyear for now.
        datAlteredDate = frmApptsMain.dtStartDate
        If strTypeOfRecur = "Weekly" Then
            ' The weekly end date is the start date plus the count times the interval in weeks.
            ' For example, 4 visits every 2 weeks gives 4 * 14 = 56 days after dtStartDate.
            datAlteredDate = datAlteredDate.AddDays(NumberOfAppointments * (7 * intRecurFrequency))
        ElseIf strTypeOfRecur = "Monthly" Then
            REM: This accounts for appts every selected number of months
            datAlteredDate = datAlteredDate.AddMonths(NumberOfAppointments * Math.Max(1, intRecurFrequency))
        End If
        GetEndRecurDate = datAlteredDate
    End Function

    Private Sub lblMonthsOnThe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMonthsOnThe.Click
    End Sub

    Private Sub lblOccurances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOccurances.Click

    End Sub

    Private Sub txtNumOfOccurances_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumOfOccurances.TextChanged

    End Sub

    Private Sub radEndAfter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEndAfter.CheckedChanged

    End Sub

    Private Sub dtEndBy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtEndBy.ValueChanged

    End Sub

    Private Sub radEndBy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEndBy.CheckedChanged

    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        Dim strFullPath As String
        strFullPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        RunExternalProgram(strFullPath & "\SSAppointments.pdf")
    End Sub
End Class
