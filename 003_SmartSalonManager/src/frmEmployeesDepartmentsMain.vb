' Keeps a list of departments filtered by the current application ID, plus a find box holding
' every department. Load first deletes this user's placeholder rows and then fills both lists.
' Selecting a row sets the public ID and name fields and the booGridClicked flag, which the edit
' and delete buttons rely on. Add and edit only set strButtonClicked and open
' frmEmployeeDepartmentsMod as a modal dialog. Find passes its own query to FillListBox through
' strSQL and strFindText, then clears strFindText.
Imports System.Data.SqlServerCe
Public Class frmEmployeesDepartmentsMain
    ''' <summary>
    ''' Public, and set before the edit dialog opens; it holds the VDPair value of the last selected
    ''' row.
    ''' </summary>
    Public intDepartmentID As Integer
    Public strDepartmentName As String
    ''' <summary>
    ''' In this class it is set to "Add", "Edit" or "Delete" before the matching action runs.
    ''' </summary>
    Public strButtonClicked As String
    Public strSQL As String
    ''' <summary>
    ''' True only after a selection whose ID is above zero; btnDelete does nothing while it is
    ''' False.
    ''' </summary>
    Dim booGridClicked As Boolean
    Private strFindText As String = Nothing

    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmEmployeesDepartmentsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Forms.frmMain.Text = strPublicCaption & " - Department Maintenance"
        btnEdit.Enabled = 0
        strPublicStartupDir = IO.Directory.GetCurrentDirectory

        booGridClicked = False

        ' DeleteBlankRecords refreshes the list itself; FillListBox and PopulateCombos run again
        ' below.
        DeleteBlankRecords()
        System.Threading.Thread.Sleep(500)


        strSQL = "select ID, DepartmentName from DepartmentsMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by DepartmentName"

        Call FillListBox()
        Call PopulateCombos()

    End Sub

    Sub FillListBox()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name()
        Call PauseTime(1)
        ListBox1.Items.Clear()
        ' Clearing the items drops the selection, so the flag is reset to match.
        booGridClicked = False
        Try
            If strFindText Is Nothing Then
                strSQL = "select ID, DepartmentName from DepartmentsMain where AppID LIKE @AppID order by DepartmentName"
            End If
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            If strFindText Is Nothing Then
                ' The app ID is wrapped in % for a contains match; for example, "A1" becomes
                ' "%A1%" and matches any AppID containing A1.
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Else
                ' The caller has already put a query with an @Find parameter into strSQL before
                ' setting strFindText.
                cmd.Parameters.AddWithValue("@Find", "%" & strFindText & "%")
            End If
            Dim rdr As SqlCeDataReader = cmd.ExecuteReader
            Do While rdr.Read
                ListBox1.Items.Add(New VDPair(rdr("ID"), rdr("DepartmentName")))
            Loop
            rdr.Close()
            cn.Close()
        Catch exp As Exception
            ' On a failure the error is logged, and the list keeps only the rows read so far,
            ' possibly none.
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exp.Message & " ")
        End Try
    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        strButtonClicked = "Edit"

        frmEmployeeDepartmentsMod.ShowDialog()

    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' When the list is cleared SelectedItem is Nothing; the selection flag is then reset,
            ' so a row must be picked again before the next delete or edit.
            If ListBox1.SelectedItem Is Nothing Then
                booGridClicked = False
                btnEdit.Enabled = False
                Exit Sub
            End If
            ' The ID comes from the VDPair value, while the name is the text the list shows for
            ' the row.
            intDepartmentID = CType(ListBox1.SelectedItem, VDPair).Value
            strDepartmentName = ListBox1.Text

            ' A row whose ID is zero or less leaves the flag and the Edit button unchanged.
            If intDepartmentID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = 1
            End If
        Catch exp As System.Exception
        End Try
    End Sub
    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"

        frmEmployeeDepartmentsMod.ShowDialog()

    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"

        frmEmployeeDepartmentsMod.ShowDialog()

    End Sub
    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Sub DeleteBlankRecords()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name()
        ' Removes rows named "*" followed by the login ID; for a login such as O'Neil the doubled
        ' quote makes the literal '*O''Neil'.
        strSQL = "DELETE from DepartmentsMain where DepartmentName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodBase.GetCurrentMethod().Name)
        Call PauseTime(0)
        Call FillListBox()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A new add starts with no selection, so a row must be chosen again before a delete.
        booGridClicked = False
        strButtonClicked = "Add"
        btnEdit.Enabled = False

        frmEmployeeDepartmentsMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"

        frmEmployeeDepartmentsMod.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name()
        ' Without a selection the click does nothing.
        If booGridClicked = False Then
        Else
            Dim result As DialogResult
            strButtonClicked = "Delete"
            Dim strMessage As String
            strMessage = "Delete Item " & ListBox1.Text & "?" & vbCrLf
            result = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
            If result = Windows.Forms.DialogResult.Yes Then
                ' The ID is an Integer taken from the selected VDPair, so it is joined into the
                ' SQL as a plain number.
                strSQL = "DELETE from DepartmentsMain where ID=" & intDepartmentID
                RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodBase.GetCurrentMethod().Name)
                Call PauseTime(0)
                Call FillListBox()
            End If
            ' The flag is reset whether the user answers Yes or No, so each delete needs a fresh
            ' selection.
            booGridClicked = False
            btnEdit.Enabled = False
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PopulateCombos()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name()
        cmbFind.Items.Clear()
        Try
            ' Unlike FillListBox, this query has no AppID filter, so the find box lists every
            ' department.
            strSQL = "select ID, DepartmentName from DepartmentsMain order by DepartmentName"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim rdr As SqlCeDataReader = cmd.ExecuteReader
            Do While rdr.Read
                cmbFind.Items.Add(New VDPair(rdr("ID"), rdr("DepartmentName")))
            Loop
            rdr.Close()
            cn.Close()
        Catch exp As Exception
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exp.Message & " ")
        End Try


    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Typed or picked text is used as is; for example, "Hair" becomes "%Hair%" and matches
        ' "Hair Color".
        strFindText = cmbFind.Text
        strSQL = "select ID, DepartmentName from DepartmentsMain where DepartmentName like @Find"
        btnEdit.Enabled = False

        Call FillListBox()
        ' Reset after the fill so that later refreshes go back to the AppID query.
        strFindText = Nothing
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
