''' <summary>
''' Shows one sales return and its totals: the customer block, the item subtotal, two tax amounts
''' and the grand total. The values come from the return item rows of the return header whose ID is
''' kept in frmSalesTicketsMain.intReturnMainID. On load that ID is looked up, and SumEverything
''' queries the sums and fills the text boxes. It then writes the same figures back to the header,
''' so the text boxes carry the numbers between the summing and the writing methods. Processing a
''' return saves the header on first use and opens the return checkout dialog, and printing writes
''' totals before opening the receipt report. Closing deletes the ReturnsMain rows whose
''' CustomerName is '*' followed by the current login ID.
''' </summary>
Public Class frmSalesTicketsReturnsMod
    ''' <summary>
    ''' Used by WriteOrderData to format the current date for the DateOfReturn column.
    ''' </summary>
    Private TranslateDates As New TranslateDates
    ''' <summary>
    ''' Shared SQL buffer that each method overwrites before running its statement;
    ''' CheckForLineItems, CheckIfNeedsToBeSaved and GetExistingOrderNumber declare a local strSQL
    ''' that hides this field.
    ''' </summary>
    Private strSQL As String
    ''' <summary>
    ''' Running tax totals: SumTotalTax zeroes them and SumTax adds to them, so calling SumTax
    ''' without the reset would add the previous sums again.
    ''' </summary>
    Private dblTotalTax1, dblTotalTax2 As Double
    Private lngOrderNumber As Long

    ''' <summary>
    ''' Deletes header rows tagged with '*' plus the login ID in CustomerName; apostrophes are
    ''' doubled so a login such as ab'c becomes '*ab''c' and stays inside the SQL literal.
    ''' </summary>
    Private Sub frmSalesTicketsReturnsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        strSQL = "DELETE from ReturnsMain" & strPublicAppInitials & _
                                      " where CustomerName='*" & strPublicLoginID.Replace("'", "''") & "'"
        ' The form caption joined with the method signature is passed to RunSQL as the caller
        ' label for this statement.
        RunSQL(strSQL, Me.Text.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.ToString)
    End Sub

    Private Sub frmSalesTicketsReturnsMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Buttons are enabled first so ValidateSecurity can turn them off afterwards. melraVio
        ' and admin skip that check and keep them enabled.
        ClosedOrderEnableDisable(True)
        lblOrderStatus.Text = ""
        ClearFields()
        Me.Text = "Sales Return"
        ' Pressing Escape clicks btnClose, which ends in Close and so also runs the FormClosing
        ' delete.
        Me.CancelButton = btnClose
        GetTaxNames()
        lblOrderStatus.Text = "Return"
        ' Reads frmSalesTicketsMain.intReturnCustomerID, so the calling form must set the customer
        ' before this form loads.
        PopulateCustomerInfo()
        ' Every later query and update in this form filters on this shared ID, so it must be set
        ' before SumEverything runs.
        frmSalesTicketsMain.intReturnMainID = GetMainIDNoAppID("ReturnsMain" & strPublicAppInitials, "CustomerName")

        ' Totals are recomputed and written to the header on every load, not only when items
        ' change.
        SumEverything()
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If
    End Sub

    Private Sub ClearFields()
        txtCustomerInfo.Text = ""
    End Sub

    ''' <summary>
    ''' The second tax row is shown only when the TwoLevelsTaxation setting is true; both labels
    ''' still get their names, and txtTax2 is filled and added into totals even while hidden.
    ''' </summary>
    Private Sub GetTaxNames()
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            lblTax2.Visible = True : txtTax2.Visible = True
        Else
            lblTax2.Visible = False : txtTax2.Visible = False
        End If
        lblTax1.Text = GetTextSetting("Tax1Name")
        lblTax2.Text = GetTextSetting("Tax2Name")
    End Sub

    Private Sub PopulateCustomerInfo()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim strCustomerInfo, strCitySeparator As String
        strCustomerInfo = "" : strCitySeparator = ""
        Try
            ' If no customer row matches the ID, strCustomerInfo stays empty and the text box is
            ' cleared.
            strSQL = "select ID, FullName, Street, City, State, PostalCode, ContactPhone from CustomersMain where ID=" & frmSalesTicketsMain.intReturnCustomerID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                ' Prefixing "" turns DBNull columns into empty strings before comparing; the comma
                ' goes in only when city, state and postal code are all present, giving e.g.
                ' "Springfield, IL 62701".
                If "" & drDB("City") <> "" And "" & drDB("State") <> "" And "" & drDB("PostalCode") <> "" Then
                    strCitySeparator = ", "
                End If
                strCustomerInfo = "" & drDB("FullName") & vbCrLf
                strCustomerInfo = strCustomerInfo & "" & drDB("Street") & vbCrLf
                strCustomerInfo = strCustomerInfo & "" & drDB("City") & strCitySeparator & "" & drDB("State") & " " & "" & drDB("PostalCode") & vbCrLf
                strCustomerInfo = strCustomerInfo & "" & drDB("ContactPhone") & vbCrLf
            End If
            drDB.Close()
            cnnDB.Close()
            txtCustomerInfo.Text = strCustomerInfo
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: SumItems and SumTotalTax fill the text boxes that GrandTotal and
    ''' WriteTotalsToDB read back with Val, so reordering would show or store stale numbers.
    ''' </summary>
    Public Sub SumEverything()
        SumItems()
        SumTotalTax()
        GrandTotal()
        WriteTotalsToDB()
    End Sub

    ''' <summary>
    ''' Writes the displayed amounts to the current header; Val reads the leading numeric part of
    ''' each box, so an empty box counts as 0.
    ''' </summary>
    Private Sub WriteTotalsToDB()
        strSQL = "Update ReturnsMain" & strPublicAppInitials & " SET "
        strSQL = strSQL & "ItemsAmount=" & Val(txtProducts.Text) & ", "
        strSQL = strSQL & "Tax1Amount=" & Val(txtTax1.Text) & ", "
        strSQL = strSQL & "Tax2Amount=" & Val(txtTax2.Text) & ", "
        ' TotalAmount is rebuilt from the three boxes rather than read from txtTotal, e.g. 40 +
        ' 3.2 + 0 gives 43.2.
        strSQL = strSQL & "TotalAmount=" & Val(txtProducts.Text) + Val(txtTax1.Text) + Val(txtTax2.Text) & " "
        strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intReturnMainID
        RunSQL(strSQL, Me.Name.ToString + ": " + System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub SumItems()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' The sum is rounded to two places before FormatNumber2 formats it for display, e.g.
        ' 19.999 becomes 20.
        txtProducts.Text = Math.Round(SumItems2("Products"), 2)
        txtProducts.Text = FormatNumber2(txtProducts.Text)
    End Sub

    ''' <summary>
    ''' Returns the TotalPrice sum over all item rows of the current return, or 0 when there are
    ''' none; if the query throws, the error is logged and the initial 0 is returned.
    ''' </summary>
    Private Function SumItems2(ByVal ItemType As String)
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        SumItems2 = 0
        Try
            strSQL = "select SUM(TotalPrice) as SumPrice from ReturnsItems" & strPublicAppInitials & _
                " where ReturnMainID = " & frmSalesTicketsMain.intReturnMainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                ' SUM over zero rows still returns one row holding NULL, which is why the DBNull
                ' check is needed.
                If IsDBNull(drDB("SumPrice")) <> True Then
                    SumItems2 = drDB("SumPrice")
                Else
                    SumItems2 = 0
                End If
            Else
                SumItems2 = 0
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Function

    ''' <summary>
    ''' Must be called as a unit: the reset here and the additions in SumTax together give the
    ''' current sums; both boxes are filled even when the second tax row is hidden.
    ''' </summary>
    Public Sub SumTotalTax()
        dblTotalTax1 = 0 : dblTotalTax2 = 0
        SumTax("Products")
        txtTax1.Text = FormatNumber2(dblTotalTax1)
        txtTax2.Text = FormatNumber2(dblTotalTax2)
    End Sub

    ''' <summary>
    ''' Each tax column is summed in its own Try, so a failure in one query is logged and leaves the
    ''' other total intact.
    ''' </summary>
    Private Sub SumTax(ByVal ItemType As String)
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            strSQL = "select SUM(Tax1) as SumTax1 from ReturnsItems" & strPublicAppInitials & _
                " where ReturnMainID = " & frmSalesTicketsMain.intReturnMainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                ' "" & DBNull gives "", and Val("") is 0, so a return with no item rows adds
                ' nothing.
                dblTotalTax1 = dblTotalTax1 + Val("" & drDB("SumTax1"))
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
        Try
            strSQL = "select SUM(Tax2) as SumTax2 from ReturnsItems" & strPublicAppInitials & _
                " where ReturnMainID = " & frmSalesTicketsMain.intReturnMainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                dblTotalTax2 = dblTotalTax2 + Val("" & drDB("SumTax2"))
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the three displayed amounts, e.g. 40.00 + 3.20 + 0.00 gives 43.20 after FormatNumber2.
    ''' </summary>
    Public Sub GrandTotal()
        txtTotal.Text = FormatNumber2(Val(txtProducts.Text) + Val(txtTax1.Text) + Val(txtTax2.Text))
    End Sub

    ''' <summary>
    ''' Copies CustomerID from the current return header into the shared intReturnCustomerID; only
    ''' that column is read.
    ''' </summary>
    Private Sub GetCustomerAndEmployeeIDs()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            strSQL = "select ID, CustomerID from ReturnsMain" & strPublicAppInitials & _
                " where ID=" & frmSalesTicketsMain.intReturnMainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                frmSalesTicketsMain.intReturnCustomerID = drDB("CustomerID")
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises FormClosing, so the tagged header rows are deleted on this path too.
        ClearFields()
        Me.Close()
    End Sub

    Private Sub btnLineItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineItems.Click
        ' Opens the line items dialog modally; this form waits until it closes.
        frmSalesTicketsReturnLineItems.ShowDialog()
    End Sub

    Private Sub btnViewCustomerDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCustomerDetail.Click
        'First check to make certain that a valid customer has been selected.
        'This is to prevent trying to edit an invalid customer, and to prevent 
        'a customer with an ID of Zero to be created if there is a save of the
        'customer information before a valid customer is selected.
        If frmSalesTicketsMain.intReturnCustomerID = 0 Then
            MsgBox("Invalid.Customer.")
            Exit Sub
        End If
        ' Records the caller in a shared marker before the customer form opens modally.
        strPublicfrmCustomersModCalledFrom = "frmSalesTicketsReturnsMod"
        frmCustomersMod.ShowDialog()
        strPublicfrmCustomersModCalledFrom = "frmSalesTicketsReturnsMod"
    End Sub

    Private Function PassValidations()
        Return True
    End Function

    ''' <summary>
    ''' Fetches the customer's names, then writes today's date, the customer, the displayed amounts,
    ''' Closed=0 and the comments into the current header.
    ''' </summary>
    Private Sub WriteOrderData()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim strFullName As String = ""
        Dim strLastName As String = ""
        Try
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            strSQL = "Select FullName, LastName from CustomersMain" & _
                        " where ID=" & frmSalesTicketsMain.intReturnCustomerID
            cnnDB.Close()
            cnnDB = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            ' If the lookup finds no row or fails, strFullName stays empty and an empty
            ' CustomerName is written below.
            If drDB.Read = True Then
                strLastName = "" & drDB("LastName")
                strFullName = "" & drDB("FullName")
            End If
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try

        strSQL = "Update ReturnsMain" & strPublicAppInitials & " SET "
        strSQL = strSQL & "DateOfReturn ='" & TranslateDates.MakeUSDate(Date.Now) & "', "
        strSQL = strSQL & "CustomerID=" & frmSalesTicketsMain.intReturnCustomerID & ", "
        ' Apostrophes are doubled here and in Comments so names and notes containing quotes stay
        ' inside their SQL literals.
        strSQL = strSQL & "CustomerName='" & strFullName.Replace("'", "''") & "', "
        strSQL = strSQL & "ItemsAmount=" & Val(txtProducts.Text) & ", "
        strSQL = strSQL & "Tax1Amount=" & Val(txtTax1.Text) & ", "
        strSQL = strSQL & "Tax2Amount=" & Val(txtTax2.Text) & ", "
        strSQL = strSQL & "Closed=0, "
        strSQL = strSQL & "Comments='" & txtComments.Text.Replace("'", "''") & "' "
        strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intReturnMainID
        RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Writes TotalAmount and the TotalTax1 and TotalTax2 columns, which are separate from the
    ''' Tax1Amount and Tax2Amount columns set by WriteTotalsToDB.
    ''' </summary>
    Private Sub WriteTotals()
        strSQL = "Update ReturnsMain" & strPublicAppInitials & " SET "
        strSQL = strSQL & "TotalAmount=" & Val(txtProducts.Text) + Val(txtTax1.Text) + Val(txtTax2.Text) & ", "
        strSQL = strSQL & "TotalTax1=" & Val(txtTax1.Text) & ", "
        strSQL = strSQL & "TotalTax2=" & Val(txtTax2.Text) & " "
        strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intReturnMainID
        RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub AddToInventory()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            strSQL = "Select ItemCode, Loc1PartQty, Loc2PartQty, Loc3PartQty, Loc4PartQty, Loc5PartQty " & _
                        "from SalesTicketsItemsSalon where ItemType='Parts' and ReturnMainID=" & frmSalesTicketsMain.intReturnMainID
            cnnDB.Close()
            cnnDB = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            While drDB.Read = True
            End While
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Sub

    Private Sub UpdateOrderTypeAndNumber()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        ' Totals are saved first so the header matches the screen when the receipt dialog opens.
        WriteTotals()
        ' The wait cursor stays on the button until the modal report dialog closes.
        btnPrint.Cursor = Cursors.WaitCursor
        frmRptPaymentReceipt.ShowDialog()
        btnPrint.Cursor = Cursors.Default
    End Sub

    Private Sub DisableEnableForAddEdit(ByVal Enable As Boolean)
        btnLineItems.Enabled = Enable
        btnViewCustomerDetail.Enabled = Enable
        btnPrint.Enabled = Enable
    End Sub

    ''' <summary>
    ''' Returns True as soon as one item row exists for the current return; with no rows or on error
    ''' it returns False.
    ''' </summary>
    Private Function CheckForLineItems()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        CheckForLineItems = False
        Try
            Dim strSQL As String
            strSQL = "select ID from ReturnsItems" & strPublicAppInitials & _
                " where ReturnMainID=" & frmSalesTicketsMain.intReturnMainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                CheckForLineItems = True
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Function

    ''' <summary>
    ''' Saves the header only while DateOfReturn is NULL; WriteOrderData sets that date, so later
    ''' calls for the same return skip the save.
    ''' </summary>
    Private Sub CheckIfNeedsToBeSaved()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            Dim strSQL As String
            strSQL = "select ID, DateOfReturn from ReturnsMain" & strPublicAppInitials & _
                " where ID=" & frmSalesTicketsMain.intReturnMainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                If IsDBNull(drDB("DateOfReturn")) = True Then

                    SaveOrder()
                    If PassValidations() = False Then
                        Exit Sub
                    End If
                End If
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Sub

    Private Sub SaveOrder()
        WriteOrderData()
    End Sub

    Private Sub ValidateSecurity()

        ' When login validation is off, the buttons keep the enabled state set during Load.
        If booPublicValidateLogin = False Then Exit Sub

        ' SecurityModifyCheck sets booPublicSecurityAllowModify for the Sales area, which decides
        ' both buttons below.
        SecurityModifyCheck("Sales")
        If booPublicSecurityAllowModify = True Then
            btnProcessReturn.Enabled = True
            btnLineItems.Enabled = True
        Else
            btnProcessReturn.Enabled = False
            btnLineItems.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the header's OrderNumber; a missing row, a NULL value or an error all give 0.
    ''' </summary>
    Private Function GetExistingOrderNumber(ByVal MainID As Integer) As Long
        GetExistingOrderNumber = 0
        Try
            Dim strSQL As String
            strSQL = "select ID, OrderNumber from ReturnsMain" & strPublicAppInitials & _
                " where ID=" & MainID
            Dim cnnDB As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnDB.Open()
            Dim cmdDB As New SqlServerCe.SqlCeCommand(strSQL, cnnDB)
            Dim drDB As SqlServerCe.SqlCeDataReader = cmdDB.ExecuteReader
            If drDB.Read = True Then
                GetExistingOrderNumber = Val("" & drDB("OrderNumber"))
            End If
            drDB.Close()
            cnnDB.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message.ToString + " ")
        End Try
    End Function

    Private Sub btnProcessReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessReturn.Click
        ' A return needs at least one item row before anything is saved or checked out.
        If CheckForLineItems() = False Then
            MsgBox("There are no line items for this ticket.")
            Exit Sub
        End If
        If lblOrderStatus.Text = "Closed Ticket" Then
            MsgBox("Ticket is closed.")
        End If
        ' The header is saved before the printer check, so it can be stored even when the printer
        ' check then stops the checkout.
        CheckIfNeedsToBeSaved()
        ' When receipts are to be printed, a blank printer name stops here, before the checkout
        ' dialog opens.
        If My.Settings.PrintReceipts = True Then
            If My.Settings.ReceiptPrinterName.Trim = "" Then
                MsgBox("No Receipt Printer Selected." & vbCrLf & _
                       "Select a receipt printer in Settings.")
                Exit Sub
            End If
        End If
        ' Sets the shared caller marker read around the checkout dialog before it is opened
        ' modally.
        strPublicFrmSalesTicketsCheckOutCalledFrom = "frmSalesTicketsMain"
        frmSalesTicketsReturnCheckOut.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the process and line items buttons together; Load calls it with True before any
    ''' security check narrows them.
    ''' </summary>
    Public Sub ClosedOrderEnableDisable(ByVal Enable As Boolean)
        If Enable = True Then
            btnProcessReturn.Enabled = True
            btnLineItems.Enabled = True
        Else
            btnProcessReturn.Enabled = False
            btnLineItems.Enabled = False
        End If

    End Sub

End Class
