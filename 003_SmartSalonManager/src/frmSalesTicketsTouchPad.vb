''' <summary>
''' On-screen keypad for the checkout screens. The amount is keyed in cents, as in checkout's own
''' tender boxes, and Cash, Check, Credit Card or Tip hands it to that tender of the open
''' checkout (frmSalesTicketsCheckOut, or frmSalesTicketsReturnCheckOut's tender amount).
''' </summary>
Public Class frmSalesTicketsTouchPad

    Private strDigits As String = ""

    Private Sub frmSalesTicketsTouchPad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        strDigits = ""
        ShowAmount()
        btnTip.Enabled = Application.OpenForms("frmSalesTicketsCheckOut") IsNot Nothing
    End Sub

    Private Sub ShowAmount()
        txtDisplay.Text = FormatNumber2(Val(strDigits) * 0.01)
    End Sub

    Private Sub Key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKey0.Click, btnKey00.Click, btnKey1.Click, _
            btnKey2.Click, btnKey3.Click, btnKey4.Click, btnKey5.Click, btnKey6.Click, btnKey7.Click, btnKey8.Click, btnKey9.Click
        If strDigits.Length < 9 Then strDigits = strDigits & CType(sender, Button).Text
        ShowAmount()
    End Sub

    Private Sub btnBackspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackspace.Click
        If strDigits.Length > 0 Then strDigits = strDigits.Substring(0, strDigits.Length - 1)
        ShowAmount()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        strDigits = ""
        ShowAmount()
    End Sub

    ''' <summary>
    ''' Checkout's boxes take cents (txtCash, txtCheck, txtCreditCard, txtTipAmt); the return
    ''' checkout takes the amount in txtTenderAmount with the tender picked by its radio buttons.
    ''' </summary>
    Private Sub SendAmount(ByVal CheckOutBox As String, ByVal ReturnRadio As String)
        Dim frmCheckOut As Form = Application.OpenForms("frmSalesTicketsCheckOut")
        Dim frmReturnCheckOut As Form = Application.OpenForms("frmSalesTicketsReturnCheckOut")
        If frmCheckOut IsNot Nothing Then
            frmCheckOut.Controls.Find(CheckOutBox, True)(0).Text = CStr(Val(strDigits))
        ElseIf frmReturnCheckOut IsNot Nothing Then
            CType(frmReturnCheckOut.Controls.Find(ReturnRadio, True)(0), RadioButton).Checked = True
            frmReturnCheckOut.Controls.Find("txtTenderAmount", True)(0).Text = FormatNumber2(Val(strDigits) * 0.01)
        End If
        Me.Close()
    End Sub

    Private Sub btnCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCash.Click
        SendAmount("txtCash", "radCash")
    End Sub

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        SendAmount("txtCheck", "radCheck")
    End Sub

    Private Sub btnCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreditCard.Click
        SendAmount("txtCreditCard", "radCreditCard")
    End Sub

    Private Sub btnTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTip.Click
        SendAmount("txtTipAmt", "")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
