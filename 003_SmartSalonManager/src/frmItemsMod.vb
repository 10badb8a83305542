''' <summary>
''' Adds or edits one ItemsMainSalon row for the current item type, working with frmItemsMain
''' through its public fields strButtonClicked, intItemID, strSQL and booGridClicked. On load it
''' clears the inputs, has the main form delete blank records, sets labels and combos, and then
''' either reads the row for intItemID (Edit) or takes a new ID from GetMainID (Add). Save runs
''' Validations and then WriteData, which issues only an UPDATE keyed on intItemID, so for an add
''' the ID from GetMainID must already name a row. Closing by any path resets the main form's
''' selection and reloads its list.
''' </summary>
Public Class frmItemsMod

    ''' <summary>
    ''' Set by Validations and read right after it by btnSaveAndClose_Click, so Validations must run
    ''' before each check.
    ''' </summary>
    Dim booPassValidations As Boolean
    Public strImageName As String
    Public strContactPhone As String
    ''' <summary>
    ''' Filled by ReadData from the column named "Appointments" &amp; strPublicAppInitials &amp;
    ''' "Color"; a NULL there becomes an empty string.
    ''' </summary>
    Public strColor As String
    ''' <summary>
    ''' Holds the last UPDATE statement built by WriteData.
    ''' </summary>
    Dim strSQL As String

    ''' <summary>
    ''' Runs on every close, both Close and Save and Close, so the main form always leaves edit mode
    ''' and rebuilds its list query for the current item type.
    ''' </summary>
    Private Sub frmItemsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmItemsMain.booGridClicked = False
        frmItemsMain.btnEdit.Enabled = False
        frmItemsMain.strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='" & strPublicItemType & "' order by ItemName"
        frmItemsMain.FillListBox()
    End Sub

    ''' <summary>
    ''' ClearFields runs before ReadData so that NULL columns keep the cleared defaults, and
    ''' PopulateCombos runs before it so the duration list exists when ReadData sets its text.
    ''' </summary>
    Private Sub frmItemsMod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ClearFields()
        Me.CancelButton = btnClose
        frmItemsMain.DeleteBlankRecords()
        SetupForm()
        GetTaxLabels()
        PopulateCombos()
        If frmItemsMain.strButtonClicked = "Edit" Then
            'Update controls with item data
            Me.Text = "Edit " & strPublicItemType
            If frmItemsMain.strButtonClicked = "Edit" Then
                ReadData()
            End If
        Else
            Me.Text = "Add " & strPublicItemType
            ' The new ID is kept on the main form, where WriteData later uses it as the WHERE key.
            frmItemsMain.intItemID = CInt(GetMainID("ItemsMain", "ItemName"))
        End If
    End Sub

    Private Sub PopulateCombos()
        '-----------------------------------------------------
        ' Purpose: Populates all combos
        ' Called by : Form Load
        '-----------------------------------------------------
        Dim strSQLString As String
        Dim command As System.Data.SqlServerCe.SqlCeCommand
        Dim connection As System.Data.SqlServerCe.SqlCeConnection

        Dim reader As System.Data.SqlServerCe.SqlCeDataReader

        Try
            ' The AppID is wrapped in % signs, so any row whose AppID contains the current app ID
            ' matches; DISTINCT lists each category once.
            strSQLString = "SELECT distinct Category from ItemsMainSalon where AppID LIKE @AppID and ItemType=@ItemType"
            connection = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            connection.Open()
            command = New SqlServerCe.SqlCeCommand(strSQLString, connection)
            command.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            command.Parameters.AddWithValue("@ItemType", "" & strPublicItemType)
            reader = command.ExecuteReader()
            While reader.Read()
                'Populate Category combo
                cmbCategory.Items.Add(reader("Category"))
            End While
            reader.Close()
            connection.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try

        'Add duration possibilities, increment by 15 minutes
        cmbOnlineDuration.Items.Clear()
        cmbOnlineDuration.Items.Add("15 minutes")
        cmbOnlineDuration.Items.Add("30 minutes")
        cmbOnlineDuration.Items.Add("45 minutes")
        cmbOnlineDuration.Items.Add("1 hour")
        cmbOnlineDuration.Items.Add("1 hour 15 minutes")
        cmbOnlineDuration.Items.Add("1 hour 30 minutes")
        cmbOnlineDuration.Items.Add("1 hour 45 minutes")
        cmbOnlineDuration.Items.Add("2 hours")
        cmbOnlineDuration.Items.Add("2 hours 15 minutes")
        cmbOnlineDuration.Items.Add("2 hours 30 minutes")
        cmbOnlineDuration.Items.Add("2 hours 45 minutes")
        cmbOnlineDuration.Items.Add("3 hours")
        cmbOnlineDuration.Items.Add("3 hours 15 minutes")
        cmbOnlineDuration.Items.Add("3 hours 30 minutes")
        cmbOnlineDuration.Items.Add("3 hours 45 minutes")
        cmbOnlineDuration.Items.Add("4 hours")
        cmbOnlineDuration.Items.Add("4 hours 15 minutes")
        cmbOnlineDuration.Items.Add("4 hours 30 minutes")
        cmbOnlineDuration.Items.Add("4 hours 45 minutes")
        cmbOnlineDuration.Items.Add("5 hours")

    End Sub

    Private Sub GetTaxLabels()
        '------------------------------------------------------------
        'Sets labels "Tax 1" and "Tax 2" to their proper values as set in System Settings
        Dim strSQLString As String
        Dim command As SqlServerCe.SqlCeCommand
        Dim connection As SqlServerCe.SqlCeConnection
        Dim reader As System.Data.SqlServerCe.SqlCeDataReader
        ' The name is captured before the Try so the log entry names this method.
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
        Try
            'Get Tax data
            strSQLString = "SELECT Tax1Name, Tax2Name from SettingsMain"
            connection = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            connection.Open()
            command = New SqlServerCe.SqlCeCommand(strSQLString, connection)
            reader = command.ExecuteReader()
            ' Only the first SettingsMain row is used; with no row the checkboxes keep their
            ' designer text, and a NULL name makes CStr throw, which is logged.
            If reader.Read() Then
                chkTax1.Text = CStr(reader("Tax1Name"))
                chkTax2.Text = CStr(reader("Tax2Name"))
            End If
            reader.Close()
            connection.Close()
        Catch exError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    Private Sub ReadData()
        Dim strSQLString As String
        Dim command As SqlServerCe.SqlCeCommand
        Dim connection As SqlServerCe.SqlCeConnection
        Dim reader As SqlServerCe.SqlCeDataReader
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()

        ' Starting both as Nothing lets the Finally block close only what was actually opened.
        connection = Nothing
        reader = Nothing
        Try
            'Read data from ItemsMain table
            strSQLString = "SELECT * FROM ItemsMainSalon where ID=" & frmItemsMain.intItemID
            connection = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            connection.Open()
            command = New SqlServerCe.SqlCeCommand(strSQLString, connection)
            reader = command.ExecuteReader()
            If reader.Read() Then
                ' Concatenating with "" turns a DBNull into an empty string instead of throwing.
                txtItemCode.Text = "" & reader("ItemCode")
                txtItemName.Text = "" & reader("ItemName")
                ' The combo text is set directly, so a stored duration that is not in the list
                ' still shows.
                cmbOnlineDuration.Text = "" & reader("OnlineDuration")
                strColor = "" & reader("Appointments" & strPublicAppInitials & "Color")
                ' WriteData stores the box in EnableOnline; a NULL leaves it unchecked.
                If Not IsDBNull(reader("EnableOnline")) AndAlso CBool(reader("EnableOnline")) Then
                    chkEnableOnline.Checked = True
                Else
                    chkEnableOnline.Checked = False
                End If
                ' A NULL Price leaves the cleared "0.00"; a NULL Notes gives an empty box.
                If Not IsDBNull(reader("Price")) Then
                    txtPrice.Text = FormatNumber2(CDbl(reader("Price")))
                End If
                txtNotes.Text = "" & reader("Notes")

            End If

        Catch exError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        Finally
            If reader IsNot Nothing Then reader.Close()
            If connection IsNot Nothing Then connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the name before the code and reports only the first failure; whitespace-only text
    ''' counts as empty.
    ''' </summary>
    Private Sub Validations()
        'Validations
        booPassValidations = True
        If Trim(Me.txtItemName.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Name.", vbInformation)
        ElseIf Trim(txtItemCode.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.", vbInformation)
        Else

        End If
    End Sub

    Private Sub WriteData()
        Dim intOnlineEnabled As Integer
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
        ' EnableOnline is stored as 1 or 0, the form ReadData reads back with CBool.
        If chkEnableOnline.Checked = True Then
            intOnlineEnabled = 1
        Else
            intOnlineEnabled = 0
        End If
        strSQL = "Update ItemsMainSalon SET "
        strSQL = strSQL & "ItemType='" & Replace("" & strPublicItemType, "'", "''") & "', "
        strSQL = strSQL & "ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "', "
        strSQL = strSQL & "Category='" & Replace(cmbCategory.Text, "'", "''") & "', "
        strSQL = strSQL & "EnableOnline=" & intOnlineEnabled & ", "
        strSQL = strSQL & "ItemName='" & Replace(txtItemName.Text, "'", "''") & "', "
        ' Val reads only the leading number, so "12.5x" gives 12.5 and "" gives 0; invariant
        ' culture keeps a period as the decimal separator whatever the locale.
        strSQL = strSQL & "Price=" & Val(txtPrice.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        ' The AppID value comes from WriteAppID for this item's ID.
        strSQL += "AppID ='" & WriteAppID("ItemsMain", frmItemsMain.intItemID) & "', "
        strSQL = strSQL & "Notes='" & Replace(txtNotes.Text, "'", "''") & "' "

        strSQL = strSQL & "where ID=" & frmItemsMain.intItemID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
        PauseTime(0)

    End Sub

    ''' <summary>
    ''' Price starts at "0.00", which ReadData keeps when the stored Price is NULL.
    ''' </summary>
    Private Sub ClearFields()
        txtItemName.Text = ""
        txtItemCode.Text = ""
        txtPrice.Text = "0.00"
        txtNotes.Text = ""
        chkEnableOnline.Checked = False
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When validation fails the form stays open with its input; on success the list is refilled
    ''' here and again by FormClosing.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()
            ClearFields()
            frmItemsMain.FillListBox()
            Me.Close()
        End If
    End Sub

    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        ' Val turns text such as "7.5x" into 7.5 and non-numeric text into 0 before FormatNumber2
        ' formats it.
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub

    Private Sub SetupForm()
        'Replaces "Item" string with correct name of item (Item, Service, etc..)
        lblItemName.Text = strPublicItemType & " Name"
        ' The second tax checkbox is shown only when the TwoLevelsTaxation setting is true.
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If
    End Sub

    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.LostFocus
        ' The code is cleaned when the field loses focus; if nothing but spaces remains,
        ' Validations rejects it.
        txtItemCode.Text = RemoveIllegalCharacters(txtItemCode.Text)
    End Sub

    Private Sub txtItemCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCode.TextChanged

    End Sub

    Private Sub txtItemName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.LostFocus
        ' The name is cleaned the same way, so Validations sees the cleaned text.
        txtItemName.Text = RemoveIllegalCharacters(txtItemName.Text)
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub cmbOnlineDuration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOnlineDuration.SelectedIndexChanged


    End Sub
End Class
