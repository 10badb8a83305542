''' <summary>
''' Edits the name and notes of one resource row, chosen by frmResourcesMain.intResourceID, in the
''' ResourcesMain table whose name is suffixed with strPublicAppInitials. On load, Edit mode reads
''' the existing row into the text boxes; otherwise a new ID comes from GetMainIDNoAppID. Saving is
''' always an UPDATE against that ID. Closing resets the main form's edit state and reloads its
''' list.
''' </summary>
Public Class frmResourcesMod
    Dim intEmployeeID As Integer
    Dim strSQL As String
    Public booAllowModify As Boolean

    Private Sub frmResourcesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmResourcesMain.booGridClicked = False
        frmResourcesMain.btnEdit.Enabled = False
        frmResourcesMain.strSQL = ("select ID, ResourceName from ResourcesMain" & strPublicAppInitials & " order by ResourceName")
        frmResourcesMain.FillListBox()
    End Sub

    Private Sub frmResourcesMod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearFields()
        Me.CancelButton = btnClose

        ' Runs before any new ID is requested, so this form's own new row is not yet present.
        frmResourcesMain.DeleteBlankRecords()

        If frmResourcesMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Resources"
            If frmResourcesMain.strButtonClicked = "Edit" Then
                ReadData()
            End If
        Else
            Me.Text = "Add " & strPublicItemType
            'ADD A ROW (RECORD) TO THE TABLE (DATABASE) AND RETRIEVE IT'S NEW ID.
            frmResourcesMain.intResourceID = GetMainIDNoAppID("ResourcesMain" & strPublicAppInitials, "ResourceName")
        End If

    End Sub

    Private Sub ReadData()
        ' Stored in a shared global so the error log line below can name this method.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        Try
            Dim myCMD As SqlServerCe.SqlCeCommand
            Dim myDR As SqlServerCe.SqlCeDataReader
            Dim strSQL As String = "SELECT * FROM ResourcesMain" & strPublicAppInitials & " where ID=" & frmResourcesMain.intResourceID

            'OPEN CONNECTION
            Dim myConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            myConnection.Open()

            'CREATE AND EXECUTE THE QUERY
            myCMD = New SqlServerCe.SqlCeCommand(strSQL, myConnection)
            myDR = myCMD.ExecuteReader()

            'RETRIEVE THE RESULTS
            If myDR.Read() Then
                ' Concatenating with an empty string turns a DBNull column into "" rather than
                ' failing.
                txtResourceName.Text = "" & myDR.Item("ResourceName")
                txtNotes.Text = "" & myDR.Item("Notes")
            End If

            'CLOSE DATAREADER AND DATABASE CONNECTION
            myDR.Close()
            myConnection.Close()

        Catch ex As Exception
            ' On any failure the boxes keep the empty values set by ClearFields.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Function PassValidations() As Boolean
        ' Defaults to True, so only a name that is empty after trimming fails. For example, "   "
        ' trims to "" and is rejected.
        PassValidations = True

        If Trim(txtResourceName.Text) = "" Then
            PassValidations = False
            MsgBox("Invalid Resource Name.", MsgBoxStyle.Information)
            Exit Function
        End If


    End Function


    Private Sub WriteData()
        strSQL = "Update ResourcesMain" & strPublicAppInitials & " SET "
        ' Doubling single quotes keeps the SQL literal intact, so O'Hara is written as O''Hara.
        strSQL = strSQL & "ResourceName='" & Replace(txtResourceName.Text, "'", "''") & "', "
        ' ResourceType is always overwritten with an empty string.
        strSQL = strSQL & "ResourceType='" & "" & "', "
        strSQL = strSQL & "Notes='" & Replace(txtNotes.Text, "'", "''") & "' "
        strSQL = strSQL & "where ID=" & frmResourcesMain.intResourceID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)

        ' Runs after the row is updated, so the new name is in place when sort order is
        ' recalculated.
        UpdateResourceSortOrder()
    End Sub

    Private Sub ClearFields()
        txtResourceName.Text = ""
        txtNotes.Text = ""
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' If validation fails, nothing is written and the form stays open.
        If PassValidations() Then
            WriteData()
            ClearFields()
            ' FormClosing calls FillListBox again once Close runs.
            frmResourcesMain.FillListBox()
            Me.Close()
        End If
    End Sub

    Private Sub txtResourceName_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResourceName.LostFocus
        ' Cleans the name each time focus leaves the box, before validation can see it.
        txtResourceName.Text = RemoveIllegalCharacters(txtResourceName.Text)
    End Sub
End Class
