' Shows the line items of one sale from the SalesItems table of a SQL Server Compact database in a
' grid, with a total label, and lets radio buttons narrow both to one item type. Each handler
' writes a matching pair of queries into strSQL and strTotalSQL, then calls FillDataGrid and
' GetTotal, which run whatever those fields hold. The sale is chosen by
' frmCustomersPurchases.intSalesID, read each time a query is built, so it must be set before this
' form loads or a filter changes.
Imports System.Data.SqlServerCe

Public Class frmCustomersPurchasesDetail
    Dim intCurrentRowIndex As Integer
    Dim intCurrentRowDBID As Integer
    Dim intVisitID As Integer
    ''' <summary>
    ''' Grid query set by the load and radio handlers; FillDataGrid runs it as is, so it must be
    ''' assigned before that call.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Single-row SUM query rewritten alongside strSQL so the label matches the rows shown.
    ''' </summary>
    Dim strTotalSQL As String

    Private Sub frmCustomersPurchasesDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Escape closes the form through btnClose.
        Me.CancelButton = btnClose
        ' Setting Checked raises radAll_CheckedChanged only if the value changes; the lines below
        ' fill the grid and total in any case.
        radAll.Checked = True
        strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where SalesID=" & _
            frmCustomersPurchases.intSalesID
        strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where SalesID=" & frmCustomersPurchases.intSalesID
        FillDataGrid()
        GetTotal()
    End Sub

    ''' <summary>
    ''' Loads the result of strSQL into a new DataSet and binds its first table to the grid; on any
    ''' error it logs the form and method name with the message and clears the grid, so rows from an
    ''' earlier filter are not left on view.
    ''' </summary>
    Sub FillDataGrid()
        Try
            PauseTime(1)
            Dim strSQLCmd As SqlCeCommand
            Dim connection As New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
            strSQLCmd = connection.CreateCommand
            With strSQLCmd
                .CommandType = CommandType.Text
                .CommandText = strSQL

            End With
            Dim itemsAdapter As New SqlCeDataAdapter(strSQLCmd)
            Dim itemsDataSet As New DataSet()
            Try
                connection.Open()
                itemsAdapter.Fill(itemsDataSet)
                connection.Close()
            Finally
                ' The connection is disposed whether Fill succeeds or throws; the outer Catch
                ' still handles the error.
                connection.Dispose()
            End Try
            DataGridView1.DataSource = itemsDataSet.Tables(0)
            SetupGrid()
            PauseTime(0)
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            DataGridView1.DataSource = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Indexes follow the select list order ID, ItemCode, ItemName, Qty, Total; ID stays hidden but
    ''' must remain column 0 because the cell click handler reads it there. "C2" shows Total as
    ''' currency with two decimals in the current culture, such as 12.5 as $12.50 under en-US.
    ''' </summary>
    Private Sub SetupGrid()
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).Visible = True
            .Columns(1).Width = 150
            .Columns(2).Visible = True
            .Columns(2).Width = 150
            .Columns(3).Visible = True
            .Columns(3).Width = 75
            .Columns(4).Visible = True
            .Columns(4).Width = 75
            .Columns(4).DefaultCellStyle.Format = "C2"
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With
    End Sub
    ''' <summary>
    ''' Records the clicked row and its hidden database ID; if there is no current row or the ID
    ''' can't be converted to Integer, the ID falls back to 0.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            intCurrentRowIndex = DataGridView1.CurrentRow.Index
            intCurrentRowDBID = DataGridView1(0, intCurrentRowIndex).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each radio handler tests its own Checked state because the button being turned off also
    ''' raises CheckedChanged; without the guard the grid would reload twice per switch.
    ''' </summary>
    Private Sub radAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAll.CheckedChanged
        If radAll.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where SalesID=" & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where SalesID=" & frmCustomersPurchases.intSalesID

            FillDataGrid()
            GetTotal()
        End If
    End Sub

    ''' <summary>
    ''' The ItemType literal must match the stored text exactly; the same holds for each filter
    ''' below.
    ''' </summary>
    Private Sub radProducts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radProducts.CheckedChanged
        If radProducts.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where ItemType='Products' And SalesID = " & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where ItemType='Products' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            FillDataGrid()
            GetTotal()
        End If
    End Sub

    Private Sub radServices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radServices.CheckedChanged
        If radServices.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where ItemType='Services' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where ItemType='Services' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            FillDataGrid()
            GetTotal()
        End If
    End Sub

    Private Sub radServicePackages_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radServicePackages.CheckedChanged
        If radServicePackages.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where ItemType='Service Packages' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where ItemType='Service Packages' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            FillDataGrid()
            GetTotal()
        End If

    End Sub

    Private Sub radGiftCertificates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGiftCertificates.CheckedChanged
        If radGiftCertificates.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where ItemType='Gift Certificates' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where ItemType='Gift Certificates' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            FillDataGrid()
            GetTotal()
        End If

    End Sub

    ''' <summary>
    ''' SUM returns one row even when no items match, holding NULL; "" &amp; DBNull gives an empty
    ''' string and Val of that is 0, so the label reads Total: 0.00 with two rounding places. A sum
    ''' of 1234.5 with two places shows Total: 1,234.50 under en-US. On error the label keeps its
    ''' previous text.
    ''' </summary>
    Private Sub GetTotal()
        Dim objCmd As SqlCeCommand
        Dim objDR As SqlCeDataReader = Nothing
        Dim connection As SqlCeConnection = Nothing
        Try
            connection = New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
            connection.Open()

            objCmd = New SqlCeCommand(strTotalSQL, connection)
            objDR = objCmd.ExecuteReader

            If objDR.Read Then
                lblTotal.Text = "Total: " & FormatNumber(Val("" & objDR("Total")), intPublicRoundingDecimalPlaces)
            End If
            objDR.Close()
            connection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Closing in Finally covers the path where an exception skipped the closes above.
            If objDR IsNot Nothing Then objDR.Close()
            If connection IsNot Nothing Then connection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The two tanning filters use differently worded values, 'Tanning Services' and 'Tan
    ''' Packages', each matched exactly against ItemType.
    ''' </summary>
    Private Sub radTanSvces_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTanSvces.CheckedChanged
        If radTanSvces.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where ItemType='Tanning Services' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where ItemType='Tanning Services' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            FillDataGrid()
            GetTotal()
        End If
    End Sub

    Private Sub radTanPkgs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTanPkgs.CheckedChanged
        If radTanPkgs.Checked Then
            strSQL = "select ID, ItemCode, ItemName, Qty, TotalPrice as Total from SalesItems where ItemType='Tan Packages' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            strTotalSQL = "select SUM(TotalPrice) as Total from SalesItems where ItemType='Tan Packages' and SalesID=" & _
                frmCustomersPurchases.intSalesID
            FillDataGrid()
            GetTotal()
        End If
    End Sub

End Class
