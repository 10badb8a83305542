' Builds a payroll report covering every employee for the date range chosen on the form, using SQL
' Server Compact tables as staging areas between steps. The Generate button drops and recreates
' the work tables and has PopulateRptDailyTempTable fill tmpRptDailyTotals for each employee. It
' then sums those rows into one tmpRptPayPeriodTotals row per employee, splits each total into
' regular and overtime minutes according to the global overtime type, prices them with rates from
' EmployeesMain, writes RptMultipleEmployeePayroll, and opens the display form. Each stage opens
' its own connections and reads the table the previous stage wrote, so the stages must run in that
' order. Most database steps catch and log their own exceptions, so a failed step leaves its table
' short and later steps carry on with whatever rows exist. Pay rates and working totals pass
' between methods through form-level fields rather than through return values.
Imports System.Data.SqlServerCe

Public Class frmRptMultipleEmployeePayroll
    ''' <summary>
    ''' Only GetRecordCount is used from this helper, in the empty-result check in
    ''' btnGenerateReport_Click that stops the report before the pay period stage.
    ''' </summary>
    Private DBGetSet As New DBGetSet
    ''' <summary>
    ''' MakeUSDate formats the dates that some queries and inserts embed in their SQL text. Other
    ''' queries here embed a DateTime's default string form instead, so date formatting differs
    ''' between methods.
    ''' </summary>
    Private TranslateDates As New TranslateDates
    Private intReportNumber As Integer              ' 1 Employee Payroll, 2 Employee Payroll By StartTime
    ''' <summary>
    ''' Read by the single-employee routines (CalculatePay, CalculatePayOld, PopulateTable,
    ''' PopulateWithDailyTotals, GetEmployeeInfo) and reset to 0 by ClearFields.
    ''' LoopThruEmpRecordsAndPopulateDailyTempTable declares a local of the same name, so this field
    ''' does not change while the multi-employee report runs.
    ''' </summary>
    Private intEmployeeID As Integer                ' Used to hold the ID of the selected employee from the combo box.
    ''' <summary>
    ''' Only CreateTables and the table-creation step of PopulateWithDailyTotals use these
    ''' form-level connection and command objects. The other methods declare locals with the same
    ''' names that hide them.
    ''' </summary>
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private cmd2 As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder
    Private ds As DataSet
    ''' <summary>
    ''' Set by GetTotals from the summed Hours and Minutes of the transactions in the selected
    ''' range. A NULL sum, which occurs when no rows match, is stored as 0.
    ''' </summary>
    Private intTTLTimeMinutes As Integer
    Private intTTLTimeHours As Integer
    ''' <summary>
    ''' The display strings take the form "&lt;hours&gt; Hrs &lt;minutes&gt; Min", for example "2
    ''' Hrs 30 Min". CalculatePay and CalculatePayOld build them, and PopulateTable passes them on
    ''' to the report insert.
    ''' </summary>
    Private strTTLTimeDisplay As String
    Private strTTLRegularTimeDisplay As String
    Private strTTLOvertimeDisplay As String
    ''' <summary>
    ''' GetPayRate sets the overtime hourly rate and both per-minute rates. CalculatePay prices
    ''' whole hours at the hourly rate and leftover minutes at the per-minute rate.
    ''' </summary>
    Private dblOvertimePayRate As Double
    Private dblPerMinuteRegularPayRate As Double
    Private dblPerMinuteOvertimePayRate As Double
    Private intRegularTimeConversion As Integer
    Private intOvertimeTimeConversion As Integer
    ''' <summary>
    ''' Results of CalculatePay and CalculatePayOld. Each is set to 0 when its minute total is not
    ''' positive, so they never carry a value over from an earlier employee.
    ''' </summary>
    Private dblTTLOvertimePay As Double
    Private dblTTLRegularPay As Double
    Private intGetHours As Integer
    Private intGetMinutes As Integer
    ''' <summary>
    ''' GetTotalSummedMinutesAndHours resets both fields to 0 and then fills them. After that call
    ''' the hour field includes the hours folded in from the minute sum.
    ''' </summary>
    Private intTTLSummedMinutes As Integer
    Private intTTLSummedHours As Integer
    ''' <summary>
    ''' Shared working values. CalculatePay, GetRegularMinutesHoursWorked and
    ''' GetOvertimeMinutesHoursWorked write them, and PopulateTable and
    ''' SummarizeAndWriteToFinalDisplayTable read them. They are only meaningful right after a
    ''' writer has run for the current employee and date.
    ''' </summary>
    Private intOvertimeHoursWorked As Integer
    Private intRegularHoursWorked As Integer
    Private intOvertimeMinutesWorked As Integer
    Private intRegularMinutesWorked As Integer
    ''' <summary>
    ''' GetEmployeePayRatesDisplay fills these from the first report row that matches an employee
    ''' name. If no row matches, they keep the previous employee's values.
    ''' </summary>
    Private dblEmployeeRegularPayRateDisplay As Double
    Private dblEmployeeOvertimePayRateDisplay As Double
    ''' <summary>
    ''' GetPayRates writes both fields, and GetPayRate also writes the regular one.
    ''' CalculateAndWriteToDisplayTable reads them straight after calling GetPayRates for the same
    ''' employee, so they must not be changed between those two steps.
    ''' </summary>
    Private dblRegularPayRate As Double
    Private dblOTPayRate As Double
    Private intSummedHours As Integer
    Private intSummedMinutes As Integer
    Private intTotalTransactions As Integer

    ''' <summary>
    ''' Making btnClose the CancelButton lets Esc close the form. ClearFields then sets both date
    ''' pickers to today.
    ''' </summary>
    Private Sub frmRptMultipleEmployeePayroll_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
    End Sub
    ''' <summary>
    ''' Called once per report, after tmpRptDailyTotals has been filled and checked to be non-empty.
    ''' It feeds each employee to PopulateTempPayPeriodTable, which produces one
    ''' tmpRptPayPeriodTotals row per employee.
    ''' </summary>
    Private Sub LoopThruDailyTempTableAndPopulatePayPeriodTempTable()
        'This routine loops thru the tmpRptDailyTotals table grabbing one employee at a time 
        'and calls on another subroutine to sum the regular and overtime minutes for them
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' DISTINCT stops an employee with several dated rows from being summed more than once.
            ' Without it the employee would get one pay period row per date, and
            ' GetWeeklyOvertimeMinutes would multiply that employee's total.
            strSQL = "select DISTINCT EmployeeID from tmpRptDailyTotals"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            ' This reader stays open while each call opens a separate connection to read the daily
            ' table and insert into the pay period table.
            Do While dr.Read = True
                PopulateTempPayPeriodTable(dr.Item("EmployeeID"))
                PauseTime(1)
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub PopulateTempPayPeriodTable(ByVal EmployeeID As Integer)
        'Sums the regular and overtime minutes for the given employee and then calls another subroutine
        'to write those totals to a pay period totals table
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' An aggregate with no GROUP BY always returns exactly one row, so the loop below runs
            ' once. When the employee has no matching rows, the sum is NULL.
            strSQL = "select SUM(TotalMinutes) as SumTotalMinutes from tmpRptDailyTotals" & _
                    " where EmployeeID= " & EmployeeID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' Prefixing "" turns a DBNull into an empty string, which Val reads as 0, so a
                ' NULL sum writes 0 minutes. A value such as "495.00" becomes 495. The Integer
                ' parameter rounds any fractional sum when this call is made.
                Me.CreatePayPeriodTempTableRecord(EmployeeID, Val("" & dr.Item("SumTotalMinutes")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the employee's pay period row. TotalRegularMinutes receives the whole summed time,
    ''' regular and overtime together, and CalculateAndWriteToDisplayTable later subtracts the
    ''' overtime from it. TotalOvertimeMinutes is left NULL.
    ''' </summary>
    Private Sub CreatePayPeriodTempTableRecord(ByVal EmployeeID As Integer, ByVal TotalMinutes As Integer)
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()

            str = "INSERT INTO tmpRptPayPeriodTotals"
            str = str & "(EmployeeID, "
            str = str & "TotalRegularMinutes "
            str = str & ") values ("

            'Employee ID
            str = str & "'" & EmployeeID & "',"

            'Total Minutes Worked
            str = str & "" & TotalMinutes & ""
            str = str & ")"

            ' Both values are concatenated straight into the SQL text. Nothing user-typed reaches
            ' this statement, only an Integer ID and an Integer minute count.
            cmd = New SqlCeCommand(str, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Turns each pay period row into one display row. It loads the employee's rates, chooses a
    ''' calculation by strPublicOvertimeType, computes regular and overtime minutes and pay, then
    ''' calls WriteToDisplayTable. Any overtime type other than "None", "Daily" or "Pay Period"
    ''' falls through every branch and writes nothing for that employee.
    ''' </summary>
    Private Sub CalculateAndWriteToDisplayTable()
        ' These locals are reused on every loop pass. Each branch assigns the ones it passes to
        ' WriteToDisplayTable before calling it, so no value leaks from one employee to the next.
        Dim dblDailyOvertimeMinutes, dblDailyOTPay, dblDailyRegulaMinutes, dblDailyRegularPay, dblOvertimeHours As Double
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            strSQL = "select * from tmpRptPayPeriodTotals"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' This call must come first because CalculateRegularPay and CalculateOTPay receive
                ' dblRegularPayRate and dblOTPayRate, which it sets. If EmployeesMain has no
                ' matching ID, the previous employee's rates stay in place.
                Me.GetPayRates(dr.Item("EmployeeID"))
                ' With no overtime, all summed minutes are regular time and the overtime time and
                ' pay columns are written as 0.
                If strPublicOvertimeType = "None" Then
                    dblDailyRegularPay = CalculateRegularPay(dr.Item("EmployeeID"), Val("" & dr.Item("TotalRegularMinutes")), dblRegularPayRate)
                    dblDailyRegulaMinutes = Val("" & dr.Item("TotalRegularMinutes"))
                    ' Minutes are rounded to two decimals here. WriteToDisplayTable converts them
                    ' to its hours form before inserting.
                    WriteToDisplayTable(dr.Item("EmployeeID"), GetEmployeeName(dr.Item("EmployeeID")), Math.Round(Val("" & dr.Item("TotalRegularMinutes")), 2), Math.Round(dblDailyRegularPay, 2), 0, 0)
                Else
                    ' Daily overtime is the sum of each day's minutes above
                    ' intPublicDailyWeeklyOvertimeHours. With an 8-hour setting and days of 540,
                    ' 480 and 600 minutes, the period total is 1620, overtime is 60 + 120 = 180,
                    ' and regular time is 1620 - 180 = 1440.
                    If strPublicOvertimeType = "Daily" Then
                        dblDailyOvertimeMinutes = Me.GetDailyOvertimeMinutes(dr.Item("EmployeeID"))
                        dblDailyRegulaMinutes = Val("" & dr.Item("TotalRegularMinutes")) - dblDailyOvertimeMinutes
                        dblDailyRegularPay = CalculateRegularPay(dr.Item("EmployeeID"), dblDailyRegulaMinutes, dblRegularPayRate)
                        dblDailyOTPay = modTimeClock.CalculateOTPay(dr.Item("EmployeeID"), dblDailyOvertimeMinutes, dblOTPayRate)
                        WriteToDisplayTable(dr.Item("EmployeeID"), GetEmployeeName(dr.Item("EmployeeID")), Math.Round(dblDailyRegulaMinutes, 2), Math.Round(dblDailyRegularPay, 2), Math.Round(dblDailyOvertimeMinutes, 2), Math.Round(dblDailyOTPay, 2))
                    Else
                        ' Pay-period overtime compares the whole period total against the same
                        ' hours setting. With a 40-hour setting and 2700 minutes, overtime is 300
                        ' minutes and regular time is 2400.
                        If strPublicOvertimeType = "Pay Period" Then
                            dblDailyOvertimeMinutes = Me.GetWeeklyOvertimeMinutes(dr.Item("EmployeeID"))
                            dblDailyRegulaMinutes = Val("" & dr.Item("TotalRegularMinutes")) - dblDailyOvertimeMinutes
                            dblDailyRegularPay = CalculateRegularPay(dr.Item("EmployeeID"), dblDailyRegulaMinutes, dblRegularPayRate)
                            dblDailyOTPay = modTimeClock.CalculateOTPay(dr.Item("EmployeeID"), dblDailyOvertimeMinutes, dblOTPayRate)
                            dblOvertimeHours = Math.Round(dblDailyRegulaMinutes / 60, 2)
                            WriteToDisplayTable(dr.Item("EmployeeID"), GetEmployeeName(dr.Item("EmployeeID")), Math.Round(dblDailyRegulaMinutes, 2), Math.Round(dblDailyRegularPay, 2), Math.Round(dblDailyOvertimeMinutes, 2), Math.Round(dblDailyOTPay, 2))
                        End If
                    End If
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    
    ''' <summary>
    ''' Loads the employee's two pay rates into the fields that CalculateAndWriteToDisplayTable
    ''' reads immediately afterwards.
    ''' </summary>
    Private Sub GetPayRates(ByVal EmployeeID As Integer)
        ' This routine gets the employee's regular and overtime pay rates and assigns
        ' them to variables.
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' ID is the EmployeesMain key, so at most one row is expected and only the first is
            ' read.
            str = "SELECT ID, RegularPay, OvertimePay from EmployeesMain where ID=" & EmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            ' Val of a NULL or empty rate gives 0. When no row is found, neither field is touched.
            If dr.Read Then
                dblRegularPayRate = Val("" & dr.Item("RegularPay"))
                dblOTPayRate = Val("" & dr.Item("OvertimePay"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Adds up, across every distinct work date of one employee within the picker range, the
    ''' minutes each day goes over the daily limit. Each day's total comes from
    ''' GetDailyTotalMinutes.
    ''' </summary>
    Private Function GetDailyOvertimeMinutes(ByVal EmployeeID As Integer) As Integer
        Dim intMinutes As Integer
        Dim dblTotalOvertimeMinutes As Double
        ' The picker values, including any time of day they carry, are embedded in the BETWEEN
        ' clause using DateTime's default string form.
        Dim dtmStartDate As DateTime = dtFrom.Value
        Dim dtmEndDate As DateTime = dtTo.Value

        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' DISTINCT WorkDate makes a date that has several rows get examined only once.
            ' GetDailyTotalMinutes then reads a single row for that date.
            strSQL = "select DISTINCT WorkDate, EmployeeID from tmpRptDailyTotals" & _
                    " where EmployeeID=" & EmployeeID & _
                    " AND WorkDate BETWEEN '" & dtmStartDate & "' AND '" & dtmEndDate & _
                    "' order by WorkDate"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                intMinutes = GetDailyTotalMinutes(dr.Item("WorkDate"), dr.Item("EmployeeID"))
                'Test to see if overtime minutes exceeds settings for overtime
                If intMinutes > (intPublicDailyWeeklyOvertimeHours * 60) Then
                    dblTotalOvertimeMinutes += intMinutes - (intPublicDailyWeeklyOvertimeHours * 60)
                End If

            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' The Double total is returned as an Integer, which rounds it. If an exception stops the
        ' loop, the minutes gathered before it are still returned.
        Return dblTotalOvertimeMinutes
    End Function
    ''' <summary>
    ''' Returns the TotalMinutes stored for one employee on one date, or a boxed 0 when there is no
    ''' such row or the query fails.
    ''' </summary>
    Private Function GetDailyTotalMinutes(ByVal Workdate As DateTime, ByVal EmployeeID As Integer) As Object
        'Get the total Minutes for the day for that employee and return them to the calling routine
        Dim dblMinutes As Object = 0
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            strSQL = "select ID, TotalMinutes from tmpRptDailyTotals" & _
                    " where WorkDate='" & Workdate & "'" & _
                    " AND EmployeeID=" & EmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            ' Only the first matching row is read. If a date has more than one row, the later rows
            ' are not added.
            If dr.Read = True Then
                dblMinutes = Val("" & dr.Item("TotalMinutes"))
            Else
                'nothing
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return dblMinutes
    End Function
    ''' <summary>
    ''' Relies on tmpRptPayPeriodTotals already holding one row per employee, written by
    ''' LoopThruDailyTempTableAndPopulatePayPeriodTempTable, so the sum below equals that employee's
    ''' period total.
    ''' </summary>
    Private Function GetWeeklyOvertimeMinutes(ByVal EmployeeID As Integer) As Integer
        ' This routine gets the total minutes worked from the tmpRptPayPeriodTotals then
        ' calculates if the weekly overtime was exceeded.
        Dim dblTotalMinutesWorked As Integer
        Dim dblOvertimeMinutes As Double = 0
        Dim dtmStartDate As DateTime = dtFrom.Value
        Dim dtmEndDate As DateTime = dtTo.Value
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' The aggregate returns one row. A NULL sum becomes 0 through Val, which gives 0
            ' overtime minutes.
            strSQL = "select SUM(TotalRegularMinutes) as SumTotalRegularMinutes from tmpRptPayPeriodTotals" & _
                    " where EmployeeID=" & EmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' The Integer variable rounds any fractional sum before it is compared with the
                ' limit.
                dblTotalMinutesWorked = Val("" & dr.Item("SumTotalRegularMinutes"))
                If (dblTotalMinutesWorked / 60) > intPublicDailyWeeklyOvertimeHours Then
                    ' The hours over the limit, then in minutes. With a 40 hour limit: 2700
                    ' minutes is 45 h, giving 5 and then 300 minutes; 2490 minutes is 41.5 h,
                    ' giving 1.5 and then 90 minutes.
                    dblOvertimeMinutes = (dblTotalMinutesWorked / 60) - intPublicDailyWeeklyOvertimeHours
                    dblOvertimeMinutes = dblOvertimeMinutes * 60
                Else
                    dblOvertimeMinutes = 0
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Returned as an Integer. The 90.0 from the example in the comment above comes back as 90.
        Return dblOvertimeMinutes
    End Function
    ''' <summary>
    ''' Writes one employee's row to RptMultipleEmployeePayroll. Its columns match the table that
    ''' CreateTables builds, and the report's date range is taken from the pickers.
    ''' </summary>
    Private Sub WriteToDisplayTable(ByVal EmployeeID As Integer, ByVal Employee As String, ByVal RegularTime As Double, ByVal RegularPay As Double, ByVal OverTime As Double, ByVal OTPay As Double)
        'Call on external subroutine to convert total minutes to hhmm format for display
        RegularTime = modTimeClock.ConvertToHrs(RegularTime)
        ' Both conversions run before the Try block, so an exception from ConvertToHrs goes back
        ' to CalculateAndWriteToDisplayTable. That method logs it and ends its loop.
        OverTime = modTimeClock.ConvertToHrs(OverTime)
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim str As String

            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()

            ' Only the employee name goes in as a parameter, so apostrophes in names cannot break
            ' the statement. The numbers and dates are concatenated as text.
            str = "INSERT INTO RptMultipleEmployeePayroll ("
            str = str & "EmployeeID, "
            str = str & "Employee, "
            str = str & "RegularTime, "
            str = str & "RegularPay, "
            str = str & "OverTime, "
            str = str & "OTPay, "
            str = str & "ReportStartDate, "
            str = str & "ReportEndDate "
            str = str & ") values ("

            'Employee ID
            str = str & "" & EmployeeID & ","

            'Employee Name
            str = str & "@Employee,"

            'Regular Time
            str = str & "" & RegularTime & ","

            'Regular Pay
            str = str & "" & RegularPay & ","

            'Overtime Time
            str = str & "" & OverTime & ","

            'Overtime PAy
            str = str & "" & OTPay & ","

            'start date
            str = str & "'" & dtFrom.Value.ToShortDateString & "',"

            'end date
            str = str & "'" & dtTo.Value.ToShortDateString & "')"

            cmd = New SqlCeCommand(str, cn)
            ' Prefixing "" turns a Nothing name into an empty string before it is bound.
            cmd.Parameters.AddWithValue("@Employee", "" & Employee)
            cmd.ExecuteNonQuery()

            'close your database connection
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Works out one employee's regular and overtime pay for the selected range and stores the
    ''' results in form fields. It reads the overtime settings, rounds each transaction's time with
    ''' TimeRound, writes rounded daily rows to tmpRptDailyTotals, splits the minutes by pay-period
    ''' or daily rules, and prices both parts with the GetPayRate fields.
    ''' </summary>
    Private Sub CalculatePay(ByVal EmployeeID As Integer, ByVal TotalMinutesWorked As Integer)
        Dim blnPayPeriodOvertime As Boolean
        Dim intOvertimeHours As Integer
        Dim intOvertimeMinutes As Integer
        Dim intRegularMinutes As Integer

        'Load the settings for "standard" overtime i.e. 1 1/2 times for extra time worked per day or pay period
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String

            ' The settings table name is "Settings" followed by strPublicAppInitials, and only its
            ' first row is used.
            str = "SELECT PayPeriodOvertime, OvertimeHours from " & _
                    " Settings" & strPublicAppInitials

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            ' If no settings row is found, the flag stays False and the hours stay 0, which sends
            ' the split below into the daily branch.
            If dr.Read Then
                blnPayPeriodOvertime = dr.Item("PayPeriodOvertime")
                intOvertimeHours = dr.Item("OvertimeHours")
            End If

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Round the time of each of this employee's transactions
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String
            Dim str2 As String

            ' Filters on the form field intEmployeeID, not on the EmployeeID parameter. The dates
            ' are parsed from the picker text and embedded in their default string form.
            str = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >=" & _
                    " '" & CDate(dtFrom.Text) & "' and TransactionDate <=" & _
                    " '" & CDate(dtTo.Text) & "'" & _
                    " and EmployeeID=" & intEmployeeID

            str2 = "select * from tmpRptDailyTotals"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                TimeRound(dr.Item("Hours"), dr.Item("Minutes"))
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Write the rounded daily totals for this employee
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String

            str = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >=" & _
                    " '" & CDate(dtFrom.Text) & "' and TransactionDate <=" & _
                    " '" & CDate(dtTo.Text) & "'" & _
                    " and EmployeeID=" & intEmployeeID


            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                TimeRound(dr.Item("Hours"), dr.Item("Minutes"))
                ' Each inserted total is rebuilt from the public rounding results read right after
                ' TimeRound. For example, 7 hours and 45 minutes give 7 * 60 + 45 = 465 minutes.
                InsertIntoDailyTotalsReport(GetEmployeeName(intEmployeeID), dr.Item("TransactionDate"), (modPublicVars.intPublicTimeRoundHours * 60) + modPublicVars.intPublicTimeRoundMinutes)
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Write the rounded daily totals for this employee again
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String

            str = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >=" & _
                    " '" & CDate(dtFrom.Text) & "' and TransactionDate <=" & _
                    " '" & CDate(dtTo.Text) & "'" & _
                    " and EmployeeID=" & intEmployeeID


            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                TimeRound(dr.Item("Hours"), dr.Item("Minutes"))
                InsertIntoDailyTotalsReport(GetEmployeeName(intEmployeeID), dr.Item("TransactionDate"), (modPublicVars.intPublicTimeRoundHours * 60) + modPublicVars.intPublicTimeRoundMinutes)
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Get the total minutes worked so far this pay period from tmpRptDailyTotals
        If blnPayPeriodOvertime = True And intOvertimeHours > 0 Then
            ' This calculation is for the pay period overtime yes, settings
            Try
                Dim cmd As SqlCeCommand
                Dim cn As SqlCeConnection
                Dim dr As SqlCeDataReader
                Dim str As String

                str = "SELECT SUM(TotalMinutes) as SumTotalMinutes from tmpRptDailyTotals"

                cn = New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlCeCommand(str, cn)
                dr = cmd.ExecuteReader

                Do While dr.Read
                    ' The test is strictly greater than, so a total of exactly intOvertimeHours *
                    ' 60 is all regular time.
                    If dr.Item("SumTotalMinutes") > (intOvertimeHours * 60) Then
                        intOvertimeMinutes = dr.Item("SumTotalMinutes") - (intOvertimeHours * 60)
                    Else
                        intOvertimeMinutes = 0
                    End If
                    intRegularMinutes = dr.Item("SumTotalMinutes") - intOvertimeMinutes
                Loop

                dr.Close()
                cn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                LogError(strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        Else
            ' Used when pay-period overtime is off or no overtime hours are set.
            ' PopulateWithDailyTotals runs first, and then each daily row is compared with the
            ' limit on its own.
            PopulateWithDailyTotals()
            ' This calculation is for the pay period overtime no, or settings
            Try
                Dim cmd As SqlCeCommand
                Dim cn As SqlCeConnection
                Dim dr As SqlCeDataReader
                Dim str As String

                intOvertimeMinutes = 0
                intRegularMinutes = 0

                str = "SELECT TotalMinutes from tmpRptDailyTotals"

                cn = New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlCeCommand(str, cn)
                dr = cmd.ExecuteReader

                Do While dr.Read
                    If dr.Item("TotalMinutes") > (intOvertimeHours * 60) Then
                        intOvertimeMinutes = (dr.Item("TotalMinutes") - (intOvertimeHours * 60)) + intOvertimeMinutes
                        intRegularMinutes = (dr.Item("TotalMinutes") - intOvertimeMinutes) + intRegularMinutes
                    Else
                        If dr.Item("TotalMinutes") > 0 Then
                            intRegularMinutes = dr.Item("TotalMinutes") + intRegularMinutes
                            intOvertimeMinutes = 0
                        End If
                    End If
                Loop

                dr.Close()
                cn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                LogError(strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

        ' Calculate totals and display
        ' NOw we know the amount of overtime Minutes and we can calculate the pay and display the results

        Dim intTime As Double = 0
        Dim dblTotalOTPayMinutesWorkedCalculated As Double
        Dim dblTotalOTPayHoursWorkedCalculated As Double

        ' Whole hours are priced at the hourly rate and only the leftover minutes at the
        ' per-minute rate. That keeps the two-decimal rounding of the per-minute rate off most of
        ' the time. At 20.00 an hour the per-minute rate is 0.33, so 150 minutes with 2 whole
        ' hours costs 2 * 20 + 30 * 0.33 = 49.90.
        If intOvertimeMinutes > 0 Then
            intTime = intOvertimeMinutes / 60
            intOvertimeHoursWorked = GetBeforeDecimal(intTime)
            ' The leftover minutes are the total minus the whole hours times 60. For example, 150
            ' - 2 * 60 = 30.
            intOvertimeMinutesWorked = intOvertimeMinutes - (intOvertimeHoursWorked * 60)
            dblTotalOTPayHoursWorkedCalculated = (intOvertimeHoursWorked * dblOvertimePayRate)
            dblTotalOTPayMinutesWorkedCalculated = (intOvertimeMinutesWorked * dblPerMinuteOvertimePayRate)
            dblTTLOvertimePay = dblTotalOTPayHoursWorkedCalculated + dblTotalOTPayMinutesWorkedCalculated
        Else
            dblTTLOvertimePay = 0
        End If
        If intRegularMinutes > 0 Then
            intTime = intRegularMinutes / 60
            intRegularHoursWorked = GetBeforeDecimal(intTime)
            intRegularMinutesWorked = intRegularMinutes - (intRegularHoursWorked * 60)
            dblTotalOTPayHoursWorkedCalculated = (intRegularHoursWorked * dblRegularPayRate)
            dblTotalOTPayMinutesWorkedCalculated = (intRegularMinutesWorked * dblPerMinuteRegularPayRate)
            dblTTLRegularPay = dblTotalOTPayHoursWorkedCalculated + dblTotalOTPayMinutesWorkedCalculated
        Else
            dblTTLRegularPay = 0
        End If

        'Convert into Hrs and Minutes for Display
        strTTLOvertimeDisplay = intOvertimeHoursWorked & " Hrs " & intOvertimeMinutesWorked & " Min"
        ' The hour and minute fields are assigned only inside the positive branches above. When a
        ' total is 0, its display string shows whatever values the fields held before.
        strTTLRegularTimeDisplay = intRegularHoursWorked & " Hrs " & intRegularMinutesWorked & " Min"


        '---------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Writes one report row for each completed transaction of the selected employee in the date
    ''' range, with that day's time split and totals attached.
    ''' </summary>
    Private Sub PopulateTable()
        Dim dtmDate As DateTime
        Dim TotalMinutesWorked As Integer
        Dim SettingsOverTimeHours As Integer

        ' The overtime setting and the pay rates are read once before the loop. GetPayRate fills
        ' the rate fields that every insert below passes on.
        SettingsOverTimeHours = GetSettingsOvertimeHours()
        GetPayRate(intEmployeeID)
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' Ordering by TransactionDate makes the report rows go in chronologically.
            strSQL = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >= " & _
                    "'" & TranslateDates.MakeUSDate(dtFrom.Text) & "' and TransactionDate <= " & _
                    "'" & TranslateDates.MakeUSDate(dtTo.Text) & "'" & _
                    " and EmployeeID=" & intEmployeeID & _
                    " order by TransactionDate"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' Check if there is a TimeOut
                ' Regular minutes = RegularHours * 60 + Regular minutes.  Do the same for overtime.
                ' Then overall Time and Pay totals.
                dtmDate = CDate(dr.Item("TransactionDate"))
                ' Transactions with no TimeOut, which are still clocked in, are skipped and
                ' produce no report row.
                If Not IsDBNull(dr.Item("TimeOut")) Then
                    ' The total covers every transaction on that date. A day with two completed
                    ' transactions therefore gives two rows carrying the same day totals.
                    TotalMinutesWorked = GetTotalMinutesWorked(intEmployeeID, dtmDate)
                    GetRegularMinutesHoursWorked(intEmployeeID, dtmDate, TotalMinutesWorked, SettingsOverTimeHours)
                    ' Overtime figures are only computed when the settings give a positive number
                    ' of overtime hours.
                    If SettingsOverTimeHours > 0 Then
                        GetOvertimeMinutesHoursWorked(intEmployeeID, dtmDate, TotalMinutesWorked, SettingsOverTimeHours)
                    End If

                    ' The minute, hour, display and pay arguments come from form fields, so they
                    ' reflect whatever the calculation routines last wrote.
                    InsertIntoMultiplePayrollReport(dr.Item("EmployeeID"), dr.Item("TransactionDate"), GetEmployeeName(intEmployeeID), dblRegularPayRate, dblOvertimePayRate, dr.Item("TimeIn"), dr.Item("TimeOut"), dr.Item("Minutes"), dr.Item("Hours"), intRegularMinutesWorked, intRegularHoursWorked, intOvertimeMinutesWorked, intOvertimeHoursWorked, strTTLTimeDisplay, strTTLRegularTimeDisplay, strTTLOvertimeDisplay, dblTTLRegularPay, dblTTLOvertimePay)
                End If

            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the regular-time fields and then reads the day total again through
    ''' GetTotalMinutesWorked. The TotalMinutesWorked argument passed in is replaced by that value.
    ''' </summary>
    Private Sub GetRegularMinutesHoursWorked(ByVal EmployeeID As Integer, ByVal TransactionDate As DateTime, ByVal TotalMinutesWorked As Integer, ByVal SettingsOvertimeHours As Integer)
        Dim intHoursConvertedToMinutes As Integer


        intRegularMinutesWorked = 0
        intRegularHoursWorked = 0
        TotalMinutesWorked = GetTotalMinutesWorked(EmployeeID, TransactionDate)

        If SettingsOvertimeHours > 0 Then
            If TotalMinutesWorked > (SettingsOvertimeHours * 60) Then
                intHoursConvertedToMinutes = SettingsOvertimeHours / 60
                intRegularMinutesWorked = intHoursConvertedToMinutes - TotalMinutesWorked
                intRegularHoursWorked = (TotalMinutesWorked - intRegularMinutesWorked) * 60
            Else


                'If less than 1 hour worked
                If TotalMinutesWorked / 60 < 0 Then
                    intRegularMinutesWorked = TotalMinutesWorked
                    intRegularHoursWorked = 0
                Else
                    intRegularHoursWorked = TotalMinutesWorked / 60
                    intRegularMinutesWorked = TotalMinutesWorked
                End If
            End If
        Else

            'If less than 1 hour worked
            If TotalMinutesWorked / 60 < 1 Then
                intRegularMinutesWorked = TotalMinutesWorked
                intRegularHoursWorked = 0
            Else
                ' Assigning the Double quotient to an Integer field rounds to the nearest whole
                ' number with ties to even, so 150 minutes gives 2 and 210 minutes gives 4.
                intRegularHoursWorked = TotalMinutesWorked / 60
                intRegularMinutesWorked = TotalMinutesWorked
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the overtime fields and works from the TotalMinutesWorked argument as passed in,
    ''' unlike GetRegularMinutesHoursWorked, which reads the day again.
    ''' </summary>
    Private Sub GetOvertimeMinutesHoursWorked(ByVal EmployeeID As Integer, ByVal TransactionDate As DateTime, ByVal TotalMinutesWorked As Integer, ByVal SettingsOvertimeHours As Integer)
        Dim intHoursConvertedToMinutes As Integer

        intOvertimeMinutesWorked = 0
        intOvertimeHoursWorked = 0

        If TotalMinutesWorked > (SettingsOvertimeHours * 60) Then
            intHoursConvertedToMinutes = SettingsOvertimeHours / 60
            intRegularMinutesWorked = intHoursConvertedToMinutes - TotalMinutesWorked
            intOvertimeMinutesWorked = TotalMinutesWorked - intRegularMinutesWorked
            intRegularHoursWorked = (TotalMinutesWorked - intRegularMinutesWorked) * 60
        Else
            'If less than 1 hour worked
            If TotalMinutesWorked / 60 < 0 Then
                intRegularMinutesWorked = TotalMinutesWorked
                intRegularHoursWorked = 0
            Else
                intRegularHoursWorked = TotalMinutesWorked / 60
                intRegularMinutesWorked = TotalMinutesWorked
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the day's total minutes for an employee when no overtime limit is set or when the
    ''' day is at or below the limit. The limit is read from settings on every call.
    ''' </summary>
    Private Function GetRegularMinutesWorked(ByVal EmployeeID As Integer, ByVal TransactionDate As DateTime) As Integer
        Dim intTotalMinutesWorked As Integer = 0
        Dim intTotalRegularMinutesWorked As Integer = 0
        Dim intSettingsOvertimeHours As Integer

        intTotalRegularMinutesWorked = 0
        intSettingsOvertimeHours = GetSettingsOvertimeHours()
        intTotalMinutesWorked = GetTotalMinutesWorked(EmployeeID, TransactionDate)
        If intSettingsOvertimeHours > 0 Then
            If intTotalMinutesWorked > (intSettingsOvertimeHours * 60) Then
                Dim intHoursConvertedToMinutes As Integer = intSettingsOvertimeHours * 60
                intTotalRegularMinutesWorked = intHoursConvertedToMinutes - intTotalMinutesWorked
            Else
                intTotalRegularMinutesWorked = intTotalMinutesWorked
            End If
        Else
            intTotalRegularMinutesWorked = intTotalMinutesWorked
        End If
        Return intTotalRegularMinutesWorked
    End Function
    ''' <summary>
    ''' Returns the OvertimeHours value from the first row of the app's settings table. It returns 0
    ''' when there is no row, the value is NULL or the query fails.
    ''' </summary>
    Private Function GetSettingsOvertimeHours() As Integer
        Dim dblOvertimeHours As Integer = 0
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            strSQL = "select ID, OvertimeHours" & _
                    " from Settings" & strPublicAppInitials

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            If dr.Read = True Then
                dblOvertimeHours = Val("" & dr.Item("OvertimeHours"))
            Else
                'nothing
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return dblOvertimeHours
    End Function
    ''' <summary>
    ''' Adds the Hours and the Minutes of every transaction on the given date separately, then
    ''' converts to minutes. Rows of 3 h 45 m and 4 h 30 m give 7 hours and 75 minutes, which
    ''' returns 7 * 60 + 75 = 495.
    ''' </summary>
    Private Function GetTotalMinutesWorked(ByVal EmployeeID As Integer, ByVal TransactionDate As DateTime) As Integer
        Dim intHoursWorked As Integer = 0
        Dim intMinutesWorked As Integer = 0
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            ' Matches TransactionDate exactly against the date's default string form, so only
            ' transactions stored with that same date and time are counted.
            strSQL = "select * from " & _
                    strPublicAppInitials & "TimeTransactions" & _
                    " where TransactionDate = '" & TransactionDate & "'" & _
                    " and EmployeeID=" & EmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' Each Val result is rounded as it is added to the Integer totals, and NULL
                ' columns add 0.
                intHoursWorked = intHoursWorked + (Val("" & dr.Item("Hours")))
                intMinutesWorked = intMinutesWorked + (Val("" & dr.Item("Minutes")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return (intHoursWorked * 60) + intMinutesWorked
    End Function

    ''' <summary>
    ''' Builds one final display row for each distinct employee in RptMultipleEmployeePayroll, using
    ''' the pay-rate and summed-time fields that the two helper calls fill just before each insert.
    ''' </summary>
    Private Sub SummarizeAndWriteToFinalDisplayTable()
        Try
            Dim strSQL As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            strSQL = "select DISTINCT EmployeeID from rptMultipleEmployeePayroll"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                GetEmployeePayRatesDisplay(dr.Item("EmployeeID"))
                GetTotalSummedMinutesAndHours(dr.Item("Employee"))
                ' The two pay totals come from SumMoneyField, which sums the named column over the
                ' whole RptMultipleEmployeePayroll table.
                Me.InsertIntoFinalDisplayTable(GetStringSetting("SettingsMain", "BusinessName"), dr.Item("Employee"), dblEmployeeRegularPayRateDisplay, dblEmployeeOvertimePayRateDisplay, intRegularMinutesWorked, intRegularHoursWorked, intOvertimeMinutesWorked, intOvertimeHoursWorked, intRegularHoursWorked + intOvertimeHoursWorked & " Hrs " & intRegularMinutesWorked + intOvertimeMinutesWorked & " Min", intRegularHoursWorked & " Hrs " & intRegularMinutesWorked & " Min", intOvertimeHoursWorked & " Hrs " & intOvertimeMinutesWorked & " Min", SumMoneyField("TTLRegularPay"), SumMoneyField("TTLOvertimePay"))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ConnectToDB2()
    End Sub
    ''' <summary>
    ''' Creates the three work tables for the report. Each CREATE has its own Try with an empty
    ''' Catch, so an error such as the table already existing is silently skipped and the next table
    ''' is still attempted.
    ''' </summary>
    Public Sub CreateTables()
        'Create table to be used for the this report
        Try
            Dim str As String
            str = "CREATE TABLE rptMultipleEmployeePayroll ("
            str = str & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            ' The IDs are stored as numeric(18,2) and the minute totals as numeric, which is why
            ' readers convert values with Val before doing Integer arithmetic.
            str = str & "[EmployeeID] numeric(18,2)," & _
                    "[Employee] nvarchar(75)," & _
                    "[RegularTime] numeric(18,2)," & _
                    "[RegularPay] money," & _
                    "[OverTime] numeric(18,2)," & _
                    "[OTPay] money," & _
                    "[ReportStartDate] datetime," & _
                    "[ReportEndDate] datetime"
            str = str & ")"
            ' Uses the form-level connection and command fields, which are reassigned for each of
            ' the three statements.
            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        'Create table to be used for this report only
        Try
            Dim str As String
            str = "CREATE TABLE tmpRptDailyTotals ("
            str = str & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            ' The daily table stores Employee, EmployeeID, WorkDate and TotalMinutes.
            ' InsertTotalForThatDate fills all four, while InsertIntoDailyTotalsReport leaves
            ' EmployeeID NULL.
            str = str & "[Employee] nvarchar(75)," & _
                    "[EmployeeID] numeric(18,2)," & _
                    "[WorkDate] datetime," & _
                    "[TotalMinutes] numeric(18,2)"
            str = str & ")"
            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        'Create table to be used to sum up regular minutes for a pay period
        Try
            Dim str As String
            str = "CREATE TABLE tmpRptPayPeriodTotals ("
            str = str & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            ' Only EmployeeID and TotalRegularMinutes are written, by
            ' CreatePayPeriodTempTableRecord. TotalOvertimeMinutes stays NULL.
            str = str & "[EmployeeID] numeric," & _
                    "[TotalRegularMinutes] numeric(18,2)," & _
                    "[TotalOvertimeMinutes] numeric(18,2)"
            str = str & ")"
            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sums Hours and Minutes over every transaction in the date range, with no employee filter,
    ''' stores the sums in the intTTLTime fields, and then passes them to TimeRound.
    ''' </summary>
    Private Sub GetTotals()
        ' This routine is used when only calculating one employee's payroll

        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "select SUM(Minutes) as SumMinutes, sum(Hours) as SumHours from " & _
                    strPublicAppInitials & "TimeTransactions" & _
                    " where TransactionDate >= '" & TranslateDates.MakeUSDate(dtFrom.Text) & _
                    "' and TransactionDate <= '" & TranslateDates.MakeUSDate(dtTo.Text) & "'"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' SUM returns NULL when no transaction matches, and assigning DBNull to an Integer
                ' would throw, so both sums are checked first.
                If IsDBNull(dr.Item("SumMinutes")) Then
                    intTTLTimeMinutes = 0
                Else
                    intTTLTimeMinutes = dr.Item("SumMinutes")
                End If

                If IsDBNull(dr.Item("SumHours")) Then
                    intTTLTimeHours = 0
                Else
                    intTTLTimeHours = dr.Item("SumHours")
                End If

            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Runs after the Try block, so it still executes when the query fails and uses whatever
        ' values the fields already held.
        modTimeClock.TimeRound(intTTLTimeHours, intTTLTimeMinutes)
    End Sub
    ''' <summary>
    ''' Looks up the selected employee and writes the ID it finds back into intEmployeeID. If no row
    ''' matches, the field keeps its value.
    ''' </summary>
    Private Sub GetEmployeeInfo()
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "SELECT ID, RegularPay, OvertimePay from " & _
                    " EmployeesMain where ID=" & intEmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read
                intEmployeeID = CInt("" & dr.Item("ID"))
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Fills all four rate fields for one employee. The per-minute rates are the hourly rates
    ''' divided by 60 and rounded to two decimals, so 15.00 gives 0.25 and 20.00 gives 0.33.
    ''' </summary>
    Private Sub GetPayRate(ByVal EmployeeID As Integer)
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "SELECT ID, RegularPay, OvertimePay from " & _
                    " EmployeesMain where ID=" & EmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read
                ' The values are assigned straight from the reader, so a NULL rate causes a
                ' conversion exception, which the Catch logs, and the remaining fields are left as
                ' they were.
                dblRegularPayRate = dr.Item("RegularPay")


                dblOvertimePayRate = dr.Item("OvertimePay")

                dblPerMinuteRegularPayRate = Math.Round(dr.Item("RegularPay") / 60, 2)


                dblPerMinuteOvertimePayRate = Math.Round(dr.Item("OvertimePay") / 60, 2)

            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps and calculation as CalculatePay. The difference is that the
    ''' date-range queries pass the picker dates through TranslateDates.MakeUSDate before embedding
    ''' them.
    ''' </summary>
    Private Sub CalculatePayOld()
        Dim blnPayPeriodOvertime As Boolean
        Dim intOvertimeHours As Integer
        Dim intOvertimeMinutes As Integer
        Dim intRegularMinutes As Integer

        'Load the settings for "standard" overtime i.e. 1 1/2 times for extra time worked per day or pay period
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String

            str = "SELECT PayPeriodOvertime, OvertimeHours from " & _
                    " Settings" & strPublicAppInitials

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            ' If no settings row is found, the flag stays False and the hours stay 0, which
            ' selects the daily branch below.
            If dr.Read Then
                blnPayPeriodOvertime = dr.Item("PayPeriodOvertime")
                intOvertimeHours = dr.Item("OvertimeHours")
            End If

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Round the time of each of this employee's transactions
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String
            Dim str2 As String

            str = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >= " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtFrom.Text)) & "' and TransactionDate <= " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtTo.Text).ToShortDateString) & "'" & _
                    " and EmployeeID=" & intEmployeeID

            str2 = "select * from tmpRptDailyTotals"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                TimeRound(dr.Item("Hours"), dr.Item("Minutes"))
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Write the rounded daily totals for this employee
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String

            str = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >= " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtFrom.Text)) & "' and TransactionDate <= " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtTo.Text).ToShortDateString) & "'" & _
                    " and EmployeeID=" & intEmployeeID


            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                TimeRound(dr.Item("Hours"), dr.Item("Minutes"))
                ' Each total is built as intPublicTimeRoundHours * 60 + intPublicTimeRoundMinutes,
                ' read right after TimeRound for that transaction.
                InsertIntoDailyTotalsReport(GetEmployeeName(intEmployeeID), dr.Item("TransactionDate"), (modPublicVars.intPublicTimeRoundHours * 60) + modPublicVars.intPublicTimeRoundMinutes)
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Write the rounded daily totals for this employee again
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            Dim str As String

            str = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >= " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtFrom.Text).ToShortDateString) & "' and TransactionDate <= " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtTo.Text).ToShortDateString) & "'" & _
                    " and EmployeeID=" & intEmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                TimeRound(dr.Item("Hours"), dr.Item("Minutes"))

                InsertIntoDailyTotalsReport(GetEmployeeName(intEmployeeID), dr.Item("TransactionDate"), (modPublicVars.intPublicTimeRoundHours * 60) + modPublicVars.intPublicTimeRoundMinutes)
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Get the total minutes worked so far this pay period from tmpRptDailyTotals
        If blnPayPeriodOvertime = True And intOvertimeHours > 0 Then
            ' This calculation is for the pay period overtime yes, settings
            Try
                Dim cmd As SqlCeCommand
                Dim cn As SqlCeConnection
                Dim dr As SqlCeDataReader
                Dim str As String

                str = "SELECT SUM(TotalMinutes) as SumTotalMinutes from tmpRptDailyTotals"

                cn = New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlCeCommand(str, cn)
                dr = cmd.ExecuteReader

                Do While dr.Read
                    If dr.Item("SumTotalMinutes") > (intOvertimeHours * 60) Then
                        intOvertimeMinutes = dr.Item("SumTotalMinutes") - (intOvertimeHours * 60)
                    Else
                        intOvertimeMinutes = 0
                    End If

                    intRegularMinutes = dr.Item("SumTotalMinutes") - intOvertimeMinutes
                Loop

                dr.Close()
                cn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                LogError(strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        Else
            PopulateWithDailyTotals()
            ' This calculation is for the pay period overtime no, or settings
            Try
                Dim cmd As SqlCeCommand
                Dim cn As SqlCeConnection
                Dim dr As SqlCeDataReader
                Dim str As String

                intOvertimeMinutes = 0
                intRegularMinutes = 0

                str = "SELECT TotalMinutes from tmpRptDailyTotals"

                cn = New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                cmd = New SqlCeCommand(str, cn)
                dr = cmd.ExecuteReader

                Do While dr.Read
                    If dr.Item("TotalMinutes") > (intOvertimeHours * 60) Then
                        intOvertimeMinutes = (dr.Item("TotalMinutes") - (intOvertimeHours * 60)) + intOvertimeMinutes
                        intRegularMinutes = (dr.Item("TotalMinutes") - intOvertimeMinutes) + intRegularMinutes
                    Else
                        If dr.Item("TotalMinutes") > 0 Then
                            intRegularMinutes = dr.Item("TotalMinutes") + intRegularMinutes
                            intOvertimeMinutes = 0
                        End If
                    End If
                Loop

                dr.Close()
                cn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                LogError(strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

        ' Calculate totals and display
        ' NOw we know the amount of overtime Minutes and we can calculate the pay and display the results

        Dim intTime As Double = 0
        Dim dblTotalOTPayMinutesWorkedCalculated As Double
        Dim dblTotalOTPayHoursWorkedCalculated As Double

        ' Pricing works as in CalculatePay. Whole hours use the hourly rate and leftover minutes
        ' use the rounded per-minute rate, both taken from the fields GetPayRate last set.
        If intOvertimeMinutes > 0 Then
            intTime = intOvertimeMinutes / 60
            intOvertimeHoursWorked = modTimeClock.GetBeforeDecimal(intTime)
            intOvertimeMinutesWorked = (intOvertimeMinutes - (intOvertimeHoursWorked * 60))

            dblTotalOTPayHoursWorkedCalculated = (intOvertimeHoursWorked * dblOvertimePayRate)


            dblTotalOTPayMinutesWorkedCalculated = intOvertimeMinutesWorked * dblPerMinuteOvertimePayRate

            dblTTLOvertimePay = dblTotalOTPayHoursWorkedCalculated + dblTotalOTPayMinutesWorkedCalculated
        Else
            dblTTLOvertimePay = 0
        End If
        If intRegularMinutes > 0 Then
            intTime = intRegularMinutes / 60
            intRegularHoursWorked = modTimeClock.GetBeforeDecimal(intTime)
            intRegularMinutesWorked = (intRegularMinutes - (intRegularHoursWorked * 60))

            dblTotalOTPayHoursWorkedCalculated = (intRegularHoursWorked * dblRegularPayRate)
            dblTotalOTPayMinutesWorkedCalculated = intRegularMinutesWorked * dblPerMinuteRegularPayRate
            dblTTLRegularPay = dblTotalOTPayHoursWorkedCalculated + dblTotalOTPayMinutesWorkedCalculated
        Else
            dblTTLRegularPay = 0
        End If

        'Convert into Hrs and Minutes for Display
        strTTLOvertimeDisplay = intOvertimeHoursWorked & " Hrs " & intOvertimeMinutesWorked & " Min"
        ' When a minute total is 0, its hour and minute fields are not reassigned, so the display
        ' string shows their previous values.
        strTTLRegularTimeDisplay = intRegularHoursWorked & " Hrs " & intRegularMinutesWorked & " Min"


        '---------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Tries to create tmpRptDailyTotals2, then goes through the selected employee's transactions
    ''' in the range. For each date not yet present in tmpRptDailyTotals, it sums that date's hours
    ''' and minutes and passes them to TimeRound.
    ''' </summary>
    Private Sub PopulateWithDailyTotals()
        Dim str As String
        Try
            ' btnGenerateReport_Click does not drop tmpRptDailyTotals2. On a later run the CREATE
            ' fails, the error is logged, and the second step still runs.
            str = "CREATE TABLE tmpRptDailyTotals2 ("
            str = str & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            str = str & "[Employee] nvarchar(75)," & _
                        "[WorkDate] datetime," & _
                        "[TotalMinutes] numeric(18,2)," & _
                        "[TTLOvertimePay] money)"
            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(str, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Now get a list of dates by employee from the time transactions between the two dates
        Try
            Dim cmd, cmd2 As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr, dr2 As SqlCeDataReader
            Dim strSQL, str2, str3 As String

            ' The upper bound is the day after the end date with a strict less-than, so
            ' transactions at any time on the end date are included. An end date of 3/14 gives "<
            ' 3/15", which includes 3/14 at 14:30.
            strSQL = "select * from " & _
                    strPublicAppInitials & "TimeTransactions where TransactionDate >= " & _
                    "'" & TranslateDates.MakeUSDate(dtFrom.Text) & "' and TransactionDate < " & _
                    "'" & TranslateDates.MakeUSDate(CDate(dtTo.Text).AddDays(1).ToShortDateString) & "'" & _
                    " and EmployeeID=" & intEmployeeID

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                ' The existence check uses the transaction's own date value, so it only finds a
                ' daily row stored with that same date form.
                str3 = "select * from tmpRptDailyTotals where WorkDate='" & dr.Item("TransactionDate") & "' and EmployeeID=" & intEmployeeID

                If Not DateAlreadySummedAndWritten(str3) Then
                    str2 = "select SUM(Minutes) as SumMinutes, SUM(Hours) as SumHours from " & strPublicAppInitials & "TimeTransactions where TransactionDate = '" & dr.Item("TransactionDate") & "' and EmployeeID=" & intEmployeeID
                    ' The second command shares the connection on which the outer reader is still
                    ' open.
                    cmd2 = New SqlCeCommand(str2, cn)
                    dr2 = cmd2.ExecuteReader

                    Do While dr2.Read = True
                        TimeRound(dr2.Item("SumHours"), dr2.Item("SumMinutes"))
                    Loop
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Writes one dated total with both the employee name and the ID. The date is cut to a short
    ''' date before formatting, so the time of day is dropped and rows for the same day compare
    ''' equal.
    ''' </summary>
    Private Sub InsertTotalForThatDate(ByVal Employee As String, ByVal EmployeeID As Integer, ByVal WorkDate As DateTime, ByVal TotalMinutes As Integer)
        'This routine inserts a daily total into a database table that is used as part of a full payroll report
        'where more than one employee's records is selected in the printout, but only includes employee name, date worked, and
        'hours worked
        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim str As String
            str = "INSERT INTO tmpRptDailyTotals"
            str = str & "(Employee, "
            str = str & "EmployeeID, "
            str = str & "WorkDate, "
            str = str & "TotalMinutes "
            str = str & ") values ("

            'Employee Name
            str = str & "@Employee,"

            'EmployeeID
            str = str & "" & EmployeeID & ","

            'Work Date
            str = str & "'" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & "',"

            'Total Minutes Worked
            str = str & "" & TotalMinutes & ")"
            cmd = New SqlCeCommand(str, cn)
            ' Only the name is bound as a parameter. The ID, date and minutes are placed into the
            ' SQL text.
            cmd.Parameters.AddWithValue("@Employee", "" & Employee)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the SELECT built by the caller and returns True if it yields at least one row. If the
    ''' query fails, the error is logged and False is returned.
    ''' </summary>
    Private Function DateAlreadySummedAndWritten(ByVal SQL As String) As Boolean
        'This function determines if there is already a record for that employee for a given date
        'in the tmpRptDailyTotals table
        Dim blnRecordFound As Boolean = False
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(SQL, cn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                blnRecordFound = True
            Else
                'nothing 
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return blnRecordFound
    End Function
    ''' <summary>
    ''' Same insert as InsertTotalForThatDate but without the EmployeeID column, so these rows have
    ''' a NULL EmployeeID and are not grouped under any employee by the EmployeeID-based queries.
    ''' </summary>
    Private Sub InsertIntoDailyTotalsReport(ByVal Employee As String, ByVal WorkDate As DateTime, ByVal TotalMinutes As Integer)
        'This routine inserts a daily total into a table to display a total for that date
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim str As String
            str = "INSERT INTO tmpRptDailyTotals"
            str = str & "(Employee, "
            str = str & "WorkDate, "
            str = str & "TotalMinutes "
            str = str & ") values ("

            'Employee Name
            str = str & "@Employee,"

            'Work Date
            str = str & "'" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & "',"

            'Total Minutes Worked
            str = str & "" & TotalMinutes & ")"
            cmd = New SqlCeCommand(str, cn)
            cmd.Parameters.AddWithValue("@Employee", "" & Employee)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Adds a per-transaction row to rptMultipleEmployeePayroll. The name goes in as a parameter.
    ''' TimeIn, TimeOut and the minute, hour and display values are quoted text, while the rates and
    ''' pay totals go in unquoted.
    ''' </summary>
    Private Sub InsertIntoMultiplePayrollReport(ByVal EmployeeID As Integer, ByVal TransactionDate As DateTime,
            ByVal Employee As String, ByVal RegularPayRate As Double, ByVal OvertimePayRate As Double,
            ByVal TimeIn As DateTime, ByVal TimeOut As DateTime, ByVal Minutes As String, ByVal Hours As String,
            ByVal RegularTimeMinutes As Double, ByVal RegularTimeHours As Double, ByVal OvertimeMinutes As Double,
            ByVal OvertimeHours As Double, ByVal TTLTimeDisplay As String, ByVal TTLRegularTimeDisplay As String,
            ByVal TTLOvertimeDisplay As String, ByVal TTLRegularPay As String, ByVal TTLOvertimePay As String)
        'This routine inserts a daily total into a database table that is used as part of a full payroll report
        'where more than one employee's records is selected in the printout
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim str As String
            str = "INSERT INTO rptMultipleEmployeePayroll"
            str = str & "(WorkDateTime, "
            str = str & "Employee, "
            str = str & "RegularPayRate, "
            str = str & "OvertimePayRate, "
            str = str & "TimeIn, "
            str = str & "TimeOut, "
            str = str & "Minutes, "
            str = str & "Hours, "
            str = str & "RegularTimeMinutes, "
            str = str & "RegularTimeHours, "
            str = str & "OvertimeMinutes, "
            str = str & "OvertimeHours, "
            str = str & "TTLTimeDisplay, "
            str = str & "TTLRegularTimeDisplay, "
            str = str & "TTLOvertimeDisplay, "
            str = str & "TTLRegularPay, "
            str = str & "TTLOvertimePay "
            str = str & ") values ("

            'WorkDate
            str = str & "'" & TranslateDates.MakeUSDate(TransactionDate.ToShortDateString) & "',"

            'Employee Name
            str = str & "@Employee,"

            'RegularPayRate
            str = str & "" & RegularPayRate & ","

            'OvertimePayRate
            str = str & "" & OvertimePayRate & ","

            'TimeIn
            str = str & "'" & TimeIn & "',"

            'TimeOut
            str = str & "'" & TimeOut & "',"

            'Minutes
            str = str & "'" & Minutes & "',"

            'Hours
            str = str & "'" & Hours & "',"

            'Regular Time Minutes
            str = str & "'" & RegularTimeMinutes & "',"

            'Regular Time Hours
            str = str & "'" & RegularTimeHours & "',"
            'Overtime Minutes
            str = str & "'" & OvertimeMinutes & "',"

            'Overtime Hours
            str = str & "'" & OvertimeHours & "',"

            'TTL Time Display
            str = str & "'" & TTLTimeDisplay & "',"

            'TTL Regular Time Display
            str = str & "'" & TTLRegularTimeDisplay & "',"

            'TTL Overtime Display
            str = str & "'" & TTLOvertimeDisplay & "',"

            'TTL Regular Pay
            str = str & "" & TTLRegularPay & ","

            'TTL Overtime Pay
            str = str & "" & TTLOvertimePay & ")"
            cmd = New SqlCeCommand(str, cn)
            cmd.Parameters.AddWithValue("@Employee", "" & Employee)
            ' Prefixing "" binds an empty string instead of Nothing when no name is given.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Adds one summary row per employee to rptMultipleEmployeePayrollDisplay. The business name
    ''' and employee name are bound as parameters, and the other values are concatenated into the
    ''' SQL text.
    ''' </summary>
    Private Sub InsertIntoFinalDisplayTable(ByVal BusinessName As String, ByVal Employee As String, ByVal RegularPayRate As Double, ByVal OvertimePayRate As Double, ByVal RegularTimeMinutes As String, ByVal RegularTimeHours As String, ByVal OverTimeMinutes As String, ByVal OverTimeHours As String, ByVal TTLTimeDisplay As String, ByVal TTLRegularTimeDisplay As String, ByVal TTLOvertimeDisplay As String, ByVal TTLRegularPay As String, ByVal TTLOvertimePay As String)
        Try
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim str As String
            str = "INSERT INTO rptMultipleEmployeePayrollDisplay "
            str = str & "(BusinessName, "
            str = str & "Employee, "
            str = str & "RegularPayRate, "
            str = str & "OvertimePayRate, "
            str = str & "RegularTimeMinutes, "
            str = str & "RegularTimeHours, "
            str = str & "OverTimeMinutes, "
            str = str & "OverTimeHours, "
            str = str & "TTLRegularTimeDisplay, "
            str = str & "TTLOvertimeDisplay, "
            str = str & "TTLTimeDisplay, "
            str = str & "TTLRegularPay, "
            str = str & "TTLOvertimePay "
            str = str & ") values ("

            'Business Name
            str = str & "@BusinessName,"

            'Employee Name
            str = str & "@Employee,"

            'Regular Pay Rate
            str = str & "" & RegularPayRate & ","

            ' Overtime Pay Rate
            str = str & "" & OvertimePayRate & ","

            'Regular Time Minutes
            str = str & "'" & RegularTimeMinutes & "',"

            'Regular Time Hours
            str = str & "'" & RegularTimeHours & "',"

            'Overtime Minutes
            str = str & "'" & OverTimeMinutes & "',"

            'Overtime Hours
            str = str & "'" & OverTimeHours & "',"

            'TTL Regular Time Display
            str = str & "'" & TTLRegularTimeDisplay & "',"

            'TTL Overtime Display
            str = str & "'" & TTLOvertimeDisplay & "',"

            'TTL Time Display
            str = str & "'" & TTLTimeDisplay & "',"

            'TTL Regular Pay
            str = str & "" & TTLRegularPay & ","

            'TTL Overtime Pay
            str = str & "" & TTLOvertimePay & ")"

            cmd = New SqlCeCommand(str, cn)
            ' The business name comes from GetStringSetting and is parameterized like the employee
            ' name, so quotes in either cannot break the statement.
            cmd.Parameters.AddWithValue("@BusinessName", "" & BusinessName)
            cmd.Parameters.AddWithValue("@Employee", "" & Employee)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Takes the rates from the first report row that matches the employee name. Every row for an
    ''' employee is written with the same rates, so any matching row gives the same values.
    ''' </summary>
    Private Sub GetEmployeePayRatesDisplay(ByVal EmployeeName As String)
        'This routine gets the employee's regular and overtime pay rates
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "select ID, RegularPayRate, OvertimePayRate from rptMultipleEmployeePayroll where Employee=@Employee"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            cmd.Parameters.AddWithValue("@Employee", "" & EmployeeName)
            dr = cmd.ExecuteReader

            ' If no row matches, the display rate fields keep the previous employee's values.
            If dr.Read Then
                dblEmployeeRegularPayRateDisplay = dr.Item("RegularPayRate")
                dblEmployeeOvertimePayRateDisplay = dr.Item("OvertimePayRate")
            End If

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the SUM of the named column over every row of RptMultipleEmployeePayroll, or a boxed
    ''' 0 when the query fails. The name is concatenated into the SQL, so callers must pass a real
    ''' column name.
    ''' </summary>
    Private Function SumMoneyField(ByVal FieldName As String) As Object
        Dim dblTTLPay As Object = 0
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "select SUM(" & FieldName & ") AS Total from RptMultipleEmployeePayroll"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            dr = cmd.ExecuteReader

            If dr.Read = True Then
                ' For an empty table, SUM returns NULL and the DBNull is returned unchanged.
                dblTTLPay = dr.Item("Total")
            Else
                'nothing
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return dblTTLPay
    End Function
    ''' <summary>
    ''' Sums one employee's Minutes and Hours columns in two separate queries. It then moves whole
    ''' hours out of the minute sum into the hour total, leaving the minute field with the remainder
    ''' GetMinutes gives.
    ''' </summary>
    Private Sub GetTotalSummedMinutesAndHours(ByVal EmployeeName As String)
        Dim intTempHours As Integer
        Dim intTempMinutes As Integer
        ' The fields are reset first, so a failed or NULL query leaves 0 instead of the previous
        ' employee's sums. Assigning a NULL sum to an Integer throws, and that exception is caught
        ' below.
        intTTLSummedMinutes = 0
        intTTLSummedHours = 0
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "select SUM(Minutes) AS TotalMinutes from RptMultipleEmployeePayroll where Employee=@Employee"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            cmd.Parameters.AddWithValue("@Employee", "" & EmployeeName)
            dr = cmd.ExecuteReader

            If dr.Read = True Then
                intTTLSummedMinutes = dr.Item("TotalMinutes")
            Else
                'nothing
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Try
            Dim str As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader

            str = "select SUM(Hours) AS TotalHours from rptMultipleEmployeePayroll where Employee=@Employee"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(str, cn)
            cmd.Parameters.AddWithValue("@Employee", "" & EmployeeName)
            dr = cmd.ExecuteReader

            If dr.Read = True Then
                intTTLSummedHours = dr.Item("TotalHours")
            Else
                'nothing
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' The minute sum must be converted before it is overwritten. GetHours reads the full
        ' minute total, and only then does GetMinutes replace it.
        intTempHours = GetHours(intTTLSummedMinutes)
        intTTLSummedHours = intTempHours + intTTLSummedHours
        intTempMinutes = GetMinutes(intTTLSummedMinutes)
        intTTLSummedMinutes = intTempMinutes

    End Sub
    ''' <summary>
    ''' Setting the pickers from a short-date string converts back to today at midnight. Clearing
    ''' intEmployeeID means the single-employee routines have no employee selected.
    ''' </summary>
    Private Sub ClearFields()
        dtFrom.Value = Today.ToShortDateString
        dtTo.Value = Today.ToShortDateString
        intEmployeeID = 0
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Gives every employee whose AppID contains the current app ID to PopulateRptDailyTempTable,
    ''' ordered by last name, so the daily rows are inserted in that order.
    ''' </summary>
    Private Sub LoopThruEmpRecordsAndPopulateDailyTempTable()
        'This routine loops thru the employeesmain table grabbing one employee at a time 
        'and calls on another subroutine to create a total record for that employee for 
        'one date per record in a database table
        Try
            Dim strSql As String
            Dim cmd As SqlCeCommand
            Dim cn As SqlCeConnection
            Dim dr As SqlCeDataReader
            ' This local hides the form field of the same name, so intEmployeeID on the form does
            ' not change during the loop.
            Dim intEmployeeID As Integer

            ' The LIKE pattern is wrapped in % on both sides, so an employee is included whenever
            ' the current app ID appears anywhere in their AppID value.
            strSql = "select ID from EmployeesMain where AppID LIKE @AppID order by LastName"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSql, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader

            Do While dr.Read = True
                intEmployeeID = dr.Item("ID")
                ' The range is passed as short-date strings taken from the picker values, which
                ' drops any time of day on the pickers.
                PopulateRptDailyTempTable(intEmployeeID, dtFrom.Value.ToShortDateString, dtTo.Value.ToShortDateString)
                PauseTime(1)
            Loop

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Runs the report stages in the order they depend on: drop and recreate the work tables, fill
    ''' daily totals, stop if there are none, build pay period totals, write the display rows, then
    ''' show the display form.
    ''' </summary>
    Private Sub btnGenerateReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateReport.Click
        'Drop existing tables
        PublicDropTable("RptMultipleEmployeePayroll")
        ' The three tables are dropped first so that CreateTables, whose errors are ignored,
        ' builds them empty and no rows from an earlier run are summed again.
        PublicDropTable("tmpRptDailyTotals")
        PublicDropTable("tmpRptPayPeriodTotals")


        'Create new tables
        CreateTables()

        LoopThruEmpRecordsAndPopulateDailyTempTable()
        ' An empty daily table means no employee had time in the range. The method exits here,
        ' before the pay period and display stages, and the form stays open so the dates can be
        ' changed.
        If DBGetSet.GetRecordCount("select * from tmpRptDailyTotals") < 1 Then
            MsgBox("No records for this report." & vbNewLine & "Please select valid dates.")
            Exit Sub
        End If

        PauseTime(2)

        'This loops thru the tmpRptDailyTotals table and Sums the Regular minutes for an employee based on the 
        'pay period ending date
        LoopThruDailyTempTableAndPopulatePayPeriodTempTable()

        PauseTime(2)


        ' Reads the pay period rows just written and inserts one RptMultipleEmployeePayroll row
        ' per employee.
        CalculateAndWriteToDisplayTable()

        PauseTime(2)

        ' Opens the display form modally only after all rows have been written, so it sees the
        ' finished table.
        frmRptMultipleEmployeePayrollDisplay.ShowDialog()

    End Sub
End Class
