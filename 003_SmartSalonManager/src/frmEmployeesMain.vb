' Shows the employees of the current application in a list and lets the user find, add, edit or
' delete them through the frmEmployeesMod dialog. On load it purges the login's placeholder rows,
' fills the list and the find combo from EmployeesMain, and, for most logins, enables Add and
' Delete by security check. Selecting a row stores its ID, its name and the flag booGridClicked in
' public fields. Edit and Delete act only when that flag is set, and strButtonClicked is set to
' the mode just before the dialog opens.
Imports System.Data.SqlServerCe
Public Class frmEmployeesMain

    Public intEmployeeID, intResizeWidth, intResizeHeight As Integer
    Public strEmployeeName, strButtonClicked As String
    Public booGridClicked As Boolean
    Public strSQL As String

    Private Sub frmEmployeesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(1932, 1212)
        ' The window is sized from the current screen resolution, 20 pixels narrower and 168
        ' pixels shorter than the screen.
        Me.Size = New Size(intPublicCurrentScreenResWidth - 20, intPublicCurrentScreenResHeight - 168)
        My.Forms.frmMain.Text = strPublicCaption & " - Employee Maintenance"
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False
        btnEdit.Enabled = False
        ' Placeholder rows are purged before the list is filled, so they never show up as
        ' employees.
        DeleteBlankRecords()
        PauseTime(0)
        FillListBox()
        PopulateCombos()
        ' Two hard-coded login IDs skip the security check, so Add and Delete keep their designer
        ' state for them.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ' Validate that users can modify this form
            ValidateSecurity()
        End If
    End Sub
    ''' <summary>
    ''' Loads every employee row whose AppID contains the current application ID, sorted by last
    ''' name. Each row becomes a VDPair of ID and FullName, so the list shows the name and keeps the
    ''' ID for later lookup.
    ''' </summary>
    Public Sub FillListBox()
        PauseTime(1)
        ListBox1.Items.Clear()
        Dim objConnection As SqlCeConnection = Nothing
        Dim objDR As SqlCeDataReader = Nothing
        Try
            Dim objCommand As SqlCeCommand
            Dim strSql As String
            strSql = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
            objConnection = New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()
            objCommand = New SqlCeCommand(strSql, objConnection)
            ' The wildcards on both sides make this a substring match, so a row whose AppID holds
            ' several application IDs still matches the current one.
            objCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            objDR = objCommand.ExecuteReader
            Do While objDR.Read
                ListBox1.Items.Add(New VDPair(objDR("ID"), objDR("FullName")))
            Loop
            objDR.Close()
            objConnection.Close()
        Catch ex As Exception
            ' Errors are logged and the list is left empty or partly filled; nothing is rethrown
            ' to the caller.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' This also runs after the normal close inside Try, so on an exception the reader and
            ' connection are still closed.
            If objDR IsNot Nothing Then objDR.Close()
            If objConnection IsNot Nothing Then objConnection.Close()
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Double-click opens the editor only after a row with a positive ID has been selected.
        If booGridClicked = False Then
            Exit Sub
        End If
        strButtonClicked = "Edit"
        My.Forms.frmEmployeesMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' After the list is cleared, SelectedItem is Nothing and reading .Value throws. The
            ' empty Catch swallows that, so the previous ID and name stay in place.
            intEmployeeID = CType(ListBox1.SelectedItem, VDPair).Value
            strEmployeeName = ListBox1.Text
            ' The edit state is only ever switched on here; other handlers switch it off again.
            If intEmployeeID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        My.Forms.frmEmployeesMod.ShowDialog()
    End Sub
    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
        If intEmployeeID > 0 Then
            My.Forms.frmEmployeesMod.ShowDialog()
        End If
    End Sub
    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Public Sub DeleteBlankRecords()
        ' Matches rows whose FullName is an asterisk followed by the login ID, within the current
        ' application. Quotes are doubled so the values stay inside the SQL literals; for example
        ' the login o'neil becomes *o''neil.
        strSQL = "DELETE from EmployeesMain where FullName='*" & Replace(strPublicLoginID, "'", "''") & "' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)
        FillListBox()

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'User wants to add a new employee
        booGridClicked = False
        btnEdit.Enabled = False
        strButtonClicked = "Add"
        My.Forms.frmEmployeesMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then
            Exit Sub
        End If
        strButtonClicked = "Edit"
        My.Forms.frmEmployeesMod.ShowDialog()
    End Sub

    ''' <summary>
    ''' Delete needs a confirmed selection and a Yes from the user. The refresh and state reset at
    ''' the end run whether the answer is Yes or No.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        If booGridClicked = False Then
            Exit Sub
        End If
        Dim result As DialogResult
        Dim strMessage As String
        strButtonClicked = "Delete"
        strMessage = "Delete Item " & ListBox1.Text & "?" & vbCrLf
        result = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
        If result.Equals(DialogResult.Yes) Then
            ' When this check is true, the row first has the current application removed from it.
            ' The row itself is deleted only if AppIDLength then reports zero; otherwise it stays
            ' for the other applications.
            If AppIDAlreadyExists("EmployeesMain", intEmployeeID) Then
                RemoveAppID("EmployeesMain", intEmployeeID)
                If AppIDLength("EmployeesMain", intEmployeeID) = 0 Then
                    DeleteEmployee()
                End If
            Else
                DeleteEmployee()
            End If

        End If
        FillListBox()
        ' The list has been refilled, so the old selection is no longer valid and Edit is switched
        ' off until a new row is picked.
        booGridClicked = False
        btnEdit.Enabled = False
        UpdateEmployeeSortOrder()
    End Sub
    Private Sub DeleteEmployee()
        ' The ID is an Integer, so concatenating it gives a plain numeric literal in the
        ' statement.
        strSQL = "DELETE FROM EmployeesMain where ID=" & intEmployeeID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)
        FillListBox()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub
    ''' <summary>
    ''' Fills the find combo with the same query and sort order as FillListBox, as name and ID
    ''' pairs.
    ''' </summary>
    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim objConnection As SqlCeConnection = Nothing
        Dim objCommand As SqlCeCommand
        Dim objDR As SqlCeDataReader = Nothing
        Dim strSql As String
        cmbFind.Items.Clear()

        Try
            strSql = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
            objConnection = New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()
            objCommand = New SqlCeCommand(strSql, objConnection)
            objCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            objDR = objCommand.ExecuteReader
            Do While objDR.Read
                cmbFind.Items.Add(New VDPair(objDR("ID"), objDR("FullName")))
            Loop
            objDR.Close()
            objConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If objDR IsNot Nothing Then objDR.Close()
            If objConnection IsNot Nothing Then objConnection.Close()
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        booGridClicked = False
        btnEdit.Enabled = False
        FillListBoxFind()
    End Sub
    ''' <summary>
    ''' Refills the list with the employees whose FullName contains the combo text. An empty combo
    ''' gives "%%", which matches every employee of the application. This query has no ORDER BY,
    ''' unlike FillListBox.
    ''' </summary>
    Public Sub FillListBoxFind()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ListBox1.Items.Clear()
        Dim objConnection As SqlCeConnection = Nothing
        Dim objCommand As SqlCeCommand
        Dim objDR As SqlCeDataReader = Nothing
        Dim strSql As String
        Try
            strSql = "select ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID and FullName like @Find"
            objConnection = New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()
            objCommand = New SqlCeCommand(strSql, objConnection)
            objCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            objCommand.Parameters.AddWithValue("@Find", "%" & cmbFind.Text & "%")
            objDR = objCommand.ExecuteReader
            Do While objDR.Read
                ListBox1.Items.Add(New VDPair(objDR("ID"), objDR("FullName")))
            Loop
            objDR.Close()
            objConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If objDR IsNot Nothing Then objDR.Close()
            If objConnection IsNot Nothing Then objConnection.Close()
        End Try
    End Sub
    Private Sub frmEmployeesMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    Private Sub btnDepartments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDepartments.Click
        My.Forms.frmEmployeesDepartmentsMain.ShowDialog()
    End Sub
    ''' <summary>
    ''' Only Add and Delete are gated here; Edit stays controlled by whether a row is selected.
    ''' </summary>
    Private Sub ValidateSecurity()
        ' Validate that users can modify this form
        ' If not, hide add / delete / edit buttons
        SecurityModifyCheck("Employees")
        ' The result is read from the shared booPublicSecurityAllowModify flag, which is read
        ' right after SecurityModifyCheck for the "Employees" area.
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True

        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False

        End If

    End Sub
End Class
