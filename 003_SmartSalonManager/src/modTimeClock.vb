' Records employee clock-in and clock-out rows in the TimeTransactions table and turns minute
' totals into hours, minutes, rounded times, pay amounts and overtime minutes. Report preparation
' runs in a fixed order: PopulateRptDailyTempTable walks an employee's transactions for a date
' range and gives each worked date one tmpRptDailyTotals row, then stores that day's summed
' minutes in it. GetDailyOvertimeMinutes reads those rows back, so it only sees dates that were
' populated first. Each query opens its own SqlCeConnection and builds its SQL text by
' concatenation, with dates formatted through the shared TranslateDates instance. TimeRound
' returns its results through fields on frmTimeClockMain, not a return value.
Imports System.Data.SqlServerCe
Imports System.Security.Cryptography
Imports System.Reflection
Module modTimeClock
    ''' <summary>
    ''' One shared instance formats every date sent to SQL here, so all queries use the same date
    ''' text for the same day.
    ''' </summary>
    Private TranslateDates As New TranslateDates
    ''' <summary>
    ''' Counts the transaction rows read by the most recent PopulateRptDailyTempTable call, which
    ''' resets it to zero on entry.
    ''' </summary>
    Private intTotalTransactions As Integer
    ''' <summary>
    ''' Module-level SQL buffer used by ClockIn and ClockOut; the other methods declare a local
    ''' strSQL that hides this one, so their statements never touch it.
    ''' </summary>
    Private strSQL As String
    ''' <summary>
    ''' Inserts a new open transaction for the employee. TimeOut is not part of the insert, so the
    ''' row stays without a clock-out until ClockOut is called with its ID.
    ''' </summary>
    Public Sub ClockIn(ByVal EmployeeID As Integer)
        strSQL = "INSERT INTO " & strPublicAppInitials & "TimeTransactions ("
        strSQL = strSQL & "TransactionDate,"
        strSQL = strSQL & "EmployeeID,"
        strSQL = strSQL & "TimeIn"
        strSQL = strSQL & ") VALUES ("
        ' TransactionDate holds only the short date, with no time part, which is what the equality
        ' and range comparisons on TransactionDate elsewhere in this module match against.
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "',"
        strSQL = strSQL & "" & EmployeeID & ","
        ' TimeIn stores the full current date and time as Date.Now renders it under the current
        ' culture, not passed through MakeUSDate.
        strSQL = strSQL & "'" & Date.Now & "')"
        RunSQL(strSQL, "modTimeClock:" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
    ''' <summary>
    ''' Stamps the current date and time as TimeOut on the single transaction with this ID; no other
    ''' column is changed.
    ''' </summary>
    Public Sub ClockOut(ByVal TimeTransactionID As Integer)
        strSQL = "UPDATE " & strPublicAppInitials & "TimeTransactions SET "
        strSQL = strSQL & "TimeOut= '" & Date.Now & "' "
        strSQL = strSQL & "WHERE ID=" & TimeTransactionID
        RunSQL(strSQL, "modTimeClock:" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    ''' <summary>
    ''' Returns the whole hours in a minute count. The bands map 0–59 to 0, 60–119 to 1 and so on up
    ''' to 1499, and anything above falls through to integer division; for example, 130 minutes
    ''' gives 2. Negative input lands in the first band and returns 0. No return type is declared,
    ''' so the value comes back as an Object.
    ''' </summary>
    Public Function GetHours(ByVal intMinutes As Integer)
        If intMinutes <= 59 Then Return 0
        If intMinutes > 59 And intMinutes <= 119 Then Return 1
        If intMinutes > 119 And intMinutes <= 179 Then Return 2
        If intMinutes > 179 And intMinutes <= 239 Then Return 3
        If intMinutes > 239 And intMinutes <= 299 Then Return 4
        If intMinutes > 299 And intMinutes <= 359 Then Return 5
        If intMinutes > 359 And intMinutes <= 419 Then Return 6
        If intMinutes > 419 And intMinutes <= 479 Then Return 7
        If intMinutes > 479 And intMinutes <= 539 Then Return 8
        If intMinutes > 539 And intMinutes <= 599 Then Return 9
        If intMinutes > 599 And intMinutes <= 659 Then Return 10
        If intMinutes > 659 And intMinutes <= 719 Then Return 11
        If intMinutes > 719 And intMinutes <= 779 Then Return 12
        If intMinutes > 779 And intMinutes <= 839 Then Return 13
        If intMinutes > 839 And intMinutes <= 899 Then Return 14
        If intMinutes > 899 And intMinutes <= 959 Then Return 15
        If intMinutes > 959 And intMinutes <= 1019 Then Return 16
        If intMinutes > 1019 And intMinutes <= 1079 Then Return 17
        If intMinutes > 1079 And intMinutes <= 1139 Then Return 18
        If intMinutes > 1139 And intMinutes <= 1199 Then Return 19
        If intMinutes > 1199 And intMinutes <= 1259 Then Return 20
        If intMinutes > 1259 And intMinutes <= 1319 Then Return 21
        If intMinutes > 1319 And intMinutes <= 1379 Then Return 22
        If intMinutes > 1379 And intMinutes <= 1439 Then Return 23
        If intMinutes > 1439 And intMinutes <= 1499 Then Return 24
        ' Reached only for more than 1499 minutes; the \ operator truncates, so 1525 gives 25, the
        ' same result the bands would give.
        Return intMinutes \ 60
    End Function
    Public Function GetMinutes(ByVal intMinutes As Integer)
        If intMinutes <= 59 Then
            GetMinutes = 60 - intMinutes
        ElseIf intMinutes > 59 And intMinutes <= 119 Then
            GetMinutes = 120 - intMinutes
        ElseIf intMinutes > 119 And intMinutes <= 179 Then
            GetMinutes = 180 - intMinutes
        ElseIf intMinutes > 179 And intMinutes <= 239 Then
            GetMinutes = 240 - intMinutes
        ElseIf intMinutes > 239 And intMinutes <= 299 Then
            GetMinutes = 300 - intMinutes
        ElseIf intMinutes > 299 And intMinutes <= 359 Then
            GetMinutes = 360 - intMinutes
        ElseIf intMinutes > 359 And intMinutes <= 419 Then
            GetMinutes = 420 - intMinutes
        ElseIf intMinutes > 419 And intMinutes <= 479 Then
            GetMinutes = 480 - intMinutes
        ElseIf intMinutes > 479 And intMinutes <= 539 Then
            GetMinutes = 540 - intMinutes
        ElseIf intMinutes > 539 And intMinutes <= 599 Then
            GetMinutes = 600 - intMinutes
        ElseIf intMinutes > 599 And intMinutes <= 659 Then
            GetMinutes = 660 - intMinutes
        ElseIf intMinutes > 659 And intMinutes <= 719 Then
            GetMinutes = 720 - intMinutes
        ElseIf intMinutes > 719 And intMinutes <= 779 Then
            GetMinutes = 780 - intMinutes
        ElseIf intMinutes > 779 And intMinutes <= 839 Then
            GetMinutes = 840 - intMinutes
        ElseIf intMinutes > 839 And intMinutes <= 899 Then
            GetMinutes = 900 - intMinutes
        ElseIf intMinutes > 899 And intMinutes <= 959 Then
            GetMinutes = 960 - intMinutes
        ElseIf intMinutes > 959 And intMinutes <= 1019 Then
            GetMinutes = 1020 - intMinutes
        ElseIf intMinutes > 1019 And intMinutes <= 1079 Then
            GetMinutes = 1080 - intMinutes
        ElseIf intMinutes > 1079 And intMinutes <= 1139 Then
            GetMinutes = 1140 - intMinutes
        ElseIf intMinutes > 1139 And intMinutes <= 1199 Then
            GetMinutes = 1200 - intMinutes
        ElseIf intMinutes > 1199 And intMinutes <= 1259 Then
            GetMinutes = 1260 - intMinutes
        ElseIf intMinutes > 1259 And intMinutes <= 1319 Then
            GetMinutes = 1320 - intMinutes
        ElseIf intMinutes > 1319 And intMinutes <= 1379 Then
            GetMinutes = 1380 - intMinutes
        ElseIf intMinutes > 1379 And intMinutes <= 1439 Then
            GetMinutes = 1440 - intMinutes
        ElseIf intMinutes > 1439 And intMinutes <= 1499 Then
            GetMinutes = 1500 - intMinutes
        Else
            GetMinutes = 60 - intMinutes Mod 60
        End If
        ' Turns the distance-to-next-hour back into the leftover minutes within the hour.
        GetMinutes = 60 - GetMinutes
        If GetMinutes = 60 Then
            GetMinutes = 0
        End If
    End Function

    ''' <summary>
    ''' Rounds a time split into hours and minutes, with minutes expected in 0..59 as GetMinutes
    ''' returns them, and writes the result to frmTimeClockMain.intTimeRoundHours and
    ''' intTimeRoundMinutes. Any rounding type other than the two handled leaves both values
    ''' unchanged.
    ''' </summary>
    Public Sub TimeRound(ByVal intHours As Integer, ByVal intMinutes As Integer)
        'Employee clock labor minutes are rounded to nearest 1/4 hour or 1/2 hour.
        'To round up or down, we only use the minutes from the above functions.

        'Get rounding type
        If GetStringSetting("Settings" & strPublicAppInitials, "RoundingType") = "15 Minute" Then
            ' Each 15-minute step takes the minutes from 7 below to 7 above it: 0–7 gives :00,
            ' 8–22 gives :15, 23–37 gives :30 and 38–52 gives :45. So 2h 52m becomes 2:45.
            If intMinutes < 8 Then
                frmTimeClockMain.intTimeRoundMinutes = 0
                frmTimeClockMain.intTimeRoundHours = intHours
            ElseIf intMinutes >= 8 And intMinutes < 23 Then
                frmTimeClockMain.intTimeRoundMinutes = 15
                frmTimeClockMain.intTimeRoundHours = intHours
            ElseIf intMinutes >= 23 And intMinutes < 38 Then
                frmTimeClockMain.intTimeRoundMinutes = 30
                frmTimeClockMain.intTimeRoundHours = intHours
            ElseIf intMinutes >= 38 And intMinutes < 53 Then
                frmTimeClockMain.intTimeRoundMinutes = 45
                frmTimeClockMain.intTimeRoundHours = intHours
            ElseIf intMinutes >= 53 Then
                frmTimeClockMain.intTimeRoundMinutes = 0
                frmTimeClockMain.intTimeRoundHours = intHours + 1
            End If
        ElseIf strPublicRoundingType = "30 Minute" Then
            ' 0–15 minutes give :00, 16–45 give :30 and 46 or more move to the next hour with :00.
            ' For example, 4h 46m becomes 5:00.
            If intMinutes < 16 Then
                frmTimeClockMain.intTimeRoundMinutes = 0
                frmTimeClockMain.intTimeRoundHours = intHours
            ElseIf intMinutes >= 16 And intMinutes < 46 Then
                frmTimeClockMain.intTimeRoundMinutes = 30
                frmTimeClockMain.intTimeRoundHours = intHours
            ElseIf intMinutes >= 46 Then
                frmTimeClockMain.intTimeRoundMinutes = 0
                frmTimeClockMain.intTimeRoundHours = intHours + 1
            End If
        Else
            ' No rounding applies here, so the unrounded hours and minutes are passed through to
            ' the form fields.
            frmTimeClockMain.intTimeRoundMinutes = intMinutes
            frmTimeClockMain.intTimeRoundHours = intHours

        End If
    End Sub

    ''' <summary>
    ''' Converts the Double to text with an implicit conversion, keeps the part before the first
    ''' ".", and converts that to Integer. For example, 12.75 becomes "12.75", then "12", then 12. A
    ''' whole number has no "." and is converted whole.
    ''' </summary>
    Public Function GetBeforeDecimal(ByVal Number As Double) As Integer
        Dim strNumber As String = Number
        Dim split() As String
        GetBeforeDecimal = 0
        split = strNumber.Split(".")
        GetBeforeDecimal = split(0)
    End Function

    ''' <summary>
    ''' Returns the text before the first "*", or the whole string if there is none. An empty string
    ''' gives an empty string. Nothing causes a NullReferenceException on Split.
    ''' </summary>
    Public Function GetBeforeAsterisk(ByVal strString As String)
        Dim split() As String
        split = strString.Split("*")
        Return split(0)
    End Function

    ''' <summary>
    ''' Converts minutes to hours rounded to two decimals before multiplying, so the pay is based on
    ''' the rounded hours. For example, 125 minutes gives 2.0833…, which rounds to 2.08, and at a
    ''' rate of 15.00 pays 31.20.
    ''' </summary>
    Public Function CalculateRegularPay(ByVal EmployeeID As Integer, ByVal TotalMinutes As Integer, ByVal RegularPayRate As Double) As Double
        CalculateRegularPay = 0
        Dim dblHours As Double = TotalMinutes / 60
        ' Math.Round with two arguments uses the framework's default midpoint rule, which rounds
        ' halves to the even digit.
        dblHours = Math.Round(dblHours, 2)
        CalculateRegularPay = dblHours * RegularPayRate
        Return CalculateRegularPay
    End Function
    ''' <summary>
    ''' Same calculation as CalculateRegularPay, using the overtime rate. For example, 50 minutes
    ''' gives 0.8333…, which rounds to 0.83, and at a rate of 22.50 pays 18.675.
    ''' </summary>
    Public Function CalculateOTPay(ByVal EmployeeID As Integer, ByVal TotalMinutes As Integer, ByVal OTPayRate As Double) As Double
        CalculateOTPay = 0

        Dim dblHours As Double = TotalMinutes / 60
        dblHours = Math.Round(dblHours, 2)
        CalculateOTPay = dblHours * OTPayRate
        Return CalculateOTPay

    End Function

    ''' <summary>
    ''' Looks up the employee's OvertimePay. It returns 0 when there is no matching employee, when
    ''' the column is NULL (the "" &amp; prefix turns DBNull into an empty string, which Val reads
    ''' as 0), or when any exception is logged.
    ''' </summary>
    Private Function GetOvertimePayRate(ByVal EmployeeID As Integer) As Double
        Dim dblOTPayRate As Double = 0
        Try


            Dim strSQL As String = "SELECT ID, OvertimePay from EmployeesMain where ID=" & EmployeeID
            Dim Conn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                dblOTPayRate = Val("" & dr("OvertimePay"))
            End If
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return dblOTPayRate
    End Function
    ''' <summary>
    ''' Adds up, over the dates in the range, each day's minutes beyond the overtime threshold. It
    ''' reads only tmpRptDailyTotals, so PopulateRptDailyTempTable must already have run for the
    ''' same employee and range.
    ''' </summary>
    Public Function GetDailyOvertimeMinutes(ByVal EmployeeID As Integer, _
                                            ByVal StartDate As Date, _
                                            ByVal EndDate As Date) _
                                            As Integer
        Dim intDailyOvertimeMinutes As Integer = 0
        Dim intMinutes As Integer

        Try
            ' BETWEEN includes both StartDate and EndDate. DISTINCT stops a date that has several
            ' rows for this employee from being counted more than once.
            Dim strSQL As String = "select DISTINCT WorkDate from " & _
                                        "tmpRptDailyTotals where EmployeeID=" & EmployeeID & " AND " & _
                                        "WorkDate BETWEEN '" & TranslateDates.MakeUSDate(StartDate.ToShortDateString) & "' AND '" & _
                                        TranslateDates.MakeUSDate(EndDate.ToShortDateString) & "' order by WorkDate"
            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection
            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            While dr.Read

                ' Opens a second connection for each date while this reader stays open. The Object
                ' it returns is implicitly converted to Integer.
                intMinutes = GetDailyTotalMinutes(dr.Item("WorkDate"), EmployeeID)

                'If total minutes for day > Daily Overtime Hours (in minutes), 
                '    then deduct intPublicDailyWeeklyOvertimeHours from dailymintues

                If intMinutes > intPublicDailyWeeklyOvertimeHours * 60 Then
                    ' With intPublicDailyWeeklyOvertimeHours = 8, the limit is 480 minutes, so a
                    ' day of 530 minutes adds 50 and a day of 480 or fewer adds nothing.
                    intDailyOvertimeMinutes += intMinutes - (intPublicDailyWeeklyOvertimeHours * 60)
                Else
                    intDailyOvertimeMinutes += 0
                End If
            End While
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return intDailyOvertimeMinutes

    End Function

    ''' <summary>
    ''' Returns the TotalMinutes of the first tmpRptDailyTotals row for this employee and date. It
    ''' gives 0 when there is no row, when TotalMinutes is NULL, or after a logged error.
    ''' </summary>
    Private Function GetDailyTotalMinutes(ByVal Workdate As Date, ByVal EmployeeID As Integer)
        ' Declared as Object and returned without a declared type, so the caller receives the Val
        ' result, a Double, boxed.
        Dim Minutes As Object = 0
        Try

            Dim strSQL As String = "select ID, TotalMinutes from tmpRptDailyTotals where WorkDate='" & TranslateDates.MakeUSDate(Workdate.ToShortDateString) & "' AND EmployeeID=" & EmployeeID
            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection
            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                Minutes = Val("" & dr.Item("TotalMinutes"))
            End If
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return Minutes
    End Function

    ''' <summary>
    ''' Computes overtime for one transaction row, looked up by TransactionID alone, as its Hours
    ''' times 60 plus its Minutes, less the threshold in minutes. For example, 9 hours 15 minutes is
    ''' 555 minutes, and against an 8-hour threshold that gives 75. It returns 0 if the row is
    ''' missing, at or under the threshold, or on error.
    ''' </summary>
    Public Function GetDailyOvertimeMinutesForDetailRpts(ByVal EmployeeID As Integer, _
                                             ByVal StartDate As Date, _
                                             ByVal EndDate As Date, _
                                             ByVal TransactionID As Integer) _
                                            As Integer
        'This function calculates daily minutes/hours only for a specific date
        GetDailyOvertimeMinutesForDetailRpts = 0
        Dim intMinutes As Integer
        Dim intOvertimeMinutes As Integer
        Try
            Dim strSQL As String

            strSQL = "select * from " & strPublicAppInitials & "TimeTransactions " & _
                "where ID=" & TransactionID
            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection

            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' Val returns a Double; storing it in the Integer rounds to the nearest whole
                ' minute, so fractional Hours values carry into the minutes.
                intMinutes = (Val("" & dr.Item("Hours")) * 60)
                intMinutes = intMinutes + (Val("" & dr.Item("Minutes")))

                If intMinutes > intPublicDailyWeeklyOvertimeHours * 60 Then
                    intOvertimeMinutes = intMinutes - (intPublicDailyWeeklyOvertimeHours * 60)
                Else
                    intOvertimeMinutes += 0
                End If
            End If
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return intOvertimeMinutes
    End Function

    ''' <summary>
    ''' Adds up Hours and Minutes over every transaction in the inclusive date range and returns the
    ''' minutes above intPublicDailyWeeklyOvertimeHours hours. If an exception is logged, the
    ''' function returns its default value of 0.
    ''' </summary>
    Public Function GetWeeklyOvertimeMinutesForDetailRpts(ByVal EmployeeID As Integer, _
                                            ByVal StartDate As Date, _
                                            ByVal EndDate As Date) _
                                            As Integer
        'This function calculates total weekly and overtime minutes using the employees
        'primary pay period as the date range. It uses the date parameters passed into
        'the functions

        Dim intMinutes As Integer = 0
        'To make sure the time portion of the date etc is not inlcuded in the query we convert to just the short date
        StartDate = StartDate.ToShortDateString
        ' Assigning the short-date text back to a Date parses it under the current culture, which
        ' leaves the time at midnight.
        EndDate = EndDate.ToShortDateString

        Try
            Dim strSQL As String
            ' SUM over no rows returns NULL, and Val of an empty string is 0, so an employee with
            ' no transactions in the range gets 0.
            strSQL = "select SUM(Hours) as SumHours, SUM(Minutes) as SumMinutes from " & strPublicAppInitials & "TimeTransactions " & _
                "where TransactionDate BETWEEN '" & TranslateDates.MakeUSDate(StartDate.ToShortDateString) & "' AND '" & _
                TranslateDates.MakeUSDate(EndDate.ToShortDateString) & _
                "' AND  EmployeeID=" & EmployeeID
            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection

            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            If dr.Read Then


                intMinutes = (Val("" & dr.Item("SumHours")) * 60)
                intMinutes = intMinutes + Val("" & dr.Item("SumMinutes"))
                ' The "/" operator divides in floating point, so a single minute over the limit
                ' counts. For example, with a 40-hour threshold, 42 hours plus 90 minutes is 2610
                ' minutes, 43.5 hours, giving 2610 - 2400 = 210. A total of 2401 minutes returns
                ' 1.
                If intMinutes / 60 > intPublicDailyWeeklyOvertimeHours Then
                    GetWeeklyOvertimeMinutesForDetailRpts = intMinutes - (intPublicDailyWeeklyOvertimeHours * 60)
                Else
                    GetWeeklyOvertimeMinutesForDetailRpts = 0
                End If
            End If
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Fills tmpRptDailyTotals for one employee: it reads every transaction in the range in date
    ''' order, and for each one makes sure that date's row exists and then recalculates its
    ''' TotalMinutes. Rows already in the table are reused, not duplicated, and their totals are
    ''' overwritten.
    ''' </summary>
    Public Sub PopulateRptDailyTempTable(ByVal EmployeeID As Integer, _
                                         ByVal StartDate As Date, _
                                         ByVal EndDate As Date)
        intTotalTransactions = 0
        ' Moving the end forward one day and using a strict "<" includes the whole of EndDate. For
        ' example, a range ending on the 7th selects dates before the 8th.
        EndDate = EndDate.AddDays(1)
        'For all dates between for this employee, populate the temp table
        'with records containing one record per day per employee
        Dim Employee As String = GetEmployeeName(EmployeeID)
        Try
            Dim strSQL As String
            strSQL = "select * from " & strPublicAppInitials & "TimeTransactions " & _
            "where TransactionDate >= '" & _
            TranslateDates.MakeUSDate(StartDate.ToShortDateString) & _
            "' and TransactionDate < '" & _
            TranslateDates.MakeUSDate(EndDate.ToShortDateString) & _
            "' and EmployeeID=" & EmployeeID & _
            " order by TransactionDate"

            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection


            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            While dr.Read
                intTotalTransactions += 1

                ' This call must come before the update, because the update only changes an
                ' existing row and has no effect if the date's row is missing.
                CreateTempTableRecords(Employee, _
                                            EmployeeID, _
                                            dr.Item("TransactionDate"))
                PauseTime(1)

                ' Runs once for every transaction, not once per date, so a date with three
                ' transactions is summed three times. Each pass writes the same full-day total, so
                ' the final value does not depend on how many passes there were.
                UpdateTempTableWithSummedMinutes(EmployeeID, dr.Item("TransactionDate"))
                PauseTime(1)
            End While
            dr.Close()
            Conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")

        End Try
        PauseTime(1)
    End Sub
    ''' <summary>
    ''' Returns True when tmpRptDailyTotals already has any row for this employee and date. A failed
    ''' query is logged and returns False, so the caller goes on to insert.
    ''' </summary>
    Private Function IsTempTableRecordAlreadyCreated(ByVal EmployeeID As Integer, ByVal WorkDate As Date) As Boolean
        IsTempTableRecordAlreadyCreated = False
        Try
            Dim strSQL As String = "select ID from tmpRptDailyTotals where EmployeeID=" & _
            EmployeeID & " and WorkDate='" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & "'"
            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection
            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                IsTempTableRecordAlreadyCreated = True
            End If
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Inserts the temp row for a date only if there isn't one yet and the employee has at least
    ''' one transaction on exactly that TransactionDate.
    ''' </summary>
    Private Sub CreateTempTableRecords(ByVal Employee As String, _
                                       ByVal EmployeeID As Integer, _
                                       ByVal WorkDate As Date)
        If IsTempTableRecordAlreadyCreated(EmployeeID, WorkDate) = True Then
            Exit Sub
        End If
        Try
            Dim strSQL As String
            ' DISTINCT on a single employee returns at most one row, so the loop below inserts no
            ' more than one record.
            strSQL = "select DISTINCT EmployeeID from " & strPublicAppInitials & "TimeTransactions " & _
                "where TransactionDate='" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & _
                "' AND EmployeeID=" & EmployeeID

            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection

            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            While dr.Read
                CreateTempTableRecord(Employee, _
                                            EmployeeID, _
                                            WorkDate)

            End While
            dr.Close()
            Conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    ''' <summary>
    ''' Adds a tmpRptDailyTotals row with only Employee, EmployeeID and WorkDate; TotalMinutes is
    ''' filled afterwards by UpdateTempTableWithSummedMinutes.
    ''' </summary>
    Private Sub CreateTempTableRecord(ByVal Employee As String, _
                                      ByVal EmployeeID As Integer, _
                                      ByVal WorkDate As Date)

        Try
            Dim Conn As New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            Dim strSQL As String = "INSERT INTO tmpRptDailyTotals"
            strSQL = strSQL & "(Employee, "
            strSQL = strSQL & "EmployeeID, "
            strSQL = strSQL & "WorkDate "
            strSQL = strSQL & ") values ("

            strSQL = strSQL & "@Employee,"
            strSQL = strSQL & "" & EmployeeID & ","
            strSQL = strSQL & "'" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & "'"

            strSQL = strSQL & ")"

            Dim cmd As New SqlCeCommand(strSQL, Conn)
            ' The employee name goes in as a parameter, and a Nothing name is stored as an empty
            ' string.
            cmd.Parameters.AddWithValue("@Employee", If(Employee, ""))
            cmd.ExecuteNonQuery()
            Conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub

    ''' <summary>
    ''' Sets TotalMinutes on the employee's temp row for this date to the full-day sum from the
    ''' transactions table. If no row matches, the update changes nothing.
    ''' </summary>
    Private Sub UpdateTempTableWithSummedMinutes(ByVal EmployeeID As Integer, ByVal WorkDate As Date)
        Dim strSQL As String
        Try
            Dim Conn As New SqlCeConnection()
            Dim cmd As New SqlCeCommand()

            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            strSQL = "Update tmpRptDailyTotals SET "
            ' GetSummedMinutes opens its own connection while this one is already open, and it
            ' returns 0 if its query fails, which would be written as the day's total.
            strSQL += "TotalMinutes=" & GetSummedMinutes(EmployeeID, WorkDate) & " "
            strSQL = strSQL & "where EmployeeID=" & EmployeeID & " AND WorkDate='" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & "'"

            cmd = New SqlCeCommand(strSQL, Conn)
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the day's total minutes as SUM(Hours) times 60 plus SUM(Minutes). For example,
    ''' transactions of 3h 20m and 4h 50m sum to 7 hours and 70 minutes, which gives 490. NULL sums
    ''' from a date with no rows become 0.
    ''' </summary>
    Private Function GetSummedMinutes(ByVal EmployeeID As Integer, ByVal WorkDate As Date)
        GetSummedMinutes = 0
        Dim Hours As Integer = 0
        Dim Minutes As Integer = 0
        Try
            Dim strSQL As String = "select SUM(Hours) as SummedHours, SUM(Minutes) as SummedMinutes from " & _
                strPublicAppInitials & "TimeTransactions " & _
                "where TransactionDate = '" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & _
                "' and EmployeeID=" & EmployeeID
            Dim dr As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim Conn As SqlCeConnection
            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            cmd = New SqlCeCommand(strSQL, Conn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                Hours = Val("" & dr.Item("SummedHours"))
                Minutes = Val("" & dr.Item("SummedMinutes"))
                ' Minutes are not limited to 0..59 here; a SummedMinutes value over 60 is simply
                ' added, which is why the example above comes out right.
                GetSummedMinutes = (Hours * 60) + Minutes
            End If
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the Employee, EmployeeID and WorkDate values of the tmpRptDailyTotals row with
    ''' this ID, passing the name as a parameter with Nothing stored as an empty string.
    ''' </summary>
    Private Sub CreateTempTableRecordsUpdate(ByVal Employee As String, _
                                      ByVal EmployeeID As Integer, _
                                      ByVal WorkDate As Date, ByVal ID As Integer)

        Try
            Dim Conn As New SqlCeConnection()
            Dim cmd As New SqlCeCommand()
            Dim strSQL As String
            Conn = New SqlCeConnection(strPublicConnectionString)
            Conn.Open()
            strSQL = "Update tmpRptDailyTotals SET "
            strSQL = strSQL & "Employee=@Employee,"
            strSQL = strSQL & "EmployeeID=" & EmployeeID & ","
            strSQL = strSQL & "WorkDate='" & TranslateDates.MakeUSDate(WorkDate.ToShortDateString) & "' "
            strSQL = strSQL & "where ID=" & ID

            cmd = New SqlCeCommand(strSQL, Conn)
            cmd.Parameters.AddWithValue("@Employee", If(Employee, ""))
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    ''' <summary>
    ''' Minutes to hours rounded to two decimals. For example, 95 gives 1.5833…, which rounds to
    ''' 1.58, and 0 gives 0.
    ''' </summary>
    Public Function ConvertToHrs(ByVal Minutes As Integer) As Double
        'This function returns minute representation in hours.
        ConvertToHrs = 0
        ConvertToHrs = Minutes / 60
        ConvertToHrs = Math.Round(ConvertToHrs, 2)

    End Function
End Module
