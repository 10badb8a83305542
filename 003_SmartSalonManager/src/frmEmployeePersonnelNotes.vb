' Lists, shows, adds, edits and deletes the personnel notes of one note type for one employee,
' taking the employee ID from frmEmployeesMain and the note type and edit permission from
' frmEmployeesMod. The list box holds ID and subject pairs, and picking one sets intNoteID and
' loads that note's subject and details into the text boxes. intNoteID is the state the handlers
' share: Add, Update and Delete all act on it, then refill the list.
Imports System.data.SqlServerCe
Public Class frmEmployeePersonnelNotes
    Dim strSQL As String
    Dim strButtonClicked As String
    ''' <summary>
    ''' ID of the note being edited, with 0 meaning none; it is set by list selection or by Add.
    ''' </summary>
    Dim intNoteID As Integer
    ''' <summary>
    ''' Result of the last Validations call, read by Add and Update straight after the call.
    ''' </summary>
    Dim booPassValidations As Boolean

    Private Sub frmEmployeePersonnelNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClearFields()
        Me.Text = frmEmployeesMod.txtFirstName.Text & " " & frmEmployeesMod.txtLastName.Text & " " & frmEmployeesMod.strNoteType
        Me.CancelButton = btnClose
        FillListBox()

        ' Without modify rights the three editing buttons are disabled, but the list still fills
        ' and selecting a note still shows its text.
        If frmEmployeesMod.booAllowModify = False Then
            Me.btnAdd.Enabled = False
            Me.btnUpdate.Enabled = False
            Me.btnDelete.Enabled = False
        End If

    End Sub
    Private Sub FillListBox()

        Dim cmd As SqlCeCommand
        Dim con As SqlCeConnection
        Dim reader As SqlCeDataReader

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        ' Only notes of the current employee and of the note type shown in the title are listed.
        strSQL = "select * from EmployeePersonnelNotes where NoteType=@NoteType AND EmployeeID = " & frmEmployeesMain.intEmployeeID

        ListBox1.Items.Clear()

        Try
            con = New SqlCeConnection(strPublicConnectionString)
            con.Open()
            cmd = New SqlCeCommand(strSQL, con)
            ' Prefixing "" turns a Nothing note type into an empty string, so the parameter always
            ' gets a string.
            cmd.Parameters.AddWithValue("@NoteType", "" & frmEmployeesMod.strNoteType)
            reader = cmd.ExecuteReader()
            Do While reader.Read() = True
                ' The selection handler reads the pair's Value back as the note ID.
                ListBox1.Items.Add(New VDPair(reader.Item("ID"), reader.Item("Subject")))
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' Errors are logged, not raised, so a failed query leaves the list empty.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub ClearFields()

        txtSubject.Text = ""
        txtDetails.Text = ""

    End Sub
    Private Sub WriteData()

        ' With no note selected or created there is nothing to update.
        If intNoteID = 0 Then Exit Sub

        strSQL = "Update EmployeePersonnelNotes SET "
        strSQL = strSQL & "EmployeeID=" & frmEmployeesMain.intEmployeeID & ", "
        strSQL = strSQL & "Subject='" & Replace(txtSubject.Text, "'", "''") & "', "
        strSQL = strSQL & "Details='" & Replace(txtDetails.Text, "'", "''") & "', "
        ' EmployeeID and NoteType are written too, so the row gets this employee and type even
        ' when it was just created by Add.
        strSQL = strSQL & "NoteType='" & Replace(frmEmployeesMod.strNoteType, "'", "''") & "' "
        strSQL = strSQL & "where ID=" & intNoteID

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        ClearFields()
        PauseTime(0)

        FillListBox()

    End Sub
    Private Sub Validations()

        ' Checks stop at the first failure, so only one message shows; with both boxes blank, only
        ' "Invalid subject." appears.
        booPassValidations = True

        ' Trim makes a subject of only spaces count as empty.
        If Trim(Me.txtSubject.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid subject.")
            Exit Sub
        End If

        If Trim(Me.txtDetails.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid details.")
            Exit Sub
        End If


    End Sub
    Private Sub ReadData()
        Dim strSQL As String

        Try
            strSQL = "select * from EmployeePersonnelNotes where ID=" & intNoteID

            Dim con As New SqlCeConnection(strPublicConnectionString)
            con.Open()
            Dim cmd As New SqlCeCommand(strSQL, con)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            ' If no row has this ID, the text boxes keep their current contents.
            If reader.Read() = True Then
                txtSubject.Text = "" & reader.Item("Subject")
                txtDetails.Text = "" & reader.Item("Details")
            End If
            reader.Close()
            con.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        Validations()
        If booPassValidations = False Then Exit Sub

        ' WriteData only runs an UPDATE, so adding relies on this ID naming a row that the UPDATE
        ' can reach.
        intNoteID = GetMainIDNoAppID("EmployeePersonnelNotes", "Subject")
        WriteData()

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        strButtonClicked = "Update"

        Validations()

        If booPassValidations = True Then
            ' WriteData itself does nothing when no note is selected.
            WriteData()
            ClearFields()
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strButtonClicked = "Delete"
        ' Deletes the note last selected or added; no field validation applies here.
        strSQL = "DELETE FROM EmployeePersonnelNotes where ID=" & intNoteID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        PauseTime(0)
        ClearFields()
        ' Refilling clears the list, which resets intNoteID through the selection handler.
        FillListBox()

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Try
            ' When the list is cleared or nothing is selected, the cast throws and the Catch
            ' resets intNoteID to 0, so no note counts as selected.
            intNoteID = CType(CType(ListBox1.SelectedItem, VDPair).Value, Integer)
            ' Loads the chosen note's subject and details for viewing or editing.
            ReadData()
        Catch ex As Exception
            intNoteID = 0
        End Try

    End Sub
End Class
