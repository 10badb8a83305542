Imports System.Data.SqlServerCe

''' <summary>
''' Charges dblPublicChargeAmount to a card through the X-Charge server: strPublicChargeType
''' "SALE" is a purchase, "CREDIT" a return to the card. The server is the one set in Payment
''' Processing Settings (a transaction folder, else the IP address with an optional :port). The
''' result is logged with WritePaymoverResponses and the dialog closes with OK when approved and
''' with Cancel when declined.
''' </summary>
Public Class frmSalesTicketsCreditCard

    Private Sub frmSalesTicketsCreditCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        If strPublicChargeType = "CREDIT" Then
            lblChargeType.Text = "Credit (Return)"
        Else
            lblChargeType.Text = "Sale"
        End If
        txtAmount.Text = FormatNumber2(dblPublicChargeAmount)
        txtTrackData.Text = ""
        txtCardNumber.Text = ""
        txtExpiration.Text = ""
        txtCV.Text = ""
        txtAddress.Text = ""
        txtZIP.Text = ""
        lblResult.Text = ""
        txtTrackData.Select()
    End Sub

    Private Function Validations() As Boolean
        Validations = False
        If dblPublicChargeAmount <= 0 Then
            MsgBox("Invalid Amount.")
        ElseIf txtTrackData.Text.Trim = "" And txtCardNumber.Text.Trim = "" Then
            MsgBox("Please swipe the card or enter the card number.")
        ElseIf txtTrackData.Text.Trim = "" And txtExpiration.Text.Trim.Length <> 4 Then
            MsgBox("Invalid Expiration Date.")
        Else
            Validations = True
        End If
    End Function

    ''' <summary>
    ''' A transaction set up from the X-Charge settings in SettingsMain.
    ''' </summary>
    Private Function GetTransaction() As BravaVik.Transaction
        Dim objTransaction As New BravaVik.Transaction
        Dim strFolder As String = "" & GetStringSetting("SettingsMain", "XChargeTransactionFolder")
        Dim strAddress As String = ("" & GetStringSetting("SettingsMain", "XChargeServerIPAddress")).Trim
        objTransaction.Title = strPublicAppName
        If strFolder.Trim <> "" Then
            objTransaction.CommunicationMethod = BravaVik.Transaction.CommType.File
            objTransaction.TransactionFolder = strFolder.Trim
        Else
            objTransaction.CommunicationMethod = BravaVik.Transaction.CommType.TCPIP
            If InStr(strAddress, ":") > 0 Then
                objTransaction.IPPort = Mid(strAddress, InStr(strAddress, ":") + 1)
                strAddress = Microsoft.VisualBasic.Left(strAddress, InStr(strAddress, ":") - 1)
            End If
            If strAddress <> "" Then objTransaction.IPAddress = strAddress
        End If
        Return objTransaction
    End Function

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        If Validations() = False Then Exit Sub

        Dim strAmount As String = dblPublicChargeAmount.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        Dim strXCTranID As String = ""
        Dim strApprovalCode As String = ""
        Dim strAVSResult As String = ""
        Dim strCVVResult As String = ""
        Dim strResultMsg As String = ""
        Dim strTransactionType As String
        Dim booApproved As Boolean

        btnProcess.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim objTransaction As BravaVik.Transaction = GetTransaction()
            If strPublicChargeType = "CREDIT" Then
                strTransactionType = "Return"
                booApproved = objTransaction.[Return](strAmount, txtCardNumber.Text.Trim, txtExpiration.Text.Trim, txtTrackData.Text.Trim, _
                                                    "" & strPublicLoginID, CStr(intPublicOrderID), Environment.MachineName, "", "", _
                                                    strXCTranID, strApprovalCode, strResultMsg)
            Else
                strTransactionType = "Purchase"
                booApproved = objTransaction.Purchase(strAmount, txtCardNumber.Text.Trim, txtExpiration.Text.Trim, txtTrackData.Text.Trim, _
                                                      txtZIP.Text.Trim, txtAddress.Text.Trim, txtCV.Text.Trim, _
                                                      "" & strPublicLoginID, CStr(intPublicOrderID), Environment.MachineName, "", "", _
                                                      strXCTranID, strApprovalCode, strAVSResult, strCVVResult, strResultMsg)
            End If
            objTransaction.Dispose()
        Catch ex As Exception
            strTransactionType = If(strPublicChargeType = "CREDIT", "Return", "Purchase")
            booApproved = False
            strResultMsg = ex.Message
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Me.Cursor = Cursors.Default
        btnProcess.Enabled = True

        WritePaymoverResponses(Date.Now, intPublicOrderID, strXCTranID, strTransactionType, _
                               If(booApproved, "Approved", "Declined"), strResultMsg, strApprovalCode, strXCTranID)
        If booApproved Then
            lblResult.Text = "Approved: " & strApprovalCode
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            lblResult.Text = "Declined: " & strResultMsg
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
