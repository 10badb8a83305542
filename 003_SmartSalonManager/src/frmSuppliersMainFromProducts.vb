' Lists the suppliers for the current AppID in ListBox1 and lets the user add, edit, delete or
' search them, with frmSuppliersMod shown as a modal dialog for add and edit. Load first deletes
' placeholder rows for the logged-in user, then fills the list and the find combo, then applies
' permission checks. Selection state lives in intSupplierID, strSupplierName and booGridClicked:
' SelectedIndexChanged sets it, while FillListBox, Add and Delete reset it, and Edit and Delete
' depend on it. FillListBox and PopulateCombos each open and close their own SqlCeConnection.
Imports System.Data.SqlServerCe

Public Class frmSuppliersMainFromProducts
    ''' <summary>
    ''' These fields are Public, so the selected supplier and the chosen action (Add, Edit or
    ''' Delete) stay readable from outside this form while frmSuppliersMod is open.
    ''' </summary>
    Public intSupplierID As Integer
    Public strSupplierName As String
    Public strButtonClicked As String
    Public strSQL As String

    ''' <summary>
    ''' This is True only after a list item with an ID above 0 has been selected, and
    ''' btnDelete_Click returns at once while it is False.
    ''' </summary>
    Private booGridClicked As Boolean
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    Private Sub frmSuppliersMainFromProducts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain.Text = strPublicCaption & " - Supplier Maintenance"

        'Hide some form elements
        btnEdit.Enabled = False

        ' The current working directory is stored in a shared global for use elsewhere.
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False

        ' DeleteBlankRecords already refills the list, and the FillListBox call below fills it
        ' again after the half-second pause.
        DeleteBlankRecords()
        Threading.Thread.Sleep(500)

        strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE '%" & strPublicAppID & "%' order by CompanyName"
        FillListBox()
        PopulateCombos()

        '**********************************************************************************************
        '**SECURITY
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ' Only logins outside the two named IDs have Add and Delete gated by ValidateSecurity.
            ValidateSecurity()
        End If
    End Sub
    Public Sub FillListBox(Optional ByVal strFindSQL As String = "")
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name 'Grab current procedure name

        PauseTime(1)
        ListBox1.Items.Clear()
        ' Clearing may raise no SelectedIndexChanged, so the old selection is dropped here.
        booGridClicked = False
        btnEdit.Enabled = False
        Try
            ' The AppID filter is wrapped in % on both sides, so it matches any AppID that
            ' contains strPublicAppID.
            strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE @AppID order by CompanyName"
            ' Find hands in its own select, which replaces the full list.
            If strFindSQL <> "" Then strSQL = strFindSQL

            Dim cmd As SqlCeCommand
            Using cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Using dr As SqlCeDataReader = cmd.ExecuteReader

            Do While dr.Read
                ' VDPair keeps the row ID beside the display name, and SelectedIndexChanged reads
                ' the ID back through Value.
                ListBox1.Items.Add(New VDPair(dr("ID"), CStr(dr("CompanyName"))))
            Loop

            dr.Close()
            End Using
            cn.Close()
            End Using

        Catch ex As Exception
            ' Errors are logged rather than raised, so a failed query leaves the list empty and
            ' Edit disabled.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        strButtonClicked = "Edit"
        frmSuppliersMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' With no selection, such as after Items.Clear, SelectedItem is Nothing and .Value
            ' throws, which the Catch turns into a cleared selection.
            intSupplierID = CType(ListBox1.SelectedItem, VDPair).Value
            strSupplierName = ListBox1.Text
            ' Selecting a supplier with ID 7 sets intSupplierID to 7 and enables Edit, while an ID
            ' of 0 or less leaves the flags as they were.
            If intSupplierID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If

        Catch ex As Exception
            intSupplierID = 0
            booGridClicked = False
            btnEdit.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' These tool strip handlers have no Handles clause, so they only run if they are attached
    ''' elsewhere.
    ''' </summary>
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
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name 'Grab current procedure name

        ' The delete removes rows whose CompanyName is an asterisk followed by the login ID, and
        ' any quote in the login is doubled so it stays inside the string literal.
        strSQL = "DELETE from SuppliersMain where CompanyName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)

        PauseTime(0)
        FillListBox()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        booGridClicked = False
        strButtonClicked = "Add"
        btnEdit.Enabled = False

        frmSuppliersMod.ShowDialog()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"
        frmSuppliersMod.ShowDialog()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name 'Grab current procedure name
        Dim DeleteMsg As String
        Dim DeleteAnswer As DialogResult

        ' Delete needs a real selection, because intSupplierID may otherwise hold a stale or zero
        ' ID.
        If booGridClicked = False Then Exit Sub

        strButtonClicked = "Delete"

        DeleteMsg = "Delete Item " & ListBox1.Text & "?" & vbNewLine
        DeleteAnswer = MessageBox.Show(DeleteMsg, "", MessageBoxButtons.YesNo)
        If DeleteAnswer.Equals(DialogResult.Yes) Then
            strSQL = "DELETE from SuppliersMain where ID=" & intSupplierID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)

            PauseTime(0)
            FillListBox()
        End If

        ' The selection is cleared whether or not the user confirmed, so a second Delete needs a
        ' fresh pick.
        booGridClicked = False
        btnEdit.Enabled = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PopulateCombos()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name 'Grab current procedure name

        cmbFind.Items.Clear()
        Try
            ' Unlike FillListBox, this select has no AppID filter, so the find combo offers every
            ' supplier.
            strSQL = "select ID, CompanyName from SuppliersMain order by CompanyName"
            Dim cmd As SqlCeCommand
            Using cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            Using dr As SqlCeDataReader = cmd.ExecuteReader

            Do While dr.Read
                cmbFind.Items.Add(New VDPair(dr("ID"), CStr(dr("CompanyName"))))
            Loop

            dr.Close()
            End Using
            cn.Close()
            End Using

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Typing O'Hair produces the pattern '%O''Hair%', which matches any company name
        ' containing that text, and the resulting select replaces the AppID-filtered list.
        strSQL = "select ID, CompanyName from SuppliersMain where CompanyName like '%" & Replace(cmbFind.Text, "'", "''") & "%'"
        btnEdit.Enabled = False
        FillListBox(strSQL)
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#Region "Security"
    Private Sub ValidateSecurity()

        ' The Employees permission read through booPublicSecurityAllowModify decides both Add and
        ' Delete, while Edit is not changed here.
        SecurityModifyCheck("Employees")
        'Is security weaker?
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True

        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False

        End If

    End Sub

#End Region

End Class
