' Checks a sales-ticket line item before it is added, totals the ticket's stored line items, and
' sets up the entry controls and grid for the item type held in strPublicItemType. Validations
' reports its result only through booPassValidations, which the caller reads afterwards; for tan
' packages it calls GetPackageID to turn the entered code into a package ID. GetTotals runs three
' separate SUM queries filtered by frmSalesTicketsMain.intSalesTicketsMainID and writes the
' formatted results into the total text boxes. MakeControlsInvisible switches the entry controls
' off, SetupForm switches them on and seeds the discount for the chosen type, and SetupGrid lays
' out DataGridView1 by column index. Each database call catches its own exceptions and passes them
' to LogError, leaving a zero or failed result instead of raising.
Imports System.Data.SqlServerCe
Partial Public Class frmSalesTicketsLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Result of the last Validations call: True only when every check for the current item type
    ''' passed. It is meaningful only after Validations has run.
    ''' </summary>
    Private booPassValidations As Boolean
    ''' <summary>
    ''' Ticket totals filled by GetTotals. The grand total is always recomputed from the three parts
    ''' rather than kept as a running value.
    ''' </summary>
    Private dblSubTotal As Double
    Private dblTTLTax1 As Double
    Private dblTTLTax2 As Double
    Private dblGrandTotal As Double

    ''' <summary>
    ''' Default discount values that SetupForm copies into txtDiscount: the product value for
    ''' Products, the service value for every other type except Gift Certificates.
    ''' </summary>
    Private dblProductDiscount As Double
    Private dblServiceDiscount As Double

    ''' <summary>
    ''' Starts optimistic and lets each failing check clear the flag and show a message. The two
    ''' blank-field checks exit at once, so only one message appears for empty input. Item types not
    ''' named below, such as "Service Packages", get only the two blank-field checks.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True
        If cmbDescription.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Description.")
            Exit Sub
        End If

        If txtItemCode.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.")
            Exit Sub
        End If

        ' These three types share one item table, and the code is passed as a parameter, so its
        ' text is matched as-is.
        If strPublicItemType = "Products" Or strPublicItemType = "Services" Or strPublicItemType = "Tanning Services" Then
            Try
                strSQL = "select ItemCode from ItemsMainSalon where ItemCode=@ItemCode"
                Dim myConnection As New SqlCeConnection(strPublicConnectionString)
                myConnection.Open()
                Dim myCommand As New SqlCeCommand(strSQL, myConnection)
                myCommand.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
                Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
                ' Read returns True if at least one row has this code. Which row it is does not
                ' matter.
                If myReader.Read Then
                    'Entry exists in the Items Database.
                    booPassValidations = True
                Else
                    booPassValidations = False
                    MsgBox("Item not found.")
                End If
                myReader.Close()
                myConnection.Close()
            Catch ex As Exception
                ' Any failure, including a connection that will not open, fails validation and is
                ' logged without a message box. The user therefore sees no explanation.
                booPassValidations = False
                strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf strPublicItemType = "Gift Certificates" Then
            Try
                ' Gift certificates are looked up in their own table, using the same found or
                ' not-found logic as the items above.
                strSQL = "select ItemCode from GiftCertsMain where ItemCode=@ItemCode"
                Dim myConnection As New SqlCeConnection(strPublicConnectionString)
                myConnection.Open()
                Dim myCommand As New SqlCeCommand(strSQL, myConnection)
                myCommand.Parameters.AddWithValue("@ItemCode", txtItemCode.Text)
                Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
                If myReader.Read Then
                    'Entry exists in the Items Database.
                    booPassValidations = True
                Else
                    booPassValidations = False
                    MsgBox("Item not found.")
                End If
                myReader.Close()
                myConnection.Close()
            Catch ex As Exception
                booPassValidations = False
                strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        Else
            ' Here the logic is inverted: a matching row fails validation, and no row leaves the
            ' flag True from the start of the method.
            If strPublicItemType = "Tan Packages" Then
                Try
                    ' The table name is formed by appending strPublicAppInitials. GetPackageID
                    ' runs while this string is being built and assigns strSQL itself, but the
                    ' assignment on this line happens afterwards, so this query is the one
                    ' executed. For example, package ID 7 and customer 12 produce a check for
                    ' PackageID=7 and CustomerID=12. An unknown code yields ID 0.
                    strSQL = "select ID from LiveTanningPackages" & strPublicAppInitials & " where PackageID=" & GetPackageID(txtItemCode.Text) & " and CustomerID=" & frmSalesTicketsMain.intCustomerID
                    Dim myConnection As New SqlCeConnection(strPublicConnectionString)
                    myConnection.Open()
                    Dim myCommand As New SqlCeCommand(strSQL, myConnection)
                    Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
                    If myReader.Read Then
                        ' The message is shown only when a live row exists, and validation fails
                        ' in that case alone.
                        booPassValidations = False
                        MsgBox("This Tanning Package is already live for this customer.")
                    End If
                    myReader.Close()
                    myConnection.Close()
                Catch ex As Exception
                    booPassValidations = False
                    strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Looks up the package ID for an item code in the same initials-suffixed table family. It
    ''' returns 0 when nothing matches or the query fails.
    ''' </summary>
    Private Function GetPackageID(ByVal ItemCode As String) As Integer
        GetPackageID = 0
        Try
            strSQL = "select ID from TanningPackages" & strPublicAppInitials & " where ItemCode=@ItemCode"
            Dim myConnection As New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()
            Dim myCommand As New SqlCeCommand(strSQL, myConnection)
            myCommand.Parameters.AddWithValue("@ItemCode", ItemCode)
            Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
            If myReader.Read Then
                ' The column value is converted implicitly to Integer. If several rows share the
                ' code, only the first row read is used.
                GetPackageID = myReader("ID")
            End If
            myReader.Close()
            myConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Resets the fields, then fills each one from its own query, so three connections are opened
    ''' per call. A failed query contributes 0 to the total instead of stopping it.
    ''' </summary>
    Private Sub GetTotals()
        dblSubTotal = 0
        dblTTLTax1 = 0
        dblTTLTax2 = 0
        dblGrandTotal = 0
        dblSubTotal = GetTotals2() 'Sub total of all items purchased.
        dblTTLTax1 = GetTotalsTax1()
        dblTTLTax2 = GetTotalsTax2()
        ' Example: a subtotal of 50.00 with Tax1 2.50 and Tax2 3.50 gives 56.00.
        dblGrandTotal = dblSubTotal + (dblTTLTax1 + dblTTLTax2)
        txtSubTotal.Text = FormatNumber2(dblSubTotal)
        txtTotalTax1.Text = FormatNumber2(dblTTLTax1)
        txtTotalTax2.Text = FormatNumber2(dblTTLTax2)
        txtGrandTotal.Text = FormatNumber2(dblGrandTotal)
    End Sub

    ''' <summary>
    ''' No return type is declared, so the function returns Object. The Double from Val is converted
    ''' back when it is assigned to dblSubTotal.
    ''' </summary>
    Private Function GetTotals2()
        ' Recorded before the query, so a logged error names this function.
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        GetTotals2 = 0
        Try
            ' Sums TotalPrice across every line item stored for the ticket currently open in the
            ' main form.
            strSQL = "select SUM(TotalPrice) as TTLPrice from SalesTicketsItemsSalon where SalesTicketsMainID = " & frmSalesTicketsMain.intSalesTicketsMainID
            Dim myConnection As New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()
            Dim myCommand As New SqlCeCommand(strSQL, myConnection)
            Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
            If myReader.Read Then
                ' SUM over no rows yields NULL. Converting DBNull gives "", and Val("") is 0, so an
                ' empty ticket totals 0 rather than raising an error.
                GetTotals2 = Val(Convert.ToString(myReader("TTLPrice"), Globalization.CultureInfo.InvariantCulture))
            End If
            myReader.Close()
            myConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetTotals2, applied to the Tax1 column. A ticket with no lines gives 0
    ''' through the same DBNull path.
    ''' </summary>
    Private Function GetTotalsTax1()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        GetTotalsTax1 = 0
        Try
            strSQL = "select SUM(Tax1) as TTLTax1 from SalesTicketsItemsSalon where SalesTicketsMainID = " & frmSalesTicketsMain.intSalesTicketsMainID
            Dim myConnection As New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()
            Dim myCommand As New SqlCeCommand(strSQL, myConnection)
            Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
            If myReader.Read Then
                ' Val reads only a period as the decimal point. Writing the sum with the invariant
                ' culture makes 12.5 become "12.5" rather than "12,5", which Val would read as 12.
                GetTotalsTax1 = Val(Convert.ToString(myReader("TTLTax1"), Globalization.CultureInfo.InvariantCulture))
            End If
            myReader.Close()
            myConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Same pattern again, applied to the Tax2 column.
    ''' </summary>
    Private Function GetTotalsTax2()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        GetTotalsTax2 = 0
        Try
            strSQL = "select SUM(Tax2) as TTLTax2 from SalesTicketsItemsSalon where SalesTicketsMainID = " & frmSalesTicketsMain.intSalesTicketsMainID
            Dim myConnection As New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()
            Dim myCommand As New SqlCeCommand(strSQL, myConnection)
            Dim myReader As SqlCeDataReader = myCommand.ExecuteReader()
            If myReader.Read Then
                GetTotalsTax2 = Val(Convert.ToString(myReader("TTLTax2"), Globalization.CultureInfo.InvariantCulture))
            End If
            myReader.Close()
            myConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' SetupForm only ever sets controls to visible, so this method is the one that hides the whole
    ''' entry area, including the grid.
    ''' </summary>
    Private Sub MakeControlsInvisible()
        lblDiscountPercentage.Visible = False
        txtDiscount.Visible = False
        btnDiscountAdd.Visible = False
        btnDiscountSubtract.Visible = False
        lblDiscountPrice.Visible = False
        txtDiscountedPrice.Visible = False
        lblQty.Visible = False
        txtQty.Visible = False
        lblDescription.Visible = False
        txtItemCode.Visible = False
        cmbDescription.Visible = False
        chkTax1.Visible = False
        chkTax2.Visible = False
        btnAddItem.Visible = False
        DataGridView1.Visible = False
        lblPrice.Visible = False
        txtPrice.Visible = False
        btnQtyAdd.Visible = False
        btnQtyDel.Visible = False
        lblItemCode.Visible = False
    End Sub

    ''' <summary>
    ''' Every recognised type shows the same set of controls, labels the code field, sets the
    ''' quantity to 1 and loads the description list. The branches differ only in how the discount
    ''' is seeded. An unrecognised type changes nothing and does not call PopulateDescription.
    ''' </summary>
    Private Sub SetupForm()
        If strPublicItemType = "Products" Then
            ' The Double is converted to text using the current culture's number format.
            txtDiscount.Text = dblProductDiscount
            lblItemCode.Text = "Item Code"
            lblDescription.Visible = True
            txtItemCode.Visible = True
            cmbDescription.Visible = True
            lblQty.Visible = True
            txtQty.Visible = True
            txtQty.Text = "1"
            chkTax1.Visible = True
            chkTax2.Visible = True
            btnAddItem.Visible = True
            lblPrice.Visible = True
            DataGridView1.Visible = True
            txtPrice.Visible = True
            btnQtyAdd.Visible = True
            btnQtyDel.Visible = True
            lblItemCode.Visible = True

            txtDiscount.Visible = True
            lblDiscountPercentage.Visible = True
            btnDiscountAdd.Visible = True
            btnDiscountSubtract.Visible = True
            lblDiscountPrice.Visible = True
            txtDiscountedPrice.Visible = True

            PopulateDescription()
        ElseIf strPublicItemType = "Services" Then
            ' Services, tanning services, tan packages and service packages are all seeded from
            ' the service discount.
            txtDiscount.Text = dblServiceDiscount
            lblPrice.Visible = True
            chkTax1.Visible = True
            chkTax2.Visible = True
            btnAddItem.Visible = True
            DataGridView1.Visible = True
            lblItemCode.Text = "Item Code"
            lblDescription.Visible = True
            txtItemCode.Visible = True
            cmbDescription.Visible = True
            lblQty.Visible = True
            txtQty.Visible = True
            txtQty.Text = "1"
            txtPrice.Visible = True
            btnQtyAdd.Visible = True
            btnQtyDel.Visible = True
            lblItemCode.Visible = True

            txtDiscount.Visible = True
            lblDiscountPercentage.Visible = True
            btnDiscountAdd.Visible = True
            btnDiscountSubtract.Visible = True
            lblDiscountPrice.Visible = True
            txtDiscountedPrice.Visible = True

            PopulateDescription()
        ElseIf strPublicItemType = "Tanning Services" Then
            txtDiscount.Text = dblServiceDiscount
            lblPrice.Visible = True
            chkTax1.Visible = True
            chkTax2.Visible = True
            btnAddItem.Visible = True
            DataGridView1.Visible = True
            lblItemCode.Text = "Item Code"
            lblDescription.Visible = True
            txtItemCode.Visible = True
            cmbDescription.Visible = True
            lblQty.Visible = True
            txtQty.Visible = True
            txtQty.Text = "1"
            txtPrice.Visible = True
            btnQtyAdd.Visible = True
            btnQtyDel.Visible = True
            lblItemCode.Visible = True

            txtDiscount.Visible = True
            lblDiscountPercentage.Visible = True
            btnDiscountAdd.Visible = True
            btnDiscountSubtract.Visible = True
            lblDiscountPrice.Visible = True
            txtDiscountedPrice.Visible = True

            PopulateDescription()
        ElseIf strPublicItemType = "Tan Packages" Then
            txtDiscount.Text = dblServiceDiscount
            lblPrice.Visible = True
            chkTax1.Visible = True
            chkTax2.Visible = True
            btnAddItem.Visible = True
            DataGridView1.Visible = True
            lblItemCode.Text = "Item Code"
            lblDescription.Visible = True
            txtItemCode.Visible = True
            cmbDescription.Visible = True
            lblQty.Visible = True
            txtQty.Visible = True
            txtQty.Text = "1"
            txtPrice.Visible = True
            btnQtyAdd.Visible = True
            btnQtyDel.Visible = True
            lblItemCode.Visible = True

            txtDiscount.Visible = True
            lblDiscountPercentage.Visible = True
            btnDiscountAdd.Visible = True
            btnDiscountSubtract.Visible = True
            lblDiscountPrice.Visible = True
            txtDiscountedPrice.Visible = True

            PopulateDescription()
        ElseIf strPublicItemType = "Gift Certificates" Then
            ' The discount controls are shown here, but txtDiscount.Text is not set, so it keeps
            ' whatever value it already had.
            lblPrice.Visible = True
            chkTax1.Visible = True
            chkTax2.Visible = True
            btnAddItem.Visible = True
            DataGridView1.Visible = True
            lblItemCode.Text = "Item Code"
            lblDescription.Visible = True

            txtItemCode.Visible = True
            cmbDescription.Visible = True
            lblQty.Visible = True
            txtQty.Visible = True
            txtQty.Text = "1"
            txtPrice.Visible = True
            btnQtyAdd.Visible = True
            btnQtyDel.Visible = True
            lblItemCode.Visible = True

            txtDiscount.Visible = True
            lblDiscountPercentage.Visible = True
            btnDiscountAdd.Visible = True
            btnDiscountSubtract.Visible = True
            lblDiscountPrice.Visible = True
            txtDiscountedPrice.Visible = True

            PopulateDescription()
        ElseIf strPublicItemType = "Service Packages" Then
            txtDiscount.Text = dblServiceDiscount
            lblPrice.Visible = True
            chkTax1.Visible = True
            chkTax2.Visible = True
            btnAddItem.Visible = True
            DataGridView1.Visible = True
            lblItemCode.Text = "Item Code"
            lblDescription.Visible = True
            txtItemCode.Visible = True
            cmbDescription.Visible = True
            lblQty.Visible = True
            txtQty.Visible = True
            txtQty.Text = "1"
            txtPrice.Visible = True
            btnQtyAdd.Visible = True
            btnQtyDel.Visible = True
            lblItemCode.Visible = True

            txtDiscount.Visible = True
            lblDiscountPercentage.Visible = True
            btnDiscountAdd.Visible = True
            btnDiscountSubtract.Visible = True
            lblDiscountPrice.Visible = True
            txtDiscountedPrice.Visible = True

            PopulateDescription()
        End If
    End Sub

    ''' <summary>
    ''' Columns are addressed by position, so the grid must already be bound to data with the
    ''' expected column order. The non-product branch touches column 11, so it needs at least twelve
    ''' columns. There is no error handler here, so a missing column raises an exception to the
    ''' caller.
    ''' </summary>
    Private Sub SetupGrid()
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name
        With DataGridView1
            If strPublicItemType = "Products" Then
                .Columns.Item(0).Visible = False
                .Columns.Item(1).Visible = False
                .Columns.Item(2).Visible = False
                .Columns.Item(3).Visible = False
                ' For products only the description-width column 4 and the price column 6 are
                ' shown.
                .Columns.Item(4).Visible = True
                .Columns.Item(4).Width = 350
                .Columns.Item(5).Visible = False
                .Columns.Item(6).Visible = True
                .Columns.Item(6).Width = 100 'Format colums
                ' "C2" shows the current culture's currency symbol with two decimals. For example,
                ' 12.5 is displayed as $12.50 under an en-US culture.
                .Columns.Item(6).DefaultCellStyle.Format = "C2"
                .Columns.Item(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns.Item(7).Visible = False
                .Columns.Item(8).Visible = False
                .Columns.Item(9).Visible = False
                .Columns.Item(10).Visible = False
            ElseIf strPublicItemType = "Services" Or strPublicItemType = "Tanning Services" Or strPublicItemType = "Tan Packages" Or strPublicItemType = "Gift Certificates" Or strPublicItemType = "Service Packages" Then
                ' Every non-product type shows column 5 as the price instead of column 6.
                .Columns.Item(0).Visible = False
                .Columns.Item(1).Visible = False
                .Columns.Item(2).Visible = False
                .Columns.Item(3).Visible = False
                .Columns.Item(4).Visible = True
                .Columns.Item(4).Width = 350
                .Columns.Item(5).Visible = True
                .Columns.Item(5).Width = 100
                .Columns.Item(5).DefaultCellStyle.Format = "C2"
                .Columns.Item(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns.Item(6).Visible = False
                .Columns.Item(7).Visible = False
                .Columns.Item(8).Visible = False
                .Columns.Item(9).Visible = False
                .Columns.Item(10).Visible = False
                .Columns.Item(11).Visible = False
            End If
            ' These settings apply whatever the item type, including unrecognised ones: a click
            ' selects one whole row and cells cannot be edited.
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
        End With
    End Sub

End Class
