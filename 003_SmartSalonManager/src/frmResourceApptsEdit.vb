' A form for adding a new resource appointment or editing an existing one, chosen by
' frmResourceApptsMain.strButtonClicked when the form loads. Load fills the employee, service and
' duration lists, and in Edit mode reads the booking named by
' frmResourceApptsMain.intApptIDClicked. Most working state is kept on frmResourceApptsMain: the
' customer ID, the five service IDs and names, their categories and intDurationAdd are written by
' this form's handlers and read back by WriteAppt. Picking a service replaces the length with the
' summed durations of all five service boxes. Saving runs Validations, GetServiceIDs, the
' recurring check and WriteAppt in that order, and closing clears the inputs and refreshes the
' main grid.
Imports System.Math
Imports System.Data.SqlServerCe

Public Class frmResourceApptsEdit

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


    Dim strLabelTime As String
    Dim strAssignedColor As String
    Dim strTypeOfDuration As String
    Dim booSchedPastEndOfDay As Boolean
    Dim booModifiedDuration As Boolean
    Dim booPassServiceBoxValidation As Boolean
    Dim booPassRecurButtonValidation As Boolean
    Dim booAllCategories As Boolean

    ''' <summary>
    ''' Set by Validations and read by btnSaveAndClose_Click right after it. False stops the save
    ''' before anything is written.
    ''' </summary>
    Dim booPassValidations As Boolean

    'Sched Time edit declarations
    Dim dtEditStartDate As Date
    Dim strEditStartTime As String
    Dim strEditClientID As String
    Dim strEditClientName As String
    Dim strEditResourceName As String
    Dim strEditPhone As String
    Dim strEditServiceDescription1 As String
    Dim strEditServiceDescription2 As String
    Dim strEditServiceDescription3 As String
    Dim strEditServiceDescription4 As String
    Dim strEditServiceDescription5 As String
    Dim strEditServiceDescDisplay As String
    Dim strEditCellColor As String
    Dim intEditDuration As Integer
    Dim strEditCustomerArrived As String
    Dim strEditSchedType As String
    Dim strEditDeleted As String
    Dim strEditSentReminderEmail As String
    Dim strEditRefID As String
    Dim strEditServiceCategory As String

    ''' <summary>
    ''' Filled by ParseName from the client text just before frmCustomersMod is shown. The first
    ''' word goes in strFirstName and the second in strLastName.
    ''' </summary>
    Public strFirstName As String
    Public strLastName As String
    ''' <summary>
    ''' Built in Load and run by PopulateCustomerCombo, so it must be set before that call. It
    ''' selects ID and FullName for the customer list.
    ''' </summary>
    Public strPopulateCustmerSQL As String
    Dim intApptDuration As Integer
    ''' <summary>
    ''' Employee ID written with the booking. In Edit mode it is loaded by ReadData, and it is
    ''' replaced whenever an item is picked in cmbEmployeeName. Load resets it to 0.
    ''' </summary>
    Dim intEmployeeID As Integer

    ''' <summary>
    ''' Runs on every close, including the Me.Close inside Load when an edited booking cannot be
    ''' found. Inputs are cleared first, and then the main form's grid is reloaded so a new or
    ''' changed booking shows there.
    ''' </summary>
    Private Sub frmResourceApptsEdit_FormClosing(ByVal sender As Object, ByVal e As _
                System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ClearFields()
        frmResourceApptsMain.RefreshGrid()

    End Sub

    ''' <summary>
    ''' Sets up the form for one booking. The mode comes from frmResourceApptsMain.strButtonClicked:
    ''' "Add" shows the customer picker, and any other value shows the client name in a text box and
    ''' loads the stored booking.
    ''' </summary>
    Private Sub frmResourceApptsEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        intEmployeeID = 0
        intApptDuration = 0
        ' The customer list matches any row whose AppID contains strPublicAppID anywhere in it,
        ' because the value is wrapped in % wildcards for LIKE.
        strPopulateCustmerSQL = "select ID, FullName from CustomersMain where AppID LIKE '%" & _
                                strPublicAppID & "%'"
        ' Pressing Esc triggers btnClose, which closes the form through the same FormClosing path
        ' as the other exits.
        Me.CancelButton = btnClose

        ' InitializeVars must run before the lists are filled so customer and service values left
        ' on frmResourceApptsMain by an earlier booking are cleared. PopulateDuration must come
        ' before the length is set to 15.
        InitializeVars()
        PopulateEmployees()
        PopulateServices()
        PopulateDuration()
        ' The default length is 15 minutes, the first entry in cmbDuration. In Edit mode ReadData
        ' later overwrites both the box and the shared value with the stored length.
        frmResourceApptsMain.intDurationAdd = 15
        cmbDuration.Text = 15

        If frmResourceApptsMain.strButtonClicked = "Add" Then

            Me.Text = "Add an appointment"
            ' Only Add mode loads the customer list. Selecting an entry there sets the customer ID
            ' that WriteAppt inserts.
            PopulateCustomerCombo()
            txtCustomerName.Visible = False

        Else

            Text = "Edit an appointment"
            ' In Edit mode the customer cannot be changed, so the new-client button and the picker
            ' are hidden. The UPDATE in WriteAppt writes no customer columns.
            btnNewClient.Visible = False
            cmbCustomerName.Visible = False
            txtCustomerName.Visible = True

            Try
                ' The appointment table name is prefixed with strPublicAppInitials. The booking ID
                ' comes from the row clicked on the main form.
                Dim strCommand = "select CustomerName as Name from " & strPublicAppInitials & "ResourceAppointmentsMain where ID=@ID"
                Dim conn As SqlCeConnection
                conn = New SqlCeConnection(strPublicConnectionString)
                conn.Open()
                Dim cmd As New SqlCeCommand(strCommand, conn)
                cmd.Parameters.AddWithValue("@ID", frmResourceApptsMain.intApptIDClicked)
                Dim dr As SqlCeDataReader = cmd.ExecuteReader
                ' When no row has this ID, the user is told and the form closes straight away,
                ' before ReadData runs.
                If dr.Read Then
                    txtCustomerName.Text = dr("Name")
                Else
                    MsgBox("Invalid Client.")
                    Me.Close()
                    Exit Sub
                End If

                ' ReadData opens a second connection and reader while this reader is still open,
                ' and fills the remaining fields from the same row.
                ReadData()

                dr.Close()
                conn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Fills the length list in 15-minute steps from 15 to 240, which gives 16 entries (15, 30, 45
    ''' … 240). A value typed into the box is still accepted by the save.
    ''' </summary>
    Private Sub PopulateDuration()

        cmbDuration.Items.Clear()
        For i = 15 To 240 Step 15
            cmbDuration.Items.Add(i)
        Next

    End Sub

    Private Sub btnCategoryReference_Click()
        frmApptsCategoryReference.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closing here writes nothing. FormClosing still clears the fields and refreshes the main
    ''' grid.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        ' Order matters. Validations must pass first. GetServiceIDs must run before WriteAppt,
        ' because WriteAppt takes the service IDs, names and category from frmResourceApptsMain. A
        ' failed service check only clears the recurring flag; the booking is still written. A
        ' length typed into the box raises no selection change, so the shared duration is taken
        ' from the box text here.
        frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Validations()
        If booPassValidations = False Then
            Exit Sub
        End If

        GetServiceIDs()
        RecurButtonValidation()
        If booPassRecurButtonValidation = False Then
            chkRecurringAppointment.Checked = False
        End If
        ' The shared recurring flag copies the box after the service check may have unticked it.
        ' It is set before WriteAppt runs.
        If chkRecurringAppointment.Checked = True Then
            booPublicSetupRecurringAppointment = True
        Else
            booPublicSetupRecurringAppointment = False
        End If
        WriteAppt()
        Me.Close()

        
    End Sub

    Private Sub btnTimeOff_Click()
        frmResourceApptsMain.booSetTimeOff = True
        frmResourceApptsMain.SetTimeOff()
    End Sub

    ''' <summary>
    ''' Rebuilds this user's temporary service table empty by dropping it and creating it again. The
    ''' table name ends in strPublicLoginID.
    ''' </summary>
    Public Sub PopulateWithoutServiceExclusions()
        PublicDropTable("tmpApptServices" & strPublicLoginID)
        CreateTable()
    End Sub

    ''' <summary>
    ''' Creates the per-login table with a numeric ID and a 50-character ItemName. Any failure, such
    ''' as the table already existing, is logged and the form carries on.
    ''' </summary>
    Private Sub CreateTable()

        Try
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim strComm As String
            strComm = "CREATE TABLE tmpApptServices" & strPublicLoginID & " ("
            strComm &= " ID numeric, "
            strComm &= " ItemName text(50)"
            strComm &= ")"

            Dim cmd As New SqlCeCommand(strComm, conn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Fills all five service boxes with the same list. Plain services come first as name strings
    ''' sorted by name, and then service packages as VDPair items carrying their ID. Each query has
    ''' its own Try, so if one fails the other can still fill the boxes.
    ''' </summary>
    Public Sub PopulateServices()

        cmbService1.Items.Clear()
        cmbService2.Items.Clear()
        cmbService3.Items.Clear()
        cmbService4.Items.Clear()
        cmbService5.Items.Clear()


        Try
            Dim strSQL As String
            ' The AppID filter is a contains match, and only rows of type 'Services' are read in
            ' this first pass.
            strSQL = "select ID, ItemName from ItemsMainSalon where AppID LIKE @AppID " & _
            "and ItemType='Services' order by ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                ' Services are stored as plain text, so only the name is available from these
                ' items. GetServiceIDs later turns the name into an ID.
                cmbService1.Items.Add(dr("ItemName"))
                cmbService2.Items.Add(dr("ItemName"))
                cmbService3.Items.Add(dr("ItemName"))
                cmbService4.Items.Add(dr("ItemName"))
                cmbService5.Items.Add(dr("ItemName"))
            Loop

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try


        'Second combo box population loop
        Try
            Dim strSQL As String
            ' The second pass reads 'Service Packages'. These are added as VDPair objects holding
            ' ID and name, and they follow the services in every box.
            strSQL = "select ID, ItemName from ItemsMainSalon where AppID LIKE @AppID " & _
            "and ItemType='Service Packages' order by ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                cmbService1.Items.Add(New VDPair(dr("ID"), CStr(dr("ItemName"))))
                cmbService2.Items.Add(New VDPair(dr("ID"), CStr(dr("ItemName"))))
                cmbService3.Items.Add(New VDPair(dr("ID"), CStr(dr("ItemName"))))
                cmbService4.Items.Add(New VDPair(dr("ID"), CStr(dr("ItemName"))))
                cmbService5.Items.Add(New VDPair(dr("ID"), CStr(dr("ItemName"))))
            Loop

            dr.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Lists only the employees flagged for this app's appointment notebook. Each item holds the ID
    ''' and full name, sorted by name.
    ''' </summary>
    Private Sub PopulateEmployees()
        ' Clear the combobox
        cmbEmployeeName.Items.Clear()

        Try
            Dim strSQL As String
            strSQL = "select ID, FullName from EmployeesMain where AppID LIKE @AppID " & _
            "and IncludeInApptNotebook" & strPublicAppInitials & "=1 order by FullName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                cmbEmployeeName.Items.Add(New VDPair(dr("ID"), CStr(dr("FullName"))))
            Loop

            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub


    ''' <summary>
    ''' Passes when any one of the five service boxes has text, whichever box it is. For example,
    ''' only service 3 filled passes, but all five empty fails with a message.
    ''' </summary>
    Private Sub RecurButtonValidation()

        booPassRecurButtonValidation = True
        If cmbService1.Text = "" And cmbService2.Text = "" And cmbService3.Text = "" And cmbService4.Text _
        = "" And cmbService5.Text = "" Then
            booPassRecurButtonValidation = False
            MsgBox("Please choose at least 1 service.")
        Else
        End If

    End Sub

    ''' <summary>
    ''' Add mode inserts a row; Edit mode updates the booking's services, length, employee and notes.
    ''' strOtherNotes is the short start time, the client text and service 1,
    ''' e.g. "9:30 AM" followed by the client and the service name.
    ''' </summary>
    Private Sub WriteAppt()
        Dim strOtherNotes As String
        strOtherNotes = frmResourceApptsMain.dtStartTime.ToString("t") & " " & _
            cmbCustomerName.Text & " " & frmResourceApptsMain.strService1NameAdd

        frmResourceApptsMain.booLoadAddForm = False
        frmResourceApptsMain.strClientName = cmbCustomerName.Text
        ' Each save makes a new reference ID and stores it on the main form. Only the Add insert
        ' writes it, because the Edit UPDATE has no RefID column.
        frmResourceApptsMain.strRefID = CreateUniqueID()
        If frmResourceApptsMain.strButtonClicked = "Add" Then
            ' The colour and the category passed here come from service 1 alone. The duration is
            ' intDurationAdd, taken from cmbDuration's text above.
            InsertResourceApptRecord(False, frmResourceApptsMain.dtStartDate.ToString("s"), frmResourceApptsMain.dtStartTime, frmResourceApptsMain.intCustomerIDAdd, cmbCustomerName.Text, frmResourceApptsMain.strRoom, frmResourceApptsMain.intResourceID, GetCustomerContactPhone(frmResourceApptsMain.intCustomerIDAdd), GetCategoryColor(frmResourceApptsMain.intServiceCategory1ID), frmResourceApptsMain.intDurationAdd, 0, "Normal", 0, 0, frmResourceApptsMain.strRefID, frmResourceApptsMain.intServiceCategory1ID, Date.Now, frmResourceApptsMain.intService1IDAdd, frmResourceApptsMain.strService1NameAdd, frmResourceApptsMain.intService2IDAdd, frmResourceApptsMain.strService2NameAdd, frmResourceApptsMain.intService3IDAdd, frmResourceApptsMain.strService3NameAdd, frmResourceApptsMain.intService4IDAdd, frmResourceApptsMain.strService4NameAdd, frmResourceApptsMain.intService5IDAdd, frmResourceApptsMain.strService5NameAdd, 0, 0, 0, 0, 0, strOtherNotes, txtNotes.Text, intEmployeeID, cmbEmployeeName.Text)
            PauseTime(1)
        Else
            ' Edit path: only the length, employee, category, colour, the five services and the
            ' notes change. The start date, time and customer stay as stored, and Uploaded is set
            ' back to 0.
            Try
                Dim conn As New SqlCeConnection(strPublicConnectionString)
                conn.Open()
                Dim cmd As New SqlCeCommand("Update " & strPublicAppInitials & "ResourceAppointmentsMain SET Length=@Length, " & _
                    "EmployeeID=@EmployeeID, EmployeeName=@EmployeeName, ServiceCategoryID=@ServiceCategoryID, CellColor=@CellColor, " & _
                    "Service1ID=@Service1ID, Service1Name=@Service1Name, Service2ID=@Service2ID, Service2Name=@Service2Name, " & _
                    "Service3ID=@Service3ID, Service3Name=@Service3Name, Service4ID=@Service4ID, Service4Name=@Service4Name, " & _
                    "Service5ID=@Service5ID, Service5Name=@Service5Name, Notes=@Notes, Uploaded=0 where ID=@ID", conn)
                cmd.Parameters.AddWithValue("@Length", frmResourceApptsMain.intDurationAdd)
                cmd.Parameters.AddWithValue("@EmployeeID", intEmployeeID)
                cmd.Parameters.AddWithValue("@EmployeeName", cmbEmployeeName.Text)
                cmd.Parameters.AddWithValue("@ServiceCategoryID", frmResourceApptsMain.intServiceCategory1ID)
                ' As in Add mode, the category and the cell colour come from service 1 only.
                cmd.Parameters.AddWithValue("@CellColor", GetCategoryColor(frmResourceApptsMain.intServiceCategory1ID))
                ' Choose returns its i-th argument, so for i = 3 the parameters @Service3ID and
                ' @Service3Name receive intService3IDAdd and strService3NameAdd.
                For i As Integer = 1 To 5
                    cmd.Parameters.AddWithValue("@Service" & i & "ID", Choose(i, frmResourceApptsMain.intService1IDAdd, frmResourceApptsMain.intService2IDAdd, _
                        frmResourceApptsMain.intService3IDAdd, frmResourceApptsMain.intService4IDAdd, frmResourceApptsMain.intService5IDAdd))
                    ' Prefixing "" turns a Nothing name into an empty string before it is bound.
                    cmd.Parameters.AddWithValue("@Service" & i & "Name", "" & Choose(i, frmResourceApptsMain.strService1NameAdd, frmResourceApptsMain.strService2NameAdd, _
                        frmResourceApptsMain.strService3NameAdd, frmResourceApptsMain.strService4NameAdd, frmResourceApptsMain.strService5NameAdd))
                Next
                cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
                cmd.Parameters.AddWithValue("@ID", frmResourceApptsMain.intApptIDClicked)
                cmd.ExecuteNonQuery()
                conn.Close()
            Catch ex As Exception
                ' A failed update is only logged. The form still closes after WriteAppt returns.
                LogError(Me.Name.ToString & ": WriteAppt: " & ex.Message & " ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs strPopulateCustmerSQL and adds each customer as a VDPair of ID and full name. The
    ''' SelectedIndexChanged handler reads the ID back from the selected item.
    ''' </summary>
    Public Sub PopulateCustomerCombo()

        cmbCustomerName.Items.Clear()

        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strPopulateCustmerSQL, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                cmbCustomerName.Items.Add(New VDPair(dr("ID"), CStr(dr("FullName"))))
            Loop

            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Edit mode: fills the form from the booking frmResourceApptsMain.intApptIDClicked.
    ''' </summary>
    Private Sub ReadData()
        ' Null columns are turned into "" by concatenation and then into 0 through Val. For
        ' example, a null EmployeeID gives intEmployeeID = 0.
        Try
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand("select * from " & strPublicAppInitials & "ResourceAppointmentsMain where ID=@ID", conn)
            cmd.Parameters.AddWithValue("@ID", frmResourceApptsMain.intApptIDClicked)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' The stored customer ID goes back onto the main form because InitializeVars reset
                ' it to 0 during Load.
                frmResourceApptsMain.intCustomerIDAdd = CInt(Val("" & dr("CustomerID")))
                cmbEmployeeName.Text = "" & dr("EmployeeName")
                intEmployeeID = CInt(Val("" & dr("EmployeeID")))
                cmbService1.Text = "" & dr("Service1Name")
                cmbService2.Text = "" & dr("Service2Name")
                cmbService3.Text = "" & dr("Service3Name")
                cmbService4.Text = "" & dr("Service4Name")
                cmbService5.Text = "" & dr("Service5Name")
                ' The stored length is put into both the box and intDurationAdd. Saving without
                ' touching the form therefore writes the same length back.
                cmbDuration.Text = Val("" & dr("Length"))
                frmResourceApptsMain.intDurationAdd = Val("" & dr("Length"))
                txtNotes.Text = "" & dr("Notes")
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": ReadData: " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, each showing a message. Edit mode checks
    ''' only the length.
    ''' </summary>
    Private Sub Validations()

        booPassValidations = True

        ' The length comes from Val of the box text, so "abc" or "0" gives 0 and fails, while "45"
        ' gives 45 and passes.
        If frmResourceApptsMain.intDurationAdd < 1 Then
            booPassValidations = False
            MsgBox("Invalid Duration.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If frmResourceApptsMain.strButtonClicked = "Add" Then
            If Trim(cmbCustomerName.Text) = "" Then
                booPassValidations = False
                MsgBox("Invalid Client.", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' Add mode needs service 1 itself. A booking with only service 2 filled fails here
            ' even though RecurButtonValidation would accept it.
            If Trim(cmbService1.Text) = "" Then
                booPassValidations = False
                MsgBox("Invalid Service 1.", MsgBoxStyle.Information)
            Else
            End If
        ElseIf frmResourceApptsMain.strButtonClicked = "Edit" Then
        End If

    End Sub

    ''' <summary>
    ''' When the client box is left, the text must hold at least one space, like "Ann Lee"; a single
    ''' word like "Ann" is cleared. With no customer ID yet, the user may add the client, and then
    ''' any enabled appointment message is shown.
    ''' </summary>
    Private Sub cmbCustomerName_LostFocus(sender As Object, e As System.EventArgs) Handles cmbCustomerName.LostFocus


        Dim strMsg As String
        ' This local variable hides the public intPosition field, so that field is not changed
        ' here.
        Dim intPosition As Integer

        If Trim(cmbCustomerName.Text) = "" Then
            Exit Sub
        End If

        intPosition = InStr(cmbCustomerName.Text, " ")
        If intPosition = 0 Then
            cmbCustomerName.Text = ""
            Exit Sub
        End If

        ' An ID of 0 means no list entry was selected, because the SelectedIndexChanged handler
        ' resets the ID to 0 before reading the selected item.
        If frmResourceApptsMain.intCustomerIDAdd = 0 Then
            strMsg = "Client " & cmbCustomerName.Text & " not found.  Add?" & vbCrLf
            Dim response As DialogResult
            response = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo)
            If response = DialogResult.Yes Then
                ' Opens frmCustomersMod modally. The lookup below then uses whatever
                ' intCustomerIDAdd holds once the dialog closes.
                NewCustomerRoutine()
            Else
                cmbCustomerName.Text = ""
                Exit Sub
            End If
        End If

        Try
            ' The ID is an integer taken from the shared field and added straight into the query
            ' text.
            Dim strCommand = "select ID, EnableCustomerApptMsg, CustomerApptMessage from CustomersMain where " & _
            "ID=" & frmResourceApptsMain.intCustomerIDAdd
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' The message shows only when it is enabled and not blank.
                If "" & dr("EnableCustomerApptMsg") = "True" Then
                    If IsDBNull(dr("CustomerApptMessage")) = False And Trim("" & dr("CustomerApptMessage")) _
                    <> "" Then
                        MsgBox(dr("CustomerApptMessage"), MsgBoxStyle.Exclamation)
                    End If
                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        
    End Sub

    ''' <summary>
    ''' Resolves each service box's text into a service ID and category ID and copies the text as
    ''' the name. All results are stored on frmResourceApptsMain, where WriteAppt reads them. An
    ''' empty box is still looked up.
    ''' </summary>
    Private Sub GetServiceIDs()
        frmResourceApptsMain.intService1IDAdd = GetServiceID(cmbService1.Text)
        ' The category depends on the ID found on the line above, so the two lines must stay in
        ' this order.
        frmResourceApptsMain.intServiceCategory1ID = GetCategoryIDFromServiceID(frmResourceApptsMain.intService1IDAdd)
        frmResourceApptsMain.strService1NameAdd = cmbService1.Text

        frmResourceApptsMain.intService2IDAdd = GetServiceID(cmbService2.Text)
        frmResourceApptsMain.intServiceCategory2ID = GetCategoryIDFromServiceID(frmResourceApptsMain.intService2IDAdd)
        frmResourceApptsMain.strService2NameAdd = cmbService2.Text

        frmResourceApptsMain.intService3IDAdd = GetServiceID(cmbService3.Text)
        frmResourceApptsMain.intServiceCategory3ID = GetCategoryIDFromServiceID(frmResourceApptsMain.intService3IDAdd)
        frmResourceApptsMain.strService3NameAdd = cmbService3.Text

        frmResourceApptsMain.intService4IDAdd = GetServiceID(cmbService4.Text)
        frmResourceApptsMain.intServiceCategory4ID = GetCategoryIDFromServiceID(frmResourceApptsMain.intService4IDAdd)
        frmResourceApptsMain.strService4NameAdd = cmbService4.Text

        frmResourceApptsMain.intService5IDAdd = GetServiceID(cmbService5.Text)
        frmResourceApptsMain.intServiceCategory5ID = GetCategoryIDFromServiceID(frmResourceApptsMain.intService5IDAdd)
        frmResourceApptsMain.strService5NameAdd = cmbService5.Text
    End Sub


    ''' <summary>
    ''' Picking any service recomputes the length from all five boxes and overwrites any length
    ''' chosen earlier. Errors are ignored and leave the old length in place.
    ''' </summary>
    Private Sub cmbService1_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbService1.SelectedIndexChanged

        Try
            If cmbService1.Text.Trim = "" Then
                Exit Sub
            End If
            cmbDuration.Text = GetServiceDuration(cmbService1.Text)
            lblTotalDuration.Text = "Length:" & (Val(cmbDuration.Text) / 60) & " hrs"
            frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same steps as the service 1 handler. The total still comes from all five boxes.
    ''' </summary>
    Private Sub cmbService2_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbService2.SelectedIndexChanged

        Try
            If cmbService2.Text.Trim = "" Then
                Exit Sub
            End If
            cmbDuration.Text = GetServiceDuration(cmbService2.Text)
            lblTotalDuration.Text = "Length:" & (Val(cmbDuration.Text) / 60) & " hrs"
            frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the service 1 handler, run when service 3 changes.
    ''' </summary>
    Private Sub cmbService3_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbService3.SelectedIndexChanged

        Try
            If cmbService3.Text.Trim = "" Then
                Exit Sub
            End If
            cmbDuration.Text = GetServiceDuration(cmbService3.Text)
            lblTotalDuration.Text = "Length:" & (Val(cmbDuration.Text) / 60) & " hrs"
            frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the service 1 handler, run when service 4 changes.
    ''' </summary>
    Private Sub cmbService4_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbService4.SelectedIndexChanged
        Try
            If cmbService4.Text.Trim = "" Then
                Exit Sub
            End If
            cmbDuration.Text = GetServiceDuration(cmbService4.Text)
            lblTotalDuration.Text = "Length:" & (Val(cmbDuration.Text) / 60) & " hrs"
            frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Same steps as the service 1 handler, run when service 5 changes.
    ''' </summary>
    Private Sub cmbService5_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbService5.SelectedIndexChanged

        Try
            If cmbService5.Text.Trim = "" Then
                Exit Sub
            End If
            cmbDuration.Text = GetServiceDuration(cmbService5.Text)
            lblTotalDuration.Text = "Length:" & (Val(cmbDuration.Text) / 60) & " hrs"
            frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The argument decides only the empty case, where the result is 0. Otherwise the total is
    ''' built from the text of the five service boxes, each looked up by exact item name.
    ''' </summary>
    Private Function GetServiceDuration(ByVal ServiceName As String) As Integer

        If ServiceName.Trim = "" Then
            GetServiceDuration = 0
            Exit Function
        End If

        ' If no item matches service 1's text, the sum starts from 15. For example, an empty
        ' service 1 with service 2 at 45 gives 60.
        GetServiceDuration = 15
        Try
            Dim strCommand = "select ID, OnlineDuration from ItemsMainSalon where ItemName=@ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            cmd.Parameters.AddWithValue("@ItemName", cmbService1.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' Service 1's duration replaces the starting 15 instead of adding to it. Boxes 2
                ' to 5 add their durations on top.
                GetServiceDuration = Val("" & dr("OnlineDuration"))
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            Dim strCommand = "select ID, OnlineDuration from ItemsMainSalon where ItemName=@ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            cmd.Parameters.AddWithValue("@ItemName", cmbService2.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' A box with no matching item adds nothing. Each lookup has its own Try, so a
                ' failed lookup is logged and the others still count.
                GetServiceDuration = GetServiceDuration + Val("" & dr("OnlineDuration"))
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            Dim strCommand = "select ID, OnlineDuration from ItemsMainSalon where ItemName=@ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            cmd.Parameters.AddWithValue("@ItemName", cmbService3.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                GetServiceDuration = GetServiceDuration + Val("" & dr("OnlineDuration"))
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            Dim strCommand = "select ID, OnlineDuration from ItemsMainSalon where ItemName=@ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            cmd.Parameters.AddWithValue("@ItemName", cmbService4.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                GetServiceDuration = GetServiceDuration + Val("" & dr("OnlineDuration"))
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            Dim strCommand = "select ID, OnlineDuration from ItemsMainSalon where ItemName=@ItemName"
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            cmd.Parameters.AddWithValue("@ItemName", cmbService5.Text)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                GetServiceDuration = GetServiceDuration + Val("" & dr("OnlineDuration"))
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Function

    ''' <summary>
    ''' Clears the customer and service values shared on frmResourceApptsMain so nothing from an
    ''' earlier booking carries into this one. The categories and intDurationAdd are not reset here.
    ''' </summary>
    Private Sub InitializeVars()
        frmResourceApptsMain.intCustomerIDAdd = 0
        frmResourceApptsMain.strCustomerNameAdd = ""
        frmResourceApptsMain.strContactPhone = ""
        frmResourceApptsMain.intService1IDAdd = 0
        frmResourceApptsMain.intService2IDAdd = 0
        frmResourceApptsMain.intService3IDAdd = 0
        frmResourceApptsMain.intService4IDAdd = 0
        frmResourceApptsMain.intService5IDAdd = 0
        frmResourceApptsMain.strService1NameAdd = ""
        frmResourceApptsMain.strService2NameAdd = ""
        frmResourceApptsMain.strService3NameAdd = ""
        frmResourceApptsMain.strService4NameAdd = ""
        frmResourceApptsMain.strService5NameAdd = ""
    End Sub

    ''' <summary>
    ''' Stores the picked customer's ID and name on the main form and then shows the customer's
    ''' appointment message if enabled.
    ''' </summary>
    Private Sub cmbCustomerName_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbCustomerName.SelectedIndexChanged

        ' The ID is set to 0 first, so if the cast or read below fails (for example, no item is
        ' selected) the ID stays 0 and LostFocus offers to add the client.
        frmResourceApptsMain.intCustomerIDAdd = 0
        Try
            frmResourceApptsMain.intCustomerIDAdd = CType(cmbCustomerName.SelectedItem, VDPair).Value
            frmResourceApptsMain.strCustomerNameAdd = cmbCustomerName.Text
            GetApptMsg()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the customer's message when the enable flag equals True. Unlike LostFocus, it does not
    ''' check whether the message is blank.
    ''' </summary>
    Private Sub GetApptMsg()
        Try
            Dim strCommand = "select ID, EnableCustomerApptMsg, CustomerApptMessage from CustomersMain where " & _
            "ID=" & frmResourceApptsMain.intCustomerIDAdd
            Dim conn As SqlCeConnection
            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlCeCommand(strCommand, conn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                If dr("EnableCustomerApptMsg") = True Then
                    MsgBox(dr("CustomerApptMessage"))
                End If
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Called from FormClosing. The customer list items are removed, while the service lists keep
    ''' their items until PopulateServices clears them on the next load.
    ''' </summary>
    Private Sub ClearFields()

        cmbEmployeeName.Text = ""
        cmbCustomerName.Text = ""
        cmbCustomerName.Items.Clear()
        txtCustomerName.Text = ""
        cmbService1.Text = ""
        cmbService2.Text = ""
        cmbService3.Text = ""
        cmbService4.Text = ""
        cmbService5.Text = ""
        chkRecurringAppointment.Checked = False
    End Sub

    ''' <summary>
    ''' Opens the category reference dialog modally.
    ''' </summary>
    Private Sub btnCategoryReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCategoryReference.Click

        frmApptsCategoryReference.ShowDialog()

    End Sub


 
    ''' <summary>
    ''' Needs some client text, because NewCustomerRoutine splits it into first and last name.
    ''' </summary>
    Private Sub btnNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    btnNewClient.Click
        If cmbCustomerName.Text <> "" Then
            NewCustomerRoutine()
        Else
            MsgBox("Please enter client first and last name.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Splits the typed client name, marks this form as the caller and opens the customer dialog
    ''' modally.
    ''' </summary>
    Private Sub NewCustomerRoutine()
        ParseName(cmbCustomerName.Text)
        ' The caller tag is set before ShowDialog so it is already in place while the dialog runs.
        ' btnEditClient uses a different tag value.
        strPublicfrmCustomersModCalledFrom = "frmApptsEdit"
        frmCustomersMod.ShowDialog()
    End Sub

    ''' <summary>
    ''' Splits on single spaces and keeps only the first two words. "Mary Ann Lee" gives first
    ''' "Mary" and last "Ann". A single word raises an index error that is ignored, so strLastName
    ''' keeps its earlier value.
    ''' </summary>
    Private Sub ParseName(ByVal NameToParse As String)

        Dim words As String() = Nothing

        Try

            ' Split string based on spaces.
            words = NameToParse.Split(" ".ToCharArray)

            ' Two spaces in a row produce an empty word, so "Ann  Lee" gives an empty strLastName.
            strFirstName = words(0)
            strLastName = words(1)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recurring appointments are blocked when strPublicSoftwareType is "Lite". Any attempt to tick
    ''' the box shows a message and unticks it.
    ''' </summary>
    Private Sub chkRecurringAppointment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles chkRecurringAppointment.CheckedChanged

        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
            ' Unticking raises this event once more; the box is already clear, so it raises no
            ' further event.
            chkRecurringAppointment.Checked = False
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' A length picked from the list updates the label and the shared length. For example, 90 shows
    ''' "Length:1.5 hrs".
    ''' </summary>
    Private Sub cmbDuration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmbDuration.SelectedIndexChanged
        lblTotalDuration.Text = "Length:" & (Val(cmbDuration.Text) / 60) & " hrs"
        frmResourceApptsMain.intDurationAdd = Val(cmbDuration.Text)
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e _
       As System.EventArgs) Handles GroupBox1.Enter

    End Sub

 
    Private Sub btnNewService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnNewService.Click
        frmApptsServiceQuickAdd.ShowDialog()
    End Sub

    
    ''' <summary>
    ''' Does nothing for blank text. Otherwise it splits the name and opens the customer dialog
    ''' tagged with this form's name.
    ''' </summary>
    Private Sub btnEditClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditClient.Click
        If cmbCustomerName.Text.Trim = "" Then
            Exit Sub
        End If
        ParseName(cmbCustomerName.Text)

        strPublicfrmCustomersModCalledFrom = "frmResourceApptsEdit"
        frmCustomersMod.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the ID from the selected VDPair item. Typing a name without picking an item leaves
    ''' intEmployeeID unchanged, while WriteAppt stores the typed text as the employee name.
    ''' </summary>
    Private Sub cmbEmployeeName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmployeeName.SelectedIndexChanged
        Try
            intEmployeeID = CType(cmbEmployeeName.SelectedItem, VDPair).Value
            If intEmployeeID > 0 Then
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
