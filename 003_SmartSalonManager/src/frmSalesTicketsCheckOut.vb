' Checks out one open salon sales ticket. On load it takes the ticket and customer IDs from the
' form named in strPublicFrmSalesTicketsCheckOutCalledFrom, reads the totals from
' SalesTicketsMainSalon, and shows subtotal, taxes, total and loyalty figures. Cash, check, card
' and tip boxes take whole cents, copy the dollar value into their "2" boxes, and recompute amount
' paid and change due on each edit. Process Payment validates, then runs a fixed chain of writes
' (sales, invoice, appointments, tanning packages, gift certificates, tips, loyalty points, ticket
' closing, visit dates) before printing and closing. Most reads log exceptions through LogError
' and carry on, so a failed step does not stop later ones.
Imports System.Runtime.InteropServices
Imports System.Data.SqlServerCe
Public Class frmSalesTicketsCheckOut

    Dim dblAmountTendered As Double
    ''' <summary>
    ''' Set by Validations and checked by btnProcessPayment_Click right after, so a failed check
    ''' returns before any database write.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Plays the same role for ValidateAmountTendered. It stays True unless the amount paid falls
    ''' short of the amount due.
    ''' </summary>
    Dim booPassAmtTenderedValidation As Boolean
    ''' <summary>
    ''' Cleared at the start of each payment and set by AddUpdateLiveGiftCerts once it inserts at
    ''' least one certificate. The payment handler prints certificates only when it is True.
    ''' </summary>
    Dim booPurchasedGiftCert As Boolean
    ''' <summary>
    ''' Shared formatter whose MakeUSDate and MakeUSDateLongDate calls turn dates into the strings
    ''' embedded in this form's SQL.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    Dim dblSalesTotalSalesPrice As Double
    Dim dblSalesTotalTaxCharged As Double
    Dim dblSalesGrossProfit As Double
    Dim dblSalesNetProfit As Double
    Dim dblSalesTotalPrice As Double
    Dim dblLaborHours As Double
    Dim dblSalesCostPerItem As Double
    Dim dblSalesPricePerItem As Double
    Dim dblSalesTotalCost As Double
    Dim dblSalesTotalTax1Charged As Double
    Dim dblSalesTotalTax2Charged As Double
    Dim intSalesQtySold As Integer
    Dim intEmployee1ID As Integer
    Dim intEmployee2ID As Integer
    Dim intQty As Integer
    ''' <summary>
    ''' Invoice row ID obtained from GetMainID in WriteSalesAndInvoiceData. WriteInvoiceMain updates
    ''' the row with this ID.
    ''' </summary>
    Dim intEstimatesInvoicesID As Integer
    ''' <summary>
    ''' Set by WriteSalesAndInvoiceData from GetMainID. WriteSalesMain's WHERE clause and every
    ''' SalesItems row written by WriteSalesItems2 use this value.
    ''' </summary>
    Dim intSalesID As Integer
    ''' <summary>
    ''' Customer used for loyalty points, visit dates, tips, tanning packages and certificates. It
    ''' is copied from the calling form on load.
    ''' </summary>
    Dim intCustomerID As Integer
    Dim strItemType As String
    Dim strSalesProductName As String
    Dim strItemCode As String
    Dim strTax1Name As String
    Dim strTax2Name As String
    Dim strBusinessName As String
    Dim strBusinessStreet As String
    Dim strBusinessCityStatePostalCode As String
    Dim strBusinessPhoneFax As String
    Dim strBusinessEmailAddress As String
    Dim strBusinessWebsite As String
    Dim strDocumentPrintType As String
    Dim strSQL As String
    Dim strCustomerStreet As String
    Dim strCustomerCityStatePostalCode As String
    Dim strVIN As String
    Dim strYearMakeModel As String
    Dim strLicense As String
    Dim strPaymentMethod As String
    Dim strCreditCardType As String
    Dim strOrderType As String
    Dim dblCostPerItem As Double
    Dim dblSalesPricePerIteem As Double
    Dim dblTotalCost As Double
    Dim dblTotalSalesPrice As Double
    Dim dblTotalTax1Charged As Double
    Dim dblTotalTax2Charged As Double
    ''' <summary>
    ''' Dollar amounts filled by GetPaymentAmounts from the "2" boxes and written to SalesMain as
    ''' separate columns.
    ''' </summary>
    Dim dblCreditCardAmount As Double
    Dim dblCashAmount As Double
    Dim dblCheckAmount As Double
    ''' <summary>
    ''' Subtotal amount per loyalty point, read from the AwardPoint setting. A value of zero or less
    ''' skips the award calculation in the Load handler.
    ''' </summary>
    Dim intForAward As Integer
    ''' <summary>
    ''' Computed in the Load handler. The payment handler writes it only when it is positive.
    ''' </summary>
    Dim intPointsAwardedThisTransaction As Integer
    Dim intOrderID As Integer
    ''' <summary>
    ''' False on load. ReadData sets it when the ticket carries a second employee, and it then
    ''' halves commissions in WriteSalesAndInvoiceData and tips in ProcessTips.
    ''' </summary>
    Dim booEmployeeSplit As Boolean
    Public strTypeOfPayment As String
    Dim strReceiptItemInfo As String
    ''' <summary>
    ''' Filled by GetTanPackageInfo and consumed at once by AddUpdateLiveTanningPackages. When an
    ''' item code has no TanningPackages row, these fields keep the previous item's values.
    ''' </summary>
    Dim intLivePackageID As Integer
    Dim intLivePackageNumberOfTans As Integer
    Dim intLivePackageNumberOfMonths As Integer
    Dim intLivePackageDuration As Integer
    ''' <summary>
    ''' Key for almost every query here. A value of 0 means no ticket, which Validations rejects,
    ''' and the payment handler sets it back to 0 after a completed checkout.
    ''' </summary>
    Dim intSalesTicketsMainID As Integer
    Dim strLivePackageType As String
    ''' <summary>
    ''' Public so the gift certificate report shown by PrintGiftCerts can see which GiftCerting row
    ''' to render. It changes before each ShowDialog.
    ''' </summary>
    Public intGiftCertingID As Integer

    ''' <summary>
    ''' Class-level ADO objects. Only WriteLoyaltyPointsAwardedToCustomerRecord assigns cn and cmd;
    ''' other methods declare locals of the same names, which hide these.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    ''' <summary>
    ''' Prepares the form before it is shown. ClearFields wipes every box first, so the print-ticket
    ''' check and the loyalty figures must be set after it. ReadData must run after the caller IDs
    ''' are copied, because it queries by intSalesTicketsMainID.
    ''' </summary>
    Private Sub frmSalesTicketsCheckOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Check Out"
        Me.CancelButton = btnClose
        strCreditCardType = ""
        ' ClearFields also unchecks chkPrintSalesTicket, which is why the PrintSalesTickets
        ' setting is applied only afterwards.
        ClearFields()
        If GetBooleanSetting("Settings" & strPublicAppInitials, "PrintSalesTickets") = True Then
            chkPrintSalesTicket.Checked = True
        End If
        ' The credit card button works only when the ProcessCreditCards setting is on; otherwise
        ' payments are entered as amounts only.
        If GetBooleanSetting("SettingsMain", "ProcessCreditCards") = True Then
            btnProcessCreditCard.Enabled = True
        Else
            btnProcessCreditCard.Enabled = False
        End If
        booEmployeeSplit = False
        PopulateCombos()
        ' Each caller exposes its own public IDs, and frmResourceApptsMain supplies no employee.
        ' For every caller, ReadData later overwrites intEmployee1ID from the ticket row when that
        ' row is found, so the employee set here stands only when it is not.
        If strPublicFrmSalesTicketsCheckOutCalledFrom = "frmApptsMain" Then
            intSalesTicketsMainID = frmApptsMain.intSalesTicketsMainID
            intCustomerID = frmApptsMain.intCustomerID
            intEmployee1ID = GetEmployeeID(frmApptsMain.strEmployeeName)
        ElseIf strPublicFrmSalesTicketsCheckOutCalledFrom = "frmResourceApptsMain" Then
            intSalesTicketsMainID = frmResourceApptsMain.intSalesTicketsMainID
            intCustomerID = frmResourceApptsMain.intCustomerID
        ElseIf strPublicFrmSalesTicketsCheckOutCalledFrom = "frmSalesTicketsMain" Then
            intSalesTicketsMainID = frmSalesTicketsMain.intSalesTicketsMainID
            intCustomerID = frmSalesTicketsMain.intCustomerID
            intEmployee1ID = frmSalesTicketsMain.intEmployee1ID
        End If
        ReadData()

        If booPublicEnableLoyaltyPoints = True Then
            intForAward = GetNumberSetting("Settings" & strPublicAppInitials, "AwardPoint")
            If intForAward > 0 Then
                lblLoyaltyPointsAwarded.Visible = True
                txtLoyaltyPointsAwarded.Visible = True
                lblRedemption.Visible = True
                txtDispRedemption.Visible = True
                ' AwardPoint is the subtotal amount per point. A subtotal of 57.50 with AwardPoint
                ' 10 gives 5.75, which CInt rounds to 6 points. The intForAward > 0 guard above
                ' keeps the division defined.
                intPointsAwardedThisTransaction = CInt(Val(txtDispSubTotal.Text) / intForAward)
                txtLoyaltyPointsAwarded.Text = intPointsAwardedThisTransaction
                GetRedemptionAmount()
            End If
            ' Shows the amount due net of redeemed value: a 50 total with 5 redeemed displays 45.
            ' When AwardPoint is zero or less, redemption stays at the 0 that ClearFields wrote,
            ' so the total is unchanged.
            txtDispSalesTotal.Text = FormatNumber2(Val(txtDispSalesTotal.Text) - Val(txtDispRedemption.Text))
        Else
            lblLoyaltyPointsAwarded.Visible = False
            txtLoyaltyPointsAwarded.Visible = False
            lblRedemption.Visible = False
            txtDispRedemption.Visible = False
        End If
        If My.Settings.USBCashDrawer = True Then

        End If
        ' The Lite software type cannot enter a gift certificate number, so gift certificate
        ' payments are not possible there.
        If strPublicSoftwareType = "Lite" Then txtGiftCertNumber.Enabled = False
    End Sub
    ''' <summary>
    ''' Picks one label for SalesMain.PaymentType from the dollar boxes. A nonzero check wins, then
    ''' a nonzero card, otherwise Cash. Cash 20 with card 30 gives CreditCard, and check 10 with
    ''' card 30 gives Check. WriteSalesMain still records the separate amounts individually.
    ''' </summary>
    Private Function GetPaymentType() As String
        GetPaymentType = "Cash"
        If Val(txtCheck2.Text) > 0 Then GetPaymentType = "Check" Else If Val(txtCreditCard2.Text) > 0 Then GetPaymentType = "CreditCard"
    End Function
    ''' <summary>
    ''' Totals the ticket's Redemption line items into txtDispRedemption. The box starts at 0. When
    ''' no Redemption rows exist, Sum returns a null that the "" &amp; prefix turns into an empty
    ''' string, which Val reads as 0. On an exception the 0 remains and the error is logged.
    ''' </summary>
    Private Sub GetRedemptionAmount()
        txtDispRedemption.Text = 0
        Try
            strSQL = "select Sum(TotalPrice) as TotalRedemption from SalesTicketsItemsSalon where ItemCode='Redemption'" _
                & " and SalesTicketsMainID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                txtDispRedemption.Text = FormatNumber2(Val("" & dr("TotalRedemption")))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Stops at the first failing check and shows one message. The ticket ID must be nonzero, and a
    ''' positive tip needs intEmployee1ID, because ProcessTips books the tip against that employee.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True
        If intSalesTicketsMainID = 0 Then
            booPassValidations = False
            MsgBox("Invalid Sales Ticket.")
        ElseIf Val(txtTipAmt2.Text) > 0 And intEmployee1ID = 0 Then
            booPassValidations = False
            MsgBox("A tip needs an employee on the sales ticket.")
        End If
    End Sub
    ''' <summary>
    ''' Loads one TanningPackages row (table name suffixed by the app initials) into the
    ''' intLivePackage fields. The item code is passed as a parameter, and the numeric columns go
    ''' through Val, so null columns become 0.
    ''' </summary>
    Private Sub GetTanPackageInfo(ByVal ItemCode As String)
        Try
            strSQL = "select * from TanningPackages" & strPublicAppInitials & " where ItemCode=@ItemCode"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", ItemCode)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                intLivePackageID = dr("ID")
                strLivePackageType = dr("PackageType")
                intLivePackageNumberOfTans = Val("" & dr("NumberOfTans"))
                intLivePackageNumberOfMonths = Val("" & dr("NumberOfMonths"))
                intLivePackageDuration = Val("" & dr("Duration"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Creates one LiveTanningPackages row per ticket line whose ItemType is "Tan Packages",
    ''' whatever that line's Qty. Each row starts today with no tans used and carries the package's
    ''' tan count, months and duration, with a fixed expiry of 1/1/2050. GetTanPackageInfo opens its
    ''' own connection while this reader is still open.
    ''' </summary>
    Private Sub AddUpdateLiveTanningPackages()
        Try
            strSQL = "select ID, ItemCode, ItemType from SalesTicketsItemsSalon where SalesTicketsMainID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                If "" & dr("ItemType") = "Tan Packages" Then
                    GetTanPackageInfo(dr("ItemCode"))
                    ' The package fields passed here were just set by GetTanPackageInfo for this
                    ' line's item code.
                    InsertLiveTanningPackage(intCustomerID, intLivePackageID, strLivePackageType, Date.Today, intLivePackageNumberOfTans, 0, intLivePackageNumberOfMonths, intSalesTicketsMainID, intLivePackageDuration, CDate("1/1/2050"))
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Builds and runs one INSERT. The column list and the value list follow the same order, so a
    ''' new column must be added at the matching position in both. DateAdded goes through
    ''' MakeUSDate, while DateExpires uses the default Date-to-string conversion.
    ''' </summary>
    Private Sub InsertLiveTanningPackage(ByVal CustomerID As Integer, ByVal PackageID As Integer, ByVal PackageType As String, ByVal DateAdded As Date, ByVal MaxNumberOfTans As Integer, ByVal NumberOfTansUsed As Integer, ByVal NumberOfMonths As Integer, ByVal TicketsMainID As Integer, ByVal Duration As Integer, ByVal DateExpires As Date)
        strSQL = "Insert into LiveTanningPackages" & strPublicAppInitials & " ("
        strSQL = strSQL & "CustomerID, "
        strSQL = strSQL & "PackageID, "
        strSQL = strSQL & "PackageType, "
        strSQL = strSQL & "DateAdded, "
        strSQL = strSQL & "MaxNumberOfTans, "
        strSQL = strSQL & "NumberOfTansUsed, "
        strSQL = strSQL & "NumberOfMonths, "
        strSQL = strSQL & "TicketsMainID, "
        strSQL = strSQL & "DateExpires, "
        strSQL = strSQL & "Duration "
        strSQL = strSQL & ") Values ( "

        strSQL = strSQL & "" & CustomerID & ","
        strSQL = strSQL & "" & PackageID & ","
        strSQL = strSQL & "'" & SqlEscape(PackageType) & "',"
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(DateAdded.ToShortDateString) & "',"
        strSQL = strSQL & "" & MaxNumberOfTans & ","
        strSQL = strSQL & "" & NumberOfTansUsed & ","
        strSQL = strSQL & "" & NumberOfMonths & ","
        strSQL = strSQL & "" & TicketsMainID & ","
        strSQL = strSQL & "'" & DateExpires & "',"
        strSQL = strSQL & "" & Duration & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Runs the whole checkout, and the order of calls matters. WriteSalesAndInvoiceData stores the
    ''' receipt number that WriteToLoyaltyPointsMain later writes, and AddUpdateLiveGiftCerts sets
    ''' booPurchasedGiftCert before the print check reads it. CloseOrder comes after the writes that
    ''' read the still-open ticket. Once both validations pass, nothing in this handler stops the
    ''' chain.
    ''' </summary>
    Private Sub btnProcessPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessPayment.Click
        booPurchasedGiftCert = False
        Call Validations()
        If booPassValidations = False Then
            Exit Sub
        End If
        ValidateAmountTendered()
        If booPassAmtTenderedValidation = False Then
            Exit Sub
        End If
        WriteSalesAndInvoiceData()
        MarkRecordsInSched()
        AddUpdateLiveTanningPackages()
        ' Purchased certificates are created first, then ProcessGiftCerts marks the certificate
        ' entered as payment. With no number entered, Val gives 0 and the update targets
        ' GiftCertNumber 0.
        AddUpdateLiveGiftCerts()
        ProcessGiftCerts()
        ProcessTips()
        If booPublicEnableLoyaltyPoints = True Then
            If intPointsAwardedThisTransaction > 0 Then
                WriteLoyaltyPointsAwardedToCustomerRecord(intPointsAwardedThisTransaction)
                WriteToLoyaltyPointsMain(intPointsAwardedThisTransaction)
            End If
            ' Redemption is recorded whenever a positive redemption value was shown, whether or
            ' not points were awarded.
            If Val(txtDispRedemption.Text) > 0 Then
                WriteToLoyaltyPointsRedeemed()
            End If
        End If
        CloseOrder()
        WriteFirstVisit()
        WriteLastVisit()
        strDocumentPrintType = "invoice"
        If My.Settings.USBCashDrawer = True Then OpenTheMSDrawer()
        If chkPrintSalesTicket.Checked = True Then
            ' With PrintReceipts on, the receipt goes straight to the receipt printer as raw text;
            ' otherwise the payment receipt report opens as a dialog.
            If My.Settings.PrintReceipts = True Then PrintReceipt() Else frmRptPaymentReceipt.ShowDialog()
        End If
        If booPurchasedGiftCert = True Then PrintGiftCerts()
        ' Zeroing the ticket ID and clearing the boxes before Close means nothing from this ticket
        ' remains in the form if it is shown again.
        intSalesTicketsMainID = 0
        ClearFields()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds the awarded points to the customer's stored total by reading LoyaltyPoints and writing
    ''' back the sum, so 40 existing plus 6 awarded stores 46. If the read fails, the existing count
    ''' stays 0 and the update stores only the new points.
    ''' </summary>
    Private Sub WriteLoyaltyPointsAwardedToCustomerRecord(ByVal PointsAwardedThisTransaction As Integer)
        Dim intExistingLoyaltyPoints As Integer = 0
        Dim strSQL As String
        Try
            strSQL = "select ID, LoyaltyPoints from CustomersMain where ID=" & intCustomerID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                intExistingLoyaltyPoints = Val("" & dr("LoyaltyPoints"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Try
            ' Uses the class-level cn and cmd rather than locals, unlike the read above.
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Update CustomersMain" _
                & " SET LoyaltyPoints=" & PointsAwardedThisTransaction + intExistingLoyaltyPoints _
                & " where ID=" & intCustomerID
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Logs the award in LoyaltyPointsMain with the receipt number set in WriteSalesAndInvoiceData,
    ''' so it must run after that method. The expiry written is one calendar year after today.
    ''' </summary>
    Private Sub WriteToLoyaltyPointsMain(ByVal PointsAwardedThisTransaction As Integer)
        Dim strSQL As String = "Insert into LoyaltyPointsMain" & strPublicAppInitials & " ("
        strSQL = strSQL & "CustomerID, "
        strSQL = strSQL & "SalesTicketsMainID, "
        strSQL = strSQL & "ReceiptNumber, "
        strSQL = strSQL & "DateAwarded, "
        strSQL = strSQL & "TimeAwarded, "
        strSQL = strSQL & "PointsAwarded, "
        strSQL = strSQL & "PointsRedeemed, "
        strSQL = strSQL & "ExpireDate "
        strSQL = strSQL & ") Values ( "

        strSQL = strSQL & "" & intCustomerID & ","
        strSQL = strSQL & "" & intSalesTicketsMainID & ","
        strSQL = strSQL & "'" & frmSalesTicketsMain.intReportNumber & "',"
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Today.ToShortDateString) & "',"
        strSQL = strSQL & "'" & Format(Date.Today.ToString("t"), "") & "',"
        strSQL = strSQL & "" & PointsAwardedThisTransaction & ","
        strSQL = strSQL & "0,"
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Today.AddYears(1)) & "'"
        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Converts the redeemed dollar value back into points using the RedemptionPoint setting, so 5
    ''' redeemed at 100 points per unit records 500 points. The ticket ID is written as a quoted
    ''' string here, unlike the customer ID.
    ''' </summary>
    Private Sub WriteToLoyaltyPointsRedeemed()
        strSQL = "Insert into LoyaltyPointsRedeemed" & strPublicAppInitials & " ("
        strSQL = strSQL & "CustomerID, "
        strSQL = strSQL & "SalesTicketsMainID, "
        strSQL = strSQL & "DateRedeemed, "
        strSQL = strSQL & "PointsRedeemed "
        strSQL = strSQL & ") Values ( "

        strSQL = strSQL & "" & intCustomerID & ","
        strSQL = strSQL & "'" & intSalesTicketsMainID & "',"
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Today) & "',"
        strSQL = strSQL & "" & Val(txtDispRedemption.Text) * GetNumberSetting("Settings" & strPublicAppInitials, "RedemptionPoint") & ""
        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' When loyalty is on, the amount paid already includes the redeemed value, and the displayed
    ''' total was already reduced by it in the Load handler. Example: original total 50, redemption
    ''' 5 and cash 45 give paid 45 + 5 = 50 against 45 + 5 = 50, which passes. The local
    ''' dblAmountTendered hides the field of the same name.
    ''' </summary>
    Private Sub ValidateAmountTendered()
        booPassAmtTenderedValidation = True
        Dim dblAmountTendered As Double = Val(txtDispAmtPaid.Text)
        If dblAmountTendered < Val(txtDispSalesTotal.Text) + Val(txtDispRedemption.Text) Then
            booPassAmtTenderedValidation = False
            MsgBox("Amount tendered must be greater than or equal to Amt Due.", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Computes change from the dollar boxes. With loyalty on, total 45, redemption 5 and cash 50
    ''' give 45 - 5 - 50 = -10, negated to 10, then 10 - 5 = 5 change. Without loyalty, redemption
    ''' is 0, so total 45 and cash 50 also give 5. A negative result, meaning underpayment, is shown
    ''' as 0. CDbl throws on non-numeric text, so these boxes must always hold numbers.
    ''' </summary>
    Private Sub CalculateChangeDue()
        If booPublicEnableLoyaltyPoints = True Then
            txtDispChangeDue.Text = CDbl(txtDispSalesTotal.Text) - CDbl(txtDispRedemption.Text) - (CDbl(txtCash2.Text) + CDbl(txtCheck2.Text) + CDbl(txtCreditCard2.Text) + CDbl(txtGiftCert2.Text))
        Else
            txtDispChangeDue.Text = CDbl(txtDispSalesTotal.Text) - (CDbl(txtCash2.Text) + CDbl(txtCheck2.Text) + CDbl(txtCreditCard2.Text) + CDbl(txtGiftCert2.Text))
        End If
        txtDispChangeDue.Text = CDbl(txtDispChangeDue.Text) * -1
        txtDispChangeDue.Text = FormatNumber2(CDbl(txtDispChangeDue.Text) - Val(txtDispRedemption.Text))
        If Val(txtDispChangeDue.Text) < 0 Then txtDispChangeDue.Text = FormatNumber2(0)
    End Sub
    Private Sub frmSalesTicketsCheckOut_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    ''' <summary>
    ''' Runs on every close, including closing without paying. It resets the main ticket form's
    ''' customer and employee IDs and frmSalesTicketsMod's closed-order controls. It then reloads
    ''' the main grid with open tickets (Closed=0) for the current AppID, so a ticket closed by
    ''' CloseOrder drops out of the list.
    ''' </summary>
    Private Sub frmSalesTicketsCheckOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmSalesTicketsMain.intCustomerID = 0
        frmSalesTicketsMain.intEmployee1ID = 0
        frmSalesTicketsMain.intEmployee2ID = 0
        frmSalesTicketsMod.ClosedOrderEnableDisable(False)
        frmSalesTicketsMain.FillDataGrid("select ID, OrderNumber, CreationDateTime, CustomerName from SalesTicketsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and Closed=0 order by OrderNumber")
    End Sub
    ''' <summary>
    ''' Fills the display from the ticket row. The subtotal is TotalTotal minus both taxes, so 53.50
    ''' with taxes 3.50 and 0 gives 50. Amount paid and change start at 0. A null Employee1ID makes
    ''' the direct assignment throw; the error is logged and the Employee2ID line is skipped.
    ''' Employee2ID itself goes through Val and becomes 0 when null.
    ''' </summary>
    Private Sub ReadData()
        Try
            Dim strSQL As String = "select * from SalesTicketsMainSalon where ID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                txtDispSubTotal.Text = FormatNumber2(dr("TotalTotal") - (dr("TotalTax1") + dr("TotalTax2")))
                txtDispTax1.Text = FormatNumber2(dr("TotalTax1"))
                txtDispTax2.Text = FormatNumber2(dr("TotalTax2"))
                txtDispSalesTotal.Text = FormatNumber2(dr("TotalTotal"))
                txtDispAmtPaid.Text = FormatNumber2(0)
                txtDispChangeDue.Text = FormatNumber2(0)
                intEmployee1ID = dr("Employee1ID")
                intEmployee2ID = Val("" & dr("Employee2ID"))
                ' A second employee switches the form to split mode for both commissions and tips.
                If intEmployee2ID > 0 Then booEmployeeSplit = True
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the three dollar boxes into the fields passed to WriteSalesMain. CDbl throws on
    ''' non-numeric text, and this method has no Try, so such an error reaches the caller.
    ''' </summary>
    Private Sub GetPaymentAmounts()
        dblCashAmount = 0
        dblCheckAmount = 0
        dblCreditCardAmount = 0
        dblCashAmount = CDbl(txtCash2.Text)
        dblCheckAmount = CDbl(txtCheck2.Text)
        dblCreditCardAmount = CDbl(txtCreditCard2.Text)
    End Sub
    ''' <summary>
    ''' Writes the sales record, sales items, invoice header and invoice items from the ticket row.
    ''' The three Get calls run first because they fill the company, customer and payment fields
    ''' passed below. The IDs returned by GetMainID select the rows that WriteSalesMain and
    ''' WriteInvoiceMain update.
    ''' </summary>
    Private Sub WriteSalesAndInvoiceData()
        GetCompanyInfo()
        GetCustomerInfo()
        GetPaymentAmounts()
        Try
            strSQL = "select * from SalesTicketsMainSalon where ID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                Dim dblEmployee1Commission As Double
                Dim dblEmployee2Commission As Double
                ' Without a split, employee 1 earns product plus service commission. With a split,
                ' that sum at employee 1's rates is halved and both employees get the half, so 4
                ' product plus 10 service gives 7 each.
                If booEmployeeSplit = False Then
                    dblEmployee1Commission = GetEmployeeCommission(intEmployee1ID, "Product", Val("" & dr("TotalProducts")))
                    dblEmployee1Commission = dblEmployee1Commission + GetEmployeeCommission(intEmployee1ID, "Service", Val("" & dr("TotalServices")))
                Else
                    dblEmployee1Commission = (GetEmployeeCommission(intEmployee1ID, "Product", Val("" & dr("TotalProducts"))) + GetEmployeeCommission(intEmployee1ID, "Service", Val("" & dr("TotalServices")))) / 2
                    dblEmployee2Commission = dblEmployee1Commission
                End If
                Dim GrossProfit As Double
                Dim NetProfit As Double
                ' Worked figures: services 40, products 10, taxes 3.50 and 0, and cost 12 give
                ' SubTotal 50, TotalAmount 53.50, GrossProfit 50 (the pre-tax subtotal) and
                ' NetProfit 38.
                Dim SubTotal As Double = Val("" & dr("TotalServices")) + Val("" & dr("TotalProducts"))
                Dim TotalAmount As Double = SubTotal + dr("TotalTax1") + dr("TotalTax2")
                GrossProfit = TotalAmount - (dr("TotalTax1") + dr("TotalTax2"))
                NetProfit = GrossProfit - Val("" & dr("TotalCost"))

                intSalesID = GetMainID("SalesMain", "OrderType")
                strOrderType = "test"
                ' Takes the current receipt number for this sale and stores the next one, so a
                ' setting of 1005 gives this payment 1005 and leaves 1006. The number is kept on
                ' frmSalesTicketsMain for WriteToLoyaltyPointsMain.
                frmSalesTicketsMain.intReportNumber = modUtils.GetNumberSetting("Settings" & strPublicAppInitials, "CurrentPaymentReceiptNumber")
                modUtils.WriteNumberValue("Settings" & strPublicAppInitials, "CurrentPaymentReceiptNumber", frmSalesTicketsMain.intReportNumber + 1)
                ' Arguments are positional: SubTotal lands in the TotalAmount parameter and
                ' TotalAmount in TotalAmountWithTax. WriteSalesItems must follow this call,
                ' because it reads the intSalesID set just above.
                WriteSalesMain(intSalesID, dr("CustomerID"), dr("ID"), intEmployee1ID, intEmployee2ID, Val("" & dr("TotalCost")), GetPaymentType, Val("" & dr("TotalTax1")), Val("" & dr("TotalTax2")), SubTotal, TotalAmount, strCreditCardType, dblCreditCardAmount, dblCashAmount, dblCheckAmount, GrossProfit, NetProfit, strOrderType, strPublicAppID, "", dblEmployee1Commission, dblEmployee2Commission)
                WriteSalesItems()

                ' This ID is the invoice row that WriteInvoiceMain updates. It is kept in a field
                ' so the invoice writes below use the same row.
                intEstimatesInvoicesID = GetMainID("EstimatesInvoicesMain" & strPublicAppInitials, "OrderType")
                Dim intEstimatesInvoicesCustomersID As Integer = GetMainID("EstimatesInvoicesMain" & strPublicAppInitials, "BusinessName")
                ' The invoice copies the ticket's order number, employee 1's name, and the company
                ' and customer strings gathered at the top of the method.
                WriteInvoiceMain(dr("ID"), GetOrderNumber(intSalesTicketsMainID), "Invoice", dr("CustomerID"), dr("CustomerName"), _
                strCustomerStreet, strCustomerCityStatePostalCode, GetEmployeeName(intEmployee1ID), strYearMakeModel, strVIN, strLicense, strTax1Name, strTax2Name, strBusinessName, _
                strBusinessStreet, strBusinessCityStatePostalCode, strBusinessPhoneFax, strBusinessEmailAddress, strBusinessWebsite, Val("" & dr("TotalServices")), Val("" & dr("TotalProducts")), dr("TotalTax1"), dr("TotalTax2"), TotalAmount)
                WriteInvoiceItems()
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the ticket's OrderNumber, or 0 when the row is missing or the read fails. The
    ''' function has no declared type, so the value comes back as Object.
    ''' </summary>
    Private Function GetOrderNumber(ByVal SalesTicketMainID As Integer)
        GetOrderNumber = 0
        Try
            Dim strSQL As String = "select ID, OrderNumber from SalesTicketsMainSalon where ID=" & SalesTicketMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                GetOrderNumber = Val("" & dr("OrderNumber"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' Loads company header text from the first SettingsMain row returned. Phone and fax are joined
    ''' by a space, and city, state and postal code form one line. Email and website are not read
    ''' here; SqlEscape turns an unset value into an empty string when they are written.
    ''' </summary>
    Private Sub GetCompanyInfo()
        Try
            Dim strSQL As String = "select Tax1Name, Tax2Name, BusinessName, Street, City, Phone, Fax, State, PostalCode from SettingsMain"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                strTax1Name = "" & dr("Tax1Name")
                strTax2Name = "" & dr("Tax2Name")
                strBusinessName = "" & dr("BusinessName")
                strBusinessStreet = "" & dr("Street")
                strBusinessPhoneFax = "" & dr("Phone") & " " & dr("Fax")
                strBusinessCityStatePostalCode = dr("City") & ", " & dr("State") & " " & dr("PostalCode")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Reads the customer's street and a combined city, state and postal line for the invoice. When
    ''' the customer row is missing, the previous values remain.
    ''' </summary>
    Private Sub GetCustomerInfo()
        Try
            Dim strSQL As String = "select Street, City, State, PostalCode from CustomersMain where ID=" & intCustomerID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                strCustomerStreet = "" & dr("Street")
                strCustomerCityStatePostalCode = "" & dr("City") & ", " & "" & dr("State") & " " & "" & dr("PostalCode")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Fills in the SalesMain row for this sale. The WHERE clause uses the field intSalesID, which
    ''' the caller sets just before the call, so it matches the SalesID argument. The AppID column
    ''' takes strPublicAppID and Comments is written empty. Numbers are concatenated into the
    ''' statement as text.
    ''' </summary>
    Private Sub WriteSalesMain(ByVal SalesID As Integer, ByVal CustomerID As Integer, ByVal OrderID As Integer, ByVal EmployeeID1 As Integer, ByVal EmployeeID2 As Integer, ByVal TotalCost As Double, ByVal PaymentType As String, ByVal TotalTax1 As Double, ByVal TotalTax2 As Double, ByVal TotalAmount As Double, ByVal TotalAmountWithTax As Double, ByVal CreditCardType As String, ByVal CreditCardAmount As Double, ByVal CashAmount As Double, ByVal CheckAmount As Double, ByVal GrossProfit As Double, ByVal NetProfit As Double, ByVal OrderType As String, ByVal AppID As String, ByVal Comments As String, ByVal Employee1Commission As Double, ByVal Employee2Commission As Double)
        strSQL = "Update SalesMain SET "
        strSQL = strSQL & "DateOfSale='" & TranslateDates.MakeUSDate(Date.Today.ToShortDateString) & "', "
        strSQL = strSQL & "CustomerID=" & CustomerID & ", "
        strSQL = strSQL & "OrderID=" & OrderID & ", "
        strSQL = strSQL & "EmployeeID1=" & EmployeeID1 & ", "
        strSQL = strSQL & "EmployeeID2=" & EmployeeID2 & ", "
        strSQL = strSQL & "TotalCost=" & TotalCost & ", "
        strSQL = strSQL & "PaymentType='" & PaymentType & "', "
        strSQL = strSQL & "TotalTax1=" & TotalTax1 & ", "
        strSQL = strSQL & "TotalTax2=" & TotalTax2 & ", "
        strSQL = strSQL & "TotalAmount=" & TotalAmount & ", "
        strSQL = strSQL & "TotalAmountWithTax=" & TotalAmountWithTax & ", "
        strSQL = strSQL & "CreditCardType='" & CreditCardType & "', "
        strSQL = strSQL & "CreditCardAmount=" & CreditCardAmount & ", "
        strSQL = strSQL & "CashAmount=" & CashAmount & ", "
        strSQL = strSQL & "CheckAmount=" & CheckAmount & ", "
        strSQL = strSQL & "GrossProfit=" & GrossProfit & ", "
        strSQL = strSQL & "NetProfit=" & NetProfit & ", "
        strSQL = strSQL & "OrderType='" & OrderType & "', "
        strSQL = strSQL & "AppID='" & strPublicAppID & "',"
        strSQL = strSQL & "Employee1Commission=" & Employee1Commission & ","
        strSQL = strSQL & "Employee2Commission=" & Employee2Commission & ","
        strSQL = strSQL & "Comments='',"
        strSQL = strSQL & "QuickbooksSynchronized=0 "
        strSQL = strSQL & "where ID=" & intSalesID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Copies each ticket line into SalesItems under intSalesID. TotalCost is recomputed as Qty
    ''' times unit Cost (3 at 4.25 gives 12.75), and LaborHours is passed as 0.
    ''' </summary>
    Private Sub WriteSalesItems()
        Dim dblLaborHours As Double
        Try
            Dim strSQL As String = "select * from SalesTicketsItemsSalon where SalesTicketsMainID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                WriteSalesItems2(intSalesID, dr("ItemType"), dr("ItemCode"), dr("ItemName"), Val("" & dr("Qty")), Val("" & dr("Cost")), Val("" & dr("SinglePrice")), Val("" & dr("Qty")) * Val("" & dr("Cost")), Val("" & dr("TotalPrice")), Val("" & dr("Tax1")), Val("" & dr("Tax2")), 0)
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one SalesItems row. Qty is an Integer parameter, so a fractional quantity read with
    ''' Val is rounded when passed in. Text columns go through SqlEscape; numeric ones are
    ''' concatenated directly.
    ''' </summary>
    Private Sub WriteSalesItems2(ByVal SalesID As Integer, ByVal ItemType As String, ByVal ItemCode As String, ByVal ItemName As String, ByVal Qty As Integer, ByVal SingleCost As Double, ByVal SinglePrice As Double, ByVal TotalCost As Double, ByVal TotalPrice As Double, ByVal Tax1 As Double, ByVal Tax2 As Double, ByVal LaborHours As Double)
        strSQL = "Insert into SalesItems ("
        strSQL = strSQL & "SalesID, "
        strSQL = strSQL & "ItemType, "
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "Qty, "
        strSQL = strSQL & "SingleCost, "
        strSQL = strSQL & "SinglePrice, "
        strSQL = strSQL & "TotalCost, "
        strSQL = strSQL & "TotalPrice, "
        strSQL = strSQL & "Tax1, "
        strSQL = strSQL & "Tax2, "
        strSQL = strSQL & "LaborHours "
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & SalesID & "',"
        strSQL = strSQL & "'" & SqlEscape(ItemType) & "',"
        strSQL = strSQL & "'" & SqlEscape(ItemCode) & "',"
        strSQL = strSQL & "'" & SqlEscape(ItemName) & "',"
        strSQL = strSQL & "" & Qty & ","
        strSQL = strSQL & "" & SingleCost & ","
        strSQL = strSQL & "" & SinglePrice & ","
        strSQL = strSQL & "" & TotalCost & ","
        strSQL = strSQL & "" & TotalPrice & ","
        strSQL = strSQL & "" & Tax1 & ","
        strSQL = strSQL & "" & Tax2 & ","
        strSQL = strSQL & "" & LaborHours & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Fills in the invoice row identified by the field intEstimatesInvoicesID, which
    ''' WriteSalesAndInvoiceData sets before the call. Service and product totals go to the TTLLabor
    ''' and TTLParts columns.
    ''' </summary>
    Private Sub WriteInvoiceMain(ByVal OrderID As Integer, ByVal OrderNumber As Integer, ByVal OrderType As String, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal CustomerStreet As String, ByVal CustomerCityStatePostalCode As String, ByVal EmployeeName As String, ByVal YearMakeModel As String, ByVal VIN As String, ByVal License As String, ByVal Tax1Name As String, ByVal Tax2Name As String, ByVal BusinessName As String, ByVal BusinessStreet As String, ByVal BusinessCityStatePostalCode As String, ByVal BusinessPhoneFax As String, ByVal BusinessEmailAddress As String, ByVal BusinessWebsite As String, ByVal TTLServices As Double, ByVal TTLProducts As Double, ByVal TTLTax1 As Double, ByVal TTLTax2 As Double, ByVal TTLTotal As Double)
        strSQL = "Update EstimatesInvoicesMain" & strPublicAppInitials & " SET "
        strSQL = strSQL & "OrderID=" & OrderID & ", "
        strSQL = strSQL & "OrderNumber=" & OrderNumber & ", "
        strSQL = strSQL & "OrderType='" & SqlEscape(OrderType) & "', "
        strSQL = strSQL & "Tax1Name='" & SqlEscape(Tax1Name) & "', "
        strSQL = strSQL & "Tax2Name='" & SqlEscape(Tax2Name) & "', "
        strSQL = strSQL & "BusinessName='" & SqlEscape(BusinessName) & "', "
        strSQL = strSQL & "BusinessStreet='" & SqlEscape(BusinessStreet) & "', "
        strSQL = strSQL & "BusinessCityStatePostalCode='" & SqlEscape(BusinessCityStatePostalCode) & "', "
        strSQL = strSQL & "BusinessEmailAddress='" & SqlEscape(BusinessEmailAddress) & "', "
        strSQL = strSQL & "BusinessWebsite='" & SqlEscape(BusinessWebsite) & "', "
        strSQL = strSQL & "BusinessPhoneFax='" & SqlEscape(BusinessPhoneFax) & "', "
        strSQL = strSQL & "CustomerID=" & CustomerID & ", "
        strSQL = strSQL & "CustomerName='" & SqlEscape(CustomerName) & "', "
        strSQL = strSQL & "CustomerStreet='" & SqlEscape(CustomerStreet) & "', "
        strSQL = strSQL & "CustomerCityStatePostalCode='" & SqlEscape(CustomerCityStatePostalCode) & "', "
        strSQL = strSQL & "EmployeeName='" & SqlEscape(EmployeeName) & "', "
        strSQL = strSQL & "YearMakeModel='" & SqlEscape(YearMakeModel) & "', "
        strSQL = strSQL & "TTLLabor=" & TTLServices & ", "
        strSQL = strSQL & "TTLParts=" & TTLProducts & ", "
        strSQL = strSQL & "TTLTax1=" & TTLTax1 & ", "
        strSQL = strSQL & "TTLTax2=" & TTLTax2 & ", "
        strSQL = strSQL & "TTLTotal=" & TTLTotal & ", "
        strSQL = strSQL & "AppID='" & strPublicAppID & "'"
        strSQL = strSQL & "where ID=" & intEstimatesInvoicesID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Copies each ticket line into the invoice items table for the current app initials. Null
    ''' columns become empty text or 0 through the "" &amp; prefix and Val.
    ''' </summary>
    Private Sub WriteInvoiceItems()
        Try
            Dim strSQL As String = "select * from SalesTicketsItemsSalon where SalesTicketsMainID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                WriteInvoiceItems2("" & dr("ItemType"), "" & dr("ItemCode"), "" & dr("ItemName"), "" & dr("Comments"), intEstimatesInvoicesID, Val("" & dr("Qty")), Val("" & dr("SinglePrice")), Val("" & dr("TotalPrice")), Val("" & dr("Tax1")), Val("" & dr("Tax2")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Each item row is linked through its OrderID column to the sales ticket ID held in
    ''' intSalesTicketsMainID.
    ''' </summary>
    Private Sub WriteInvoiceItems2(ByVal ItemType As String, ByVal ItemCode As String, ByVal ItemName As String, ByVal Comments As String, ByVal EstimatesInvoicesID As Integer, ByVal Qty As Integer, ByVal SinglePrice As Double, ByVal TotalPrice As Double, ByVal Tax1 As Double, ByVal Tax2 As Double)
        strSQL = "Insert into EstimatesInvoicesItems" & strPublicAppInitials & " ("
        strSQL = strSQL & "OrderID, "
        strSQL = strSQL & "ItemType, "
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "Qty, "
        strSQL = strSQL & "SinglePrice, "
        strSQL = strSQL & "TotalPrice, "
        strSQL = strSQL & "Tax1, "
        strSQL = strSQL & "Tax2, "
        strSQL = strSQL & "Comments "
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "" & intSalesTicketsMainID & ","
        strSQL = strSQL & "'" & SqlEscape(ItemType) & "',"
        strSQL = strSQL & "'" & SqlEscape(ItemCode) & "',"
        strSQL = strSQL & "'" & SqlEscape(ItemName) & "',"
        strSQL = strSQL & "" & Qty & ","
        strSQL = strSQL & "" & SinglePrice & ","
        strSQL = strSQL & "" & TotalPrice & ","
        strSQL = strSQL & "" & Tax1 & ","
        strSQL = strSQL & "" & Tax2 & ","
        strSQL = strSQL & "'" & SqlEscape(Comments) & "')"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    Private Sub UpdateDeposits()
        strSQL = "Update OrdersDeposits SET AppliedToBill = 1 where OrderID=" & intSalesTicketsMainID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Setting Closed=1 takes the ticket out of the open-ticket grid that FormClosing reloads. The
    ''' status label on frmSalesTicketsMod is updated to match.
    ''' </summary>
    Private Sub CloseOrder()
        strSQL = "Update SalesTicketsMainSalon SET Closed=1, ClosedDateTime='" & TranslateDates.MakeUSDateLongDate(Date.Now) _
            & "' where ID=" & intSalesTicketsMainID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
        frmSalesTicketsMod.lblOrderStatus.Text = "Closed Sales Ticket"
    End Sub
    ''' <summary>
    ''' Resets every display and entry box. Assigning the cents boxes (txtTipAmt, txtCash, txtCheck,
    ''' txtCreditCard) raises their TextChanged handlers when the text changes. Those handlers
    ''' rewrite the matching dollar box and recompute paid and change from whatever the other boxes
    ''' hold at that moment.
    ''' </summary>
    Private Sub ClearFields()
        txtDispSubTotal.Text = 0
        txtDispTax1.Text = 0
        txtDispTax2.Text = 0
        txtDispSalesTotal.Text = 0
        txtDispAmtPaid.Text = ""
        txtDispChangeDue.Text = ""
        txtTipAmt.Text = ""
        txtGiftCertNumber.Text = ""
        txtGiftCert2.Text = 0
        txtCash2.Text = 0
        txtCheck2.Text = 0
        txtCreditCard2.Text = 0
        chkPrintSalesTicket.Checked = False
        txtLoyaltyPointsAwarded.Text = "0"
        txtDispRedemption.Text = 0
        txtCash.Text = 0
        txtCheck.Text = 0
        txtCreditCard.Text = 0
    End Sub
    Private Function GetPaymentMethod()

    End Function
    ''' <summary>
    ''' Sums LaborHours for an order. A null sum (no rows) returns 0, as does any failure.
    ''' </summary>
    Private Function GetTotalServicesHours(ByVal OrderID As Integer)
        GetTotalServicesHours = 0
        Try
            strSQL = "select sum(LaborHours) as TotalServicesHours from SalesTicketItemsSs where OrderID=" & OrderID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                If IsDBNull(dr("TotalServicesHours")) = False Then
                    GetTotalServicesHours = dr("TotalServicesHours")
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' Closing without paying still runs FormClosing, which resets the main form's IDs and reloads
    ''' its grid.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub txtCheckAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The tip is typed in cents: the box is normalised with Val and the dollar copy is one
    ''' hundredth, so 1250 becomes 12.5 before FormatNumber2 formats it. Writing the normalised text
    ''' back raises TextChanged only when the text actually changes, so the second pass changes
    ''' nothing and the recursion stops.
    ''' </summary>
    Private Sub txtTipAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipAmt.TextChanged
        txtTipAmt.Text = Val(txtTipAmt.Text)
        txtTipAmt2.Text = FormatNumber2(Val(txtTipAmt.Text) * 0.01)
        CalculateAmountPaid()
        CalculateChangeDue()
    End Sub
    ''' <summary>
    ''' Sums the dollar boxes, counting redeemed loyalty value as paid when loyalty is on.
    ''' Redemption 5, cash 20 and card 25 give 50. The tip is not part of the amount paid.
    ''' </summary>
    Private Sub CalculateAmountPaid()
        If booPublicEnableLoyaltyPoints = True Then
            txtDispAmtPaid.Text = FormatNumber2(CDbl(txtDispRedemption.Text) + CDbl(txtCash2.Text) + CDbl(txtCheck2.Text) + CDbl(txtCreditCard2.Text) + CDbl(txtGiftCert2.Text))
        Else
            txtDispAmtPaid.Text = FormatNumber2(CDbl(txtCash2.Text) + CDbl(txtCheck2.Text) + CDbl(txtCreditCard2.Text) + CDbl(txtGiftCert2.Text))
        End If
    End Sub
    ''' <summary>
    ''' Flags the originating appointment as checked out. Tickets opened from frmSalesTicketsMain
    ''' have no appointment, and nothing is written for them.
    ''' </summary>
    Private Sub MarkRecordsInSched()
        Dim strSQL As String
        If strPublicFrmSalesTicketsCheckOutCalledFrom = "frmApptsMain" Then
            strSQL = "Update " & strPublicAppInitials & "AppointmentsMain SET CheckedOut=1 where SalesTicketsMainID=" & intSalesTicketsMainID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
        ElseIf strPublicFrmSalesTicketsCheckOutCalledFrom = "frmResourceApptsMain" Then
            strSQL = "Update " & strPublicAppInitials & "ResourceAppointmentsMain SET CheckedOut=1 where SalesTicketsMainID=" & intSalesTicketsMainID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
        End If
    End Sub
    Private Sub PopulateCombos()

    End Sub
    ''' <summary>
    ''' Presses Process Payment in code after the card dialog returns OK, so the full validation and
    ''' write chain runs just as for a manual click.
    ''' </summary>
    Private Sub XChargeRoutine()
        btnProcessPayment.PerformClick()
    End Sub
    Private Sub OpenTheDrawer()
    End Sub
    Private Sub GetHandle()

    End Sub
    ''' <summary>
    ''' Books the tip in TipsMain, writing nothing unless the cents box is positive. In split mode
    ''' employee 1 gets half rounded to cents and employee 2 the remainder, so the two rows add up
    ''' to the tip. A 7.25 tip gives 3.62 (Math.Round rounds the exact half to even) and 3.63.
    ''' </summary>
    Private Sub ProcessTips()
        If Val(txtTipAmt.Text) <= 0 Then Exit Sub
        Dim dblEmployee1TipSplit As Double
        If booEmployeeSplit = False Then
            dblEmployee1TipSplit = Val(txtTipAmt2.Text)
        Else
            dblEmployee1TipSplit = Math.Round(Val(txtTipAmt2.Text) / 2, 2)
        End If
        strSQL = "Insert into TipsMain" & strPublicAppInitials & " ("
        strSQL = strSQL & "DatePurchased,"
        strSQL = strSQL & "TicketsMainID,"
        strSQL = strSQL & "EmployeeID,"
        strSQL = strSQL & "CustomerID,"
        strSQL = strSQL & "Amount"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Today.ToShortDateString) & "',"
        strSQL = strSQL & "" & intSalesTicketsMainID & ","
        strSQL = strSQL & "" & intEmployee1ID & ","
        strSQL = strSQL & "" & intCustomerID & ","
        strSQL = strSQL & "" & dblEmployee1TipSplit & ""
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & ": " & strPublicProcedureName)
        If booEmployeeSplit = True Then
            Dim dblEmployee2TipSplit As Double = Val(txtTipAmt2.Text) - dblEmployee1TipSplit
            strSQL = "Insert into TipsMain" & strPublicAppInitials & " ("
            strSQL = strSQL & "DatePurchased,"
            strSQL = strSQL & "TicketsMainID,"
            strSQL = strSQL & "EmployeeID,"
            strSQL = strSQL & "CustomerID,"
            strSQL = strSQL & "Amount"
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Today.ToShortDateString) & "',"
            strSQL = strSQL & "" & intSalesTicketsMainID & ","
            strSQL = strSQL & "" & intEmployee2ID & ","
            strSQL = strSQL & "" & intCustomerID & ","
            strSQL = strSQL & "" & dblEmployee2TipSplit & ""
            strSQL = strSQL & ")"
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
        End If
    End Sub
    Private Sub txtTipAmt_LostFocus()
        txtTipAmt.Text = Format(txtTipAmt.Text, "")
    End Sub
    ''' <summary>
    ''' Returns the input after these checks. A value Val reads as 0 becomes ".00", and a single
    ''' trimmed character such as "7" becomes ".07". Any other non-blank text comes back trimmed, so
    ''' " 12.5 " returns "12.5".
    ''' </summary>
    Function FormatMoney(ByVal strMoneyVariable As String)
        Dim strFormattedNumber As String = ""
        Dim strReturnString As String = ""
        If Val(strMoneyVariable) = 0 Then
            strMoneyVariable = ".00"
        ElseIf Len(Trim(strMoneyVariable)) = 1 Then
            strMoneyVariable = ".0" & strMoneyVariable
        ElseIf Not Trim(strMoneyVariable) = "" Then
            If Not InStr(strMoneyVariable, ".") Then
                strMoneyVariable = Trim(strMoneyVariable)
            End If
        End If
        Return strMoneyVariable
    End Function
    Private Sub txttip2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txtCreditCardAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        CalculateAmountPaid()
        CalculateChangeDue()
    End Sub
    ''' <summary>
    ''' Marks the whole certificate as 'Yes Used', regardless of how much of its amount txtGiftCert2
    ''' applied.
    ''' </summary>
    Private Sub ProcessGiftCerts()
        'Update live gift cert status
        strSQL = "Update LiveGiftCerts SET "
        strSQL = strSQL & "Status='Yes Used' where GiftCertNumber=" & Val(txtGiftCertNumber.Text)
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Hands out the next certificate number. It reads CurrentGiftCertNumber and saves that value
    ''' plus one through IncrementOrderNumber, so a counter of 300 yields 300 and leaves 301.
    ''' </summary>
    Private Function GetGiftCertNumber()
        GetGiftCertNumber = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentGiftCertNumber")
        IncrementOrderNumber("CurrentGiftCertNumber", GetGiftCertNumber + 1)
    End Function
    ''' <summary>
    ''' Looks up the service code linked to a gift certificate item. It returns "" when no
    ''' GiftCertsMain row matches or the read fails.
    ''' </summary>
    Private Function GetServiceItemCode(ByVal ItemCode As String)
        GetServiceItemCode = ""
        Try
            Dim strSQL As String = "select ID, ServiceItemCode from GiftCertsMain where ItemCode=@ItemCode"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", ItemCode)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                GetServiceItemCode = dr("ServiceItemCode")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Private Sub WriteToLiveGiftCert(ByVal ItemCode As String, ByVal ClientID As Integer, ByVal DatePurchased As Date, ByVal ExpireDate As Date, ByVal GiftCertNumber As Integer, ByVal ServiceItemCode As String, ByVal Amount As Double, ByVal Status As String, ByVal TicketsMainID As Integer)
        strSQL = "Insert into LiveGiftCerts ("
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ClientID, "
        strSQL = strSQL & "DatePurchased, "
        strSQL = strSQL & "ExpireDate, "
        strSQL = strSQL & "GiftCertNumber, "
        strSQL = strSQL & "ServiceItemCode, "
        strSQL = strSQL & "Amount, "
        strSQL = strSQL & "Status, "
        strSQL = strSQL & "TicketsMainID, "
        strSQL = strSQL & "AppID "
        strSQL = strSQL & ") Values ( "

        strSQL = strSQL & "'" & SqlEscape(ItemCode) & "',"
        strSQL = strSQL & "" & ClientID & ","
        strSQL = strSQL & "'" & DatePurchased & "',"
        strSQL = strSQL & "'" & ExpireDate & "',"
        strSQL = strSQL & "" & GiftCertNumber & ","
        strSQL = strSQL & "'" & SqlEscape(ServiceItemCode) & "',"
        strSQL = strSQL & "" & Amount & ","
        strSQL = strSQL & "" & Status & ","
        strSQL = strSQL & "'" & strPublicAppID & "'"
        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Validates a gift certificate entered as payment, clearing any text IsNumeric rejects before
    ''' the concatenated query runs. A certificate with status Not Used or Using is applied up to
    ''' the displayed total, so 100 against 45 applies 45 and 30 against 45 applies 30. It is then
    ''' marked Using, so a second lookup still finds it until ProcessGiftCerts marks it used.
    ''' </summary>
    Private Sub txtGiftCertNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGiftCertNumber.LostFocus
        If Not IsNumeric(txtGiftCertNumber.Text) Then
            txtGiftCertNumber.Text = ""
            Exit Sub
        End If
        Try
            Dim strSQL2 As String = "select * from LiveGiftCerts where GiftCertNumber = " & txtGiftCertNumber.Text & " and (Status = 'Not Used' or Status='Using')"
            Dim cn2 As New SqlCeConnection(strPublicConnectionString)
            cn2.Open()
            Dim cmd2 As New SqlCeCommand(strSQL2, cn2)
            Dim dr2 As SqlCeDataReader = cmd2.ExecuteReader
            If dr2.Read Then
                Dim booGiftCertValid As Boolean
                Try
                    Dim strSQL As String = "select * from SalesTicketsItemsSalon where SalesTicketsMainID=" & intSalesTicketsMainID
                    Dim cn As New SqlCeConnection(strPublicConnectionString)
                    cn.Open()
                    Dim cmd As New SqlCeCommand(strSQL, cn)
                    Dim dr As SqlCeDataReader = cmd.ExecuteReader

                    ' The same amount is applied and the status rewritten once per ticket line, so
                    ' the result does not depend on the line count. A ticket with no lines applies
                    ' nothing.
                    Do While dr.Read
                        If dr2("Status") = "Not Used" Or dr2("Status") = "Using" Then
                            If Val(dr2("Amount")) > Val(txtDispSalesTotal.Text) Then
                                txtGiftCert2.Text = FormatNumber2(CDbl(txtDispSalesTotal.Text))
                            Else
                                txtGiftCert2.Text = FormatNumber2(dr2("Amount"))
                            End If
                            ' WriteTextValue targets the certificate row by its ID from the outer
                            ' reader.
                            WriteTextValue("LiveGiftCerts", "Status", "Using", dr2("ID"))
                            booGiftCertValid = True
                        End If
                    Loop
                    dr.Close()
                    cn.Close()
                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
                ' Recomputes paid and change so the applied certificate counts toward payment.
                CalculateAmountPaid()
                CalculateChangeDue()
            Else
                ' A number with no Not Used or Using certificate is rejected and the box is
                ' cleared.
                MsgBox("Gift Certificate Number " & txtGiftCertNumber.Text & " not found." & vbCrLf & "Please re-enter.", MsgBoxStyle.Information)
                txtGiftCertNumber.Text = ""
                Exit Sub
            End If
            dr2.Close()
            cn2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub txtGiftCertNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGiftCertNumber.TextChanged
    End Sub
    ''' <summary>
    ''' Issues the certificates bought on this ticket. Each Gift Certificates line yields one
    ''' certificate per unit of Qty, each with a fresh number and expiry, status Not Used, and the
    ''' unit price as its amount. Every certificate also gets a GiftCerting row for printing.
    ''' </summary>
    Private Sub AddUpdateLiveGiftCerts()
        Dim intQty As Integer
        Dim intAmount As Integer
        Dim intCount As Integer
        Dim intCurrentGiftCertNumber As Integer
        Dim dtmGiftCertExpireDate As Date
        Dim strSQL As String
        Try
            strSQL = "select * from SalesTicketsItemsSalon where SalesTicketsMainID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                If dr("ItemType") = "Gift Certificates" Then
                    intQty = 1
                    ' The loop runs from 1 to Qty, so a Qty of 0 issues no certificates and Qty 3
                    ' issues three.
                    For intCount = intQty To Val("" & dr("Qty"))
                        intAmount = 0
                        intCurrentGiftCertNumber = GetGiftCertNumber()
                        dtmGiftCertExpireDate = GetGiftCertExpireDate(dr("ItemCode"))
                        strSQL = "Insert into LiveGiftCerts  ("
                        strSQL = strSQL & "ItemCode,"
                        strSQL = strSQL & "CustomerID,"
                        strSQL = strSQL & "DatePurchased,"
                        strSQL = strSQL & "ExpireDate,"
                        strSQL = strSQL & "GiftCertNumber,"
                        strSQL = strSQL & "Amount,"
                        strSQL = strSQL & "Status,"
                        strSQL = strSQL & "TicketsMainID,"
                        strSQL = strSQL & "AppID"
                        strSQL = strSQL & ") Values ( "
                        strSQL = strSQL & "'" & SqlEscape("" & dr("ItemCode")) & "',"
                        strSQL = strSQL & "'" & intCustomerID & "',"
                        strSQL = strSQL & "'" & TranslateDates.MakeUSDate(Date.Today.ToShortDateString) & "',"
                        strSQL = strSQL & "'" & dtmGiftCertExpireDate & "',"
                        strSQL = strSQL & "'" & intCurrentGiftCertNumber & "',"
                        ' Amount is the line total divided by Qty, the face value of each
                        ' certificate: 150 for Qty 3 gives 50 each.
                        strSQL = strSQL & "'" & Val("" & dr("TotalPrice")) / Val("" & dr("Qty")) & "',"
                        strSQL = strSQL & "'" & "Not Used" & "',"
                        strSQL = strSQL & "" & intSalesTicketsMainID & ","
                        strSQL = strSQL & "" & strPublicAppID & ")"
                        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
                        ' The purchase date is passed as the MakeUSDate string, converted to Date
                        ' by the parameter, and formatted again inside AddToGiftCertTable.
                        Call AddToGiftCertTable(TranslateDates.MakeUSDate(Date.Today.ToShortDateString), dr("ItemCode"), intCurrentGiftCertNumber, dtmGiftCertExpireDate, intCustomerID, intSalesTicketsMainID)
                        booPurchasedGiftCert = True
                    Next
                End If
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Records one printable certificate in GiftCerting, keyed by TicketsMainID, the column
    ''' PrintGiftCerts reads back.
    ''' </summary>
    Private Sub AddToGiftCertTable(ByVal DatePurchased As Date, ByVal GiftCertItemCode As String, _
        ByVal GiftCertNumber As Integer, ByVal Expires As Date, ByVal CustomerID As Integer, _
        ByVal TicketsMainID As Integer)
        strSQL = "Insert into GiftCerting  ("
        strSQL = strSQL & "DatePurchased,"
        strSQL = strSQL & "GiftCertItemCode,"
        strSQL = strSQL & "GiftCertNumber,"
        strSQL = strSQL & "Expires,"
        strSQL = strSQL & "CustomerID,"
        strSQL = strSQL & "TicketsMainID,"
        strSQL = strSQL & "AppID"
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & DatePurchased & "',"
        strSQL = strSQL & "'" & SqlEscape(GiftCertItemCode) & "',"
        strSQL = strSQL & "" & GiftCertNumber & ","
        strSQL = strSQL & "'" & Expires & "',"
        strSQL = strSQL & "" & CustomerID & ","
        strSQL = strSQL & "" & TicketsMainID & ","
        strSQL = strSQL & "'" & strPublicAppID & "')"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub
    ''' <summary>
    ''' Computes expiry from GiftCertsMain. ExpirationType Weeks adds ExpirationAmount times 7 days
    ''' (2 weeks gives today plus 14 days), Months adds months, and any other type adds years. With
    ''' no matching row or on error, the result is today.
    ''' </summary>
    Private Function GetGiftCertExpireDate(ByVal ItemCode As String)
        GetGiftCertExpireDate = Date.Today.ToShortDateString
        Try
            Dim strSQL As String = "select * from GiftCertsMain where ItemCode=@ItemCode"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", ItemCode)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                If dr("ExpirationType") = "Weeks" Then
                    GetGiftCertExpireDate = Date.Today.AddDays(dr("ExpirationAmount") * 7)
                Else
                    If dr("ExpirationType") = "Months" Then
                        GetGiftCertExpireDate = Date.Today.AddMonths(dr("ExpirationAmount"))
                    Else
                        GetGiftCertExpireDate = Date.Today.AddYears(dr("ExpirationAmount"))
                    End If
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Private Sub btnTouchPad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTouchPad.Click
        frmSalesTicketsTouchPad.ShowDialog()
    End Sub
    Private Sub txtAmtTendered_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub btnOpenCashDrawer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenTheMSDrawer()
    End Sub
    Private Sub grpProcessCreditCard_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter
    End Sub
    Private Sub btnSplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Cash is typed in cents like the tip, so 2500 becomes 25 in txtCash2, then paid and change
    ''' are recomputed. The check and card handlers below follow the same pattern.
    ''' </summary>
    Private Sub txtCash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCash.TextChanged
        txtCash.Text = Val(txtCash.Text)
        txtCash2.Text = FormatNumber2(Val(txtCash.Text) * 0.01)
        CalculateAmountPaid()
        CalculateChangeDue()
    End Sub
    Private Sub txtCheck_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCheck.TextChanged
        txtCheck.Text = Val(txtCheck.Text)
        txtCheck2.Text = FormatNumber2(Val(txtCheck.Text) * 0.01)
        CalculateAmountPaid()
        CalculateChangeDue()
    End Sub
    Private Sub txtCreditCard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCreditCard.TextChanged
        txtCreditCard.Text = Val(txtCreditCard.Text)
        txtCreditCard2.Text = FormatNumber2(Val(txtCreditCard.Text) * 0.01)
        CalculateAmountPaid()
        CalculateChangeDue()
    End Sub
    ''' <summary>
    ''' Stamps FirstVisit with the current date and time only when the customer's column is null or
    ''' empty, so later visits keep the original. The update runs on a second connection while the
    ''' reader is still open.
    ''' </summary>
    Private Sub WriteFirstVisit()
        Try
            Dim strSQL As String = "select ID, FirstVisit from CustomersMain where ID=" & intCustomerID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' The "" & prefix makes a null column and an empty string compare alike.
                If "" & dr("FirstVisit") = "" Then
                    Try
                        Dim cn2 As New SqlCeConnection(strPublicConnectionString)
                        cn2.Open()
                        Dim strSQL2 As String = "Update CustomersMain set "
                        strSQL2 = strSQL2 & "FirstVisit= '" & TranslateDates.MakeUSDateLongDate(Date.Now) & "'"
                        strSQL2 = strSQL2 & " where ID=" & intCustomerID
                        Dim cmd2 As New SqlCeCommand(strSQL2, cn2)
                        cmd2.ExecuteNonQuery()
                    Catch ex As Exception
                        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                        LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                    End Try
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Overwrites LastVisit with the current date and time on every checkout.
    ''' </summary>
    Private Sub WriteLastVisit()
        Dim strSQL As String = "Update CustomersMain set "
        strSQL = strSQL & "LastVisit= '" & TranslateDates.MakeUSDateLongDate(Date.Now) & "'"
        strSQL = strSQL & " where ID=" & intCustomerID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())

    End Sub
    ''' <summary>
    ''' Builds the receipt as plain text mixed with printer control sequences and sends it raw to
    ''' My.Settings.ReceiptPrinterName. Header lines come from company fields loaded during
    ''' WriteSalesAndInvoiceData, so this method depends on that step having run. If the item query
    ''' fails, the error is logged and the receipt prints without item lines.
    ''' </summary>
    Private Sub PrintReceipt()
        Dim dblSubTotal As Double = Val(txtDispSubTotal.Text)
        Dim dblSalesTotal As Double = Val(txtDispSalesTotal.Text)
        Dim dblTax1 As Double = Val(txtDispTax1.Text)
        Dim dblTax2 As Double = Val(txtDispTax2.Text)
        Dim printDialog1 As PrintDialog
        Dim strReceipt As String = Chr(27) & Chr(&H1D) & Chr(&H61) & Chr(&H1)
        strReceipt = strReceipt & Chr(27) & Chr(&H1C) & Chr(&H70) & Chr(&H1) & Chr(0) & vbCrLf
        strReceipt = strReceipt & strBusinessName & vbCrLf
        strReceipt = strReceipt & strBusinessStreet & vbCrLf
        strReceipt = strReceipt & strBusinessCityStatePostalCode & vbCrLf
        strReceipt = strReceipt & strBusinessPhoneFax & vbCrLf & vbCrLf
        strReceipt = strReceipt & Chr(27) & Chr(&H1D) & Chr(&H61) & Chr(0)
        strReceipt = strReceipt & Chr(27) & Chr(&H44) & Chr(&H2) & Chr(&H10) & Chr(&H22) & Chr(0)
        strReceipt = strReceipt & "Date: " & Date.Now.ToString("d") & vbTab & " Time: " & Date.Now.ToString("t") & vbCrLf
        strReceipt = strReceipt & "------------------------------------------------" & vbCrLf & vbCrLf
        strReceipt = strReceipt & Chr(27) & "E"
        strReceipt = strReceipt & "SALE" & vbCrLf
        strReceipt = strReceipt & Chr(27) & "F"
        strReceipt = strReceipt & "SKU " & vbTab & "  Description   " & vbTab & "         Total" & vbCrLf
        strReceipt = strReceipt & strReceiptItemInfo
        Try
            strSQL = "select * from SalesTicketsItemsSalon where SalesTicketsMainID=" & intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            Do While dr.Read
                Dim strItemCode As String = "" & dr("ItemCode")
                Dim strItemName As String = "" & dr("ItemName")
                ' Item codes are cut to 4 characters and names to 16 so each line fits the
                ' tab-separated receipt columns.
                If strItemCode.Length > 4 Then strItemCode = ("" & dr("ItemCode")).Substring(0, 4)
                If strItemName.Length > 16 Then strItemName = ("" & dr("ItemName")).Substring(0, 16)
                strReceipt = strReceipt & strItemCode & vbTab & strItemName & vbTab & FormatReceiptNumbers(dr("TotalPrice")) & vbCrLf
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        strReceipt = strReceipt & vbCrLf
        strReceipt = strReceipt & "Subtotal " & vbTab & vbTab & FormatReceiptNumbers(dblSubTotal) & vbCrLf
        ' Two tax lines print only when tax 2 is positive; otherwise a single "Tax" line shows tax
        ' 1.
        If Val(txtDispTax2.Text) > 0 Then
            strReceipt = strReceipt & "Tax1" & vbTab & vbTab & FormatReceiptNumbers(dblTax1) & vbCrLf
            strReceipt = strReceipt & "Tax2" & vbTab & vbTab & FormatReceiptNumbers(dblTax2) & vbCrLf
        Else
            strReceipt = strReceipt & "Tax " & vbTab & vbTab & FormatReceiptNumbers(dblTax1) & vbCrLf
        End If

        strReceipt = strReceipt & "------------------------------------------------" & vbCrLf
        strReceipt = strReceipt & "" & FormatReceiptNumbers(dblSalesTotal) & vbCrLf
        strReceipt = strReceipt & Chr(27) & Chr(&H69) & Chr(0) & Chr(0)
        strReceipt = strReceipt & "------------------------------------------------" & vbCrLf & vbCrLf

        strReceipt = strReceipt & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        strReceipt = strReceipt & "------------------------------------------------" & vbCrLf & vbCrLf

        strReceipt = strReceipt & Chr(27) & Chr(&H1D) & Chr(&H61) & Chr(&H1)   '''string - Get center justification
        strReceipt = strReceipt & Chr(27) & Chr(&H64) & Chr(&H2)           '''Print and feed n lines
        strReceipt = strReceipt & Chr(&H7)                       ''alert sounds 

        printDialog1 = New PrintDialog()
        ' The same text is sent twice, producing two copies.
        RawPrinterHelper.SendStringToPrinter(My.Settings.ReceiptPrinterName, strReceipt)
        RawPrinterHelper.SendStringToPrinter(My.Settings.ReceiptPrinterName, strReceipt)

    End Sub
    ''' <summary>
    ''' For Length 14 the item is read as a number, formatted with FormatNumber2 and left-padded
    ''' with spaces to 14 characters, so a 5-character result gets 9 spaces. For any other length it
    ''' is cut to that many characters. A non-numeric item with Length 14 makes CDbl throw; the
    ''' error is logged and the item comes back unchanged.
    ''' </summary>
    Private Function FormatReceiptItem(ByVal Item As String, ByVal Length As Integer) As String
        FormatReceiptItem = Item
        Try
            If Length = 14 Then
                FormatReceiptItem = FormatNumber2(CDbl(Item))
                Dim intPadLeftByThisAmount As Integer = 0
                Dim intCurrentItemLength As Integer = Len(FormatReceiptItem)
                For intLength As Integer = 1 To 14 - intCurrentItemLength
                    FormatReceiptItem = " " & FormatReceiptItem
                Next
            Else
                FormatReceiptItem = Mid(FormatReceiptItem, 1, Length)
            End If
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' Left-pads the formatted amount to 14 characters so receipt columns line up. Text that is
    ''' already 14 characters or longer is left as it is, because the loop range is then empty.
    ''' </summary>
    Private Function FormatReceiptNumbers(ByVal Amount As Double)
        FormatReceiptNumbers = CStr(FormatNumber2(Amount))
        Dim intPadLeftByThisAmount As Integer = 0
        Dim intCurrentItemLength As Integer = Len(FormatReceiptNumbers)

        For intLength As Integer = 1 To 14 - intCurrentItemLength
            FormatReceiptNumbers = " " & FormatReceiptNumbers
        Next
    End Function
    ''' <summary>
    ''' Passes the charge through public globals read by the card form: type SALE, transaction type
    ''' Purchase, and the card dollar amount. An OK result runs the payment, and the type and amount
    ''' globals are reset afterwards whatever the outcome.
    ''' </summary>
    Private Sub btnProcessCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessCreditCard.Click
        dblPublicChargeAmount = Val(txtCreditCard2.Text)
        strPublicChargeType = "SALE"
        strPublicCreditCardTransactionType = "Purchase"
        dblPublicChargeAmount = Val(txtCreditCard2.Text)
        If frmSalesTicketsCreditCard.ShowDialog() = Windows.Forms.DialogResult.OK Then XChargeRoutine()
        strPublicChargeType = ""
        dblPublicChargeAmount = 0

    End Sub
    ''' <summary>
    ''' Shows the certificate report once per GiftCerting row, setting intGiftCertingID before each
    ''' dialog. The query uses frmSalesTicketsMain.intSalesTicketsMainID rather than this form's
    ''' field.
    ''' </summary>
    Private Sub PrintGiftCerts()
        Try
            Dim strSQL As String = "select * from GiftCerting where TicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                intGiftCertingID = dr("ID")
                frmRptGiftCertificate.ShowDialog()
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal, turning it's into
    ''' it''s. A Nothing value becomes an empty string.
    ''' </summary>
    Private Function SqlEscape(ByVal Value As String) As String
        Return ("" & Value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Wraps the winspool print spooler API with ANSI entry points so a string can be sent to a
    ''' named printer as a RAW document.
    ''' </summary>
    Public Class RawPrinterHelper
        <DllImport("winspool.Drv", EntryPoint:="OpenPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function OpenPrinter(<MarshalAs(UnmanagedType.LPStr)> ByVal szPrinter As String, ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean
        End Function
        <DllImport("winspool.Drv", EntryPoint:="ClosePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function
        <DllImport("winspool.Drv", EntryPoint:="StartDocPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, ByVal level As Integer, <[In](), MarshalAs(UnmanagedType.LPStruct)> ByVal di As DOCINFOA) As Boolean
        End Function
        <DllImport("winspool.Drv", EntryPoint:="EndDocPrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function
        <DllImport("winspool.Drv", EntryPoint:="StartPagePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function
        <DllImport("winspool.Drv", EntryPoint:="EndPagePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Boolean
        End Function
        <DllImport("winspool.Drv", EntryPoint:="WritePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
        Public Shared Function WritePrinter(ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean
        End Function

        ''' <summary>
        ''' Opens the printer, starts a document and a page, writes the buffer, then closes each
        ''' level it opened in reverse order. Success means WritePrinter returned True. Any earlier
        ''' failure skips the write and returns False, and the last Win32 error is read into a local
        ''' on failure.
        ''' </summary>
        Public Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Integer) As Boolean
            Dim intLastError As Integer = 0
            Dim intBytesWritten As Integer = 0
            Dim hPrinter As New IntPtr(0)
            Dim docInfo As New DOCINFOA()
            Dim booSuccess As Boolean = False
            docInfo.pDocName = "Smart POS Document"
            ' RAW tells the spooler to pass the bytes to the printer unchanged, which the
            ' receipt's control sequences need.
            docInfo.pDataType = "RAW"
            If OpenPrinter(szPrinterName.Normalize(), hPrinter, IntPtr.Zero) Then
                ' Level 1 means docInfo is read as a DOC_INFO_1 structure.
                If StartDocPrinter(hPrinter, 1, docInfo) Then
                    If StartPagePrinter(hPrinter) Then
                        booSuccess = WritePrinter(hPrinter, pBytes, dwCount, intBytesWritten)
                        EndPagePrinter(hPrinter)
                    End If
                    EndDocPrinter(hPrinter)
                End If
                ClosePrinter(hPrinter)
            End If
            If booSuccess = False Then
                intLastError = Marshal.GetLastWin32Error()
            End If
            Return booSuccess
        End Function

        ''' <summary>
        ''' Copies the string into unmanaged ANSI memory, sends it, and frees the memory. The byte
        ''' count is the character count, which matches the ANSI buffer for single-byte code pages.
        ''' The return value is True whatever SendBytesToPrinter reports.
        ''' </summary>
        Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
            Dim intCount As Integer = szString.Length
            Dim pBytes As IntPtr = Marshal.StringToCoTaskMemAnsi(szString)
            SendBytesToPrinter(szPrinterName, pBytes, intCount)
            Marshal.FreeCoTaskMem(pBytes)
            Return True
        End Function

        ''' <summary>
        ''' Field order matches DOC_INFO_1: document name, output file, datatype. Leaving
        ''' pOutputFile as Nothing passes a null pointer, so the output goes to the printer rather
        ''' than to a file.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> _
        Public Class DOCINFOA
            <MarshalAs(UnmanagedType.LPStr)> Public pDocName As String
            <MarshalAs(UnmanagedType.LPStr)> Public pOutputFile As String
            <MarshalAs(UnmanagedType.LPStr)> Public pDataType As String
        End Class
    End Class
End Class
