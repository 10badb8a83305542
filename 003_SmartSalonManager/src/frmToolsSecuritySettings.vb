Imports System.Data.SqlServerCe

''' <summary>
''' Module access per login: the "&lt;Module&gt;View" and "&lt;Module&gt;Modify" columns of
''' SecuritySettings that SecurityViewCheck, SecurityModifyCheck and frmMain's
''' CheckSecurityAccess read for the logged-in user. Logins are the employees' LoginIDs.
''' </summary>
Public Class frmToolsSecuritySettings

    Dim strSQL As String
    ''' <summary>
    ''' Each module with whether it has a Modify column as well as a View column.
    ''' </summary>
    Private ReadOnly Modules As String(,) = { _
        {"Appointments", "Y"}, {"Clients", "Y"}, {"ClientID", "N"}, {"Services", "Y"}, {"Packages", "Y"}, _
        {"Employees", "Y"}, {"Products", "Y"}, {"Sales", "Y"}, {"Suppliers", "Y"}, {"Resources", "Y"}, _
        {"ResourceAppts", "Y"}, {"GiftCerts", "Y"}, {"Marketing", "Y"}, {"Online", "Y"}, _
        {"FinancialReports", "N"}, {"OtherReports", "N"}, {"TanAppts", "Y"}, {"TanSvces", "Y"}, _
        {"TanPkgs", "Y"}, {"TanBeds", "Y"}}

    Private Sub frmToolsSecuritySettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        If grdSecurity.Columns.Count = 0 Then
            grdSecurity.Columns.Add("Module", "Module")
            grdSecurity.Columns(0).ReadOnly = True
            grdSecurity.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "View", .HeaderText = "View"})
            grdSecurity.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "Modify", .HeaderText = "Modify"})
        End If
        grdSecurity.Rows.Clear()
        For i As Integer = 0 To Modules.GetUpperBound(0)
            grdSecurity.Rows.Add(Modules(i, 0), False, False)
            grdSecurity.Rows(i).Cells("Modify").ReadOnly = (Modules(i, 1) = "N")
        Next
        FillLoginIDs()
    End Sub

    Private Sub FillLoginIDs()
        cmbLoginID.Items.Clear()
        Try
            strSQL = "select LoginID from EmployeesMain where AppID LIKE @AppID and LoginID <> '' order by LoginID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                If Not cmbLoginID.Items.Contains("" & dr("LoginID")) Then cmbLoginID.Items.Add("" & dr("LoginID"))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbLoginID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLoginID.SelectedIndexChanged
        ReadData()
    End Sub

    ''' <summary>
    ''' A login without a row shows every box cleared.
    ''' </summary>
    Private Sub ReadData()
        For Each Row As DataGridViewRow In grdSecurity.Rows
            Row.Cells("View").Value = False
            Row.Cells("Modify").Value = False
        Next
        Try
            strSQL = "select * from SecuritySettings" & strPublicAppInitials & " where LoginID=@LoginID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@LoginID", cmbLoginID.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                For i As Integer = 0 To Modules.GetUpperBound(0)
                    grdSecurity.Rows(i).Cells("View").Value = IsTrue(dr(Modules(i, 0) & "View"))
                    If Modules(i, 1) = "Y" Then grdSecurity.Rows(i).Cells("Modify").Value = IsTrue(dr(Modules(i, 0) & "Modify"))
                Next
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Function IsTrue(ByVal Value As Object) As Boolean
        Return Not IsDBNull(Value) AndAlso CBool(Value)
    End Function

    ''' <summary>
    ''' Updates the login's row, or adds one with the employee's ID when there is none.
    ''' </summary>
    Private Sub WriteData()
        grdSecurity.EndEdit()
        Dim strColumns As New List(Of String)
        For i As Integer = 0 To Modules.GetUpperBound(0)
            strColumns.Add(Modules(i, 0) & "View")
            If Modules(i, 1) = "Y" Then strColumns.Add(Modules(i, 0) & "Modify")
        Next
        Dim cn As New SqlCeConnection(strPublicConnectionString)
        Try
            Dim cmdCount As New SqlCeCommand("select ID from SecuritySettings" & strPublicAppInitials & " where LoginID=@LoginID", cn)
            cmdCount.Parameters.AddWithValue("@LoginID", cmbLoginID.Text)
            cn.Open()
            Dim dr As SqlCeDataReader = cmdCount.ExecuteReader
            Dim booExists As Boolean = dr.Read
            dr.Close()
            If booExists Then
                strSQL = "Update SecuritySettings" & strPublicAppInitials & " SET " & _
                         String.Join(", ", strColumns.Select(Function(c) c & "=@" & c)) & " where LoginID=@LoginID"
            Else
                strSQL = "Insert into SecuritySettings" & strPublicAppInitials & " (EmployeeID, LoginID, " & String.Join(", ", strColumns) & _
                         ") Values ((select MIN(ID) from EmployeesMain where LoginID=@LoginID), @LoginID, @" & String.Join(", @", strColumns) & ")"
            End If
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@LoginID", cmbLoginID.Text)
            For i As Integer = 0 To Modules.GetUpperBound(0)
                cmd.Parameters.AddWithValue("@" & Modules(i, 0) & "View", If(CBool(grdSecurity.Rows(i).Cells("View").Value), 1, 0))
                If Modules(i, 1) = "Y" Then cmd.Parameters.AddWithValue("@" & Modules(i, 0) & "Modify", If(CBool(grdSecurity.Rows(i).Cells("Modify").Value), 1, 0))
            Next
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            cn.Close()
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If cmbLoginID.Text = "" Then
            MsgBox("Please select a Login ID.")
            Exit Sub
        End If
        WriteData()
        MsgBox("Security settings saved.")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
