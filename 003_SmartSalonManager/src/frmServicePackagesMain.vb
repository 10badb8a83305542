' Lists the service packages stored in the ItemsMainSalon table for the current application ID and
' lets the user search, add, edit and delete them. Selecting a row stores its ID and name in
' public fields, and only a selection with a positive ID sets booGridClicked. Edit, Delete and
' double-click do nothing until that flag is set. Refilling the list clears the flag. On load the
' form sizes itself, removes placeholder rows, fills the list and the search combo, and then
' applies the security check.
Imports System.Data.SqlServerCe
Imports System.Reflection

Public Class frmServicePackagesMain
    ''' <summary>
    ''' Taken from the selected VDPair's Value each time the selection changes, and used by
    ''' btnDelete as the row ID.
    ''' </summary>
    Public intServicePackageID As Integer
    Public strItemName As String
    ''' <summary>
    ''' Holds "Add", "Edit" or "Delete" and is set before the dialog opens or the delete is
    ''' confirmed.
    ''' </summary>
    Public strButtonClicked As String
    ''' <summary>
    ''' Only becomes True for a selection whose ID is above zero. FillListBox resets it, so a refill
    ''' always forces a fresh pick.
    ''' </summary>
    Private booGridClicked As Boolean
    Public strSQL As String
    ''' <summary>
    ''' FillListBox and PopulateCombos declare locals with these same names, which shadow these
    ''' fields inside those methods.
    ''' </summary>
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    Private Sub frmServicePackagesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The second assignment replaces the first. For example, a 1920x1080 frmMain gives a
        ' 1900x912 form.
        Me.Size = New System.Drawing.Size(1932, 1212)
        Me.Size = New Size(frmMain.Width - 20, frmMain.Height - 168)


        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False
        ' DeleteBlankRecords fills the list itself. The FillListBox call that follows then
        ' replaces that list, so the Service Packages query decides what is shown.
        DeleteBlankRecords()
        PauseTime(0)
        ' LIKE '%id%' matches any AppID that contains the current ID. Doubling quotes keeps a
        ' value such as O'Neil inside the literal as O''Neil.
        FillListBox("select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & _
                    Replace(strPublicAppID, "'", "''") & "%' and ItemType='Service Packages' order by ItemName")
        PopulateCombos()
        'SECURITY CHECK
        If strPublicLoginID = "melraVio" Or strPublicLoginID = "admin" Then
            'do nothing; you have access to all modules
        Else
            ' melraVio and admin skip this check, so Add and Delete keep their designer-enabled
            ' state.
            ValidateSecurity()
        End If
    End Sub

    ''' <summary>
    ''' The SQL must return ID and ItemName columns, and each row becomes a VDPair(ID, ItemName). On
    ''' an error the message is logged and the list keeps whatever rows were added before the
    ''' failure.
    ''' </summary>
    Public Sub FillListBox(ByVal SQL As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        'example: FillListBox()

        ListBox1.Items.Clear()
        ' Clearing the items drops the selection, so the flag is reset to match.
        booGridClicked = False

        'Open connection.
        Try
            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand(SQL, cn)

            Dim dr As SqlCeDataReader = cmd.ExecuteReader()

            While dr.Read()
                ListBox1.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
            End While

            dr.Close()
            cn.Close()

        Catch ex As Exception
            ' The logged text looks like "frmServicePackagesMain: FillListBox: <message>".
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Exit Sub
        End Try

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If booGridClicked = False Then
            Exit Sub
        End If

        strButtonClicked = "Edit"
        frmItemsServicePackagesMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The selection becomes Nothing when the list is cleared or refilled.
        If ListBox1.SelectedItem Is Nothing Then
            booGridClicked = False
            Exit Sub
        End If
        intServicePackageID = CType(ListBox1.SelectedItem, VDPair).Value 'to get ID
        strItemName = ListBox1.Text
        ' An ID of zero or below leaves the flag at its previous value.
        If intServicePackageID > 0 Then
            booGridClicked = True
        End If
    End Sub

    ''' <summary>
    ''' Only records the mode and opens no dialog.
    ''' </summary>
    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes rows whose ItemName is an asterisk followed by the login ID. For login admin that is
    ''' '*admin'.
    ''' </summary>
    Public Sub DeleteBlankRecords()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        'example: DeleteBlankRecords()

        strSQL = "DELETE FROM ItemsMainSalon where ItemName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        ' The second argument labels the call as "frmServicePackagesMain:DeleteBlankRecords".
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)
        FillListBox("select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & _
                    Replace(strPublicAppID, "'", "''") & "%' and ItemType='ServicePackagesMain' order by ItemName")

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        frmItemsServicePackagesMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then
            Exit Sub
        End If

        strButtonClicked = "Edit"
        frmItemsServicePackagesMod.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' No delete without a valid selection.
        If booGridClicked = False Then
            Exit Sub
        End If
        strButtonClicked = "Delete"

        ' ListBox1.Text shows the displayed package name, not the ID.
        Dim result As DialogResult = MessageBox.Show("Delete Package " & ListBox1.Text & "?" & vbNewLine, "", _
                          MessageBoxButtons.YesNo)

        If result.Equals(System.Windows.Forms.DialogResult.Yes) Then
            ' The ID is an Integer, so it is concatenated without quotes.
            strSQL = "DELETE FROM ItemsMainSalon where ID=" & intServicePackageID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
            PauseTime(0)
            ' Refilling resets booGridClicked, so another delete needs a new selection.
            FillListBox("select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & _
                        Replace(strPublicAppID, "'", "''") & "%' and ItemType='Service Packages' order by ItemName")
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the same package names as the list, so the dropdown offers existing names as search
    ''' terms.
    ''' </summary>
    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        cmbFind.Items.Clear()

        Try
            strSQL = "select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & _
                       Replace(strPublicAppID, "'", "''") & "%' and ItemType='Service Packages' order by ItemName"

            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, cn)

            Dim dr As SqlCeDataReader = cmd.ExecuteReader()

            While dr.Read()
                cmbFind.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
            End While

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Exit Sub
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        strSQL = "select ID, ItemName from ItemsMainSalon where ItemName like '%" & Replace(cmbFind.Text, "'", "''") & "%' and ItemType='Service Packages' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'"
        ' A partial match on the typed or picked text. Empty text gives '%%', which returns every
        ' package for this application.
        FillListBox("select ID, ItemName from ItemsMainSalon where ItemName like '%" & Replace(cmbFind.Text, "'", "''") & "%' and ItemType='Service Packages' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'")
    End Sub

    Private Sub btnCategoryColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCategoryColors.Click
        frmServiceCategoriesMain.ShowDialog()
    End Sub

    Private Sub ValidateSecurity()
        ' SecurityModifyCheck is followed by a read of booPublicSecurityAllowModify. Only Add and
        ' Delete are switched, and Edit stays as designed.
        SecurityModifyCheck("Packages")
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub
End Class
