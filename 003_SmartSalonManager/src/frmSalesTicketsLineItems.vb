' Lets a user enter the line items of a sales ticket: choose an item type, look up an item by code
' or description, set quantity, price and a percentage discount, then save or delete lines. The
' type picked with the radio buttons is stored in the shared strPublicItemType, and
' PopulateDescription and PullItemInfo read it to choose the table to query (tanning packages,
' gift certificates, or ItemsMainSalon filtered by type). Loading reads the customer's discounts,
' the totals, the caption and the tax names, then checks Products, which runs ChangeItemType.
' Adding or deleting a product line changes stock when the settings keep inventory, and both
' refresh the grid and call frmSalesTicketsMod.SumEverything so the ticket's totals follow each
' change.
Imports System.Data.SqlServerCe

Partial Public Class frmSalesTicketsLineItems
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCalculator As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblTax1 As System.Windows.Forms.Label
    Friend WithEvents txtTotalTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtGrandTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2 As System.Windows.Forms.Label
    Friend WithEvents txtTotalTax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each item-type radio button has a CheckedChanged handler that passes its own type name to
    ''' ChangeItemType, so the type string used in every query comes only from these handlers.
    ''' </summary>
    Friend WithEvents radProducts As System.Windows.Forms.RadioButton
    Friend WithEvents radServices As System.Windows.Forms.RadioButton
    Friend WithEvents txtDiscountedPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblDiscountPrice As System.Windows.Forms.Label
    Friend WithEvents btnDiscountSubtract As System.Windows.Forms.Button
    Friend WithEvents btnDiscountAdd As System.Windows.Forms.Button
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents lblDiscountPercentage As System.Windows.Forms.Label
    Friend WithEvents btnQtyDel As System.Windows.Forms.Button
    Friend WithEvents btnQtyAdd As System.Windows.Forms.Button
    Friend WithEvents btnAddItem As System.Windows.Forms.Button
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents chkTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents lblQty As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents cmbDescription As System.Windows.Forms.ComboBox
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents lblItemCode As System.Windows.Forms.Label
    ''' <summary>
    ''' Hidden when the form loads.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents radGiftCertificates As System.Windows.Forms.RadioButton
    Friend WithEvents radServicePackages As System.Windows.Forms.RadioButton
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents radTanServices As System.Windows.Forms.RadioButton
    Friend WithEvents radTanPkgs As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Set to True when the form loads.
    ''' </summary>
    Private booInitialLoad As Boolean
    Private dblCost As Double 'Used for Commissions because eventually we might allow employees to get commissions on the cost of the item sold.
    Public intProductQty As Integer 'This is used to put in the qty that was originally sold if someone moves in from Inventory to Sales.  Otherwise, it will subtract the wrong amount of product
    'from the ItemsInventory table.
    Public strTechComments As String
    ''' <summary>
    ''' Incremented each time RemoveLineItemFromInventory finds a matching product and sends a stock
    ''' update.
    ''' </summary>
    Private intLineItemRecordCount As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' SumEverything is called first, so the ticket's totals reflect every line saved or deleted
    ''' here before the fields are cleared.
    ''' </summary>
    Private Sub frmSalesTicketsLineItems_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        frmSalesTicketsMod.SumEverything()
        ClearFields()
        ' Both radios are unchecked so that Load's assignment of True to radProducts is a real
        ' change, which raises CheckedChanged and reloads the Products view the next time the form
        ' opens; the handlers ignore unchecking, so these lines run no lookup.
        radServices.Checked = False
        radProducts.Checked = False

    End Sub

    Private Sub frmSalesTicketsLineItems_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        CancelButton = btnClose 'Pressing the ESC key executes this button.
        booInitialLoad = True   'We are just getting this form loaded.  This variable just keeps a procedure from getting called at the wrong time.
        strTechComments = ""
        ' The item type is emptied before anything else reads it; the real type is set later when
        ' Load checks radProducts.
        strPublicItemType = ""
        GetDiscounts() 'This reads the customer's product and service discounts, the defaults of the discount box.
        ClearFields()
        DataGridView1.Visible = False
        ' This caption is replaced by GetCustomerInfo a few lines below.
        Me.Text = "Items"

        GetTotals()  'This gets running totals on this form.

        dblCost = 0

        GetCustomerInfo()

        SetupTaxation()

        ' Setting radProducts last means the whole form is set up before ChangeItemType runs its
        ' queries.
        radServices.Checked = False
        radProducts.Checked = True
        radGiftCertificates.Checked = False

    End Sub

    ''' <summary>
    ''' Puts the tax names from SettingsMain on the two tax checkboxes and shows the second one only
    ''' when two-level taxation is on.
    ''' </summary>
    Private Sub SetupTaxation()

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Try
            Dim cmd As SqlCeCommand
            Dim conn As SqlCeConnection
            Dim sdr As SqlCeDataReader
            Dim strSQL As String

            strSQL = "SELECT Tax1Name, Tax2Name from SettingsMain"

            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlCeCommand(strSQL, conn)
            sdr = cmd.ExecuteReader

            If sdr.Read Then
                ' Only the first row of SettingsMain is used, and prefixing "" turns a DBNull
                ' column into empty text instead of an error.
                chkTax1.Text = "" & sdr.Item("Tax1Name")
                chkTax2.Text = "" & sdr.Item("Tax2Name")
            End If
            sdr.Close()
            conn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' This is outside the Try, so the visibility is set even if reading the names failed;
        ' PullItemInfo relies on chkTax2.Visible to decide whether the second tax can be checked.
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If


    End Sub

    Private Sub RemoveLineItemFromInventory() 'this removes items from the inventory.

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim strSQLCheck As String
        Dim strSQLUpdate As String

        'This checks to see if the item in the current line item record count matches a record in our inventory.
        strSQLCheck = "select ID, ItemCode from ItemsMainSalon where AppID LIKE @AppID and ItemType='Products' and ItemCode=@ItemCode"
        'If it matches a record, it's UPDATE the quantity NOT ADD A NEW LIST ITEM TO THE GRID. 

        Dim conn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim sdr As SqlCeDataReader
        conn = New SqlCeConnection(strPublicConnectionString)
        conn.Open()
        cmd = New SqlCeCommand(strSQLCheck, conn)
        ' The AppID is wrapped in % wildcards, so any row whose AppID contains strPublicAppID
        ' matches.
        cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
        cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
        sdr = cmd.ExecuteReader

        ' The stock update runs only when the code belongs to an existing product; a code with no
        ' product row leaves stock untouched.
        If sdr.Read = True Then
            intLineItemRecordCount = intLineItemRecordCount + 1
            strSQLUpdate = "Update ItemsMainSalon SET "
            ' The stock (Quantity) goes down by the typed quantity less intProductQty. For example,
            ' 10 on hand, txtQty "5" and intProductQty 2 leave 7. Val gives 0 for non-numeric text.
            strSQLUpdate = strSQLUpdate & "Quantity=Quantity-" & Val(txtQty.Text) - intProductQty & " " 'ThIS REMOVES THE ITEM FROM THE INVENTORY
            ' Single quotes in the code are doubled so that a code such as A'1 stays inside the
            ' SQL literal as A''1.
            strSQLUpdate = strSQLUpdate & "where ItemType='Products' and ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "'"
            RunSQL(strSQLUpdate, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        End If
        sdr.Close()
        conn.Close()

    End Sub

    ''' <summary>
    ''' Reads the ticket customer's product and service discounts (CustomersMain), which SetupForm
    ''' puts in the discount box for each item type.
    ''' </summary>
    Private Sub GetDiscounts()
        ' Both discounts start at 0, so a customer with no row, or a failed query, gets no
        ' discount.
        dblProductDiscount = 0
        dblServiceDiscount = 0
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand("select ProductDiscount, ServiceDiscount from CustomersMain where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@ID", frmSalesTicketsMain.intCustomerID)
            Dim sdr As SqlCeDataReader = cmd.ExecuteReader
            If sdr.Read Then
                ' Val of "" & a DBNull value reads as 0, so an empty discount column also means no
                ' discount.
                dblProductDiscount = Val("" & sdr("ProductDiscount"))
                dblServiceDiscount = Val("" & sdr("ServiceDiscount"))
            End If
            sdr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the ticket's customer in the caption.
    ''' </summary>
    Private Sub GetCustomerInfo()
        Me.Text = "Items - " & GetCustomerName(frmSalesTicketsMain.intCustomerID)
    End Sub

    ''' <summary>
    ''' Fills the description list with the items of the chosen type: tan packages and gift
    ''' certificates from their own tables, the other types from ItemsMainSalon.
    ''' </summary>
    Private Sub PopulateDescription()
        Dim strSQL As String
        If strPublicItemType = "Tan Packages" Then
            ' Tan packages live in a table whose name is TanningPackages followed by
            ' strPublicAppInitials, and the name column is renamed ItemName so the loop below
            ' reads every branch the same way.
            strSQL = "select ID, PackageName as ItemName from TanningPackages" & strPublicAppInitials & " order by PackageName"
        ElseIf strPublicItemType = "Gift Certificates" Then
            strSQL = "select ID, GiftCertName as ItemName from GiftCertsMain order by GiftCertName"
        Else
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType=@ItemType and AppID LIKE @AppID order by ItemName"
        End If
        ' The list is emptied before the query, so after an error the list is empty rather than
        ' holding the previous type's items.
        cmbDescription.Items.Clear()
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@ItemType", "" & strPublicItemType)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim sdr As SqlCeDataReader = cmd.ExecuteReader
            Do While sdr.Read
                ' Each entry keeps the row ID with the shown name;
                ' cmbDescription_SelectedIndexChanged reads that ID back to look the item up.
                cmbDescription.Items.Add(New VDPair(sdr("ID"), "" & sdr("ItemName")))
            Loop
            sdr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Zero means no line is chosen; btnDelete_Click refuses to delete while it is 0.
    ''' </summary>
    Private intCurrentRowDBID As Integer 'ID of the line chosen in the grid.

    ''' <summary>
    ''' Picking an item type shows its entry controls, fills its description list and shows its lines.
    ''' </summary>
    Private Sub ChangeItemType(ByVal ItemType As String)
        ' The type is stored first, so PopulateDescription and PullItemInfo query the new type's
        ' table from here on.
        strPublicItemType = ItemType
        ' The chosen line is forgotten so that Delete cannot act on a line picked under the
        ' previous type.
        intCurrentRowDBID = 0
        MakeControlsInvisible()
        SetupForm()
        ClearFieldsForNewPart()
        FillDataGrid()
    End Sub

    Private Sub radProducts_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radProducts.CheckedChanged
        If radProducts.Checked Then ChangeItemType("Products")
    End Sub

    Private Sub radServices_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radServices.CheckedChanged
        If radServices.Checked Then ChangeItemType("Services")
    End Sub

    Private Sub radServicePackages_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radServicePackages.CheckedChanged
        If radServicePackages.Checked Then ChangeItemType("Service Packages")
    End Sub

    Private Sub radGiftCertificates_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radGiftCertificates.CheckedChanged
        If radGiftCertificates.Checked Then ChangeItemType("Gift Certificates")
    End Sub

    Private Sub radTanServices_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radTanServices.CheckedChanged
        If radTanServices.Checked Then ChangeItemType("Tanning Services")
    End Sub

    Private Sub radTanPkgs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radTanPkgs.CheckedChanged
        If radTanPkgs.Checked Then ChangeItemType("Tan Packages")
    End Sub

    ''' <summary>
    ''' Fills code, description, price, cost and the tax boxes from the item of the current type
    ''' whose Field matches Value. With no match nothing changes.
    ''' </summary>
    Private Sub PullItemInfo(ByVal Field As String, ByVal Value As Object)
        Dim strSQL As String
        If strPublicItemType = "Tan Packages" Then
            ' Field is placed straight into the SQL text; the callers in this class pass only
            ' ItemCode, ID, PackageName, GiftCertName or ItemName, matching the columns of the
            ' table for each type.
            strSQL = "select ItemCode, PackageName as ItemName, Price, Tax1, Tax2, Cost from TanningPackages" & strPublicAppInitials & " where " & Field & "=@Value"
        ElseIf strPublicItemType = "Gift Certificates" Then
            ' Gift certificates have no tax or cost columns, so the query supplies 0 for each and
            ' both tax boxes end up unchecked.
            strSQL = "select ItemCode, GiftCertName as ItemName, Price, 0 as Tax1, 0 as Tax2, 0 as Cost from GiftCertsMain where " & Field & "=@Value"
        Else
            strSQL = "select ItemCode, ItemName, Price, Tax1, Tax2, Cost from ItemsMainSalon where ItemType=@ItemType and AppID LIKE @AppID and " & Field & "=@Value"
        End If
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@ItemType", "" & strPublicItemType)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@Value", Value)
            Dim sdr As SqlCeDataReader = cmd.ExecuteReader
            ' Only the first matching row is used; when several items share a description or code,
            ' the database's row order decides which one fills the form.
            If sdr.Read Then
                txtItemCode.Text = "" & sdr("ItemCode")
                cmbDescription.Text = "" & sdr("ItemName")
                txtPrice.Text = FormatNumber2(Val("" & sdr("Price")))
                dblCost = Val("" & sdr("Cost"))
                ' A tax flag counts as set when it is a nonzero number or reads as the text True;
                ' a Boolean column gives "True", whose Val is 0, hence the second test.
                chkTax1.Checked = Val("" & sdr("Tax1")) <> 0 Or "" & sdr("Tax1") = "True"
                ' The second tax is checked only while chkTax2 is visible, so with single-level
                ' taxation it stays off whatever the item says.
                chkTax2.Checked = chkTax2.Visible And (Val("" & sdr("Tax2")) <> 0 Or "" & sdr("Tax2") = "True")
            End If
            sdr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Runs even when nothing matched or the query failed, so the discounted price always
        ' follows what is in the price and discount boxes.
        CalculateDiscountedPrice()
    End Sub

    ''' <summary>
    ''' The discount box is a percentage off the price: 20.00 at 10 gives 18.00.
    ''' </summary>
    Private Sub CalculateDiscountedPrice()
        ' The result is rounded to two places before formatting; 19.99 at 15 gives 19.99 - 2.9985
        ' = 16.9915, which rounds to 16.99.
        txtDiscountedPrice.Text = FormatNumber2(Math.Round(Val(txtPrice.Text) - Val(txtPrice.Text) * Val(txtDiscount.Text) / 100, 2))
    End Sub

    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtItemCode.LostFocus
        ' The code is trimmed before the lookup, so spaces around a typed code do not prevent a
        ' match, and an empty box skips the query.
        txtItemCode.Text = Trim(txtItemCode.Text)
        If txtItemCode.Text = "" Then Exit Sub
        PullItemInfo("ItemCode", txtItemCode.Text)
    End Sub

    Private Sub cmbDescription_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDescription.SelectedIndexChanged
        If cmbDescription.SelectedItem Is Nothing Then Exit Sub
        PullItemInfo("ID", CType(cmbDescription.SelectedItem, VDPair).Value)
        ' Choosing from the list always resets the quantity to 1.
        txtQty.Text = "1"
    End Sub

    Private Sub cmbDescription_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDescription.LostFocus
        cmbDescription.Text = Trim(cmbDescription.Text)
        ' A typed description is looked up only while the code box is empty; once a code has
        ' filled the form, leaving the description box does not run a second lookup.
        If cmbDescription.Text = "" Or txtItemCode.Text <> "" Then Exit Sub
        ' The column name is chosen per type to match the name column of the table that
        ' PullItemInfo queries for that type.
        PullItemInfo(If(strPublicItemType = "Tan Packages", "PackageName", If(strPublicItemType = "Gift Certificates", "GiftCertName", "ItemName")), cmbDescription.Text)
    End Sub

    ''' <summary>
    ''' One handler serves both the price and the discount box, so changing either one recalculates
    ''' the discounted price.
    ''' </summary>
    Private Sub txtPrice_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPrice.TextChanged, txtDiscount.TextChanged
        CalculateDiscountedPrice()
    End Sub

    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtPrice.LostFocus
        ' Leaving the box rewrites the price through Val, so text such as "abc" becomes 0 before
        ' it is formatted.
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub

    Private Sub txtDiscount_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtDiscount.LostFocus
        txtDiscount.Text = CStr(Val(txtDiscount.Text))
    End Sub

    Private Sub txtQty_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtQty.LostFocus
        ' Val keeps only the leading number, so "3x" becomes "3" and "x3" becomes "0".
        txtQty.Text = CStr(Val(txtQty.Text))
    End Sub

    Private Sub btnQtyAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQtyAdd.Click
        txtQty.Text = CStr(Val(txtQty.Text) + 1)
    End Sub

    Private Sub btnQtyDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQtyDel.Click
        ' A quantity below 1 is not lowered, so stepping down from a whole number stops at 0.
        If Val(txtQty.Text) < 1 Then Exit Sub
        txtQty.Text = CStr(Val(txtQty.Text) - 1)
    End Sub

    Private Sub btnDiscountAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDiscountAdd.Click
        ' The discount stops at 100, so stepping up from 99 reaches 100 and goes no further.
        If Val(txtDiscount.Text) >= 100 Then Exit Sub
        txtDiscount.Text = CStr(Val(txtDiscount.Text) + 1)
    End Sub

    Private Sub btnDiscountSubtract_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDiscountSubtract.Click
        ' Stepping down stops at 0, so a whole-number discount never turns negative.
        If Val(txtDiscount.Text) < 1 Then Exit Sub
        txtDiscount.Text = CStr(Val(txtDiscount.Text) - 1)
    End Sub

    ''' <summary>
    ''' Saves the line, takes a product out of stock when the settings keep inventory, and
    ''' reloads the grid, the totals and the ticket's totals.
    ''' </summary>
    Private Sub btnAddItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddItem.Click
        ' Validations sets booPassValidations, which is read immediately afterwards to decide
        ' whether to save.
        Validations()
        If booPassValidations = False Then Exit Sub
        AddItemToGrid()
        ' Stock is reduced only for Products and only when the UpdateInventory flag is set in the
        ' settings table named Settings followed by strPublicAppInitials; the line is saved first.
        If strPublicItemType = "Products" And GetBooleanSetting("Settings" & strPublicAppInitials, "UpdateInventory") = True Then
            RemoveLineItemFromInventory()
        End If
        ClearFieldsForNewPart()
        txtQty.Text = "1"
        FillDataGrid()
        ' The ticket's totals are recalculated after the grid reloads, so both include the new
        ' line.
        frmSalesTicketsMod.SumEverything()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the header row have a RowIndex of -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' The line's ID, item code and quantity are read from columns 0, 3 and 10, so these
        ' indexes must follow the column order of the grid that FillDataGrid fills.
        intCurrentRowDBID = Val("" & row.Cells(0).Value)
        strSelectedItemCode = "" & row.Cells(3).Value
        txtQty.Text = CStr(Val("" & row.Cells(10).Value))
    End Sub

    ''' <summary>
    ''' Deletes the line chosen in the grid; a product goes back into stock when the settings keep
    ''' inventory.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If intCurrentRowDBID = 0 Then
            MsgBox("Select a line item first.")
            Exit Sub
        End If
        ' The stock is returned before the row is deleted, under the same Products and
        ' UpdateInventory conditions that removed it when the line was added.
        If strPublicItemType = "Products" And GetBooleanSetting("Settings" & strPublicAppInitials, "UpdateInventory") = True Then
            AddPartBackToInventory()
        End If
        ' The ID is an Integer, so it can be joined into the SQL without quoting.
        RunSQL("DELETE FROM SalesTicketsItemsSalon where ID=" & intCurrentRowDBID, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        ' Clearing the ID means a second click on Delete shows the message instead of deleting
        ' again.
        intCurrentRowDBID = 0
        ClearFieldsForNewPart()
        txtQty.Text = "1"
        FillDataGrid()
        frmSalesTicketsMod.SumEverything()
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
        ClearFieldsForNewPart()
        txtQty.Text = "1"
    End Sub

    Private Sub btnCalculator_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculator.Click
        Try
            ' Shell throws when calc.exe cannot be started, and the Catch turns that into a
            ' message instead of an error.
            Shell("calc.exe", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            MsgBox("Windows Calculator not found.")
        End Try
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHelp.Click
        ' The help PDF is expected in the folder that holds the running program.
        Dim path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        RunExternalProgram(path & "\SSSalesTickets.pdf")
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' Closing raises FormClosing, which recalculates the ticket's totals and clears the
        ' fields.
        Me.Close()
    End Sub

End Class
