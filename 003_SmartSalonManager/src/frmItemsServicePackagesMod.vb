' Edits one service-package row in the ItemsMainSalon table of a SQL Server Compact database,
' working with frmServicePackagesMain, whose strButtonClicked and intServicePackageID decide on
' load whether an existing row is read or a new ID is fetched. On load the form clears its inputs,
' sets up the tax check boxes, fills the category list, then either loads the row or takes a fresh
' ID from GetMainID. Saving runs Validations, which sets booPassValidations and may set
' intCategoryID, and then WriteData, which issues an UPDATE for intItemID and so changes nothing
' unless a row with that ID exists. After a save the main form is switched to Edit mode and its
' list refreshed; closing calls the main form's DeleteBlankRecords and refreshes the list again.
Imports System.Data.SqlServerCe
Public Class frmItemsServicePackagesMod

    '--- Flag Values ---
    Public intItemID As Integer
    ''' <summary>
    ''' Category key written by WriteData. It is set by the lookup in Validations or by picking an
    ''' entry in cmbCategory, and keeps its previous value (0 at first) when neither happens.
    ''' </summary>
    Private intCategoryID As Integer
    ''' <summary>
    ''' Set to True at the start of Validations (and also by PopulateCombos) and cleared by any
    ''' failing check; btnSave_Click stops before writing when it is False.
    ''' </summary>
    Private booPassValidations As Boolean
    Private booPassPriceValidation As Boolean

    '---- Public Variables ---
    Public strImageName As String
    Public strContactPhone As String
    Public strButtonClicked As String
    '--- Private Variables ---
    Private strName As String
    ''' <summary>
    ''' strItemName, strServicePackageCategory, strItemCode and dblPrice hold a snapshot of the
    ''' inputs, taken by PopulateVariables after each save.
    ''' </summary>
    Private strServicePackageCategory As String
    Private strItemCode As String
    Private strItemName As String
    Private dblPrice As Double
    ''' <summary>
    ''' Shared SQL text; each query method overwrites it before building its command.
    ''' </summary>
    Private strSQL As String
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    '---- Close the form and update the Items listbox ----
    Private Sub frmItemsServicePackagesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The main form's cleanup runs before the list is reloaded, so the refreshed list reflects
        ' its result.
        Call frmServicePackagesMain.DeleteBlankRecords()

        '--- WAIT TO ALLOW THE RECORD TO BE WRITTEN TO DB ---
        PauseTime(0)

        ' The wait cursor shows on btnClose while the main list reloads this app's Service
        ' Packages. AppID is matched with LIKE and wildcards on both sides, so any AppID
        ' containing strPublicAppID qualifies.
        btnClose.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Call frmServicePackagesMain.FillListBox("select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and ItemType='Service Packages' order by ItemName")
        btnClose.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub frmItemsServicePackagesMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Clearing first gives a new package zero prices, today's dates and unchecked flags; for
        ' an edit, ReadData overwrites these values afterwards.
        Call ClearFields()
        Me.CancelButton = btnClose
        '----- GET TAXATION
        Call SetupTaxation()
        Call GetTaxLabels()
        ' The category list is filled before ReadData assigns the category text, so the list is
        ' already in place at that point.
        Call PopulateCombos()
        If frmServicePackagesMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Service Package"
            ' In Edit mode the row to load is the one selected on the main form.
            intItemID = frmServicePackagesMain.intServicePackageID
            If frmServicePackagesMain.strButtonClicked = "Edit" Then
                Call ReadData()
            End If
        Else
            '---- GET NEW ID
            Me.Text = "Add Service Package"
            ' Add mode takes a new ID here. Every later save updates the row with this ID, and
            ' after the first save the main form is in Edit mode.
            intItemID = GetMainID("ItemsMainSalon", "ItemName")
        End If
        ' Two specific login IDs skip the security check; everyone else goes through
        ' ValidateSecurity, which may disable Save and the items button.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then ValidateSecurity()
    End Sub

    ''' <summary>
    ''' Shows the second tax box only when the TwoLevelsTaxation setting is on; WriteData still
    ''' writes the box's checked state in either case.
    ''' </summary>
    Private Sub SetupTaxation()
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Labels the tax boxes from the first SettingsMain row. Concatenating with an empty string
    ''' turns a DBNull name into an empty label. On error the failure is logged and the labels keep
    ''' their designer text.
    ''' </summary>
    Private Sub GetTaxLabels()
        Try
            strSQL = "SELECT Tax1Name, Tax2Name from SettingsMain"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If dr.Read Then
                chkTax1.Text = "" & dr.Item("Tax1Name")
                chkTax2.Text = "" & dr.Item("Tax2Name")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the row whose ID is intItemID into the controls; if no row matches, the cleared values
    ''' stay. Prices pass through Val and FormatNumber2, so the displayed value is the number Val
    ''' reads, formatted. An exception is logged and leaves the fields not yet assigned unchanged;
    ''' the Finally block closes the reader and connection in every case.
    ''' </summary>
    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim cn As SqlCeConnection = Nothing
        Dim dr As SqlCeDataReader = Nothing
        Try
            strSQL = "SELECT * from ItemsMainSalon where ID=" & intItemID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            If dr.Read Then
                ' A null CategoryID leaves the category text blank.
                If Not IsDBNull(dr.Item("CategoryID")) Then
                    Me.cmbCategory.Text = GetCategoryName(dr.Item("CategoryID"))
                End If
                txtItemCode.Text = dr.Item("ItemCode")
                txtItemName.Text = dr.Item("ItemName")
                txtCost.Text = FormatNumber2(Val(dr.Item("Cost")))
                txtPrice.Text = FormatNumber2(Val(dr.Item("Price")))
                txtSalePrice.Text = FormatNumber2(Val(dr.Item("SalePrice")))
                txtNormalPrice.Text = FormatNumber2(Val(dr.Item("NormalPrice")))
                dtSaleStartDate.Value = dr.Item("SaleStartDate")
                dtSaleEndDate.Value = dr.Item("SaleEndDate")
                chkTax1.Checked = dr.Item("Tax1")
                chkTax2.Checked = dr.Item("Tax2")
                '--- ONLINE BOOKING
                chkDisplayOnline.Checked = dr.Item("DisplayOnline")
                cmbOnlineDuration.Text = dr.Item("OnlineDuration")
                '--- CATEGORY COLOR
                Me.PictureBox1.BackColor = Color.FromArgb(GetCategoryColor(Val("" & dr.Item("CategoryID"))))

            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Builds one UPDATE for row intItemID and passes it to RunSQL with the form and method name as
    ''' context. Single quotes in text fields are doubled, so a name such as Kid's Cut is stored as
    ''' typed. Numbers go through Val and are written in the invariant culture: a price of "19.5" is
    ''' written as 19.5 whatever the machine's decimal separator.
    ''' </summary>
    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        strSQL = "Update ItemsMainSalon SET "
        strSQL = strSQL & "ItemType='" & "Service Packages" & "', "
        strSQL = strSQL & "ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "', "
        ' The category ID is written as a bare number, so a package with no category looked up or
        ' picked gets 0.
        strSQL = strSQL & "CategoryID=" & intCategoryID & ", "
        strSQL = strSQL & "ItemName='" & Replace(txtItemName.Text, "'", "''") & "', "
        strSQL = strSQL & "Price=" & Val(txtPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "NormalPrice=" & Val(txtNormalPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "SalePrice=" & Val(txtSalePrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "Cost=" & Val(txtCost.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        ' Both sale dates are embedded in the default string form of their DateTime values.
        strSQL = strSQL & "SaleStartDate=" & "'" & dtSaleStartDate.Value & "', "
        strSQL = strSQL & "SaleEndDate=" & "'" & dtSaleEndDate.Value & "', "
        ' CheckState is written as its numeric value: 0 when unchecked, 1 when checked.
        strSQL = strSQL & "Tax1=" & chkTax1.CheckState & ", "
        strSQL = strSQL & "Tax2=" & chkTax2.CheckState & ", "
        strSQL = strSQL & "DisplayOnline=" & chkDisplayOnline.CheckState & ", "
        ' Val reads only the leading number of the duration text, so an empty entry writes 0.
        strSQL = strSQL & "OnlineDuration=" & Val(cmbOnlineDuration.Text) & " "

        strSQL = strSQL & "where ID=" & intItemID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the current inputs into the private fields after a save; Val turns a non-numeric
    ''' price into 0.
    ''' </summary>
    Private Sub PopulateVariables()
        strItemName = txtItemName.Text
        strServicePackageCategory = cmbCategory.Text
        strItemCode = txtItemCode.Text
        dblPrice = Val(txtPrice.Text)
    End Sub


    ''' <summary>
    ''' Reformats the cost when the box loses focus; text that Val cannot read becomes a formatted
    ''' 0.
    ''' </summary>
    Private Sub txtCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCost.LostFocus
        txtCost.Text = FormatNumber2(Val(txtCost.Text))
    End Sub


    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub
    Private Sub chkdisplayonline_Click()
        If chkDisplayOnline.Checked = True Then
            Call EnableDisableOnlineDuration(True)
        Else
            Call EnableDisableOnlineDuration(False)
        End If
    End Sub
    Private Sub EnableDisableOnlineDuration(ByVal Enable As Boolean)
        cmbOnlineDuration.Enabled = Enable
    End Sub

    Private Sub txtNormalPrice_LostFocus()
        If Not IsNumeric(txtNormalPrice.Text) Then
            txtNormalPrice.Text = 0
        End If
        txtNormalPrice.Text = FormatNumber2(txtNormalPrice.Text)
    End Sub

    Private Sub txtSalePrice_LostFocus()
        If Not IsNumeric(txtSalePrice.Text) Then
            txtSalePrice.Text = 0
        End If
        txtSalePrice.Text = FormatNumber2(txtSalePrice.Text)
    End Sub


    ''' <summary>
    ''' Resets every input to its blank state: prices to a formatted 0, both sale dates to now, the
    ''' tax and online flags off and the duration to 0.
    ''' </summary>
    Private Sub ClearFields()

        txtPrice.Text = FormatNumber2(0)
        txtSalePrice.Text = FormatNumber2(0)
        txtNormalPrice.Text = FormatNumber2(0)
        txtCost.Text = FormatNumber2(0)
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
    End Sub


    ''' <summary>
    ''' Runs the save checks in order and records the result in booPassValidations. An unknown
    ''' category, a duplicate name or a duplicate code shows a message and returns at once, so the
    ''' later checks do not run. Price and date failures each show their own message and let the
    ''' remaining checks continue. A database error during a lookup is only logged and does not fail
    ''' validation.
    ''' </summary>
    Private Sub Validations()

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        booPassValidations = True

        '---------- Validate Category
        If Trim(cmbCategory.Text) <> "" And Trim(cmbCategory.Text) <> "Unknown" Then
            ' An empty or Unknown category skips this lookup and leaves intCategoryID as it was.
            ' Otherwise the text must match a CategoryName, and the matching ID becomes
            ' intCategoryID.
            Try
                strSQL = "SELECT ID, CategoryName from ServiceCategoriesMain where CategoryName=@CategoryName"
                Dim cn As New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                Dim cmd As New SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@CategoryName", cmbCategory.Text)
                Dim dr As SqlCeDataReader = cmd.ExecuteReader
                If Not dr.Read Then
                    booPassValidations = False
                    MsgBox("Invalid Category.  Please choose from the list of categories.", MsgBoxStyle.Information)
                    dr.Close()
                    cn.Close()
                    Exit Sub
                End If
                intCategoryID = dr.Item("ID")
                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

        '---------- Check for Duplicate Name
        If frmServicePackagesMain.strButtonClicked = "Add" Then
            ' The duplicate checks run only when adding. They compare against every ItemsMainSalon
            ' row, not only service packages or rows of this AppID.
            Try
                strSQL = "SELECT ID, ItemName from ItemsMainSalon where ItemName=@ItemName"
                Dim cn As New SqlCeConnection(strPublicConnectionString)
                cn.Open()

                Dim cmd As New SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                Dim dr As SqlCeDataReader = cmd.ExecuteReader
                If dr.Read Then
                    booPassValidations = False
                    MsgBox("Duplicate Product Name.")
                    dr.Close()
                    cn.Close()
                    Exit Sub
                End If
                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

            '---------- Check for Duplicate Item Code
            If frmServicePackagesMain.strButtonClicked = "Add" Then
                Try
                    strSQL = "SELECT ID, ItemCode from ItemsMainSalon where ItemCode=@ItemCode"
                    Dim cn As New SqlCeConnection(strPublicConnectionString)
                    cn.Open()

                    Dim cmd As New SqlCeCommand(strSQL, cn)
                    cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
                    Dim dr As SqlCeDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        booPassValidations = False
                        MsgBox("Duplicate Product Code.")
                        dr.Close()
                        cn.Close()
                        Exit Sub
                    End If
                    dr.Close()
                    cn.Close()
                Catch ex As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End If
        End If
        ' Only Price is checked here. The other price boxes are written through Val, which turns
        ' unreadable text into 0.
        If Not IsNumeric(txtPrice.Text) Then
            booPassValidations = False
            MsgBox("Invalid Price.")
        End If
        ' The end date passes when it is on or after the start date; times of day are ignored.
        If dtSaleStartDate.Value.Date > dtSaleEndDate.Value.Date Then
            booPassValidations = False
            MsgBox("Invalid Sale End Date.")
        End If
    End Sub

    ''' <summary>
    ''' Refills cmbCategory with VDPair entries that hold each category's ID and name for this
    ''' AppID, sorted by name. cmbCategory_SelectedIndexChanged reads the ID back from the selected
    ''' pair.
    ''' </summary>
    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        booPassValidations = True
        Try
            strSQL = "SELECT ID, CategoryName from ServiceCategoriesMain where AppID LIKE '%" & strPublicAppID & "%' order by CategoryName"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Me.cmbCategory.Items.Clear()
            Do While dr.Read()
                cmbCategory.Items.Add(New VDPair(dr.Item("ID"), "" & dr.Item("CategoryName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub ValidateLogin()

    End Sub

    Private Sub txtPrice_LostFocus()

        If Not IsNumeric(txtPrice.Text) Then
            txtPrice.Text = FormatNumber2(0)
        End If
    End Sub
    Private Sub DisableForExpress()
        dtSaleStartDate.Enabled = False
        dtSaleEndDate.Enabled = False
        txtSalePrice.Enabled = False
    End Sub

    '---- Save Button
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Validations must run first because it sets booPassValidations and may set intCategoryID,
        ' which WriteData then writes.
        Validations()
        If Not booPassValidations Then Exit Sub
        WriteData()
        PopulateVariables()
        ' After a save, both forms switch to Edit mode, so the next save skips the duplicate
        ' checks and the items button is available for this package.
        btnAddEditItems.Enabled = True
        frmServicePackagesMain.strButtonClicked = "Edit"
        ' The main list is refreshed at once, so a newly added package appears there without
        ' closing this form.
        Call frmServicePackagesMain.FillListBox("select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & strPublicAppID & "%' and ItemType='Service Packages' order by ItemName")
        MsgBox("Service Package information saved.", MsgBoxStyle.Information)
    End Sub

    '--- ADD/EDIT ITEMS BUTTON ---
    Private Sub btnAddEditItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddEditItems.Click

        ' Shows a warning when no row of type Services exists. The contents dialog still opens
        ' afterwards, even after a logged database error.
        Try
            strSQL = "SELECT ID from ItemsMainSalon where ItemType='Services'"

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If Not dr.Read Then
                MsgBox("No Services.  Please Add Services before adding Items to Service Package.", MsgBoxStyle.Information, "SSM")
            End If

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        frmItemsServicePackagesContents.ShowDialog()
    End Sub

    Private Sub SumActualPrice()
        Dim dblTotal As Double
        Try
            strSQL = "select ID, ServiceID from ServicePackagesContents where ServicePackID = " & intItemID

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If Not dr.Read Then
                dblTotal = dblTotal + dr.Item("Price")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        lblActualPrice.Text = "Actual Price: " & FormatNumber2(dblTotal)
    End Sub


    ''' <summary>
    ''' Runs the code through RemoveIllegalCharacters when the box loses focus, so the text
    ''' Validations and WriteData later use is the stripped version.
    ''' </summary>
    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.LostFocus
        txtItemCode.Text = RemoveIllegalCharacters(txtItemCode.Text)
    End Sub

    Private Sub txtItemCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCode.TextChanged

    End Sub

    ''' <summary>
    ''' Runs the name through RemoveIllegalCharacters when the box loses focus, so the
    ''' duplicate-name check compares the stripped text.
    ''' </summary>
    Private Sub txtItemName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.LostFocus
        txtItemName.Text = RemoveIllegalCharacters(txtItemName.Text)
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    ''' <summary>
    ''' Reads the category ID from the selected VDPair and tints PictureBox1 with that category's
    ''' colour when the ID is positive. Any exception, such as when nothing is selected, is ignored
    ''' and the previous ID is kept.
    ''' </summary>
    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged
        Try
            intCategoryID = CType(cmbCategory.SelectedItem, VDPair).Value
            If intCategoryID > 0 Then
                Me.PictureBox1.BackColor = Color.FromArgb(GetCategoryColor(intCategoryID))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the normal price also copies its formatted value into Price, replacing whatever was
    ''' typed there: entering 25 puts the same FormatNumber2 text in both boxes.
    ''' </summary>
    Private Sub txtNormalPrice_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNormalPrice.LostFocus
        txtNormalPrice.Text = FormatNumber2(Val(txtNormalPrice.Text))
        txtPrice.Text = txtNormalPrice.Text
    End Sub

    Private Sub txtNormalPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNormalPrice.TextChanged

    End Sub

    ''' <summary>
    ''' Reformats Price when it loses focus; unreadable text becomes a formatted 0 here, before
    ''' Validations checks it with IsNumeric.
    ''' </summary>
    Private Sub txtPrice_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Reformats the sale price when it loses focus, using the same Val and FormatNumber2 rule as
    ''' the other price boxes.
    ''' </summary>
    Private Sub txtSalePrice_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalePrice.LostFocus
        txtSalePrice.Text = FormatNumber2(Val(txtSalePrice.Text))
    End Sub

    Private Sub txtSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged

    End Sub

    ''' <summary>
    ''' Does nothing unless login validation is on. Otherwise Save and the items button are enabled
    ''' only when SecurityModifyCheck for Packages sets booPublicSecurityAllowModify.
    ''' </summary>
    Private Sub ValidateSecurity()
        If booPublicValidateLogin = False Then Exit Sub
        Call SecurityModifyCheck("Packages")
        If booPublicSecurityAllowModify Then
            btnSave.Enabled = True
            btnAddEditItems.Enabled = True
        Else
            btnSave.Enabled = False
            btnAddEditItems.Enabled = False
        End If
    End Sub

End Class
