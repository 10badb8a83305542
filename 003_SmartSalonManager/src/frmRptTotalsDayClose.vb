' Builds and shows a one-day cash close report. On load the form drops and recreates the
' rptDayClose table, copies today's rows from the app's DayClose table into it, and then fills the
' report viewer's dataset from that table. Each copied row also gets the business name, the day's
' sales and tax sums from SalesMain, and the sum of the three payment totals. Each database step
' opens its own connection, and errors while copying or inserting rows are logged, not raised, so
' the report can show fewer rows than DayClose holds.
Imports System
Imports System.Data
Imports System.Data.SqlServerCe

Public Class frmRptTotalsDayClose
    ''' <summary>
    ''' Only cn, cmd and cmd2 are assigned in this class. CreateTables uses cn and cmd, and
    ''' WriteReportInfo uses cmd2. UpdateData, WriteReportInfo and GetDayTotal declare local
    ''' connections that hide the cn field.
    ''' </summary>
    Dim ds As DataSet, ds2 As DataSet, ds3 As DataSet, ds4 As DataSet, ds5 As DataSet, ds6 As DataSet, cn As SqlCeConnection, cmd As SqlCeCommand, cmd2 As SqlCeCommand, dr As SqlCeDataReader, cb As SqlCeCommandBuilder

    Private Sub UpdateData()
        ' Read once and passed with every row; WriteReportInfo stores it in both CompanyName and
        ' BusinessName.
        Dim strBusinessName As String = CStr(GetStringSetting("SettingsMain", "BusinessName"))
        Dim sqlString As String
        Try
            ' The table name is DayClose with the app's initials appended, so each app reads its
            ' own close table, filtered by today's date passed as a short date string.
            sqlString = "select * from " & _
                "DayClose" & strPublicAppInitials & _
                " where OpeningCashDateTime=@OpeningDate"

            Dim cn As SqlCeConnection
            Dim cm As SqlCeCommand
            Dim rs As SqlCeDataReader

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cm = New SqlCeCommand(sqlString, cn)
            cm.Parameters.AddWithValue("@OpeningDate", DateTime.Now.ToShortDateString)
            rs = cm.ExecuteReader()

            ' Val("" & field) turns a DBNull amount into 0 instead of throwing; each row read here
            ' becomes one inserted report row.
            Do While rs.Read()
                ' CDate throws on a DBNull closing time (a day not yet closed), which ends the loop
                ' in the catch below; rows already inserted stay in the report table.
                WriteReportInfo( _
                    Val("" & rs("OpeningCash")), _
                    "" & rs("OpeningCashUser"), _
                    Val("" & rs("ClosingCash")), _
                    CDate(rs("ClosingCashDateTime")), _
                    Val("" & rs("CashSales")), _
                    Val("" & rs("CreditCardSales")), _
                    Val("" & rs("CheckSales")), _
                    Val("" & rs("ServiceSales")), _
                    Val("" & rs("ProductSales")), _
                    Val("" & rs("ServicePackageSales")), _
                    Val("" & rs("Variance")), _
                    strBusinessName)
            Loop

            rs.Close()
            cn.Close()

        Catch ex As Exception
            ' Update Log.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            ' A failure anywhere in the read, including the CDate case, lands here and is only
            ' logged, so the form still goes on to fill and show the report.
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName _
                     & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the day's row with the day's sales totals from SalesMain (the same sales that
    ''' WriteClosingCash of frmDayCloseReport counts) and the payments taken in TotalSales2.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal OpeningCash As Double, _
                                                 ByVal OpeningCashUser As String, _
                                                 ByVal ClosingCash As Double, _
                                                 ByVal ClosingCashDateTime As DateTime, _
                                                 ByVal CashSales As Double, _
                                                 ByVal CreditCardSales As Double, _
                                                 ByVal CheckSales As Double, _
                                                 ByVal ServiceSales As Double, _
                                                 ByVal ProductSales As Double, _
                                                 ByVal ServicePackageSales As Double, _
                                                 ByVal Variance As Double, _
                                                 ByVal CompanyName As String)

        ' Each call opens its own connection and inserts exactly one row; GetDayTotal opens four
        ' more connections for the sums.
        Try
            Dim sqlString As String
            Dim cn As SqlCeConnection

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            ' The column list must stay in the same order as the value list below and match the
            ' columns built in CreateTables.
            sqlString = "Insert into rptDayClose ("

            sqlString += "OpeningCash, "
            sqlString += "OpeningCashUser, "
            sqlString += "ClosingCash, "
            sqlString += "ClosingCashDate, "
            sqlString += "ClosingCashTime, "
            sqlString += "CashSales, "
            sqlString += "CreditCardSales, "
            sqlString += "CheckSales, "
            sqlString += "ServiceSales, "
            sqlString += "ProductSales, "
            sqlString += "ServicePackageSales, "
            sqlString += "Variance, "
            sqlString += "TotalSales, "
            sqlString += "TotalTax1, "
            sqlString += "TotalTax2, "
            sqlString += "TotalSalesPlusTax, "
            sqlString += "TotalSales2, "
            sqlString += "CompanyName,"
            sqlString += "BusinessName,"
            sqlString += "Logo1"

            sqlString += ") Values ( "

            sqlString += "@OpeningCash,"
            sqlString += "@OpeningCashUser,"
            sqlString += "@ClosingCash,"
            sqlString += "@ClosingCashDate,"
            sqlString += "@ClosingCashTime,"
            sqlString += "@CashSales,"
            sqlString += "@CreditCardSales,"
            sqlString += "@CheckSales,"
            sqlString += "@ServiceSales,"
            sqlString += "@ProductSales,"
            sqlString += "@ServicePackageSales,"
            sqlString += "@Variance,"
            sqlString += "@TotalSales,"
            sqlString += "@TotalTax1,"
            sqlString += "@TotalTax2,"
            sqlString += "@TotalSalesPlusTax,"
            sqlString += "@TotalSales2,"
            sqlString += "@CompanyName,"
            ' BusinessName uses the same @CompanyName placeholder, so both columns get the
            ' CompanyName argument, which UpdateData fills from the BusinessName setting.
            sqlString += "@CompanyName,"
            sqlString += "@Logo1"

            sqlString += ")"

            cmd2 = New SqlCeCommand(sqlString, cn)
            cmd2.Parameters.AddWithValue("@OpeningCash", OpeningCash)
            cmd2.Parameters.AddWithValue("@OpeningCashUser", OpeningCashUser)
            cmd2.Parameters.AddWithValue("@ClosingCash", ClosingCash)
            ' The closing date-time is split: the date column gets midnight of that day, and the
            ' time column gets the short time text, such as 5:30 PM, which must fit its
            ' nvarchar(20).
            cmd2.Parameters.AddWithValue("@ClosingCashDate", ClosingCashDateTime.Date)
            cmd2.Parameters.AddWithValue("@ClosingCashTime", ClosingCashDateTime.ToShortTimeString)
            cmd2.Parameters.AddWithValue("@CashSales", CashSales)
            cmd2.Parameters.AddWithValue("@CreditCardSales", CreditCardSales)
            cmd2.Parameters.AddWithValue("@CheckSales", CheckSales)
            cmd2.Parameters.AddWithValue("@ServiceSales", ServiceSales)
            cmd2.Parameters.AddWithValue("@ProductSales", ProductSales)
            cmd2.Parameters.AddWithValue("@ServicePackageSales", ServicePackageSales)
            cmd2.Parameters.AddWithValue("@Variance", Variance)
            ' Unlike the DayClose amounts, these four totals are recomputed from SalesMain for
            ' today's date, not for the closing date passed in.
            cmd2.Parameters.AddWithValue("@TotalSales", GetDayTotal("TotalAmount"))
            cmd2.Parameters.AddWithValue("@TotalTax1", GetDayTotal("TotalTax1"))
            cmd2.Parameters.AddWithValue("@TotalTax2", GetDayTotal("TotalTax2"))
            cmd2.Parameters.AddWithValue("@TotalSalesPlusTax", GetDayTotal("TotalAmountWithTax"))
            ' For example, 100 cash, 50.50 card and 20 check give 170.50.
            cmd2.Parameters.AddWithValue("@TotalSales2", CashSales + CreditCardSales + CheckSales)
            cmd2.Parameters.AddWithValue("@CompanyName", CompanyName)
            ' Prefixing "" turns a Nothing strPublicLogo1 into an empty string so the parameter
            ' always has a value.
            cmd2.Parameters.AddWithValue("@Logo1", "" & strPublicLogo1)

            cmd2.ExecuteNonQuery()
            cn.Close()

        Catch ex As Exception
            ' Update Log.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            ' Any failure, including one thrown by GetDayTotal, skips the insert for this row
            ' only; UpdateData then moves on to the next row.
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName _
                     & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' The sum of one SalesMain column over today's sales; 0 when there are none.
    ''' </summary>
    Private Function GetDayTotal(ByVal ColumnName As String) As Double
        Dim cn As New SqlCeConnection(strPublicConnectionString)
        cn.Open()
        ' ColumnName goes into the SQL text as is, so callers must pass a real SalesMain column.
        ' The LIKE pattern wraps the app ID in %, so any APPID containing it matches; app ID 7
        ' also matches 17 or 70.
        Dim cm As New SqlCeCommand("SELECT SUM(" & ColumnName & ") as DayTotal from SalesMain where DateOfSale = @DateOfSale and APPID LIKE @AppID", cn)
        ' Date.Today is midnight, so only sales whose DateOfSale equals today with no time part
        ' are summed.
        cm.Parameters.AddWithValue("@DateOfSale", Date.Today)
        cm.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
        Dim rs As SqlCeDataReader = cm.ExecuteReader()
        ' SUM over no rows gives NULL; "" & DBNull is "" and Val("") is 0. If no row is read, the
        ' function keeps its default of 0.
        If rs.Read() Then GetDayTotal = Val("" & rs("DayTotal"))
        rs.Close()
        cn.Close()
    End Function

    Sub CreateTables()
        Try
            Dim sqlString As String

            ' These columns must match the insert in WriteReportInfo and the rptDayClose table of
            ' the form's report dataset.
            sqlString = "CREATE TABLE rptDayClose ("

            ' Primary Key
            sqlString += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            sqlString += "OpeningCash money,"
            sqlString += "OpeningCashUser nvarchar(50),"
            sqlString += "ClosingCash money,"
            sqlString += "ClosingCashDate datetime,"
            sqlString += "ClosingCashTime nvarchar(20),"
            sqlString += "CashSales money,"
            sqlString += "CreditCardSales money,"
            sqlString += "CheckSales money,"
            sqlString += "ServiceSales money,"
            sqlString += "ProductSales money,"
            sqlString += "ServicePackageSales money,"
            sqlString += "Variance money,"
            sqlString += "TotalSales money,"
            sqlString += "TotalTax1 money,"
            sqlString += "TotalTax2 money,"
            sqlString += "TotalSalesPlusTax money,"
            sqlString += "TotalSales2 money,"
            sqlString += "CompanyName nvarchar(50),"
            sqlString += "BusinessName nvarchar(50),"
            sqlString += "Logo1 ntext"

            sqlString += ")"

            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(sqlString, cn)

            cn.Open()
            cmd = New SqlCeCommand(sqlString, cn)
            ' Any error, such as the table still existing, is swallowed without logging, and the
            ' load goes on to UpdateData.
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the report table afresh from today's day close row and shows it.
    ''' </summary>
    Private Sub frmRptTotalsDayClose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Escape now closes the form through btnClose.
        Me.CancelButton = btnClose
        ReportViewer1.Clear()
        ' Dropping and recreating the table leaves only rows from this load, so opening the report
        ' twice does not double them. The order drop, create, copy, fill must hold, because Fill
        ' reads the table UpdateData writes.
        PublicDropTable("rptDayClose")
        CreateTables()
        UpdateData()

        ' Lets the local report load images from outside the report; it is set before
        ' RefreshReport renders.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' Points the designer adapter at the app's database, the same one the rows were just
        ' written to.
        rptDayCloseTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptDayCloseTableAdapter.Fill(Me.ReportViewerDataSet.rptDayClose)
        ReportViewer1.RefreshReport()
    End Sub

End Class
