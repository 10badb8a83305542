' Lists reminders from the RemindersMain table, whose name is prefixed by strPublicAppInitials, in
' a list box and a find combo, and lets the user add, edit, find or delete them. Every query goes
' through the shared strSQL field. A handler writes a statement there and then calls FillListBox,
' which runs it only when it is a select of this table and otherwise lists all reminders by name.
' Selecting a list item stores its ID and name in public fields and sets booGridClicked, which
' Delete checks before doing anything. Add and Edit store a mode in strButtonClicked and then open
' frmRemindersMod modally.
Imports System.Data.SqlServerCe

Public Class frmRemindersMain
    Public intReminderID As Integer
    Public strReminderName As String
    Public strButtonClicked As String

    ''' <summary>
    ''' True only while a list item with a positive ID is selected. It is cleared on each refill and
    ''' whenever the selection is cleared.
    ''' </summary>
    Private booGridClicked As Boolean

    Public strSQL As String

    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmRemindersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        Me.Text = "Reminders"
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory
        booGridClicked = False

        ' DeleteBlankRecords refills the list itself, so the list is filled a second time just
        ' below.
        Me.DeleteBlankRecords()

        PauseTime(0)

        strSQL = "select ID, ReminderName from " & strPublicAppInitials & "RemindersMain order by ReminderName"
        Me.FillListBox()

        Me.PopulateCombos()

    End Sub
    Public Sub FillListBox()
        '///--------------
        '/// Populate the ListBox1
        '///--------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        PauseTime(1)
        Me.ListBox1.Items.Clear()
        booGridClicked = False

        ' On any failure the error is logged with the form and procedure names, and the list keeps
        ' whatever rows were added before it.
        Try

            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            ' A select of this table already placed in strSQL (such as the find query) is kept;
            ' any other statement left there falls back to the full list.
            If strSQL Is Nothing OrElse Not strSQL.StartsWith("select ID, ReminderName from " & strPublicAppInitials & "RemindersMain ") Then
                strSQL = "select ID, ReminderName from " & strPublicAppInitials & "RemindersMain order by ReminderName"
            End If

            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, cn)

            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read = True
                ' Each item pairs the ID with the name. Prefixing an empty string turns a null
                ' name into an empty one.
                Me.ListBox1.Items.Add(New VDPair(dr("ID"), "" & dr("ReminderName")))
            Loop

            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        strButtonClicked = "Edit"
        ' The mode is stored before ShowDialog, which blocks until frmRemindersMod closes.
        My.Forms.frmRemindersMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' When the selection is cleared, SelectedItem is Nothing, so the ID and the flag are
            ' reset and Delete does nothing until an item is selected again.
            If Me.ListBox1.SelectedItem Is Nothing Then
                intReminderID = 0
                booGridClicked = False
                Exit Sub
            End If
            ' An item that is not a VDPair throws here, and the empty Catch then leaves the
            ' previous ID in place.
            intReminderID = CType(Me.ListBox1.SelectedItem, VDPair).Value
            strReminderName = Me.ListBox1.Text
            ' Only a positive ID enables Delete. The flag is set back to False only when the
            ' selection is cleared.
            If intReminderID > 0 Then
                booGridClicked = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        My.Forms.frmRemindersMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
        My.Forms.frmRemindersMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Public Sub DeleteBlankRecords()
        '///----------------
        '/// Delete blank or junk records
        '/// This sub ensures that if a user starts entering data for the Add function 
        '/// and then decides to stop and exit, it won't leave blank reminders. 
        '///----------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        ' Removes placeholder rows whose name is an asterisk followed by the login ID, with single
        ' quotes doubled. For login ab'c the condition becomes ReminderName='*ab''c'.
        strSQL = "DELETE FROM " & strPublicAppInitials & "RemindersMain where ReminderName='*" & Replace("" & strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        PauseTime(0)
        ' strSQL now holds the DELETE, so FillListBox falls back to the full list ordered by name.
        Me.FillListBox()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        My.Forms.frmRemindersMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"
        My.Forms.frmRemindersMod.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        '///--------------
        '/// Deletes all associated records in RemintersMain table and RemindersItems
        '///--------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Unless an item with a positive ID is selected, nothing is deleted and no prompt appears.
        If booGridClicked <> True Then
            Exit Sub
        End If

        strButtonClicked = "Delete"
        Dim strMessage As String = "Delete Client " & Me.ListBox1.Text & "?" & vbCrLf
        Dim response As DialogResult = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
        If response.Equals(DialogResult.Yes) Then

            ' Both statements use the same stored ID. For ID 7 the first ends in where ID=7, and
            ' the second removes the RemindersItems rows whose RemindersMainID is 7.
            strSQL = "DELETE FROM " & strPublicAppInitials & "RemindersMain where ID=" & intReminderID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            strSQL = "DELETE FROM " & strPublicAppInitials & "RemindersItems where RemindersMainID=" & intReminderID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            PauseTime(0)
            ' The list refills in full, because strSQL last held a DELETE.
            Me.FillListBox()

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub PopulateCombos()
        '///----------------
        '/// Populates the find combo
        '///----------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Me.cmbFind.Items.Clear()

        Try

            ' This also leaves the full select in the shared strSQL field.
            strSQL = "select ID, ReminderName from " & strPublicAppInitials & "RemindersMain order by ReminderName"

            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read = True
                Me.cmbFind.Items.Add(New VDPair(dr("ID"), "" & dr("ReminderName")))
            Loop
            dr.Close()
            cn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' The typed text is matched anywhere in the name, with single quotes doubled, so ab gives
        ' like '%ab%' and empty text matches every non-null name. There is no order by clause. The
        ' query starts with the prefix that FillListBox checks, so it is run as is.
        strSQL = "select ID, ReminderName from " & strPublicAppInitials & "RemindersMain where ReminderName like '%" & Replace(Me.cmbFind.Text, "'", "''") & "%'"
        Me.FillListBox()
    End Sub
End Class
