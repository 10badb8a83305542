''' <summary>
''' Builds a printable schedule of one employee's appointments over a date range. On load,
''' PopulateCombos fills ComboBox1 with ID/name pairs from EmployeesMain. Clicking Generate drops
''' and recreates the rptApptSingleEmployeeSchedule staging table, UpdateData reads the matching
''' appointments, and WriteReportInfo inserts each one as a row. The table adapter then fills the
''' dataset from that table and the viewer refreshes. These steps must run in that order, because
''' the inserts need the fresh table and the fill reads only what the inserts left there. The
''' appointment query matches on the combo's display text, while the selection handler keeps the
''' chosen ID in intComboBox1ID.
''' </summary>
Public Class frmRptApptSingleEmployeeSchedule
    ''' <summary>
    ''' UpdateData uses this to turn the date picker values into the string form embedded in the
    ''' appointment query.
    ''' </summary>
    Private TranslateDates As TranslateDates
    Private intComboBox1ID As Integer

    Public Sub New()
        TranslateDates = New TranslateDates()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub frmRptApptSingleEmployeeSchedule_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CancelButton = btnClose
        ' Clears any earlier rendered report so the viewer stays empty until Generate is clicked.
        ReportViewer1.Clear()
        PopulateCombos()
    End Sub
    Private Sub PopulateCombos()
        ComboBox1.Items.Clear()
        Dim strSQL As String
        Dim cn As SqlServerCe.SqlCeConnection
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim dr As SqlServerCe.SqlCeDataReader
        Try
            strSQL = "select ID, FullName" & _
            " from EmployeesMain" & _
            " where AppID LIKE @AppID" & _
            " order by LastName"

            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            ' Wrapping the value in % makes LIKE match any AppID that contains strPublicAppID
            ' anywhere, not only an exact match.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            Do While dr.Read = True
                ' Prefixing with "" turns a DBNull FullName into an empty string instead of
                ' failing the string conversion.
                ComboBox1.Items.Add(New VDPair(dr("ID"), "" & dr("FullName")))
            Loop
            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub UpdateData()
        Dim strBusinessName As String = GetStringSetting("SettingsMain", "BusinessName")
        Dim strSQL As String
        Dim cn As SqlServerCe.SqlCeConnection = Nothing
        Dim dr As SqlServerCe.SqlCeDataReader = Nothing
        Try
            ' The table name is prefixed with strPublicAppInitials, and BETWEEN includes both
            ' boundary dates.
            strSQL = "select * from " & strPublicAppInitials & "AppointmentsMain" & _
                    " where StartDate BETWEEN '" & TranslateDates.MakeUSDate(dtStartDate.Value.ToShortDateString) & _
                    "' AND '" & TranslateDates.MakeUSDate(dtEndDate.Value.ToShortDateString) & _
                    "' And EmployeeName = @EmployeeName and Deleted=0" & _
                    " order by StartDate, StartTime"
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, cn)
            ' The filter uses the displayed name, so only rows whose EmployeeName equals the combo
            ' text exactly are returned, and empty text matches only empty names.
            cmd.Parameters.AddWithValue("@EmployeeName", ComboBox1.Text)
            dr = cmd.ExecuteReader
            Do While dr.Read = True
                WriteReportInfo("" & dr("EmployeeName"), _
                                dr("StartDate"), _
                                dr("StartTime"), _
                                "" & dr("CustomerName"), _
                                "" & dr("Phone"), _
                                CInt(Val("" & dr("Length"))), _
                                "" & dr("ServiceDescription"))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Runs on both the success and the error path, so the reader and connection are
            ' released even when a read or insert throws partway through the loop.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub
    Private Sub WriteReportInfo(ByVal EmployeeName As String, ByVal StartDate As Date, ByVal StartTime As Date, ByVal CustomerName As String, ByVal Phone As String, ByVal Length As Integer, ByVal ServiceDescription As String)
        ' Converts minutes to hours rounded to two places: 90 gives "1.5 hrs", and 50 gives
        ' 0.8333, stored as "0.83 hrs". CStr uses the current culture's decimal separator.
        Dim strLength As String = CStr(Math.Round(Length / 60, 2)) & " hrs"
        Dim strSQL As String

        strSQL = "Insert into rptApptSingleEmployeeSchedule("
        strSQL += "EmployeeName, "
        strSQL += "StartDate, "
        strSQL += "StartTime, "
        strSQL += "CustomerName, "
        strSQL += "Phone,"
        strSQL += "Length,"
        strSQL += "ServiceDescription"
        strSQL += ") Values ( "
        ' Doubling each single quote keeps an apostrophe in a name inside the SQL string literal
        ' instead of ending it.
        strSQL += "'" & Replace(EmployeeName, "'", "''") & "',"
        ' A fixed invariant-culture format makes the datetime literal read the same whatever the
        ' machine's regional settings are.
        strSQL += "'" & StartDate.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "',"
        strSQL += "'" & StartTime.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "',"
        strSQL += "'" & Replace(CustomerName, "'", "''") & "',"
        strSQL += "'" & Replace(Phone, "'", "''") & "',"
        strSQL += "'" & strLength & "',"
        strSQL += "'" & Replace(ServiceDescription, "'", "''") & "'"
        strSQL += ")"
        RunSQL(strSQL, "WriteReportInfo")
    End Sub
    Public Sub CreateTables()
        Dim strSQL As String = "CREATE TABLE rptApptSingleEmployeeSchedule ("
        strSQL += "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL += "EmployeeName nvarchar(100),"
        strSQL += "StartDate datetime,"
        strSQL += "StartTime datetime,"
        strSQL += "CustomerName nvarchar(100),"
        strSQL += "Phone nvarchar(50),"
        strSQL += "Length nvarchar(10),"
        strSQL += "ServiceDescription ntext"
        strSQL += ")"
        RunSQL(strSQL, "")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ' Dropping and recreating the table discards rows from any earlier run, so each report
        ' shows only this run's data.
        PublicDropTable("rptApptSingleEmployeeSchedule")
        CreateTables()
        PauseTime(0)
        UpdateData()
        PauseTime(1)
        ' Points the designer-generated adapter at the runtime connection string before it fills.
        rptApptSingleEmployeeScheduleTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptApptSingleEmployeeScheduleTableAdapter.Fill(Me.ReportViewerSqlCE.rptApptSingleEmployeeSchedule)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' If nothing is selected or the item is not a VDPair, the cast throws and the error is
            ' ignored, so intComboBox1ID keeps its previous value.
            intComboBox1ID = CInt(CType(Me.ComboBox1.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub
End Class
