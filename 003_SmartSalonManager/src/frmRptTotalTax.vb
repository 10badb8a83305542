Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Tax collected between two dates, from SalesMain. strPublicReportName picks the variant:
''' "All Tax" shows both taxes, "Total Tax 1" only the first and "Total Tax 2" only the second.
''' </summary>
Public Class frmRptTotalTax

    Dim DBGetSet As New DBGetSet

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptTotalTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ReportViewer1.Clear()
        Me.Text = strPublicReportName
        dtStartDate.Value = Date.Today.AddMonths(-1)
        dtEndDate.Value = Date.Today
    End Sub

    Sub CreateTables()
        Dim sql As String
        Try
            sql = "CREATE TABLE rptTotalTax ("
            sql += "ID INTEGER IDENTITY(1,1) NOT NULL, "
            sql += "DateOfSale datetime,"
            sql += "TotalTax1 money,"
            sql += "TotalTax2 money,"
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

    Private Sub UpdateData()
        Dim strSQL As String
        Dim strBusinessName As String = GetStringSetting("SettingsMain", "BusinessName")
        strSQL = "select DateOfSale, TotalTax1, TotalTax2 from SalesMain where " _
                    & "APPID LIKE @AppID and DateOfSale BETWEEN @StartDate AND @EndDate"
        Try
            ' The sales are read in full before any report row is written.
            Dim cmd As New SqlCeCommand(strSQL, New SqlCeConnection(strPublicConnectionString))
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@StartDate", dtStartDate.Value.Date)
            cmd.Parameters.AddWithValue("@EndDate", dtEndDate.Value.Date)
            Dim dtSales As New DataTable
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(dtSales)
            For Each dr As DataRow In dtSales.Rows
                Dim dblTax1 As Double = Val("" & dr("TotalTax1"))
                Dim dblTax2 As Double = Val("" & dr("TotalTax2"))
                If strPublicReportName = "Total Tax 1" Then dblTax2 = 0
                If strPublicReportName = "Total Tax 2" Then dblTax1 = 0
                WriteReportInfo(dr("DateOfSale"), dblTax1, dblTax2, strBusinessName)
            Next
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub WriteReportInfo(ByVal DateOfSale As Date, ByVal TotalTax1 As Double, ByVal TotalTax2 As Double, ByVal BusinessName As String)
        Try
            Dim strSQL As String = "Insert into rptTotalTax (DateOfSale, TotalTax1, TotalTax2, BusinessName, Logo1) " _
                                   & "Values (@DateOfSale, @TotalTax1, @TotalTax2, @BusinessName, @Logo1)"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@DateOfSale", DateOfSale)
            cmd.Parameters.AddWithValue("@TotalTax1", TotalTax1)
            cmd.Parameters.AddWithValue("@TotalTax2", TotalTax2)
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
        PublicDropTable("rptTotalTax")
        CreateTables()
        UpdateData()

        rptTotalTaxTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptTotalTaxTableAdapter.Fill(Me.ReportViewerDataSet.rptTotalTax)
        Me.ReportViewer1.RefreshReport()
        If DBGetSet.GetRecordCount("select ID from rptTotalTax") < 1 Then
            MsgBox("No records found." & vbCrLf & "Please select different dates.")
        End If
    End Sub

End Class
