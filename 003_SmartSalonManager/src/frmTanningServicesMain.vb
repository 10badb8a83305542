' Lists the tanning-service rows of ItemsMainSalon in a list box and lets the user find and delete
' them or open an add/edit dialog, with Add and Delete enabled according to the login's
' permission. On load it first deletes placeholder rows named "*" plus the login ID, then loads
' the list and the find combo from the same query. Selecting an entry stores its ID and name in
' public fields and sets booGridClicked, which Delete requires, and each list reload clears that
' flag. Add and Edit only record the mode in strButtonClicked before showing frmTanningServicesMod
' modally. Database errors are logged through LogError rather than shown to the user.
Imports System.Data.SqlServerCe

Public Class frmTanningServicesMain
    Inherits System.Windows.Forms.Form

    Public intItemID As Integer
    Public strItemName As String
    Public strButtonClicked As String
    Private booGridClicked As Boolean
    ''' <summary>
    ''' Shared by the query routines, and each assigns it before executing. Its value between calls
    ''' is just the last query built, so it should not be relied on.
    ''' </summary>
    Public strSQL As String
    ''' <summary>
    ''' The delete routines use these fields so their Finally blocks can close the connection, while
    ''' FillListBox and PopulateCombos declare locals with the same names instead.
    ''' </summary>
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    Private Sub frmTanServicesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CancelButton = btnClose
        Me.Text = "Tanning Services"
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()

        booGridClicked = False

        '*************************************************************
        'delete any blank records from DB
        '*************************************************************
        DeleteBlankRecords()
        PauseTime(0)

        ' FillListBox and PopulateCombos each rebuild this same select, so this assignment only
        ' sets the shared field.
        strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Tanning Services' order by ItemName"
        ' DeleteBlankRecords has already reloaded the list, so this fill runs the same query a
        ' second time.
        FillListBox()
        PopulateCombos()

        ' Only melraVio and admin skip the permission check, so Add and Delete keep their designer
        ' default of enabled for them.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If

    End Sub

    Public Sub FillListBox(Optional ByVal strFindSQL As String = "")
        ' populate listbox with database records

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        PauseTime(1)
        ListBox1.Items.Clear()
        ' Clearing may raise no SelectedIndexChanged, so the old selection is dropped here.
        booGridClicked = False

        Try
            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            ' Without strFindSQL the list shows all tanning services sorted by name. The Find
            ' query has no order by clause, so found rows are not sorted by name.
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Tanning Services' order by ItemName"
            ' Find hands in its own select, which replaces the full list.
            If strFindSQL <> "" Then strSQL = strFindSQL
            Dim cmd As New SqlCeCommand(strSQL, cn)

            Dim dr As SqlCeDataReader = cmd.ExecuteReader()

            Do While dr.Read()
                ' Each entry keeps the row ID as its value and the name as its text. Concatenating
                ' with "" turns a NULL ItemName into an empty string.
                ListBox1.Items.Add(New VDPair(dr("ID"), "" & dr("ItemName")))
            Loop

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        strButtonClicked = "Edit"
        ' Opens the dialog modally in Edit mode. strButtonClicked and the intItemID set by the
        ' last selection are public, so the dialog can read both.
        frmTanningServicesMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' SelectedItem is Nothing when the selection clears, and the exception is swallowed,
            ' so intItemID is reset first. Only a positive ID marks a selection as made.
            booGridClicked = False
            intItemID = 0
            intItemID = CInt(CType(ListBox1.SelectedItem, VDPair).Value)
            strItemName = ListBox1.Text
            If intItemID > 0 Then
                booGridClicked = True
            End If
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        frmTanningServicesMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
        frmTanningServicesMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Public Sub DeleteBlankRecords()
        '***************************************************
        'purpose to delete blank, not null records from DB
        '***************************************************
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name

        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(strSQL, cn)
            cn.Open()

            strSQL = "DELETE FROM ItemsMainSalon where ItemName=@ItemName"
            cmd = New SqlCeCommand(strSQL, cn)
            ' Removes only rows whose name is exactly "*" followed by the current login ID, e.g.
            ' "*abc" for login "abc". Placeholders left by other logins stay.
            cmd.Parameters.AddWithValue("@ItemName", "*" & strPublicLoginID)
            cmd.ExecuteNonQuery()

            PauseTime(0)
            ' Reloads the list so the removed rows disappear, which also clears booGridClicked.
            FillListBox()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        Finally
            ' Closing here covers both success and a failed Open or ExecuteNonQuery.
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        frmTanningServicesMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"
        frmTanningServicesMod.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim Response As System.Windows.Forms.DialogResult
        Dim strQuestion As String

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name

        ' Without a positive selected ID, nothing is deleted and no prompt appears. FillListBox
        ' clears the flag, so after a delete the user must select an entry again.
        If Not booGridClicked Then
            Exit Sub
        End If

        strButtonClicked = "Delete"

        strQuestion = "Delete Client " & ListBox1.Text & "?" & vbCrLf

        Response = MessageBox.Show(strQuestion, _
        "", System.Windows.Forms.MessageBoxButtons.YesNo)

        If Response = System.Windows.Forms.DialogResult.Yes Then

            Try
                cn = New SqlCeConnection(strPublicConnectionString)
                cmd = New SqlCeCommand(strSQL, cn)
                cn.Open()

                ' Builds the statement from the stored ID, so for ID 42 it reads "DELETE FROM
                ' ItemsMainSalon where ID=42".
                strSQL = "DELETE FROM ItemsMainSalon where ID=" & intItemID
                cmd = New SqlCeCommand(strSQL, cn)
                cmd.ExecuteNonQuery()

                PauseTime(0)
                FillListBox()
            Catch ex As Exception
                LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
            Finally
                If cn IsNot Nothing Then cn.Close()
            End Try

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name

        cmbFind.Items.Clear()

        Try
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Tanning Services' order by ItemName"
            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)

            Dim dr As SqlCeDataReader = cmd.ExecuteReader()

            Do While dr.Read()
                ' The combo entries mirror the list's initial contents, so the user can pick an
                ' existing name or type part of one.
                cmbFind.Items.Add(New VDPair(dr("ID"), "" & dr("ItemName")))
            Loop

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Matches any name containing the combo text. Single quotes are doubled, so O'Neil becomes
        ' O''Neil inside the literal, and empty text becomes '%%', which matches every
        ' tanning-service row with a non-null name.
        strSQL = "select ID, ItemName from ItemsMainSalon where ItemName like '%" & cmbFind.Text.Replace("'", "''") & "%' and ItemType='Tanning Services'"
        FillListBox(strSQL)
    End Sub

    Private Sub btnServiceCategories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServiceCategories.Click
        frmServiceCategoriesMain.ShowDialog()
    End Sub

    Private Sub ValidateSecurity()
        ' booPublicSecurityAllowModify is read right after the check for "TanSvces". Edit is not
        ' touched here, so it stays as the designer left it even when Add and Delete are disabled.
        SecurityModifyCheck("TanSvces")

        If booPublicSecurityAllowModify = True Then
            Me.btnAdd.Enabled = True
            Me.btnDelete.Enabled = True
        Else
            Me.btnAdd.Enabled = False
            Me.btnDelete.Enabled = False
        End If

    End Sub

End Class
