' Builds a customer last-visit report through a scratch table. Clicking Run Report drops and
' recreates rptCustomerLastVisit, then UpdateData copies each customer whose LastVisit falls
' between the two picked dates into it, one INSERT per row. After that, the report's table adapter
' is filled from that table and the viewer is refreshed. The order matters because the adapter
' reads only what UpdateData wrote after CreateTables. Each report row also carries the
' BusinessName setting and an empty Logo1 value.
Imports System.Data.SqlServerCe

Public Class frmRptCustomerLastVisit

    ''' <summary>
    ''' Reads the matching customers with a data reader and passes each row to WriteReportInfo, so
    ''' rows are inserted in ascending LastVisit order.
    ''' </summary>
    Private Sub UpdateData()
        Dim objTranslateDates As New TranslateDates
        Dim objcn As SqlCeConnection = Nothing
        Dim objReader As SqlCeDataReader = Nothing
        Try
            Dim strSQL As String
            ' The start date is used as is in the inclusive BETWEEN, so a range
            ' starting on the 10th matches from the 10th onward.
            strSQL = "select FullName, ContactPhone, LastVisit from CustomersMain where LastVisit " & _
                        "BETWEEN '" & objTranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString()) & "' and '" & objTranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString()) & _
                        "' AND AppID like @AppID Order By LastVisit"
            Dim objCommand As SqlCeCommand
            objcn = New SqlCeConnection(strPublicConnectionString)
            objcn.Open()
            objCommand = New SqlCeCommand(strSQL, objcn)
            ' The wildcards on both sides make this a substring match, so an AppID that merely
            ' contains strPublicAppID also passes; for example "A1" matches "XA12".
            objCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            objReader = objCommand.ExecuteReader()

            While objReader.Read()
                ' A null FullName or ContactPhone is written as an empty string; LastVisit
                ' cannot be null here because the BETWEEN filter excludes null values.
                Call WriteReportInfo(objReader.Item("FullName").ToString(), _
                                     objReader.Item("ContactPhone").ToString(), _
                                     CDate(objReader.Item("LastVisit")), "", CStr(GetStringSetting("SettingsMain", "BusinessName")))
            End While
            objReader.Close()
            objcn.Close()
        Catch ex As Exception
            ' Errors are logged and not raised, so a failed query leaves the report table empty or
            ' partly filled, and the caller still fills and shows the report.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        Finally
            ' These closes cover the error path. On success both objects were already closed
            ' above, and closing them again has no further effect.
            If objReader IsNot Nothing Then objReader.Close()
            If objcn IsNot Nothing Then objcn.Close()
        End Try
    End Sub
    Private Sub WriteReportInfo(ByVal FullName As String, _
                                ByVal ContactPhone As String, _
                                ByVal LastVisit As Date, _
                                ByVal Logo1 As String, _
                                ByVal BusinessName As String)
        ' Builds the INSERT as literal text. Each string value has its single quotes doubled, so
        ' O'Brien is written as 'O''Brien' inside the quotes.
        Dim strSQL As String
        strSQL = "Insert into rptCustomerLastVisit ("
        strSQL = strSQL & "FullName, "
        strSQL = strSQL & "ContactPhone, "
        strSQL = strSQL & "LastVisit, "
        strSQL = strSQL & "BusinessName,"
        strSQL = strSQL & "Logo1"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL + "'" & Replace(FullName, "'", "''") & "',"
        strSQL = strSQL + "'" & Replace(ContactPhone, "'", "''") & "',"
        ' The invariant yyyy-MM-dd HH:mm:ss form keeps the stored text independent of the
        ' machine's regional date settings.
        strSQL = strSQL + "'" & LastVisit.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "',"
        strSQL = strSQL + "'" & Replace(BusinessName, "'", "''") & "',"
        strSQL = strSQL + "'" & Replace(Logo1, "'", "''") & "'"
        strSQL = strSQL & ")"
        Call RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' Creates the scratch table. ID auto-numbers the rows. FullName, ContactPhone and BusinessName
    ''' are limited to 50 characters, and Logo1 is ntext.
    ''' </summary>
    Public Sub CreateTables()
        Dim strSQL As String
        strSQL = "CREATE TABLE rptCustomerLastVisit ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL = strSQL & "FullName nvarchar(50),"
        strSQL = strSQL & "ContactPhone nvarchar(50),"
        strSQL = strSQL & "LastVisit datetime,"
        strSQL = strSQL & "BusinessName nvarchar(50),"
        strSQL = strSQL & "Logo1 ntext"
        strSQL = strSQL & ")"
        Call RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptCustomerLastVisit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Clear()
        Me.CancelButton = btnClose
        Me.ReportViewer1.Clear()
        ' External images are enabled here at load and again before each run.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
    End Sub

    Private Sub btnRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunReport.Click
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' Dropping and recreating the table clears the previous run's rows, so each report shows
        ' only the current date range.
        Call PublicDropTable("rptCustomerLastVisit")
        CreateTables()
        Call PauseTime(1)
        UpdateData()
        Call PauseTime(1)
        ' Points the adapter at the same database UpdateData wrote to, so Fill reads the rows just
        ' inserted.
        Me.rptCustomerLastVisitTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptCustomerLastVisitTableAdapter.Fill(Me.ReportViewerSqlCE.rptCustomerLastVisit)
        ReportViewer1.RefreshReport()
    End Sub
End Class
