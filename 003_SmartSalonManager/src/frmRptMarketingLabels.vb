Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Mailing labels for the customers chosen on frmMarketingMain: its selection query, or the
''' birthday months when Birthdays is ticked.
''' </summary>
Public Class frmRptMarketingLabels

    Dim MarketingProcs As New MarketingProcs

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRptMarketingLabels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ReportViewer1.Clear()

        PublicDropTable("rptMarketingLabels")
        MarketingProcs.CreateTables()
        If frmMarketingMain.chkBirthdays.Checked = True Then
            MarketingProcs.GetBirthdayCustomers(SelectedMonth(frmMarketingMain.cmbStartMonth), SelectedMonth(frmMarketingMain.cmbEndMonth))
        Else
            MarketingProcs.UpdateData(frmMarketingMain.strMarketingSelectionSQL)
        End If

        rptMarketingLabelsTableAdapter.Connection.ConnectionString = strPublicConnectionString
        rptMarketingLabelsTableAdapter.Fill(Me.ReportViewerSqlCE.rptMarketingLabels)
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The month number of a month combo on frmMarketingMain, 0 when none is picked.
    ''' </summary>
    Private Function SelectedMonth(ByVal MonthCombo As ComboBox) As Integer
        If MonthCombo.SelectedItem Is Nothing Then Return 0
        Return CInt(CType(MonthCombo.SelectedItem, VDPair).Value)
    End Function

End Class
