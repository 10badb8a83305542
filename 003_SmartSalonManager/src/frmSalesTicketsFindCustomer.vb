' Lets the user pick a customer for a sales ticket from a combo box filled with customers whose
' AppID contains the current app ID, or type a new name and add it as a customer. Picking an item
' stores its ID in frmSalesTicketsMain.intCustomerID and shows the address text. Leaving the box
' with typed text splits it into first and last name, looks for a match and offers to create the
' record. Both action buttons run Validations first, which requires an exact FullName match and
' may fill intCustomerID. The chosen ID is handed back through frmSalesTicketsMain's shared
' fields, and every query reuses the class-level strSQL.
Imports System.Data.SqlServerCe

Public Class frmSalesTicketsFindCustomer
    Dim TranslateDates As New TranslateDates
    Dim strSQL As String
    Dim strFirstname As String
    Dim strLastName As String
    ''' <summary>
    ''' Built in the Load handler and run by PopulateFindCustomer, so Load must set it before its
    ''' first fill of the list.
    ''' </summary>
    Dim strPopulateCustmerSQL As String
    ''' <summary>
    ''' Set by CheckIfCustomerExists and read straight after it by cmbFind_LostFocus; it is reset to
    ''' False before each query, so a query that throws reads as no match.
    ''' </summary>
    Dim booCustomerExists As Boolean
    ''' <summary>
    ''' Result of Validations, which sets it True at the start and clears it only when no row
    ''' matches.
    ''' </summary>
    Dim booPassValidations As Boolean

#Region "Process Controls"
    Private Sub radFindByVIN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Dropping the chosen ID before refilling keeps a stale customer from surviving the change
        ' of search mode.
        frmSalesTicketsMain.intCustomerID = 0
        ClearFields()
        PopulateFindCustomer()
    End Sub

    Private Sub radFindByLicensePlate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSalesTicketsMain.intCustomerID = 0
        ClearFields()
        PopulateFindCustomer()
    End Sub

    ''' <summary>
    ''' Clears the combo and adds one VDPair per row, with the ID as value and FullName as display
    ''' text; the "" &amp; prefix turns a null name into empty text. The reader runs
    ''' strPopulateCustmerSQL from the Load handler. On an error the message is logged and the list
    ''' keeps whatever rows were added before it.
    ''' </summary>
    Private Sub PopulateFindCustomer()
        Dim SqlConnection As SqlCeConnection
        Dim sqlCommand As SqlCeCommand
        Dim SQLReader As SqlCeDataReader

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        cmbFind.Items.Clear()

        Try
            strSQL = "select ID, FullName, LastName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%' order by LastName"

            SqlConnection = New SqlCeConnection(strPublicConnectionString)
            SqlConnection.Open()
            sqlCommand = New SqlCeCommand(strPopulateCustmerSQL, SqlConnection)
            SQLReader = sqlCommand.ExecuteReader

            While SQLReader.Read()
                'Add the item to the cmb
                cmbFind.Items.Add(New VDPair(SQLReader.Item("ID"), "" & SQLReader.Item("FullName")))
            End While

            SQLReader.Close()
            SqlConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Empty text is ignored. Otherwise typing "Ann Lee" with no row where FirstName is Ann and
    ''' LastName is Lee asks whether to add the customer; answering No leaves intCustomerID
    ''' unchanged.
    ''' </summary>
    Private Sub cmbFind_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFind.LostFocus
        Dim dr As System.Windows.Forms.DialogResult
        Dim strMessage As String

        If Trim(cmbFind.Text) = "" Then
            Exit Sub
        End If

        Call ParseName()
        Call CheckIfCustomerExists(strFirstname, strLastName)
        If booCustomerExists = False Then
            strMessage = strFirstname & " " & strLastName & " does not exist.  Add as a new customer?"
            dr = MessageBox.Show(strMessage, "", MessageBoxButtons.YesNo)
            If dr.Equals(System.Windows.Forms.DialogResult.Yes) Then
                Call CreateCustomer()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The statement is an UPDATE keyed on the ID from GetMainID, so it only changes anything if a
    ''' row with that ID exists when RunSQL runs. Single quotes in the names are doubled so they
    ''' stay inside the SQL literals.
    ''' </summary>
    Private Sub CreateCustomer()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        'Get the new ID to use for the customer
        frmSalesTicketsMain.intCustomerID = GetMainID("CustomersMain", "FullName")

        strSQL = "Update CustomersMain SET "
        strSQL = strSQL & "FirstName='" & Replace(strFirstname, "'", "''") & "', "
        strSQL = strSQL & "LastName='" & Replace(strLastName, "'", "''") & "', "
        ' The stored FullName is cmbFind.Text as typed; Validations later matches on that exact text.
        strSQL = strSQL & "FullName='" & Replace(cmbFind.Text, "'", "''") & "', "
        strSQL = strSQL & "Street='', "
        strSQL = strSQL & "City='', "
        strSQL = strSQL & "State='', "
        strSQL = strSQL & "PostalCode='', "
        strSQL = strSQL & "HomePhone='', "
        strSQL = strSQL & "PreferredEmployeeID=0, "
        strSQL = strSQL & "WorkPhone='',"
        strSQL = strSQL & "CellPhone='', "
        strSQL = strSQL & "ContactPhone='', "
        strSQL = strSQL & "Gender='Female', "
        strSQL = strSQL & "Email='', "
        ' FirstVisit, Birthday and Anniversary all take today's date, converted by MakeUSDate.
        strSQL = strSQL & "FirstVisit='" & TranslateDates.MakeUSDate(Date.Now.ToShortDateString()) & "', "
        strSQL = strSQL & "Birthday='" & TranslateDates.MakeUSDate(Date.Now.ToShortDateString()) & "', "
        strSQL = strSQL & "Anniversary='" & TranslateDates.MakeUSDate(Date.Now.ToShortDateString()) & "', "
        strSQL = strSQL & "LoyaltyPoints=0, "
        ' AppID is taken from WriteAppID for the new ID, so the row falls inside the AppID LIKE
        ' filter used by the lookups.
        strSQL = strSQL & "AppID ='" & WriteAppID("CustomersMain", frmSalesTicketsMain.intCustomerID) & "', "
        strSQL = strSQL & "LID='0', "
        strSQL = strSQL & "LastLogin='' "
        strSQL = strSQL & "where ID=" & frmSalesTicketsMain.intCustomerID

        Call RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub ParseName()
        Try
            'Splitting the strName and setting properties in class
            ' Split is on the first space: "Ann Lee" gives Ann and Lee; "Ann Marie Lee" gives
            ' Ann and Marie Lee; a single word gives an empty last name.
            Dim CatNames() As String = cmbFind.Text.Split(" ".ToCharArray, 2)

            ' Split always returns at least one element, so index 0 is present even for text with
            ' no space.
            strFirstname = CatNames(0)
            ' Trim removes extra spaces after the split point, so "Ann  Lee" with two spaces still
            ' gives a last name of Lee.
            strLastName = If(CatNames.Length > 1, Trim(CatNames(1)), "")
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Sets booCustomerExists instead of returning a value. The names are passed as parameters, and
    ''' a Nothing name becomes empty text, so a one-word entry matches only rows whose LastName is
    ''' empty.
    ''' </summary>
    Private Sub CheckIfCustomerExists(ByVal FirstName As String, ByVal LastName As String)
        Dim SqlConnection As SqlCeConnection
        Dim sqlCommand As SqlCeCommand
        Dim SQLReader As SqlCeDataReader

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        booCustomerExists = False

        Try
            strSQL = "select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & _
                "%' and FirstName = @FirstName" & _
                " and LastName = @LastName"
            SqlConnection = New SqlCeConnection(strPublicConnectionString)
            SqlConnection.Open()
            sqlCommand = New SqlCeCommand(strSQL, SqlConnection)
            sqlCommand.Parameters.AddWithValue("@FirstName", If(FirstName, ""))
            sqlCommand.Parameters.AddWithValue("@LastName", If(LastName, ""))
            SQLReader = sqlCommand.ExecuteReader

            ' One row is enough; duplicates with the same first and last name give the same
            ' result.
            If SQLReader.Read() Then
                booCustomerExists = True
            End If

            SQLReader.Close()
            SqlConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbFind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFind.SelectedIndexChanged
        If Trim(cmbFind.Text) = "" Then
            Exit Sub
        End If
        ' Each combo item is a VDPair whose Value is the customer ID added by
        ' PopulateFindCustomer.
        frmSalesTicketsMain.intCustomerID = CType(cmbFind.SelectedItem, VDPair).Value

        Call PopulateCustomerInfoAndGetCustomerID()
    End Sub

    ''' <summary>
    ''' Builds four lines of text: the full name, the street, then "City, State PostalCode", then
    ''' the contact phone. If no row matches, the text box is cleared and intCustomerID keeps its
    ''' current value.
    ''' </summary>
    Private Sub PopulateCustomerInfoAndGetCustomerID()
        Dim SqlConnection As SqlCeConnection
        Dim sqlCommand As SqlCeCommand
        Dim SQLReader As SqlCeDataReader
        Dim strCustomer As String = ""

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Try
            strSQL = "select ID, FullName, Street, City, State, PostalCode, ContactPhone from CustomersMain where ID=" & frmSalesTicketsMain.intCustomerID

            SqlConnection = New SqlCeConnection(strPublicConnectionString)
            SqlConnection.Open()
            sqlCommand = New SqlCeCommand(strSQL, SqlConnection)
            SQLReader = sqlCommand.ExecuteReader

            If SQLReader.Read() Then
                strCustomer = SQLReader.Item("FullName") & vbNewLine
                strCustomer += SQLReader.Item("Street") & vbNewLine
                strCustomer += SQLReader.Item("City") & ", " & SQLReader.Item("State") & " " & SQLReader.Item("PostalCode") & vbNewLine
                strCustomer += SQLReader.Item("ContactPhone")

                frmSalesTicketsMain.intCustomerID = SQLReader.Item("ID")
            End If
            SQLReader.Close()
            SqlConnection.Close()

            txtCustomerInfo.Text = strCustomer
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The detail dialog opens only after Validations passes, so it sees a customer that matches
    ''' the typed name.
    ''' </summary>
    Private Sub btnViewCustomerDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCustomerDetail.Click
        Call Validations()

        If booPassValidations = False Then
            Exit Sub
        End If

        strPublicfrmCustomersModCalledFrom = "frmOrdersFindCustomer"
        frmCustomersMod.ShowDialog()
    End Sub

    Private Sub frmSalesTicketsFindCustomer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call ClearFields()
    End Sub

    ''' <summary>
    ''' The list query must be set before PopulateFindCustomer runs. The customer ID is zeroed both
    ''' before and after the fill, and booFoundCustomer stays False until the select button
    ''' succeeds.
    ''' </summary>
    Private Sub frmSalesTicketsFindCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        strPopulateCustmerSQL = "select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%'"

        Me.CancelButton = btnCancel

        frmSalesTicketsMain.intCustomerID = 0
        Call ClearFields()
        Call PopulateFindCustomer()

        ' Clearing the text after the fill means LostFocus and Validations see empty text until
        ' the user types or picks a name.
        cmbFind.Text = ""

        frmSalesTicketsMain.booFoundCustomer = False
        frmSalesTicketsMain.intCustomerID = 0
        Me.Text = "Find Client"

        Call DeleteBlankRecords()
    End Sub

    Private Sub ClearFields()
        cmbFind.Text = ""
        txtCustomerInfo.Text = ""
    End Sub

    ''' <summary>
    ''' In return mode (booReturn) the validated ID is copied to intReturnCustomerID; otherwise
    ''' intCustomerID already holds it. booFoundCustomer is set True either way before the form
    ''' closes.
    ''' </summary>
    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click
        'Validating to make sure the selected ID is still valid
        Call Validations()
        If booPassValidations = False Then
            Exit Sub
        End If

        If frmSalesTicketsMain.booReturn = True Then
            frmSalesTicketsMain.intReturnCustomerID = frmSalesTicketsMain.intCustomerID
            frmSalesTicketsMain.booFoundCustomer = True
        Else
            frmSalesTicketsMain.intCustomerID = frmSalesTicketsMain.intCustomerID
            frmSalesTicketsMain.booFoundCustomer = True
        End If

        ClearFields()
        Me.Close()
    End Sub

    ''' <summary>
    ''' If the query throws, the error is logged and booPassValidations stays True, so the calling
    ''' button still goes ahead.
    ''' </summary>
    Private Sub Validations()
        Dim SqlConnection As SqlCeConnection
        Dim sqlCommand As SqlCeCommand
        Dim SQLReader As SqlCeDataReader

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        booPassValidations = True

        Try
            strSQL = "select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & _
                "%' and FullName = @FullName"
            SqlConnection = New SqlCeConnection(strPublicConnectionString)
            SqlConnection.Open()
            sqlCommand = New SqlCeCommand(strSQL, SqlConnection)
            ' Passing only needs some row in this AppID with exactly this FullName; intCustomerID
            ' takes that row's ID when still 0 and is reset to 0 on failure.
            sqlCommand.Parameters.AddWithValue("@FullName", cmbFind.Text)
            SQLReader = sqlCommand.ExecuteReader

            ' A non-zero intCustomerID from a pick is kept even when the first matching row has
            ' another ID. With two customers named Ann Lee, picking the second keeps the second's
            ' ID.
            If SQLReader.Read() = False Then
                booPassValidations = False
                frmSalesTicketsMain.intCustomerID = 0
                MsgBox("Invalid Customer.")
            ElseIf frmSalesTicketsMain.intCustomerID = 0 Then
                frmSalesTicketsMain.intCustomerID = SQLReader.Item("ID")
            End If

            SQLReader.Close()
            SqlConnection.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Removes rows in this AppID whose FullName is "*" followed by the current login ID. RunSQL
    ''' receives the form and method name for its log label.
    ''' </summary>
    Private Sub DeleteBlankRecords()
        'Delete any blank records

        strSQL = "DELETE FROM CustomersMain where FullName='*" & strPublicLoginID & "' and AppID LIKE '%" & strPublicAppID & "%'"
        Call RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        'Put a pause here to allow the delete actions to complete
        Call PauseTime(0)
    End Sub
#End Region

End Class
