''' <summary>
''' Adds a salon service by filling in the ItemsMainSalon row whose ID GetMainID returns when the
''' form loads, then overwriting that row's fields from the form with one UPDATE. intItemID is set
''' on Load and read by WriteData, so Load must run before a save. Save runs Validations, which sets
''' booPassValidations; only if that flag is True does it write, refresh frmApptsEdit's service list
''' and close.
''' </summary>
Public Class frmApptsServiceQuickAdd

    Dim intItemID As Integer
    Dim strSQL As String
    Dim booPassValidations As Boolean

    Private Sub frmApptsServiceQuickAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CancelButton = btnClose
        ClearFields()
        Me.Text = "Add Service"
        intItemID = GetMainID("ItemsMainSalon", "ItemName")
        ' The default text is set before the list is filled, and the label reads the text: 15 / 60
        ' gives "Length:0.25 hrs".
        Me.cmbDuration.Text = 15
        lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
        PopulateDuration()
    End Sub

    Private Sub ClearFields()
        Me.txtItemCode.Text = ""
        Me.txtItemName.Text = ""
        Me.txtPrice.Text = ""
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()
            PauseTime(2)
            frmApptsEdit.PopulateServices()
            ClearFields()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The code is checked before the name, and only the first blank one is reported. The price is
    ''' not checked; a blank price is written as 0 by Val.
    ''' </summary>
    Private Sub Validations()

        booPassValidations = True

        If Me.txtItemCode.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.")
            Exit Sub
        ElseIf Me.txtItemName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Name.")
            Exit Sub
        Else
        End If
    End Sub

    Private Sub WriteData()
        strSQL = "Update ItemsMainSalon SET "
        strSQL = strSQL & "ItemType='Services', "
        ' Doubling single quotes keeps a name such as O'Neil inside the SQL string literal.
        strSQL = strSQL & "ItemCode='" & txtItemCode.Text.Replace("'", "''") & "', "
        strSQL = strSQL & "CategoryID=0, "
        strSQL = strSQL & "ItemName='" & txtItemName.Text.Replace("'", "''") & "', "
        ' Val reads only the leading number, so "12.5abc" gives 12.5. The same value fills Price,
        ' NormalPrice, SalePrice and Cost.
        strSQL = strSQL & "Price=" & Val(txtPrice.Text) & ", "
        strSQL = strSQL & "NormalPrice=" & Val(txtPrice.Text) & ", "
        strSQL = strSQL & "SalePrice=" & Val(txtPrice.Text) & ", "
        strSQL = strSQL & "Cost=" & Val(txtPrice.Text) & ", "
        strSQL = strSQL & "SaleStartDate='" & Date.Now & "', "
        strSQL = strSQL & "SaleEndDate='" & Date.Now & "', "
        strSQL = strSQL & "Tax1=0, "
        strSQL = strSQL & "Tax2=0, "
        ' The colour column's name is built from strPublicAppInitials.
        strSQL = strSQL & "Appointments" & strPublicAppInitials & "Color=0, "
        strSQL = strSQL & "EnableOnline=0, "
        strSQL = strSQL & "Notes='', "
        strSQL = strSQL & "OnlineDuration=" & Val(cmbDuration.Text) & ", "
        strSQL = strSQL & "AppID='" & WriteAppID("ItemsMainSalon", intItemID) & "' "
        strSQL = strSQL & "where ID=" & intItemID
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged
    End Sub

    Private Sub cmbDuration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDuration.SelectedIndexChanged
        lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
        ' Stores the chosen minutes on frmApptsMain as well as updating the label.
        frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
    End Sub

    Private Sub PopulateDuration()
        Me.cmbDuration.Items.Clear()

        ' Gives 16 choices, from 15 minutes up to 240 (4 hours).
        For i = 15 To 240 Step 15
            cmbDuration.Items.Add(i)
        Next

    End Sub

End Class
