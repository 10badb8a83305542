' Maintains suppliers: it lists company names for the current AppID in ListBox1, narrows the list
' by a name search from cmbFind, opens frmSuppliersMod for Add or Edit, and deletes the selected
' supplier after a Yes/No prompt. Selecting an item sets intSupplierID, strSupplierName and
' booGridClicked, which Edit, Delete and double-click read; every refill of the list clears that
' selection state. On load, placeholder rows for the login are deleted, then the list and find
' combo are filled, then Add and Delete are set by the security check. On close, the supplier
' combo on frmItemsProductsMod is refreshed when the caller name matches.
Imports System.Data.SqlServerCe
Public Class frmSuppliersMain
    ''' <summary>
    ''' Taken from the selected list entry in SelectedIndexChanged; public, so readable outside this
    ''' form.
    ''' </summary>
    Public intSupplierID As Integer
    Public strSupplierName As String
    Public strButtonClicked, strSQL As String
    ''' <summary>
    ''' True only after a selection with a positive ID; Edit, Delete and double-click do nothing
    ''' while it is False.
    ''' </summary>
    Dim booGridClicked As Boolean
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmSuppliersMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Reloads that form's supplier combo so it shows changes made here.
        If strPublicfrmSuppliersMainCalledFrom = "frmItemsPartsMod" Then
            frmItemsProductsMod.PopulateSupplierCombo()
        End If
    End Sub

    Private Sub frmSuppliersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(intPublicResizeWidth, intPublicResizeHeight)
        frmMain.Text = strPublicCaption & " - Supplier Maintenance"
        btnEdit.Enabled = False
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False
        ' DeleteBlankRecords ends by calling FillListBox, so the list already reflects the
        ' deletion before the load continues.
        DeleteBlankRecords()

        System.Threading.Thread.Sleep(500)

        strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE '%" & strPublicAppID & "%' order by CompanyName"
        FillListBox()
        PopulateCombos()

        ' melraVio and admin skip ValidateSecurity, so Add and Delete keep their designer
        ' state, which is enabled.
        If strPublicLoginID = "melraVio" Or strPublicLoginID = "admin" Then
            'Mod Security is OK
        Else
            ValidateSecurity()
        End If
    End Sub

    Public Sub FillListBox(Optional ByVal strFindSQL As String = "")
        Dim Cmd As SqlCeCommand
        Dim Dr As SqlCeDataReader = Nothing
        Dim Connection As SqlCeConnection = Nothing

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        PauseTime(1)
        ListBox1.Items.Clear()
        ' Clearing may raise no SelectedIndexChanged, so the old selection is dropped here.
        booGridClicked = False
        btnEdit.Enabled = False
        Try
            strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE @AppID order by CompanyName"
            ' Find hands in its own select, which replaces the full list.
            If strFindSQL <> "" Then strSQL = strFindSQL
            Connection = New SqlCeConnection(strPublicConnectionString)
            Connection.Open()
            Cmd = New SqlCeCommand(strSQL, Connection)
            ' The AppID is wrapped in wildcards, so "A1" becomes "%A1%" and any AppID containing
            ' A1 matches, such as "XA12".
            Cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dr = Cmd.ExecuteReader()

            Do While Dr.Read() = True
                ' VDPair holds the ID as Value and the company name as display text;
                ' SelectedIndexChanged reads the ID back through Value.
                ListBox1.Items.Add(New VDPair(Dr("ID"), CStr(Dr("CompanyName"))))
            Loop
            Dr.Close()
            Connection.Close()
        Catch ex As Exception
            ' Errors are logged, not rethrown, so a failed query leaves the list empty after the
            ' Clear above.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Runs on both success and failure, so the reader and connection are closed even when
            ' Open or Read throws.
            If Dr IsNot Nothing Then Dr.Close()
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If booGridClicked = False Then
        Else
            strButtonClicked = "Edit"
            frmSuppliersMod.ShowDialog()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' With no selection, SelectedItem is Nothing and reading Value throws; the Catch
            ' clears booGridClicked and disables Edit.
            intSupplierID = CInt(DirectCast((ListBox1.SelectedItem), VDPair).Value)
            strSupplierName = ListBox1.Text

            ' An ID of 0 or below leaves booGridClicked and Edit as they were, which after a
            ' refill means off.
            If intSupplierID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If
        Catch ex As Exception
            booGridClicked = False
            btnEdit.Enabled = False
        End Try
    End Sub

    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        frmSuppliersMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
        frmSuppliersMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Public Sub DeleteBlankRecords()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' Removes rows named "*" plus the login ID; for login "jdoe" that is CompanyName "*jdoe".
        strSQL = "DELETE from SuppliersMain where CompanyName='*" & strPublicLoginID & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        PauseTime(0)
        FillListBox()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Drops any selection so the Add dialog opens with Edit disabled; the mode string is set
        ' before the modal dialog opens.
        booGridClicked = False
        strButtonClicked = "Add"
        btnEdit.Enabled = False
        frmSuppliersMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then
        Else
            strButtonClicked = "Edit"
            frmSuppliersMod.ShowDialog()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        If booGridClicked = False Then
        Else
            strButtonClicked = "Delete"
            Dim strDeleteString As String

            ' ListBox1.Text is the selected company name, so the prompt names the supplier to be
            ' removed.
            strDeleteString = "Delete Item " & ListBox1.Text & "?" & vbCrLf
            Dim result As DialogResult = MessageBox.Show(strDeleteString, "", MessageBoxButtons.YesNo)
            If (result = DialogResult.Yes) Then
                ' intSupplierID is the one stored by the last SelectedIndexChanged for this
                ' selection.
                strSQL = "DELETE from SuppliersMain where ID=" & CStr(intSupplierID)
                RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                PauseTime(0)
                FillListBox()
            End If
            ' Cleared whether the user answered Yes or No, so a second Delete needs a fresh
            ' selection.
            booGridClicked = False
            btnEdit.Enabled = False
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PopulateCombos()
        Dim Cmd As SqlCeCommand
        Dim Dr As SqlCeDataReader = Nothing
        Dim Connection As SqlCeConnection = Nothing

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        cmbFind.Items.Clear()
        Try
            ' No AppID filter here, so the find combo offers every supplier, not just the listed
            ' ones.
            strSQL = "select ID, CompanyName from SuppliersMain order by CompanyName"
            Connection = New SqlCeConnection(strPublicConnectionString)
            Connection.Open()
            Cmd = New SqlCeCommand(strSQL, Connection)
            Dr = Cmd.ExecuteReader()

            Do While Dr.Read() = True
                cmbFind.Items.Add(New VDPair(Dr("ID"), CStr(Dr("CompanyName"))))
            Loop
            Dr.Close()
            Connection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If Dr IsNot Nothing Then Dr.Close()
            If Connection IsNot Nothing Then Connection.Close()
        End Try

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Single quotes are doubled, so O'Neil becomes O''Neil, and the text may match anywhere in
        ' the name; this select has no AppID filter or ordering.
        strSQL = "select ID, CompanyName from SuppliersMain where CompanyName like '%" & Replace(cmbFind.Text, "'", "''") & "%'"
        btnEdit.Enabled = False
        FillListBox(strSQL)
    End Sub
    Private Sub ValidateSecurity()
        'Database Security
        SecurityModifyCheck("Suppliers")
        ' booPublicSecurityAllowModify is set by SecurityModifyCheck just above; Edit is not
        ' affected by this check.
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

End Class
