' Builds the customer visits report by copying appointments into a scratch table that the report
' reads. On load, the customer combo is filled from CustomersMain, with "All Customers" as its
' first entry. Running the report drops and recreates the rptCustomerVisits table. It then inserts
' one row per arrived, non-deleted appointment for the chosen customer, or for all customers.
' Finally it fills the report dataset from that table and refreshes the viewer, so those steps
' must run in that order.
Imports System.Data.SqlServerCe
Imports System.Reflection.MethodBase
Imports System.Math

Public Class frmRptCustomerVisits
  Dim intCustomerID As Integer
  Dim TranslateDates As New TranslateDates

  Private Sub UpdateData()
    Dim BusinessName As String = GetStringSetting("SettingsMain", "BusinessName")

    Dim sqlQuery As String
    ' "All Customers" matches the first combo entry, and that branch also leaves out rows whose
    ' customer name is 'Time Off'. The single-customer branch binds the name as a parameter
    ' instead.
    If cmbCustomerName.Text = "All Customers" Then
      sqlQuery = "select ID, CustomerName, StartDate, StartTime, Service1Name from " & _
          strPublicAppInitials & "AppointmentsMain where CustomerArrived=1 and Deleted=0 ANd CustomerName <> 'Time Off' order by StartDate"
    Else
      sqlQuery = "select ID, CustomerName, StartDate, StartTime, Service1Name from " & _
         strPublicAppInitials & "AppointmentsMain where CustomerName = @CustomerName and CustomerArrived=1 and Deleted=0 order by StartDate"
    End If

    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim strStartTime As String
    Try
      cn = New SqlCeConnection(strPublicConnectionString)
      cn.Open()
      cmd = New SqlCeCommand(sqlQuery, cn)
      ' Only the single-customer query contains @CustomerName, so the parameter is added only in
      ' that case.
      If cmbCustomerName.Text <> "All Customers" Then
        cmd.Parameters.AddWithValue("@CustomerName", cmbCustomerName.Text)
      End If
      dr = cmd.ExecuteReader
      Do While dr.Read
        ' The "t" format gives the current culture's short time pattern, for example 14:30 becomes
        ' "2:30 PM" under US English. The result is stored in the nvarchar(10) TimeVisited column.
        strStartTime = Format(dr.Item("StartTime"), "t")
        ' Each appointment row becomes its own insert into rptCustomerVisits, with Logo1 always
        ' passed as an empty string.
        WriteReportInfo(CStr(dr.Item("CustomerName")), CDate(dr.Item("StartDate")), strStartTime, CStr(dr.Item("Service1Name")), BusinessName, "")
      Loop
      dr.Close()
      cn.Close()
    Catch ex As Exception
      strPublicProcedureName = GetCurrentMethod.Name
      LogError(Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
    Finally
      ' dr and cn may still be Nothing if opening or executing failed, so each is checked before
      ' closing.
      If dr IsNot Nothing Then dr.Close()
      If cn IsNot Nothing Then cn.Close()
    End Try
  End Sub

  ''' <summary>
  ''' Doubles single quotes so a value can sit inside a quoted SQL literal, for example O'Neil
  ''' becomes O''Neil. Nothing becomes an empty string.
  ''' </summary>
  Private Function SqlText(ByVal Value As String) As String
    If Value Is Nothing Then Return ""
    Return Value.Replace("'", "''")
  End Function

  Private Sub WriteReportInfo(ByVal FullName As String, _
                            ByVal DateVisited As Date, _
                            ByVal TimeVisited As String, _
                            ByVal Service As String, _
                            ByVal BusinessName As String, _
                            ByVal Logo1 As String)
    Dim sqlInsert As String = "Insert into rptCustomerVisits ("
    sqlInsert = sqlInsert & "FullName, "
    sqlInsert = sqlInsert & "DateVisited, "
    sqlInsert = sqlInsert & "TimeVisited, "
    sqlInsert = sqlInsert & "Service, "
    sqlInsert = sqlInsert & "BusinessName,"
    sqlInsert = sqlInsert & "Logo1"
    sqlInsert = sqlInsert & ") Values ( "
    sqlInsert = sqlInsert & "'" & SqlText(FullName) & "',"
    ' The date goes through TranslateDates.MakeUSDate rather than SqlText before being quoted.
    sqlInsert = sqlInsert & "'" & TranslateDates.MakeUSDate(DateVisited.ToShortDateString) & "',"
    sqlInsert = sqlInsert & "'" & SqlText(TimeVisited) & "',"
    sqlInsert = sqlInsert & "'" & SqlText(Service) & "',"
    sqlInsert = sqlInsert & "'" & SqlText(BusinessName) & "',"
    sqlInsert = sqlInsert & "'" & SqlText(Logo1) & "'"
    sqlInsert = sqlInsert & ")"
    RunSQL(sqlInsert, Name.ToString & ":" & GetCurrentMethod.Name)
  End Sub

  Sub CreateTables()
    Dim sqlCreate As String
    sqlCreate = "CREATE TABLE rptCustomerVisits ("
    ' ID is an identity column, so WriteReportInfo leaves it out of its insert.
    sqlCreate = sqlCreate & "ID INTEGER IDENTITY(1,1) NOT NULL, "
    sqlCreate = sqlCreate & "FullName nvarchar(75),"
    sqlCreate = sqlCreate & "DateVisited datetime,"
    sqlCreate = sqlCreate & "TimeVisited nvarchar(10),"
    sqlCreate = sqlCreate & "Service ntext,"
    sqlCreate = sqlCreate & "BusinessName nvarchar(75),"
    sqlCreate = sqlCreate & "Logo1 ntext"
    sqlCreate = sqlCreate & ")"
    RunSQL(sqlCreate, Name.ToString & ":" & GetCurrentMethod.Name)
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Close()
  End Sub

  Private Sub btnRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunReport.Click
    ' Dropping first clears rows left from an earlier run before the table is recreated and
    ' refilled.
    PublicDropTable("rptCustomerVisits")
    CreateTables()
    PauseTime(1)
    UpdateData()

    PauseTime(1)
    ReportViewer1.LocalReport.EnableExternalImages = True
    ' The table adapter is pointed at the same database the rows were just written to, before Fill
    ' reads them.
    rptCustomerVisitsTableAdapter.Connection.ConnectionString = strPublicConnectionString
    Me.rptCustomerVisitsTableAdapter.Fill(Me.ReportViewerSqlCE.rptCustomerVisits)
    ReportViewer1.RefreshReport()
  End Sub

  Private Sub PopulateCombos()
    cmbCustomerName.Items.Clear()
    cmbCustomerName.Items.Add("All Customers")
    Try
      Dim SQLSelect As String
      ' The % on both sides of strPublicAppID matches any AppID containing it. The list is ordered
      ' by LastName but shows FullName.
      SQLSelect = "select ID, FullName from CustomersMain where AppID LIKE @AppID order by LastName"
      Dim cmd As SqlCeCommand
      Dim dr As SqlCeDataReader
      Dim cn As SqlCeConnection
      cn = New SqlCeConnection(strPublicConnectionString)
      cn.Open()
      cmd = New SqlCeCommand(SQLSelect, cn)
      cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
      dr = cmd.ExecuteReader
      Do While dr.Read
        cmbCustomerName.Items.Add(dr.Item("FullName"))
      Loop
      dr.Close()
      cn.Close()
    Catch ex As Exception
      LogError(Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
    End Try
  End Sub

  Private Sub frmRptCustomerVisits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Pressing Esc triggers btnClose, which closes the form.
    Me.CancelButton = btnClose
    ReportViewer1.Clear()
    PopulateCombos()
  End Sub

End Class
