''' <summary>
''' Edits or creates a purchase order header. On load it fills the supplier combo, and in Edit mode,
''' as flagged by frmPurchaseOrdersMain, it loads the saved order and its supplier's address.
''' Picking a supplier sets intSupplierID and refreshes the address box. Save and Line Items both
''' run Validations and then WriteData, which finds or obtains the order ID, passes it to
''' frmPurchaseOrdersMain and updates that row; Line Items then opens the line items dialog. Each
''' database method opens its own SQL Server CE connection and logs exceptions through LogError
''' rather than raising them.
''' </summary>
Public Class frmPurchaseOrdersMod
    ''' <summary>
    ''' Scratch query text shared by every database method; each one overwrites it before use.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Set by ReadData or by a combo selection; 0 means no supplier, which Validations rejects.
    ''' </summary>
    Dim intSupplierID As Integer
    Public intPurchaseOrderID As Integer
    ''' <summary>
    ''' Holds only the outcome of the last Validations call, so callers must run Validations first.
    ''' </summary>
    Private booPassValidations As Boolean

    Private Sub frmPurchaseOrdersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets Esc close the form.
        Me.CancelButton = btnClose
        ' The supplier list is filled before ReadData so it already exists when the saved supplier
        ' name is shown.
        PopulateCombos()
        If frmPurchaseOrdersMain.strButtonClicked = "Edit" Then ReadData()
    End Sub
    Private Sub ReadData()
        Try
            ' The order ID comes from the main form, not from this form's own intPurchaseOrderID.
            strSQL = "select * from PurchaseOrdersMain where ID=" & frmPurchaseOrdersMain.intPurchaseOrderID
            Dim objMyConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objMyConnection.Open()
            Dim objMyCommand As New SqlServerCe.SqlCeCommand(strSQL, objMyConnection)
            Dim objMyDR As SqlServerCe.SqlCeDataReader = objMyCommand.ExecuteReader
            ' Only the first row is used; if nothing matches, the fields stay blank.
            If objMyDR.Read Then
                intSupplierID = objMyDR.Item("SupplierID")
                ' Prefixing "" turns a null SupplierName into an empty string.
                cmbSupplier.Text = "" & objMyDR.Item("SupplierName")
                txtInvoiceNumber.Text = objMyDR.Item("InvoiceNumber")
                dtInvoiceDate.Value = objMyDR.Item("InvoiceDate")
                txtSubTotal.Text = FormatNumber2(objMyDR.Item("SubTotal"))
                txtTax1.Text = FormatNumber2(objMyDR.Item("Tax1"))
                txtTax2.Text = FormatNumber2(objMyDR.Item("Tax2"))
                txtTotal.Text = FormatNumber2(objMyDR.Item("Total"))
                ' intSupplierID must already be set, because PopulateSupplierInfo queries by it.
                PopulateSupplierInfo()
            End If
            objMyDR.Close()
            objMyConnection.Close()
        Catch exc As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exc.Message & " ")
        End Try
    End Sub
    Private Sub PopulateCombos()
        cmbSupplier.Items.Clear()
        Try
            strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE @AppID order by CompanyName"
            Dim objMyConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objMyConnection.Open()
            Dim objMyCommand As New SqlServerCe.SqlCeCommand(strSQL, objMyConnection)
            ' AppID is matched as a substring: "7" becomes "%7%", which matches "17" or "70".
            objMyCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim objMyDR As SqlServerCe.SqlCeDataReader = objMyCommand.ExecuteReader
            Do While objMyDR.Read
                ' Each item pairs the supplier ID with its company name; the ID is read back as
                ' Value when the selection changes.
                cmbSupplier.Items.Add(New VDPair(objMyDR.Item("ID"), objMyDR.Item("CompanyName")))
            Loop
            objMyDR.Close()
            objMyConnection.Close()
        Catch exc As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exc.Message & " ")
        End Try
    End Sub

    Private Sub cmbVendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSupplier.SelectedIndexChanged
        ' The cast relies on every item being a VDPair added by PopulateCombos.
        intSupplierID = CType(cmbSupplier.SelectedItem, VDPair).Value
        PopulateSupplierInfo()
    End Sub
    Private Sub PopulateSupplierInfo()
        Try
            strSQL = "select * from SuppliersMain where ID=" & intSupplierID
            Dim objMyConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objMyConnection.Open()
            Dim objMyCommand As New SqlServerCe.SqlCeCommand(strSQL, objMyConnection)
            Dim objMyDR As SqlServerCe.SqlCeDataReader = objMyCommand.ExecuteReader
            ' Each row restarts the text with its first assignment, so only the last row remains;
            ' with no row, the previous text stays.
            Do While objMyDR.Read
                txtVendorInfo.Text = objMyDR.Item("CompanyName") & vbCrLf
                txtVendorInfo.Text += objMyDR.Item("Address") & vbCrLf
                ' The layout is name, address, then "City, State  PostalCode", each line ending in
                ' CRLF.
                txtVendorInfo.Text += objMyDR.Item("City") & ", " & objMyDR.Item("State") & "  " & objMyDR.Item("PostalCode") & vbCrLf
            Loop
            objMyDR.Close()
            objMyConnection.Close()
        Catch exc As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exc.Message & " ")
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnLineItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineItems.Click
        ' The order is saved first so the main form holds its ID before the line items dialog
        ' opens.
        Validations()
        If booPassValidations Then
            WriteData()
            frmPurchaseOrdersLineItems.ShowDialog()
        End If
    End Sub
    Private Sub Validations()
        ' Starts true and is cleared by the first failing check, so only one message is shown.
        booPassValidations = True
        If txtInvoiceNumber.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Invoice Number.")
        ElseIf intSupplierID = 0 Then
            booPassValidations = False
            MsgBox("Invalid Vendor.")
        Else

        End If
    End Sub

    Private Sub txtInvoiceNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvoiceNumber.LostFocus
        ' The lookup uses exact equality, so trimming keeps stray spaces from hiding an existing
        ' order.
        txtInvoiceNumber.Text = Trim(txtInvoiceNumber.Text)
    End Sub

    Private Sub txtInvoiceNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvoiceNumber.TextChanged

    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Validations()
        If booPassValidations Then WriteData()
    End Sub
    Private Sub WriteData()
        ' A result of 0 means no match or a logged error; then GetMainID supplies the ID.
        If GetPurchaseOrderID() = 0 Then
            intPurchaseOrderID = GetMainID("PurchaseOrdersMain", "InvoiceNumber")
        Else
            intPurchaseOrderID = GetPurchaseOrderID()
        End If
        ' The line items form reads the order from frmPurchaseOrdersMain.
        frmPurchaseOrdersMain.intPurchaseOrderID = intPurchaseOrderID
        strSQL = "Update PurchaseOrdersMain SET "
        ' DateCreated is overwritten on every save, including edits.
        strSQL += "DateCreated='" & Now() & "', "
        strSQL += "SupplierID=" & intSupplierID & ", "
        ' Single quotes are doubled so the name stays inside its SQL literal.
        strSQL += "SupplierName='" & Replace(cmbSupplier.Text, "'", "''") & "', "
        strSQL += "InvoiceNumber='" & Replace(txtInvoiceNumber.Text, "'", "''") & "', "
        strSQL += "InvoiceDate='" & dtInvoiceDate.Value & "', "
        ' All amounts are written as 0 on each save, whatever ReadData showed.
        strSQL += "SubTotal=0, "
        strSQL += "Tax1=0,"
        strSQL += "Tax2=0,"
        strSQL += "Total=0 "
        strSQL += "where ID=" & intPurchaseOrderID
        ' The form and method names are passed to RunSQL as context.
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub
    Private Function GetPurchaseOrderID()
        ' The default 0 is returned when no row matches or an exception is logged.
        GetPurchaseOrderID = 0
        Try
            ' An order is identified by AppID substring, supplier and exact invoice number; the
            ' same invoice number under another supplier is a different order.
            strSQL = "select ID from PurchaseOrdersMain where AppID LIKE @AppID and SupplierID=" & intSupplierID & " and InvoiceNumber=@InvoiceNumber"
            Dim objMyConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objMyConnection.Open()
            Dim objMyCommand As New SqlServerCe.SqlCeCommand(strSQL, objMyConnection)
            objMyCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            objMyCommand.Parameters.AddWithValue("@InvoiceNumber", txtInvoiceNumber.Text)
            Dim objMyDR As SqlServerCe.SqlCeDataReader = objMyCommand.ExecuteReader
            If objMyDR.Read Then
                GetPurchaseOrderID = objMyDR.Item("ID")
            End If
            objMyDR.Close()
            objMyConnection.Close()
        Catch exc As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exc.Message & " ")
        End Try
    End Function
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
