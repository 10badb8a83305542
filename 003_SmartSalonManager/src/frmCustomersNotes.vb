' A form for the notes of one customer, filtered by application ID and note type and stored in the
' CustomersNotes table. Load works out the customer from the calling form, sets the labels for the
' note type and fills the list with subjects. Selecting a subject stores its row ID in intNoteID
' and loads its text. Add, Update and Delete all act on intNoteID, then clear the boxes and refill
' the list. The fields strSQL and intNoteID are shared across these handlers.
Imports System.Data.SqlServerCe

Public Class frmCustomersNotes
    Dim strSQL As String
    Dim strButtonClicked As String
    Dim intNoteID As Integer
    Dim booPassValidations As Boolean
    Public intCustomerID As Integer

    Private Sub FillListBox()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        ' Quotes in the app ID and note type are doubled so they stay inside the SQL literals.
        ' Ordering by Subject keeps the list alphabetical.
        strSQL = "select * from CustomersNotes where AppID='" & Replace(strPublicAppID, "'", "''") & "' AND NoteType='" & Replace(strPublicNoteType, "'", "''") & "' AND CustomerID = " & intCustomerID & " order by Subject"

        ' The list is cleared first so repeated refills after each edit do not add duplicate
        ' entries.
        Me.ListBox1.Items.Clear()
        Dim dbconnection As SqlCeConnection = Nothing
        Dim dbreader As SqlCeDataReader = Nothing
        Try
            dbconnection = New SqlCeConnection(strPublicConnectionString)
            Dim dbCommand As SqlCeCommand
            dbconnection.Open()
            dbCommand = New SqlCeCommand(strSQL, dbconnection)
            dbreader = dbCommand.ExecuteReader
            While dbreader.Read
                ' Each entry keeps the row ID next to the shown subject, and the selection handler
                ' reads the ID back through Value.
                Me.ListBox1.Items.Add(New VDPair(dbreader("ID"), dbreader("Subject")))
            End While
            dbreader.Close()
            dbconnection.Close()
        Catch ex As Exception
            ' A failure is only logged, so the list may be left empty or partly filled.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' The Finally block disposes the reader and connection whether the query succeeded or
            ' threw.
            If dbreader IsNot Nothing Then dbreader.Dispose()
            If dbconnection IsNot Nothing Then dbconnection.Dispose()
        End Try

    End Sub


    Private Sub frmCustomersNotes_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
    End Sub

    Private Sub frmCustomersNotes_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.CancelButton = Me.btnClose
        ' The shared caller name decides whose customer ID is used. If no listed form matches,
        ' intCustomerID keeps whatever value it already had.
        If strPublicFrmCustomersNotesCalledFrom = "frmCustomersMod" Then
            Me.intCustomerID = frmCustomersMod.intCustomerID
        ElseIf strPublicFrmCustomersNotesCalledFrom = "frmApptsMain" Then
            Me.intCustomerID = frmApptsMain.intCustomerID
        ElseIf strPublicFrmCustomersNotesCalledFrom = "frmResourceApptsMain" Then
            Me.intCustomerID = frmResourceApptsMain.intCustomerID
        End If
        Me.Text = GetCustomerName(Me.intCustomerID) & " " & strPublicNoteType

        ' Only the "Formulas" note type gets the formula labels and a visible Print button.
        If strPublicNoteType = "Formulas" Then
            Me.lblSubject.Text = "Formula Name"
            Me.lblDetails.Text = "Formula Details"
            btnPrint.Visible = True
        Else
            Me.lblSubject.Text = "Title"
            Me.lblDetails.Text = "Details"
            Me.btnPrint.Visible = False
        End If

        '************************************************************************
        'fills the listbox with subjects
        '************************************************************************
        FillListBox()

        '************************************************************************
        'validate security
        '************************************************************************
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ' The two listed login IDs skip the check, so their buttons stay as designed.
            ValidateSecurity()
        End If

    End Sub

    Private Sub ClearFields()
        Me.txtSubject.Text = ""
        Me.txtDetails.Text = ""
    End Sub

    Private Sub WriteData()
        ' Zero means no note is selected, so Update with nothing chosen writes nothing.
        If intNoteID = 0 Then Exit Sub

        strSQL = "Update CustomersNotes SET "
        strSQL = strSQL & "CustomerID=" & intCustomerID & ", "
        strSQL = strSQL & "Subject='" & Replace(Me.txtSubject.Text, "'", "''") & "', "
        strSQL = strSQL & "Details='" & Replace(Me.txtDetails.Text, "'", "''") & "', "
        strSQL = strSQL & "NoteType='" & Replace(strPublicNoteType, "'", "''") & "', "
        strSQL = strSQL & "AppID ='" & Replace(strPublicAppID, "'", "''") & "' "
        ' Every column is rewritten from the current text boxes and shared state, including the
        ' customer, note type and app ID.
        strSQL = strSQL & "where ID=" & intNoteID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod().Name)
        ClearFields()
        PauseTime(0)
        ' The list is refilled so an edited subject appears in its new sorted place.
        FillListBox()

    End Sub

    Private Sub Validations()
        ' The flag starts true. The first empty field sets it false, shows a message and exits, so
        ' only one problem is reported at a time. Trim makes whitespace-only input count as empty.
        Me.booPassValidations = True

        If Trim(Me.txtSubject.Text) = "" Then
            Me.booPassValidations = False
            MsgBox("Invalid subject.")
            Exit Sub
        End If

        If Trim(Me.txtDetails.Text) = "" Then
            Me.booPassValidations = False
            MsgBox("Invalid details.")
            Exit Sub
        End If

    End Sub

    Private Sub ReadData()

        Dim dbconnection As SqlCeConnection = Nothing
        Dim dbreader As SqlCeDataReader = Nothing
        Try
            dbconnection = New SqlCeConnection(strPublicConnectionString)
            Dim dbCommand As SqlCeCommand
            ' This local strSQL hides the field, so loading a note does not overwrite the shared
            ' query text.
            Dim strSQL As String = "select * from CustomersNotes where ID=" & intNoteID

            dbconnection.Open()
            dbCommand = New SqlCeCommand(strSQL, dbconnection)
            dbreader = dbCommand.ExecuteReader

            ' At most one row is read. If the ID no longer exists, the boxes keep their previous
            ' text.
            If dbreader.Read Then
                ' Concatenating with "" turns a DBNull column into an empty string instead of
                ' throwing.
                Me.txtSubject.Text = "" & dbreader("Subject")
                Me.txtDetails.Text = "" & dbreader("Details")
            End If

            dbreader.Close()
            dbconnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If dbreader IsNot Nothing Then dbreader.Dispose()
            If dbconnection IsNot Nothing Then dbconnection.Dispose()
        End Try

    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Me.strButtonClicked = "Add"
        Validations()
        If Me.booPassValidations = False Then Exit Sub

        'add record here....
        intNoteID = GetMainID("CustomersNotes", "Subject")
        ' WriteData only issues an UPDATE, so the new text is stored only if a row with the ID
        ' from GetMainID exists.
        WriteData()
    End Sub

    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click
        Me.strButtonClicked = "Update"
        Validations()
        If Me.booPassValidations = False Then Exit Sub

        'update record here....
        WriteData()

        ClearFields()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Me.strButtonClicked = "Delete"

        ' The note is deleted by the currently selected intNoteID.
        strSQL = "DELETE FROM CustomersNotes where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' and ID=" & intNoteID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod().Name)
        PauseTime(0)
        ClearFields()
        ' Refilling clears the selection, which resets intNoteID to zero through the selection
        ' handler.
        FillListBox()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' After the list is cleared, SelectedItem is Nothing, so no entry is chosen and
            ' intNoteID is reset to zero.
            If ListBox1.SelectedItem Is Nothing Then
                intNoteID = 0
                Exit Sub
            End If
            ' The cast relies on every list item being a VDPair added by FillListBox.
            intNoteID = CType(ListBox1.SelectedItem, VDPair).Value
            ReadData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ValidateSecurity()
        ' When login validation is off, the buttons keep their designed enabled state.
        If booPublicValidateLogin = False Then
            Exit Sub
        End If
        '********************************************************************
        'check modify
        '********************************************************************
        SecurityModifyCheck("Clients")
        ' The modify right for "Clients" enables or disables Add, Update and Delete together.
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnUpdate.Enabled = True
            btnDelete.Enabled = True
            Exit Sub
        Else
            btnAdd.Enabled = False
            btnUpdate.Enabled = False
            btnDelete.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        DisplayHelp("SSClients.pdf")
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' The report form is shown modally, so this form waits until the report closes.
        frmRptCustomersNotes.ShowDialog()
    End Sub
End Class
