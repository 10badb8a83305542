''' <summary>
''' Lets the user choose which customers of the current app to reach, then opens an email dialog or
''' a mailing-label report for them. The criteria are city, state, postal code, one named customer,
''' all customers, or a birthday month range, and they exclude one another. Picking a city, state,
''' postal code or customer from a list blanks the other boxes and rebuilds the public
''' strMarketingSelectionSQL, and lblCustomersSelected shows its row count. strSelectionType records
''' the criterion last touched, and ValidateSelection uses it to check that the typed text matches a
''' customer. strPrintType records the output mode, which steers Validations and the single-customer
''' list. btnPrint_Click needs both checks to pass, each reporting through its own Boolean field,
''' before any dialog opens.
''' </summary>
Public Class frmMarketingMain
    ''' <summary>
    ''' Output mode: "email", "sms", "labels" or "postcards", written only by the radio-button
    ''' handlers and read by Validations and PopulateSelect1ClientCombo.
    ''' </summary>
    Dim strPrintType As String
    Dim strSearchSQL As String
    ''' <summary>
    ''' Results of ValidateSelection and Validations. Each method first sets its flag to True and
    ''' clears it on the first failed check, so btnPrint_Click must call the method before reading
    ''' the flag.
    ''' </summary>
    Dim booPassValidateSelection, booPassValidations As Boolean
    Public strButtonClicked As String
    Public booFromfrmMarketingmain As Boolean
    ''' <summary>
    ''' Criterion last touched: "city", "state", "postalcode", "postal code", "select1customer" or
    ''' "select all". Only the first three are checked by ValidateSelection.
    ''' </summary>
    Public strSelectionType As String
    ''' <summary>
    ''' Full SELECT over CustomersMain for the current criterion, scoped to the app. It is rebuilt
    ''' only when a list item is picked or Select All is ticked, so typing alone leaves the previous
    ''' query in place.
    ''' </summary>
    Public strMarketingSelectionSQL As String
    ''' <summary>
    ''' Used here only for GetRecordCount, which feeds the selected-customer label and the
    ''' single-customer check in Validations.
    ''' </summary>
    Dim DBGetSet As New DBGetSet
    ''' <summary>
    ''' Month numbers taken from the VDPair values in the month combos, so 1 to 12 once chosen. They
    ''' stay 0 until the user picks a month.
    ''' </summary>
    Dim intBirthdayStartMonth, intBirthdayEndMonth As Integer
    Dim MarketingProcs As New MarketingProcs
    ''' <summary>
    ''' Order matters: the defaults and ClearFields come first. BirthdaysEnableDisable then applies
    ''' the unticked state, enabling the location and customer criteria and disabling the month
    ''' pickers. The lists are filled last.
    ''' </summary>
    Private Sub frmMarketingMain2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        radMailingLabels.Checked = True
        btnPrint.Text = "Print Labels"
        Me.CancelButton = btnClose
        ClearFields()
        chkSelectAll.Checked = False
        chkBirthdays.Checked = False
        BirthdaysEnableDisable()
        ScreenRes()
        PopulateCombos()
    End Sub

    Private Sub ScreenRes()

    End Sub
    ''' <summary>
    ''' Fills the month lists and the four lookup lists. Each lookup runs in its own Try with its
    ''' own connection, so a failed query is logged and leaves only that list empty.
    ''' </summary>
    Private Sub PopulateCombos()
        cmbStartMonth.Items.Clear()
        cmbEndMonth.Items.Clear()
        ' Items are VDPair objects rather than plain strings, because the month handlers cast
        ' SelectedItem back to VDPair to read the number. Replacing them with strings would make
        ' those casts fail.
        cmbStartMonth.Items.Add(New VDPair(1, "January"))
        cmbStartMonth.Items.Add(New VDPair(2, "February"))
        cmbStartMonth.Items.Add(New VDPair(3, "March"))
        cmbStartMonth.Items.Add(New VDPair(4, "April"))
        cmbStartMonth.Items.Add(New VDPair(5, "May"))
        cmbStartMonth.Items.Add(New VDPair(6, "June"))
        cmbStartMonth.Items.Add(New VDPair(7, "July"))
        cmbStartMonth.Items.Add(New VDPair(8, "August"))
        cmbStartMonth.Items.Add(New VDPair(9, "September"))
        cmbStartMonth.Items.Add(New VDPair(10, "October"))
        cmbStartMonth.Items.Add(New VDPair(11, "November"))
        cmbStartMonth.Items.Add(New VDPair(12, "December"))

        cmbEndMonth.Items.Add(New VDPair(1, "January"))
        cmbEndMonth.Items.Add(New VDPair(2, "February"))
        cmbEndMonth.Items.Add(New VDPair(3, "March"))
        cmbEndMonth.Items.Add(New VDPair(4, "April"))
        cmbEndMonth.Items.Add(New VDPair(5, "May"))
        cmbEndMonth.Items.Add(New VDPair(6, "June"))
        cmbEndMonth.Items.Add(New VDPair(7, "July"))
        cmbEndMonth.Items.Add(New VDPair(8, "August"))
        cmbEndMonth.Items.Add(New VDPair(9, "September"))
        cmbEndMonth.Items.Add(New VDPair(10, "October"))
        cmbEndMonth.Items.Add(New VDPair(11, "November"))
        cmbEndMonth.Items.Add(New VDPair(12, "December"))

        ' Clearing first lets the method run again without duplicating entries.
        Try
            cmbCity.Items.Clear()
            Dim SQL As String
            SQL = "select DISTINCT City from CustomersMain where AppID LIKE @AppID order by City"
            Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
            ' The % wildcards on both sides make any AppID that contains strPublicAppID match, not
            ' only an exact match.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
            While DR.Read
                ' Prefixing "" turns a DBNull column into an empty string. Customers with no city
                ' add no item: blanking this box from another criterion would pick a blank item.
                If "" & DR("City") <> "" Then cmbCity.Items.Add("" & DR("City"))
            End While
            DR.Close()
            SQLConn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Try
            cmbPostalCode.Items.Clear()
            Dim SQL As String
            SQL = "select DISTINCT PostalCode from CustomersMain where AppID LIKE @AppID order by PostalCode"
            Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
            While DR.Read
                If "" & DR("PostalCode") <> "" Then cmbPostalCode.Items.Add("" & DR("PostalCode"))
            End While
            DR.Close()
            SQLConn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Try
            cmbState.Items.Clear()
            Dim SQL As String
            SQL = "select DISTINCT State from CustomersMain where AppID LIKE @AppID order by State"
            Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
            While DR.Read
                If "" & DR("State") <> "" Then cmbState.Items.Add("" & DR("State"))
            End While
            DR.Close()
            SQLConn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Unlike the other lists, every row is added even when FullName is null, which gives an
        ' empty entry. ID and LastName are read but only LastName is used, for ordering.
        Try
            cmbSelect1Customer.Items.Clear()
            Dim SQL As String
            SQL = "select ID, FullName, LastName from CustomersMain where AppID LIKE @AppID order by LastName"
            Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
            While DR.Read
                cmbSelect1Customer.Items.Add("" & DR("FullName"))
            End While
            DR.Close()
            SQLConn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the text in the box named by strSelectionType matches at least one customer of
    ''' this app, with an exact comparison. Any other strSelectionType value leaves the flag True
    ''' without querying.
    ''' </summary>
    Private Sub ValidateSelection()
        booPassValidateSelection = True
        If strSelectionType = "city" Then
            Try
                Dim SQL As String
                SQL = "select ID from CustomersMain where AppID LIKE @AppID and City=@City"
                Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                SQLConn.Open()
                Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                ' The comparison is against the typed or picked text. For example, "Spring" passes
                ' only if some customer's City is exactly "Spring" under the database's collation.
                cmd.Parameters.AddWithValue("@City", cmbCity.Text)
                Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                ' Read returns False when the query gives no rows, so reaching this branch means
                ' no customer has the value.
                If Not DR.Read() Then
                    booPassValidateSelection = False
                    MsgBox("Invalid City.")
                    Exit Sub
                End If
                DR.Close()
                SQLConn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf strSelectionType = "state" Then
            Try
                Dim SQL As String
                SQL = "select ID from CustomersMain where AppID LIKE @AppID and State=@State"
                Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                SQLConn.Open()
                Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                cmd.Parameters.AddWithValue("@State", cmbState.Text)
                Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                If Not DR.Read() Then
                    booPassValidateSelection = False
                    MsgBox("Invalid State.")
                    Exit Sub
                End If
                DR.Close()
                SQLConn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf strSelectionType = "postalcode" Then
            Try
                Dim SQL As String
                SQL = "select ID from CustomersMain where AppID LIKE @AppID and PostalCode=@PostalCode"
                Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                SQLConn.Open()
                Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                cmd.Parameters.AddWithValue("@PostalCode", cmbPostalCode.Text)
                Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                If Not DR.Read() Then
                    booPassValidateSelection = False
                    MsgBox("Invalid Postal Code.")
                    Exit Sub
                End If
                DR.Close()
                SQLConn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub

    Private Sub MSHFlexGrid1_Click()

    End Sub

    ''' <summary>
    ''' Checks the output-specific inputs: the post card name in post card mode, and the named
    ''' customer whenever that box has text.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True
        If strPrintType = "postcards" Then
            Try
                Dim SQL As String
                ' The table name is built by concatenation because a SQL parameter cannot name a
                ' table. The post card name itself goes in as a parameter.
                SQL = "select * from PostCards" & strPublicAppInitials & " where PostCardName = @PostCardName"
                Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                SQLConn.Open()
                Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
                cmd.Parameters.AddWithValue("@PostCardName", cmbPostCard.Text)
                Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                If Not DR.Read() Then
                    booPassValidations = False
                    MsgBox("Invalid Post Card Name.")
                    Exit Sub
                End If
                DR.Close()
                SQLConn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

        ' Runs only when the single-customer box has text. The count comes first, so an empty
        ' stored selection stops here before the name lookup.
        If Trim(cmbSelect1Customer.Text) <> "" Then
            ' Counts rows of the stored selection query, which reflects the last criterion picked
            ' from a list, not necessarily the text now in the customer box.
            If DBGetSet.GetRecordCount(strMarketingSelectionSQL) < 1 Then
                booPassValidations = False
                MsgBox("No Customers Selected.")
                Exit Sub
            End If
            Try
                Dim SQL As String
                ' Compares FullName exactly. Two customers sharing a name both satisfy this, and
                ' the check only needs one.
                SQL = "select FullName from CustomersMain where FullName = @FullName and AppID LIKE @AppID"
                Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                SQLConn.Open()
                Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
                cmd.Parameters.AddWithValue("@FullName", cmbSelect1Customer.Text)
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                If Not DR.Read() Then
                    booPassValidations = False
                    MsgBox("Invalid Customer.")
                    Exit Sub
                End If
                DR.Close()
                SQLConn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

    End Sub

    Private Sub ValidateLogin()

    End Sub

    ''' <summary>
    ''' Reloads the single-customer list for the current mode. It is called when email or SMS mode
    ''' is chosen.
    ''' </summary>
    Private Sub PopulateSelect1ClientCombo()
        cmbSelect1Customer.Items.Clear()
        Dim SQL As String
        If strPrintType = "email" Then
            ' Email <> '' drops blank addresses. Under SQL comparison rules it also drops NULL
            ' Email, since comparing NULL gives unknown rather than true.
            SQL = "select ID, FullName, LastName, Email from CustomersMain where Email <> '' and AppID LIKE @AppID order by LastName"
        Else
            ' Every mode except "email" lists all customers of the app, including SMS mode.
            SQL = "select ID, FullName, LastName from CustomersMain where AppID LIKE @AppID order by LastName"
        End If
        Try
            Dim SQLConn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            SQLConn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(SQL, SQLConn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim DR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
            While DR.Read
                cmbSelect1Customer.Items.Add("" & DR("FullName"))
            End While
            DR.Close()
            SQLConn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validations run before any dialog opens. Unless Birthdays is ticked, the criterion last
    ''' touched is checked again first, so text no customer has stops here. The month-order check
    ''' applies only to mailing labels with Birthdays ticked.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If chkBirthdays.Checked = False Then
            ValidateSelection()
            If booPassValidateSelection = False Then
                Exit Sub
            End If
        End If
        Validations()
        If booPassValidations = False Then
            Exit Sub
        End If

        ' With SMS or post cards chosen, neither branch runs, so the click validates and then
        ' opens nothing.
        If radGroupEmail.Checked = True Then
            frmMarketingEmail.ShowDialog()
        ElseIf radMailingLabels.Checked = True Then
            If chkBirthdays.Checked = True Then
                ' The month range must not wrap past December. For example, start 11 and end 2 is
                ' rejected because 11 > 2, while start 2 and end 11 passes. If neither month was
                ' picked, both values are 0 and the check passes.
                If intBirthdayStartMonth > intBirthdayEndMonth Then
                    MsgBox("Invalid Months.")
                    Exit Sub
                End If
            End If
            frmRptMarketingLabels.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the box is ticked. Unticking it, including by the other criteria handlers,
    ''' changes neither the stored query nor the label.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        If chkSelectAll.Checked = True Then
            strSelectionType = "select all"
            ' Each box is blanked only if it has text, so boxes that are already empty are not
            ' written again.
            If cmbCity.Text <> "" Then
                cmbCity.Text = ""
            End If
            If cmbState.Text <> "" Then
                cmbState.Text = ""
            End If
            If cmbPostalCode.Text <> "" Then
                cmbPostalCode.Text = ""
            End If
            If cmbSelect1Customer.Text <> "" Then
                cmbSelect1Customer.Text = ""
            End If
            If chkSelectAll.Checked = True Then
                ' Selects every customer of the app. The count shown comes from running this same
                ' query.
                strMarketingSelectionSQL = "select * from CustomersMain where AppID LIKE '%" & strPublicAppID & "%'"
                lblCustomersSelected.Text = DBGetSet.GetRecordCount(strMarketingSelectionSQL) & " Customer(s) selected."
            ElseIf chkSelectAll.Checked = False Then
                strMarketingSelectionSQL = "0 Customer(s) selected."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box checks its text right away, so a value no customer has is reported before
    ''' Print is pressed.
    ''' </summary>
    Private Sub cmbCity_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCity.LostFocus
        strSelectionType = "city"
        ValidateSelection()
    End Sub

    ''' <summary>
    ''' Picking a city makes it the only criterion: the other three boxes are blanked and Select All
    ''' is unticked, then the query and count are rebuilt.
    ''' </summary>
    Private Sub cmbCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCity.SelectedIndexChanged
        cmbState.Text = ""
        cmbPostalCode.Text = ""
        cmbSelect1Customer.Text = ""
        chkSelectAll.Checked = False
        strSelectionType = "city"
        ' Replace doubles each single quote so the value stays one SQL literal. For example, Coeur
        ' d'Alene becomes 'Coeur d''Alene'.
        strMarketingSelectionSQL = "select * from CustomersMain where City = '" & Replace(cmbCity.Text, "'", "''") & "' and AppID LIKE '%" & strPublicAppID & "%'"
        lblCustomersSelected.Text = DBGetSet.GetRecordCount(strMarketingSelectionSQL) & " Customer(s) selected."
    End Sub

    Private Sub cmbMarketingCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cmbPostalCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPostalCode.LostFocus
        strSelectionType = "postalcode"
        ValidateSelection()
    End Sub


    ''' <summary>
    ''' Sets strSelectionType to "postal code", with a space, while the LostFocus handler above sets
    ''' "postalcode". ValidateSelection tests only the latter.
    ''' </summary>
    Private Sub cmbPostalCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPostalCode.SelectedIndexChanged
        strSelectionType = "postal code"
        cmbState.Text = ""
        cmbCity.Text = ""
        cmbSelect1Customer.Text = ""
        chkSelectAll.Checked = False
        strMarketingSelectionSQL = "select * from CustomersMain where PostalCode = '" & Replace(cmbPostalCode.Text, "'", "''") & "' and AppID LIKE '%" & strPublicAppID & "%'"
        lblCustomersSelected.Text = DBGetSet.GetRecordCount(strMarketingSelectionSQL) & " Customer(s) selected."
    End Sub

    Private Sub cmbSelect1Customer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelect1Customer.LostFocus
        strSelectionType = "select1customer"
        ValidateSelection()
    End Sub

    ''' <summary>
    ''' Clears the city and postal code boxes and Select All, but leaves the state box as it is,
    ''' before rebuilding the query for one full name.
    ''' </summary>
    Private Sub cmbSelect1Customer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelect1Customer.SelectedIndexChanged
        strSelectionType = "select1customer"
        cmbCity.Text = ""
        cmbPostalCode.Text = ""
        chkSelectAll.Checked = False
        strMarketingSelectionSQL = "select * from CustomersMain where FullName = '" & Replace(cmbSelect1Customer.Text, "'", "''") & "' and AppID LIKE '%" & strPublicAppID & "%'"
        lblCustomersSelected.Text = DBGetSet.GetRecordCount(strMarketingSelectionSQL) & " Customer(s) selected."
    End Sub

    Private Sub cmbState_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbState.LostFocus
        strSelectionType = "state"
        ValidateSelection()
    End Sub

    ''' <summary>
    ''' Same pattern as the city handler: the state becomes the only criterion and the query and
    ''' count are rebuilt with the quote-doubled value.
    ''' </summary>
    Private Sub cmbState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbState.SelectedIndexChanged
        strSelectionType = "state"
        cmbCity.Text = ""
        cmbPostalCode.Text = ""
        cmbSelect1Customer.Text = ""
        chkSelectAll.Checked = False
        strMarketingSelectionSQL = "select * from CustomersMain where State = '" & Replace(cmbState.Text, "'", "''") & "' and AppID LIKE '%" & strPublicAppID & "%'"
        lblCustomersSelected.Text = DBGetSet.GetRecordCount(strMarketingSelectionSQL) & " Customer(s) selected."
    End Sub

    ''' <summary>
    ''' Switching to email mode unticks Select All, disables the post card inputs, warns the user,
    ''' and reloads the customer list so it holds only customers with an email address.
    ''' </summary>
    Private Sub radGroupEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGroupEmail.CheckedChanged
        If radGroupEmail.Checked = True Then
            strPrintType = "email"
            btnPrint.Text = "Send Email"
            chkSelectAll.Checked = False
            If radGroupEmail.Checked = True Then
                lblPostalCode.Enabled = False
                cmbPostCard.Enabled = False
                lblPostCardName.Enabled = False
            End If
            MsgBox("Customers with no email address will not be selected.", vbInformation)
            PopulateSelect1ClientCombo()
        End If
    End Sub

    ''' <summary>
    ''' Switching to labels blanks the single customer and resets the count text, but the stored
    ''' selection query is kept.
    ''' </summary>
    Private Sub radMailingLabels_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMailingLabels.CheckedChanged
        If radMailingLabels.Checked = True Then
            cmbSelect1Customer.Text = ""
            btnPrint.Text = "Print Labels"
            lblCustomersSelected.Text = "0 Customers Selected"
            If radMailingLabels.Checked = True Then
                strPrintType = "labels"
                lblPostalCode.Enabled = False
                cmbPostCard.Enabled = False
                lblPostCardName.Enabled = False
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Post card mode is the only one that enables the post card name inputs, which Validations
    ''' then checks against the post card table.
    ''' </summary>
    Private Sub radPostCards_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPostCards.CheckedChanged
        If radPostCards.Checked = True Then
            cmbSelect1Customer.Text = ""
            lblCustomersSelected.Text = "0 Customers Selected"
            strPrintType = "postcards"
            lblPostalCode.Enabled = True
            lblPostCardName.Enabled = True
            cmbPostCard.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the table name with strPublicLoginID as a suffix, so each login gets its own table.
    ''' ID is an identity column starting at 1 and stepping by 1.
    ''' </summary>
    Private Sub CreateTable()
        Dim SQL As String = "CREATE TABLE tmpMarketingSelection" & strPublicLoginID & " ("
        SQL = SQL & "[ID] INTEGER IDENTITY(1,1) NOT NULL,"
        SQL = SQL & "[FullName] nvarchar(100),"
        SQL = SQL & "[Email] nvarchar(50)"
        RunSQL(SQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    ''' <summary>
    ''' Blanks every location and customer criterion, the post card name and the count label. The
    ''' month pickers and Birthdays are left unchanged.
    ''' </summary>
    Private Sub ClearFields()
        cmbCity.Text = ""
        cmbState.Text = ""
        cmbPostalCode.Text = ""
        cmbSelect1Customer.Text = ""
        cmbPostCard.Text = ""
        chkSelectAll.Checked = False
        lblCustomersSelected.Text = ""
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    ''' <summary>
    ''' Mirrors the email handler. Because strPrintType becomes "sms", PopulateSelect1ClientCombo
    ''' lists all customers rather than only those with an email address.
    ''' </summary>
    Private Sub radGroupSMS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGroupSMS.CheckedChanged
        If radGroupSMS.Checked = True Then
            strPrintType = "sms"
            btnPrint.Text = "Send Text Message"
            chkSelectAll.Checked = False
            If radGroupSMS.Checked = True Then
                lblPostalCode.Enabled = False
                cmbPostCard.Enabled = False
                lblPostCardName.Enabled = False
            End If
            MsgBox("Customers with no Cell Phone Number will not be selected.", vbInformation)
            PopulateSelect1ClientCombo()
        End If
    End Sub

    Private Sub chkBirthdays_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBirthdays.CheckedChanged
        BirthdaysEnableDisable()
    End Sub

    ''' <summary>
    ''' Birthday mode and the location and customer criteria are exclusive in the UI: ticking
    ''' Birthdays disables all of the latter and enables the month pickers, and unticking reverses
    ''' this. btnPrint_Click likewise skips ValidateSelection while Birthdays is ticked.
    ''' </summary>
    Private Sub BirthdaysEnableDisable()
        If chkBirthdays.Checked = True Then
            cmbStartMonth.Enabled = True
            cmbEndMonth.Enabled = True
            lblStartMonth.Enabled = True
            lblEndMonth.Enabled = True
            lblSelect1Customer.Enabled = False
            cmbSelect1Customer.Enabled = False
            lblCity.Enabled = False
            lblState.Enabled = False
            lblPostalCode.Enabled = False
            cmbCity.Enabled = False
            cmbState.Enabled = False
            cmbPostalCode.Enabled = False
            chkSelectAll.Enabled = False
        Else
            cmbStartMonth.Enabled = False
            cmbEndMonth.Enabled = False
            lblStartMonth.Enabled = False
            lblEndMonth.Enabled = False
            lblSelect1Customer.Enabled = True
            cmbSelect1Customer.Enabled = True
            lblCity.Enabled = True
            lblState.Enabled = True
            lblPostalCode.Enabled = True
            cmbCity.Enabled = True
            cmbState.Enabled = True
            cmbPostalCode.Enabled = True
            chkSelectAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen month number; for example, picking March stores 3. When SelectedItem is
    ''' Nothing, reading Value throws, the empty Catch ignores it, and the previous number is kept.
    ''' </summary>
    Private Sub cmbStartMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStartMonth.SelectedIndexChanged
        Try
            intBirthdayStartMonth = CInt(CType(cmbStartMonth.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as the start month: it stores the end month number and keeps the last value if no item
    ''' is selected.
    ''' </summary>
    Private Sub cmbEndMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEndMonth.SelectedIndexChanged
        Try
            intBirthdayEndMonth = CInt(CType(cmbEndMonth.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub


End Class
