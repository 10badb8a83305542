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
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents radGiftCertificates As System.Windows.Forms.RadioButton
    Friend WithEvents radServicePackages As System.Windows.Forms.RadioButton
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents radTanServices As System.Windows.Forms.RadioButton
    Friend WithEvents radTanPkgs As System.Windows.Forms.RadioButton

    Private booInitialLoad As Boolean
    Private dblCost As Double 'Used for Commissions because eventually we might allow employees to get commissions on the cost of the item sold.
    Public intProductQty As Integer 'This is used to put in the qty that was originally sold if someone moves in from Inventory to Sales.  Otherwise, it will subtract the wrong amount of product
    'from the ItemsInventory table.
    Public strTechComments As String
    Private intLineItemRecordCount As Integer

    Private Sub frmOrdersLineItems_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs)

        ' The ticket totals are recalculated on every close, however the window was closed.
        frmSalesTicketsMod.SumEverything()
        ClearFields()
        ' Both item types are cleared here; Load selects Products again on the next open.
        radServices.Checked = False
        radProducts.Checked = False

    End Sub

    Private Sub frmOrdersLineItems_Load(sender As Object, e As System.EventArgs)

        CancelButton = btnClose 'Pressing the ESC key executes this button.
        booInitialLoad = True   'We are just getting this form loaded.  This variable just keeps a procedure from getting called at the wrong time.
        strTechComments = ""
        strPublicItemType = ""
        GetDiscounts() 'This reads the customer's product and service discounts, the defaults of the discount box.
        ClearFields()
        DataGridView1.Visible = False
        Me.Text = "Items"

        GetTotals()  'This gets running totals on this form.

        dblCost = 0

        GetCustomerInfo()

        SetupTaxation()

        radServices.Checked = False
        radProducts.Checked = True
        radGiftCertificates.Checked = False

    End Sub

    Private Sub SetupTaxation()

        ' LogError messages take the procedure name from this shared variable.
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

            ' Only the first SettingsMain row is used. With no row, the checkboxes keep their
            ' existing captions.
            If sdr.Read Then
                ' Concatenating with "" turns a null tax name into an empty caption instead of
                ' throwing.
                chkTax1.Text = "" & sdr.Item("Tax1Name")
                chkTax2.Text = "" & sdr.Item("Tax2Name")
            End If
            sdr.Close()
            conn.Close()

        Catch ex As Exception
            ' Failures are only logged, and the form carries on loading.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' This sits outside the Try, so tax 2 visibility is still set when the name lookup fails.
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
        ' The AppID is wrapped in % wildcards, so any AppID containing strPublicAppID matches.
        cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
        cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
        sdr = cmd.ExecuteReader

        ' Only the first matching row is looked at. With no match, nothing is updated and the
        ' count stays the same.
        If sdr.Read = True Then
            intLineItemRecordCount = intLineItemRecordCount + 1
            strSQLUpdate = "Update ItemsMainSalon SET "
            ' The stored Qty becomes the typed quantity minus intProductQty; the current stock is
            ' never read. For example, txtQty "5" with intProductQty 2 writes Qty=3. Val gives 0
            ' for non-numeric text.
            strSQLUpdate = strSQLUpdate & "Qty=" & Val(txtQty.Text) - intProductQty & " " 'ThIS REMOVES THE ITEM FROM THE INVENTORY
            ' The update is keyed on ItemType and ItemCode only, so every product row with this
            ' code receives the same Qty.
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
        dblProductDiscount = 0
        dblServiceDiscount = 0
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand("select ProductDiscount, ServiceDiscount from CustomersMain where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@ID", frmSalesTicketsMain.intCustomerID)
            Dim sdr As SqlCeDataReader = cmd.ExecuteReader
            If sdr.Read Then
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
            strSQL = "select ID, PackageName as ItemName from TanningPackages" & strPublicAppInitials & " order by PackageName"
        ElseIf strPublicItemType = "Gift Certificates" Then
            strSQL = "select ID, GiftCertName as ItemName from GiftCertsMain order by GiftCertName"
        Else
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType=@ItemType and AppID LIKE @AppID order by ItemName"
        End If
        cmbDescription.Items.Clear()
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@ItemType", "" & strPublicItemType)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim sdr As SqlCeDataReader = cmd.ExecuteReader
            Do While sdr.Read
                cmbDescription.Items.Add(New VDPair(sdr("ID"), "" & sdr("ItemName")))
            Loop
            sdr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

End Class
