Imports System.Data.SqlServerCe

''' <summary>
''' The returned products of the return being edited in frmSalesTicketsReturnsMod
''' (frmSalesTicketsMain.intReturnMainID). Each item is written to ReturnsItems at once; closing
''' recomputes the return's totals through frmSalesTicketsReturnsMod.SumEverything.
''' </summary>
Public Class frmSalesTicketsReturnLineItems

    Dim strSQL As String

    Private Sub frmSalesTicketsReturnLineItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        chkTax1.Text = GetTextSetting("Tax1Name")
        chkTax2.Text = GetTextSetting("Tax2Name")
        chkTax2.Visible = (GetBooleanSetting("SettingsMain", "TwoLevelsTaxation") = True)
        PopulateDescription()
        ClearFields()
        FillDataGrid()
    End Sub

    Private Sub frmSalesTicketsReturnLineItems_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmSalesTicketsReturnsMod.SumEverything()
    End Sub

    Private Sub ClearFields()
        cmbDescription.SelectedIndex = -1
        txtItemCode.Text = ""
        txtPrice.Text = FormatNumber2(0)
        txtQty.Text = "1"
        chkTax1.Checked = False
        chkTax2.Checked = False
        chkReturnToInventory.Checked = True
    End Sub

    Private Sub PopulateDescription()
        cmbDescription.Items.Clear()
        Try
            strSQL = "select ItemName from ItemsMainSalon where ItemType='Products' and AppID LIKE @AppID order by ItemName"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                cmbDescription.Items.Add("" & dr("ItemName"))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbDescription_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDescription.SelectedIndexChanged
        If cmbDescription.SelectedIndex < 0 Then Exit Sub
        Try
            strSQL = "select ItemCode, Price, Tax1, Tax2 from ItemsMainSalon where ItemType='Products' and ItemName=@ItemName and AppID LIKE @AppID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ItemName", cmbDescription.Text)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                txtItemCode.Text = "" & dr("ItemCode")
                txtPrice.Text = FormatNumber2(Val("" & dr("Price")))
                chkTax1.Checked = Not IsDBNull(dr("Tax1")) AndAlso CBool(dr("Tax1"))
                chkTax2.Checked = chkTax2.Visible AndAlso Not IsDBNull(dr("Tax2")) AndAlso CBool(dr("Tax2"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Function Validations() As Boolean
        Validations = False
        If txtItemCode.Text = "" Or cmbDescription.Text = "" Then
            MsgBox("Invalid Item.")
        ElseIf Val(txtQty.Text) <= 0 Then
            MsgBox("Invalid Qty.")
        Else
            Validations = True
        End If
    End Function

    ''' <summary>
    ''' Tax is charged on the line total. The stock is raised when the return is processed
    ''' (frmSalesTicketsReturnCheckOut.AddToInventory), not here.
    ''' </summary>
    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        If Validations() = False Then Exit Sub
        Dim dblQty As Double = Val(txtQty.Text)
        Dim dblSinglePrice As Double = Val(txtPrice.Text)
        Dim dblTotalPrice As Double = Math.Round(dblSinglePrice * dblQty, 2)
        Dim dblTax1 As Double = 0
        Dim dblTax2 As Double = 0
        If chkTax1.Checked Then dblTax1 = GetTax1(dblTotalPrice)
        If chkTax2.Checked Then dblTax2 = GetTax2(dblTotalPrice)
        Try
            strSQL = "Insert into ReturnsItems" & strPublicAppInitials & " (ReturnMainID, CustomerID, ItemType, ItemCode, ItemName, Qty, SinglePrice, " _
                     & "TotalPrice, Tax1, Tax2, TotalPriceWithTax, ReturnToInventory) Values (@ReturnMainID, @CustomerID, 'Products', @ItemCode, " _
                     & "@ItemName, @Qty, @SinglePrice, @TotalPrice, @Tax1, @Tax2, @TotalPriceWithTax, @ReturnToInventory)"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ReturnMainID", frmSalesTicketsMain.intReturnMainID)
            cmd.Parameters.AddWithValue("@CustomerID", frmSalesTicketsMain.intReturnCustomerID)
            cmd.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
            cmd.Parameters.AddWithValue("@ItemName", cmbDescription.Text)
            cmd.Parameters.AddWithValue("@Qty", dblQty)
            cmd.Parameters.AddWithValue("@SinglePrice", dblSinglePrice)
            cmd.Parameters.AddWithValue("@TotalPrice", dblTotalPrice)
            cmd.Parameters.AddWithValue("@Tax1", dblTax1)
            cmd.Parameters.AddWithValue("@Tax2", dblTax2)
            cmd.Parameters.AddWithValue("@TotalPriceWithTax", dblTotalPrice + dblTax1 + dblTax2)
            cmd.Parameters.AddWithValue("@ReturnToInventory", If(chkReturnToInventory.Checked, 1, 0))
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ClearFields()
        FillDataGrid()
    End Sub

    ''' <summary>
    ''' Removes the selected line.
    ''' </summary>
    Private Sub btnDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteItem.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("Please select an item.")
            Exit Sub
        End If
        Dim Row As DataGridViewRow = DataGridView1.CurrentRow
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("DELETE from ReturnsItems" & strPublicAppInitials & " where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", CInt(Row.Cells("ID").Value))
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        FillDataGrid()
    End Sub

    Private Sub FillDataGrid()
        Try
            strSQL = "select ID, ItemCode, ItemName, Qty, SinglePrice, TotalPrice, Tax1, Tax2, ReturnToInventory from ReturnsItems" & strPublicAppInitials _
                     & " where ReturnMainID=@ReturnMainID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@ReturnMainID", frmSalesTicketsMain.intReturnMainID)
            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet
            cn.Open()
            da.Fill(ds)
            cn.Close()
            DataGridView1.DataSource = ds.Tables(0)
            DataGridView1.Columns("ID").Visible = False
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
