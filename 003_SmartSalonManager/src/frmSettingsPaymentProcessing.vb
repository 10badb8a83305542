Imports System.Data.SqlServerCe

''' <summary>
''' The X-Charge settings in SettingsMain that frmSalesTicketsCreditCard charges cards with.
''' </summary>
Public Class frmSettingsPaymentProcessing
    Dim strSQL As String

    Private Sub frmSettingsPaymentProcessing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        ReadData()
    End Sub

    Private Sub ReadData()
        Try
            strSQL = "SELECT XChargeServerIPAddress, XChargeTransactionFolder, XChargePath, XChargeEnableForBoothRenters from SettingsMain"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                txtXChargeServerIPAddress.Text = "" & dr("XChargeServerIPAddress")
                txtXChargeTransactionFolder.Text = "" & dr("XChargeTransactionFolder")
                txtXChargePath.Text = "" & dr("XChargePath")
                chkXChargeEnableForBoothRenters.Checked = (("" & dr("XChargeEnableForBoothRenters")) = "True")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Sub WriteData()
        Try
            strSQL = "Update SettingsMain SET XChargeServerIPAddress=@XChargeServerIPAddress, XChargeTransactionFolder=@XChargeTransactionFolder, " _
                     & "XChargePath=@XChargePath, XChargeEnableForBoothRenters=@XChargeEnableForBoothRenters"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@XChargeServerIPAddress", txtXChargeServerIPAddress.Text.Trim)
            cmd.Parameters.AddWithValue("@XChargeTransactionFolder", txtXChargeTransactionFolder.Text.Trim)
            cmd.Parameters.AddWithValue("@XChargePath", txtXChargePath.Text.Trim)
            cmd.Parameters.AddWithValue("@XChargeEnableForBoothRenters", chkXChargeEnableForBoothRenters.Checked.ToString)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
        ' The same value frmMain caches at start.
        strPublicXChargePath = txtXChargePath.Text.Trim & "\XCharge.exe"
    End Sub

    Private Function Validations() As Boolean
        Validations = True
        If txtXChargeServerIPAddress.Text.Trim = "" And txtXChargeTransactionFolder.Text.Trim = "" Then
            Validations = False
            MsgBox("Invalid X-Charge Server IP Address or Transaction Folder.")
        End If
    End Function

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If Validations() = True Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
