' Builds a report of one employee's upcoming appointments where the customer has not yet arrived
' or been taken into service. Loading the form fills ComboBox1 with employees. Pressing Generate
' drops and recreates the scratch table rptEmployeeOpenAppointments. It then copies the matching
' appointment rows into that table and fills the report's dataset from it through the table
' adapter. The steps must run in that order, because inserts need the recreated table and the
' report reads only what was inserted before Fill.
Imports System.Data.SqlServerCe

Public Class frmRptEmployeeOpenAppointments

    ''' <summary>
    ''' Receives the Value of the selected VDPair each time the combo selection changes.
    ''' </summary>
    Private intCombobox1ID As Integer
    Private TranslateDates As New TranslateDates


    ''' <summary>
    ''' Copies each matching appointment into the report table through WriteReportInfo, so
    ''' CreateTables must already have run.
    ''' </summary>
    Private Sub UpdateData()
        Dim BusinessName As String 'Main client name from Settings Table

        Dim strCmdText As String
        Dim cn As SqlCeConnection = Nothing
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader = Nothing

        Dim ex As Exception

        ' Read once and repeated on every inserted row so the report can show it.
        BusinessName = GetStringSetting("SettingsMain", "BusinessName")


        ' Keeps rows with StartDate later than yesterday's date, so run at any time today,
        ' date-only start dates from today onward qualify.
        strCmdText = "select StartDate, StartTime, CustomerName, Service1Name from " _
                     & strPublicAppInitials _
                     & "AppointmentsMain where EmployeeName=@EmployeeName" _
                     & " and CustomerInService=0 and Deleted=0 and CustomerArrived=0 and StartDate > '" _
                     & TranslateDates.MakeUSDate(Date.Now.AddDays(-1).ToShortDateString) _
                     & "' order by StartDate"

        Try

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            cmd = New SqlCeCommand(strCmdText, cn)
            ' Matches on the employee's display name taken from the combo text, not on the stored
            ' ID.
            cmd.Parameters.AddWithValue("@EmployeeName", ComboBox1.Text)
            dr = cmd.ExecuteReader

            While dr.Read
                ' Format "t" gives a short time string, which is converted back to a Date for the
                ' NoShowTime parameter. Logo1 is always passed empty here.
                Call WriteReportInfo(dr("StartDate"), _
                                     Format(dr("StartTime"), "t"), _
                                     dr("CustomerName"), _
                                     dr("Service1Name"), _
                                     BusinessName, _
                                     "" _
                                     )
            End While

            dr.Close()
            cn.Close()

        Catch ex
            ' On a failure, rows inserted before it stay in the table and still appear in the
            ' report.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Runs whether or not the read succeeded, releasing the reader and the connection.
            If dr IsNot Nothing Then dr.Dispose()
            If cn IsNot Nothing Then cn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds a literal INSERT in which single quotes in text are doubled, so a name such as O'Neil
    ''' stays inside one quoted value.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal NoShowDate As Date, ByVal NoShowTime As Date, ByVal FullName As String, ByVal Services As String, ByVal BusinessName As String, ByVal Logo1 As String)

        Dim strCmdText As String

        strCmdText = "Insert into rptEmployeeOpenAppointments ("
        strCmdText = strCmdText & "NoShowDate, "
        strCmdText = strCmdText & "NoShowTime, "
        strCmdText = strCmdText & "FullName, "
        strCmdText = strCmdText & "Services, "
        strCmdText = strCmdText & "BusinessName,"
        strCmdText = strCmdText & "Logo1"
        strCmdText = strCmdText & ") Values ( "

        strCmdText = strCmdText & "'" & TranslateDates.MakeUSDate(NoShowDate.ToShortDateString) & "',"
        ' The date part here is the default one from the converted time string, so CStr yields
        ' only the time.
        strCmdText = strCmdText & "'" & CStr(NoShowTime) & "',"
        strCmdText = strCmdText & "'" & Replace(FullName, "'", "''") & "',"
        strCmdText = strCmdText & "'" & Replace(Services, "'", "''") & "',"
        strCmdText = strCmdText & "'" & Replace(BusinessName, "'", "''") & "',"
        strCmdText = strCmdText & "'" & Replace(Logo1, "'", "''") & "'"
        strCmdText = strCmdText & ")"

        RunSQL(strCmdText, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' The columns match those inserted by WriteReportInfo. NoShowTime is stored as text.
    ''' </summary>
    Public Sub CreateTables()
        Dim strCmdText As String

        strCmdText = "CREATE TABLE rptEmployeeOpenAppointments ("
        strCmdText = strCmdText & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strCmdText = strCmdText & "NoShowDate datetime,"
        strCmdText = strCmdText & "NoShowTime nvarchar(50),"
        strCmdText = strCmdText & "FullName nvarchar(75),"
        strCmdText = strCmdText & "Services nvarchar(50),"
        strCmdText = strCmdText & "BusinessName nvarchar(75),"
        strCmdText = strCmdText & "Logo1 ntext"
        strCmdText = strCmdText & ")"

        RunSQL(strCmdText, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptEmployeeOpenAppointments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the Escape key close the form.
        CancelButton = btnClose

        ComboBox1.Text = ""
        ReportViewer1.Clear()
        PopulateCombos()
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub btnGenerateReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' If the selected item is not a VDPair, the cast fails, the error is ignored and the previous
    ''' ID is kept.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            intCombobox1ID = CType(ComboBox1.SelectedItem, VDPair).Value

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PopulateCombos()
        ComboBox1.Items.Clear()
        Dim strCmdText As String
        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Dim ex As Exception

        Try

            ' With % on both sides, LIKE matches any AppID that contains strPublicAppID.
            strCmdText = "select ID, FullName from EmployeesMain " _
            & "where AppID LIKE @AppID " _
            & "order by FullName"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            cmd = New SqlCeCommand(strCmdText, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader

            While dr.Read
                ' Each item pairs the employee's ID with the FullName shown in the list.
                ComboBox1.Items.Add(New VDPair(dr("ID"), dr("FullName")))

            End While

            dr.Close()
            cn.Close()
        Catch ex
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the report table from scratch on every press, so rows from an earlier employee
    ''' never carry over.
    ''' </summary>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        Call PublicDropTable("rptEmployeeOpenAppointments")
        Call CreateTables()
        ' A one-second pause separates the schema change, the inserts and the read-back.
        Call PauseTime(1)
        Call UpdateData()
        Call PauseTime(1)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' Points the adapter at the run-time database before Fill loads the freshly inserted rows.
        Me.rptEmployeeOpenAppointmentsTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptEmployeeOpenAppointmentsTableAdapter.Fill(Me.ReportViewerSqlCE.rptEmployeeOpenAppointments)
        ReportViewer1.RefreshReport()

    End Sub
End Class
