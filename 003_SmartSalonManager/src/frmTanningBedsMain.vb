Imports System.Data.SqlServerCe

Public Class frmTanningBedsMain
    Public intBedID As Integer
    Public strBedName As String
    Public strButtonClicked As String
    Private booGridClicked As Boolean
    Public strSQL As String
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    ''' <summary>
    ''' Blank placeholder rows are removed before the list is filled. DeleteBlankRecords already
    ''' refills the list, so FillListBox runs twice on load. Every table name gets
    ''' strPublicAppInitials appended, so each query targets a table named TanningBeds plus that
    ''' suffix.
    ''' </summary>
    Private Sub frmTanningBedsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CancelButton = btnClose
        Me.Text = "Tanning Beds"
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory
        booGridClicked = False
        DeleteBlankRecords()
        PauseTime(0)
        strSQL = "select ID, BedName from TanningBeds" & strPublicAppInitials & " order by BedName"
        FillListBox()
        PopulateCombos()
        ' For any login other than the two listed, ValidateSecurity decides whether Add and Delete
        ' are enabled. For those two logins, the buttons keep their designer state.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If
    End Sub
    ''' <summary>
    ''' Each list item is a VDPair holding the bed ID as its value and the name as its text. An
    ''' empty strFindSQL loads every bed. Errors are only logged, so a failed read can leave the
    ''' list empty or partly filled.
    ''' </summary>
    Public Sub FillListBox(Optional ByVal strFindSQL As String = "")
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        PauseTime(1)
        ListBox1.Items.Clear()
        ' Clearing may raise no SelectedIndexChanged, so the old selection is dropped here.
        booGridClicked = False
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "select ID, BedName from TanningBeds" _
                    & strPublicAppInitials & " order by BedName"
            ' Find hands in its own select, which replaces the full list.
            If strFindSQL <> "" Then strSQL = strFindSQL
            Dim cmd As SqlCeCommand
            cmd = New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' Concatenating with "" turns a null BedName into an empty string, so the item
                ' still gets added.
                ListBox1.Items.Add(New VDPair(dr("ID"), "" & dr("BedName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        strButtonClicked = "Edit"
        frmTanningBedsMod.ShowDialog()
    End Sub
    ''' <summary>
    ''' The ListBox1.Text value becomes strBedName, and the ID goes into intBedID. The flag that
    ''' enables Delete is set only for a positive ID. When nothing is selected, the cast yields
    ''' Nothing and reading Value throws. The Catch then resets both the ID and the flag.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            intBedID = CInt(CType(ListBox1.SelectedItem, VDPair).Value)
            strBedName = ListBox1.Text
            If intBedID > 0 Then
                booGridClicked = True
            End If
        Catch ex As Exception
            intBedID = 0
            booGridClicked = False
        End Try
    End Sub
    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"
        frmTanningBedsMod.ShowDialog()
    End Sub
    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"
        frmTanningBedsMod.ShowDialog()
    End Sub
    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' This removes rows whose name is an asterisk followed by the current login ID. For example,
    ''' login "jdoe" deletes the row named "*jdoe". The list is then reloaded. The connection is
    ''' disposed whether or not the delete succeeded.
    ''' </summary>
    Public Sub DeleteBlankRecords()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        Try
            cn = New SqlCeConnection(strPublicConnectionString)
            cmd = New SqlCeCommand(strSQL, cn)
            cn.Open()
            strSQL = "DELETE FROM TanningBeds" _
                    & strPublicAppInitials _
                    & " where BedName=@BedName"
            cmd = New SqlCeCommand(strSQL, cn)
            ' The name is passed as a parameter, so quotes in the login ID cannot break the
            ' statement.
            cmd.Parameters.AddWithValue("@BedName", "*" & strPublicLoginID)
            cmd.ExecuteNonQuery()
            PauseTime(0)
            FillListBox()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If cn IsNot Nothing Then cn.Dispose()
        End Try
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        frmTanningBedsMod.ShowDialog()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"
        frmTanningBedsMod.ShowDialog()
    End Sub
    ''' <summary>
    ''' Nothing happens unless a bed with a positive ID is selected. A No answer leaves the table
    ''' untouched.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        If booGridClicked = False Then
            Exit Sub
        End If
        strButtonClicked = "Delete"
        Dim result As DialogResult = MessageBox.Show("Delete Client " & ListBox1.Text & "?" & vbNewLine, "", MessageBoxButtons.YesNo)
        If result.Equals(DialogResult.Yes) Then
            Try
                cn = New SqlCeConnection(strPublicConnectionString)
                cmd = New SqlCeCommand(strSQL, cn)
                cn.Open()
                ' intBedID is an Integer, so it is concatenated directly without quoting. For ID 7
                ' with initials "XY", the statement is DELETE FROM TanningBedsXY where ID=7.
                strSQL = "DELETE FROM TanningBeds" _
                        & strPublicAppInitials _
                        & " where ID=" _
                        & intBedID
                cmd = New SqlCeCommand(strSQL, cn)
                cmd.ExecuteNonQuery()
                PauseTime(0)
                ' Reloading the list also clears booGridClicked, so a second click on Delete does
                ' nothing until a new bed is picked.
                FillListBox()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Finally
                If cn IsNot Nothing Then cn.Dispose()
            End Try
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills the find combo with every bed, using the same query and VDPair items as the list. It
    ''' runs only once, from Load.
    ''' </summary>
    Private Sub PopulateCombos()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        cmbFind.Items.Clear()
        Try
            strSQL = "select ID, BedName from TanningBeds" _
                  & strPublicAppInitials _
                  & " order by BedName"
            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                cmbFind.Items.Add(New VDPair(dr("ID"), "" & dr("BedName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Single quotes in the typed text are doubled before the text goes into the LIKE pattern. For
    ''' example, O'Brien becomes '%O''Brien%'. Empty text gives '%%', which matches every non-null
    ''' name. FillListBox receives this select in place of its default query.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        strSQL = "select ID, BedName from TanningBeds" _
                    & strPublicAppInitials _
                    & " where BedName like '%" _
                    & Replace(cmbFind.Text, "'", "''") _
                    & "%'"
        FillListBox(strSQL)
    End Sub
    ''' <summary>
    ''' booPublicSecurityAllowModify is read right after SecurityModifyCheck runs for "TanBeds".
    ''' That flag switches Add and Delete together. Edit is not touched here.
    ''' </summary>
    Private Sub ValidateSecurity()
        SecurityModifyCheck("TanBeds")
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub
End Class
