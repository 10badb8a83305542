' Shows one customer's sales, newest first, in a grid and lets the user open the detail of one
' chosen sale. Loading the form fills the grid from SalesMain, filtered by the customer ID held on
' frmCustomersMod and by the current app ID. Clicking a cell records that row's hidden sale ID.
' The view button opens frmCustomersPurchasesDetail only when a sale ID has been recorded.
Imports System.Data.SqlServerCe

Public Class frmCustomersPurchases

    Dim intCurrentRowIndex As Integer
    Dim intCurrentRowDBID As Integer
    ''' <summary>
    ''' Public copy of the last clicked sale ID, set together with intCurrentRowDBID.
    ''' </summary>
    Public intSalesID As Integer
    Dim strSQL As String


    Private Sub frmCustomersPurchases_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CancelButton = btnClose
        ' The form is reused, so a sale chosen in an earlier opening (of another client) is forgotten.
        intCurrentRowDBID = 0
        FillDataGrid()
    End Sub


    Public Sub FillDataGrid()
        Try
            ' Paired with PauseTime(0) once the grid has been set up.
            PauseTime(1)
            Dim con As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "select ID, DateOfSale, TotalAmountWithTax as Total, Comments from SalesMain where AppID LIKE @AppID and CustomerID=@CustomerID order by DateOfSale DESC"
            ' Wrapping in % makes LIKE match any AppID that contains strPublicAppID, so "A1" also
            ' matches "XA12".
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("@CustomerID", frmCustomersMod.intCustomerID)
            Dim da As New SqlCeDataAdapter(cmd)
            Dim ds As New DataSet
            con.Open()
            da.Fill(ds)
            con.Close()
            ' Column order in the select fixes the indices used by SetupGrid and the cell click
            ' handler.
            DataGridView1.DataSource = ds.Tables(0)
            SetupGrid()
            PauseTime(0)
        Catch ex As Exception
            ' On failure the error is logged with the form and method name, and the grid keeps its
            ' previous contents.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message() + " ")
        End Try
    End Sub

    Private Sub SetupGrid()
        With Me.DataGridView1
            ' Hidden, but the cell click handler still reads the sale ID from this column.
            .Columns(0).Visible = False  'ID

            .Columns(1).Visible = True   'DateOfSale
            .Columns(1).Width = 75

            .Columns(2).Visible = True   'Total
            .Columns(2).Width = 75
            ' C2 shows currency with two decimals in the current culture.
            .Columns(2).DefaultCellStyle.Format = "C2"
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns(3).Visible = True   'Comments
            .Columns(3).Width = 225

        End With
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Try
            intCurrentRowIndex = DataGridView1.CurrentRow.Index
            ' Any failure here, such as there being no current row, resets the ID to 0, which the
            ' view button treats as no selection.
            intCurrentRowDBID = DataGridView1.Item(0, intCurrentRowIndex).Value
            intSalesID = intCurrentRowDBID
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnViewPurchaseDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPurchaseDetail.Click
        If Not (intCurrentRowDBID = 0) Then
            frmCustomersPurchasesDetail.ShowDialog()
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        DisplayHelp("SSClients.pdf")
    End Sub
End Class
