Imports System.Data.SqlServerCe
''' <summary>
''' Lists the app's tanning packages; Add, Edit and double-click open frmTanningPackagesMod, which
''' reads strButtonClicked and intPackageID from here and refills the list through strSQL.
''' </summary>
Public Class frmTanningPackagesMain
    Public intPackageID As Integer
    Public strPackageName As String
    Public strButtonClicked As String
    Public strSQL As String
    Private booGridClicked As Boolean

    Private Sub frmTanningPackagesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CancelButton = btnClose
        booGridClicked = False
        btnEdit.Enabled = False
        DeleteBlankRecords()
        PopulateCombos()
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If
    End Sub

    Private Function ListSQL() As String
        Return "select ID, PackageName from TanningPackages" & strPublicAppInitials & " order by PackageName"
    End Function

    ''' <summary>
    ''' Fills the list from strSQL (ID and PackageName), or from every package when it is empty.
    ''' </summary>
    Public Sub FillListBox()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        If "" & strSQL = "" Then strSQL = ListSQL()
        ListBox1.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            Do While dr.Read()
                ListBox1.Items.Add(New VDPair(dr("ID"), "" & dr("PackageName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Public Sub DeleteBlankRecords()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("DELETE FROM TanningPackages" & strPublicAppInitials & " where PackageName=@PackageName", cn)
            cmd.Parameters.AddWithValue("@PackageName", "*" & strPublicLoginID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
        strSQL = ListSQL()
        FillListBox()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            intPackageID = CInt(CType(ListBox1.SelectedItem, VDPair).Value)
            strPackageName = ListBox1.Text
            If intPackageID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If Not booGridClicked Then Exit Sub
        strButtonClicked = "Edit"
        frmTanningPackagesMod.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        booGridClicked = False
        btnEdit.Enabled = False
        strButtonClicked = "Add"
        frmTanningPackagesMod.ShowDialog()
        PopulateCombos()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not booGridClicked Then Exit Sub
        strButtonClicked = "Edit"
        frmTanningPackagesMod.ShowDialog()
        PopulateCombos()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        If Not booGridClicked Then Exit Sub
        strButtonClicked = "Delete"
        Dim Response As DialogResult = MessageBox.Show("Delete Package " & ListBox1.Text & "?" & vbCrLf, "", MessageBoxButtons.YesNo)
        If Response = DialogResult.Yes Then
            strSQL = "DELETE FROM TanningPackages" & strPublicAppInitials & " where ID=" & intPackageID
            RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
            strSQL = ListSQL()
            FillListBox()
            PopulateCombos()
        End If
        booGridClicked = False
        btnEdit.Enabled = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
        cmbFind.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(ListSQL(), cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            Do While dr.Read()
                cmbFind.Items.Add(New VDPair(dr("ID"), "" & dr("PackageName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        booGridClicked = False
        btnEdit.Enabled = False
        ListBox1.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select ID, PackageName from TanningPackages" & strPublicAppInitials & " where PackageName like @Find order by PackageName", cn)
            cmd.Parameters.AddWithValue("@Find", "%" & cmbFind.Text & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            Do While dr.Read()
                ListBox1.Items.Add(New VDPair(dr("ID"), "" & dr("PackageName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString + ": btnFind_Click: " + ex.Message + " ")
        End Try
    End Sub

    Private Sub ValidateSecurity()
        SecurityModifyCheck("TanPkgs")
        btnAdd.Enabled = booPublicSecurityAllowModify
        btnDelete.Enabled = booPublicSecurityAllowModify
    End Sub
End Class
