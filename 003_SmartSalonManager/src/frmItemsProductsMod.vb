' Adds or edits one product row in ItemsMainSalon. Load resets the fields, fills the tax labels
' and the brand, size, category and supplier lists, and then either reads the chosen row (Edit) or
' takes an ID from GetMainID (Add). Saving runs Validations and then WriteData, which only issues
' an UPDATE keyed on intItemID, so in Add mode it writes to the row carrying the ID that GetMainID
' returned. Both steps report failure through the shared booPassValidations flag, which the save
' handler checks after each one. Closing the form requeries and refills the main product list.
Imports System.Data.SqlServerCe

Public Class frmItemsProductsMod
    ''' <summary>
    ''' Row ID that ReadData reads and WriteData updates; it is set once in Load, from the main form
    ''' in Edit mode or from GetMainID in Add mode.
    ''' </summary>
    Dim intItemID As Integer
    ''' <summary>
    ''' Set True at the start of Validations and cleared by any failed check or by an exception in
    ''' WriteData; btnSaveAndClose_Click reads it after each of the two calls.
    ''' </summary>
    Dim booPassValidations As Boolean
    Dim booPassPriceValidation As Boolean
    Public strImageName As String
    Public strContactPhone As String
    Dim booAllowSupplierView As Boolean

    ''' <summary>
    ''' Shared SQL text; every method overwrites it before running its own query.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' The methods below declare local connections, commands and readers with these same names, and
    ''' those locals hide these fields inside each method.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    ''' <summary>
    ''' Resets the main form's query to all Products ordered by name and clears the suppliers caller
    ''' marker before refilling the list. This handler runs on every close, so after a save the list
    ''' is filled twice: once in btnSaveAndClose_Click and once here.
    ''' </summary>
    Private Sub frmItemsProductsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmItemsProductsMain.strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Products' order by ItemName"
        strPublicfrmSuppliersMainCalledFrom = ""
        frmItemsProductsMain.FillListBox()
    End Sub

    ''' <summary>
    ''' ClearFields runs first so every control has a default value before any lookup or record data
    ''' is applied.
    ''' </summary>
    Private Sub frmItemsProductsMod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ClearFields()
        btnSaveAndClose.Enabled = True

        ' Pressing Esc triggers btnClose, which closes the form without saving.
        Me.CancelButton = btnClose

        frmItemsProductsMain.DeleteBlankRecords()


        SetupTaxation()

        GetTaxLabels()

        PopulateBrandSizeCategory()

        PopulateSupplierCombo()

        ' Any value of strButtonClicked other than "Edit" takes the Add path.
        If frmItemsProductsMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Product"
            intItemID = frmItemsProductsMain.intItemID
            If frmItemsProductsMain.strButtonClicked = "Edit" Then ReadData()
        Else
            Me.Text = "Add Product"
            ' The ID returned here is the one WriteData's UPDATE targets when the product is
            ' saved.
            intItemID = GetMainID("ItemsMainSalon", "ItemName")
        End If


        ' Two built-in login IDs skip the permission checks, and every other user goes through
        ' ValidateSecurity.
        If strPublicLoginID <> "melraVio" And _
                strPublicLoginID <> "admin" Then ValidateSecurity()

    End Sub



    ''' <summary>
    ''' Each list is filled in its own Try block with its own connection, so a failure in one leaves
    ''' the other lists filled, and errors are only logged. Concatenating with "" turns a NULL
    ''' column into an empty string, so a NULL value appears as a blank entry in the list.
    ''' </summary>
    Private Sub PopulateBrandSizeCategory()
        'Populate the brand combo
        cmbBrand.Items.Clear()
        Try
            strSQL = "SELECT DISTINCT Brand from ItemsMainSalon where ItemType='Products' order by Brand"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            Do While dr.Read()
                cmbBrand.Items.Add("" & dr!Brand)
            Loop
            dr.Close()
            cn.Close()
        Catch Exp As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try

        'Populate the size combo

        cmbSize.Items.Clear()
        Try
            strSQL = "SELECT DISTINCT ItemSize from ItemsMainSalon where ItemType='Products' order by ItemSize"
            Dim cn3 As New SqlCeConnection(strPublicConnectionString)
            cn3.Open()
            Dim cmd3 As New SqlCeCommand(strSQL, cn3)
            Dim dr3 As SqlCeDataReader = cmd3.ExecuteReader()
            Do While dr3.Read()
                cmbSize.Items.Add("" & dr3!ItemSize)
            Loop
            dr3.Close()
            cn3.Close()
        Catch Exp As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try

        'Populate the category combo
        cmbCategory.Items.Clear()
        Try
            strSQL = "SELECT DISTINCT Category from ItemsMainSalon where ItemType='Products' order by Category"
            Dim cn2 As New SqlCeConnection(strPublicConnectionString)
            cn2.Open()
            Dim cmd2 As New SqlCeCommand(strSQL, cn2)
            Dim dr2 As SqlCeDataReader = cmd2.ExecuteReader()
            Do While dr2.Read()
                cmbCategory.Items.Add("" & dr2!Category)
            Loop
            dr2.Close()
            cn2.Close()
        Catch Exp As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' A hidden chkTax2 keeps its Checked value, and WriteData still saves Tax2 either way.
    ''' </summary>
    Private Sub SetupTaxation()
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Only the first SettingsMain row is used; if the table has no rows, both checkboxes keep
    ''' their designer text.
    ''' </summary>
    Private Sub GetTaxLabels()
        'Get the 2 tax labels and assign them to the checkboxes
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            strSQL = "SELECT Tax1Name, Tax2Name from SettingsMain"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                chkTax1.Text = "" & dr!Tax1Name
                chkTax2.Text = "" & dr!Tax2Name
            End If
            dr.Close()
            cn.Close()
        Catch Exp As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the form from one row selected by ID. If no row matches, the fields keep the defaults
    ''' set by ClearFields, but LoadImages still runs with the current strImageName.
    ''' </summary>
    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim cn As SqlCeConnection = Nothing
        Dim dr As SqlCeDataReader = Nothing
        Try
            ' intItemID is an Integer, so the concatenated text can only be a number.
            strSQL = "SELECT * from ItemsMainSalon where ID=" & intItemID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader()
            If dr.Read() Then
                txtItemCode.Text = "" & dr!ItemCode
                cmbCategory.Text = "" & dr!Category
                cmbBrand.Text = "" & dr!Brand
                cmbSize.Text = "" & dr!ItemSize
                txtItemName.Text = "" & dr!ItemName
                ' Val reads only the leading number, so "12abc" gives 12 and text with no leading
                ' number gives 0.
                txtQty.Text = Val("" & dr!Quantity)
                ' A NULL SupplierID becomes Val("") = 0, so GetSupplierName receives 0.
                cmbSupplier.Text = GetSupplierName(CInt(Val("" & dr!SupplierID)))

                txtCost.Text = FormatNumber2(Val(dr!Cost))

                txtPrice.Text = FormatNumber2(Val(dr!Price))

                txtSalePrice.Text = FormatNumber2(Val(dr!SalePrice))

                txtNormalPrice.Text = FormatNumber2(Val(dr!NormalPrice))


                ' NULL dates are skipped, so the pickers keep the Date.Now value set by
                ' ClearFields.
                If Not IsDBNull(dr!SaleStartDate) Then dtSaleStartDate.Value = dr!SaleStartDate
                If Not IsDBNull(dr!SaleEndDate) Then dtSaleEndDate.Value = dr!SaleEndDate

                ' AndAlso stops before CBool when the column is NULL, so a NULL flag leaves the
                ' box unchecked instead of throwing.
                chkTax1.Checked = Not IsDBNull(dr!Tax1) AndAlso CBool(dr!Tax1)
                chkTax2.Checked = Not IsDBNull(dr!Tax2) AndAlso CBool(dr!Tax2)
                chkDisplayOnline.Checked = Not IsDBNull(dr!DisplayOnline) AndAlso CBool(dr!DisplayOnline)
                cmbOnlineDuration.Text = "" & dr!OnlineDuration

                txtNotes.Text = "" & dr!Notes
                txtStockLevel.Text = "" & dr!StockLevel
                txtReorderQty.Text = "" & dr!ReorderQty
                strImageName = "" & dr!ImageName
            End If

            ' Runs before the reader is closed; LoadImages swallows its own errors, so a bad path
            ' does not reach this Catch.
            LoadImages()

            dr.Close()
            cn.Close()
        Catch Exp As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
            ' The normal path closes the reader and connection only at its end, so an exception
            ' thrown earlier would leave them open without this cleanup.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a single UPDATE. Text fields go through parameters, while numbers are inlined after
    ''' Val and formatted with InvariantCulture, so the decimal separator is always a dot, e.g.
    ''' "12.5" becomes 12.5 and is written as 12.5. Val reads only '.' as a decimal point, so "1,5"
    ''' is stored as 1.
    ''' </summary>
    Private Sub WriteData()
        Dim TranslateDates As New TranslateDates
        Dim intSupplierID As Integer

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' The supplier is looked up from the combo's display text, not from the selected VDPair.
        intSupplierID = GetSupplierID(cmbSupplier.Text)

        strSQL = "Update ItemsMainSalon SET "
        strSQL = strSQL & "ItemType='Products', "
        strSQL = strSQL & "ItemCode=@ItemCode, "
        strSQL = strSQL & "Category=@Category, "
        strSQL = strSQL & "ItemSize=@ItemSize, "
        strSQL = strSQL & "Brand=@Brand, "
        strSQL = strSQL & "ItemName=@ItemName, "
        strSQL = strSQL & "Quantity=" & Val(txtQty.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "SupplierID=" & intSupplierID & ", "
        strSQL = strSQL & "Price=" & Val(txtPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "NormalPrice=" & Val(txtNormalPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "SalePrice=" & Val(txtSalePrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "Cost=" & Val(txtCost.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        ' The date is first rendered as short-date text in the current culture and then reshaped
        ' by MakeUSDate into a quoted literal.
        strSQL = strSQL & "SaleStartDate='" & TranslateDates.MakeUSDate(dtSaleStartDate.Value.ToShortDateString) & "', "
        strSQL = strSQL & "SaleEndDate='" & TranslateDates.MakeUSDate(dtSaleEndDate.Value.ToShortDateString) & "', "
        ' CheckState is concatenated as its numeric value: 0 for unchecked, 1 for checked.
        strSQL = strSQL & "Tax1=" & chkTax1.CheckState & ", "
        strSQL = strSQL & "Tax2=" & chkTax2.CheckState & ", "
        strSQL = strSQL & "DisplayOnline=" & chkDisplayOnline.CheckState & ", "

        ' Val keeps only the leading number, so "30 days" is stored as 30 and empty text as 0.
        strSQL = strSQL & "OnlineDuration=" & Val(cmbOnlineDuration.Text) & ", "

        strSQL = strSQL & "Notes=@Notes, "
        strSQL = strSQL & "StockLevel=@StockLevel, "
        strSQL = strSQL & "ReorderQty=@ReorderQty, "
        strSQL = strSQL & "ImageName=@ImageName "
        ' If no row has this ID, ExecuteNonQuery affects zero rows without raising an error, and
        ' booPassValidations stays True.
        strSQL = strSQL & "where ID=" & intItemID

        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
            cmd.Parameters.AddWithValue("@Category", cmbCategory.Text)
            cmd.Parameters.AddWithValue("@ItemSize", cmbSize.Text)
            cmd.Parameters.AddWithValue("@Brand", cmbBrand.Text)
            cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
            ' StockLevel and ReorderQty are passed as the Double results of Val, so empty text is
            ' stored as 0.
            cmd.Parameters.AddWithValue("@StockLevel", Val(txtStockLevel.Text))
            cmd.Parameters.AddWithValue("@ReorderQty", Val(txtReorderQty.Text))
            cmd.Parameters.AddWithValue("@ImageName", "" & strImageName)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch Exp As Exception
            LogError(Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & Exp.Message & " ")
            ' Clearing the flag makes btnSaveAndClose_Click stop and leaves the form open with the
            ' entered data.
            booPassValidations = False
            MsgBox("Unable to save the product.")
        End Try

    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The form closes only when Validations passes and WriteData then raises no exception; the
    ''' fields are cleared and the main list refilled before closing.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()
            If booPassValidations = False Then Exit Sub
            ClearFields()
            frmItemsProductsMain.FillListBox()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Non-numeric text becomes 0 through Val before it is formatted.
    ''' </summary>
    Private Sub txtCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCost.LostFocus
        txtCost.Text = FormatNumber2(Val(txtCost.Text))
    End Sub
    ''' <summary>
    ''' Enables the duration combo only while the product is marked for online display.
    ''' </summary>
    Private Sub chkdisplayonline_Click()
        If chkDisplayOnline.Checked = True Then
            EnableDisableOnlineDuration(True)
        Else
            EnableDisableOnlineDuration(False)
        End If
    End Sub
    Private Sub EnableDisableOnlineDuration(ByVal Enable As Boolean)
        cmbOnlineDuration.Enabled = Enable
    End Sub
    ''' <summary>
    ''' Resets every editable field to zero or empty and both sale dates to Date.Now, so a fresh
    ''' record passes the date check. cmbSupplier and strImageName are not reset.
    ''' </summary>
    Private Sub ClearFields()
        txtPrice.Text = FormatNumber2(0)
        txtSalePrice.Text = FormatNumber2(0)
        txtNormalPrice.Text = FormatNumber2(0)
        txtCost.Text = FormatNumber2(0)

        txtQty.Text = 0
        txtStockLevel.Text = 0
        txtReorderQty.Text = 0

        txtItemCode.Text = ""
        cmbCategory.Text = ""
        txtItemName.Text = ""
        txtPrice.Text = FormatNumber2(0)
        txtNormalPrice.Text = FormatNumber2(0)
        txtSalePrice.Text = FormatNumber2(0)
        txtCost.Text = FormatNumber2(0)
        dtSaleStartDate.Value = Date.Now
        dtSaleEndDate.Value = Date.Now
        chkTax1.Checked = False
        chkTax2.Checked = False
        chkDisplayOnline.Checked = False
        cmbOnlineDuration.Text = 0
        txtNotes.Text = ""
        cmbBrand.Text = ""
        cmbSize.Text = ""
    End Sub
    ''' <summary>
    ''' The name and code uniqueness checks run only in Add mode, and the name is compared against
    ''' rows of every ItemType. A duplicate stops the method at once. The price and date checks run
    ''' one after another, so both of their messages can appear in a single save. A query error is
    ''' only logged and leaves the flag True.
    ''' </summary>
    Private Sub Validations()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        booPassValidations = True
        '**************************************************************************************
        If frmItemsProductsMain.strButtonClicked = "Add" Then
            'Validate the product name
            Try
                strSQL = "SELECT ID, ItemName from ItemsMainSalon where ItemName=@ItemName"
                Dim cn As New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                Dim cmd As New SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                Dim dr As SqlCeDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    booPassValidations = False
                    MsgBox("Invalid Product Name.")
                    dr.Close()
                    cn.Close()
                    Exit Sub
                End If
                dr.Close()
                cn.Close()
            Catch Exp As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
            End Try
            'Validate the itemcode
            Try
                strSQL = "SELECT ID, ItemCode from ItemsMainSalon where ItemCode=@ItemCode"
                Dim cn2 As New SqlCeConnection(strPublicConnectionString)
                cn2.Open()
                Dim cmd2 As New SqlCeCommand(strSQL, cn2)
                cmd2.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
                Dim dr2 As SqlCeDataReader = cmd2.ExecuteReader()
                If dr2.Read() Then
                    booPassValidations = False
                    MsgBox("Invalid Product Code.")
                    dr2.Close()
                    cn2.Close()
                    Exit Sub
                End If
                dr2.Close()
                cn2.Close()
            Catch Exp As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
            End Try

        End If

        'Validate the products details
        If Not IsNumeric(txtPrice.Text) Then
            ' Only the main price is checked here; the other money fields are reduced to numbers
            ' by Val in WriteData.
            booPassValidations = False
            MsgBox("Invalid Price.")
        End If

        ' The end date fails when it is before the start date; times of day are ignored, so equal
        ' dates always pass.
        If (dtSaleStartDate.Value.Date > dtSaleEndDate.Value.Date) Then
            booPassValidations = False
            MsgBox("Invalid Sale End Date.")
        End If
    End Sub

    ''' <summary>
    ''' Also sets booPassValidations to True as a side effect. Values are added as the raw field
    ''' objects, without the "" conversion used in PopulateBrandSizeCategory.
    ''' </summary>
    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        booPassValidations = True

        'Populate the category combo
        Try
            strSQL = "SELECT distinct Category from ItemsMainSalon where ItemType='Products' order by Category"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            cmbCategory.Items.Clear()
            Do While dr.Read()
                cmbCategory.Items.Add(dr!Category)
            Loop
            dr.Close()
            cn.Close()
        Catch Exp As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try

        'Populate the brand combo
        Try
            strSQL = "SELECT distinct Brand from ItemsMainSalon where ItemType='Products' order by Brand"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            cmbCategory.Items.Clear()
            Do While dr.Read()
                cmbCategory.Items.Add(dr!Brand)
            Loop
            dr.Close()
            cn.Close()
        Catch Exp As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try

        'Populate the size combo
        Try
            strSQL = "SELECT distinct Size from ItemsMainSalon where ItemType='Products' order by Size"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            cmbCategory.Items.Clear()
            Do While dr.Read()
                cmbCategory.Items.Add(dr!Size)
            Loop
            dr.Close()
            cn.Close()
        Catch Exp As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try
    End Sub
    Private Sub ValidateLogin()


    End Sub
    ''' <summary>
    ''' Locks the sale price and both sale dates so that only the regular prices can be edited.
    ''' </summary>
    Private Sub DisableForExpress()


        dtSaleStartDate.Enabled = False
        dtSaleEndDate.Enabled = False
        txtSalePrice.Enabled = False

    End Sub
    ''' <summary>
    ''' Sets the caller marker before opening the suppliers dialog modally; FormClosing clears it
    ''' again.
    ''' </summary>
    Private Sub btnSuppliers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuppliers.Click
        strPublicfrmSuppliersMainCalledFrom = "frmItemsProductsMod"
        frmSuppliersMainFromProducts.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each entry is a VDPair of supplier ID and company name. The LIKE pattern with % on both
    ''' sides makes any AppID that contains the current strPublicAppID match.
    ''' </summary>
    Public Sub PopulateSupplierCombo()
        cmbSupplier.Items.Clear()
        Try
            strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE @AppID order by CompanyName"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            Do While dr.Read()
                ' A NULL CompanyName makes CStr throw, which ends the loop at that row; suppliers
                ' already added stay in the list.
                cmbSupplier.Items.Add(New VDPair(dr!ID, CStr(dr!CompanyName)))
            Loop
            dr.Close()
            cn.Close()
        Catch Exp As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & Exp.Message & " ")
        End Try
    End Sub
    Private Sub cmbSupplier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSupplier.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Non-numeric text is replaced with 0 before CDbl, so the conversion cannot fail. Price is
    ''' copied from NormalPrice only when Price is not above zero, e.g. Price 0.00 and NormalPrice
    ''' 25 sets Price to the formatted 25.
    ''' </summary>
    Private Sub txtNormalPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNormalPrice.LostFocus
        If Not IsNumeric(txtNormalPrice.Text) Then
            txtNormalPrice.Text = 0
        End If

        txtNormalPrice.Text = FormatNumber2(CDbl(txtNormalPrice.Text))

        If Val(txtPrice.Text) > 0 Then

        Else
            txtPrice.Text = txtNormalPrice.Text
        End If
    End Sub
    Private Sub txtNormalPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNormalPrice.TextChanged
    End Sub
    ''' <summary>
    ''' Same normalisation as NormalPrice: non-numeric text becomes 0 and the value is then
    ''' formatted.
    ''' </summary>
    Private Sub txtSalePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalePrice.LostFocus
        If Not IsNumeric(txtSalePrice.Text) Then
            txtSalePrice.Text = 0
        End If

        txtSalePrice.Text = FormatNumber2(CDbl(txtSalePrice.Text))
    End Sub
    Private Sub txtSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged
    End Sub
    ''' <summary>
    ''' Text that does not start with a number becomes 0 through Val.
    ''' </summary>
    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub
    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged
    End Sub
    ''' <summary>
    ''' Cleaned when the box loses focus, so the duplicate-code check in Validations sees the
    ''' cleaned value.
    ''' </summary>
    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.LostFocus
        txtItemCode.Text = RemoveIllegalCharacters(txtItemCode.Text)
    End Sub
    Private Sub txtItemCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCode.TextChanged
    End Sub
    Private Sub txtItemName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.LostFocus
        txtItemName.Text = RemoveIllegalCharacters(txtItemName.Text)
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
    End Sub

    ''' <summary>
    ''' All errors are swallowed, so a missing file or an empty path leaves PictureBox1 unchanged.
    ''' </summary>
    Public Sub LoadImages()
        Try
            PictureBox1.Image = Image.FromFile(strImageName)
        Catch Exp As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The caller marker tells the picture dialog which form opened it; it is set before the modal
    ''' ShowDialog call.
    ''' </summary>
    Private Sub btnFindPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindPicture.Click

        strPublicPictureAddEditCalledFrom = "frmItemsProductsMod"

        frmToolsPictureAddEdit.ShowDialog()

    End Sub

    Private Sub btnTakePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTakePicture.Click
        ' Caller marker for the webcam dialog, set before the dialog opens modally.
        strPublicFrmToolsWebCamCalledFrom = "frmItemsProductsMod"
        frmToolsWebcam.ShowDialog()
    End Sub

    Private Sub btnPrintBarCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintBarCode.Click
        ' Caller marker for the barcode label dialog, set before the dialog opens modally.
        strPublicFrmReportPrintBarCodeLabelsCalledFrom = "frmItemsProductsMod"
        frmReportPrintBarcodeLabels.ShowDialog()
    End Sub

    ''' <summary>
    ''' When login validation is off, both buttons keep the state set during Load, with Save
    ''' enabled. Otherwise Save follows the Products modify permission, and the suppliers button
    ''' follows booPublicSecurityAllowModify as it stands after SecurityViewCheck("Suppliers").
    ''' </summary>
    Private Sub ValidateSecurity()

        If booPublicValidateLogin = False Then

        Else
            SecurityModifyCheck("Products")
            If booPublicSecurityAllowModify = True Then

                Me.btnSaveAndClose.Enabled = True
            Else

                Me.btnSaveAndClose.Enabled = False
            End If

            SecurityViewCheck("Suppliers")
            If booPublicSecurityAllowModify = True Then

                Me.btnSuppliers.Enabled = True
            Else

                Me.btnSuppliers.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' Opens the product help document by file name through DisplayHelp.
        DisplayHelp("SSProducts.pdf")
    End Sub
End Class
