Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCE
Imports System.Data.SqlClient
Imports System.Reflection

Module modAppts

    ''' <summary>
    ''' Set nowhere in this module; it is Public so it can be shared with the rest of the program.
    ''' </summary>
    Public strButtonClicked As String
    Public strErrorModule As String
    Public strXFRRecordType As String
    Public strParameter As String
    Public booInformationTransferred As Boolean
    Public booPassTransferData As Boolean
    Public booBooked As Boolean
    Public booPassParrametersValidation As Boolean

    Private intImportOnlineBookings As Integer
    Private intXFRRecordAmount As Integer
    Private intNumberOfDaysSchedInAdvance As Integer
    Private intDisableMultiBooking As Integer

    ''' <summary>
    ''' Shared statement buffer used by most methods here. Insert helpers overwrite it on every
    ''' call, so a caller must hand its SELECT text to a command before calling them.
    ''' </summary>
    Private strSQL As String

    Private datWorkdayStartTime As Date
    Private datWorkdayEndTime As Date
    ''' <summary>
    ''' Filled from SettingsMain by ProcessSettings and then forwarded unchanged to
    ''' WriteBusinessSettings as text.
    ''' </summary>
    Private strWorkdayStartTime As String
    Private strWorkdayEndTime As String

    ''' <summary>
    ''' Doubles every single quote so a value stays inside one quoted SQL literal. For example,
    ''' O'Brien becomes O''Brien. Numbers, dates and Booleans concatenated elsewhere are not passed
    ''' through it.
    ''' </summary>
    Private Function SqlSafe(ByVal Value As String) As String
        Return Replace(Value, "'", "''")
    End Function

    ''' <summary>
    ''' Entry point. The days-in-advance counter is reset and the customer ID is loaded from the
    ''' SettingsOnline&lt;initials&gt; table before any step runs, because every DELETE and INSERT
    ''' below filters on or writes intPublicSYSAFENCustomerID.
    ''' </summary>
    Public Sub RunApptsTransfer()
        intNumberOfDaysSchedInAdvance = 0
        intPublicSYSAFENCustomerID = GetOffLineNumericValue("SettingsOnline" & strPublicAppInitialstoXFR, "CustomerID")
        RunTransfer()
    End Sub
    ''' <summary>
    ''' Order matters. ProcessSettings sets intDisableMultiBooking, which RunSchedulingRoutines
    ''' reads later. Each Process step deletes this customer's rows before reinserting them, so each
    ''' run is a full refresh rather than a merge.
    ''' </summary>
    Private Sub RunTransfer()
        StartXfrRoutine()
        ProcessSettings()
        ProcessEmployees()
        ProcessEmployeeServiceExclusions()
        ProcessServices()
        ' Scheduling data moves only when the EnableOnlineBooking setting is True. Settings,
        ' employees, exclusions and services are refreshed regardless.
        If GetOffLineBooleanValue("SettingsOnline" & strPublicAppInitialstoXFR, "EnableOnlineBooking") = True Then
            PauseTime(0)
            RunSchedulingRoutines()
        End If
    End Sub
    Private Sub ProcessCustomers()
        ' The delete runs before and outside the Try. If the read below fails, the target is left
        ' with only the rows inserted before the failure.
        Dim strSQL As String = "DELETE FROM CustomersMain where SYSAFENCustomerID='" & intPublicSYSAFENCustomerID & "'"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            ' This pattern uses a leading and a trailing wildcard, so it matches any AppID
            ' containing the value.
            strSQL = "Select * from CustomersMain where AppID LIKE '%" & strPublicAppIDtoXFR & "%'"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                ' Prefixing with "" turns DBNull into an empty string before the String parameters
                ' receive it. LID is passed but is not among the columns AddOffLineClients
                ' inserts.
                AddOffLineClients(intPublicSYSAFENCustomerID, reader.Item("ID"), "" & reader.Item("FirstName"), "" & reader.Item("LastName"), "" & reader.Item("FullName"), "" & reader.Item("Email"), "" & reader.Item("Password"), "" & reader.Item("ContactPhone"), "" & reader.Item("LID"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ProcessEmployees()
        ' A local strSQL shadows the module buffer here. The AddOffLineEmployees calls below
        ' rewrite only the module field and cannot disturb this text.
        Dim strSQL As String = "DELETE FROM EmployeesMain where SYSAFENCustomerID='" & intPublicSYSAFENCustomerID & "'"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            ' This LIKE has only a leading wildcard, so it matches AppIDs that end with the value.
            ' The column name is built from the initials, e.g. initials "AB" gives
            ' IncludeInApptNotebookAB.
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and IncludeInApptNotebook" & strPublicAppInitialstoXFR & "=1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                ' Employees with no working day in the week are skipped, so only staff with at
                ' least one day flagged True are sent.
                If reader.Item("SundayWork") = True Or reader.Item("MondayWork") = True Or reader.Item("TuesdayWork") = True Or _
                   reader.Item("WednesdayWork") = True Or reader.Item("ThursdayWork") = True Or reader.Item("FridayWork") = True Or _
                   reader.Item("SaturdayWork") = True Then
                    ' The day flags arrive as Booleans and bind to Integer parameters, so True
                    ' becomes -1. AddOffLineEmployees maps that to 1.
                    AddOffLineEmployees(intPublicSYSAFENCustomerID, reader.Item("ID"), reader.Item("FirstName"), reader.Item("LastName"), reader.Item("FullName"), reader.Item("Email"), reader.Item("SundayWork"), reader.Item("SundayStartTime"), reader.Item("SundayEndTime"), reader.Item("MondayWork"), reader.Item("MondayStartTime"), reader.Item("MondayEndTime"), reader.Item("TuesdayWork"), reader.Item("TuesdayStartTime"), reader.Item("TuesdayEndTime"), reader.Item("WednesdayWork"), reader.Item("WednesdayStartTime"), reader.Item("WednesdayEndTime"), reader.Item("ThursdayWork"), reader.Item("ThursdayStartTime"), reader.Item("ThursdayEndTime"), reader.Item("FridayWork"), reader.Item("FridayStartTime"), reader.Item("FridayEndTime"), reader.Item("SaturdayWork"), reader.Item("SaturdayStartTime"), reader.Item("SaturdayEndTime"))
                End If
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Function DoAnyEmployeesHaveSchedules() As Boolean
        Try
            ' Reads the same employee set as ProcessEmployees but inserts every row through
            ' AddOffLineEmployees without the working-day filter.
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and IncludeInApptNotebook" & strPublicAppInitialstoXFR & "=1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                AddOffLineEmployees(intPublicSYSAFENCustomerID, reader.Item("ID"), reader.Item("FirstName"), reader.Item("LastName"), reader.Item("FullName"), reader.Item("Email"), reader.Item("SundayWork"), reader.Item("SundayStartTime"), reader.Item("SundayEndTime"), reader.Item("MondayWork"), reader.Item("MondayStartTime"), reader.Item("MondayEndTime"), reader.Item("TuesdayWork"), reader.Item("TuesdayStartTime"), reader.Item("TuesdayEndTime"), reader.Item("WednesdayWork"), reader.Item("WednesdayStartTime"), reader.Item("WednesdayEndTime"), reader.Item("ThursdayWork"), reader.Item("ThursdayStartTime"), reader.Item("ThursdayEndTime"), reader.Item("FridayWork"), reader.Item("FridayStartTime"), reader.Item("FridayEndTime"), reader.Item("SaturdayWork"), reader.Item("SaturdayStartTime"), reader.Item("SaturdayEndTime"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Function
    Private Sub ProcessEmployeeServiceExclusions()
        ' The ID is concatenated unquoted here, while the Customers and Employees deletes wrap it
        ' in quotes.
        strSQL = "DELETE FROM SalonEmployeeServiceExclusions where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            ' The exclusions table name is prefixed with the initials. Every row is read with no
            ' AppID filter.
            strSQL = "Select * from " & strPublicAppInitialstoXFR & "EmployeesServiceExclusions"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            ' The SELECT is already bound to cmd, so the inserts below can reuse the module strSQL
            ' while the reader is open.
            Do While reader.Read()
                AddOfflineServiceExclusions(intPublicSYSAFENCustomerID, reader.Item("EmployeeID"), reader.Item("ServiceID"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ProcessEmployeeSchedules()
        ' This delete and the inserts from AddOfflineEmployeeSchedule go through RunSQL, not
        ' RunOnlineSQL. This step also filters employees on Online=1 rather than the notebook
        ' flag.
        strSQL = "DELETE FROM SalonEmployeeSchedules where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and Online=1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                AddOfflineEmployeeSchedule(reader.Item("ID"), reader.Item("SundayWork"), reader.Item("sundayStartTime"), reader.Item("SundayEndTime"), _
                                           reader.Item("MondayWork"), reader.Item("MondayStartTime"), reader.Item("MondayEndTime"), reader.Item("TuesdayWork"), reader.Item("TuesdayStartTime"), reader.Item("TuesdayEndTime"), _
                                           reader.Item("WednesdayWork"), reader.Item("WednesdayStartTime"), reader.Item("WednesdayEndTime"), reader.Item("ThursdayWork"), reader.Item("ThursdayStartTime"), reader.Item("ThursdayEndTime"), _
                                           reader.Item("FridayWork"), reader.Item("FridayStartTime"), reader.Item("FridayEndTime"), reader.Item("SaturdayWork"), reader.Item("SaturdayStartTime"), reader.Item("SaturdayEndTime"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ProcessEmployeeTimeOff()
        ' Clears this customer's SalonEmployeeTimeOff rows through RunSQL before the employee
        ' scan.
        strSQL = "DELETE FROM SalonEmployeeTimeOff where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            Dim datNow As DateTime = Date.Now
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and Online=1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                Do Until datNow > Date.Now.AddMonths(1)
                    'next few lines cycle thru while the time is not reached
                Loop
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ProcessServices()
        ' Only rows with ItemType 'Services' are removed, so other item types stored for the
        ' customer survive the refresh.
        strSQL = "DELETE FROM SalonItemsMain where ItemType='Services' and SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        ' The count check runs after the delete. When no service has EnableOnline=1, the user is
        ' warned and the customer is left with no service rows at all.
        If GetRecordCount("select ID from ItemsMainSalon where AppID LIKE '%" & strPublicAppIDtoXFR & "%' and ItemType='Services' and EnableOnline=1") = 0 Then
            MsgBox("No Services to Upload." & vbCrLf & "Make sure your services have the 'Enable Online' box checked.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            strSQL = "Select * from ItemsMainSalon where AppID LIKE '%" & strPublicAppIDtoXFR & "%' and ItemType='Services' and EnableOnline=1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                ' The fixed "Services" value becomes the ItemType column, matching the filter used
                ' by the delete above.
                AddOffLineServiceItems(intPublicSYSAFENCustomerID, reader.Item("ID"), reader.Item("ItemCode"), reader.Item("ItemName"), "Services", reader.Item("OnlineDuration"), reader.Item("Price"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ProcessServicePackages()
        ' Keys the package data by CID rather than SYSAFENCustomerID, using the same customer ID
        ' value.
        strSQL = "DELETE FROM EvaServicePackages where CID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            strSQL = "Select * from ItemsMainSalon where AppID LIKE '%" & strPublicAppIDtoXFR & "' and ItemType='Services' and and DisplayOnline=1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                AddOffLineServicePackages(intPublicSYSAFENCustomerID, reader.Item("ID"), reader.Item("ItemName"), reader.Item("OnlineDuration"), reader.Item("Price"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub RunSchedulingRoutines()
        ' Reads the days-in-advance value into the module field. intDisableMultiBooking must
        ' already have been set by ProcessSettings within the same transfer run.
        intNumberOfDaysSchedInAdvance = GetOfflineNumberValue("SettingsOnline" & strPublicAppInitialstoXFR, "NumberOfDaysSchedInAdvance")
        ' Existing appointments are uploaded as blocked time only when multi-booking is disabled.
        ' Online requests are downloaded in every case.
        If intDisableMultiBooking = 1 Then
            UploadSchedRecords()
        End If
        DownloadOnlineSched()
    End Sub
    Private Sub DownloadOnlineSched()
        ' Starts the ID list with "0" so the IN clause below is never empty. For example,
        ' downloading requests 12 and 15 yields "0,12,15".
        Dim strDownloadedIDs As String = "0"
        Try
            ' Reads requests from the server through SqlClient and
            ' strPublicOnlineConnectionString, not the local SqlCe database used elsewhere.
            strSQL = "Select * from SalonAppointmentRequests where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
            Dim cmd As SqlCommand
            Dim cnn As New SqlConnection(strPublicOnlineConnectionString)
            cnn.Open()
            cmd = New SqlCommand(strSQL, cnn)
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            Do While reader.Read
                AddOnLineSchedRecords(reader.Item("Email"), reader.Item("CustomerName"), reader.Item("ContactPhone"), reader.Item("EmployeeID"), reader.Item("RequestedDate"), _
                reader.Item("RequestedTime"), reader.Item("ServiceID1"), reader.Item("ServiceID2"), reader.Item("ServiceID3"), reader.Item("ServiceID4"), reader.Item("ServiceID5"))
                ' Each request's ID is recorded only after its local insert call returns, so only
                ' copied requests are queued for deletion.
                strDownloadedIDs &= "," & reader.Item("ID")
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Runs even after an exception. Only the IDs gathered before the failure are deleted, and
        ' unread requests stay on the server for a later run.
        strSQL = "DELETE FROM SalonAppointmentRequests where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID & " and ID in (" & strDownloadedIDs & ")"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        ' Marks the last transferred record type in the public field so other code can see it.
        strXFRRecordType = "Sched"
    End Sub

    Private Sub UploadSchedRecords()
        strSQL = "DELETE FROM EmployeeTimeScheduled where SYSAFENCustomerID='" & intPublicSYSAFENCustomerID & "'"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Try
            Dim datToday As Date = Date.Today
            ' The window covers today through 30 days ahead, inclusive, and skips rows flagged
            ' Deleted=1. The dates are inserted as text in the current culture's date format.
            strSQL = "select * from " & strPublicAppInitialstoXFR & "AppointmentsMain where StartDate Between '" & datToday & "' and '" & datToday.AddDays(30) & "' and Deleted <>1"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                ' The constant 1 fills the TimeBlockedOut parameter. The block times themselves
                ' are derived inside AddOfflineSchedRecords from StartTime and Length.
                AddOfflineSchedRecords(intPublicSYSAFENCustomerID, reader.Item("EmployeeName"), reader.Item("CustomerName"), reader.Item("StartDate"), reader.Item("StartTime"), 1, reader.Item("Length"))
            Loop
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub RecordXFRAmounts()
    End Sub

    Private Sub ProcessSettings()
        Dim strBusinessName As String = ""
        strWorkdayStartTime = ""
        strWorkdayEndTime = ""
        Dim strEmail As String = ""
        Try
            ' Only the first SettingsMain row is used. If there are no rows, the three strings and
            ' the email keep their empty defaults.
            strSQL = "select * from SettingsMain"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            If reader.Read() Then
                strBusinessName = reader.Item("BusinessName")
                strWorkdayStartTime = reader.Item("WorkdayStartTime")
                strWorkdayEndTime = reader.Item("WorkdayEndTime")
                strEmail = reader.Item("EmailAddress")
            End If
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Dim intDisplayUnavailable As Integer
        ' Both flags are reset before reading, so a missing row, a DBNull value or a read failure
        ' leaves multi-booking enabled (0).
        intDisableMultiBooking = 0
        intDisplayUnavailable = 0
        Try
            strSQL = "select * from SettingsOnline" & strPublicAppInitialstoXFR
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            If reader.Read() Then
                ' IsDBNull is tested first and AndAlso short-circuits, so a DBNull value never
                ' reaches the Boolean comparison.
                If Not IsDBNull(reader.Item("DisableMultiBooking")) AndAlso reader.Item("DisableMultiBooking") = True Then intDisableMultiBooking = 1
                If Not IsDBNull(reader.Item("DisplayUnavailable")) AndAlso reader.Item("DisplayUnavailable") = True Then intDisplayUnavailable = 1
                ' WriteBusinessSettings is called only when a SettingsOnline row exists. The
                ' message texts are prefixed with "" so DBNull becomes empty, while
                ' OnlineFontColor is passed as read.
                WriteBusinessSettings(strBusinessName, strWorkdayStartTime, strWorkdayEndTime, strEmail, "" & reader.Item("CustomerBookingSummaryMessageSubject"), "" & reader.Item("CustomerBookingSummaryMessageBody"), "" & reader.Item("CustomerConfirmationMessageSubject"), "" & reader.Item("CustomerConfirmationMessageBody"), "" & reader.Item("CustomerAppointmentsReminderMessageSubject"), "" & reader.Item("CustomerAppointmentsReminderMessageBody"), _
                "" & reader.Item("SalonBookingSummaryMessageSubject"), "" & reader.Item("SalonBookingSummaryMessageBody"), "" & reader.Item("SalonApptWebMsg"), CBool(intDisableMultiBooking), CBool(intDisplayUnavailable), reader.Item("OnlineFontColor"))
            End If
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub WriteBusinessSettings(ByVal BusinessName As String, ByVal WorkdayStartTime As String, ByVal WorkdayEndTime As String, ByVal Email As String, _
                                      ByVal SalonCustomerBookingSummaryMessageSubject As String, _
                                      ByVal SalonCustomerBookingSummaryMessageBody As String, _
                                      ByVal SalonCustomerConfirmationMessageSubject As String, _
                                      ByVal SalonCustomerConfirmationMessageBody As String, _
                                      ByVal SalonCustomerAppointmentsReminderMessageSubject As String, _
                                      ByVal SalonCustomerAppointmentsReminderMessageBody As String, _
                                      ByVal SalonBookingSummaryMessageSubject As String, _
                                      ByVal SalonBookingSummaryMessageBody As String, _
                                      ByVal SalonApptWebMsg As String, _
                                      ByVal DisableMultiBooking As Boolean, _
                                      ByVal DisplayUnavailable As Boolean, _
                                      ByVal FontColor As String)
        ' One UPDATE rewrites every settings column for this customer. The BusinessSettings row
        ' must already exist, because no insert is attempted here.
        strSQL = "Update BusinessSettings SET "
        strSQL &= "BusinessName='" & SqlSafe(BusinessName) & "',"
        strSQL &= "WorkdayStartTime='" & SqlSafe(WorkdayStartTime) & "',"
        strSQL &= "WorkdayEndTime='" & SqlSafe(WorkdayEndTime) & "',"
        strSQL &= "Email='" & SqlSafe(Email) & "',"
        strSQL &= "FontColor='" & SqlSafe(FontColor) & "',"
        strSQL &= "SalonCustomerBookingSummaryMessageSubject='" & SqlSafe(SalonCustomerBookingSummaryMessageSubject) & "',"
        strSQL &= "SalonCustomerBookingSummaryMessageBody='" & SqlSafe(SalonCustomerBookingSummaryMessageBody) & "',"
        strSQL &= "SalonCustomerConfirmationMessageSubject='" & SqlSafe(SalonCustomerConfirmationMessageSubject) & "',"
        strSQL &= "SalonCustomerConfirmationMessageBody='" & SqlSafe(SalonCustomerConfirmationMessageBody) & "',"
        strSQL &= "SalonCustomerAppointmentsReminderMessageSubject='" & SqlSafe(SalonCustomerAppointmentsReminderMessageSubject) & "',"
        strSQL &= "SalonCustomerAppointmentsReminderMessageBody='" & SqlSafe(SalonCustomerAppointmentsReminderMessageBody) & "',"
        strSQL &= "SalonBookingSummaryMessageSubject='" & SqlSafe(SalonBookingSummaryMessageSubject) & "',"
        strSQL &= "SalonBookingSummaryMessageBody='" & SqlSafe(SalonBookingSummaryMessageBody) & "',"
        strSQL &= "SalonApptWebMsg='" & SqlSafe(SalonApptWebMsg) & "', "
        ' The Boolean is concatenated as its string form, giving 'True' or 'False' inside quotes.
        strSQL &= "DisableMultiBooking='" & DisableMultiBooking & "' "
        strSQL &= "where SYSAFENCustomerID='" & intPublicSYSAFENCustomerID & "'"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub
    Private Sub AddOfflineEmployeeTimeOff(ByVal EmployeeID As Integer, ByVal EmployeeName As String, ByVal DateScheduled As Date)
        Try
            ' Matches rows on the exact date text, the literal customer name 'Time Off' and the
            ' quoted employee name.
            strSQL = "select * from " & strPublicAppInitialstoXFR & "AppointmentsMain where StartDate='" & DateScheduled & "' and CustomerName='Time Off' and EmployeeName='" & SqlSafe(EmployeeName) & "'"
            Dim cmd As SqlCeCommand
            Dim cnn As New SqlCeConnection(strPublicConnectionString)
            cnn.Open()
            cmd = New SqlCeCommand(strSQL, cnn)
            Dim reader As SqlCeDataReader = cmd.ExecuteReader()
            Do
            Loop While reader.Read()
            reader.Close()
            cnn.Close()
        Catch ex As Exception
            strPublicProcedureName = MethodInfo.GetCurrentMethod.Name
            LogError("modAppts:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub AddOfflineEmployeeTimeOff2(ByVal EmployeeID As Integer, ByVal DateTimeOFf As Date, ByVal StartTime As Date, ByVal Length As Integer)
        ' Builds an insert for one time-off block. Dates and times are written as quoted text in
        ' the current culture's format.
        strSQL = "Insert into OfflineEmployeeSchedulle ("
        strSQL &= "SYSAFENCustomerID, "
        strSQL &= "EmployeeID, "
        strSQL &= "DateTimeOff, "
        strSQL &= "StartTime, "
        strSQL &= "Length "
        strSQL &= ")VALUES ("
        strSQL &= "" & intPublicSYSAFENCustomerID & "',"
        strSQL &= "" & EmployeeID & ","
        strSQL &= "'" & DateTimeOFf & "',"
        strSQL &= "'" & StartTime & "',"
        strSQL &= "" & Length & ""
        strSQL &= ")"
        RunSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' SundayWork is typed Integer while the other day flags are Boolean. A True Sunday therefore
    ''' arrives as -1 and is written as '-1', while the other days are written as 'True' or 'False'.
    ''' </summary>
    Private Sub AddOfflineEmployeeSchedule(ByVal EmployeeID As Integer, ByVal SundayWork As Integer, ByVal SundayStartTime As String, ByVal SundayEndTime As String, ByVal MondayWork As Boolean, ByVal MondayStartTime As String, ByVal MondayEndTime As String, ByVal TuesdayWork As Boolean, ByVal TuesdayStartTime As String, ByVal TuesdayEndTime As String, ByVal WednesdayWork As Boolean, ByVal WednesdayStartTime As String, ByVal WednesdayEndTime As String, ByVal ThursdayWork As Boolean, ByVal ThursdayStartTime As String, ByVal ThursdayEndTime As String, ByVal FridayWork As Boolean, ByVal FridayStartTime As String, ByVal FridayEndTime As String, ByVal SaturdayWork As Boolean, ByVal SaturdayStartTime As String, ByVal SaturdayEndTime As String)
        strSQL = "Insert into SalonEmployeeSchedules ("
        strSQL &= "SYSAFENCustomerID, "
        strSQL &= "EmployeeID, "
        strSQL &= "SundayWork, "
        strSQL &= "SundayStartTime, "
        strSQL &= "SundayEndTime, "
        strSQL &= "MondayWork, "
        strSQL &= "MondayStartTime, "
        strSQL &= "MondayEndTime, "
        strSQL &= "TuesdayWork, "
        strSQL &= "TuesdayStartTime, "
        strSQL &= "TuesdayEndTime, "
        strSQL &= "WenesdayWork, "
        strSQL &= "WednesdayStartTime, "
        strSQL &= "WednesdayEndTime, "
        strSQL &= "ThursdayWork, "
        strSQL &= "ThursdayStartTime, "
        strSQL &= "ThursdayEndTime, "
        strSQL &= "FridayWork, "
        strSQL &= "FridayStartTime, "
        strSQL &= "FridayEndTime, "
        strSQL &= "SaturdayWork, "
        strSQL &= "SaturdayStartTime, "
        strSQL &= "SaturdayEndTime "
        strSQL &= ")VALUES ("
        ' The customer ID and EmployeeID are written unquoted as numbers. Every day value after
        ' them is quoted.
        strSQL &= "" & intPublicSYSAFENCustomerID & ","
        strSQL &= "" & EmployeeID & ","
        strSQL &= "'" & SundayWork & "',"
        strSQL &= "'" & SundayStartTime & "',"
        strSQL &= "'" & SundayEndTime & "',"
        strSQL &= "'" & MondayWork & "',"
        strSQL &= "'" & MondayStartTime & "',"
        strSQL &= "'" & MondayEndTime & "',"
        strSQL &= "'" & TuesdayWork & "',"
        strSQL &= "'" & TuesdayStartTime & "',"
        strSQL &= "'" & TuesdayEndTime & "',"
        strSQL &= "'" & WednesdayWork & "',"
        strSQL &= "'" & WednesdayStartTime & "',"
        strSQL &= "'" & WednesdayEndTime & "',"
        strSQL &= "'" & ThursdayWork & "',"
        strSQL &= "'" & ThursdayStartTime & "',"
        strSQL &= "'" & ThursdayEndTime & "',"
        strSQL &= "'" & FridayWork & "',"
        strSQL &= "'" & FridayStartTime & "',"
        strSQL &= "'" & FridayEndTime & "',"
        strSQL &= "'" & SaturdayWork & "',"
        strSQL &= "'" & SaturdayStartTime & "',"
        strSQL &= "'" & SaturdayEndTime & "'"
        strSQL &= ")"
        RunSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub

    ''' <summary>
    ''' CID is the customer ID passed as a String, so it is quote-escaped and quoted. ClientID is
    ''' written as a bare number.
    ''' </summary>
    Private Sub AddOffLineClients(ByVal CID As String, ByVal ClientID As Integer, ByVal FirstName As String, ByVal LastName As String, ByVal FullName As String, ByVal Email As String, ByVal Password As String, ByVal ContactPhone As String, ByVal LID As String)
        strSQL = "Insert into CustomersMain ("
        strSQL &= "SYSAFENCustomerID, "
        strSQL &= "CustomerID, "
        strSQL &= "FirstName, "
        strSQL &= "LastName, "
        strSQL &= "FullName, "
        strSQL &= "Email, "
        strSQL &= "Password, "
        strSQL &= "ContactPhone "
        strSQL &= ")VALUES ("
        strSQL &= "'" & SqlSafe(CID) & "',"
        strSQL &= "" & ClientID & ","
        strSQL &= "'" & SqlSafe(FirstName) & "',"
        strSQL &= "'" & SqlSafe(LastName) & "',"
        strSQL &= "'" & SqlSafe(FullName) & "',"
        strSQL &= "'" & SqlSafe(Email) & "',"
        strSQL &= "'" & SqlSafe(Password) & "',"
        strSQL &= "'" & SqlSafe(ContactPhone) & "'"
        strSQL &= ")"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub

    Private Sub AddOffLineEmployees(ByVal SYSAFENCustomerID As String, ByVal EmployeeID As Integer, ByVal FirstName As String, _
    ByVal LastName As String, ByVal FullName As String, ByVal Email As String, ByVal SundayWork As Integer, ByVal SundayStartTime As String, _
    ByVal SundayEndTime As String, ByVal MondayWork As Integer, ByVal MondayStartTime As String, ByVal MondayEndTime As String, _
    ByVal TuesdayWork As Integer, ByVal TuesdayStartTime As String, ByVal TuesdayEndTime As String, ByVal WednesdayWork As Short, _
    ByVal WednesdayStartTime As String, ByVal WednesdayEndTime As String, ByVal ThursdayWork As Integer, ByVal ThursdayStartTime As String, _
    ByVal ThursdayEndTime As String, ByVal FridayWork As Integer, ByVal FridayStartTime As String, ByVal FridayEndTime As String, _
    ByVal SaturdayWork As Integer, ByVal SaturdayStartTime As String, ByVal SaturdayEndTime As String)
        ' Maps VB's True value (-1) to 1 for each day. Any other value, including 0 and 1, stays
        ' 0. For example, a reader True bound to SundayWork gives -1, so the stored value is 1.
        Dim intSundayWork As Integer = 0
        Dim intMondayWork As Integer = 0
        Dim intTuesdayWork As Integer = 0
        Dim intWednesdayWork As Integer = 0
        Dim intThursdayWork As Integer = 0
        Dim intFridayWork As Integer = 0
        Dim intSaturdayWork As Integer = 0
        If SundayWork = -1 Then intSundayWork = 1
        If MondayWork = -1 Then intMondayWork = 1
        If TuesdayWork = -1 Then intTuesdayWork = 1
        If WednesdayWork = -1 Then intWednesdayWork = 1
        If ThursdayWork = -1 Then intThursdayWork = 1
        If FridayWork = -1 Then intFridayWork = 1
        If SaturdayWork = -1 Then intSaturdayWork = 1
        strSQL = "Insert into EmployeesMain ("
        strSQL &= "SYSAFENCustomerID, "
        strSQL &= "EmployeeID, "
        strSQL &= "FirstName, "
        strSQL &= "LastName, "
        strSQL &= "FullName, "
        strSQL &= "Email, "
        strSQL &= "SundayWork, "
        strSQL &= "SundayStartTime, "
        strSQL &= "SundayEndTime, "
        strSQL &= "MondayWork, "
        strSQL &= "MondayStartTime, "
        strSQL &= "MondayEndTime, "
        strSQL &= "TuesdayWork, "
        strSQL &= "TuesdayStartTime, "
        strSQL &= "TuesdayEndTime, "
        strSQL &= "WednesdayWork, "
        strSQL &= "WednesdayStartTime, "
        strSQL &= "WednesdayEndTime, "
        strSQL &= "ThursdayWork, "
        strSQL &= "ThursdayStartTime, "
        strSQL &= "ThursdayEndTime, "
        strSQL &= "FridayWork, "
        strSQL &= "FridayStartTime, "
        strSQL &= "FridayEndTime, "
        strSQL &= "SaturdayWork, "
        strSQL &= "SaturdayStartTime, "
        strSQL &= "SaturdayEndTime "
        strSQL &= ")VALUES ("
        strSQL &= "'" & SqlSafe(SYSAFENCustomerID) & "',"
        ' EmployeeID is written quoted here, unlike the unquoted IDs in the other insert helpers.
        strSQL &= "'" & EmployeeID & "',"
        strSQL &= "'" & SqlSafe(FirstName) & "',"
        strSQL &= "'" & SqlSafe(LastName) & "',"
        strSQL &= "'" & SqlSafe(FullName) & "',"
        strSQL &= "'" & SqlSafe(Email) & "',"
        strSQL &= "" & intSundayWork & ","
        strSQL &= "'" & SqlSafe(SundayStartTime) & "',"
        strSQL &= "'" & SqlSafe(SundayEndTime) & "',"
        strSQL &= "" & intMondayWork & ","
        strSQL &= "'" & SqlSafe(MondayStartTime) & "',"
        strSQL &= "'" & SqlSafe(MondayEndTime) & "',"
        strSQL &= "" & intTuesdayWork & ","
        strSQL &= "'" & SqlSafe(TuesdayStartTime) & "',"
        strSQL &= "'" & SqlSafe(TuesdayEndTime) & "',"
        strSQL &= "" & intWednesdayWork & ","
        strSQL &= "'" & SqlSafe(WednesdayStartTime) & "',"
        strSQL &= "'" & SqlSafe(WednesdayEndTime) & "',"
        strSQL &= "" & intThursdayWork & ","
        strSQL &= "'" & SqlSafe(ThursdayStartTime) & "',"
        strSQL &= "'" & SqlSafe(ThursdayEndTime) & "',"
        strSQL &= "" & intFridayWork & ","
        strSQL &= "'" & SqlSafe(FridayStartTime) & "',"
        strSQL &= "'" & SqlSafe(FridayEndTime) & "',"
        strSQL &= "" & intSaturdayWork & ","
        strSQL &= "'" & SqlSafe(SaturdayStartTime) & "',"
        strSQL &= "'" & SqlSafe(SaturdayEndTime) & "'"
        strSQL &= ")"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub

    ''' <summary>
    ''' One row is written per employee and service pair that the employee does not perform.
    ''' </summary>
    Private Sub AddOfflineServiceExclusions(ByVal SYSAFENCustomerID As String, ByVal EmployeeID As Integer, ByVal ServiceID As Integer)
        strSQL = "Insert into SalonEmployeeServiceExclusions ("
        strSQL &= "SYSAFENCustomerID, "
        strSQL &= "EmployeeID, "
        strSQL &= "ServiceID "
        strSQL &= ")VALUES ("
        strSQL &= "'" & SqlSafe(SYSAFENCustomerID) & "',"
        strSQL &= "" & EmployeeID & ","
        strSQL &= "" & ServiceID & ""
        strSQL &= ")"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub

    ''' <summary>
    ''' ItemID, OnlineDuration and Price are written unquoted. Price is converted using the current
    ''' culture's number format, e.g. 12.5 becomes 12.5.
    ''' </summary>
    Private Sub AddOffLineServiceItems(ByVal CID As String, ByVal ItemID As Integer, ByVal ItemCode As String, ByVal ItemName As String, ByVal ItemType As String, ByVal OnlineDuration As Integer, ByVal Price As Double)
        strSQL = "Insert into SalonItemsMain ("
        strSQL &= "SYSAFENCustomerID, "
        strSQL &= "ItemID, "
        strSQL &= "ItemCode, "
        strSQL &= "ItemName, "
        strSQL &= "ItemType, "
        strSQL &= "OnlineDuration, "
        strSQL &= "Price "
        strSQL &= ")VALUES ("
        strSQL &= "'" & SqlSafe(CID) & "',"
        strSQL &= "" & ItemID & ","
        strSQL &= "'" & SqlSafe(ItemCode) & "',"
        strSQL &= "'" & SqlSafe(ItemName) & "',"
        strSQL &= "'" & SqlSafe(ItemType) & "',"
        strSQL &= "" & OnlineDuration & ","
        strSQL &= "" & Price & ""
        strSQL &= ")"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub
    Private Sub AddOffLineServicePackages(ByVal CID As String, ByVal ServicePackageID As Integer, ByVal PackageName As String, ByVal OnlineDuration As Integer, ByVal Price As Double)
        ' Writes one package row keyed by CID, with the same ID, duration and price layout as the
        ' service items.
        strSQL = "Insert into EvaServices ("
        strSQL &= "CID, "
        strSQL &= "ServicePackageID, "
        strSQL &= "PackageName, "
        strSQL &= "OnlineDuration, "
        strSQL &= "Price "
        strSQL &= ")VALUES ("
        strSQL &= "'" & SqlSafe(CID) & "',"
        strSQL &= "" & ServicePackageID & ","
        strSQL &= "'" & SqlSafe(PackageName) & "',"
        strSQL &= "" & OnlineDuration & ","
        strSQL &= "" & Price & ""
        strSQL &= ")"
        RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Copies one downloaded request into the local SsAppointmentsDownloaded table through RunSQL.
    ''' Booked starts at 0 and Comments empty, so each row awaits handling as an unbooked request.
    ''' </summary>
    Private Sub AddOnLineSchedRecords(ByVal Email As String, ByVal CustomerName As String, ByVal ContactPhone As String, ByVal EmployeeID As Integer, ByVal StartDate As Date, ByVal StartTime As Date, ByVal Service1ID As Integer, ByVal Service2ID As Integer, ByVal Service3ID As Integer, ByVal Service4ID As Integer, ByVal Service5ID As Integer)
        strSQL = "Insert into SsAppointmentsDownloaded ("
        strSQL &= "EmailAddress, "
        strSQL &= "CustomerName, "
        strSQL &= "ContactPhone, "
        strSQL &= "EmployeeID, "
        strSQL &= "StartDate, "
        strSQL &= "StartTime, "
        strSQL &= "Service1ID, "
        strSQL &= "Service2ID, "
        strSQL &= "Service3ID, "
        strSQL &= "Service4ID, "
        strSQL &= "Service5ID, "
        strSQL &= "Booked, "
        strSQL &= "Comments "
        strSQL &= ")VALUES ("
        strSQL &= "'" & SqlSafe(Email) & "',"
        strSQL &= "'" & SqlSafe(CustomerName) & "',"
        strSQL &= "'" & SqlSafe(ContactPhone) & "',"
        strSQL &= "" & EmployeeID & ","
        strSQL &= "'" & StartDate & "',"
        strSQL &= "'" & StartTime & "',"
        strSQL &= "" & Service1ID & ","
        strSQL &= "" & Service2ID & ","
        strSQL &= "" & Service3ID & ","
        strSQL &= "" & Service4ID & ","
        strSQL &= "" & Service5ID & ","
        strSQL &= "0,"
        strSQL &= "''"
        strSQL &= ")"
        RunSQL(strSQL, "modAppts:" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Splits one appointment into 15-minute rows. ApptLength / 15 is a Double rounded to the
    ''' nearest Integer (half to even): 45 gives 3 blocks, 38 (2.53) gives 3, and 37 (2.47) gives 2.
    ''' A length under 8 minutes gives 0 blocks and no rows.
    ''' </summary>
    Private Sub AddOfflineSchedRecords(ByVal SYSAFENCustomerID As String, ByVal EmployeeName As String, ByVal CustomerName As String, ByVal DateSched As Date, ByVal ApptStartTime As String, ByVal TimeBlockedOut As Integer, ByVal ApptLength As Integer)
        Dim intTimeBlocks As Integer
        Dim strCurrentTime As String = ""
        strCurrentTime = ApptStartTime
        intTimeBlocks = ApptLength / 15
        For i As Integer = 1 To intTimeBlocks
            strSQL = "Insert into EmployeeTimeScheduled ("
            strSQL &= "SYSAFENCustomerID, "
            strSQL &= "EmployeeName, "
            strSQL &= "CustomerName, "
            strSQL &= "DateSched, "
            strSQL &= "ApptStartTime, "
            strSQL &= "TimeBlockedOut "
            strSQL &= ")VALUES ("
            ' SYSAFENCustomerID is written unquoted, so it must hold numeric text.
            strSQL &= "" & SYSAFENCustomerID & ","
            strSQL &= "'" & SqlSafe(EmployeeName) & "',"
            strSQL &= "'" & SqlSafe(CustomerName) & "',"
            strSQL &= "'" & DateSched & "',"
            strSQL &= "'" & SqlSafe(ApptStartTime) & "',"
            ' ApptStartTime repeats the original start time in every row, while TimeBlockedOut
            ' carries this block's time. A 9:00 AM start of length 45 writes blocks at 9:00, 9:15
            ' and 9:30.
            strSQL &= "'" & SqlSafe(strCurrentTime) & "'"
            strSQL &= ")"
            ' Advances the block time by 15 minutes. The string round trip through CDate and CStr
            ' formats the time in the current culture's style.
            strCurrentTime = CStr(CDate(strCurrentTime).AddMinutes(15))
            RunOnlineSQL(strSQL, "modAppts:" & strPublicProcedureName)
        Next
    End Sub
End Module
