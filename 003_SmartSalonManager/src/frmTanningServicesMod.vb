' Adds or edits one tanning-service row in the ItemsMainSalon table of a SQL Server Compact
' database. On load the form clears its fields, calls the main form's DeleteBlankRecords, sets up
' the tax checkboxes and fills the category and duration combos. It then either reads the existing
' row (Edit) or takes an ID from GetMainID (Add). Saving runs Validations and then WriteData,
' which issues only an UPDATE for intItemID. booPassValidations is the flag these two share with
' the save handler. Closing the form rebuilds and refreshes the main form's list.
Imports System.Data.SqlServerCe
Public Class frmTanningServicesMod
    ''' <summary>
    ''' Row ID targeted by ReadData and by WriteData's UPDATE; taken from the main form in Edit mode
    ''' or from GetMainID in Add mode.
    ''' </summary>
    Private intItemID As Integer
    ''' <summary>
    ''' Written unquoted into CategoryID. It keeps the last value set by the combo handler or by
    ''' Validations, and is 0 if neither ever ran.
    ''' </summary>
    Private intCategoryID As Integer
    ''' <summary>
    ''' Set True by Validations and PopulateCombos, and cleared by a failing check or by a WriteData
    ''' error; btnSaveAndClose reads it after each step.
    ''' </summary>
    Private booPassValidations As Boolean

    Public strImageName As String
    Public strContactPhone As String
    ''' <summary>
    ''' Set to "White" by ClearFields, and otherwise from the color column in ReadData or
    ''' cmbCategory_LostFocus.
    ''' </summary>
    Public strColor As String

    ''' <summary>
    ''' Scratch SQL text reused by several methods; cmbCategory_LostFocus declares its own local
    ''' instead.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Only WriteData uses the class-level cn and cmd, so that its Finally block can reach cn; the
    ''' other methods declare locals with the same names, which hide these.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmTanningServicesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The LIKE '%...%' filter matches every row whose AppID contains the current app ID
        ' anywhere, so an AppID can hold several app IDs.
        frmTanningServicesMain.strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Tanning Services'" & " and AppID LIKE '%" & strPublicAppID & "%' order by ItemName"
        frmTanningServicesMain.FillListBox()
    End Sub

    Private Sub frmTanningServicesMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClearFields()
        Me.CancelButton = Me.btnClose


        ' Runs on the main form before any field is filled.
        frmTanningServicesMain.DeleteBlankRecords()
        SetupTaxation()
        GetTaxLabels()
        PopulateCombos()


        ' Any value other than "Edit" is treated as Add.
        If frmTanningServicesMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Tanning Service"
            intItemID = frmTanningServicesMain.intItemID

            If frmTanningServicesMain.strButtonClicked = "Edit" Then
                ReadData()
            End If

        Else
            Me.Text = "Add Tanning Service"
            ' WriteData never inserts, so a save in Add mode updates the row with this ID.
            intItemID = GetMainID("ItemsMainSalon", "ItemName")

        End If

    End Sub

    Private Sub SetupTaxation()
        ' Only the second tax checkbox depends on the two-level setting; chkTax1 is always shown.
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If

    End Sub

    Private Sub GetTaxLabels()

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        Try
            strSQL = "SELECT Tax1Name, Tax2Name from SettingsMain"

            Dim cn As New SqlCeConnection(strPublicConnectionString)

            cn.Open()

            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            ' Only the first SettingsMain row is read. Prefixing "" turns a DBNull name into an
            ' empty caption instead of throwing.
            If dr.Read() Then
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


        Try


            ' intItemID is an Integer, so the concatenated text can only be a number.
            strSQL = "SELECT * from ItemsMainSalon where ID=" & intItemID

            Dim cn As New SqlCeConnection(strPublicConnectionString)

            cn.Open()

            Dim cmd As New SqlCeCommand(strSQL, cn)

            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            ' Fields are assigned in order. If one conversion throws, for example on a null
            ' ItemName, the later fields keep their ClearFields values and the error is
            ' only logged.
            If dr.Read() Then
                txtItemCode.Text = dr("ItemCode")
                ' A null CategoryID leaves the combo at the empty text set by ClearFields.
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
                txtNotes.Text = "" & dr("Notes")
                ' The column name is built from strPublicAppInitials, e.g. initials "AB" read
                ' AppointmentsABColor.
                strColor = dr("Appointments" & strPublicAppInitials & "Color")
                ' The preview colour comes from the category, not from the stored color column.
                PictureBox1.BackColor = Color.FromArgb(GetCategoryColor(dr("CategoryID")))
                ' Prefixing "" makes a null Duration give Val("") = 0; a stored 30 shows as "30".
                cmbDuration.Text = Val("" & dr("Duration"))

            End If

            dr.Close()
            cn.Close()

        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub

    Private Sub WriteData()


        Try

            ' Uses the class-level cn, so the Finally block can dispose it even when Open or the
            ' query throws.
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            ' Code, name, notes and dates go in as parameters. Numbers are concatenated after Val,
            ' which reads up to the first non-numeric character, so "12.5abc" is stored as 12.5
            ' and "abc" as 0.
            strSQL = "Update ItemsMainSalon SET "
            strSQL = strSQL & "ItemType='Tanning Services', "


            strSQL = strSQL & "ItemCode=@ItemCode, "
            ' intCategoryID is set by cmbCategory_SelectedIndexChanged_1 and by Validations from
            ' the shown category name.
            strSQL = strSQL & "CategoryID=" & intCategoryID & ", "
            strSQL = strSQL & "ItemName=@ItemName, "

            strSQL = strSQL & "Price=" & Val(txtPrice.Text) & ", "
            strSQL = strSQL & "NormalPrice=" & Val(txtNormalPrice.Text) & ", "
            strSQL = strSQL & "SalePrice=" & Val(txtSalePrice.Text) & ", "
            strSQL = strSQL & "Cost=" & Val(txtCost.Text) & ", "


            ' The dates are passed as parameters.
            strSQL = strSQL & "SaleStartDate=@SaleStartDate, "
            strSQL = strSQL & "SaleEndDate=@SaleEndDate, "
            ' VB converts the CheckState enum to its numeric value here, so a checked box writes 1
            ' and an unchecked one writes 0.
            strSQL = strSQL & "Tax1=" & chkTax1.CheckState & ", "
            strSQL = strSQL & "Tax2=" & chkTax2.CheckState & ", "
            ' Every save sets the color column, EnableOnline and OnlineDuration to 0, whatever
            ' strColor holds.
            strSQL = strSQL & "Appointments" & strPublicAppInitials & "Color=0, "

            strSQL = strSQL & "EnableOnline=0, "
            strSQL = strSQL & "OnlineDuration=0, "
            strSQL = strSQL & "Notes=@Notes, "
            strSQL = strSQL & "Duration=" & Val(cmbDuration.Text) & ", "


            ' The AppID text comes from WriteAppID for this row and is placed inside quotes in the
            ' SQL.
            strSQL += "AppID='" & WriteAppID("ItemsMainSalon", intItemID) & "' "
            strSQL = strSQL & "where ID=" & intItemID

            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
            cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
            cmd.Parameters.AddWithValue("@SaleStartDate", dtSaleStartDate.Value)
            cmd.Parameters.AddWithValue("@SaleEndDate", dtSaleEndDate.Value)
            cmd.ExecuteNonQuery()

            MsgBox("Service Updated.", MsgBoxStyle.Information)

        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            ' Clearing the flag makes btnSaveAndClose_Click exit, leaving the form open.
            booPassValidations = False

        Finally
            If cn IsNot Nothing Then cn.Dispose()
        End Try

    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        ' WriteData catches and logs its own errors and clears booPassValidations on failure, so
        ' the form stays open if the update failed.
        If booPassValidations = True Then
            WriteData()
            If booPassValidations = False Then Exit Sub
            ' After a successful update the fields are cleared and the main list refreshed.
            ' Me.Close then raises FormClosing, which rebuilds the main form's query and fills the
            ' list again.
            ClearFields()
            frmTanningServicesMain.FillListBox()
            Me.Close()
        End If

    End Sub


    Private Sub txtCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCost.LostFocus
        ' Leaving the box normalises the text, e.g. "abc" becomes FormatNumber2(0).
        Me.txtCost.Text = FormatNumber2(Val(Me.txtCost.Text))
    End Sub

    Private Sub chkdisplayonline_Click()


    End Sub


    Private Sub EnableDisableOnlineDuration(ByVal Enable As Boolean)


    End Sub

    ''' <summary>
    ''' Called on load before the combos are filled, and again after a successful save.
    ''' </summary>
    Private Sub ClearFields()
        'Clear the form fields


        Me.cmbDuration.Text = ""
        Me.strColor = "White"
        Me.PictureBox1.BackColor = Color.White

        Me.txtItemCode.Text = ""
        Me.cmbCategory.Text = ""
        Me.txtItemName.Text = ""
        Me.txtPrice.Text = FormatNumber2(0)
        Me.txtNormalPrice.Text = FormatNumber2(0)
        Me.txtSalePrice.Text = FormatNumber2(0)
        Me.txtCost.Text = FormatNumber2(0)

        ' Both dates are set to today, so the defaults pass the start-before-end check in
        ' Validations.
        Me.dtSaleStartDate.Value = Now.Date
        Me.dtSaleEndDate.Value = Now.Date
        Me.chkTax1.Checked = False
        Me.chkTax2.Checked = False

        Me.txtNotes.Text = ""
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure with a message. The category check is the
    ''' only one that reads the database, and it also sets intCategoryID.
    ''' </summary>
    Private Sub Validations()


        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name


        booPassValidations = True
        ' An empty or non-numeric duration gives Val = 0 and fails.
        If Val(Me.cmbDuration.Text) = 0 Then
            booPassValidations = False
            MsgBox("Invalid Duration", MsgBoxStyle.OkOnly)
            Exit Sub
        ElseIf Me.txtItemCode.Text.Trim() = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.", MsgBoxStyle.Information)

            Exit Sub
        ElseIf Me.dtSaleStartDate.Value.Date > Me.dtSaleEndDate.Value.Date Then
            booPassValidations = False
            MsgBox("Invalid Sale End Date.", MsgBoxStyle.OkOnly)

            Exit Sub
        ElseIf Trim(Me.cmbCategory.Text) <> "" And Not Me.cmbCategory.Text = "Unknown" Then
            ' If the lookup throws, the error is only logged and booPassValidations stays True, so
            ' the save still goes ahead.
            Try

                strSQL = "SELECT ID, CategoryName from ServiceCategoriesMain where CategoryName=@CategoryName"

                Dim cn As New SqlCeConnection(strPublicConnectionString)

                cn.Open()

                Dim cmd As New SqlCeCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@CategoryName", Me.cmbCategory.Text)
                Dim dr As SqlCeDataReader = cmd.ExecuteReader

                ' The lookup matches the typed name exactly, and intCategoryID is taken from the
                ' matching row.
                If Not dr.Read() Then
                    booPassValidations = False
                    ' The reader and connection are closed before the message box on this early
                    ' exit, since the lines after the check are skipped.
                    dr.Close()
                    cn.Close()
                    MsgBox("Invalid Category.  Please choose from the list of categories.", MsgBoxStyle.Information)
                    Exit Sub
                End If

                intCategoryID = dr("ID")
                dr.Close()
                cn.Close()


            Catch ex As Exception

                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

            End Try

        End If
    End Sub

    Private Sub PopulateCombos()

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        booPassValidations = True

        Me.cmbCategory.Items.Clear()

        Try
            ' Only categories whose AppID contains the current app ID are listed, in name order.
            strSQL = "SELECT ID, CategoryName from ServiceCategoriesMain" & " where AppID LIKE '%" & strPublicAppID & "%'" & " order by CategoryName"

            Dim cn As New SqlCeConnection(strPublicConnectionString)

            cn.Open()

            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            Me.cmbCategory.Items.Clear()

            While dr.Read()
                ' Each item carries the category ID as its Value, which
                ' cmbCategory_SelectedIndexChanged_1 reads back.
                Me.cmbCategory.Items.Add(New VDPair(dr("ID"), "" & dr("CategoryName")))

            End While

            dr.Close()
            cn.Close()


        Catch ex As Exception

            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

        ' The duration list is built outside the Try, so it is filled even if the category query
        ' failed.
        Dim intCounter As Integer

        Me.cmbDuration.Items.Clear()

        ' Gives 13 choices: 5, 10, 15 … 65 minutes.
        For intCounter = 5 To 65 Step 5
            Me.cmbDuration.Items.Add(intCounter)
        Next


    End Sub

    Private Sub ValidateLogin()

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It copies the color of the first other tanning item in the typed
    ''' category into the preview and into strColor.
    ''' </summary>
    Private Sub cmbCategory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Dim strSQL As String

            strSQL = "select ID, Appointments" & strPublicAppInitials & "Color from ItemsMainSalon" & " where AppID LIKE '%" & strPublicAppID & "%'" & " and ItemType ='Tanning Services' and Category=@Category and ItemName <> @ItemName"

            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@Category", Me.cmbCategory.Text)
            cmd.Parameters.AddWithValue("@ItemName", Me.txtItemName.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If dr.Read() Then

                ' A null color keeps the current preview but resets strColor to "White".
                If IsDBNull(dr("Appointments" & strPublicAppInitials & "Color")) Then
                    strColor = "White"
                Else
                    Me.PictureBox1.BackColor = dr("Appointments" & strPublicAppInitials & "Color")
                    strColor = dr("Appointments" & strPublicAppInitials & "Color")
                End If

            Else
                ' When no other item matches, both the preview and strColor fall back to white.
                Me.PictureBox1.BackColor = Color.FromName("White")
                strColor = "White"
            End If


            dr.Close()
            cn.Close()


        Catch ex As Exception

            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try


    End Sub

    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub txtNormalPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNormalPrice.LostFocus
        Me.txtNormalPrice.Text = FormatNumber2(Val(Me.txtNormalPrice.Text))
        ' Leaving NormalPrice copies its formatted value into Price, overwriting any price entered
        ' before.
        Me.txtPrice.Text = txtNormalPrice.Text
    End Sub

    Private Sub txtNormalPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNormalPrice.TextChanged

    End Sub

    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        Me.txtPrice.Text = FormatNumber2(Val(Me.txtPrice.Text))


    End Sub


    Private Sub txtPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub txtSalePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalePrice.LostFocus
        Me.txtSalePrice.Text = FormatNumber2(Val(Me.txtSalePrice.Text))
    End Sub

    Private Sub txtSalePrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged

    End Sub

    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.LostFocus
        ' The code is passed through RemoveIllegalCharacters each time the box loses focus, before
        ' Validations trims it.
        Me.txtItemCode.Text = RemoveIllegalCharacters(Me.txtItemCode.Text)

    End Sub

    Private Sub txtItemCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.TextChanged

    End Sub

    Private Sub txtItemName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.LostFocus

        ' The name is cleaned the same way, and the result is sent to the database as the
        ' @ItemName parameter.
        Me.txtItemName.Text = RemoveIllegalCharacters(Me.txtItemName.Text)

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub cmbCategory_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged

        Try

            'You use the value part of the selected item
            intCategoryID = CType(cmbCategory.SelectedItem, VDPair).Value
            ' With no item selected the cast gives Nothing and reading Value throws, which the
            ' empty Catch swallows. Only a positive ID recolours the preview.
            If intCategoryID > 0 Then
                PictureBox1.BackColor = Color.FromArgb(GetCategoryColor(intCategoryID))
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

End Class
