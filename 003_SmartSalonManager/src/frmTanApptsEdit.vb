' Adds one tanning appointment for the slot chosen on frmTanApptsMain. On load it fills a customer
' combo and a service combo, and the radio buttons switch the service list between salon tanning
' services and the chosen customer's live tanning packages. Picking a customer or a service writes
' IDs, names and duration into public fields of frmTanApptsMain, and can pop up the customer's
' appointment message. Saving runs Validations, then GetServiceIDs, then WriteAppt, which reads
' those frmTanApptsMain fields to insert the record, so a customer and a service must be chosen
' first. Closing clears the fields and refreshes the main form's grid.
Imports System.Data.SqlServerCe

Public Class frmTanApptsEdit
    ''' <summary>
    ''' Used only for the record-count check that decides whether the customer has any live
    ''' packages.
    ''' </summary>
    Dim DBGetSet As New DBGetSet
    Dim strTanningClientID As String
    Dim strTanningClientFullName As String
    Dim strPackageType As String
    Dim strOptionClicked As String
    Dim strAssignedColor As String
    Dim strPackageExpireDate As String
    Dim booPassPackageValidation As Boolean
    Dim booPackageExpired As Boolean
    Dim booNumberOfMonths As Boolean
    Dim intNameCounter As Integer
    ''' <summary>
    ''' Set when a customer is picked from the list, and read by the package query and GetApptMsg; a
    ''' typed name that matches no list item does not change it.
    ''' </summary>
    Dim intCustomerID As Integer
    ''' <summary>
    ''' Set when a service or package is picked, and read by GetDuration.
    ''' </summary>
    Dim intServiceID As Integer
    ''' <summary>
    ''' Result of the latest Validations call; callers read it right after calling Validations.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Filled by ParseName just before frmCustomersMod is shown.
    ''' </summary>
    Public strFirstName As String
    Public strLastName As String

    ''' <summary>
    ''' Runs on every close, including the closes after saving, so the main grid is redrawn whether
    ''' or not an appointment was written.
    ''' </summary>
    Private Sub frmTanApptsEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
        frmTanApptsMain.RefreshGrid()

    End Sub

    Private Sub frmTanApptsEdit_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose

        ' If this changes the check state, radService_CheckedChanged fills the service list; the
        ' explicit PopulateCombos call below builds it either way.
        radService.Checked = True

        Me.Text = "Add a Tanning Appointment"
        ' Shown for reference only; the insert takes the room from frmTanApptsMain.strRoom, not
        ' from txtBed.
        txtBed.Text = frmTanApptsMain.strRoom
        cmbCustomer.Visible = True
        PopulateCustomerCombo()
        PopulateCombos()
    End Sub

    Private Sub ClearFields()
        cmbService.Text = ""
        txtBed.Text = ""
        cmbCustomer.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds cmbService as VDPair items (ID plus display text). The ID is an ItemsMainSalon ID
    ''' in service mode and a live-package row ID in package mode.
    ''' </summary>
    Private Sub PopulateCombos()
        cmbService.Items.Clear()
        If radService.Checked = True Then
            Try
                Dim strSQL As String
                ' The LIKE pattern wraps strPublicAppID in % on both sides, so any AppID
                ' containing it matches.
                strSQL = "select ID, ItemName from ItemsMainSalon where " &
                    "AppID LIKE @AppID AND ItemType='Tanning Services' order by ItemName"

                Dim objconnect As New SqlCeConnection(strPublicConnectionString)
                objconnect.Open()

                Dim objcommand As New SqlCeCommand(strSQL, objconnect)
                objcommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                Dim dr As SqlCeDataReader = objcommand.ExecuteReader
                While dr.Read

                    cmbService.Items.Add(New VDPair(dr("ID"), "" & dr("ItemName")))
                End While
                dr.Close()
                objconnect.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        Else

            Try
                Dim strSQL As String

                ' The table name gets strPublicAppInitials appended, and only packages expiring
                ' after the appointment date on the main form are read.
                strSQL = "select * from LiveTanningPackages" & strPublicAppInitials & " where CustomerID = " & intCustomerID &
                    " AND DateExpires > '" & frmTanApptsMain.dtStartDate & "'"

                ' With no live packages, the form switches back to services. Checking radService
                ' raises its CheckedChanged handler, which reloads the service list before this
                ' call exits.
                If DBGetSet.GetRecordCount(strSQL) < 1 Then
                    MsgBox(cmbCustomer.Text & " does not have any Live Tanning Packages.")
                    radService.Checked = True
                    Exit Sub
                End If

                Dim objconnect As New SqlCeConnection(strPublicConnectionString)
                objconnect.Open()

                Dim objcommand As New SqlCeCommand(strSQL, objconnect)
                Dim myDataReader As SqlCeDataReader = objcommand.ExecuteReader

                While (myDataReader.Read())

                    ' Count-based packages stay listed while the used count is at most the
                    ' maximum. For example, with a maximum of 10, a package with 10 used still
                    ' shows and one with 11 does not.
                    If myDataReader("PackageType") = "Number Of Tans" Then

                        If Val(myDataReader("NumberOfTansUsed")) <= myDataReader("MaxNumberOfTans") Then
                            cmbService.Items.Add(New VDPair(myDataReader("ID"), GetPackageName(Val("" & myDataReader("PackageID")))))
                        End If

                    ElseIf myDataReader("DateExpires") = CDate("1/1/2050") Then

                        WritePkgExpireDate(myDataReader("ID"), Val(myDataReader("NumberOfMonths")))

                        cmbService.Items.Add(New VDPair(myDataReader("ID"), GetPackageName(Val("" & myDataReader("PackageID")))))

                    ElseIf Date.Today <= myDataReader("DateExpires") Then


                        cmbService.Items.Add(New VDPair(myDataReader("ID"), GetPackageName(Val("" & myDataReader("PackageID")))))
                    End If

                End While
                myDataReader.Close()

                objconnect.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stamps a live package with today as its start date and today plus NumberOfMonths as its
    ''' expiry. The dates are joined into the SQL as text in the current culture's format. AddMonths
    ''' keeps the day of month where it can and clamps otherwise, so a 1-month package started on
    ''' the 31st of a month expires on the last day of the following month.
    ''' </summary>
    Private Sub WritePkgExpireDate(LivePkgID As Integer, NumberOfMonths As Integer)

        Try
            Dim sqlConnection1 As New SqlCeConnection
            Dim cmd As New SqlCeCommand
            Dim strSQL As String

            sqlConnection1 = New SqlCeConnection(strPublicConnectionString)

            sqlConnection1.Open()

            strSQL = "Update LiveTanningPackages" & strPublicAppInitials & " SET "
            strSQL = strSQL & "DateStarted='" & Date.Today & "', "
            strSQL = strSQL & "DateExpires='" & Date.Today.AddMonths(NumberOfMonths) & "' "
            strSQL = strSQL & "where ID=" & LivePkgID


            cmd = New SqlCeCommand(strSQL, sqlConnection1)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            ' Errors here are logged under the "modUtilsAppts" prefix rather than the form name.
            LogError("modUtilsAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub


    ''' <summary>
    ''' Looks up the IDs by the combo's display text, not by the VDPair value. Package mode resolves
    ''' a tanning package and its category, while service mode resolves a salon service and its
    ''' category.
    ''' </summary>
    Private Sub GetServiceIDs()
        If radService.Checked = True Then
            frmTanApptsMain.intService1IDAdd = GetServiceID(cmbService.Text)
            frmTanApptsMain.intServiceCategory1ID = GetCategoryIDFromServiceID(frmTanApptsMain.intService1IDAdd)
        Else
            frmTanApptsMain.intService1IDAdd = GetTanPkgID(cmbService.Text)
            frmTanApptsMain.intServiceCategory1ID = GetCategoryIDFromTanPkgID(frmTanApptsMain.intService1IDAdd)
        End If
        frmTanApptsMain.strService1NameAdd = cmbService.Text
    End Sub

    Private Sub WriteAppt()
        ' Clears the main form's flag before the record is written.
        frmTanApptsMain.booLoadAddForm = False

        frmTanApptsMain.strClientName = cmbCustomer.Text
        ' Each save gets a fresh reference ID, stored on the main form and passed into the insert.
        frmTanApptsMain.strRefID = CreateUniqueID()

        ' Only the "Add" mode inserts a record; in any other mode this method writes nothing.
        If frmTanApptsMain.strButtonClicked = "Add" Then

            Dim strServiceType As String = ""
            If radService.Checked = True Then
                strServiceType = "Service"
            Else
                strServiceType = "Package"
            End If

            ' Overwrites any duration that GetDuration set when the service was picked, using the
            ' table that matches the selected radio button.
            frmTanApptsMain.intDurationAdd = GetTanDuration(frmTanApptsMain.intService1IDAdd)


            ' Colour comes from the service category and phone from the customer record; the
            ' remaining literal zeros and "Normal" are passed as given for every new appointment.
            InsertTanApptRecord(frmTanApptsMain.dtStartDate, frmTanApptsMain.dtStartTime,
                                frmTanApptsMain.intCustomerIDAdd, cmbCustomer.Text, frmTanApptsMain.strRoom,
                                frmTanApptsMain.intEmployeeID, GetCustomerContactPhone(frmTanApptsMain.intCustomerIDAdd),
                                GetCategoryColor(frmTanApptsMain.intServiceCategory1ID),
                                frmTanApptsMain.intDurationAdd, 0, "Normal", 0, 0, frmTanApptsMain.strRefID, frmTanApptsMain.intServiceCategory1ID,
                                Date.Now, frmTanApptsMain.intService1IDAdd, frmTanApptsMain.strService1NameAdd, 0, 0, 0, 0, 0, strServiceType)
            PauseTime(1)
        End If

    End Sub

    ''' <summary>
    ''' Returns 0 when no row matches or the query fails. Val turns a null or non-numeric Duration
    ''' into 0.
    ''' </summary>
    Private Function GetTanDuration(ID) As Object

        Dim intDuration As Object = 0

        Try
            Dim strSQL As String
            If radService.Checked = True Then
                strSQL = "select ID, Duration from ItemsMainSalon where ItemType='Tanning Services' and ID=" & ID
            Else
                ' In package mode the ID is the one GetTanPkgID returned, so it is looked up in
                ' the TanningPackages table carrying the app initials.
                strSQL = "select ID, Duration from TanningPackages" & strPublicAppInitials & " where ID=" & ID
            End If

            Dim objconnect As New SqlCeConnection(strPublicConnectionString)
            objconnect.Open()

            Dim objcommand As New SqlCeCommand(strSQL, objconnect)
            Dim dr As SqlCeDataReader = objcommand.ExecuteReader

            If dr.Read Then
                intDuration = Val("" & dr("Duration"))

            End If

            dr.Close()
            objconnect.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return intDuration

    End Function

    ''' <summary>
    ''' GetServiceIDs must run before WriteAppt, because WriteAppt reads the service ID, category
    ''' and name that it stores on frmTanApptsMain.
    ''' </summary>
    Private Sub NewSaveAndClose()

        Validations()

        If booPassValidations = False Then Exit Sub

        GetServiceIDs()

        WriteAppt()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists every customer whose AppID contains strPublicAppID, sorted by last name but showing
    ''' the full name. It is public, so other code can refill the list, for example after a customer
    ''' is added.
    ''' </summary>
    Public Sub PopulateCustomerCombo()

        cmbCustomer.Items.Clear()

        Try

            Dim strSQL As String
            strSQL = "select ID, FullName, LastName from CustomersMain " &
                    "where AppID LIKE @AppID order by LastName"

            Dim objconnect As New SqlCeConnection(strPublicConnectionString)

            objconnect.Open()
            Dim objcommand As New SqlCeCommand(strSQL, objconnect)
            objcommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = objcommand.ExecuteReader

            While dr.Read
                cmbCustomer.Items.Add(New VDPair(dr("ID"), "" & dr("FullName")))
            End While

            dr.Close()
            objconnect.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Only checks that both combos hold non-blank text, not that the text matches a list item. The
    ''' first failure shows its message and stops.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True

        'Check for tanning client
        If cmbCustomer.Text.Trim = "" Then
            MsgBox("Invalid Client.")
            booPassValidations = False
            Exit Sub
        End If

        If cmbService.Text.Trim = "" Then
            MsgBox("Invalid Service/Package.")
            booPassValidations = False
            Exit Sub
        End If


    End Sub


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Needs some typed text, because NewCustomerRoutine splits it into first and last names.
    ''' </summary>
    Private Sub btnNewClient_Click(sender As System.Object, e As System.EventArgs) Handles btnNewClient.Click
        If cmbCustomer.Text <> "" Then
            NewCustomerRoutine()
        Else
            MsgBox("Please enter client first and last name.", vbInformation)
        End If

    End Sub

    Private Sub btnSaveAndClose_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = False Then Exit Sub

        NewSaveAndClose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A radio switch raises CheckedChanged on both buttons, so one switch reaches PopulateCombos
    ''' through both handlers.
    ''' </summary>
    Private Sub radService_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radService.CheckedChanged
        PopulateCombos()
    End Sub

    ''' <summary>
    ''' The warning does not stop the reload. Without a picked customer, the package query runs with
    ''' whatever intCustomerID holds, which is 0 if no customer has been picked yet.
    ''' </summary>
    Private Sub radPackage_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radPackage.CheckedChanged
        If radPackage.Checked = True Then
            If cmbCustomer.Text.Trim = "" Then
                MsgBox("Choose a Client.")
            End If
        End If
        PopulateCombos()
    End Sub

    ''' <summary>
    ''' Records this form's name in strPublicfrmCustomersModCalledFrom, then shows frmCustomersMod
    ''' modally with the parsed names in the public fields.
    ''' </summary>
    Private Sub NewCustomerRoutine()
        ParseName(cmbCustomer.Text)
        strPublicfrmCustomersModCalledFrom = "frmTanApptsEdit"
        frmCustomersMod.ShowDialog()
    End Sub

    ''' <summary>
    ''' Splits on single spaces and keeps the first two pieces. "Ann Lee" gives Ann and Lee, while
    ''' "Mary Ann Lee" gives Mary and Ann and drops Lee.
    ''' </summary>
    Private Sub ParseName(ByVal NameToParse As String)
        Dim strFullNameArr() As String
        strFullNameArr = NameToParse.Split(" ".ToCharArray)
        strFirstName = strFullNameArr(0)
        strLastName = strFullNameArr(1)
    End Sub

    Private Sub cmbCustomer_LostFocus(sender As System.Object, e As System.EventArgs) Handles cmbCustomer.LostFocus
        If Trim(cmbCustomer.Text) = "" Then Exit Sub

        ' A name with no space is cleared, so only first-plus-last entries move on to lookup or
        ' adding.
        Dim intSpacePosition As Integer = InStr(cmbCustomer.Text, " ")
        If intSpacePosition = 0 Then
            cmbCustomer.Text = ""
            Exit Sub
        End If

        'If client's name is typed and sent to appointment screen and not found in client list
        'add the client

        If frmTanApptsMain.intCustomerIDAdd = 0 Then
            Dim strText As String
            strText = "Client " & cmbCustomer.Text & " not found.  Add?" & vbNewLine

            Dim result As DialogResult = MessageBox.Show(strText, "",
            MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                NewCustomerRoutine()
            Else
                cmbCustomer.Text = ""
                Exit Sub
            End If

        End If

        Try
            Dim strSQL As String
            strSQL = "select ID, EnableCustomerApptMsg, CustomerApptMessage from CustomersMain where ID=" & frmTanApptsMain.intCustomerIDAdd

            Dim objconnect As New SqlCeConnection(strPublicConnectionString)
            objconnect.Open()

            Dim objcommand As New SqlCeCommand(strSQL, objconnect)
            Dim dr As SqlCeDataReader = objcommand.ExecuteReader

            If dr.Read Then
                ' The flag is compared through its string form, so only a value that renders as
                ' "True" enables the message.
                If "" & dr("EnableCustomerApptMsg") = "True" Then

                    ' Shown only when the message is non-null and not blank after trimming.
                    If Not IsDBNull(dr("CustomerApptMessage")) And Trim("" & dr("CustomerApptMessage")) <> "" Then
                        MsgBox(dr("CustomerApptMessage"), vbExclamation)
                    End If

                End If

            End If

            dr.Close()
            objconnect.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub cmbCustomer_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbCustomer.SelectedIndexChanged
        ' Reset first so that a failed cast, such as no selected item, leaves 0, which the
        ' LostFocus handler treats as an unknown client. Errors are swallowed silently.
        frmTanApptsMain.intCustomerIDAdd = 0

        Try
            frmTanApptsMain.intCustomerIDAdd = CInt(DirectCast(cmbCustomer.SelectedItem, VDPair).Value)
            intCustomerID = frmTanApptsMain.intCustomerIDAdd
            frmTanApptsMain.strCustomerNameAdd = cmbCustomer.Text

            GetApptMsg()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows the message for intCustomerID whenever its flag is set. It is called on both customer
    ''' and service selection, so the same message can appear again when a service is picked.
    ''' </summary>
    Private Sub GetApptMsg()

        Try
            Dim strSQL As String
            strSQL = "select ID, EnableCustomerApptMsg, CustomerApptMessage from CustomersMain where ID=" & intCustomerID

            Dim objconnect As New SqlCeConnection(strPublicConnectionString)
            objconnect.Open()

            Dim objcommand As New SqlCeCommand(strSQL, objconnect)
            Dim dr As SqlCeDataReader = objcommand.ExecuteReader

            If dr.Read Then
                If dr("EnableCustomerApptMsg") = True Then
                    MsgBox(dr("CustomerApptMessage"))
                End If
            End If

            dr.Close()
            objconnect.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbService_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbService.SelectedIndexChanged
        intServiceID = 0

        Try
            ' In package mode this value is a live-package row ID, while GetDuration looks it up
            ' in ItemsMainSalon.
            intServiceID = CInt(DirectCast(cmbService.SelectedItem, VDPair).Value)
            GetApptMsg()
            GetDuration()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Sets the main form's duration from ItemsMainSalon and leaves it unchanged when no row
    ''' matches. WriteAppt later replaces it with GetTanDuration's result.
    ''' </summary>
    Private Sub GetDuration()

        Try
            Dim strSQL As String
            strSQL = "select ID, Duration from ItemsMainSalon where ID=" & intServiceID

            Dim objconnect As New SqlCeConnection(strPublicConnectionString)
            objconnect.Open()

            Dim objcommand As New SqlCeCommand(strSQL, objconnect)
            Dim dr As SqlCeDataReader = objcommand.ExecuteReader

            If dr.Read Then
                frmTanApptsMain.intDurationAdd = Val("" & dr("Duration"))
            End If

            dr.Close()
            objconnect.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub btnCategoryReference_Click(sender As System.Object, e As System.EventArgs) Handles btnCategoryReference.Click
        ' Sets the item type in the shared variable before showing the category reference dialog
        ' modally.
        strPublicCategoryReferenceItemType = "Tanning Services"
        frmApptsCategoryReference.ShowDialog()
    End Sub
End Class
