''' <summary>
''' Builds an employee list report by staging data in a scratch table that the report reads. On load
''' the form drops and recreates rptEmployeeList, copies every EmployeesMain row whose APPID
''' contains strPublicAppID into it, then fills the report's table adapter from that table and
''' refreshes the viewer. The order matters: the table must exist before UpdateData inserts rows,
''' and the inserts must finish before Fill reads them.
''' </summary>
Public Class frmRptEmployeeList

   Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
      Me.Close()
   End Sub
   ''' <summary>
   ''' Adds one report row by building a literal INSERT string rather than a parameterized command,
   ''' then runs it through RunSQL tagged with the form and method name.
   ''' </summary>
   Private Sub WriteReportInfo(ByVal FullName As String, _
                                  ByVal Department As String, _
                                  ByVal HomePhone As String, _
                                  ByVal CellPhone As String, _
                                  ByVal Email As String, _
                                  ByVal BusinessName As String, _
                                  ByVal Logo1 As String)

      Dim strSQL As String

      Dim strBusinessName As String = GetStringSetting("SettingsMain", "BusinessName")

      strSQL = "Insert into rptEmployeeList ("
      strSQL += "FullName, "
      strSQL += "Department, "
      strSQL += "HomePhone, "
      strSQL += "CellPhone, "
      strSQL += "Email, "
      strSQL += "BusinessName,"
      strSQL += "Logo1"
      strSQL += ") Values ( "
      ' Doubling each single quote keeps the value inside its SQL literal, so O'Brien is sent as
      ' 'O''Brien'.
      strSQL += "'" & Replace(FullName, "'", "''") & "',"
      strSQL += "'" & Replace(Department, "'", "''") & "',"
      strSQL += "'" & Replace(HomePhone, "'", "''") & "',"
      strSQL += "'" & Replace(CellPhone, "'", "''") & "',"
      strSQL += "'" & Replace(Email, "'", "''") & "',"
      strSQL += "'" & Replace(BusinessName, "'", "''") & "',"
      strSQL += "'" & Replace(Logo1, "'", "''") & "'"
      strSQL += ")"

      RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name())

   End Sub
   Sub CreateTables()
      ' Create the temp table for the report to use
      Dim strSQL As String

      ' ID auto-numbers from 1. The text columns hold at most 50 characters, while Logo1 is ntext.
      strSQL = "CREATE TABLE rptEmployeeList ("
      strSQL += "ID INTEGER IDENTITY(1,1) NOT NULL, "

      strSQL += "FullName nvarchar(50),"
      strSQL += "Department nvarchar(50),"
      strSQL += "HomePhone nvarchar(50),"
      strSQL += "CellPhone nvarchar(50),"
      strSQL += "Email nvarchar(50),"
      strSQL += "BusinessName nvarchar(50),"
      strSQL += "Logo1 ntext"
      strSQL += ")"

      RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name())

   End Sub
   Private Sub UpdateData()

      Dim strSQL As String

      strSQL = "select * from EmployeesMain where "
      ' The parameter is wrapped in % on both sides, so an AppID of AB also matches stored values
      ' such as XABY.
      strSQL += "APPID LIKE @AppID"

      Try
         Dim reader As System.Data.SqlServerCe.SqlCeDataReader
         Dim command As System.Data.SqlServerCe.SqlCeCommand
         Dim connection As New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
         Using connection
         connection.Open()
         command = New System.Data.SqlServerCe.SqlCeCommand(strSQL, connection)
         command.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
         reader = command.ExecuteReader()
         Using reader
         While reader.Read()
            ' Prefixing "" turns a DBNull column into an empty string. The business name is read
            ' from settings on every row, and Logo1 is always passed empty.
            WriteReportInfo("" & reader.Item("FullName"), _
                             "" & reader.Item("Department"), _
                             "" & reader.Item("HomePhone"), _
                             "" & reader.Item("CellPhone"), _
                             "" & reader.Item("Email"), _
                             GetStringSetting("SettingsMain", "BusinessName"), _
                             "")
         End While
         reader.Close()
         End Using
         connection.Close()
         End Using

      Catch ex As Exception
         strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
         LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message() & " ")
      End Try

   End Sub

   Private Sub frmRptEmployeeList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

      Me.ReportViewer1.Clear()

      Me.CancelButton = btnClose

      ' Dropping the table first means each opening of the form starts from an empty table.
      PublicDropTable("rptEmployeeList")
      CreateTables()
      PauseTime(1)
      UpdateData()
      PauseTime(1)

      Me.ReportViewer1.LocalReport.EnableExternalImages = True

      Me.rptEmployeeListTableAdapter.Connection.ConnectionString = strPublicConnectionString
      ' Fill copies the staged rows into the dataset table that the report is bound to.
      Me.rptEmployeeListTableAdapter.Fill(Me.ReportViewerSqlCE.rptEmployeeList)

      Me.ReportViewer1.RefreshReport()

      Me.ReportViewer1.RefreshReport()

   End Sub
End Class
