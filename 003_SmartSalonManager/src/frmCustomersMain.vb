Imports System.Data.SqlServerCe
''' <summary>
''' Lists the clients of the current AppID; Add, Edit and double-click open frmCustomersMod,
''' which reads intCustomerID and strButtonClicked from here and refills the list on close.
''' </summary>
Public Class frmCustomersMain

    Public intCustomerID As Integer
    Public strCustomerName, strButtonClicked As String
    Public booGridClicked As Boolean
    Public strSQL As String

    Private Sub frmCustomersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(intPublicResizeWidth, intPublicResizeHeight)
        My.Forms.frmMain.Text = strPublicCaption & " - Client Maintenance"
        booGridClicked = False
        btnEdit.Enabled = False
        DeleteBlankRecords()
        PopulateCombos()
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If
    End Sub

    ''' <summary>
    ''' Fills the list from the given select, which returns ID and FullName.
    ''' </summary>
    Public Sub FillListBox(ByVal SQLStatement As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        strSQL = SQLStatement
        ListBox1.Items.Clear()
        Try
            Dim objConnection As New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()
            Dim objCommand As New SqlCeCommand(SQLStatement, objConnection)
            Dim objDR As SqlCeDataReader = objCommand.ExecuteReader
            Do While objDR.Read
                ListBox1.Items.Add(New VDPair(objDR("ID"), "" & objDR("FullName")))
            Loop
            objDR.Close()
            objConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Removes the placeholder rows GetMainID left for this login ("*" and the login ID) and
    ''' refills the list.
    ''' </summary>
    Public Sub DeleteBlankRecords()
        Dim cn As New SqlCeConnection(strPublicConnectionString)
        Try
            cn.Open()
            Dim cmd As New SqlCeCommand("DELETE from CustomersMain where FullName=@FullName and AppID LIKE @AppID", cn)
            cmd.Parameters.AddWithValue("@FullName", "*" & strPublicLoginID)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": DeleteBlankRecords: " & ex.Message & " ")
        Finally
            cn.Close()
        End Try
        FillListBox("select ID, FullName from CustomersMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by FullName")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            intCustomerID = CInt(CType(ListBox1.SelectedItem, VDPair).Value)
            strCustomerName = ListBox1.Text
            If intCustomerID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If booGridClicked = False Then Exit Sub
        strButtonClicked = "Edit"
        OpenCustomersMod()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        booGridClicked = False
        btnEdit.Enabled = False
        strButtonClicked = "Add"
        OpenCustomersMod()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then Exit Sub
        strButtonClicked = "Edit"
        OpenCustomersMod()
    End Sub

    Private Sub OpenCustomersMod()
        ' frmCustomersMod takes its mode from this form only when no other caller is named.
        strPublicfrmCustomersModCalledFrom = ""
        frmCustomersMod.ShowDialog()
        PopulateCombos()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If booGridClicked = False Then Exit Sub
        strButtonClicked = "Delete"
        Dim result As DialogResult = MessageBox.Show("Delete Item " & ListBox1.Text & "?" & vbCrLf, "", MessageBoxButtons.YesNo)
        If result.Equals(DialogResult.Yes) Then
            ' A client shared with another app only loses this app's ID.
            If AppIDAlreadyExists("CustomersMain", intCustomerID) Then
                RemoveAppID("CustomersMain", intCustomerID)
                If AppIDLength("CustomersMain", intCustomerID) = 0 Then
                    DeleteCustomer()
                End If
            Else
                DeleteCustomer()
            End If
        End If
        DeleteBlankRecords()
        PopulateCombos()
        booGridClicked = False
        btnEdit.Enabled = False
    End Sub

    Private Sub DeleteCustomer()
        strSQL = "DELETE FROM CustomersMain where ID=" & intCustomerID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    Private Sub PopulateCombos()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        cmbFind.Items.Clear()
        Try
            Dim objConnection As New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()
            Dim objCommand As New SqlCeCommand("select ID, FullName from CustomersMain where AppID LIKE @AppID order by FullName", objConnection)
            objCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim objDR As SqlCeDataReader = objCommand.ExecuteReader
            Do While objDR.Read
                cmbFind.Items.Add(New VDPair(objDR("ID"), "" & objDR("FullName")))
            Loop
            objDR.Close()
            objConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        booGridClicked = False
        btnEdit.Enabled = False
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ListBox1.Items.Clear()
        Try
            Dim objConnection As New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()
            Dim objCommand As New SqlCeCommand("select ID, FullName from CustomersMain where AppID LIKE @AppID and FullName like @Find order by FullName", objConnection)
            objCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            objCommand.Parameters.AddWithValue("@Find", "%" & cmbFind.Text & "%")
            Dim objDR As SqlCeDataReader = objCommand.ExecuteReader
            Do While objDR.Read
                ListBox1.Items.Add(New VDPair(objDR("ID"), "" & objDR("FullName")))
            Loop
            objDR.Close()
            objConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ValidateSecurity()
        SecurityModifyCheck("Clients")
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub
End Class
