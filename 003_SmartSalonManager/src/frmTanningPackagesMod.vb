' Provides the add/edit dialog for one tanning package row in the TanningPackages table selected
' by strPublicAppInitials. Load clears the fields, picks the row ID from frmTanningPackagesMain
' (Edit) or GetMainIDNoAppID (Add), reads the row, then fills the combos and applies security.
' Save runs Validations and then WriteData, which share booPassValidations as their pass/fail
' flag, and writes with an UPDATE on intPackageID. On close, blank records are deleted and the
' main form's list is requeried.
Imports System.Data.SqlServerCe

Public Class frmTanningPackagesMod
    ''' <summary>
    ''' ID of the row being edited; every read and the UPDATE in WriteData target this ID.
    ''' </summary>
    Public intPackageID As Integer
    ''' <summary>
    ''' Written by ReadData, by a category combo selection and by a successful Validations lookup;
    ''' WriteData saves whichever value was set last.
    ''' </summary>
    Public intCategoryID As Integer
    Public intTanningServiceID As Integer
    ''' <summary>
    ''' Set True at the start of Validations and set False by any failed check or by a failed
    ''' WriteData; btnSaveAndClose_Click reads it after each step.
    ''' </summary>
    Dim booPassValidations As Boolean
    Public strImageNameMain As String
    Public strImageNameBefore As String
    Public strImageNameAfter As String
    Public strContactPhone As String
    Public strGender As String
    Public strNoteType As String
    ''' <summary>
    ''' Shared SQL text buffer; ReadData and GetTanServiceDuration declare their own local strSQL
    ''' instead.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmTanningPackagesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including the Me.Close at the end of a save, so the main list is
        ' refilled with the default ordering whichever way the dialog ends.
        frmTanningPackagesMain.DeleteBlankRecords()

        frmTanningPackagesMain.strSQL = "select ID, PackageName from TanningPackages" & strPublicAppInitials & " order by PackageName"
        frmTanningPackagesMain.FillListBox()
    End Sub

    Private Sub frmTanningPackagesMod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lets Escape close the dialog through btnClose.
        Me.CancelButton = btnClose

        ' Defaults are set first so that in Edit mode ReadData overwrites them with the stored
        ' values.
        Call ClearFields()

        frmTanningPackagesMain.DeleteBlankRecords()

        SetupTaxation()
        GetTaxLabels()

        If frmTanningPackagesMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Tanning Package"
            intPackageID = frmTanningPackagesMain.intPackageID

            If frmTanningPackagesMain.strButtonClicked = "Edit" Then
                Call ReadData()
            End If
        Else
            Me.Text = "Add Tanning Package"
            ' In Add mode no row is read here; the save is still an UPDATE WHERE ID=intPackageID,
            ' so it only changes anything if a row with this ID exists.
            intPackageID = GetMainIDNoAppID("TanningPackages" & strPublicAppInitials & "", "PackageName")
        End If

        ' Runs after ReadData; ReadData sets the combo text from names looked up directly, not
        ' from these item lists.
        Call PopulateCombos()

        ' Last step, so the Save button state reflects the current user's rights.
        Call ValidateSecurity()
    End Sub

    Private Sub SetupTaxation()
        ' Tax2 is shown only when two-level taxation is switched on; WriteData saves its
        ' CheckState either way.
        If GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True Then
            chkTax2.Visible = True
        Else
            chkTax2.Visible = False
        End If
    End Sub

    Private Sub GetTaxLabels()
        Dim cmdCommand As SqlCeCommand
        Dim cnnConnection As SqlCeConnection
        Dim rdrDataReader As SqlCeDataReader

        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name

        Try
            ' Only the first SettingsMain row is read; a NULL name becomes an empty caption
            ' through the concatenation with "".
            strSQL = "SELECT Tax1Name, Tax2Name" & " from SettingsMain"

            cnnConnection = New SqlCeConnection(strPublicConnectionString)

            cnnConnection.Open()
            cmdCommand = New SqlCeCommand(strSQL, cnnConnection)

            rdrDataReader = cmdCommand.ExecuteReader()

            If rdrDataReader.Read() Then
                chkTax1.Text = "" & rdrDataReader.Item("Tax1Name")
                chkTax2.Text = "" & rdrDataReader.Item("Tax2Name")
            End If

            rdrDataReader.Close()
            cnnConnection.Close()
        Catch excError As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
        End Try
    End Sub

    Private Sub ReadData()
        Dim strSQL As String
        Dim cmdCommand As SqlCeCommand
        Dim cnnConnection As SqlCeConnection = Nothing
        Dim rdrDataReader As SqlCeDataReader = Nothing

        Try
            ' Reads the full row for intPackageID; if no row matches, the fields keep the
            ' ClearFields defaults.
            strSQL = "SELECT *" & " from TanningPackages" & strPublicAppInitials & " where ID=" & intPackageID

            cnnConnection = New SqlCeConnection(strPublicConnectionString)

            cnnConnection.Open()
            cmdCommand = New SqlCeCommand(strSQL, cnnConnection)

            rdrDataReader = cmdCommand.ExecuteReader()

            If rdrDataReader.Read() Then
                txtItemCode.Text = "" & rdrDataReader.Item("ItemCode")
                txtPackageName.Text = "" & rdrDataReader.Item("PackageName")
                ' The combo shows the name, while the numeric IDs are kept separately in
                ' intCategoryID and intTanningServiceID for WriteData.
                cmbCategory.Text = GetCategoryName(CInt(Val("" & rdrDataReader.Item("CategoryID"))))
                cmbTanningService.Text = GetServiceName(CInt(Val("" & rdrDataReader.Item("TanningServiceID"))))
                intCategoryID = CInt(Val("" & rdrDataReader.Item("CategoryID")))
                intTanningServiceID = CInt(Val("" & rdrDataReader.Item("TanningServiceID")))
                txtNotes.Text = "" & rdrDataReader.Item("Notes")

                txtCost.Text = FormatNumber2(rdrDataReader.Item("Cost"))
                txtPrice.Text = FormatNumber2(rdrDataReader.Item("Price"))
                txtNormalPrice.Text = FormatNumber2(rdrDataReader.Item("NormalPrice"))
                txtSalePrice.Text = FormatNumber2(rdrDataReader.Item("SalePrice"))

                dtSaleStartDate.Value = rdrDataReader.Item("SaleStartDate")
                dtSaleEndDate.Value = rdrDataReader.Item("SaleEndDate")

                chkTax1.Checked = rdrDataReader.Item("Tax1")
                chkTax2.Checked = rdrDataReader.Item("Tax2")

                ' Both "Type 2" and "Number Of Months" select the months option; any other value,
                ' including "Number Of Tans", selects tans.
                If "" & rdrDataReader.Item("PackageType") = "Type 2" Or "" & rdrDataReader.Item("PackageType") = "Number Of Months" Then
                    radType2.Checked = True
                Else
                    radType1.Checked = True
                End If
                ' NumberOfTans is loaded first and replaced by NumberOfMonths only for "Number Of
                ' Months". For example, a "Type 2" row with NumberOfTans=3 shows 3 under the
                ' months option.
                numNumberOf.Value = Val("" & rdrDataReader.Item("NumberOfTans"))
                If "" & rdrDataReader.Item("PackageType") = "Number Of Months" Then
                    numNumberOf.Value = Val("" & rdrDataReader.Item("NumberOfMonths"))
                End If

                PictureBox1.BackColor = System.Drawing.Color.FromArgb(GetCategoryColor(CInt(rdrDataReader.Item("CategoryID"))))

                cmbDuration.Text = Val("" & rdrDataReader.Item("Duration"))
            End If

            rdrDataReader.Close()
            cnnConnection.Close()
        Catch excError As Exception
            ' Both objects are checked for Nothing because the failure may occur before either is
            ' created.
            If rdrDataReader IsNot Nothing Then rdrDataReader.Close()
            If cnnConnection IsNot Nothing Then cnnConnection.Close()
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Checks stop at the first failure, which shows a message and leaves booPassValidations False.
    ''' The order is count, duration, item code, name, then category.
    ''' </summary>
    Private Sub Validations()
        Dim cmdCommand As SqlCeCommand
        Dim cnnConnection As SqlCeConnection
        Dim rdrDataReader As SqlCeDataReader

        booPassValidations = True

        ' Zero is rejected; ClearFields leaves this at 0, so a new package must have the count set
        ' before saving.
        If Val(numNumberOf.Value) = 0 Then
            booPassValidations = False
            MsgBox("Invalid Number of Tans/Months.")
            Exit Sub
        End If

        ' Val reads the leading number of the text, so "15 min" gives 15, while blank or "abc"
        ' gives 0 and fails.
        If Val(cmbDuration.Text) = 0 Then
            booPassValidations = False
            MsgBox("Invalid Duration")
            Exit Sub
        End If

        If txtItemCode.Text.Trim() = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.")
            Exit Sub
        End If

        If txtPackageName.Text.Trim() = "" Then
            booPassValidations = False
            MsgBox("Invalid Package Name.")
            Exit Sub
        End If

        ' The category lookup runs only for a non-blank name other than "Unknown"; otherwise
        ' intCategoryID keeps its earlier value.
        If Trim(cmbCategory.Text) <> "" And cmbCategory.Text <> "Unknown" Then
            Try
                'Here we will verify that the Service Category specified actually exists in the database
                strSQL = "SELECT ID, CategoryName" & " from ServiceCategoriesMain where CategoryName=@CategoryName"

                cnnConnection = New SqlCeConnection(strPublicConnectionString)

                cnnConnection.Open()
                cmdCommand = New SqlCeCommand(strSQL, cnnConnection)
                cmdCommand.Parameters.AddWithValue("@CategoryName", cmbCategory.Text)

                rdrDataReader = cmdCommand.ExecuteReader()

                If Not rdrDataReader.Read() Then
                    booPassValidations = False
                    rdrDataReader.Close()
                    cnnConnection.Close()
                    MsgBox("Invalid Category.  Please choose from the list of categories.", MsgBoxStyle.Information)
                    Exit Sub
                End If

                ' The ID of the first row with this exact name becomes the ID that WriteData
                ' saves.
                intCategoryID = rdrDataReader("ID")
                rdrDataReader.Close()
                cnnConnection.Close()
            Catch excError As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
            End Try
        End If
    End Sub

    Private Sub WriteData()
        Dim intNumberOfTans As Integer = 0
        Dim intNumberOfMonths As Integer = 0
        Dim strPackageType As String
        Dim cmdCommand1 As SqlCeCommand
        Dim cnnConnection As SqlCeConnection

        ' Only the selected type's column gets the spinner value and the other is written as 0.
        ' For example, 10 with the months option saves NumberOfTans=0 and NumberOfMonths=10.
        If radType1.Checked = True Then
            strPackageType = "Number Of Tans"
            intNumberOfTans = Convert.ToInt32(numNumberOf.Value)
        Else
            strPackageType = "Number Of Months"
            intNumberOfMonths = Convert.ToInt32(numNumberOf.Value)
        End If

        Try
            cnnConnection = New SqlCeConnection
            cmdCommand1 = New SqlCeCommand
            cnnConnection = New SqlCeConnection(strPublicConnectionString)
            cnnConnection.Open()

            strSQL = "Update TanningPackages" & strPublicAppInitials & " SET "
            strSQL = strSQL & "PackageName=@PackageName,"
            strSQL = strSQL & "ItemCode=@ItemCode,"
            strSQL = strSQL & "CategoryID" & "='" & intCategoryID & "', "
            strSQL = strSQL & "TanningServiceID" & "=" & intTanningServiceID & ", "
            strSQL = strSQL & "PackageType" & "='" & strPackageType & "', "
            strSQL = strSQL & "Notes" & "=@Notes, "
            strSQL = strSQL & "Price" & "=" & Val(txtPrice.Text) & ", "
            strSQL = strSQL & "NormalPrice" & "=" & Val(txtNormalPrice.Text) & ", "
            strSQL = strSQL & "SalePrice" & "=" & Val(txtSalePrice.Text) & ", "
            strSQL = strSQL & "Cost" & "=" & Val(txtCost.Text) & ", "
            strSQL = strSQL & "SaleStartDate" & "=@SaleStartDate, "
            strSQL = strSQL & "SaleEndDate" & "=@SaleEndDate, "
            ' CheckState converts to 0 for Unchecked, 1 for Checked and 2 for Indeterminate.
            strSQL = strSQL & "Tax1" & "=" & CInt(chkTax1.CheckState) & ", "

            strSQL = strSQL & "Tax2" & "=" & CInt(chkTax2.CheckState) & ", "
            ' Val parses the leading number of the duration text, the same way Validations checked
            ' it.
            strSQL = strSQL & "Duration" & "=" & Val(cmbDuration.Text) & ", "
            strSQL = strSQL & "NumberOfTans" & "=" & intNumberOfTans & ", "
            strSQL = strSQL & "NumberOfMonths" & "=" & intNumberOfMonths & " "
            ' Every save is an UPDATE on intPackageID, both in Add and in Edit mode.
            strSQL = strSQL & "where ID=" & intPackageID

            cmdCommand1 = New SqlCeCommand(strSQL, cnnConnection)
            cmdCommand1.Parameters.AddWithValue("@PackageName", txtPackageName.Text)
            cmdCommand1.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
            cmdCommand1.Parameters.AddWithValue("@Notes", txtNotes.Text)
            cmdCommand1.Parameters.AddWithValue("@SaleStartDate", dtSaleStartDate.Value)
            cmdCommand1.Parameters.AddWithValue("@SaleEndDate", dtSaleEndDate.Value)
            cmdCommand1.ExecuteNonQuery()
            cnnConnection.Close()
        Catch excError As Exception
            ' Clearing the flag keeps btnSaveAndClose_Click from clearing the fields and closing
            ' after a failed write.
            booPassValidations = False
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Resets every input to a blank default: type Tans, count 0, today's date for both sale dates,
    ''' and both taxes off.
    ''' </summary>
    Private Sub ClearFields()
        cmbDuration.Text = ""
        PictureBox1.BackColor = Color.White
        txtPackageName.Text = ""
        txtItemCode.Text = ""
        cmbCategory.Text = ""
        cmbTanningService.Text = ""
        txtNotes.Text = ""
        radType1.Checked = True
        numNumberOf.Value = 0

        txtPrice.Text = FormatNumber2(0)
        txtNormalPrice.Text = FormatNumber2(0)
        txtSalePrice.Text = FormatNumber2(0)
        txtCost.Text = FormatNumber2(0)

        dtSaleStartDate.Value = Now.Date
        dtSaleEndDate.Value = Now.Date

        chkTax1.Checked = False
        chkTax2.Checked = False
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Call Validations()
        If booPassValidations = True Then
            Call WriteData()
            ' WriteData can clear the flag, so it is checked again before the form is closed.
            If booPassValidations = False Then Exit Sub
            Call ClearFields()

            frmTanningPackagesMain.FillListBox()

            ' Closing raises FormClosing, which deletes blank records and refills the main list
            ' again.
            Me.Close()
        End If
    End Sub

    Private Sub PopulateCombos()
        Dim cmdCommand As SqlCeCommand
        Dim cnnConnection As SqlCeConnection
        Dim rdrDataReader As SqlCeDataReader
        Dim intDurationCounter As Integer

        cmbCategory.Items.Clear()

        Try
            ' LIKE with % on both sides returns categories whose AppID contains the current
            ' strPublicAppID anywhere.
            strSQL = "SELECT ID, CategoryName" & " from ServiceCategoriesMain where AppID LIKE @AppID order by CategoryName"

            cnnConnection = New SqlCeConnection(strPublicConnectionString)

            cnnConnection.Open()
            cmdCommand = New SqlCeCommand(strSQL, cnnConnection)
            cmdCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

            rdrDataReader = cmdCommand.ExecuteReader()

            cmbCategory.Items.Clear()

            Do While rdrDataReader.Read()
                ' Each item holds the row ID with its display name; the SelectedIndexChanged
                ' handlers read the ID back through Value.
                cmbCategory.Items.Add(New VDPair(rdrDataReader.Item("ID"), "" & rdrDataReader.Item("CategoryName")))
            Loop

            rdrDataReader.Close()
            cnnConnection.Close()
        Catch excError As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
        End Try

        cmbTanningService.Items.Clear()

        Try
            ' Only ItemsMainSalon rows whose ItemType is 'Tanning Services' are offered as the
            ' linked service.
            strSQL = "SELECT ID, ItemName" & " from ItemsMainSalon where ItemType='Tanning Services' order by ItemName"

            cnnConnection = New SqlCeConnection(strPublicConnectionString)

            cnnConnection.Open()
            cmdCommand = New SqlCeCommand(strSQL, cnnConnection)

            rdrDataReader = cmdCommand.ExecuteReader()

            Do While rdrDataReader.Read()
                cmbTanningService.Items.Add(New VDPair(rdrDataReader.Item("ID"), "" & rdrDataReader.Item("ItemName")))
            Loop

            rdrDataReader.Close()
            cnnConnection.Close()
        Catch excError As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
        End Try

        cmbDuration.Items.Clear()

        ' Offers durations from 5 to 65 in steps of 5, which is 13 choices; 70 is excluded by the
        ' < test.
        intDurationCounter = 5
        Do While intDurationCounter < 70
            cmbDuration.Items.Add(intDurationCounter)
            intDurationCounter = intDurationCounter + 5
        Loop
    End Sub

    Private Sub ValidateSecurity()
        ' When login validation is off, the Save button keeps its default state.
        If booPublicValidateLogin = False Then
            Exit Sub
        End If

        SecurityModifyCheck("Tanning Packages")

        ' booPublicSecurityAllowModify is read after SecurityModifyCheck for "Tanning Packages"
        ' and decides whether saving is possible.
        If booPublicSecurityAllowModify = True Then
            btnSaveAndClose.Enabled = True
        Else
            btnSaveAndClose.Enabled = False
        End If
    End Sub

    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged
        Try
            ' If no item is selected, or the text typed does not match a list item, this line
            ' throws, the empty Catch ignores it, and intCategoryID keeps its old value.
            intCategoryID = CType(cmbCategory.SelectedItem, VDPair).Value

            ' The colour swatch is updated only for a positive ID.
            If intCategoryID > 0 Then
                PictureBox1.BackColor = System.Drawing.Color.FromArgb(GetCategoryColor(intCategoryID))
            End If
        Catch excError As Exception

        End Try
    End Sub

    Private Sub cmbTanningService_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTanningService.SelectedIndexChanged
        Try
            ' Selecting a service records its ID and replaces the duration with that service's
            ' stored Duration.
            intTanningServiceID = CType(cmbTanningService.SelectedItem, VDPair).Value

            If intTanningServiceID > 0 Then
                ' A service without a duration gives 0 here, which Validations then rejects as an
                ' invalid duration.
                cmbDuration.Text = GetTanServiceDuration(intTanningServiceID)
            End If
        Catch excError As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the Duration of the ItemsMainSalon row with this ID, or 0 when no row matches or the
    ''' query fails.
    ''' </summary>
    Private Function GetTanServiceDuration(ByVal TanningServiceID)
        Dim cmdCommand As SqlCeCommand
        Dim strSQL As String
        Dim cnnConnection As SqlCeConnection
        Dim rdrDataReader As SqlCeDataReader

        GetTanServiceDuration = 0

        Try
            strSQL = "SELECT ID, Duration" & " from ItemsMainSalon where ID=" & TanningServiceID

            cnnConnection = New SqlCeConnection(strPublicConnectionString)

            cnnConnection.Open()
            cmdCommand = New SqlCeCommand(strSQL, cnnConnection)

            rdrDataReader = cmdCommand.ExecuteReader()

            ' If several rows were returned, the last row's Duration would be the result.
            Do While rdrDataReader.Read()
                GetTanServiceDuration = Val(rdrDataReader.Item("Duration"))
            Loop

            rdrDataReader.Close()
            cnnConnection.Close()
        Catch excError As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excError.Message & " ")
        End Try

        Return GetTanServiceDuration
    End Function

    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        ' Normalises the typed price on leaving the field; Val keeps only the leading number, so
        ' "abc" becomes 0.
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged
    End Sub

    Private Sub txtNormalPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNormalPrice.LostFocus
        txtNormalPrice.Text = FormatNumber2(Val(txtNormalPrice.Text))
    End Sub

    Private Sub txtNormalPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNormalPrice.TextChanged
    End Sub

    Private Sub txtCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCost.LostFocus
        txtCost.Text = FormatNumber2(Val(txtCost.Text))
    End Sub

    Private Sub txtCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCost.TextChanged
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub radType1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radType1.CheckedChanged
        ' Both radio handlers act only for the button being checked, so the label follows the
        ' option currently selected.
        If radType1.Checked = True Then
            lblNumberOf.Text = "Number Of Tans"
        End If
    End Sub

    Private Sub radType2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radType2.CheckedChanged
        If radType2.Checked = True Then
            lblNumberOf.Text = "Number Of Months"
        End If
    End Sub
End Class
