' Adds or edits one service row in ItemsMainSalon in a SQL Server Compact database, choosing the
' mode from frmItemsMain.strButtonClicked. Load clears the fields, fills the tax labels, category
' list and duration list, then either reads the existing row or gets a new ID from GetMainID. Save
' runs Validations, which sets booPassValidations and resolves the category name to intCategoryID,
' and then WriteData issues an UPDATE for intItemID. intItemID, intCategoryID and strColor are
' form state shared by these handlers, and every close of the form refreshes the services list on
' frmItemsMain.
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports Smart_Salon_Manager.TranslateDates

Public Class frmItemsServicesMod
    ''' <summary>
    ''' ID of the ItemsMainSalon row this form reads and updates; set in Load, either from
    ''' frmItemsMain or from GetMainID.
    ''' </summary>
    Dim intItemID As Integer
    ''' <summary>
    ''' Category ID written by WriteData; it stays 0 until a list item is picked or Validations
    ''' matches a typed name.
    ''' </summary>
    Dim intCategoryID As Integer
    Public strImageName, strContactPhone, strColor As String
    Private strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Runs on every close, including the close at the end of save, so the main list is always
    ''' reloaded with services only, sorted by name.
    ''' </summary>
    Private Sub frmItemsServicesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmItemsMain.strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Services' order by ItemName"
        frmItemsMain.FillListBox()
    End Sub
    ''' <summary>
    ''' Set by Validations and checked by btnSaveAndClose_Click; PopulateCombos also resets it to
    ''' True.
    ''' </summary>
    Dim booPassValidations As Boolean
    Private Sub frmItemsServicesMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fields are reset before the combos are filled and before ReadData, so on Add every
        ' control starts at its blank default.
        ClearFields()
        ' Pressing Esc now closes the form through btnClose.
        Me.CancelButton = btnClose
        frmItemsMain.DeleteBlankRecords()
        SetupTaxation()
        GetTaxLabels()
        ' This must come before ReadData so the category and duration lists exist when ReadData
        ' sets their text.
        PopulateCombos()
        If frmItemsMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Service"
            intItemID = frmItemsMain.intItemID
            If frmItemsMain.strButtonClicked = "Edit" Then
                ReadData()
            End If
        Else
            Me.Text = "Add Service"
            ' WriteData only issues an UPDATE, so on Add it writes into the row whose ID is
            ' returned here.
            intItemID = GetMainID("ItemsMainSalon", "ItemName")
        End If

        ' Two login IDs skip ValidateSecurity, so the save button stays enabled for them.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            Call ValidateSecurity()
        End If
    End Sub
    Private Sub SetupTaxation()
        ' The second tax checkbox is shown only when the TwoLevelsTaxation setting is True.
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If
    End Sub
    Private Sub GetTaxLabels()
        strPublicProcedureName = (MethodBase.GetCurrentMethod().Name)
        Try
            strSQL = "SELECT Tax1Name, Tax2Name from SettingsMain"
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' Concatenating with "" turns a DBNull tax name into an empty label instead of
                ' raising an error.
                chkTax1.Text = "" & dr("Tax1Name")
                chkTax2.Text = "" & dr("Tax2Name")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ReadData()
        Dim cn As SqlCeConnection = Nothing
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader = Nothing
        Try
            strSQL = "SELECT * from ItemsMainSalon where ID=" & intItemID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            ' Only the first matching row is used. A DBNull in any column assigned directly
            ' throws, which is logged, and fields after that column keep their cleared values.
            If dr.Read Then
                txtItemCode.Text = dr("ItemCode")
                If Not IsDBNull(dr("CategoryID")) Then
                    cmbCategory.Text = GetCategoryName(dr("CategoryID"))
                End If
                txtItemName.Text = dr("ItemName")
                txtCost.Text = FormatNumber2(dr("Cost"))
                txtPrice.Text = FormatNumber2(dr("Price"))
                txtNormalPrice.Text = FormatNumber2(dr("NormalPrice"))
                txtSalePrice.Text = FormatNumber2(dr("SalePrice"))
                dtSaleStartDate.Value = dr("SaleStartDate")
                dtSaleEndDate.Value = dr("SaleEndDate")
                chkTax1.Checked = dr("Tax1")
                chkTax2.Checked = dr("Tax2")
                chkEnableOnline.Checked = dr("EnableOnline")
                cmbOnlineDuration.Text = dr("OnlineDuration")
                txtNotes.Text = dr("Notes")
                ' The color column name is built from strPublicAppInitials, so the same code reads
                ' a different column for each app.
                strColor = dr("Appointments" & strPublicAppInitials & "Color")
                ' The swatch color comes from the category, not from the item's own color column
                ' read just above.
                PictureBox1.BackColor = Color.FromArgb(GetCategoryColor(dr("CategoryID")))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = (MethodBase.GetCurrentMethod().Name)
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Close is called again here so the reader and connection are released even when a
            ' read fails part way.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub
    Private Sub WriteData()
        Dim objTranslate As New TranslateDates
        strSQL = "Update ItemsMainSalon SET "
        strSQL += "ItemType='Services', "
        strSQL += "ItemCode='" & txtItemCode.Text.Replace("'", "''") & "', "
        ' intCategoryID is set by cmbCategory_SelectedIndexChanged_1 and by Validations when the
        ' typed category name matches a category row.
        strSQL += "CategoryID=" & intCategoryID & ", "
        strSQL += "Category='" & cmbCategory.Text.Replace("'", "''") & "', "
        strSQL += "ItemName='" & txtItemName.Text.Replace("'", "''") & "', "
        ' Val reads digits up to the first character it cannot parse, and the invariant culture
        ' keeps a period as the decimal mark. For example, "12.50" becomes 12.5, and "12,50"
        ' becomes 12.
        strSQL += "Price=" & Val(txtPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL += "NormalPrice=" & Val(txtNormalPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL += "SalePrice=" & Val(txtSalePrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL += "Cost=" & Val(txtCost.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL += "SaleStartDate='" & objTranslate.MakeUSDate(dtSaleStartDate.Value) & "', "
        strSQL += "SaleEndDate='" & objTranslate.MakeUSDate(dtSaleEndDate.Value) & "', "
        ' CheckState is written as its integer value: 0 for unchecked, 1 for checked, 2 for
        ' indeterminate.
        strSQL += "Tax1=" & chkTax1.CheckState & ", "
        strSQL += "Tax2=" & chkTax2.CheckState & ", "
        ' The item's own color column is always overwritten with 0 on save, whatever strColor
        ' holds.
        strSQL += "Appointments" & strPublicAppInitials & "Color=" & "0" & ", "
        strSQL += "EnableOnline=" & chkEnableOnline.CheckState & ", "
        ' Empty duration text is written as 0, but Validations has already rejected that value
        ' before WriteData runs.
        strSQL += "OnlineDuration=" & Val(cmbOnlineDuration.Text) & ", "
        strSQL += "Notes='" & txtNotes.Text.Replace("'", "''") & "', "
        strSQL = strSQL + ("AppID='" & WriteAppID("ItemsMainSalon", intItemID) & "' ")
        strSQL += "where ID=" & intItemID
        RunSQL(strSQL, Me.Name.ToString & ":" & MethodBase.GetCurrentMethod().Name)
    End Sub
    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' Nothing is written and the form stays open unless every check in Validations passed.
        Validations()
        If booPassValidations Then
            WriteData()
            ' Closing the form triggers FormClosing, which refills the main list once more.
            ClearFields()
            frmItemsMain.FillListBox()
            Me.Close()
        End If
    End Sub
    Private Sub txtCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCost.LostFocus
        txtCost.Text = FormatNumber2(Val(txtCost.Text))
    End Sub
    ''' <summary>
    ''' Enables the duration list only while online booking is checked.
    ''' </summary>
    Private Sub chkdisplayonline_Click()
        If chkEnableOnline.Checked Then
            Call EnableDisableOnlineDuration(True)
        Else
            Call EnableDisableOnlineDuration(False)
        End If
    End Sub
    Private Sub EnableDisableOnlineDuration(ByVal Enable As Boolean)
        cmbOnlineDuration.Enabled = Enable
    End Sub
    Private Sub ClearFields()
        ' "White" is the default color name until a category lookup supplies another.
        strColor = "White"
        txtItemCode.Text = ""
        cmbCategory.Text = ""
        txtItemName.Text = ""
        txtPrice.Text = FormatNumber2(0)
        txtNormalPrice.Text = FormatNumber2(0)
        txtSalePrice.Text = FormatNumber2(0)
        txtCost.Text = FormatNumber2(0)
        dtSaleStartDate.Value = Now.Date
        dtSaleEndDate.Value = Now.Date
        chkTax1.Checked = False
        chkTax2.Checked = False
        chkEnableOnline.Checked = False
        cmbOnlineDuration.Text = ""
        txtNotes.Text = ""
        lblTotalDuration.Text = "Total Duration"
    End Sub
    Private Sub Validations()
        strPublicProcedureName = (MethodBase.GetCurrentMethod().Name)
        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader
        booPassValidations = True
        ' The sale end date may not be before the start date. Both pickers start at today's date
        ' with no time part.
        If dtSaleStartDate.Value.Date > dtSaleEndDate.Value.Date Then
            booPassValidations = False
            MsgBox("Invalid Sale End Date.")
        Else
            ' A blank category, or the literal "Unknown", skips the lookup, so intCategoryID keeps
            ' its earlier value.
            If Trim(cmbCategory.Text) <> "" And cmbCategory.Text.Trim <> "Unknown" Then
                Try
                    strSQL = "SELECT ID, CategoryName from ServiceCategoriesMain where CategoryName=@CategoryName"
                    cn = New SqlCeConnection(strPublicConnectionString)
                    cn.Open()
                    cmd = New SqlCeCommand(strSQL, cn)
                    cmd.Parameters.AddWithValue("@CategoryName", cmbCategory.Text)
                    dr = cmd.ExecuteReader
                    ' If no category has exactly this name, validation fails and the sub returns
                    ' before the duration check runs.
                    If dr.Read = False Then
                        booPassValidations = False
                        MsgBox("Invalid Category.  Please choose from the list of categories.", vbInformation)
                        dr.Close()
                        cn.Close()
                        Exit Sub
                    End If
                    intCategoryID = dr("ID")
                    dr.Close()
                    cn.Close()
                Catch ex As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End If
            ' A blank or non-numeric duration gives Val = 0 and fails validation.
            If Val(cmbOnlineDuration.Text) = 0 Then
                booPassValidations = False
                MsgBox("Invalid service duration.")
            End If
        End If
    End Sub
    Private Sub PopulateCombos()
        strPublicProcedureName = (MethodBase.GetCurrentMethod().Name)
        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader
        booPassValidations = True
        Try
            ' The LIKE pattern wraps strPublicAppID in %, so it matches categories whose AppID
            ' contains the current ID anywhere.
            strSQL = "SELECT ID, CategoryName from ServiceCategoriesMain where AppID LIKE @AppID order by CategoryName"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            cmbCategory.Items.Clear()
            While dr.Read
                ' Each entry keeps the category ID as its value and the name as its text;
                ' cmbCategory_SelectedIndexChanged_1 reads the ID back from it.
                cmbCategory.Items.Add(New VDPair(dr("ID"), "" & dr("CategoryName")))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        PopulateDuration()
    End Sub
    Private Sub PopulateDuration()
        cmbOnlineDuration.Items.Clear()
        ' Adds 16 choices in minutes, from 15 to 240 in steps of 15.
        For i As Integer = 15 To 240 Step 15
            cmbOnlineDuration.Items.Add(i)
        Next
    End Sub
    Private Sub ValidateLogin()
    End Sub
    Private Sub cmbCategory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim strSQL As String
            Dim cn As SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            ' Looks for another service in the same category, excluding this item's name, and
            ' copies that service's color to the swatch and to strColor.
            strSQL = "select ID, Appointments" & strPublicAppInitials & "Color from ItemsMainSalon " & "where AppID LIKE @AppID and ItemType ='Services' and Category=@Category and ItemName <> @ItemName"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@Category", cmbCategory.Text)
            cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            dr = cmd.ExecuteReader
            If dr.Read Then
                If IsDBNull(dr("Appointments" & strPublicAppInitials & "Color")) Then
                    strColor = "White"
                Else
                    PictureBox1.BackColor = dr("Appointments" & strPublicAppInitials & "Color")
                    strColor = dr("Appointments" & strPublicAppInitials & "Color")
                End If
            Else
                ' With no other service in the category, the color falls back to White.
                PictureBox1.BackColor = Color.FromName("White")
                strColor = "White"
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = (MethodBase.GetCurrentMethod().Name)
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter
    End Sub
    Private Sub txtNormalPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNormalPrice.LostFocus
        txtNormalPrice.Text = FormatNumber2(Val(txtNormalPrice.Text))
        ' The normal price is copied into the price field, so editing the normal price also resets
        ' the current price to the same formatted value.
        txtPrice.Text = txtNormalPrice.Text
    End Sub
    Private Sub txtNormalPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNormalPrice.TextChanged
    End Sub
    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub
    Private Sub txtPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged
    End Sub
    Private Sub txtSalePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalePrice.LostFocus
        txtSalePrice.Text = FormatNumber2(Val(txtSalePrice.Text))
    End Sub
    Private Sub txtSalePrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged
    End Sub
    Private Sub grpOnlineBooking_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpOnlineBooking.Enter
    End Sub
    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.LostFocus
        ' Code and name are passed through RemoveIllegalCharacters when focus leaves the box, so
        ' they are cleaned before they reach WriteData.
        txtItemCode.Text = RemoveIllegalCharacters(txtItemCode.Text)
    End Sub
    Private Sub txtItemCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.TextChanged
    End Sub
    Private Sub txtItemName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.LostFocus
        txtItemName.Text = RemoveIllegalCharacters(txtItemName.Text)
    End Sub
    Private Sub txtItemName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
    End Sub
    Private Sub cmbCategory_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged
        Try
            ' When no item is selected, the cast yields Nothing and the member access throws. The
            ' empty Catch absorbs this and leaves intCategoryID unchanged.
            intCategoryID = CType(cmbCategory.SelectedItem, VDPair).Value
            ' IDs of 0 or less leave the swatch color as it was.
            If intCategoryID > 0 Then
                PictureBox1.BackColor = Color.FromArgb(GetCategoryColor(intCategoryID))
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
    End Sub
    Private Sub ValidateSecurity()
        ' Permission is checked only when booPublicValidateLogin is True. Otherwise the save
        ' button keeps its designer state.
        If booPublicValidateLogin = False Then
            'do nothing
        Else
            ' SecurityModifyCheck sets booPublicSecurityAllowModify, which is read right after to
            ' enable or disable saving.
            Call SecurityModifyCheck("Services")
            If booPublicSecurityAllowModify = True Then
                btnSaveAndClose.Enabled = True
            Else
                btnSaveAndClose.Enabled = False
            End If
        End If
    End Sub
    Private Sub cmbOnlineDuration_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOnlineDuration.SelectedIndexChanged
        ' The minute count is shown in hours; for example, 90 becomes "Length:1.5 hrs".
        lblTotalDuration.Text = "Length:" & Val(cmbOnlineDuration.Text) / 60 & " hrs"
    End Sub

End Class
