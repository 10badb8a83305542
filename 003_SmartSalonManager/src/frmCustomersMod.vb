' Shows one client record from the CustomersMain table for viewing, adding or editing. At load it
' reads the shared caller string strPublicfrmCustomersModCalledFrom to pick a mode and a client
' ID: it copies the ID from another form, or takes it from GetMainID for a new client. ReadData
' fills the controls from that row, and WriteData sends the controls back as a single UPDATE keyed
' on intCustomerID. Both the save button and FormClosing branch on the same caller string to hand
' the ID back to the calling form or to refill the main client list, so both run on every save.
Imports System.Data.SqlServerCe
Imports System.Reflection
Public Class frmCustomersMod
    ''' <summary>
    ''' Used only by WriteData, to convert the three date pickers' short-date strings with
    ''' MakeUSDate before they are placed inside the SQL text.
    ''' </summary>
    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' ID of the CustomersMain row this form works on. Load sets it from the calling form or from
    ''' GetMainID. ReadData and WriteData key on it, and the save and close handlers copy it back to
    ''' the appointment forms.
    ''' </summary>
    Public intCustomerID As Integer
    ''' <summary>
    ''' Set by Validations and tested by btnSaveAndClose_Click. WriteData runs only when it is True.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Load sets this True only on its fallback branch, where the caller matched none of the named
    ''' callers. On close it makes FormClosing clean up and refill the main client list instead of
    ''' passing the ID back to an appointment editor.
    ''' </summary>
    Dim booReloadCustomersMainListBox As Boolean
    ''' <summary>
    ''' File paths of the main, before and after pictures. ReadData loads them, WriteData stores
    ''' them and LoadImages displays them. ClearFields resets each to an empty string.
    ''' </summary>
    Public strImageNameMain As String
    Public strImageNameBefore As String
    Public strImageNameAfter As String
    ''' <summary>
    ''' Filled from whichever contact radio is checked and written by WriteData as ContactPhone.
    ''' ReadData declares a local of the same name, so reading a record leaves this field unchanged.
    ''' </summary>
    Public strContactPhone As String
    ''' <summary>
    ''' The gender radio handlers set this to "Male" or "Female". WriteData declares its own local
    ''' strGender holding "male" or "female", and that local is the value saved.
    ''' </summary>
    Public strGender As String
    ''' <summary>
    ''' Shared by WriteData and the employee query in PopulateCombos. The other methods that run
    ''' queries declare their own local strSQL.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Appointment message text for this client. Load clears it, ReadData fills it from
    ''' CustomerApptMessage and WriteData saves it.
    ''' </summary>
    Public strCustomerApptMsg As String
    ''' <summary>
    ''' Only the SelectedIndexChanged handler of cmbPreferredEmployee sets this, from the selected
    ''' VDPair's Value. Until that handler runs it holds Integer's default of 0, and WriteData
    ''' writes it as PreferredEmployeeID.
    ''' </summary>
    Dim intPreferredEmployee As Integer
    ''' <summary>
    ''' Set by CreateClientIdentificationNumber after a save that adds a client.
    ''' </summary>
    Dim lngCustomerIdentificationNumber As Long
    Private DBGetSet As New DBGetSet
    ''' <summary>
    ''' Runs on every close, whether the user saved or cancelled, so the hand-back steps below also
    ''' run after Cancel or Esc.
    ''' </summary>
    Private Sub frmCustomersMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The fallback caller path refreshes the main list. Every other path passes the ID or the
        ' new name back to the appointment form that opened this one.
        If booReloadCustomersMainListBox = True Then
            frmCustomersMain.DeleteBlankRecords()
            PauseTime(0)
            btnClose.Cursor = Cursors.WaitCursor
            ' The same query text is stored on the main form and then run through FillListBox, so
            ' the two match. Only rows whose AppID contains strPublicAppID are listed.
            frmCustomersMain.strSQL = "select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%' order by FullName"
            frmCustomersMain.FillListBox("select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%' order by FullName")
            btnClose.Cursor = Cursors.Default
        Else
            ' When the form was opened to add a client from the appointment editor, the new ID is
            ' published through frmApptsMain.intCustomerIDAdd.
            If strPublicfrmCustomersModCalledFrom = "frmApptsEdit" Then
                frmApptsMain.intCustomerIDAdd = intCustomerID
            Else
                If strPublicfrmCustomersModCalledFrom = "frmResourceApptsEdit" Then
                    frmResourceApptsMain.intCustomerIDAdd = intCustomerID
                Else
                    ' After an edit, the caller's customer combo is rebuilt and set to "First
                    ' Last", the same form as the FullName that WriteData stores. For example,
                    ' "Ann" and "Lee" select "Ann Lee", so a renamed client shows under the new
                    ' name.
                    If strPublicfrmCustomersModCalledFrom = "frmApptsEdit-Edit" Then
                        frmApptsEdit.cmbCustomerName.Items.Clear()
                        frmApptsEdit.PopulateCustomerCombo()
                        frmApptsEdit.cmbCustomerName.Text = txtFirstName.Text & " " & txtLastName.Text

                    Else
                        If strPublicfrmCustomersModCalledFrom = "frmResourceApptsEdit-Edit" Then
                            frmResourceApptsEdit.cmbCustomerName.Items.Clear()
                            frmResourceApptsEdit.PopulateCustomerCombo()
                            frmResourceApptsEdit.cmbCustomerName.Text = txtFirstName.Text & " " & txtLastName.Text
                        End If
                    End If
                End If

            End If
        End If
    End Sub

    Private Sub frmCustomersMod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes Esc act as the Close button, so a cancel also goes through FormClosing.
        Me.CancelButton = btnClose
        booReloadCustomersMainListBox = False
        strCustomerApptMsg = ""
        ' Resets every input before a mode is chosen, so only the values filled in below appear.
        ClearFields()
        frmCustomersMain.DeleteBlankRecords()
        ' When the software type is "Lite", the discounts, visits, purchases and before/after
        ' pictures are turned off and both discounts are set to 0.
        If strPublicSoftwareType = "Lite" Then
            LiteVersionDisables()
        End If
        ' This branch and the next two open a read-only view: the ID comes from
        ' frmSalesTicketsMain, the save button is hidden and the row is loaded.
        If strPublicfrmCustomersModCalledFrom = "frmOrdersMod" Then
            intCustomerID = frmSalesTicketsMain.intCustomerID
            Text = "View Client Information"
            btnSaveAndClose.Visible = False
            ReadData()
        Else
            If strPublicfrmCustomersModCalledFrom = "frmSalesTicketsReturnsMod" Then
                intCustomerID = frmSalesTicketsMain.intCustomerID
                Text = "View Client Information"
                btnSaveAndClose.Visible = False
                ReadData()
            Else

                If strPublicfrmCustomersModCalledFrom = "frmOrdersFindCustomer" Then
                    intCustomerID = frmSalesTicketsMain.intCustomerID
                    Text = "View Client Information"
                    btnSaveAndClose.Visible = False
                    ReadData()
                Else

                    ' The add branches prefill the names (and, for online clients, the email) from
                    ' the caller and take a fresh ID from GetMainID. They do not call ReadData, so
                    ' the pictures stay blank.
                    If strPublicfrmCustomersModCalledFrom = "frmOnlineApptsMain" Then
                        Text = "Add Online Client"
                        txtFirstName.Text = frmOnlineApptsMain.strFirstName
                        txtLastName.Text = frmOnlineApptsMain.strLastName
                        txtEmail.Text = frmOnlineApptsMain.strDownloadedCustomerEmail
                        intCustomerID = GetMainID("CustomersMain", "FullName")
                    Else

                        If strPublicfrmCustomersModCalledFrom = "frmApptsEdit" Then
                            Text = "Add Client"
                            txtFirstName.Text = frmApptsEdit.strFirstName
                            txtLastName.Text = frmApptsEdit.strLastName
                            intCustomerID = GetMainID("CustomersMain", "FullName")
                        Else
                            If strPublicfrmCustomersModCalledFrom = "frmResourceApptsEdit" Then
                                Text = "Add Client"
                                txtFirstName.Text = frmResourceApptsEdit.strFirstName
                                txtLastName.Text = frmResourceApptsEdit.strLastName
                                intCustomerID = GetMainID("CustomersMain", "FullName")
                            Else
                                If strPublicfrmCustomersModCalledFrom = "frmApptsWaitingListAdd" Then
                                    Text = "Add Client"
                                    txtFirstName.Text = frmApptsWaitingListAdd.strFirstName
                                    txtLastName.Text = frmApptsWaitingListAdd.strLastName
                                    intCustomerID = GetMainID("CustomersMain", "FullName")

                                Else
                                    ' Editing from an appointment editor reuses the ID that the
                                    ' appointments form holds in intCustomerIDAdd.
                                    If strPublicfrmCustomersModCalledFrom = "frmApptsEdit-Edit" Then
                                        Text = "Edit Client"
                                        intCustomerID = frmApptsMain.intCustomerIDAdd
                                        ReadData()
                                    Else

                                        If strPublicfrmCustomersModCalledFrom = "frmResourceApptsEdit-Edit" Then
                                            Text = "Edit Client"
                                            intCustomerID = frmResourceApptsMain.intCustomerIDAdd
                                            ReadData()
                                        Else
                                            ' Any caller not named above is treated as the main
                                            ' client list. Its strButtonClicked value of "Edit" or
                                            ' anything else decides between edit and add.
                                            booReloadCustomersMainListBox = True
                                            If frmCustomersMain.strButtonClicked = "Edit" Then
                                                Text = "Edit Client"
                                                intCustomerID = frmCustomersMain.intCustomerID
                                                If frmCustomersMain.strButtonClicked = "Edit" Then
                                                    ReadData()
                                                End If
                                            Else
                                                Text = "Add Client"
                                                intCustomerID = GetMainID("CustomersMain", "FullName")
                                            End If
                                        End If
                                    End If

                                End If
                            End If
                        End If

                    End If
                End If
            End If
        End If
        ' Runs after the mode branches, so the category and employee lists are filled after
        ' ReadData has set the combos' text.
        PopulateCombos()
        RemoveIllegalCharacters(txtFirstName.Text)
        RemoveIllegalCharacters(txtLastName.Text)
        ' Users logged in with either of the two listed login IDs skip the permission check.
        ' Everyone else goes through ValidateSecurity.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If


    End Sub
    ''' <summary>
    ''' Loads the row for intCustomerID into the controls and then shows its pictures. If no row
    ''' matches, the controls keep the cleared values. Any exception is written to the error log and
    ''' is not rethrown.
    ''' </summary>
    Private Sub ReadData()
        Try
            Dim cnnDBConnection As SqlCeConnection
            Dim cmdDBCommand As SqlCeCommand
            Dim dtrDBDataReader As SqlCeDataReader
            Dim strSQL As String
            Dim strContactPhone As String
            ' The integer ID is joined straight into the query text.
            strSQL = "SELECT * from CustomersMain where ID=" & intCustomerID
            cnnDBConnection = New SqlCeConnection(strPublicConnectionString)
            cnnDBConnection.Open()
            cmdDBCommand = New SqlCeCommand(strSQL, cnnDBConnection)
            dtrDBDataReader = cmdDBCommand.ExecuteReader
            strContactPhone = ""
            If dtrDBDataReader.Read Then
                ' Prefixing "" makes VB's & operator turn a DBNull column into an empty string
                ' instead of throwing.
                txtFirstName.Text = "" & dtrDBDataReader.Item("FirstName")
                txtLastName.Text = "" & dtrDBDataReader.Item("LastName")
                txtStreet.Text = "" & dtrDBDataReader.Item("Street")
                txtEmail.Text = "" & dtrDBDataReader.Item("Email")
                txtCity.Text = "" & dtrDBDataReader.Item("City")
                txtState.Text = "" & dtrDBDataReader.Item("State")
                txtPostalCode.Text = "" & dtrDBDataReader.Item("PostalCode")
                txtHomePhone.Text = "" & dtrDBDataReader.Item("HomePhone")
                txtWorkPhone.Text = "" & dtrDBDataReader.Item("WorkPhone")
                txtCellPhone.Text = "" & dtrDBDataReader.Item("CellPhone")
                cmbCategory.Text = "" & dtrDBDataReader.Item("Category")
                strImageNameMain = "" & dtrDBDataReader.Item("ImageNameMain")
                strImageNameBefore = "" & dtrDBDataReader.Item("ImageNameBefore")
                strImageNameAfter = "" & dtrDBDataReader.Item("ImageNameAfter")
                ' Loyalty points are not a column of this row. A helper computes them from the
                ' client ID.
                txtLoyaltyPoints.Text = GetNumberOfLoyaltyPointsForThisCustomer(intCustomerID)
                txtProductDiscount.Text = "" & dtrDBDataReader.Item("ProductDiscount")
                txtServiceDiscount.Text = "" & dtrDBDataReader.Item("ServiceDiscount")
                ' All four values are passed as strings, so the contact radio is chosen by plain
                ' text equality.
                SelectContactPhoneRadio("" & dtrDBDataReader.Item("ContactPhone"),
                                "" & dtrDBDataReader.Item("HomePhone"),
            "" & dtrDBDataReader.Item("WorkPhone"),
            "" & dtrDBDataReader.Item("CellPhone"))
                ' The box is checked only when Val reads the stored text as -1. Any other value,
                ' including an empty one, leaves it unchecked.
                If Val("" & dtrDBDataReader.Item("EnableOnline")) = -1 Then
                    chkEnableOnline.Checked = True
                Else
                    chkEnableOnline.Checked = False
                End If
                txtLID.Text = "" & dtrDBDataReader.Item("LID")

                txtLastLogin.Text = "" & dtrDBDataReader.Item("LastLogin")
                ' CInt throws on a null PreferredEmployeeID. That sends control to the Catch
                ' block, skipping the remaining fields and LoadImages.
                cmbPreferredEmployee.Text = GetNumberValue("EmployeesMain", "FullName", CInt(dtrDBDataReader.Item("PreferredEmployeeID")))
                dtBirthDay.Text = dtrDBDataReader.Item("Birthday")
                dtAnniversary.Text = dtrDBDataReader.Item("Anniversary")
                dtSpecialDay.Text = "" & dtrDBDataReader.Item("SpecialDay")
                ' A null value unchecks the box. True checks it and shows the message button.
                ' False leaves the cleared state from ClearFields.
                If Not IsDBNull(dtrDBDataReader.Item("EnableCustomerApptMsg")) Then
                    If dtrDBDataReader.Item("EnableCustomerApptMsg") = True Then
                        chkEnableCustomerApptMsg.Checked = True
                        btnApptMsg.Visible = True
                    End If
                Else
                    chkEnableCustomerApptMsg.Checked = False
                End If
                strCustomerApptMsg = "" & dtrDBDataReader.Item("CustomerApptMessage")
                ' This overwrites the text set a few lines above, so the GetEmployeeName result is
                ' the one shown.
                cmbPreferredEmployee.Text = GetEmployeeName(dtrDBDataReader.Item("PreferredEmployeeID"))
                ' The comparison is exact and case-sensitive. Any value other than "male",
                ' including empty, selects female. WriteData stores the lowercase words, so its
                ' values round-trip.
                If "" & dtrDBDataReader.Item("Gender") = "male" Then
                    radGenderMale.Checked = True
                Else
                    radGenderFemale.Checked = True
                End If
                ' An AgeGroup other than the three names leaves all three radios unchecked, and
                ' GetAgeGroup then saves an empty string.
                If ("" & dtrDBDataReader.Item("AgeGroup")) = "Child" Then
                    radAgeGroupChild.Checked = True
                Else
                    If ("" & dtrDBDataReader.Item("AgeGroup")) = "Adult" Then
                        radAgeGroupAdult.Checked = True
                    Else
                        If ("" & dtrDBDataReader.Item("AgeGroup")) = "Senior" Then
                            radAgeGroupSenior.Checked = True
                        End If
                    End If
                End If
                If ("" & dtrDBDataReader.Item("SkinType")) = "Fair" Then
                    radSkinTypeFair.Checked = True
                ElseIf ("" & dtrDBDataReader.Item("SkinType")) = "Light" Then
                    radSkinTypeLight.Checked = True
                ElseIf ("" & dtrDBDataReader.Item("SkinType")) = "Medium" Then
                    radSkinTypeMedium.Checked = True
                ElseIf ("" & dtrDBDataReader.Item("SkinType")) = "Dark" Then
                    radSkinTypeDark.Checked = True
                End If
                ' Visit dates are shown only when present, in the short-date "d" format. A null
                ' value leaves the box empty.
                If Not IsDBNull(dtrDBDataReader.Item("FirstVisit")) Then
                    txtFirstVisit.Text = "" & Format(dtrDBDataReader.Item("FirstVisit"), "d")
                End If
                If Not IsDBNull(dtrDBDataReader.Item("LastVisit")) Then
                    txtLastVisit.Text = "" & Format(dtrDBDataReader.Item("LastVisit"), "d")
                End If
            End If
            dtrDBDataReader.Close()
            cnnDBConnection.Close()
            ' Runs after the reader is closed, using the three image paths just read.
            LoadImages()
        Catch ex As Exception
            strPublicProcedureName = MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Sets the flag True with no checks, so every press of Save reaches WriteData.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True
    End Sub
    ''' <summary>
    ''' First match in the order home, work, cell wins. If no radio is checked, strContactPhone
    ''' keeps its earlier value. WriteData calls this just before building the SQL, so the current
    ''' text of the box is stored.
    ''' </summary>
    Private Sub GetContactPhone()
        If radContactHomePhone.Checked = True Then
            strContactPhone = txtHomePhone.Text
        ElseIf radContactWorkPhone.Checked = True Then
            strContactPhone = txtWorkPhone.Text
        ElseIf radContactCellPhone.Checked = True Then
            strContactPhone = txtCellPhone.Text
        End If
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the text stays inside its SQL string literal. For example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function
    ''' <summary>
    ''' Builds one UPDATE for every edited column of the row at intCustomerID and runs it through
    ''' RunSQL. The row must already exist under that ID.
    ''' </summary>
    Private Sub WriteData()
        Dim booChkEnableOnline As Boolean = False
        Dim booChkEnableCustomerApptMsg As Boolean = False
        ' Left at the Integer default of 0 unless the box is checked, so an unchecked box writes
        ' 0.
        Dim intEnsableClientApptMsg As Integer
        Dim strGender As String

        If chkEnableOnline.Checked = True Then
            booChkEnableOnline = True
        End If
        If radGenderMale.Checked = True Then
            strGender = "male"
        Else
            strGender = "female"
        End If
        If chkEnableCustomerApptMsg.Checked = True Then
            intEnsableClientApptMsg = 1
        End If
        GetContactPhone()
        strSQL = "Update CustomersMain SET "
        strSQL = strSQL & "FirstName='" & SqlText(txtFirstName.Text) & "', "
        strSQL = strSQL & "LastName='" & SqlText(txtLastName.Text) & "', "

        ' FullName is first name, one space, last name. The list queries sort by it and
        ' FormClosing matches the combo text in the same form.
        strSQL = strSQL & "FullName='" & SqlText(txtFirstName.Text) & " " & SqlText(txtLastName.Text) & "', "
        strSQL = strSQL & "Street='" & SqlText(txtStreet.Text) & "', "
        strSQL = strSQL & "City='" & SqlText(txtCity.Text) & "', "
        strSQL = strSQL & "State='" & SqlText(txtState.Text) & "', "
        strSQL = strSQL & "PostalCode='" & SqlText(txtPostalCode.Text) & "', "
        strSQL = strSQL & "HomePhone='" & SqlText(txtHomePhone.Text) & "', "
        ' Numeric column, so the value is written without quotes.
        strSQL = strSQL & "PreferredEmployeeID=" & intPreferredEmployee & ", "
        strSQL = strSQL & "WorkPhone='" & SqlText(txtWorkPhone.Text) & "',"
        strSQL = strSQL & "CellPhone='" & SqlText(txtCellPhone.Text) & "', "
        strSQL = strSQL & "Category='" & SqlText(cmbCategory.Text) & "', "
        strSQL = strSQL & "ContactPhone='" & SqlText(strContactPhone) & "', "
        strSQL = strSQL & "ImageNameMain='" & SqlText(strImageNameMain) & "', "
        strSQL = strSQL & "ImageNameBefore='" & SqlText(strImageNameBefore) & "', "
        strSQL = strSQL & "ImageNameAfter='" & SqlText(strImageNameAfter) & "', "
        strSQL = strSQL & "Gender='" & strGender & "', "
        ' Email is stored in lowercase.
        strSQL = strSQL & "Email='" & SqlText(LCase(txtEmail.Text)) & "', "
        ' Each picker value is turned into a short-date string in the current culture and passed
        ' through MakeUSDate before it is quoted.
        strSQL = strSQL & "Birthday='" & TranslateDates.MakeUSDate(dtBirthDay.Value.ToShortDateString) & "', "
        strSQL = strSQL & "Anniversary='" & TranslateDates.MakeUSDate(dtAnniversary.Value.ToShortDateString) & "', "
        strSQL = strSQL & "SpecialDay='" & TranslateDates.MakeUSDate(dtSpecialDay.Value.ToShortDateString) & "', "
        strSQL = strSQL & "EnableOnline=" & chkEnableOnline.CheckState & ", "
        ' WriteAppID supplies the AppID for this row. The list queries find rows whose AppID
        ' contains strPublicAppID.
        strSQL = strSQL + ("AppID =" & "'" & WriteAppID("CustomersMain", intCustomerID) & "', ")
        ' Val keeps a leading number and drops the rest. "12.5%" becomes 12.5, and "abc" or an
        ' empty box becomes 0.
        strSQL = strSQL & "ServiceDiscount=" & Val(txtServiceDiscount.Text) & ","
        strSQL = strSQL & "ProductDiscount=" & Val(txtProductDiscount.Text) & ","
        strSQL = strSQL & "LID='" & SqlText(txtLID.Text) & "', "

        strSQL = strSQL & "EnableCustomerApptMsg=" & intEnsableClientApptMsg & ","
        strSQL = strSQL & "CustomerApptMessage='" & SqlText(strCustomerApptMsg) & "', "
        strSQL = strSQL & "LastLogin='" & Val(txtLastLogin.Text) & "', "
        ' The age group and skin type come from their radio groups. An empty string is saved when
        ' none is checked.
        strSQL = strSQL & "AgeGroup='" & GetAgeGroup() & "', "
        strSQL = strSQL & "SkinType='" & GetSkinType() & "' "
        ' RunSQL is given the form and method name as a label along with the statement.
        strSQL = strSQL & "where ID=" & intCustomerID
        RunSQL(strSQL, Me.Name.ToString & ": " & MethodInfo.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' Puts the form in a blank state. The gender and contact radios are not touched here.
    ''' </summary>
    Private Sub ClearFields()
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtStreet.Text = ""
        txtProductDiscount.Text = ""
        txtServiceDiscount.Text = ""
        txtEmail.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtPostalCode.Text = ""
        txtHomePhone.Text = ""
        txtWorkPhone.Text = ""
        txtCellPhone.Text = ""
        chkEnableOnline.Text = ""
        txtLID.Text = ""
        txtPassword.Text = ""
        txtLastLogin.Text = ""
        chkEnableCustomerApptMsg.Checked = False
        picMain.Image = Nothing
        picBefore.Image = Nothing
        picAfter.Image = Nothing
        strImageNameMain = ""
        strImageNameBefore = ""
        strImageNameAfter = ""
        cmbCategory.Text = ""
        txtStreet2.Text = ""
        txtProductDiscount.Text = ""
        txtServiceDiscount.Text = ""
        radAgeGroupChild.Checked = False
        radAgeGroupSenior.Checked = False
        radAgeGroupAdult.Checked = False
        radSkinTypeFair.Checked = False
        radSkinTypeMedium.Checked = False
        radSkinTypeLight.Checked = False
        radSkinTypeDark.Checked = False
        ' If Main was not already checked, checking it fires its CheckedChanged handler, which
        ' points the shared picture flag at the main image.
        radPictureMain.Checked = True
    End Sub
    ''' <summary>
    ''' Order: validate, write the row, create an identification number for new clients, hand the ID
    ''' back, then Close. Close raises FormClosing, which runs its own caller branch as well.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()


            ' The identification number is created only when the main list pressed Add or when the
            ' form was opened to add an online client.
            If frmCustomersMain.strButtonClicked = "Add" Or strPublicfrmCustomersModCalledFrom = "frmOnlineApptsMain" Then
                CreateClientIdentificationNumber()
            End If

            ' The online appointments form receives the ID, and the shared flag records that an
            ' online client was created.
            If strPublicfrmCustomersModCalledFrom = "frmOnlineApptsMain" Then
                frmOnlineApptsMain.intCustomerID = intCustomerID
                booPublicCreatedOnlineCust = True
            Else
                ' The appointments main form gets the ID here, and FormClosing also sets its
                ' intCustomerIDAdd.
                If strPublicfrmCustomersModCalledFrom = "frmApptsEdit" Then
                    frmApptsMain.intCustomerID = intCustomerID
                Else
                    ' Every other caller refills the main client list. On the main-list path,
                    ' FormClosing fills it again.
                    frmCustomersMain.FillListBox("select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%' order by FullName")
                End If
            End If
            Me.Close()
        End If
    End Sub

    Private Sub EnableDisableCategoryCombos()

    End Sub

    ''' <summary>
    ''' Fills the category and employee combos, each query in its own Try, so a failure in one is
    ''' logged and the other still loads.
    ''' </summary>
    Private Sub PopulateCombos()
        Dim cnnDBConnection As SqlCeConnection
        Dim cmdDBCommand As SqlCeCommand
        Dim dtrDBDataReader As SqlCeDataReader
        cmbCategory.Items.Clear()
        Try
            Dim strSQL As String

            ' Categories are the distinct values already in CustomersMain, with no AppID filter,
            ' so every application's categories are offered.
            strSQL = "SELECT DISTINCT Category from CustomersMain order by Category"
            cnnDBConnection = New SqlCeConnection(strPublicConnectionString)
            cnnDBConnection.Open()
            cmdDBCommand = New SqlCeCommand(strSQL, cnnDBConnection)
            dtrDBDataReader = cmdDBCommand.ExecuteReader
            strSQL = ""
            Do While dtrDBDataReader.Read
                cmbCategory.Items.Add(dtrDBDataReader.Item("Category"))
            Loop
            dtrDBDataReader.Close()
            cnnDBConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        cmbPreferredEmployee.Items.Clear()
        Try
            strSQL = "select ID, FullName, LastName from EmployeesMain where AppID LIKE '%" & strPublicAppID & "%' order by LastName"
            cnnDBConnection = New SqlCeConnection(strPublicConnectionString)
            cnnDBConnection.Open()
            cmdDBCommand = New SqlCeCommand(strSQL, cnnDBConnection)
            dtrDBDataReader = cmdDBCommand.ExecuteReader
            Do While dtrDBDataReader.Read
                ' Each employee is stored as a VDPair of ID and FullName, so the combo shows the
                ' name and the change handler reads the ID from Value.
                cmbPreferredEmployee.Items.Add(New VDPair(dtrDBDataReader.Item("ID"), CStr(dtrDBDataReader.Item("FullName"))))
            Loop
            dtrDBDataReader.Close()
            cnnDBConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' When login validation is off, the save button keeps its state. Otherwise the Clients modify
    ''' permission set by SecurityModifyCheck enables or disables it.
    ''' </summary>
    Private Sub ValidateSecurity()
        If booPublicValidateLogin = False Then
            Exit Sub
        End If
        SecurityModifyCheck("Clients")
        If booPublicSecurityAllowModify = True Then
            btnSaveAndClose.Enabled = True
        Else
            btnSaveAndClose.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' ReadData calls this once the paths are known. On the add paths it is not reached through
    ''' Load, so the picture boxes stay cleared.
    ''' </summary>
    Sub LoadImages()
        ' Each picture is tried on its own, so an empty or missing path leaves only its own box
        ' as it was. Errors are swallowed.
        Try
            picMain.Image = Image.FromFile(strImageNameMain)
            ' The layout is set only after the main picture loads without error.
            picMain.BackgroundImageLayout = ImageLayout.None
        Catch
        End Try
        Try
            picBefore.Image = Image.FromFile(strImageNameBefore)
        Catch
        End Try
        Try
            picAfter.Image = Image.FromFile(strImageNameAfter)
        Catch
        End Try
    End Sub

    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' All three contact radio handlers repeat the GetContactPhone choice. A switch raises
    ''' CheckedChanged on both the old and the new radio, and both calls settle on the newly checked
    ''' one.
    ''' </summary>
    Private Sub radContactWorkPhone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radContactWorkPhone.CheckedChanged
        If radContactHomePhone.Checked = True Then
            strContactPhone = txtHomePhone.Text
        ElseIf radContactWorkPhone.Checked = True Then
            strContactPhone = txtWorkPhone.Text
        ElseIf radContactCellPhone.Checked = True Then
            strContactPhone = txtCellPhone.Text
        End If

    End Sub

    ''' <summary>
    ''' Both shared strings are set before the modal dialog opens, so the notes form is opened with
    ''' the caller and note type already set.
    ''' </summary>
    Private Sub btnFormulas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormulas.Click
        strPublicFrmCustomersNotesCalledFrom = "frmCustomersMod"
        strPublicNoteType = "Formulas"
        frmCustomersNotes.ShowDialog()
    End Sub

    Private Sub radContactHomePhone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radContactHomePhone.CheckedChanged
        If radContactHomePhone.Checked = True Then
            strContactPhone = txtHomePhone.Text
        ElseIf radContactWorkPhone.Checked = True Then
            strContactPhone = txtWorkPhone.Text
        ElseIf radContactCellPhone.Checked = True Then
            strContactPhone = txtCellPhone.Text
        End If

    End Sub

    Private Sub radContactCelllPhone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radContactCellPhone.CheckedChanged
        If radContactHomePhone.Checked = True Then
            strContactPhone = txtHomePhone.Text
        ElseIf radContactWorkPhone.Checked = True Then
            strContactPhone = txtWorkPhone.Text
        ElseIf radContactCellPhone.Checked = True Then
            strContactPhone = txtCellPhone.Text
        End If
    End Sub

    ''' <summary>
    ''' Checks the contact radio whose number equals the stored ContactPhone, testing home, then
    ''' work, then cell. If home and work both equal it, home wins. If nothing matches, no contact
    ''' radio is checked here.
    ''' </summary>
    Private Sub SelectContactPhoneRadio(ByVal ContactPhone As Object, ByVal HomePhone As Object, ByVal WorkPhone As Object, ByVal CellPhone As Object)
        If ContactPhone = HomePhone Then
            radContactHomePhone.Checked = True
        ElseIf ContactPhone = WorkPhone Then
            radContactWorkPhone.Checked = True
        ElseIf ContactPhone = CellPhone Then
            radContactCellPhone.Checked = True
        Else
            ContactPhone = HomePhone
        End If

    End Sub

    ''' <summary>
    ''' Both gender handlers derive the value from the female radio alone, so either event leaves
    ''' the same result.
    ''' </summary>
    Private Sub radGenderFemale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGenderFemale.CheckedChanged
        If radGenderFemale.Checked Then
            strGender = "Female"
        Else
            strGender = "Male"
        End If
    End Sub

    Private Sub radGenderMale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGenderMale.CheckedChanged
        If radGenderFemale.Checked Then
            strGender = "Female"
        Else
            strGender = "Male"
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnFindPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindPicture.Click
        frmToolsPictureAddEdit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the ID from the selected VDPair. With no selection the cast fails, the exception is
    ''' ignored and the previous ID is kept.
    ''' </summary>
    Private Sub cmbPreferredEmployee_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPreferredEmployee.SelectedIndexChanged
        Try
            intPreferredEmployee = CInt(CType(cmbPreferredEmployee.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtStreet2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStreet2.TextChanged

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    Private Sub btnVisits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisits.Click
        frmCustomersVisits.ShowDialog()
    End Sub

    Private Sub btnPurchases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchases.Click
        frmCustomersPurchases.ShowDialog()
    End Sub

    Private Sub btnNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotes.Click
        strPublicFrmCustomersNotesCalledFrom = "frmCustomersMod"
        strPublicNoteType = "Notes"
        frmCustomersNotes.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes the cleaned text back, so the name is stripped of characters RemoveIllegalCharacters
    ''' rejects before it is saved.
    ''' </summary>
    Private Sub txtFirstName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.LostFocus
        txtFirstName.Text = RemoveIllegalCharacters(txtFirstName.Text)
    End Sub
    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
    End Sub


    Private Sub txtLastName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastName.LostFocus
        txtLastName.Text = RemoveIllegalCharacters(txtLastName.Text)
    End Sub
    Private Sub txtLastName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLastName.TextChanged
    End Sub

    Private Sub btnSendEmail_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
    End Sub

    ''' <summary>
    ''' Keeps the message button's visibility in step with the checkbox, the same rule ReadData
    ''' follows when loading.
    ''' </summary>
    Private Sub chkEnableCustomerApptMsg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableCustomerApptMsg.CheckedChanged
        If chkEnableCustomerApptMsg.Checked = True Then
            btnApptMsg.Visible = True
        Else
            btnApptMsg.Visible = False
        End If
    End Sub

    Private Sub btnApptMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApptMsg.Click
        frmCustomersApptMsg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Val normalises the entry when focus leaves: "10abc" becomes 10 and an empty box becomes 0.
    ''' </summary>
    Private Sub txtServiceDiscount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServiceDiscount.LostFocus
        txtServiceDiscount.Text = Val(txtServiceDiscount.Text)
    End Sub
    Private Sub txtServiceDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtServiceDiscount.TextChanged
    End Sub

    Private Sub txtProductDiscount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProductDiscount.LostFocus
        txtProductDiscount.Text = Val(txtProductDiscount.Text)
    End Sub
    Private Sub txtProductDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductDiscount.TextChanged
    End Sub

    ''' <summary>
    ''' Records this form as the caller in a shared string before the modal webcam dialog opens.
    ''' </summary>
    Private Sub btnTakePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTakePicture.Click
        strPublicFrmToolsWebCamCalledFrom = "frmCustomersMod"
        frmToolsWebcam.ShowDialog()
    End Sub

    ''' <summary>
    ''' These three handlers record the chosen image slot (Main, Before or After) in the shared
    ''' picture string.
    ''' </summary>
    Private Sub radPictureMain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPictureMain.CheckedChanged
        strPublicPictureAddEditCalledFrom = "frmCustomersMod-Main"
    End Sub

    Private Sub radPictureBefore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPictureBefore.CheckedChanged
        strPublicPictureAddEditCalledFrom = "frmCustomersMod-Before"
    End Sub

    Private Sub radPictureAfter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPictureAfter.CheckedChanged
        strPublicPictureAddEditCalledFrom = "frmCustomersMod-After"
    End Sub
    ''' <summary>
    ''' Returns the first checked age group, or "" when none is checked. These are the same three
    ''' words ReadData matches.
    ''' </summary>
    Private Function GetAgeGroup() As String
        Dim strAgeGroup As String = ""
        If radAgeGroupChild.Checked = True Then
            strAgeGroup = "Child"
        ElseIf radAgeGroupAdult.Checked = True Then
            strAgeGroup = "Adult"
        ElseIf radAgeGroupSenior.Checked = True Then
            strAgeGroup = "Senior"
        End If
        Return strAgeGroup
    End Function

    ''' <summary>
    ''' Returns the first checked skin type in the order Fair, Light, Medium, Dark, or "" when none
    ''' is checked, mirroring ReadData.
    ''' </summary>
    Private Function GetSkinType() As String
        Dim strSkinType As String = ""
        If radSkinTypeFair.Checked = True Then
            strSkinType = "Fair"
        ElseIf radSkinTypeLight.Checked = True Then
            strSkinType = "Light"
        ElseIf radSkinTypeMedium.Checked = True Then
            strSkinType = "Medium"
        ElseIf radSkinTypeDark.Checked = True Then
            strSkinType = "Dark"
        End If
        Return strSkinType
    End Function

    ''' <summary>
    ''' Shows the hidden picker, starting at the current date and time.
    ''' </summary>
    Private Sub btnChangeFirstVisitDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFirstVisitDate.Click
        dtChangeFirstVisitDate.Visible = True
        dtChangeFirstVisitDate.Value = Now
    End Sub

    ''' <summary>
    ''' Fixes both discounts at 0 and disables them, so WriteData stores 0 for them.
    ''' </summary>
    Private Sub LiteVersionDisables()
        txtProductDiscount.Enabled = False
        txtServiceDiscount.Enabled = False
        txtServiceDiscount.Text = 0
        txtProductDiscount.Text = 0
        btnVisits.Enabled = False
        btnPurchases.Enabled = False
        radPictureBefore.Enabled = False
        radPictureAfter.Enabled = False
    End Sub
    ''' <summary>
    ''' Counts the clients whose AppID contains strPublicAppID. With none, the fixed start value is
    ''' used. Otherwise it adds 1 to the number from GetLastCustomerIdentificationNumber, so
    ''' 105000682235 would give 105000682236.
    ''' </summary>
    Private Sub CreateClientIdentificationNumber()
        Dim intRecCount As Integer
        intRecCount = DBGetSet.GetRecordCount("select ID from CustomersMain where AppID LIKE '%" & strPublicAppID & "%'")
        If intRecCount < 1 Then
            lngCustomerIdentificationNumber = 105000682230
        Else
            lngCustomerIdentificationNumber = GetLastCustomerIdentificationNumber() + 1
        End If
    End Sub

    ''' <summary>
    ''' Val turns an empty or non-numeric IdentificationNumber into 0. On an error the method logs
    ''' it and returns the last value read, or 0 if no row was read.
    ''' </summary>
    Private Function GetLastCustomerIdentificationNumber() As Long
        Dim lngNumber As Long = 0
        Try
            Dim strSQL As String
            strSQL = "SELECT ID, IdentificationNumber from CustomersMain where AppID LIKE '%" & strPublicAppID & "%' Order By IdentificationNumber DESC"
            Dim cnnDBConnection As SqlCeConnection
            Dim cmdDBCommand As SqlCeCommand
            Dim dtrDBDataReader As SqlCeDataReader
            cnnDBConnection = New SqlCeConnection(strPublicConnectionString)
            cnnDBConnection.Open()
            cmdDBCommand = New SqlCeCommand(strSQL, cnnDBConnection)
            dtrDBDataReader = cmdDBCommand.ExecuteReader
            Do While dtrDBDataReader.Read
                lngNumber = CLng(Val("" & dtrDBDataReader.Item("IdentificationNumber")))
            Loop
            dtrDBDataReader.Close()
            cnnDBConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return lngNumber
    End Function
    Private Sub btnTanPackages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRererralInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRererralInfo.Click
        frmCustomersReferralInfo.ShowDialog()
    End Sub

    Private Sub btnTanPackages_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTanPackages.Click
        frmCustomersTanPackagesInfo.ShowDialog()

    End Sub
    ''' <summary>
    ''' Opens the named PDF through DisplayHelp.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        DisplayHelp("SSClients.pdf")
    End Sub
End Class
