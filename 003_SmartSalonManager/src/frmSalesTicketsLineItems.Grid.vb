' Manages the line items of one sales ticket in SQL Server Compact: it adds a typed line item,
' reloads the grid, clears the input fields and returns product quantities to stock.
' strPublicItemType picks both the query and the column layout, and
' frmSalesTicketsMain.intSalesTicketsMainID ties each row to the open ticket. AddItemToGrid must
' call GetLineItemRecordCount first, because that method writes the select into the form-level
' strSQL that the adapter then uses for filling and for its generated insert. FillDataGrid reloads
' the grid for the ticket and then calls SetupGrid and GetTotals. Errors go to LogError with the
' form name and the method name held in strPublicProcedureName.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmSalesTicketsLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared select text. GetLineItemRecordCount writes it, AddItemToGrid reads it for its
    ''' adapter, and FillDataGrid overwrites it with the ticket query. AddPartBackToInventory
    ''' declares its own local of the same name instead.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' AddPartBackToInventory reads this as the item code of the stock row to update.
    ''' </summary>
    Dim strSelectedItemCode As String
    ''' <summary>
    ''' Holds the row being built in AddItemToGrid. Each branch replaces it with a fresh NewRow
    ''' before filling it.
    ''' </summary>
    Private drow As DataRow

    ''' <summary>
    ''' Inserts one line item of the current item type into SalesTicketsItemsSalon and binds the
    ''' grid to the adapter's table.
    ''' </summary>
    Private Sub AddItemToGrid()
        Try
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

            Dim dblDiscountedPrice As Double
            Dim dblTax1 As Double
            Dim dblTax2 As Double
            Dim conn As SqlCeConnection
            Dim da As SqlCeDataAdapter
            Dim cb As SqlCeCommandBuilder
            Dim ds As Object
            ' Val reads leading numeric text and yields 0 for blank or non-numeric input, so an
            ' empty price field becomes 0 rather than an error.
            dblDiscountedPrice = Val(txtDiscountedPrice.Text)
            ' This call is made for its side effects: it sets strSQL for the adapter below and
            ' sets intLineItemRecordCount to 0 or 1.
            GetLineItemRecordCount(strSQL)

            conn = New SqlCeConnection(strPublicConnectionString)
            da = New SqlCeDataAdapter(strSQL, conn)
            ' The command builder derives the insert command from strSQL's select. The column
            ' order of that select therefore defines the indexes that drow uses below.
            cb = New SqlCeCommandBuilder(da)
            ds = New DataSet
            da.Fill(ds, "test1")
            conn.Open()

            ' The grid shows the adapter's table, so each row added below appears in it as soon as
            ' it is added.
            Me.DataGridView1.DataSource = ds.Tables(0)

            ' These taxes are computed on the single discounted price. Only the non-product
            ' branches store them; the Products branch computes its own from the line total.
            If chkTax1.Checked = True Then
                dblTax1 = GetTax1(dblDiscountedPrice)
            End If

            If chkTax2.Checked = True Then
                dblTax2 = GetTax2(dblDiscountedPrice)
            End If
            ' With the count at 0 or 1 this leaves 0 either way, so the loop below runs once and
            ' one call adds one row.
            If intLineItemRecordCount > 0 Then
                intLineItemRecordCount = intLineItemRecordCount - 1
            End If

            For i = 0 To intLineItemRecordCount
                If strPublicItemType = "Products" Then
                    ' Val reads a blank, zero or non-numeric quantity as below 1, and it is
                    ' replaced by 1. For example, 0.5 becomes 1 while 1.5 is kept.
                    If Val(txtQty.Text) < 1 Then
                        txtQty.Text = 1
                    End If

                    ' Indexes follow the Products select: 5 is SinglePrice, 6 TotalPrice, 7 and 8
                    ' the taxes, 9 Cost and 10 Qty. Index 0, the ID, is not set here.
                    drow = ds.Tables(0).NewRow
                    drow(1) = "Products"
                    drow(2) = frmSalesTicketsMain.intSalesTicketsMainID
                    drow(3) = txtItemCode.Text
                    drow(4) = cmbDescription.Text
                    drow(5) = dblDiscountedPrice
                    ' For example, 12.50 at quantity 2 stores 25 as the total.
                    drow(6) = dblDiscountedPrice * Val(txtQty.Text)
                    ' Tax is computed on the line total, the discounted price times the quantity.
                    drow(7) = If(chkTax1.Checked, GetTax1(drow(6)), 0)
                    drow(8) = If(chkTax2.Checked, GetTax2(drow(6)), 0)
                    drow(9) = dblCost
                    drow(10) = Val(txtQty.Text)
                    ds.Tables(0).Rows.Add(drow)
                    ' Each Update sends the new row to the database through the builder's insert
                    ' command.
                    da.Update(ds, "test1")
                ElseIf strPublicItemType = "Services" Then
                    ' Non-product selects put TotalPrice at index 5 and Comments at 6. Here the
                    ' price goes into the total, the technician comments go into 6, and the
                    ' quantity is fixed at 1.
                    drow = ds.Tables(0).NewRow
                    drow(1) = "Services"
                    drow(2) = frmSalesTicketsMain.intSalesTicketsMainID
                    drow(3) = txtItemCode.Text
                    drow(4) = cmbDescription.Text
                    drow(5) = Val(txtDiscountedPrice.Text) * 1
                    drow(6) = strTechComments
                    drow(7) = dblTax1
                    drow(8) = dblTax2
                    drow(9) = dblCost
                    drow(10) = 1
                    ds.Tables(0).Rows.Add(drow)
                    da.Update(ds, "test1")
                ElseIf strPublicItemType = "Tanning Services" Then
                    drow = ds.Tables(0).NewRow
                    drow(1) = "Tanning Services"
                    drow(2) = frmSalesTicketsMain.intSalesTicketsMainID
                    drow(3) = txtItemCode.Text
                    drow(4) = cmbDescription.Text
                    ' Tanning rows take the undiscounted txtPrice, unlike Services and Service
                    ' Packages, which take the discounted price.
                    drow(5) = Val(txtPrice.Text) * 1
                    drow(6) = strTechComments
                    drow(7) = dblTax1
                    drow(8) = dblTax2
                    drow(9) = dblCost
                    drow(10) = 1
                    ds.Tables(0).Rows.Add(drow)
                    da.Update(ds, "test1")
                ElseIf strPublicItemType = "Tan Packages" Then
                    drow = ds.Tables(0).NewRow
                    drow(1) = "Tan Packages"
                    drow(2) = frmSalesTicketsMain.intSalesTicketsMainID
                    drow(3) = txtItemCode.Text
                    drow(4) = cmbDescription.Text
                    drow(5) = Val(txtPrice.Text) * 1
                    drow(6) = strTechComments
                    drow(7) = dblTax1
                    drow(8) = dblTax2
                    drow(9) = dblCost
                    drow(10) = 1
                    ds.Tables(0).Rows.Add(drow)
                    da.Update(ds, "test1")
                ElseIf strPublicItemType = "Gift Certificates" Then
                    drow = ds.Tables(0).NewRow
                    drow(1) = "Gift Certificates"
                    drow(2) = frmSalesTicketsMain.intSalesTicketsMainID
                    drow(3) = txtItemCode.Text
                    drow(4) = cmbDescription.Text
                    ' Gift certificates keep the entered quantity and store price times quantity:
                    ' 20 at quantity 3 gives 60 with Qty 3. The taxes stay those computed on a
                    ' single price.
                    drow(5) = Val(txtDiscountedPrice.Text) * Val(txtQty.Text)
                    drow(6) = strTechComments
                    drow(7) = dblTax1
                    drow(8) = dblTax2
                    drow(9) = dblCost
                    drow(10) = Val(txtQty.Text)
                    ds.Tables(0).Rows.Add(drow)
                    da.Update(ds, "test1")
                ElseIf strPublicItemType = "Service Packages" Then
                    drow = ds.Tables(0).NewRow
                    drow(1) = "Service Packages"
                    drow(2) = frmSalesTicketsMain.intSalesTicketsMainID
                    drow(3) = txtItemCode.Text
                    drow(4) = cmbDescription.Text
                    drow(5) = Val(txtDiscountedPrice.Text) * 1
                    drow(6) = strTechComments
                    drow(7) = dblTax1
                    drow(8) = dblTax2
                    drow(9) = dblCost
                    drow(10) = 1
                    ds.Tables(0).Rows.Add(drow)
                    da.Update(ds, "test1")
                End If
            Next

        Catch ex As Exception
            ' Any failure, including a failed insert, is logged and not rethrown.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Counts with the select built here, which also stays in strSQL for the caller.
    ''' </summary>
    Private Sub GetLineItemRecordCount(ByVal strSQLStatement As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Products are matched by item code across all tickets, and every other type by the
        ' current ticket ID. If the type matches none of these, strSQL keeps its previous text.
        If strPublicItemType = "Products" Then
            strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, SinglePrice, TotalPrice, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Products' and ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "'"
        ElseIf strPublicItemType = "Services" Then
            strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Labor' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
        ElseIf strPublicItemType = "Tanning Services" Then
            strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Tanning Services' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
        ElseIf strPublicItemType = "Tan Packages" Then
            strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Tan Packages' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
        ElseIf strPublicItemType = "Gift Certificates" Then
            strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Gift Certificates' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
        ElseIf strPublicItemType = "Service Packages" Then
            strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Service Packages' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
        End If
        Dim cn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim dtr As SqlCeDataReader
        Try
            ' The reader is read at most once, so the count ends as 0 when the select returns no
            ' row and 1 when it returns any, however many rows match.
            intLineItemRecordCount = 0
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dtr = cmd.ExecuteReader
            If dtr.Read = True Then
                intLineItemRecordCount = intLineItemRecordCount + 1
            End If
            dtr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Clears only the item entry. Quantity, discount, the tax boxes and the totals are left as
    ''' they are.
    ''' </summary>
    Private Sub ClearFieldsForNewPart()
        txtItemCode.Text = ""
        cmbDescription.Text = ""
        txtPrice.Text = FormatNumber2(0)
        txtDiscountedPrice.Text = FormatNumber2(0)
    End Sub
    ''' <summary>
    ''' Resets the whole entry area. Quantity is set to 1 and then to blank, so it ends blank; Val
    ''' reads that as 0, and the Products branch of AddItemToGrid turns it into 1.
    ''' </summary>
    Private Sub ClearFields()
        txtQty.Text = 1
        txtDiscount.Text = 0
        txtItemCode.Text = ""
        cmbDescription.Text = ""
        txtQty.Text = ""
        chkTax1.Checked = False
        chkTax2.Checked = False
        txtPrice.Text = FormatNumber2(0)
        txtDiscountedPrice.Text = FormatNumber2(0)
        strTechComments = ""
        txtSubTotal.Text = FormatNumber2(0)
        txtTotalTax1.Text = FormatNumber2(0)
        txtTotalTax2.Text = FormatNumber2(0)
        txtGrandTotal.Text = FormatNumber2(0)
    End Sub
    ''' <summary>
    ''' Reloads the grid with every line item of the current type on the open ticket, then lets
    ''' SetupGrid and GetTotals work on the new table.
    ''' </summary>
    Private Sub FillDataGrid()
        Try
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

            PauseTime(1)
            DataGridView1.Visible = True
            If strPublicItemType = "Products" Then
                ' The Products select keeps SinglePrice at index 5, while the other types put
                ' TotalPrice at 5 and SinglePrice last. The grid's column layout therefore depends
                ' on the item type.
                strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, SinglePrice, TotalPrice, Tax1, Tax2, Cost, Qty from SalesTicketsItemsSalon where ItemType='Products' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            ElseIf strPublicItemType = "Services" Then
                strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty, SinglePrice from SalesTicketsItemsSalon where ItemType='Services' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            ElseIf strPublicItemType = "Tanning Services" Then
                strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty, SinglePrice from SalesTicketsItemsSalon where ItemType='Tanning Services' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            ElseIf strPublicItemType = "Tan Packages" Then
                strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty, SinglePrice from SalesTicketsItemsSalon where ItemType='Tan Packages' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            ElseIf strPublicItemType = "Gift Certificates" Then
                strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty, SinglePrice from SalesTicketsItemsSalon where ItemType='Gift Certificates' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            ElseIf strPublicItemType = "Service Packages" Then
                strSQL = "select ID, ItemType, SalesTicketsMainID, ItemCode, ItemName, TotalPrice, Comments, Tax1, Tax2, Cost, Qty, SinglePrice from SalesTicketsItemsSalon where ItemType='Service Packages' and SalesTicketsMainID=" & frmSalesTicketsMain.intSalesTicketsMainID
            End If

            Dim cnInventory As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            Dim cmdInventory As SqlCeCommand = cnInventory.CreateCommand()
            cmdInventory.CommandType = CommandType.Text

            ' The inner handler catches only MemberAccessException. Any other failure in the query
            ' jumps to the outer catch, so SetupGrid, PauseTime(0) and GetTotals are skipped.
            Try
                cmdInventory.CommandText = strSQL

                Dim da As SqlCeDataAdapter = New SqlCeDataAdapter(cmdInventory)
                Dim dsInventory As DataSet = New DataSet

                cnInventory.Open()
                da.Fill(dsInventory)
                ' The connection is closed right after Fill, and the grid works on the filled
                ' DataSet rather than a live connection.
                cnInventory.Close()

                DataGridView1.DataSource = dsInventory.Tables(0)

            Catch ex As MemberAccessException
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

            SetupGrid()
            PauseTime(0)
            GetTotals()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Returns stock for the selected product by issuing an update through RunSQL.
    ''' </summary>
    Private Sub AddPartBackToInventory()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        Dim strSQL As String
        strSQL = "Update ItemsMainSalon SET "
        ' Adds the form quantity plus intProductQty to the stock. For example, 2 returned with 10 on
        ' hand writes 12. CDbl throws on empty or non-numeric txtQty, and nothing here catches it.
        strSQL = strSQL & "Quantity=Quantity+" & (CDbl(txtQty.Text) + intProductQty) & " "
        ' Quotes in the code are doubled, so AB'1 is sent as 'AB''1' and stays inside the string
        ' literal.
        strSQL = strSQL & "where ItemType='Products' and ItemCode='" & Replace(strSelectedItemCode, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
End Class
