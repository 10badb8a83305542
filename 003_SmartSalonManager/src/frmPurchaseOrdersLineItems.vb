' Lets the user enter line items for the purchase order whose ID is held in
' frmPurchaseOrdersMain.intPurchaseOrderID. The user picks a product by code or by name, and a
' lookup in ItemsMainSalon fills the code, name and cost fields. It also sets dblCost and
' booNonInventoriedPart for the next add. Add runs Validations, inserts one row into
' PurchaseOrdersItems through a data adapter and command builder, clears the fields, then reloads
' the grid and the totals. Every query shares the strSQL field and overwrites it, and
' AddItemToGrid depends on GetLineItemRecordCount leaving its select there. Delete removes the row
' whose ID was captured by the last grid click.
#Region " Option Statements "

Option Explicit On

#End Region

#Region " Imports "

Imports System.Data.SqlClient  ' Namespace for connected data mode classes
Imports System.Data.SqlClient.SqlCommand
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlServerCe

#End Region

Public Class frmPurchaseOrdersLineItems

#Region " Declarations "

    ''' <summary>
    ''' Shared by every query method, and each one overwrites it before running. AddItemToGrid
    ''' builds its adapter from the value GetLineItemRecordCount leaves here.
    ''' </summary>
    Dim strSQL As String                        'SQL Commands

    ''' <summary>
    ''' Database ID taken from column 0 of the clicked grid row. A value of 0 means nothing is
    ''' selected, and Delete then does nothing.
    ''' </summary>
    Dim intCurrentRowDBID As Int32              'ID number of current item in list.
    Public intProductQty As Int32
    Dim intOrdersMainID As Int32
    ''' <summary>
    ''' Set by Validations and read straight after by btnAddItem_Click, so it only means something
    ''' right after a Validations call.
    ''' </summary>
    Dim booPassValidations As Boolean           'If true then it passed validations...
    Dim booTaxExempt As Boolean
    ''' <summary>
    ''' True when the last code or name lookup found no matching product. It is written into the
    ''' NoninventoriedPart column of the next row added.
    ''' </summary>
    Dim booNonInventoriedPart As Boolean
    Dim strPartsMarkup As String
    Dim strLaborRate As String
    Dim dblPartsDiscount As Double
    Dim dblLaborDiscount As Double
    Dim dblMarkup1Price As Double
    Dim dblMarkup2Price As Double
    Dim dblMarkup3Price As Double
    Dim dblMarkup4Price As Double
    Dim dblMarkup5Price As Double
    ''' <summary>
    ''' Cost from the last lookup that found a match. It is stored in the Cost column, apart from
    ''' the typed unit price, and keeps its old value when a lookup finds nothing.
    ''' </summary>
    Dim dblCost As Double

    Dim dblSubTotal As Double
    Dim dblTTLTax1 As Double
    Dim dblTTLTax2 As Double
    Dim dblGrandTotal As Double
    Public intCurrentRowIndex As Int32               'ID number of current item in list.

    Public strTechComments As String

    Dim strPartMarkupName1 As String            'Name of the markup prices...
    Dim strPartMarkupName2 As String
    Dim strPartMarkupName3 As String
    Dim strPartMarkupName4 As String
    Dim strPartMarkupName5 As String

    ''' <summary>
    ''' Holds 0 or 1 after GetLineItemRecordCount, because that method reads at most one row.
    ''' </summary>
    Dim intLineItemRecordCount As Int32         'Used for running totals..
    Dim strSelectedItemID As String
    ''' <summary>
    ''' Row being built in AddItemToGrid before it is added to the table.
    ''' </summary>
    Dim drow As DataRow

#End Region

    ''' <summary>
    ''' Val reads the leading number and ignores the rest, so an empty box becomes 1 and "3x"
    ''' becomes 4.
    ''' </summary>
    Private Sub btnQtyAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQtyAdd.Click
        ' Increment quantity by one...
        txtQty.Text = CStr(Val(txtQty.Text) + 1)

    End Sub

    Private Sub btnQtyDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQtyDel.Click
        ' Decrement quantity by one, but not below zero...
        If Val(txtQty.Text) < 1 Then Exit Sub
        ' An empty box or a value such as 0.5 stops at the check above, while 3 becomes 2.
        txtQty.Text = CStr(Val(txtQty.Text) - 1)

    End Sub

    Private Sub frmPurchaseOrdersLineItems_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.CancelButton = btnClose              ' Assign escape to close button...

        ' Core items...
        PopulateCombos()

    End Sub

    Private Sub txtItemCode_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtItemCode.LostFocus

        ' Trimming first means a box holding only spaces counts as empty and starts no lookup.
        txtItemCode.Text = Trim(txtItemCode.Text)
        If txtItemCode.Text = "" Then
            Exit Sub
        End If
        ' Fills the name and cost state when the code matches, otherwise marks the part as
        ' non-inventoried.
        ItemCodePullProductsInfo()
    End Sub

    Private Sub PopulateCombos()
        Try

            ' LIKE with % on both sides matches any AppID that contains the current app ID.
            ' Doubling each quote keeps the value inside the string literal, and only Products
            ' rows are listed.
            strSQL = "select ID, ItemName from ItemsMainSalon where " & _
                         "AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' and " & _
                     "ItemType='Products'"

            ' Create a connection...
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)

            Dim cmd As SqlCeCommand                'Used to run SQL statements.
            Dim reader As SqlCeDataReader          'Used to run SQL statements.

            conn.Open()
            cmd = New SqlCeCommand(strSQL, conn)
            reader = cmd.ExecuteReader()

            ' Read the rows...
            While reader.Read
                ' Items are appended without clearing the list first, so a second call would list
                ' every product twice. The form calls this once, on load.
                cmbItemName.Items.Add(New VDPair(reader("ID"), CStr(reader("ItemName"))))
            End While

            reader.Close()
            conn.Close()

        Catch Exception As Exception
            ' The method name is looked up only on failure and goes into the logged message.
            strPublicProcedureName = System.Reflection. _
                MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try
    End Sub

    Private Sub ItemCodePullProductsInfo()
        strPublicProcedureName = System.Reflection. _
            MethodInfo.GetCurrentMethod.Name()

        Dim conn As SqlCeConnection
        Dim cmd As SqlCeCommand
        Dim reader As SqlCeDataReader
        Try

            ' Matches on the exact ItemCode among Products. Price, Tax1 and Tax2 are selected but
            ' never read below.
            strSQL = "select ItemCode, Price, Tax1, Tax2, " & _
                              "ItemName, Cost " & _
                              "from ItemsMainSalon " & _
                              "where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' and " & _
                              "ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "' and " & _
                              "ItemType='Products'"

            ' Create a connection...
            conn = New SqlCeConnection(strPublicConnectionString)

            conn.Open()
            cmd = New SqlCeCommand(strSQL, conn)
            reader = cmd.ExecuteReader()

            ' Only the first matching row is used.
            If reader.Read Then
                cmbItemName.Text = "" & reader("ItemName")
                txtItemCode.Text = "" & reader("ItemCode")
                ' CDbl throws on a null Cost. The catch then logs it, and booNonInventoriedPart
                ' keeps whatever value it had before.
                dblCost = CDbl(reader("Cost"))
                booNonInventoriedPart = False
            Else
                booNonInventoriedPart = True       'No record of this part found...
            End If

            reader.Close()
            conn.Close()

        Catch Exception As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

    End Sub

    Private Sub cmbItemName_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cmbItemName.LostFocus
        ' The flag is reset first, so an empty name leaves it False instead of carrying over an
        ' earlier miss.
        booNonInventoriedPart = False
        cmbItemName.Text = Trim(cmbItemName.Text)
        If cmbItemName.Text = "" Then
            Exit Sub
        End If
        DescriptionPullProductsInfo()
    End Sub

    Private Sub cmbItemName_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbItemName.SelectedIndexChanged
        booNonInventoriedPart = False
        cmbItemName.Text = Trim(cmbItemName.Text)
        If cmbItemName.Text = "" Then
            Exit Sub
        End If

        ' Unlike the LostFocus handler, picking from the list also sets the quantity to 1 after
        ' the lookup.
        DescriptionPullProductsInfo()
        ' Default quantity to 1...
        txtQty.Text = CStr(1)
    End Sub

    Private Sub DescriptionPullProductsInfo()

        booNonInventoriedPart = False
        strPublicProcedureName = System.Reflection. _
            MethodInfo.GetCurrentMethod.Name()

        Dim myConnection As SqlCeConnection
        Dim myCommand As SqlCeCommand
        Dim myReader As SqlCeDataReader

        booNonInventoriedPart = False
        Try
            ' Get the part number of the items chosen description
            strSQL = "select Price, Tax1, Tax2, ItemCode, " & _
                        "Price, Cost from ItemsMainSalon where " & _
                         "AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' and " & _
                         "ItemName='" & Replace(cmbItemName.Text, "'", "''") & "'"

            ' Create a connection...
            myConnection = New SqlCeConnection(strPublicConnectionString)

            myConnection.Open()
            myCommand = New SqlCeCommand(strSQL, myConnection)
            myReader = myCommand.ExecuteReader()

            ' Unlike the code lookup, this query has no ItemType filter, so any item whose name
            ' matches exactly can supply the code and cost. Only the first row is used.
            If myReader.Read = True Then
                txtItemCode.Text = "" & myReader("ItemCode")
                ' Filling the cost box here means a chosen name preloads the unit price that
                ' AddItemToGrid later reads from the box.
                txtCost.Text = FormatNumber2(Val("" & myReader("Cost")))
                ' Going through the string form turns a null Cost into 0 instead of raising an
                ' error. DBNull gives "" and Val("") is 0.
                dblCost = Val("" & myReader("Cost"))
            Else
                booNonInventoriedPart = True       'No record of this part found...
                booNonInventoriedPart = True       'No record of this part found...
            End If

            myReader.Close()
            myConnection.Close()

        Catch Exception As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

    End Sub

    Private Sub btnAddItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddItem.Click
        ' Validations reports through booPassValidations rather than a return value, so it must
        ' run right before this check.
        Validations()                   'Run validations and clean up data.
        If booPassValidations = False Then
            Exit Sub
        End If
        AddItemToGrid()

        ' ClearFields also zeroes the total boxes. FillDataGrid below refills them through
        ' GetTotals, so this order keeps the totals current.
        ClearFields()                   'Clear all editable fields...

        ClearFieldsForNewProduct()      'Clear certain fields..

        FillDataGrid()

    End Sub

    Private Sub FillDataGrid()

        ' Delay required...
        PauseTime(1)

        ' Re-fill datagrid with data...
        strSQL = "select ID, PurchaseOrderID, ItemCode, " & _
                  "ItemName, SinglePrice, " & _
                  "TotalPrice, PartCondition, Tax1, Tax2, " & _
                  "NoninventoriedPart, OrderClosed, DateClosed, " & _
                  "Cost, Qty " & _
                  "from PurchaseOrdersItems " & _
                  "where PurchaseOrderID=" & frmPurchaseOrdersMain.intPurchaseOrderID

        ' The select is limited to the current purchase order, so the grid shows only this order's
        ' lines. Column 0 is ID, which the cell click handler reads.
        Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
        ' Create a SqlDataAdapter to manage commands and 
        ' populate a DataSet. 
        Dim cmd As SqlCeCommand = cn.CreateCommand()
        cmd.CommandType = CommandType.Text

        ' Only MemberAccessException is caught below. Other failures from opening or filling go up
        ' to the caller and skip the totals.
        Try
            cmd.CommandText = strSQL
            Dim da As SqlCeDataAdapter = New SqlCeDataAdapter(cmd)
            Dim ds As DataSet = New DataSet()
            cn.Open()
            ' Fill runs the command on the open connection and loads a single table, which is then
            ' bound as the grid source.
            da.Fill(ds)
            cn.Close()
            DataGridView1.DataSource = ds.Tables(0)
        Catch Exception As System.MemberAccessException
            strPublicProcedureName = System.Reflection. _
                MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

        ' Delay required...
        PauseTime(0)

        'Compute the invoice totals.
        GetTotals()

    End Sub

    Private Sub ClearFieldsForNewProduct()
        ' Resets the product fields but keeps the quantity, tech comments and total boxes.
        txtItemCode.Text = ""
        cmbItemName.Text = ""
        txtCost.Text = FormatNumber2(0)
        txtTax1.Text = FormatNumber2(0)
        txtTax2.Text = FormatNumber2(0)
    End Sub

    Private Sub ClearFields()
        ' Beyond the product fields, this also empties the quantity, the tech comments and the
        ' four total boxes.
        txtItemCode.Text = ""
        cmbItemName.Text = ""
        txtQty.Text = ""
        txtCost.Text = FormatNumber2(0)
        txtTax1.Text = FormatNumber2(0)
        txtTax2.Text = FormatNumber2(0)
        strTechComments = ""

        txtSubTotal.Text = FormatNumber2(0)
        txtTotalTax1.Text = FormatNumber2(0)
        txtTotalTax2.Text = FormatNumber2(0)
        txtGrandTotal.Text = FormatNumber2(0)
    End Sub

    Private Sub Validations()
        strPublicProcedureName = System.Reflection. _
            MethodInfo.GetCurrentMethod.Name()

        ' These things should always be filled out first, select correct part "MUST" be
        ' first...
        booPassValidations = True

        ' Item description...
        If cmbItemName.Text = "" Then
            ' The name is checked before the code, so when both are empty only the name message
            ' shows.
            booPassValidations = False
            MsgBox("Invalid Item Name.")
            Exit Sub
        End If

        ' Part number...
        If txtItemCode.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.")
            Exit Sub
        End If


    End Sub

    Private Sub AddItemToGrid()

        Try

            ' Unit cost comes from the cost box as typed. dblCost from the last lookup goes to
            ' the Cost column separately.
            Dim dblSinglePrice As Double = Val(txtCost.Text)

            ' Total up line items on this work order...
            GetLineItemRecordCount(strSQL)

            ' GetLineItemRecordCount runs whatever strSQL held on entry, then leaves strSQL as a
            ' select of PurchaseOrdersItems filtered by this ItemCode. The adapter below is built
            ' on that select.
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)

            Dim da As SqlCeDataAdapter = New SqlCeDataAdapter(strSQL, conn)
            ' The command builder derives the insert command from the adapter's select, which is
            ' what lets da.Update write the new row.
            Dim cbs As SqlCeCommandBuilder = New SqlCeCommandBuilder(da)
            Dim dsa As DataSet = New DataSet
            ' Fill opens and closes the connection itself when the connection is closed.
            da.Fill(dsa, "test1")

            conn.Open()

            ' must be before loop to add and update to a dataset...
            DataGridView1.DataSource = dsa.Tables(0)

            ' The count is 0 or 1, and this turns 1 into 0. So the loop runs from 0 to 0 in both
            ' cases and adds exactly one row.
            If intLineItemRecordCount > 0 Then
                intLineItemRecordCount = intLineItemRecordCount - 1
            End If

            Dim i As Int32
            For i = 0 To intLineItemRecordCount
                ' A quantity below 1, including an empty box, is forced to 1 before the line is
                ' priced.
                If Val(txtQty.Text) < 1 Then txtQty.Text = CStr(1)
                ' Columns are filled by the names of the adapter's select. ID is not set here.
                drow = dsa.Tables(0).NewRow
                drow("PurchaseOrderID") = frmPurchaseOrdersMain.intPurchaseOrderID
                drow("ItemCode") = (txtItemCode.Text)
                drow("ItemName") = (cmbItemName.Text)      ' Description of part
                drow("SinglePrice") = (dblSinglePrice)
                ' Line total is the unit price times the quantity, so 2.50 typed with quantity 4
                ' gives 10.
                drow("TotalPrice") = (dblSinglePrice * Val(txtQty.Text))
                drow("PartCondition") = (0)
                drow("NoninventoriedPart") = booNonInventoriedPart    ' True the part is non-inventoried
                ' Both tax columns are stored as 0, so the tax sums gain nothing from rows added
                ' here. The tax boxes are never read.
                drow("Tax1") = (0)
                drow("Tax2") = (0)
                drow("OrderClosed") = False
                ' Stores today's date with the time part at midnight.
                drow("DateClosed") = Now().Date
                drow("Cost") = (dblCost)
                drow("Qty") = Val(txtQty.Text)
                dsa.Tables(0).Rows.Add(drow)

                ' Update sends the new row through the generated insert command.
                da.Update(dsa, "test1")
            Next

        Catch Exception As Exception
            strPublicProcedureName = System.Reflection. _
                MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

    End Sub

    Private Sub GetTotals()
        '---------------------------------------------------------------------
        ' This procedure gets the totals

        dblSubTotal = 0
        dblTTLTax1 = 0
        dblTTLTax2 = 0
        dblGrandTotal = 0

        ' Pull the totals from the line items...
        dblSubTotal = CDbl(GetTotals2())
        dblTTLTax1 = CDbl(GetTotalsTax1())
        dblTTLTax2 = CDbl(GetTotalsTax2())

        dblSubTotal = CDbl(GetTotals2())
        dblTTLTax1 = CDbl(GetTotalsTax1())
        dblTTLTax2 = CDbl(GetTotalsTax2())

        ' The grand total is the subtotal plus both tax sums, so 100 + 5 + 3 gives 108.
        dblGrandTotal = dblSubTotal + (dblTTLTax1 + dblTTLTax2)

        txtSubTotal.Text = FormatNumber2(dblSubTotal)
        txtTotalTax1.Text = FormatNumber2(dblTTLTax1)
        txtTotalTax2.Text = FormatNumber2(dblTTLTax2)
        txtGrandTotal.Text = FormatNumber2(dblGrandTotal)

    End Sub

    Private Function GetTotals2()
        '---------------------------------------------------------------------
        ' This procedure gets the totals

        strPublicProcedureName = System.Reflection. _
           MethodInfo.GetCurrentMethod.Name()

        ' Starts at 0, so a failed query still returns 0 after the error is logged.
        Dim dblTTLAmount As Object = 0
        Try
            strSQL = "select SUM(TotalPrice) as TTLPrice from PurchaseOrdersItems" & _
                     " where PurchaseOrderID = " & frmPurchaseOrdersMain.intPurchaseOrderID
            ' Create a connection...
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)

            Dim cmd As SqlCeCommand                'Used to run SQL statements.
            Dim reader As SqlCeDataReader          'Used to run SQL statements.

            conn.Open()
            cmd = New SqlCeCommand(strSQL, conn)
            reader = cmd.ExecuteReader()

            If reader.Read Then
                ' SUM over no rows is NULL, "" & DBNull gives "", and Val("") is 0. So an order
                ' with no lines totals 0.
                dblTTLAmount = Val("" & reader("TTLPrice")) 'Total amount
            End If

            reader.Close()
            conn.Close()

        Catch Exception As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

        Return dblTTLAmount
    End Function

    Private Function GetTotalsTax1()
        '---------------------------------------------------------------------
        ' This procedure gets the totals

        strPublicProcedureName = System.Reflection. _
           MethodInfo.GetCurrentMethod.Name()

        Dim dblTTLAmount As Object = 0
        Try

            strSQL = "select SUM(Tax1) as TTLTax1 from PurchaseOrdersItems " & _
                     "where PurchaseOrderID = " & frmPurchaseOrdersMain.intPurchaseOrderID

            ' Create a connection...
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)

            Dim cmd As SqlCeCommand                'Used to run SQL statements.
            Dim reader As SqlCeDataReader          'Used to run SQL statements.

            conn.Open()
            cmd = New SqlCeCommand(strSQL, conn)
            reader = cmd.ExecuteReader()

            If reader.Read Then
                ' As with the price sum, an order with no lines gives NULL here, which becomes 0.
                dblTTLAmount = Val("" & reader("TTLTax1")) 'Total amount
            End If

            reader.Close()
            conn.Close()


        Catch Exception As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

        Return dblTTLAmount
    End Function

    Private Function GetTotalsTax2()
        '---------------------------------------------------------------------
        ' This procedure gets the totals

        strPublicProcedureName = System.Reflection. _
           MethodInfo.GetCurrentMethod.Name()

        Dim dblTTLAmount As Object = 0
        Try

            strSQL = "select SUM(Tax2) as TTLTax2 from PurchaseOrdersItems " & _
                     "where PurchaseOrderID = " & frmPurchaseOrdersMain.intPurchaseOrderID

            ' Create a connection...
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)

            Dim cmd As SqlCeCommand                'Used to run SQL statements.
            Dim reader As SqlCeDataReader          'Used to run SQL statements.

            conn.Open()
            cmd = New SqlCeCommand(strSQL, conn)
            reader = cmd.ExecuteReader()

            If reader.Read Then
                ' Same null handling as the other sums: no lines gives 0.
                dblTTLAmount = Val("" & reader("TTLTax2")) 'Total amount
            End If

            reader.Close()
            conn.Close()


        Catch Exception As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

        Return dblTTLAmount

    End Function

    ''' <summary>
    ''' Runs strSQLStatement exactly as given. The select built here is only left in strSQL for the
    ''' caller to use.
    ''' </summary>
    Private Sub GetLineItemRecordCount(ByVal strSQLStatement As String)

        ' Get record count of items on invoice so far...

        strSQL = "select ID, PurchaseOrderID, ItemCode, " & _
                  "ItemName, SinglePrice, " & _
                  "TotalPrice, PartCondition, Tax1, Tax2, " & _
                  "NoninventoriedPart, OrderClosed, DateClosed, " & _
                  "Cost, Qty " & _
                  "from PurchaseOrdersItems " & _
                  "where ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "'"

        Try

            ' Reset before the query, so a failure leaves the count at 0.
            intLineItemRecordCount = 0          'Initialize number

            ' Create a connection...
            Dim conn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)

            Dim cmd As SqlCeCommand                'Used to run SQL statements.
            Dim reader As SqlCeDataReader          'Used to run SQL statements.

            conn.Open()
            cmd = New SqlCeCommand(strSQLStatement, conn)
            reader = cmd.ExecuteReader()
            ' An If rather than a loop, so the count stops at 1 after the first row.
            If reader.Read Then
                intLineItemRecordCount = intLineItemRecordCount + 1
            End If

            reader.Close()
            conn.Close()

        Catch Exception As Exception
            strPublicProcedureName = System.Reflection. _
                MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                          Exception.Message & " ")
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        ' No items selected.
        If intCurrentRowDBID = 0 Then
            Exit Sub
        End If

        ' The ID comes from the last grid click. RunSQL receives the form and method name along
        ' with the statement.
        strSQL = "DELETE FROM PurchaseOrdersItems where ID=" & intCurrentRowDBID
        RunSQL(strSQL, Me.Name.ToString() & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        ' Reload the data grid...
        FillDataGrid()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' The clicked line's ID (column 0) is the one Delete Item removes.
        Try
            ' If there is no current row, or the first cell cannot convert to Int32, the catch
            ' sets the ID to 0 so Delete does nothing.
            intCurrentRowIndex = DataGridView1.CurrentRow.Index
            intCurrentRowDBID = DataGridView1.Item(0, intCurrentRowIndex).Value
        Catch ex As Exception
            intCurrentRowDBID = 0
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
        ClearFields()
    End Sub

#Region " Show windows calculator "

    Private Sub btnCalculator_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculator.Click
        '------------------------------------------------------------------------------
        ' This loads the Windows Calculator
        '------------------------------------------------------------------------------

        ' Load Windows Calculator.
        Try
            ' Shell starts the calculator minimized with focus. If it cannot be started, the user
            ' sees a message and nothing is logged.
            Shell("calc.exe", AppWinStyle.MinimizedFocus)
        Catch Exception As Exception
            MsgBox("Windows Calculator not found.")
            Exit Sub
        End Try

    End Sub

#End Region

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' Close this window...
        Me.Close()
    End Sub

    ''' <summary>
    ''' Val keeps only the leading number, so "12.5abc" becomes 12.5 and text with no leading number
    ''' becomes 0 before formatting.
    ''' </summary>
    Private Sub txtCost_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtCost.LostFocus
        ' Convert the cost value into a numeric amount if they left characters
        ' in the box.
        txtCost.Text = FormatNumber2(Val(txtCost.Text))
    End Sub

    ''' <summary>
    ''' Same clean-up for Tax1. The value is only displayed, since AddItemToGrid stores 0 for tax.
    ''' </summary>
    Private Sub txtTax1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtTax1.LostFocus
        ' Convert the cost value into a numeric amount if they left characters
        ' in the box.
        txtTax1.Text = FormatNumber2(Val(txtTax1.Text))
    End Sub

    ''' <summary>
    ''' Same clean-up for Tax2, which is likewise only displayed.
    ''' </summary>
    Private Sub txtTax2_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtTax2.LostFocus
        ' Convert the cost value into a numeric amount if they left characters
        ' in the box.
        txtTax2.Text = FormatNumber2(Val(txtTax2.Text))
    End Sub

End Class
