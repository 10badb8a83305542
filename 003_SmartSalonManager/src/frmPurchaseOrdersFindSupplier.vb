' Lets the user pick a supplier by company name and passes the chosen record ID back through
' frmPurchaseOrdersMain.intPurchaseOrderID. On load it zeroes that ID, clears the inputs and
' deletes placeholder supplier rows for the current login. Choosing an item in the combo sets the
' ID and fills a summary box. The select and detail buttons first confirm through Validations that
' the typed name exists, and a failed check zeroes the ID. The methods share module fields,
' chiefly strSQL, which some methods rewrite and others execute, so the order of calls decides
' which query runs.
Imports System.Data.SqlServerCe
Imports System.Reflection.MethodBase

Public Class frmPurchaseOrdersFindSupplier
    ''' <summary>
    ''' Shared query text: Validations and PopulateFindCustomer overwrite it, while
    ''' CheckIfSupplierExists and PopulateSupplierInfoAndGetSupplierID execute whatever it holds, so
    ''' their results depend on which method ran last.
    ''' </summary>
    Dim strSQL As String
    Dim strFirstname As String
    Dim strLastName As String
    Dim strPopulateCustmerSQL As String
    ''' <summary>
    ''' Set only by CheckIfSupplierExists and read by the LostFocus handler; it starts False, so the
    ''' create prompt appears until a check finds a row.
    ''' </summary>
    Dim booSupplierExists As Boolean
    ''' <summary>
    ''' Result of the most recent Validations call, read by both button handlers straight after
    ''' calling it.
    ''' </summary>
    Dim booPassValidations As Boolean

    Private Sub PurchaseOrdersFindSupplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The AppID test is a substring match, so an AppID of 7 also matches stored values such as
        ' 17 or 70.
        strPopulateCustmerSQL = "select ID, CompanyName from PurchaseOrdersMain where AppID LIKE '%' + @AppID + '%'"
        ' Pressing Esc now clicks btnCancel.
        CancelButton = btnCancel
        ' Zeroing the shared ID means a caller reading it after this dialog closes sees 0 unless a
        ' supplier was selected, created or validated in between.
        frmPurchaseOrdersMain.intPurchaseOrderID = 0
        ClearFields()
        cmbFind.Text = ""
        frmPurchaseOrdersMain.intPurchaseOrderID = 0
        Text = "Find Supplier"
        DeleteBlankRecords()
    End Sub

    Private Sub PopulateFindCustomer()
        strPublicProcedureName = GetCurrentMethod.Name
        cmbFind.Items.Clear()
        Try
            ' This text is kept in the shared strSQL for later use by other methods; the reader
            ' below runs the parameterized strPopulateCustmerSQL instead, which returns ID and
            ' CompanyName.
            strSQL = "select ID, CompanyName, LastName from PurchaseOrdersMain where AppID LIKE '%" & strPublicAppID & "%' order by LastName"
            Dim prmConnection As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            prmConnection.Open()
            Dim prmCommand As SqlCeCommand = New SqlCeCommand(strPopulateCustmerSQL, prmConnection)
            prmCommand.Parameters.AddWithValue("@AppID", strPublicAppID)
            Dim prmReader As SqlCeDataReader = prmCommand.ExecuteReader
            While prmReader.Read()
                ' Each item pairs the record ID with the displayed name, so SelectedIndexChanged
                ' can recover the ID by casting SelectedItem back to VDPair.
                cmbFind.Items.Add(New VDPair(prmReader("ID"), "" & prmReader("CompanyName")))
            End While
            prmReader.Close()
            prmConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbFind_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFind.LostFocus
        'determining whether they are coming back to create a new customer after checking CheckIfCustomerExists
        Dim strNoCustomerMsg As String
        Dim result1 As DialogResult
        ' Blank text returns early, so emptying the box never brings up the create prompt.
        If Trim(cmbFind.Text) = "" Then Exit Sub

        If booSupplierExists = False Then
            strNoCustomerMsg = strFirstname & " " & strLastName & " does not exist.  Add as a new customer?"
            result1 = MessageBox.Show(strNoCustomerMsg, "", MessageBoxButtons.YesNo)
            If result1.Equals(DialogResult.Yes) Then
                CreateSupplier()
            End If
        Else : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Takes an ID from GetMainID, stores it as the shared ID, then writes the typed name and blank
    ''' contact and address columns into the PurchaseOrdersMain row with that ID; if no row has that
    ''' ID the update changes nothing and raises no error.
    ''' </summary>
    Private Sub CreateSupplier() 'creates a new customer
        strPublicProcedureName = GetCurrentMethod.Name
        frmPurchaseOrdersMain.intPurchaseOrderID = GetMainID("SuppliersMain", "CompanyName")
        Try
            Dim SqlConnection1 As New SqlCeConnection
            Dim MyCommand As New SqlCeCommand()
            SqlConnection1 = New SqlCeConnection(strPublicConnectionString)
            SqlConnection1.Open()
            Dim strSQL As String
            strSQL = ("Update PurchaseOrdersMain SET ")
            strSQL = strSQL & "CompanyName=@CompanyName, "
            strSQL = strSQL & "ContactFirstName='', "
            strSQL = strSQL & "ContactLastName='', "
            strSQL = strSQL & "Address='', "
            strSQL = strSQL & "City='', "
            strSQL = strSQL & "State='', "
            strSQL = strSQL & "PostalCode='', "
            strSQL = strSQL & "Phone1='', "
            strSQL = strSQL & "Phone2='', "
            strSQL = strSQL & "AppID=@AppID "
            strSQL = strSQL & "where ID=" & frmPurchaseOrdersMain.intPurchaseOrderID
            Dim prmCommand As SqlCeCommand = New SqlCeCommand(strSQL, SqlConnection1)
            prmCommand.Parameters.AddWithValue("@CompanyName", cmbFind.Text)
            ' The AppID comes from WriteAppID for the same table and ID; the leading empty string
            ' turns its result into text.
            prmCommand.Parameters.AddWithValue("@AppID", "" & WriteAppID("SuppliersMain", frmPurchaseOrdersMain.intPurchaseOrderID))
            prmCommand.ExecuteNonQuery()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub CheckIfSupplierExists(ByVal CompanyName As String)
        strPublicProcedureName = GetCurrentMethod.Name
        ' Clearing the flag first means a query that throws, or returns no row, leaves it False;
        ' only a row returned by the current strSQL sets it True.
        booSupplierExists = False
        Try
            Dim prmConnection As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            prmConnection.Open()
            Dim prmCommand As SqlCeCommand = New SqlCeCommand(strSQL, prmConnection)
            Dim prmReader As SqlCeDataReader = prmCommand.ExecuteReader
            If prmReader.Read = True Then booSupplierExists = True
            prmReader.Close()
            prmConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbFind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFind.SelectedIndexChanged
        If Trim(cmbFind.Text) = "" Then Exit Sub
        ' The ID is taken from the selected pair first; the call below may replace it with the ID
        ' of the first row strSQL returns.
        frmPurchaseOrdersMain.intPurchaseOrderID = CType(cmbFind.SelectedItem, VDPair).Value
        PopulateSupplierInfoAndGetSupplierID()
    End Sub

    ''' <summary>
    ''' Builds a four-line summary from the first row of strSQL: CompanyName, Street, "City, State
    ''' PostalCode" and Phone1, each on its own line. With no row the box is emptied. The query must
    ''' return all of these columns; if one is missing the read throws, the error is logged, and the
    ''' box keeps its old text because the assignment comes later.
    ''' </summary>
    Private Sub PopulateSupplierInfoAndGetSupplierID()
        strPublicProcedureName = GetCurrentMethod.Name
        Try
            Dim strOutput As String = ""
            Dim prmConnection As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            prmConnection.Open()
            Dim prmCommand As SqlCeCommand = New SqlCeCommand(strSQL, prmConnection)
            Dim prmReader As SqlCeDataReader = prmCommand.ExecuteReader
            If prmReader.Read() Then
                strOutput = prmReader("CompanyName") & vbCrLf
                strOutput += prmReader("Street") & vbCrLf
                strOutput += prmReader("City") & ", " & prmReader("State") & " " & prmReader("PostalCode") & vbCrLf
                strOutput += prmReader("Phone1")
                frmPurchaseOrdersMain.intPurchaseOrderID = prmReader("ID")
            End If
            prmReader.Close()
            prmConnection.Close()
            txtCustomerInfo.Text = strOutput
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnViewCustomerDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCustomerDetail.Click
        Validations()
        ' The detail dialog opens only for a name that Validations finds; the called-from value is
        ' set before ShowDialog so frmCustomersMod can read it.
        If booPassValidations = False Then Exit Sub

        strPublicfrmCustomersModCalledFrom = "frmOrdersFindCustomer"
        frmCustomersMod.ShowDialog()
    End Sub

    Private Sub frmPurchaseOrdersFindSupplier_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Inputs are cleared on every close, however the form is closed.
        ClearFields()
    End Sub

    Private Sub ClearFields()
        cmbFind.Text = ""
        txtCustomerInfo.Text = ""
    End Sub

    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click
        Validations()
        ' On success the shared ID keeps whatever selection or creation last gave it; a failed
        ' check has already reset it to 0.
        If booPassValidations = False Then Exit Sub

        frmPurchaseOrdersMain.intPurchaseOrderID = frmPurchaseOrdersMain.intPurchaseOrderID
        ClearFields()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Requires an exact CompanyName match among SuppliersMain rows whose AppID contains the
    ''' current one, and overwrites the shared strSQL. The flag is set True before the Try, so if
    ''' the query throws, the error is only logged and the check counts as passed.
    ''' </summary>
    Private Sub Validations()
        strPublicProcedureName = GetCurrentMethod.Name
        booPassValidations = True
        Try
            strSQL = "select ID, CompanyName from SuppliersMain where AppID LIKE '%' + @AppID + '%' and CompanyName = @CompanyName"
            Dim prmConnection As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            prmConnection.Open()
            Dim prmCommand As SqlCeCommand = New SqlCeCommand(strSQL, prmConnection)
            prmCommand.Parameters.AddWithValue("@AppID", strPublicAppID)
            prmCommand.Parameters.AddWithValue("@CompanyName", cmbFind.Text)
            Dim prmReader As SqlCeDataReader = prmCommand.ExecuteReader
            If prmReader.Read = False Then
                booPassValidations = False
                frmPurchaseOrdersMain.intPurchaseOrderID = 0
                MsgBox("Invalid Supplier.")
            End If
            prmReader.Close()
            prmConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Removes placeholder suppliers named with an asterisk followed by the login ID (login abc
    ''' deletes rows named *abc), limited to the current AppID. Unlike the other methods, errors
    ''' here are shown in a message box rather than logged.
    ''' </summary>
    Private Sub DeleteBlankRecords()
        Try
            Dim prmConnection As New SqlCeConnection(strPublicConnectionString)
            Dim strSQL As String = "DELETE FROM SuppliersMain where CompanyName=@CompanyName and AppID LIKE '%' + @AppID + '%'"
            Dim prmCommand As New SqlCeCommand(strSQL, prmConnection)
            prmCommand.Parameters.AddWithValue("@CompanyName", "*" & strPublicLoginID)
            prmCommand.Parameters.AddWithValue("@AppID", strPublicAppID)
            prmConnection.Open()
            prmCommand.ExecuteNonQuery()
            prmConnection.Close()
            PauseTime(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
