Imports System.Data.SqlServerCe
''' <summary>
''' Lists this app's services that the employee chosen in frmEmployeesMain does not yet exclude;
''' Add stores each selected one in the app's EmployeesServiceExclusions table.
''' </summary>
Public Class frmEmployeeServiceExclusionsAdd

    Private Sub frmEmployeeServiceExclusionsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        FillListBox()
    End Sub

    Private Sub FillListBox()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        lstServices.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select ID, ItemName from ItemsMainSalon where ItemType='Services' and AppID LIKE @AppID " & _
                "and ID NOT IN (select ServiceID from " & strPublicAppInitials & "EmployeesServiceExclusions where EmployeeID=@EmployeeID) " & _
                "order by ItemName", cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@EmployeeID", frmEmployeesMain.intEmployeeID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                lstServices.Items.Add(New VDPair(dr("ID"), "" & dr("ItemName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If lstServices.SelectedItems.Count = 0 Then Exit Sub
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            For Each item As VDPair In lstServices.SelectedItems
                Dim cmd As New SqlCeCommand("Insert into " & strPublicAppInitials & "EmployeesServiceExclusions (EmployeeID, ServiceID) Values (@EmployeeID, @ServiceID)", cn)
                cmd.Parameters.AddWithValue("@EmployeeID", frmEmployeesMain.intEmployeeID)
                cmd.Parameters.AddWithValue("@ServiceID", CInt(item.Value))
                cmd.ExecuteNonQuery()
            Next
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": btnAdd_Click: " & ex.Message & " ")
        End Try
        frmEmployeeServiceExclusions.FillListBox()
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
