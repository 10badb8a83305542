' Builds a report of deleted appointments in a chosen date range. Clicking Generate drops and
' recreates the rptDeletedAppointments work table. It then copies each matching row from the
' AppointmentsMain table, whose name is prefixed with strPublicAppInitials, into that table,
' adding the business name from settings. Finally it refills the viewer's table adapter from the
' work table and refreshes the report. CreateTables must run before UpdateData, since
' WriteReportInfo inserts into the table it creates.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Reflection
Public Class frmRptCustomerDeletedAppointments
    Dim TranslateDates As New TranslateDates
    Private Sub frmCustomerDeletedAppointments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Escape triggers btnClose, which closes the form.
        Me.CancelButton = btnClose
    End Sub
    ''' <summary>
    ''' The table holds an identity ID plus one column for each value WriteReportInfo stores.
    ''' Customer and employee names are capped at 100 characters, and service and business names at
    ''' 50.
    ''' </summary>
    Public Sub CreateTables()
        Dim strSql As String = "CREATE TABLE rptDeletedAppointments ("
        strSql = strSql & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSql = strSql & "StartDate datetime,"
        strSql = strSql & "CustomerName nvarchar(100),"
        strSql = strSql & "EmployeeName nvarchar(100),"
        strSql = strSql & "Service1Name nvarchar(50),"
        strSql = strSql & "BusinessName nvarchar(50)"
        strSql = strSql & ")"
        RunSQL(strSql, Me.Name.ToString & ":" & MethodBase.GetCurrentMethod.Name)
    End Sub
    Private Sub UpdateData()
        ' Read once and written into every report row.
        Dim strBusinessName As String = GetStringSetting("SettingsMain", "BusinessName")

        Dim strLogo1, strSQL As String
         
        Dim cnMain As SqlCeConnection = Nothing
        Dim drMain As SqlCeDataReader = Nothing
        Try

            ' Both bounds are date-only strings, so they mean midnight. Example: start 5th, end
            ' 10th selects deleted appointments from the 5th 00:00 through the 10th 00:00.
            strSQL = "select * from " & strPublicAppInitials & "AppointmentsMain where " & _
                "StartDate BETWEEN '" & TranslateDates.MakeUSDate(Me.dtStartDate.Value.ToShortDateString) & "' AND '" & TranslateDates.MakeUSDate(Me.dtEndDate.Value.ToShortDateString) & "' And Deleted = 1"

            cnMain = New SqlCeConnection(strPublicConnectionString)
            cnMain.Open()
            Dim cmdMain As New SqlCeCommand(strSQL, cnMain)
            drMain = cmdMain.ExecuteReader()
         
            ' Each deleted appointment read here becomes one insert into rptDeletedAppointments.
            While drMain.Read() = True
                ' The Object values are converted to Date and String parameters, so a NULL in one
                ' of these columns throws. The loop then ends and the error is logged, but the
                ' rows already inserted remain.
                WriteReportInfo(drMain.Item("StartDate"), drMain.Item("CustomerName"), drMain.Item("EmployeeName"), drMain.Item("Service1Name"), strBusinessName, strLogo1)
            End While

            drMain.Close()
          
            cnMain.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodBase.GetCurrentMethod.Name 'Gets the current procedures name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Runs on both paths, so the reader and connection are closed even when an exception
            ' skips the closes above.
            If drMain IsNot Nothing Then drMain.Close()
            If cnMain IsNot Nothing Then cnMain.Close()
        End Try

    End Sub
    Private Sub WriteReportInfo(ByVal StartDate As Date, ByVal CustomerName As String, ByVal EmployeeName As String, _
                                ByVal Service1Name As String, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim strSQL As String
        strSQL = "Insert into rptDeletedAppointments ("
        strSQL = strSQL & "StartDate, "
        strSQL = strSQL & "CustomerName, "
        strSQL = strSQL & "EmployeeName, "
        strSQL = strSQL & "Service1Name, "
        strSQL = strSQL & "BusinessName"
        strSQL = strSQL & ") Values ( "
        ' Only the date part is kept. An appointment at 14:30 on the 5th is stored as the 5th at
        ' midnight.
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(StartDate.ToShortDateString) & "',"
        ' Doubling single quotes keeps a name containing an apostrophe inside the SQL string
        ' literal.
        strSQL = strSQL & "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(EmployeeName, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(Service1Name, "'", "''") & "',"
        strSQL = strSQL & "'" & Replace(BusinessName, "'", "''") & "'"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Dim booCreatedBlankImage1 As Boolean
    Private intCombobox1ID As Integer


    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ' Dropping and recreating the table clears rows from any earlier run, so the report shows
        ' only the current range, and the ID values start again at 1.
        PublicDropTable("rptDeletedAppointments")
        Me.CreateTables()
        PauseTime(1)
        Me.UpdateData()
        PauseTime(1)
        ' Lets the local report load images from paths outside the report itself.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
     
        ' The adapter is given the runtime connection string before Fill, so it reads the same
        ' database the rows were just written to.
        Me.rptDeletedAppointmentsTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptDeletedAppointmentsTableAdapter.Fill(Me.ReportViewerSqlCE.rptDeletedAppointments)
        Me.ReportViewer1.RefreshReport()
 
    End Sub
End Class
