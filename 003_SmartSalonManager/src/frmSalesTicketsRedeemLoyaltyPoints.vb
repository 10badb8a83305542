' Lets the user redeem a customer's loyalty points against the open sales ticket. On load it reads
' the customer's point balance from frmSalesTicketsMod and calls GetPointsToBeRedeemed, which caps
' redeemable points at the ticket total times the RedemptionPoint setting and stores the result in
' shared fields. As points are typed, the dollar value is shown. Save runs Validations, which sets
' booPassValidations, and only when that flag is true does WriteData insert a "Redemption" line
' for frmSalesTicketsMain.intSalesTicketsMainID and close the form.
Imports System.Data.SqlServerCe

Public Class frmSalesTicketsRedeemLoyaltyPoints
    Dim intCustomerTotalPoints As Int32
    Dim intTotalSaleRedemptionPoints As Int32
    Dim intRedemptionPoint As Int32
    Dim booPassValidations As Boolean
    Dim dblTotalTicket As Double
    Dim dblRedemptionAmount As Double
    Dim strSQL As String

    Private Sub frmSalesTicketsRedeemLoyaltyPoints_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' Setting txtPointsToBeRedeemed to 0 fires TextChanged, so the dollar box is filled before
        ' the real balance is shown on the next lines.
        ClearFields()
        intCustomerTotalPoints = Val(frmSalesTicketsMod.txtLoyaltyPoints.Text)
        GetPointsToBeRedeemed()
        txtTotalPoints.Text = intCustomerTotalPoints
    End Sub

    Private Sub GetPointsToBeRedeemed()
        ' Example: products 20 plus services 15 gives a ticket total of 35, and with
        ' RedemptionPoint 10 the cap is 350 points.
        dblTotalTicket = Val(frmSalesTicketsMod.txtProducts.Text) + Val(frmSalesTicketsMod.txtServices.Text)
        intRedemptionPoint = GetNumberSetting("Settings" & strPublicAppInitials, "RedemptionPoint")
        intTotalSaleRedemptionPoints = dblTotalTicket * intRedemptionPoint
    End Sub

    Private Sub ClearFields()
        txtPointsToBeRedeemed.Text = 0
        txtTotalPoints.Text = 0
    End Sub

    Private Sub WriteData()
        Dim dblDollarAmount As Double
        Dim dblPointsToBeRedeemed As Double
        dblPointsToBeRedeemed = Val(txtPointsToBeRedeemed.Text)
        ' The line is written as quantity 1, so the same dollar amount goes into both SinglePrice
        ' and TotalPrice, with zero taxes and cost.
        dblDollarAmount = GetDollarAmountOfLoyaltyPoints(dblPointsToBeRedeemed)

        strSQL = "Insert into SalesTicketsItemsSalon ("
        strSQL = strSQL & "ItemType,"
        strSQL = strSQL & "SalesTicketsMainID,"
        strSQL = strSQL & "ItemCode,"
        strSQL = strSQL & "ItemName,"
        strSQL = strSQL & "SinglePrice,"
        strSQL = strSQL & "TotalPrice,"
        strSQL = strSQL & "Tax1,"
        strSQL = strSQL & "Tax2,"
        strSQL = strSQL & "Cost,"
        strSQL = strSQL & "Qty"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & "Redemption" & "',"
        strSQL = strSQL & "" & frmSalesTicketsMain.intSalesTicketsMainID & ","
        strSQL = strSQL & "'" & "Redemption" & "',"
        strSQL = strSQL & "'" & "Redemption" & "',"
        strSQL = strSQL & "" & dblDollarAmount & ","
        strSQL = strSQL & "" & dblDollarAmount & ","
        strSQL = strSQL & "" & 0 & ","
        strSQL = strSQL & "" & 0 & ","
        strSQL = strSQL & "" & 0 & ","
        strSQL = strSQL & "" & 1 & ")"
        ' The form name and "WriteData" are passed to RunSQL as context alongside the statement.
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' The first check compares the entry with the balance shown in txtTotalPoints, which was
        ' loaded from the sales ticket form.
        If Val(txtPointsToBeRedeemed.Text) > Val(txtTotalPoints.Text) Then
            booPassValidations = False
            MsgBox("Points to be redeemed is greater than total points available.")
            Exit Sub
        End If

        ' The cap is recomputed here so that ticket totals changed since the form loaded are used.
        GetPointsToBeRedeemed()
        If Val(txtPointsToBeRedeemed.Text) > intTotalSaleRedemptionPoints Then
            booPassValidations = False
            MsgBox("Points to be redeemed is greater than Sales ticket amount." & vbCrLf & _
                   "Reduce points to be redeemed.")
            Exit Sub
        End If

        ' The minimum is one RedemptionPoint's worth of points. With a setting of 10, an entry of
        ' 5 fails. Each failed check exits at once, so only the first message appears.
        If Val(txtPointsToBeRedeemed.Text) < GetNumberSetting("Settings" & strPublicAppInitials, "RedemptionPoint") Then
            booPassValidations = False
            MsgBox("Points to be redeemed must equal or be greater than $1.)")
            Exit Sub
        Else
        End If
        Exit Sub
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Function LoyaltyPointRecordExists() As Boolean
        LoyaltyPointRecordExists = False

        ' See if this SalesTicketsitemsSalon record exists
        Try

            ' Looks for a Redemption item on the current ticket. When a row is read, its
            ' LoyaltyPoints value replaces intCustomerTotalPoints. Errors are logged rather than
            ' rethrown.
            strSQL = "select ID from SalesTicketItemsSalon where SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID & " and " & _
                     "ItemName" & "=" & "'" & "Redemption" & "'"

            Dim rstSelect As SqlCeDataReader
            Dim cmdSelect As SqlCeCommand
            Dim cnnSelect As SqlCeConnection

            cnnSelect = New SqlCeConnection(strPublicConnectionString)
            cnnSelect.Open()
            cmdSelect = New SqlCeCommand(strSQL, cnnSelect)
            rstSelect = cmdSelect.ExecuteReader

            If rstSelect.Read Then
                intCustomerTotalPoints = Val("" & rstSelect.Item("LoyaltyPoints"))
            End If

            rstSelect.Close()
            cnnSelect.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    Private Sub txtPointsToBeRedeemed_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPointsToBeRedeemed.LostFocus
        ' Rewrites the entry as its numeric value, so "12abc" becomes "12". This also fires
        ' TextChanged.
        txtPointsToBeRedeemed.Text = Val(txtPointsToBeRedeemed.Text)
    End Sub

    Private Sub txtPointsToBeRedeemed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointsToBeRedeemed.TextChanged

        ' Keeps the dollar value in step with every edit. Val turns non-numeric text into 0.
        txtDollarAmount.Text = FormatNumber2(GetDollarAmountOfLoyaltyPoints(Val(txtPointsToBeRedeemed.Text)))
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' On failure the form stays open with the user's entry intact, and nothing is written.
        Validations()
        If booPassValidations = True Then
            WriteData()
            Me.Close()
        End If

    End Sub
End Class
