' Lists gift certificates from a SQL Server Compact table and lets the user add, edit, find and
' delete them. On load the form removes placeholder rows, fills the list box for the current
' application ID and fills the find combo. Selecting an item stores its ID and name in public
' fields and sets a flag that Edit, Delete and double-click require. Add and Edit open the modify
' dialog with strButtonClicked naming the mode. Find builds its own query and sets booFindClicked
' so the next FillListBox uses that query instead of the default one.
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Public Class frmGiftCertsMain
    Public intGiftCertID As Integer
    Public strGiftCertName As String
    Public strButtonClicked As String
    ''' <summary>
    ''' True only after a list item with an ID above zero is selected; cleared each time the list is
    ''' refilled, so after a refresh Edit and Delete do nothing until the user selects again.
    ''' </summary>
    Private booGridClicked As Boolean
    ''' <summary>
    ''' Set by Find so FillListBox keeps the query already in strSQL; FillListBox clears it at once,
    ''' so it affects one refill only.
    ''' </summary>
    Private booFindClicked As Boolean

    'Database Variables
    Public strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    Private Sub frmGiftCertsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is sized from the main form, 20 pixels narrower and 168 pixels shorter.
        Me.Size = New System.Drawing.Size(frmMain.Width - 20, frmMain.Height - 168)

        frmMain.Text = strPublicCaption & " - Gift Certificates"

        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False

        ' Placeholder rows are removed first so they never appear in the list.
        Call DeleteBlankRecords()
        Call PauseTime(0)

        strSQL = "select ID, GiftCertName from GiftCertsMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by GiftCertName"
        Call FillListBox()
        ' The find combo is filled after the list; users other than the two built-in login IDs
        ' below then get Add and Delete enabled or disabled by their modify permission.
        Call PopulateCombos()

        'Only allow administrator to proceed
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            'Enabled or disable modification tags
            Call ValidateSecurity()
        End If
    End Sub
    Public Sub FillListBox()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader

        ListBox1.Items.Clear()
        booGridClicked = False

        Try

            ' The default query matches AppID by containment, so an AppID of 5 also matches 15 or
            ' 50; single quotes are doubled to keep the SQL literal intact.
            If booFindClicked = False Then
                strSQL = "select ID, GiftCertName from GiftCertsMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by GiftCertName"
            End If
            booFindClicked = False

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader()

            While dr.Read
                ' Each item pairs the row ID with its name; the selection handler reads the ID
                ' back through VDPair.Value.
                ListBox1.Items.Add(New VDPair(dr("ID"), dr("GiftCertName")))
            End While

            dr.Close()
            cn.Close()

        Catch ex As Exception
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Closing again here covers the error path; on success the reader and connection were
            ' already closed above.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If booGridClicked = False Then 'One of the items has not been clicked
            Exit Sub
        End If

        strButtonClicked = "Edit"
        frmGiftCertsMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        ' A non-positive ID leaves booGridClicked unchanged, so such an item cannot be edited or
        ' deleted.
        intGiftCertID = CInt(CType(ListBox1.SelectedItem, VDPair).Value)
        strGiftCertName = ListBox1.Text
        If intGiftCertID > 0 Then booGridClicked = True
    End Sub
    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        frmGiftCertsMod.ShowDialog()
    End Sub
    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
        frmGiftCertsMod.ShowDialog()
    End Sub
    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Public Sub DeleteBlankRecords()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        ' Removes rows whose name is an asterisk followed by the current login ID, for example
        ' login admin deletes the name *admin; the list is refilled afterwards.
        strSQL = "DELETE FROM GiftCertsMain where GiftCertName='" & "*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        Call PauseTime(0)
        Call FillListBox()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        frmGiftCertsMod.ShowDialog()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then 'One of the items has not been clicked
            Exit Sub
        End If

        strButtonClicked = "Edit"
        frmGiftCertsMod.ShowDialog()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Dim strMsg As String
        Dim DlgResults As System.Windows.Forms.DialogResult

        If booGridClicked = False Then 'One of the items has not been clicked
            Exit Sub
        End If

        strButtonClicked = "Delete"
        strMsg = "Delete Gift Cert " & Me.ListBox1.Text & "?" & vbCrLf
        DlgResults = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo)
        If DlgResults.Equals(DialogResult.Yes) Then
            ' The ID comes from the last selection, so the row deleted is the highlighted one; the
            ' list is refilled after a PauseTime of 1.
            strSQL = "DELETE FROM GiftCertsMain where ID=" & intGiftCertID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            Call PauseTime(1)
            Call FillListBox()
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub
    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader

        cmbFind.Items.Clear()
        Try

            ' Unlike FillListBox, this query has no AppID filter, so the combo offers names from
            ' every application.
            strSQL = "select ID, GiftCertName from GiftCertsMain order by GiftCertName"

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader()

            While dr.Read
                cmbFind.Items.Add(New VDPair(dr("ID"), dr("GiftCertName")))
            End While

            dr.Close()
            cn.Close()

        Catch ex As Exception
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Matches any name containing the combo text, for example Spa matches Day Spa Gift; there
        ' is no ORDER BY, so rows come in the order the database returns them.
        strSQL = "select ID, GiftCertName from GiftCertsMain where GiftCertName like '%" & Replace(cmbFind.Text, "'", "''") & "%' and  AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' "
        booFindClicked = True
        Call FillListBox()
    End Sub
    Private Sub ValidateSecurity()
        ' Only Add and Delete follow booPublicSecurityAllowModify as read after this check; Edit
        ' stays enabled either way.
        SecurityModifyCheck("GiftCerts")

        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If

    End Sub
End Class
