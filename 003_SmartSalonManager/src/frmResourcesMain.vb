''' <summary>
''' Lists resource rows from a ResourcesMain table, whose name is suffixed by the application
''' initials, and lets the user add, edit, find or delete them. On load it sizes itself to the main
''' form, purges rows named with an asterisk plus the current login, fills the list and find combo,
''' and applies modify rights. Selecting a list item stores its ID and name in public fields and
''' sets booGridClicked, which the edit, double-click and delete paths require. Each action sets
''' strButtonClicked before any modal frmResourcesMod dialog opens. Every change reloads the list
''' from the database.
''' </summary>
Public Class frmResourcesMain
    Public intResourceID As Integer
    Public intResizeWidth As Integer
    Public intResizeHeight As Integer
    Public strResourceName As String
    Public strButtonClicked As String
    Public booGridClicked As Boolean
    Public strSQL As String

    Private Sub frmResourcesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Size tracks the main form minus fixed margins: a 1024x768 main form gives 1004x600.
        Me.Size = New System.Drawing.Size(frmMain.Width - 20, frmMain.Height - 168)

        frmMain.Text = strPublicCaption & " - Resource Maintenance"

        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory

        booGridClicked = False
        btnEdit.Enabled = False

        ' DeleteBlankRecords already ends with FillListBox, so the list is loaded once here and
        ' again just below.
        DeleteBlankRecords()

        Call PauseTime(0)

        Me.FillListBox()
        Me.PopulateCombos()

        ' Two named logins keep the designer's button states. Every other login goes through
        ' ValidateSecurity, which can disable Add and Delete.
        If strPublicLoginID = "melraVio" Or strPublicLoginID = "admin" Then

        Else
            ValidateSecurity()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds ListBox1 from every row, sorted by name. Each item is a VDPair of ID and name,
    ''' which SelectedIndexChanged casts back to read the ID.
    ''' </summary>
    Public Sub FillListBox()

        PauseTime(1)

        ListBox1.Items.Clear()

        Try

            Dim sSQL As String
            sSQL = "select ID, ResourceName " & _
                   "from ResourcesMain" & strPublicAppInitials & " " & _
                   "order by ResourceName"

            Dim conDB As SqlServerCe.SqlCeConnection
            Dim cmdDB As SqlServerCe.SqlCeCommand
            Dim rdrDB As SqlServerCe.SqlCeDataReader

            conDB = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conDB.Open()
            cmdDB = New SqlServerCe.SqlCeCommand(sSQL, conDB)
            rdrDB = cmdDB.ExecuteReader

            Do While rdrDB.Read
                Dim pair As New VDPair(rdrDB.Item("ID"), rdrDB.Item("ResourceName"))
                ListBox1.Items.Add(pair)
            Loop

            rdrDB.Close()
            conDB.Close()

        Catch ex As Exception
            ' strPublicProcedureName is not set in this method, so the logged procedure name is
            ' whatever an earlier caller last stored.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & Space(1))
        End Try

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        ' Double-clicking does nothing until a selection with a positive ID has set
        ' booGridClicked.
        If booGridClicked = False Then Exit Sub

        strButtonClicked = "Edit"

        frmResourcesMod.ShowDialog()

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try

            ' After Items.Clear the SelectedItem is Nothing, so reading Value raises an exception.
            ' The empty Catch discards it, and the previous ID and name stay in the fields.
            intResourceID = CInt(CType(ListBox1.SelectedItem, VDPair).Value)
            strResourceName = ListBox1.Text

            ' Only a positive ID enables editing. A zero or negative ID leaves booGridClicked and
            ' btnEdit unchanged.
            If intResourceID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        frmResourcesMod.ShowDialog()
    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        strButtonClicked = "Edit"

        If intResourceID > 0 Then
            frmResourcesMod.ShowDialog()
        End If

    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Public Sub DeleteBlankRecords()
        ' Removes rows whose ResourceName is an asterisk followed by the login ID. Doubling quotes
        ' keeps the literal intact, so a login of o'k matches the text *o'k.
        Me.strSQL = "DELETE from ResourcesMain" & _
                     strPublicAppInitials & _
                     " where ResourceName='*" & _
                     Replace(strPublicLoginID, "'", "''") & _
                     "'"
        modDataAccess.RunSQL(Me.strSQL, Me.Name.ToString & ":" & _
                             Reflection.MethodInfo.GetCurrentMethod.Name)
        PauseTime(0)
        FillListBox()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Clearing the selection flags means a stale ID from an earlier click cannot be taken as
        ' an edit target after the dialog closes.
        booGridClicked = False
        btnEdit.Enabled = False

        strButtonClicked = "Add"
        frmResourcesMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then Exit Sub

        strButtonClicked = "Edit"
        frmResourcesMod.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim valid As DialogResult
        Dim strMessage As String
        strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name

        If booGridClicked = False Then Exit Sub

        strButtonClicked = "Delete"

        strMessage = "Delete Item " + ListBox1.Text + "?" & vbCrLf

        valid = MessageBox.Show _
            (strMessage, "", MessageBoxButtons.YesNo)

        ' When the ID is registered in the application-ID list, it is removed from that list
        ' first. The row itself is deleted only if no application IDs remain for it. An
        ' unregistered ID deletes the row directly.
        If valid.Equals(DialogResult.Yes) Then

            If AppIDAlreadyExists("ResourcesMain" & strPublicAppInitials, intResourceID) Then

                RemoveAppID("ResourcesMain" & strPublicAppInitials, intResourceID)

                If AppIDLength("ResourcesMain" & strPublicAppInitials, intResourceID) = 0 Then
                    DeleteResource()
                End If
            Else
                DeleteResource()
            End If

        End If

        ' The list reloads whether or not the user confirmed. The selection flags are reset
        ' because the reloaded list has no selected item.
        FillListBox()

        booGridClicked = False
        btnEdit.Enabled = False

    End Sub

    Private Sub DeleteResource()
        ' The ID comes from the list selection as an Integer, so it is appended as a bare number
        ' without quoting.
        strSQL = "DELETE FROM ResourcesMain" & _
                  strPublicAppInitials & _
                  " where ID=" & _
                  CStr(intResourceID)
        modDataAccess.RunSQL(Me.strSQL, Me.Name.ToString & ":" & _
                             Reflection.MethodInfo.GetCurrentMethod.Name)
        PauseTime(0)
        FillListBox()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the find combo with the same sorted ID/name pairs as the list. It is loaded only at
    ''' startup, so names added later do not appear until the form reopens.
    ''' </summary>
    Private Sub PopulateCombos()
        strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name

        cmbFind.Items.Clear()

        Try

            Dim sSQL As String
            sSQL = "select ID, ResourceName " & _
                   "from ResourcesMain" & strPublicAppInitials & " " & _
                   "order by ResourceName"

            Dim conDB As SqlServerCe.SqlCeConnection
            Dim cmdDB As SqlServerCe.SqlCeCommand
            Dim rdrDB As SqlServerCe.SqlCeDataReader

            conDB = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conDB.Open()
            cmdDB = New SqlServerCe.SqlCeCommand(sSQL, conDB)
            rdrDB = cmdDB.ExecuteReader

            Do While rdrDB.Read
                Dim pair As New VDPair(rdrDB.Item("ID"), rdrDB.Item("ResourceName"))
                cmbFind.Items.Add(pair)
            Loop

            rdrDB.Close()
            conDB.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & Space(1))
        End Try

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click

        booGridClicked = False
        btnEdit.Enabled = False

        FillListBoxFind()
    End Sub

    Public Sub FillListBoxFind()

        ListBox1.Items.Clear()

        Try

            Dim sSQL As String
            ' No ORDER BY clause, so search results are not sorted by name.
            sSQL = "select ID, ResourceName" & _
                   " from ResourcesMain" & _
                   strPublicAppInitials & _
                   " where ResourceName like @Find"

            Dim conDB As SqlServerCe.SqlCeConnection
            Dim cmdDB As SqlServerCe.SqlCeCommand
            Dim rdrDB As SqlServerCe.SqlCeDataReader

            conDB = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conDB.Open()
            cmdDB = New SqlServerCe.SqlCeCommand(sSQL, conDB)
            ' The combo text is wrapped as %text% for a substring match. Empty text becomes % and
            ' matches every non-null name.
            cmdDB.Parameters.AddWithValue("@Find", "%" & cmbFind.Text & "%")
            rdrDB = cmdDB.ExecuteReader

            Do While rdrDB.Read
                Dim pair As New VDPair(rdrDB.Item("ID"), rdrDB.Item("ResourceName"))
                ListBox1.Items.Add(pair)
            Loop

            rdrDB.Close()
            conDB.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & Space(1))
        End Try

    End Sub

    Private Sub ValidateSecurity()

        ' SecurityModifyCheck sets booPublicSecurityAllowModify for the Resources area, and the
        ' next lines read that flag.
        SecurityModifyCheck("Resources")

        If booPublicSecurityAllowModify = True Then
            Me.btnAdd.Enabled = True
            Me.btnDelete.Enabled = True
        Else
            Me.btnAdd.Enabled = False
            Me.btnDelete.Enabled = False
        End If

    End Sub
End Class
