' Builds a no-show report for a chosen date range and shows it in a ReportViewer. The run button
' drives everything. It drops and recreates the rptNoShows work table, then copies each matching
' appointment into it with one insert per row. Finally it fills the report's dataset from that
' table and refreshes the viewer. The work table is the only link between the writing and the
' reading steps, so its columns must match what WriteReportInfo inserts and what the table adapter
' reads.
Imports System.Data.SqlServerCe

Public Class frmRptCustomerNoShows

    ''' <summary>
    ''' One instance is shared by UpdateData and WriteReportInfo to turn dates into US-format
    ''' strings for SQL literals.
    ''' </summary>
    Dim TranslateDates As New TranslateDates

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UpdateData()
        ' Read once before the query, then copied onto every report row.
        Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")
        ' Only rows with CustomerInService and Deleted both 0 count as no-shows. Picking 10 March
        ' through 12 March queries 10 March through 12 March, with BETWEEN including both ends.
        Dim strSQLSource As String = "select StartDate, StartTime, CustomerName, Service1Name from " & strPublicAppInitials & "AppointmentsMain " & _
                               "where CustomerInService=0 and Deleted=0 and StartDate between " & "'" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & "'" & " and " & "'" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & "'" & " order by StartDate"
        ' Declared outside the Try so Finally can close whatever was opened; if opening fails they
        ' stay Nothing and Finally skips them.
        Dim conn As SqlCeConnection
        Dim cmdGetRecords As SqlCeCommand
        Dim rdr As SqlCeDataReader
        Dim e As Exception
        Try
            '   Make connection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmdGetRecords = New SqlCeCommand(strSQLSource, conn)
            rdr = cmdGetRecords.ExecuteReader
            ' Each appointment row becomes one rptNoShows insert, so the report holds one row per
            ' no-show, in StartDate order.
            Do While rdr.Read
                WriteReportInfo(CDate(rdr("StartDate")), CDate(rdr("StartTime")), CStr(rdr("CustomerName")), CStr(rdr("Service1Name")), BusinessName, "")
            Loop
            '   cleanup
            rdr.Close()
            conn.Close()
        Catch e
            ' Errors are logged with the form and method name and not rethrown, so the caller
            ' still fills the viewer with any rows inserted before the failure.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & e.Message & " ")
        Finally
            If rdr IsNot Nothing Then rdr.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Text values have single quotes doubled so they stay inside their literal, e.g. O'Brien is
    ''' written as 'O''Brien'.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal NoShowDate As Date, ByVal NoShowTime As Date, ByVal FullName As String, ByVal Services As String, ByVal BusinessName As String, Logo1 As String)
        Dim strSQL As String
        '   Run using sql
        strSQL = "Insert into rptNoShows ("
        strSQL = strSQL & "NoShowDate, "
        strSQL = strSQL & "NoShowTime, "
        strSQL = strSQL & "FullName, "
        strSQL = strSQL & "Services, "
        strSQL = strSQL & "Logo1, "
        strSQL = strSQL & "BusinessName"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(CStr(NoShowDate)) & "',"
        ' The time is written in invariant 24-hour form whatever the machine's culture, e.g. 2:05
        ' PM becomes 14:05:00.
        strSQL = strSQL & "'" & NoShowTime.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "',"
        strSQL = strSQL & "'" & Replace(FullName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Services, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Logo1, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(BusinessName, "'", "''") & "'"
        strSQL = strSQL & ")"
        'Execute sql statement
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Column names must match WriteReportInfo's insert; ID counts up from 1 for each run because
    ''' the table is recreated every time.
    ''' </summary>
    Public Sub CreateTables()
        Dim strSQL As String
        '   Run using sql
        strSQL = "CREATE TABLE rptNoShows ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL = strSQL & "NoShowDate datetime,"
        strSQL = strSQL & "NoShowTime datetime,"
        strSQL = strSQL & "FullName nvarchar(75),"
        strSQL = strSQL & "Services nvarchar(50),"
        strSQL = strSQL & "BusinessName nvarchar(75), "
        strSQL = strSQL & "Logo1 ntext"
        strSQL = strSQL & ")"
        'Execute sql statement
        RunSQL(strSQL, Me.Name.ToString & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptCustomerNoShows_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Escape acts as the Close button.
        Me.CancelButton = btnClose
        ' Shows an empty report until Run Report fills the table.
        Me.ReportViewer1.Clear()
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnRunReport_Click(sender As System.Object, e As System.EventArgs) Handles btnRunReport.Click
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' Dropping first discards the previous run's rows, so the report reflects only the current
        ' date range.
        PublicDropTable("rptNoShows")
        CreateTables()
        PauseTime(1)
        UpdateData()
        PauseTime(1)
        ' The adapter is pointed at the app's connection string before Fill, so it reads the same
        ' database the rows were just written to.
        rptNoShowsTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptNoShowsTableAdapter.Fill(Me.ReportViewerSqlCE.rptNoShows)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub dtStartDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtStartDate.ValueChanged

    End Sub

    Private Sub lblStartDate_Click(sender As System.Object, e As System.EventArgs) Handles lblStartDate.Click

    End Sub

    Private Sub dtEndDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtEndDate.ValueChanged

    End Sub

    Private Sub lblEndDate_Click(sender As System.Object, e As System.EventArgs) Handles lblEndDate.Click

    End Sub
End Class
