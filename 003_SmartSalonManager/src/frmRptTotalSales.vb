' Builds a total-sales report for a chosen date range: Generate drops and recreates the
' rptTotalSales table, copies each matching SalesMain row into it with its own insert, then fills
' the report viewer's data source from that table. On load the date pickers are preset from
' strPublicReportName, and a blank white logo file is written when the stored logo fails
' validation. The table is rebuilt on every run, so the report holds only rows from the latest
' range. Read and insert errors are logged, not raised, and an empty result is reported to the
' user by the closing record count.
Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

Public Class frmRptTotalSales

    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet
    Dim ds4 As DataSet
    Dim ds5 As DataSet
    Dim ds6 As DataSet
    Dim DBGetSet As New DBGetSet
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' cn and cmd are shared: CreateTables uses both, and WriteReportInfo reuses cmd with its own
    ''' local connection, while UpdateData declares locals with the same names that hide these.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Only CreateBlankImage1 assigns this, so once True it stays True for the life of the form.
    ''' </summary>
    Dim booCreatedBlankImage1 As Boolean

    Private Sub CreateBlankImage1()
        Dim image As Bitmap
        Dim RedBrush As SolidBrush
        Dim BlueBrush As SolidBrush
        Dim GreenBrush As SolidBrush
        Dim WhiteBrush As SolidBrush
        Dim BlackPen As Pen
        Dim g As Graphics

        ' The bitmap is 230 by 180 pixels and filled white. Save does not create the folder, so
        ' c:\CalvaTor must already exist.
        image = New Bitmap(230, 180)

        g = Graphics.FromImage(image)
        RedBrush = New SolidBrush(Color.Red)
        BlueBrush = New SolidBrush(Color.Blue)
        GreenBrush = New SolidBrush(Color.Green)
        WhiteBrush = New SolidBrush(Color.White)
        BlackPen = New Pen(Color.Black, 2)
        g.FillRectangle(WhiteBrush, 0, 0, 230, 180)

        image.Save("c:\CalvaTor\tmpLogo1.bmp")
        g.Dispose()
        RedBrush.Dispose()
        BlueBrush.Dispose()
        GreenBrush.Dispose()
        WhiteBrush.Dispose()
        BlackPen.Dispose()
        image.Dispose()

        ' With the flag set, UpdateData stores this file's path as Logo1 instead of
        ' strPublicLogo1.
        booCreatedBlankImage1 = True

        Exit Sub
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub UpdateData()
        Dim DisplayImage1 As String
        Dim strSQL As String
        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Dim rs As SqlCeDataReader
        Dim BusinessName As String

        If booCreatedBlankImage1 = True Then
            DisplayImage1 = "c:\CalvaTor\tmpLogo1.bmp"
        Else
            DisplayImage1 = strPublicLogo1
        End If

        BusinessName = GetStringSetting("SettingsMain", "BusinessName")

        ' LIKE with % on both sides matches any AppID containing strPublicAppID. Only the day part
        ' of each picker goes into the range, because ToShortDateString drops the time.
        strSQL = "select * from SalesMain where " _
                    & "APPID LIKE @AppID and " _
                    & "DateOfSale BETWEEN '" _
                    & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) _
                    & "' AND '" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "'"

        Try

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            rs = cmd.ExecuteReader
            Do While rs.Read = True

                ' Prefixing "" turns DBNull into empty text and Val of empty text is 0, so null
                ' amounts count as zero. Empty DateOfSale text cannot convert to Date, which
                ' throws and ends the loop in the Catch below.
                WriteReportInfo("" & rs.Item("DateOfSale"), _
                                "" & rs.Item("PaymentType"), _
                                Val("" & rs.Item("TotalAmount")), _
                                Val("" & rs.Item("TotalAmountWithTax")), _
                                Val("" & rs.Item("GrossProfit")), _
                                Val("" & rs.Item("NetProfit")), _
                                GetStringSetting("SettingsMain", "BusinessName"), _
                                DisplayImage1)

            Loop
            rs.Close()

            cn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Finally closes the reader and connection on the error path too; the closes inside
            ' Try cover the normal path.
            If rs IsNot Nothing Then rs.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Inserts one report row on a new connection, so N sales rows open N connections. Each failure
    ''' is logged here and not rethrown, so UpdateData's loop goes on to the next row.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal DateOfSale As Date, _
                                ByVal PaymentType As String, _
                                ByVal SubTotal As Double, _
                                ByVal TotalWithTax As Double, _
                                ByVal GrossProfit As Double, _
                                ByVal NetProfit As Double, _
                                ByVal BusinessName As String, _
                                ByVal Logo1 As String)
        Dim strSQL As String

        Dim cn As SqlCeConnection = Nothing
        Try

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            'Create SQL statement
            strSQL = "Insert into rptTotalSales ("
            strSQL += "DateOfSale, "
            strSQL += "PaymentType, "
            strSQL += "SubTotal, "
            strSQL += "TotalWithTax, "
            strSQL += "GrossProfit, "
            strSQL += "NetProfit, "
            strSQL += "BusinessName,"
            strSQL += "Logo1"
            strSQL += ") Values ( "
            ' The date goes in as a quoted literal rather than a parameter, in the form MakeUSDate
            ' returns.
            strSQL += "'" & Me.TranslateDates.MakeUSDate(DateOfSale.ToShortDateString) & "',"
            strSQL += "@PaymentType,"
            ' Amounts go into the SQL as text in the invariant number format, so the decimal
            ' separator is always a period.
            strSQL += "" & SubTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
            strSQL += "" & TotalWithTax.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
            strSQL += "" & GrossProfit.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
            strSQL += "" & NetProfit.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
            strSQL += "@BusinessName,"
            strSQL += "@Logo1"
            strSQL += ")"
            ' This assigns the form-level cmd, not a local.
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@PaymentType", "" & PaymentType)
            cmd.Parameters.AddWithValue("@BusinessName", "" & BusinessName)
            cmd.Parameters.AddWithValue("@Logo1", "" & Logo1)
            cmd.ExecuteNonQuery()

            cn.Close()


        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

    Private Sub frmRptTotalSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making btnClose the CancelButton lets Esc close the form.
        Me.CancelButton = btnClose
        ReportViewer1.Clear()
        SetupDateCombos()
    End Sub

    Private Sub SetupDateCombos()
        ' Rolling ranges end today. For example, Quarterly Sales run on the 20th of month 6 starts
        ' on the 20th of month 3. An unmatched name leaves the pickers at their current values.
        If strPublicReportName = "Daily Sales" Then
            dtStartDate.Value = Date.Now
            dtEndDate.Value = Date.Now
        ElseIf strPublicReportName = "Weekly Sales" Then
            dtStartDate.Value = Date.Now.AddDays(-7)
            dtEndDate.Value = Date.Now
        ElseIf strPublicReportName = "Monthly Sales" Then
            dtStartDate.Value = Date.Now.AddMonths(-1)
            dtEndDate.Value = Date.Now
        ElseIf strPublicReportName = "Quarterly Sales" Then
            dtStartDate.Value = Date.Now.AddMonths(-3)
            dtEndDate.Value = Date.Now
        ElseIf strPublicReportName = "Yearly Sales" Then
            dtStartDate.Value = Date.Now.AddYears(-1)
            dtEndDate.Value = Date.Now
        ElseIf strPublicReportName = "Last Calendar Month" Then
            GetLastCalendarMonth()
        ElseIf strPublicReportName = "Last Calendar Year" Then
            GetLastCalendarYear()
        End If
    End Sub

    Private Sub GetLastCalendarMonth()
        Dim intLastMonth As Integer
        Dim intYear As Integer
        ' In month 1 this gives 0, which becomes month 12 of the previous year. Start is then the
        ' 1st of month 12, and the end is one month later minus a day, the 31st.
        intLastMonth = DatePart("m", Now) - 1
        intYear = DatePart(DateInterval.Year, Now)
        If intLastMonth < 1 Then
            intLastMonth = 12
            intYear = intYear - 1
        End If

        ' The date is built from its parts, so it does not depend on the culture.
        dtStartDate.Value = New Date(intYear, intLastMonth, 1)
        dtEndDate.Value = dtStartDate.Value.AddMonths(1)
        dtEndDate.Value = dtEndDate.Value.AddDays(-1)
    End Sub

    Private Sub GetLastCalendarYear()
        Dim intYear As Integer
        intYear = DatePart(DateInterval.Year, Now)

        ' Subtraction binds tighter than &, so the year is decremented before concatenation. The
        ' text converts to a Date, and 1/1 reads the same in either day-month order. End is one
        ' year on minus a day, the 31st of month 12.
        dtStartDate.Value = "1/1/" & intYear - 1
        dtEndDate.Value = dtStartDate.Value.AddYears(1)
        dtEndDate.Value = dtEndDate.Value.AddDays(-1)
    End Sub

    ''' <summary>
    ''' The columns match those WriteReportInfo inserts and the table adapter reads, and ID is
    ''' filled by the identity.
    ''' </summary>
    Sub CreateTables()

        Dim sql As String
        ' The empty Catch swallows any failure, including the table already existing, so Generate
        ' carries on either way.
        Try

            'Create SQL statement
            sql = "CREATE TABLE rptTotalSales ("
            sql += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            sql += "DateOfSale datetime,"
            sql += "PaymentType nvarchar(30),"
            sql += "SubTotal money,"
            sql += "TotalWithTax money,"
            sql += "GrossProfit money,"
            sql += "NetProfit money,"
            sql += "BusinessName nvarchar(50),"
            sql += "Logo1 ntext"
            sql += ")"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(sql, cn)
            cmd.ExecuteNonQuery()


        Catch ex As Exception

        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click

        ' The blank image must exist before UpdateData runs, because UpdateData picks the logo
        ' path from the flag.
        If ValidateImage(strPublicLogo1) = False Then
            CreateBlankImage1()
        End If

        ' Dropping and recreating the table clears rows from the previous run before new ones are
        ' inserted.
        PublicDropTable("rptTotalSales")
        CreateTables()
        PauseTime(1)

        UpdateData()
        PauseTime(1)

        ' External images let the report load Logo1 from the file path stored in each row.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' The adapter's connection string is set before Fill, so it reads the same database the
        ' rows were written to.
        rptTotalSalesTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptTotalSalesTableAdapter.Fill(Me.ReportViewerSqlCE.rptTotalSales)
        Me.ReportViewer1.RefreshReport()
        ' The count comes from the report table itself, so an empty range and failed inserts both
        ' give this message.
        If DBGetSet.GetRecordCount("select ID from rptTotalSales") < 1 Then
            MsgBox("No records found." & vbCrLf & "Please select different dates.")
        End If
    End Sub

    ''' <summary>
    ''' This handler and the three below have empty bodies, so label clicks and picker changes have
    ''' no effect until Generate is pressed.
    ''' </summary>
    Private Sub lblEndDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEndDate.Click

    End Sub

    Private Sub dtStartDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtStartDate.ValueChanged

    End Sub

    Private Sub lblStartDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStartDate.Click

    End Sub

    Private Sub dtEndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtEndDate.ValueChanged

    End Sub
End Class
