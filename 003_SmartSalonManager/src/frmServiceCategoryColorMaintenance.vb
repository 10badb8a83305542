Imports System.Data.SqlServerCe
''' <summary>
''' Shows each service category of this app with its appointment colour. A new colour is saved to
''' the category and carried to its services, service packages and appointments, as
''' frmServiceCategoriesMod does; Apply re-colours every appointment from its category.
''' </summary>
Public Class frmServiceCategoryColorMaintenance
    Private intCategoryID As Integer

    Private Sub frmServiceCategoryColorMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        intCategoryID = 0
        picColor.BackColor = Color.White
        FillListBox()
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            SecurityModifyCheck("Services")
            btnChooseColor.Enabled = booPublicSecurityAllowModify
            btnApplyToAppts.Enabled = booPublicSecurityAllowModify
        End If
    End Sub

    Private Sub FillListBox()
        lstCategories.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select ID, CategoryName from ServiceCategoriesMain where AppID LIKE @AppID order by CategoryName", cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                lstCategories.Items.Add(New VDPair(dr("ID"), "" & dr("CategoryName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": FillListBox: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub lstCategories_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCategories.SelectedIndexChanged
        If lstCategories.SelectedItem Is Nothing Then Exit Sub
        intCategoryID = CInt(CType(lstCategories.SelectedItem, VDPair).Value)
        Dim intColor As Integer = CInt(GetCategoryColor(intCategoryID))
        picColor.BackColor = If(intColor = 0, Color.White, Color.FromArgb(intColor))
    End Sub

    Private Sub btnChooseColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseColor.Click
        If intCategoryID = 0 Then
            MsgBox("Select a category first.")
            Exit Sub
        End If
        ColorDialog1.Color = picColor.BackColor
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim intColor As Integer = ColorDialog1.Color.ToArgb
        picColor.BackColor = Color.FromArgb(intColor)
        WriteColor(intCategoryID, intColor)
    End Sub

    Private Sub WriteColor(ByVal CategoryID As Integer, ByVal CategoryColor As Integer)
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("Update ServiceCategoriesMain SET Color=@Color where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@Color", CategoryColor)
            cmd.Parameters.AddWithValue("@ID", CategoryID)
            cmd.ExecuteNonQuery()
            cmd = New SqlCeCommand("Update ItemsMainSalon SET Appointments" & strPublicAppInitials & "Color=@Color " & _
                "where ItemType='Services' and AppID LIKE @AppID and CategoryID=@ID", cn)
            cmd.Parameters.AddWithValue("@Color", CategoryColor)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@ID", CategoryID)
            cmd.ExecuteNonQuery()
            cmd = New SqlCeCommand("Update ItemsMainSalon SET Appointments" & strPublicAppInitials & "Color=@Color " & _
                "where ItemType='Service Packages' and AppID LIKE @AppID and Category=@Category", cn)
            cmd.Parameters.AddWithValue("@Color", CategoryColor)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@Category", "" & GetCategoryName(CategoryID))
            cmd.ExecuteNonQuery()
            cmd = New SqlCeCommand("Update " & strPublicAppInitials & "AppointmentsMain SET CellColor=@Color where ServiceCategoryID=@ID", cn)
            cmd.Parameters.AddWithValue("@Color", CategoryColor)
            cmd.Parameters.AddWithValue("@ID", CategoryID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": WriteColor: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnApplyToAppts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyToAppts.Click
        Me.Cursor = Cursors.WaitCursor
        For Each item As VDPair In lstCategories.Items
            WriteColor(CInt(item.Value), CInt(GetCategoryColor(CInt(item.Value))))
        Next
        Me.Cursor = Cursors.Default
        MsgBox("Appointment colors updated.")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
