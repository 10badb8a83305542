' Adds a new appointment or edits an existing one for the employee room chosen on frmApptsMain.
' Load fills the service combos with services and then packages, removes the employee's excluded
' services, offers durations and customers, and in edit mode loads the clicked record. Picking
' services adds up their durations into the duration box and frmApptsMain.intDurationAdd.
' frmApptsMain's public fields carry state both ways: the save path copies service IDs, names and
' categories into them and then writes the appointment from them, so GetServiceIDs must run before
' WriteAppt. Closing the form clears the inputs and refreshes the main grid.
Imports System.Data.SqlServerCe
Public Class frmApptsEdit

    Public strDuration As String
    Public strName As String
    Public strStartingID As String
    Public strCustomerName As String
    Public strClientFirstName As String
    Public strClientLastName As String
    Public strClientFullName As String

    Public strCustomerAddFirstName As String
    Public strCustomerAddLastName As String

    Public intLength As Integer
    Public intLengthTime As Integer
    Public intNameCounter As Integer
    Public intPosition As Integer
    Public booFromSchedTimeEdit As Boolean
    Public booCheckIfScheduled As Boolean
    Public booAlreadyScheduled As Boolean
    Public booContinueAndUpdate As Boolean

    Private strLabelTime As String
    Private strAssignedColor As String
    Private strTypeOfDuration As String
    Private booSchedPastEndOfDay As Boolean
    Private booModifiedDuration As Boolean
    Private booPassServiceBoxValidation As Boolean
    Private booPassRecurButtonValidation As Boolean

    Private booAllCategories As Boolean
    Private dtEditStartDate As DateTime
    Private strEditStartTime As String
    Private strEditClientID As String
    Private strEditClientName As String
    Private strEditEmployeeName As String
    Private strEditPhone As String
    Private strEditServiceDescription1 As String
    Private strEditServiceDescription2 As String
    Private strEditServiceDescription3 As String
    Private strEditServiceDescription4 As String
    Private strEditServiceDescription5 As String
    Private strEditServiceDescDisplay As String
    Private strEditCellColor As String

    Private intEditDuration As Integer
    Private strEditCustomerArrived As String
    Private strEditSchedType As String
    Private strEditDeleted As String
    Private strEditSentReminderEmail As String
    Private strEditRefID As String
    Private strEditServiceCategory As String
    ''' <summary>
    ''' Filled by ParseName from the client box text just before frmCustomersMod is shown.
    ''' </summary>
    Public strFirstName As String
    Public strLastName As String

    ''' <summary>
    ''' PopulateCustomerCombo runs whatever query this holds, so the query must return ID and
    ''' FullName columns. Load builds it to match any customer whose AppID contains the current app
    ''' ID anywhere in its text.
    ''' </summary>
    Public strPopulateCustmerSQL As String
    Private intApptDuration As Integer

    ''' <summary>
    ''' Runs for every way the form closes, including after save and after setting time off.
    ''' ClearFields also empties the customer list, and the grid refresh makes an inserted or
    ''' modified appointment visible on the main form.
    ''' </summary>
    Private Sub frmApptsEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ClearFields()
        frmApptsMain.RefreshGrid()
    End Sub

    ''' <summary>
    ''' Order matters: shared values are reset first, service combos must be filled before
    ''' exclusions can be removed from them, and the default duration of 15 is set before ReadData
    ''' so edit mode can replace it with the stored length. Any button text other than "Add" puts
    ''' the form in edit mode.
    ''' </summary>
    Private Sub frmApptsEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A customer ID of 0 is what the client box lost-focus handler reads as "client not
        ' found", so each opening starts there.
        frmApptsMain.intCustomerIDAdd = 0
        intApptDuration = 0

        strPopulateCustmerSQL = "select ID, FullName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%'"

        CancelButton = btnClose     'allows escape from form when press escape
        InitializeVars()
        PopulateServices()
        RemoveServiceExclusionsFromCombos()
        PopulateDuration()
        frmApptsMain.intDurationAdd = 15
        cmbDuration.Text = 15

        PopulateCustomerCombo()

        If frmApptsMain.strButtonClicked = "Add" Then
            Me.Text = "Add an appointment"
        Else
            Me.Text = "Edit an appointment"
            btnNewClient.Visible = True

            cmbCustomerName.Visible = True
            ReadData()
        End If

    End Sub

    ''' <summary>
    ''' Reads by frmApptsMain.intApptIDClicked from the table whose name is prefixed with the app
    ''' initials. Only the first row returned is used, and nothing changes if no row matches.
    ''' </summary>
    Private Sub ReadData()
        'Reads the data for the selected appt grid record and populates this edit form

        Try
            Dim sSQL As String = _
            "select * from " & strPublicAppInitials & "AppointmentsMain " & _
            "where ID=" & frmApptsMain.intApptIDClicked

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If dr.Read Then
                ' The customer ID comes from the record so a save in edit mode works without
                ' reselecting the client.
                frmApptsMain.intCustomerIDAdd = dr.Item("CustomerID")
                cmbCustomerName.Text = dr.Item("CustomerName")
                ' If setting the service texts raises the selection handlers, they recompute the
                ' duration. Because Length is read after the services, the stored length is what
                ' the box finally shows.
                cmbService1.Text = dr.Item("Service1Name")

                If dr.Item("Service2Name") <> "" Then
                    cmbService2.Text = dr.Item("Service2Name")

                End If
                If dr.Item("Service3Name") <> "" Then
                    cmbService3.Text = dr.Item("Service3Name")

                End If
                If dr.Item("Service4Name") <> "" Then
                    cmbService4.Text = dr.Item("Service4Name")
                End If

                If dr.Item("Service5Name") <> "" Then
                    cmbService5.Text = dr.Item("Service5Name")
                End If

                ' Concatenating with "" turns a null Length into "", which Val turns into 0. Text
                ' such as "45" gives 45.
                cmbDuration.Text = Val("" & dr.Item("Length"))
                txtNotes.Text = "" & dr.Item("Notes")
            End If

            dr.Close()
            conn.Close()

        Catch ex As Exception
            ' The current method name goes into the shared procedure-name variable and is logged
            ' with the form name and the exception message. The same logging pattern repeats in
            ' the later Catch blocks.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try
    End Sub


    ''' <summary>
    ''' Offers lengths in 15-minute steps. The loop adds 15, 30 and so on; after adding 240 the
    ''' counter reaches 255, which exits, so the list holds 16 entries from 15 to 240.
    ''' </summary>
    Private Sub PopulateDuration()
        cmbDuration.Items.Clear()

        Dim intThisDuration As Integer
        intThisDuration = 15
        Do
            cmbDuration.Items.Add((intThisDuration))
            intThisDuration = intThisDuration + 15
            If intThisDuration > 240 Then
                Exit Do
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no button click reaches it; clicks on btnCategoryReference go to
    ''' the overload that takes sender and event arguments.
    ''' </summary>
    Private Sub btnCategoryReference_Click()
        frmApptsCategoryReference.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        ' A length typed into the box raises no selection change, so the shared duration is taken
        ' from the box text here.
        frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
        ' Any failed check has already shown its message, so the form stays open with nothing
        ' written.
        If PassValidations() = False Then
            Exit Sub
        End If

        ' Copies the chosen service IDs, names and categories into frmApptsMain, and WriteAppt
        ' reads them from there.
        GetServiceIDs()


        ' If no service is chosen, the box is unchecked and the appointment is still saved, but as
        ' a single appointment.
        RecurButtonValidation()
        If booPassRecurButtonValidation = False Then
            chkRecurringAppointment.Checked = False
        End If

        ' The global recurring flag is set from the checkbox before WriteAppt runs.
        If chkRecurringAppointment.Checked = True Then
            booPublicSetupRecurringAppointment = True
        Else
            booPublicSetupRecurringAppointment = False
        End If

        WriteAppt()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Drops this login's temporary services table, recreates it empty, then strips excluded
    ''' services from the combos. The combos are not refilled here, so items removed earlier stay
    ''' removed.
    ''' </summary>
    Sub PopulateWithoutServiceExclusions()
        PublicDropTable("tmpApptServices" & strPublicLoginID)
        CreateTable()

        RemoveServiceExclusionsFromCombos()

    End Sub
    Private Sub CreateTable()

        Try

            Dim Comm As SqlCeCommand

            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()

            Dim strsql As String

            ' The login ID is appended to the table name so each login works with its own copy.
            strsql = "CREATE TABLE tmpApptServices" & strPublicLoginID & " ("
            strsql = strsql & " ID numeric, "
            strsql = strsql & " ItemName text(50)"

            strsql = strsql & ")"

            Comm = New SqlCeCommand(strsql, cnn)
            Comm.ExecuteNonQuery()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub

    ''' <summary>
    ''' The employee is found from frmApptsMain.strRoom. Each excluded ServiceID is turned into a
    ''' service name and removed from all five combos; ObjectCollection.Remove does nothing when no
    ''' item equals that name.
    ''' </summary>
    Sub RemoveServiceExclusionsFromCombos()
        'removes the services that are service exclusions for this employee from the various combos
        'why? if they don't do a service, why should it be accessed from the employee appt combos
        Try
            Dim strExcludedService As String
            strExcludedService = ""

            Dim sSQL As String

            sSQL = "select * from " & strPublicAppInitials & "EmployeesServiceExclusions " & _
            "where EmployeeID=" & modUtils.GetEmployeeID(frmApptsMain.strRoom)

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            While dr.Read
                strExcludedService = modUtils.GetServiceName(dr.Item("ServiceID"))

                cmbService1.Items.Remove(strExcludedService)
                cmbService2.Items.Remove(strExcludedService)
                cmbService3.Items.Remove(strExcludedService)
                cmbService4.Items.Remove(strExcludedService)
                cmbService5.Items.Remove(strExcludedService)

            End While

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try
    End Sub

    ''' <summary>
    ''' Services are added as plain name strings, while packages are added as VDPair objects
    ''' carrying ID and name. The two queries sit in separate Try blocks, so a failure loading one
    ''' group still lets the other load.
    ''' </summary>
    Public Sub PopulateServices()
        'this sub populates the service combo
        'it first populates with services, then packages

        'first clear the combos
        cmbService1.Items.Clear()
        cmbService2.Items.Clear()
        cmbService3.Items.Clear()
        cmbService4.Items.Clear()
        cmbService5.Items.Clear()

        Dim sSQL As String

        'get services
        sSQL = "select ID, ItemName from ItemsMainSalon where AppID LIKE @AppID and ItemType='Services' order by ItemName"

        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            ' The wildcards make this a contains-match on AppID, the same rule the customer query
            ' uses.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            While dr.Read
                cmbService1.Items.Add(dr.Item("ItemName"))
                cmbService2.Items.Add(dr.Item("ItemName"))
                cmbService3.Items.Add(dr.Item("ItemName"))
                cmbService4.Items.Add(dr.Item("ItemName"))
                cmbService5.Items.Add(dr.Item("ItemName"))

            End While

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' populate the service combos with packages
        sSQL = "select ID, ItemName from ItemsMainSalon where AppID LIKE @AppID and ItemType='Service Packages' order by ItemName"
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            While dr.Read
                cmbService1.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
                cmbService2.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
                cmbService3.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
                cmbService4.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
                cmbService5.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))

            End While

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' The boolean result is left in booPassRecurButtonValidation for the save handler rather than
    ''' returned.
    ''' </summary>
    Private Sub RecurButtonValidation()
        ' Pass Check 1 - Recurring Button is allowed only if at least 1 service is chosen 
        booPassRecurButtonValidation = True
        If cmbService1.Text = "" And cmbService2.Text = "" And cmbService3.Text = "" And _
        cmbService4.Text = "" And cmbService5.Text = "" Then
            booPassRecurButtonValidation = False
            MsgBox("Please choose at least 1 service.")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Add mode inserts a new record under a fresh unique reference ID. Edit mode modifies the
    ''' record with ID intApptIDClicked. Both modes take the color from the category of service 1
    ''' and the phone from the customer's contact phone.
    ''' </summary>
    Private Sub WriteAppt()

        'the purpose of this sub is to write a record to the appts grid

        frmApptsMain.booLoadAddForm = False
        frmApptsMain.strClientName = cmbCustomerName.Text

        If frmApptsMain.strButtonClicked = "Add" Then
            'start add mode
            'all we need to do for this is to create a unique record id

            frmApptsMain.strRefID = CreateUniqueID()

            Dim strClientServices As String

            ' Builds the grid text from the short time format of the current culture, the client
            ' text and the first service name. In a US culture, a 14:30 start for client "A B"
            ' with service "Cut" gives "2:30 PM A B Cut".
            strClientServices = frmApptsMain.dtStartTime.ToString("t") & " " & cmbCustomerName.Text & " " & frmApptsMain.strService1NameAdd


        ' Formatting with "s" and parsing back drops fractional seconds from the start date. The
        ' length saved here comes from frmApptsMain.intDurationAdd, which the save button sets
        ' from the duration box text, as edit mode uses.
        modUtilsAppts.InsertApptRecord(False, CDate(frmApptsMain.dtStartDate.ToString("s")), _
            frmApptsMain.dtStartTime, frmApptsMain.intCustomerIDAdd, cmbCustomerName.Text, frmApptsMain.strRoom, _
            frmApptsMain.intEmployeeID, GetCustomerContactPhone(frmApptsMain.intCustomerIDAdd), GetCategoryColor(frmApptsMain.intServiceCategory1ID), frmApptsMain.intDurationAdd, 0, "Normal", 0, _
            0, frmApptsMain.strRefID, frmApptsMain.intServiceCategory1ID, DateTime.Now, frmApptsMain.intService1IDAdd, frmApptsMain.strService1NameAdd, frmApptsMain.intService2IDAdd, frmApptsMain.strService2NameAdd, _
            frmApptsMain.intService3IDAdd, frmApptsMain.strService3NameAdd, frmApptsMain.intService4IDAdd, frmApptsMain.strService4NameAdd, _
            frmApptsMain.intService5IDAdd, frmApptsMain.strService5NameAdd, 0, 0, 0, 0, 0, strClientServices, txtNotes.Text, 0)

            PauseTime(1)

            ' Returning here skips the edit branch.
            Exit Sub

        Else
            'start edit mode

            Dim strClientServices As String

            strClientServices = frmApptsMain.dtStartTime.ToString("t") & " " & cmbCustomerName.Text & " " & frmApptsMain.strService1NameAdd

        ' In edit mode the length is read straight from the duration box text, and the start date,
        ' time and room are not passed, so they keep their stored values.
        modUtilsAppts.ModifyApptRecord(frmApptsMain.intApptIDClicked, frmApptsMain.intCustomerIDAdd, _
            cmbCustomerName.Text, GetCustomerContactPhone(frmApptsMain.intCustomerIDAdd), GetCategoryColor(frmApptsMain.intServiceCategory1ID), _
            Val(cmbDuration.Text), frmApptsMain.intServiceCategory1ID, frmApptsMain.intService1IDAdd, frmApptsMain.strService1NameAdd, frmApptsMain.intService2IDAdd, frmApptsMain.strService2NameAdd, _
            frmApptsMain.intService3IDAdd, frmApptsMain.strService3NameAdd, frmApptsMain.intService4IDAdd, frmApptsMain.strService4NameAdd, _
            frmApptsMain.intService5IDAdd, frmApptsMain.strService5NameAdd, strClientServices)

            PauseTime(1)
        End If

    End Sub


    ''' <summary>
    ''' Each item is a VDPair of customer ID and full name. The selection handler casts the selected
    ''' item back to VDPair to recover the ID.
    ''' </summary>
    Public Sub PopulateCustomerCombo()
        cmbCustomerName.Items.Clear()

        Try

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(strPopulateCustmerSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            While dr.Read
                cmbCustomerName.Items.Add(New VDPair(dr.Item("ID"), dr.Item("FullName")))
            End While

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name 'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure with its own message. For example, a
    ''' client box holding only spaces fails with "Invalid Client." before any service check. Text
    ''' such as "abc" in the duration box gives 0 through Val and is rejected as an invalid
    ''' duration.
    ''' </summary>
    Private Function PassValidations() As Boolean
        'this function ensures the essentials are filled in with the correct info

        Dim booPassed As Boolean
        booPassed = True

        ' Pass Check 1 - A Duration must be present 
        If frmApptsMain.intDurationAdd < 1 Then
            booPassed = False
            MsgBox("Invalid Duration.", MsgBoxStyle.Information)
            Return booPassed
        End If

        'check to see if a customer name was entered
        If Trim(cmbCustomerName.Text) = "" Then
            booPassed = False
            MsgBox("Invalid Client.", MsgBoxStyle.Information)
            Return booPassed
        End If

        ' check to see if customer is a client
        If IsAClient(cmbCustomerName.Text) = False Then
            booPassed = False
            MsgBox("Invalid Client.", MsgBoxStyle.Information)
            Return booPassed
        End If

        If Trim(cmbService1.Text) = "" Then
            booPassed = False
            MsgBox("Invalid Service 1.", MsgBoxStyle.Information)
            Return booPassed
        End If

        If Val(cmbDuration.Text.Trim) = 0 Then
            booPassed = False
            MsgBox("Invalid Duration.", MsgBoxStyle.Information)
            Return booPassed
        End If

        Return booPassed
    End Function

    ''' <summary>
    ''' A name without a space, such as "Smith", is wiped. If no list item supplied a customer ID,
    ''' the user is asked whether to add the client; No wipes the box. Once the name is kept, the
    ''' client's appointment message is shown if it is enabled, not null and not blank.
    ''' </summary>
    Private Sub cmbCustomerName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCustomerName.LostFocus

        If Trim(cmbCustomerName.Text) = "" Then
            Exit Sub
        End If
        'ascertain if first and last name were entered.  If not, abort,
        'if first name and last name not entered, ignore and abort
        Dim intPos As Integer
        intPos = InStr(cmbCustomerName.Text, " ")
        If intPos = 0 Then
            cmbCustomerName.Text = ""
            Exit Sub    'if first and last name not entered, abort the sub
        End If

        If frmApptsMain.intCustomerIDAdd = 0 Then
            'this indicates a client was not found
            Dim sPrompt As String
            sPrompt = "Client " & cmbCustomerName.Text & " " & "not found.  Add?" & vbCrLf
            Dim result As DialogResult

            result = MessageBox.Show(sPrompt, "", MessageBoxButtons.YesNo)
            ' DialogResult.Yes and vbYes share the value 6, so this comparison detects the Yes
            ' button.
            If result = vbYes Then
                NewCustomerRoutine()
            Else
                cmbCustomerName.Text = ""
                Exit Sub
            End If
        End If

        'show message?
        Dim sSQL As String
        ' After NewCustomerRoutine this still uses the shared customer ID, which may still be 0,
        ' and then no row is found.
        sSQL = "select ID, EnableCustomerApptMsg, CustomerApptMessage from CustomersMain where ID=" & frmApptsMain.intCustomerIDAdd

        Try

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If dr.Read Then
                ' Concatenating with "" turns a null flag into "", so only the stored text "True"
                ' enables the message.
                If "" & dr.Item("EnableCustomerApptMsg") = "True" Then
                    If Not IsDBNull(dr.Item("CustomerApptMessage")) Then
                        If Trim("" & dr.Item("CustomerApptMessage")) <> "" Then
                            'its ok to show the message
                            MsgBox(dr.Item("CustomerApptMessage"), MsgBoxStyle.Exclamation)
                        End If
                    End If
                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Each of the five slots gets its ID from the combo text, its category from that ID, and its
    ''' name from the text. The category of service 1 later sets the appointment color and category.
    ''' </summary>
    Private Sub GetServiceIDs()
        'get the ids for services and categories
        frmApptsMain.intService1IDAdd = GetServiceID(cmbService1.Text)
        frmApptsMain.intServiceCategory1ID = GetCategoryIDFromServiceID(frmApptsMain.intService1IDAdd)
        frmApptsMain.strService1NameAdd = cmbService1.Text

        frmApptsMain.intService2IDAdd = GetServiceID(cmbService2.Text)
        frmApptsMain.intServiceCategory2ID = GetCategoryIDFromServiceID(frmApptsMain.intService2IDAdd)
        frmApptsMain.strService2NameAdd = cmbService2.Text

        frmApptsMain.intService3IDAdd = GetServiceID(cmbService3.Text)
        frmApptsMain.intServiceCategory3ID = GetCategoryIDFromServiceID(frmApptsMain.intService3IDAdd)
        frmApptsMain.strService3NameAdd = cmbService3.Text

        frmApptsMain.intService4IDAdd = GetServiceID(cmbService4.Text)
        frmApptsMain.intServiceCategory4ID = GetCategoryIDFromServiceID(frmApptsMain.intService4IDAdd)
        frmApptsMain.strService4NameAdd = cmbService4.Text

        frmApptsMain.intService5IDAdd = GetServiceID(cmbService5.Text)
        frmApptsMain.intServiceCategory5ID = GetCategoryIDFromServiceID(frmApptsMain.intService5IDAdd)
        frmApptsMain.strService5NameAdd = cmbService5.Text

    End Sub

    ''' <summary>
    ''' Each service handler recomputes the total from all five combos, so the order in which
    ''' services are picked does not matter. For example, services of 30 and 45 minutes give 75 and
    ''' "Length:1.25 hrs". When the combo that changed is blank, the earlier total is left in place.
    ''' Exceptions are swallowed, which leaves the earlier values unchanged.
    ''' </summary>
    Private Sub cmbService1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService1.SelectedIndexChanged
        Try
            If cmbService1.Text.Trim = "" Then
                Exit Sub
            End If

            cmbDuration.Text = GetServiceDuration(cmbService1.Text) + GetServiceDuration(cmbService2.Text) + GetServiceDuration(cmbService3.Text) + GetServiceDuration(cmbService4.Text) + GetServiceDuration(cmbService5.Text)
            lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
            frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same totalling as for service 1, raised by a change in the second combo.
    ''' </summary>
    Private Sub cmbService2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService2.SelectedIndexChanged
        Try
            If cmbService2.Text.Trim = "" Then
                Exit Sub
            End If

            cmbDuration.Text = GetServiceDuration(cmbService1.Text) + GetServiceDuration(cmbService2.Text) + GetServiceDuration(cmbService3.Text) + GetServiceDuration(cmbService4.Text) + GetServiceDuration(cmbService5.Text)
            lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
            frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same totalling as for service 1, raised by a change in the third combo.
    ''' </summary>
    Private Sub cmbService3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService3.SelectedIndexChanged
        Try
            If cmbService3.Text.Trim = "" Then
                Exit Sub
            End If

            cmbDuration.Text = GetServiceDuration(cmbService1.Text) + GetServiceDuration(cmbService2.Text) + GetServiceDuration(cmbService3.Text) + GetServiceDuration(cmbService4.Text) + GetServiceDuration(cmbService5.Text)
            lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
            frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same totalling as for service 1, raised by a change in the fourth combo.
    ''' </summary>
    Private Sub cmbService4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService4.SelectedIndexChanged
        Try
            If cmbService4.Text.Trim = "" Then
                Exit Sub
            End If

            cmbDuration.Text = GetServiceDuration(cmbService1.Text) + GetServiceDuration(cmbService2.Text) + GetServiceDuration(cmbService3.Text) + GetServiceDuration(cmbService4.Text) + GetServiceDuration(cmbService5.Text)
            lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
            frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same totalling as for service 1, raised by a change in the fifth combo.
    ''' </summary>
    Private Sub cmbService5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService5.SelectedIndexChanged
        Try
            If cmbService5.Text.Trim = "" Then
                Exit Sub
            End If

            cmbDuration.Text = GetServiceDuration(cmbService1.Text) + GetServiceDuration(cmbService2.Text) + GetServiceDuration(cmbService3.Text) + GetServiceDuration(cmbService4.Text) + GetServiceDuration(cmbService5.Text)
            lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
            frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Looks the name up in ItemsMainSalon with no AppID filter, so packages and services are both
    ''' found. If several rows share the name, the first row the reader returns is used.
    ''' </summary>
    Private Function GetServiceDuration(ByVal ServiceName As String) As Integer
        'given the service name, this function gets the service duration
        'if name is blank, duration is zero

        If ServiceName.Trim = "" Then
            Return 0
        End If

        Dim intDuration As Integer
        ' This default of 15 is returned when no item matches or the query fails before reading. A
        ' matching row with a null OnlineDuration gives 0 through Val.
        intDuration = 15

        Try
            Dim sSQL As String
            sSQL = "select ID, OnlineDuration from ItemsMainSalon where ItemName=@ItemName"

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            cmd.Parameters.AddWithValue("@ItemName", ServiceName)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                intDuration = Val("" & dr.Item("OnlineDuration"))
            End If
            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return intDuration
    End Function

    ''' <summary>
    ''' Clears the customer and the five service IDs and names left on frmApptsMain by any earlier
    ''' add or edit, so they cannot leak into this appointment.
    ''' </summary>
    Private Sub InitializeVars()
        'this sub initializes the varibles

        frmApptsMain.intCustomerIDAdd = 0
        frmApptsMain.strCustomerNameAdd = ""
        frmApptsMain.strContactPhone = ""

        frmApptsMain.intService1IDAdd = 0
        frmApptsMain.intService2IDAdd = 0
        frmApptsMain.intService3IDAdd = 0
        frmApptsMain.intService4IDAdd = 0
        frmApptsMain.intService5IDAdd = 0

        frmApptsMain.strService1NameAdd = ""
        frmApptsMain.strService2NameAdd = ""
        frmApptsMain.strService3NameAdd = ""
        frmApptsMain.strService4NameAdd = ""
        frmApptsMain.strService5NameAdd = ""

    End Sub

    Private Sub cmbCustomerName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCustomerName.SelectedIndexChanged
        ' The ID is reset first so that a failed cast, for example when SelectedItem is Nothing,
        ' leaves 0. The lost-focus handler then treats the client as not found.
        frmApptsMain.intCustomerIDAdd = 0

        Try
            frmApptsMain.intCustomerIDAdd = CType(cmbCustomerName.SelectedItem, VDPair).Value
            frmApptsMain.strCustomerNameAdd = cmbCustomerName.Text
            GetApptMsg()

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Shows the selected customer's appointment message whenever the stored flag reads "True",
    ''' without the blank-message checks the lost-focus handler applies.
    ''' </summary>
    Private Sub GetApptMsg()

        Try
            Dim sSQL As String
            sSQL = "select ID, EnableCustomerApptMsg, CustomerApptMessage" & _
            " from CustomersMain where ID=" & frmApptsMain.intCustomerIDAdd

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            If dr.Read Then
                If "" & dr.Item("EnableCustomerApptMsg") = "True" Then
                    MsgBox(dr.Item("CustomerApptMessage"))
                End If
            End If
            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()   'gets the current procedure name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Only the customer combo loses its items here; the service combos keep theirs, and Load
    ''' clears and refills them anyway.
    ''' </summary>
    Private Sub ClearFields()
        cmbCustomerName.Text = ""
        cmbCustomerName.Items.Clear()
        cmbService1.Text = ""
        cmbService2.Text = ""
        cmbService3.Text = ""
        cmbService4.Text = ""
        cmbService5.Text = ""
        chkRecurringAppointment.Checked = False
        txtNotes.Text = ""

    End Sub

    ''' <summary>
    ''' Blocks time off for a length that reads as 0, then asks the main form to book time off for
    ''' that many minutes and closes. No appointment is written.
    ''' </summary>
    Private Sub btnSetTimeOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTimeOff.Click

        If Val(cmbDuration.Text) = 0 Then
            MsgBox("Invalid Duration.")
            Exit Sub
        End If
        frmApptsMain.booSetTimeOff = True
        frmApptsMain.SetTimeOff(Val(cmbDuration.Text))
        Me.Close()

    End Sub

    Private Sub btnCategoryReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCategoryReference.Click
        ' The item type is set to "Services" before the reference dialog opens.
        strPublicCategoryReferenceItemType = "Services"
        frmApptsCategoryReference.ShowDialog()
    End Sub

    Private Sub btnNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewClient.Click

        If cmbCustomerName.Text = "" Then
            MsgBox("Please enter client first and last name.", MsgBoxStyle.Information)
            Exit Sub
        End If

        NewCustomerRoutine()

    End Sub
    ''' <summary>
    ''' Splits the typed name into strFirstName and strLastName and sets the caller tag before the
    ''' customer dialog opens modally.
    ''' </summary>
    Private Sub NewCustomerRoutine()
        ParseName(cmbCustomerName.Text)
        strPublicfrmCustomersModCalledFrom = "frmApptsEdit"
        frmCustomersMod.ShowDialog()

    End Sub

    ''' <summary>
    ''' Splits on the space character. "Ann Lee Smith" gives first name "Ann" and last name "Lee",
    ''' and the rest is dropped. A single word sets only the first name; reading Names(1) then
    ''' throws, the exception is swallowed, and strLastName keeps its earlier value.
    ''' </summary>
    Private Sub ParseName(ByVal NameToParse As String)

        Try
            Dim Names As String()
            Names = NameToParse.Split(Chr(32))
            strFirstName = Names(0)
            strLastName = Names(1)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' When the software type is "Lite", the version message is shown and the box is unchecked, so
    ''' recurring appointments cannot be chosen in that mode.
    ''' </summary>
    Private Sub chkRecurringAppointment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRecurringAppointment.CheckedChanged
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
            chkRecurringAppointment.Checked = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Picking a length from the list updates the hours label and the shared duration. For example,
    ''' 90 gives "Length:1.5 hrs".
    ''' </summary>
    Private Sub cmbDuration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDuration.SelectedIndexChanged

        lblTotalDuration.Text = "Length:" & Val(cmbDuration.Text) / 60 & " hrs"
        frmApptsMain.intDurationAdd = Val(cmbDuration.Text)
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub


    Private Sub btnNewService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewService.Click
        frmApptsServiceQuickAdd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Works like the new-client path, but the caller tag "frmApptsEdit-Edit" lets the customer
    ''' form tell an edit from an add.
    ''' </summary>
    Private Sub btnEditClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditClient.Click
        'edits the desired client
        If cmbCustomerName.Text.Trim = "" Then
            Exit Sub
        End If
        ParseName(cmbCustomerName.Text)
        strPublicfrmCustomersModCalledFrom = "frmApptsEdit-Edit"
        frmCustomersMod.ShowDialog()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim strExecutingDirectory As String
        ' The help PDF is expected in the same folder as the running assembly.
        strExecutingDirectory = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        modUtils.RunExternalProgram(strExecutingDirectory & "\SSAppointments.pdf")

    End Sub
End Class
