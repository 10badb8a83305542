Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Tips paid to employees between two dates, from TipsMain (written by checkout's ProcessTips).
''' </summary>
Public Class frmRptTotalTips

    Dim DBGetSet As New DBGetSet

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptTotalTips_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ReportViewer1.Clear()
        dtStartDate.Value = Date.Today
        dtEndDate.Value = Date.Today
    End Sub

    Sub CreateTables()
        Dim sql As String
        Try
            sql = "CREATE TABLE rptTotalTips ("
            sql += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            sql += "DatePurchased datetime,"
            sql += "EmployeeName nvarchar(50),"
            sql += "CustomerName nvarchar(50),"
            sql += "Amount money,"
            sql += "BusinessName nvarchar(50),"
            sql += "Logo1 ntext"
            sql += ")"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(sql, cn)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One report row per tip, with the employee's and customer's names looked up by ID.
    ''' </summary>
    Private Sub UpdateData()
        Dim strSQL As String
        Dim strBusinessName As String = GetStringSetting("SettingsMain", "BusinessName")
        strSQL = "select TipsMain" & strPublicAppInitials & ".DatePurchased, TipsMain" & strPublicAppInitials & ".Amount, " _
                    & "EmployeesMain.FullName as EmployeeName, CustomersMain.FullName as CustomerName " _
                    & "from TipsMain" & strPublicAppInitials & " " _
                    & "left join EmployeesMain on EmployeesMain.ID = TipsMain" & strPublicAppInitials & ".EmployeeID " _
                    & "left join CustomersMain on CustomersMain.ID = TipsMain" & strPublicAppInitials & ".CustomerID " _
                    & "where DatePurchased BETWEEN @StartDate AND @EndDate"
        Try
            ' The tips are read in full before any report row is written.
            Dim cmd As New SqlCeCommand(strSQL, New SqlCeConnection(strPublicConnectionString))
            cmd.Parameters.AddWithValue("@StartDate", dtStartDate.Value.Date)
            cmd.Parameters.AddWithValue("@EndDate", dtEndDate.Value.Date)
            Dim dtTips As New DataTable
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(dtTips)
            For Each dr As DataRow In dtTips.Rows
                WriteReportInfo(dr("DatePurchased"), "" & dr("EmployeeName"), "" & dr("CustomerName"), Val("" & dr("Amount")), strBusinessName)
            Next
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteReportInfo(ByVal DatePurchased As Date, ByVal EmployeeName As String, ByVal CustomerName As String, _
                                ByVal Amount As Double, ByVal BusinessName As String)
        Try
            Dim strSQL As String = "Insert into rptTotalTips (DatePurchased, EmployeeName, CustomerName, Amount, BusinessName, Logo1) " _
                                   & "Values (@DatePurchased, @EmployeeName, @CustomerName, @Amount, @BusinessName, @Logo1)"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@DatePurchased", DatePurchased)
            cmd.Parameters.AddWithValue("@EmployeeName", EmployeeName)
            cmd.Parameters.AddWithValue("@CustomerName", CustomerName)
            cmd.Parameters.AddWithValue("@Amount", Amount)
            cmd.Parameters.AddWithValue("@BusinessName", "" & BusinessName)
            cmd.Parameters.AddWithValue("@Logo1", "" & strPublicLogo1)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        PublicDropTable("rptTotalTips")
        CreateTables()
        UpdateData()

        rptTotalTipsTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptTotalTipsTableAdapter.Fill(Me.ReportViewerSqlCE.rptTotalTips)
        Me.ReportViewer1.RefreshReport()
        If DBGetSet.GetRecordCount("select ID from rptTotalTips") < 1 Then
            MsgBox("No records found." & vbCrLf & "Please select different dates.")
        End If
    End Sub

End Class
