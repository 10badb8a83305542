Imports System.Data.SqlServerCe
''' <summary>
''' Read-only key of the service categories of this app, each shown in its appointment colour.
''' </summary>
Public Class frmApptsCategoryReference

    Private Sub frmApptsCategoryReference_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        lvCategories.Items.Clear()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select ID, CategoryName, Color from ServiceCategoriesMain where AppID LIKE @AppID order by CategoryName", cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                Dim item As New ListViewItem(CStr("" & dr("CategoryName")))
                Dim intColor As Integer = CInt(Val("" & dr("Color")))
                item.BackColor = If(intColor = 0, Color.White, Color.FromArgb(intColor))
                lvCategories.Items.Add(item)
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": Load: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
