''' <summary>
''' Copies one customer's records from the local SQL Server Compact database to the online database,
''' optionally pulls pending online appointment requests back down, and then ends the program.
''' Loading the form starts RunTransfer, which calls the Process steps in a fixed order. The
''' customer, employee and service steps each first remove that customer's rows from their online
''' table, then re-insert one row per qualifying local record through a matching Add method. The Add
''' methods build INSERT text by concatenation, quote text through SqlText, and pass it to
''' RunOnlineSQL or RunSQL. Most build it in the shared field strSQL, and intPublicSYSAFENCustomerID
''' has to be set before the transfer starts.
''' </summary>
Public Class frmAppts
    'API Settings
    Public strButtonClicked As String
    Public strErrorModule As String
    Public strXFRRecordType As String
    Public strParameter As String
    Public booInformationTransferred As Boolean               'Set to false if information was not transfereed. Set to tru after data has been successfully manipulated
    Public booPassTransferData As Boolean                     'Set to false if data cannot be transferred to server
    Public booPassValidations As Boolean                      'Set to false if account is not paid, not valid, etc
    Public booBooked As Boolean                               'Set to false if appointmenbt is not booked
    Public booPassParrametersValidation As Boolean            'Set to false if problem with variables. set to true after validations pass
    Private intImportOnlineBookings As Integer                'Equals 1 if you want to fetch online schedling and transfer that to the ofdfline database

    'Variables for online scheduling
    Private intXFRRecordAmount As Integer                     'The number of XFR records transferred
    ''' <summary>
    ''' Filled by RunSchedulingRoutines from the NumberOfDaysSchedInAdvance setting. Load resets it
    ''' to 0 first, so it stays 0 whenever online booking is not enabled.
    ''' </summary>
    Private intNumberOfDaysSchedInAdvance As Integer          'Number of days in advance scheduling
    'Internal variables 
    Private strSQL As String

    'XFR Settings
    Private datWorkdayStartTime As Date
    Private datWorkdayEndTime As Date
    ''' <summary>
    ''' Set only by ProcessSettings, which clears both to empty strings and then fills them from the
    ''' first SettingsMain row. If that read fails before reaching them, they stay empty for the
    ''' UPDATE that follows.
    ''' </summary>
    Private strWorkdayStartTime As String
    Private strWorkdayEndTime As String

    ''' <summary>
    ''' Runs the whole transfer while the form is still loading. RunTransfer finishes with End, so
    ''' the process stops inside this handler. The form only goes on to be shown if RunTransfer
    ''' returns early at its validation check.
    ''' </summary>
    Private Sub frmAppts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'TEMP Global Settings
        intNumberOfDaysSchedInAdvance = 0

        'Set needed varaibles
        intPublicSYSAFENCustomerID = 1234        'Must be set for all tranfer routines. If 0 then exception is handled  

        ' The customer ID is assigned on the line above so that every delete, select and insert in
        ' the transfer is scoped to the same customer.
        RunTransfer()


    End Sub

    ''' <summary>
    ''' Calls the steps in a fixed order and then stops the program. If booPassValidations is False
    ''' when Load fires, the method returns before StartXfrRoutine: nothing is written and nothing
    ''' is logged. Each Process step wraps its local read in its own Try/Catch and logs failures
    ''' there, so an exception while copying one table does not prevent the later steps from
    ''' running.
    ''' </summary>
    Private Sub RunTransfer()
        'Check Variabes passed in



        If booPassValidations = False Then Exit Sub       'Must pass all parameters. All modules must set this flag. Otherwise things will simply not work. If not here no errors advising of validation failure will be reported 'it will simply not work

        'Following is for todays usage
        StartXfrRoutine()     'Deleted records prompting yes or no. First step after passing validatitons

        ' A PauseTime(0) call sits between each pair of steps. Customers, employees and services
        ' run unconditionally once validation has passed.
        PauseTime(0)
        ProcessCustomers()    'Run customers and put online
        PauseTime(0)
        ProcessEmployees()    'Process employees and put online
        PauseTime(0)
        ProcessServices()     'Processes service items and put online
        ' Online requests are pulled only when EnableOnlineBooking is set in the SettingsOnline
        ' table for the current app initials. The table name is built by appending
        ' strPublicAppInitialstoXFR, so initials XY read SettingsOnlineXY, the same table
        ' ProcessSettings reads later.
        If GetOffLineBooleanValue("SettingsOnline" & strPublicAppInitialstoXFR, "EnableOnlineBooking") Then
            'GetOnline scheduling and get it into offline data base for posting
            PauseTime(0)
            RunSchedulingRoutines()
        End If

        PauseTime(0)
        ' Settings go last and update the existing BusinessSettings row instead of deleting and
        ' reinserting. After this call, End terminates the application at once, so nothing placed
        ' after it runs and Load never resumes.
        ProcessSettings()


        '*****************
        'End of Processing
        '*****************

        End
    End Sub

    ''' <summary>
    ''' Only single quotes change, for example O'Brien becomes O''Brien, which SQL reads back as
    ''' O'Brien inside '...'. Callers still add the surrounding quotes themselves. Numbers and dates
    ''' concatenated without this function are left exactly as converted.
    ''' </summary>
    Private Function SqlText(ByVal strValue As String) As String
        'Doubles single quotes so the value can be placed inside a SQL string literal
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' Clears, then rebuilds, the online customer list for the current customer ID. The delete is
    ''' sent before the local read starts, so if the read fails the removed rows are not restored
    ''' here. Rows inserted before a failure stay in place.
    ''' </summary>
    Private Sub ProcessCustomers()
        'Transfers records to online database
        Dim strSQL = "DELETE FROM CustomersMain where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        ' The second argument joins the form name with strPublicProcedureName. This class assigns
        ' that name only inside its Catch blocks, so the label carries whatever value was last
        ' stored there.
        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Dim cnt As SqlServerCe.SqlCeConnection = Nothing
        Dim dr As SqlServerCe.SqlCeDataReader = Nothing
        Try
            ' The pattern has % on both sides, so any AppID containing strPublicAppIDtoXFR
            ' matches; for example AB matches AB, XAB and ABX. The strSQL declared above is a
            ' local that hides the class field, so this method leaves the shared one untouched.
            strSQL = "Select * from CustomersMain where AppID LIKE '%" & strPublicAppIDtoXFR & "%' and EnableOnline=1"

            Dim cmd As SqlServerCe.SqlCeCommand
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' Prefixing "" turns a DBNull column into an empty string before it reaches a
                ' String parameter. ID is passed as is, so a NULL ID fails conversion to Integer,
                ' and the Catch logs it and ends the copy at that row.
                AddOffLineClients(intPublicSYSAFENCustomerID, dr("ID"), "" & dr("FirstName"), "" & dr("LastName"), "" & dr("FullName"), "" & dr("Email"), "" & dr("Password"), "" & dr("ContactPhone"), "" & dr("LID"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' The Finally block closes the reader and connection on the exception path as well. On
            ' the normal path it runs after the Close calls above.
            If dr IsNot Nothing Then dr.Close()
            If cnt IsNot Nothing Then cnt.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same delete-then-insert pattern as ProcessCustomers, for employees and their
    ''' weekly hours. Columns are passed without the "" prefix, so a NULL in any String column
    ''' throws on that row. The Catch logs it, the copy stops there, and employees already inserted
    ''' remain online.
    ''' </summary>
    Private Sub ProcessEmployees()
        'Removes records in online database and refreshes them. More efficien than editing each record
        Dim strSQL = "DELETE FROM EmployeesMain where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Try
            ' The pattern has a leading % only, so it matches AppID values that end with
            ' strPublicAppIDtoXFR. For example AB matches AB and XAB but not ABX, unlike the
            ' customer and service queries.
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and EnableOnline=1"

            Dim cmd As SqlServerCe.SqlCeCommand
            Dim cnt As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            Do While dr.Read
                ' Each weekday arrives as a work flag plus a start and end time, in
                ' Sunday-to-Saturday order. AddOffLineEmployees turns each flag into 1 or 0 before
                ' writing it.
                AddOffLineEmployees(intPublicSYSAFENCustomerID, dr("ID"), dr("FirstName"), dr("LastName"), dr("FullName"), dr("Email"), dr("SundayWork"), dr("SundayStartTime"), dr("SundayEndTime"), dr("MondayWork"), dr("MondayStartTime"), dr("MondayEndTime"), dr("TuesdayWork"), dr("TuesdayStartTime"), dr("TuesdayEndTime"), dr("WednesdayWork"), dr("WednesdayStartTime"), dr("WednesdayEndTime"), dr("ThursdayWork"), dr("ThursdayStartTime"), dr("ThursdayEndTime"), dr("FridayWork"), dr("FridayStartTime"), dr("FridayEndTime"), dr("SaturdayWork"), dr("SaturdayStartTime"), dr("SaturdayEndTime"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Removes the exclusion rows keyed by CID through RunSQL. It then reads EmployeesMain rows
    ''' flagged Online=1 whose AppID ends in strPublicAppIDtoXFR and passes each row's employee and
    ''' service fields to AddOfflineServiceExclusions, which sends its insert through RunOnlineSQL.
    ''' </summary>
    Private Sub ProcessEmployeeServiceExclusions()
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader

        strSQL = "DELETE FROM MitaroEmployeeServiceExclusions where CID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Try
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and Online=1"
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                AddOfflineServiceExclusions(intPublicSYSAFENCustomerID, dr("EmployeeID"), dr("EmployeeName"), dr("ServiceID"), dr("ServiceName"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Deletes this customer's SalonEmployeeSchedules rows and re-adds one row per Online=1
    ''' employee whose AppID ends in strPublicAppIDtoXFR. Both the delete and the inserts go through
    ''' RunSQL.
    ''' </summary>
    Private Sub ProcessEmployeeSchedules()
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader

        strSQL = "DELETE FROM SalonEmployeeSchedules where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Try
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and Online=1"
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' The customer ID is not passed here, because AddOfflineEmployeeSchedule reads it
                ' from intPublicSYSAFENCustomerID itself. A NULL in a Boolean or String column
                ' fails conversion, and the Catch ends the copy at that row.
                AddOfflineEmployeeSchedule(dr("ID"), dr("SundayWork"), dr("sundayStartTime"), dr("SundayEndTime"), dr("MondayWork"), dr("MondayStartTime"), dr("MondayEndTime"), dr("TuesdayWork"), dr("TuesdayStartTime"), dr("TuesdayEndTime"), dr("WednesdayWork"), dr("WednesdayStartTime"), dr("WednesdayEndTime"), dr("ThursdayWork"), dr("ThursdayStartTime"), dr("ThursdayEndTime"), dr("FridayWork"), dr("FridayStartTime"), dr("FridayEndTime"), dr("SaturdayWork"), dr("SaturdayStartTime"), dr("SaturdayEndTime"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Clears this customer's SalonEmployeeTimeOff rows through RunSQL. It then reads the Online=1
    ''' employees whose AppID ends in strPublicAppIDtoXFR, using datCur as a day cursor that starts
    ''' at the current time.
    ''' </summary>
    Private Sub ProcessEmployeeTimeOff()
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader
        Dim datCur As Date

        strSQL = "DELETE FROM SalonEmployeeTimeOff where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Try
            datCur = Date.Now
            strSQL = "Select * from EmployeesMain where AppID LIKE '%" & strPublicAppIDtoXFR & "' and Online=1"
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                'transfer for 1 month
                Do While datCur <= Date.Now.AddMonths(1)
                    datCur = datCur.AddDays(1)
                Loop
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Replaces this customer's service rows in the online SalonItemsMain with local ItemsMainSalon
    ''' rows of type Services marked EnableOnline=1. The delete filters on ItemType='Services', so
    ''' other item types stored for the same customer are left in place.
    ''' </summary>
    Private Sub ProcessServices()
        'Transfers records to online database
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader
        strSQL = "DELETE FROM SalonItemsMain where ItemType='Services' and SYSAFENCustomerID=" & intPublicSYSAFENCustomerID
        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Try
            ' Uses % on both sides, like the customer query, so AppID only has to contain
            ' strPublicAppIDtoXFR somewhere.
            strSQL = "Select * from ItemsMainSalon where AppID LIKE '%" & strPublicAppIDtoXFR & "%' and ItemType='Services' and EnableOnline=1"

            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' ItemType is passed as the literal Services to match the delete's filter, so the
                ' next run removes exactly the rows this one added. OnlineDuration and Price pass
                ' through Integer and Double parameters, so a NULL in either throws, and the Catch
                ' logs it and stops the copy at that row.
                AddOffLineServiceItems(intPublicSYSAFENCustomerID, dr("ID"), dr("ItemCode"), dr("ItemName"), "Services", dr("OnlineDuration"), dr("Price"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same pattern for service packages. It deletes by CID through RunSQL, then makes one
    ''' AddOffLineServicePackages call per Services row with DisplayOnline=1 whose AppID ends in
    ''' strPublicAppIDtoXFR.
    ''' </summary>
    Private Sub ProcessServicePackages()
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader

        strSQL = "DELETE FROM MitaroServicePackages where CID=" & intPublicSYSAFENCustomerID
        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Try
            strSQL = "Select * from ItemsMainSalon where AppID LIKE '%" & strPublicAppIDtoXFR & "' and ItemType='Services' and DisplayOnline=1"
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                AddOffLineServicePackages(intPublicSYSAFENCustomerID, dr("ID"), dr("ItemName"), dr("OnlineDuration"), dr("Price"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the advance-days setting in its field before the download runs. DownloadOnlineSched
    ''' itself does not read intNumberOfDaysSchedInAdvance.
    ''' </summary>
    Private Sub RunSchedulingRoutines()
        intNumberOfDaysSchedInAdvance = GetOfflineNumberValue("SettingsOnline" & strPublicAppInitialstoXFR, "NumberOfDaysSchedInAdvance")        'Gets the value 
        DownloadOnlineSched()

    End Sub
    ''' <summary>
    ''' Reads this customer's online appointment requests with Downloaded=0 from SQL Server and
    ''' copies each one into the local SsAppointmentsDownloaded table through AddOnLineSchedRecords.
    ''' It then deletes exactly the requests it collected. Each ID is appended after its row's
    ''' insert call, so if the read fails midway, only rows already handed on are deleted and the
    ''' rest stay online for the next run.
    ''' </summary>
    Private Sub DownloadOnlineSched()
        'Downloads any online records from web server down to offline database.
        Dim cmd As SqlClient.SqlCommand
        Dim cnt As SqlClient.SqlConnection
        Dim dr As SqlClient.SqlDataReader
        ' Seeded with 0 so the IN list is never empty. With no rows the delete becomes ID in (0),
        ' which matches nothing unless a request has ID 0. With IDs 17 and 23 it becomes ID in
        ' (0,17,23).
        Dim strDownloadedIDs As String = "0"
        Try
            strSQL = "Select * from SsAppointmentRequests where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID & " and Downloaded=0"
            cnt = New SqlClient.SqlConnection(strPublicOnlineConnectionString)
            cnt.Open()
            cmd = New SqlClient.SqlCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' The five service slots pass through Integer parameters, so a NULL slot throws
                ' and ends the download at that row. The Catch logs it, and the delete below still
                ' runs for the IDs gathered so far.
                AddOnLineSchedRecords(dr("Email"), dr("CustomerName"), dr("ContactPhone"), dr("EmployeeID"), dr("RequestedDate"), dr("RequestedTime"), dr("ServiceID1"), dr("ServiceID2"), dr("ServiceID3"), dr("ServiceID4"), dr("ServiceID5"))
                strDownloadedIDs &= "," & dr("ID")
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Removes the downloaded records
        strSQL = "DELETE FROM SsAppointmentRequests where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID & " and ID in (" & strDownloadedIDs & ")"
        ' Runs outside the Try, so the collected IDs are removed even after a read failure. If the
        ' connection could not be opened at all, the list is still just 0.
        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        ' Marks the record type as online scheduling once the download has finished, whether it
        ' succeeded or not.
        strXFRRecordType = "Sched"     'Online scheduling   
    End Sub
    ''' <summary>
    ''' Reads local SsAppointmentsMain rows that are not yet uploaded. For each one it calls
    ''' WriteOnlineBooleanValue with table SsSched, field Downloaded, value 1 and that row's ID.
    ''' </summary>
    Private Sub UploadSchedRecords()
        'process all online scheduling here. Previously retrieved online to offline database 
        'will post to offline database then once  done , package as an offlien transfer.


        'Before downloading offline records, they will need to be checked so they match the offline records 
        '(schedulling view) and they will be updated, if needed, with the variables below.

        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader
        'Now that offline schedule records have been updated, marked as downloaded on the web server
        'and the downloaded field has been updated to downloaded on the web server, prcess all records
        'in the SsSachedulMain that is amrked as NOT Downloaded

        Try
            ' Under SQL comparison rules, a row whose Deleted is NULL fails Deleted <> 1 and is
            ' skipped along with rows marked deleted.
            strSQL = "select * from SsAppointmentsMain where Uploaded=0 and Deleted <> 1"
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do While dr.Read

                WriteOnlineBooleanValue("SsSched", "Downloaded", 1, dr("ID"))
            Loop
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub RecordXFRAmounts()

    End Sub

    ''' <summary>
    ''' Takes business details from the first SettingsMain row and message texts from the first row
    ''' of the SettingsOnline table for the current app initials. It writes them all into this
    ''' customer's online BusinessSettings row with one UPDATE. The two reads are separate Try
    ''' blocks, so a failure in one leaves only its own values at their empty defaults. The UPDATE
    ''' still runs and writes those empty strings online.
    ''' </summary>
    Private Sub ProcessSettings()
        'get all existing settings transfer to working online database

        'Used to get SettingsMain
        Dim strBusinessName As String = ""                              'Name of the business
        ' These are class fields. They are cleared on each call so that a failed read leaves them
        ' empty instead of holding values from an earlier call.
        strWorkdayStartTime = ""                                        'The time all employees start the day
        strWorkdayEndTime = ""                                          'The time all employees finish work for the day
        Dim strFrom As String = ""                                      'The email address flash messages will be sent from
        'Used to get SettingsOnline
        Dim booEnableOnlineBooking As Boolean
        'Customer Flash Messages
        Dim strCustomerBookingSummaryMessageSubject As String = ""      'Customer Flash Summary Message this is sent to customer
        Dim strCustomerBookingSummaryMessageBody As String = ""         'Customer Flash Summary Message this is sent to customer
        Dim strCustomerConfirmationMessageSubject As String = ""        'Customer Flash confirmation message. This is sent to customer on booking. Will contain a link fr them to click to confirm there appointment reservation
        Dim strCustomerConfirmationMessageBody As String = ""           'Customer Flash confirmation message. This is sent to customer on booking. Will contain a link fr them to click to confirm there appointment reservation
        Dim strCustomerAppointmentsReminderMessageSubject As String = "" 'Customer Flash appointment reminder message 
        Dim strCustomerAppointmentsReminderMessageBody As String = ""   'Customer Flash appointment reminder message 
        'Salon Flash Messages
        Dim strSalonBookingSummaryMessageSubject As String = ""         'Message sent to salon business owner on booking
        Dim strSalonBookingSummaryMessageBody As String = ""            'Message sent to salon business owner on booking
        'SalonWebSiteMessage
        Dim strSalonApptWebMsg As String = ""                           'Website Welcome Message


        Try
            strSQL = "select * from SettingsMain"
            Dim cnt2 As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt2.Open()
            Dim cmd2 As New SqlServerCe.SqlCeCommand(strSQL, cnt2)
            Dim dr2 As SqlServerCe.SqlCeDataReader = cmd2.ExecuteReader
            ' Only the first row is used. These four columns are assigned without the "" prefix,
            ' so a NULL in one throws. The Catch logs it, and that field and the ones after it
            ' keep their empty defaults.
            If dr2.Read Then  'Not sure about transferring records that should not be downloaded
                strBusinessName = dr2("BusinessName")
                strWorkdayStartTime = dr2("WorkdayStartTime")
                strWorkdayEndTime = dr2("WorkdayEndTime")
                strFrom = dr2("EmailAddress")
            End If
            dr2.Close()
            cnt2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Try
            strSQL = "select * from SettingsOnline" & strPublicAppInitialstoXFR

            Dim cnt2 As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt2.Open()
            Dim cmd2 As New SqlServerCe.SqlCeCommand(strSQL, cnt2)
            Dim dr2 As SqlServerCe.SqlCeDataReader = cmd2.ExecuteReader
            If dr2.Read Then  'Not sure about transferring records that should not be downloaded
                ' EnableOnlineBooking is converted straight to Boolean, so a NULL there throws
                ' before any message text is read, and all the messages stay empty. The message
                ' columns use the "" prefix, which turns NULL into an empty string.
                booEnableOnlineBooking = dr2("EnableOnlineBooking")
                strCustomerBookingSummaryMessageSubject = "" & dr2("CustomerBookingSummaryMessageSubject")
                strCustomerBookingSummaryMessageBody = "" & dr2("CustomerBookingSummaryMessageBody")
                strCustomerConfirmationMessageSubject = "" & dr2("CustomerConfirmationMessageSubject")
                strCustomerConfirmationMessageBody = "" & dr2("CustomerConfirmationMessageBody")
                strCustomerAppointmentsReminderMessageSubject = "" & dr2("CustomerAppointmentsReminderMessageSubject")
                strCustomerAppointmentsReminderMessageBody = "" & dr2("CustomerAppointmentsReminderMessageBody")
                strSalonBookingSummaryMessageSubject = "" & dr2("SalonBookingSummaryMessageSubject")
                strSalonBookingSummaryMessageBody = "" & dr2("SalonBookingSummaryMessageBody")
                strSalonApptWebMsg = "" & dr2("SalonApptWebMsg")
            End If
            dr2.Close()
            cnt2.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' UPDATE changes only an existing row whose SYSAFENCustomerID matches. If the online table
        ' has no such row, nothing is written and no row is created here. Setting
        ' SYSAFENCustomerID to the value it is matched on leaves the key unchanged.
        strSQL = "Update BusinessSettings SET "
        strSQL = strSQL & "SYSAFENCustomerID=" & intPublicSYSAFENCustomerID & ","
        ' Every text value goes through SqlText, so a quote inside a business name or message
        ' body, such as It's, does not end the literal early.
        strSQL = strSQL & "BusinessName='" & SqlText(strBusinessName) & "',"
        strSQL = strSQL & "WorkdayStartTime='" & SqlText(strWorkdayStartTime) & "',"
        strSQL = strSQL & "WorkdayEndTime='" & SqlText(strWorkdayEndTime) & "',"
        strSQL = strSQL & "Email='" & SqlText(strFrom) & "',"
        strSQL = strSQL & "SalonCustomerBookingSummaryMessageSubject='" & SqlText(strCustomerBookingSummaryMessageSubject) & "',"         'Customer Flash Summary Message this is sent to customer
        strSQL = strSQL & "SalonCustomerBookingSummaryMessageBody='" & SqlText(strCustomerBookingSummaryMessageBody) & "',"
        strSQL = strSQL & "SalonCustomerConfirmationMessageSubject='" & SqlText(strCustomerConfirmationMessageSubject) & "',"          'Customer Flash confirmation message. This is sent to customer on booking. Will contain a link fr them to click to confirm there appointment reservation
        strSQL = strSQL & "SalonCustomerConfirmationMessageBody='" & SqlText(strCustomerConfirmationMessageBody) & "',"
        strSQL = strSQL & "SalonCustomerAppointmentsReminderMessageSubject='" & SqlText(strCustomerAppointmentsReminderMessageSubject) & "',"    'Customer Flash appointment reminder message 
        strSQL = strSQL & "SalonCustomerAppointmentsReminderMessageBody='" & SqlText(strCustomerAppointmentsReminderMessageBody) & "',"
        strSQL = strSQL & "SalonBookingSummaryMessageSubject='" & SqlText(strSalonBookingSummaryMessageSubject) & "',"             'Message sent to salon business owner on booking
        strSQL = strSQL & "SalonBookingSummaryMessageBody='" & SqlText(strSalonBookingSummaryMessageBody) & "',"                'Message sent to salon business owner on booking
        strSQL = strSQL & "SalonApptWebMsg='" & SqlText(strSalonApptWebMsg) & "'" 'Website Welcome Message
        strSQL = strSQL & " where SYSAFENCustomerID=" & intPublicSYSAFENCustomerID

        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
    End Sub

    ''' <summary>
    ''' Queries the table whose name is the app initials followed by AppointmentsMain, looking for
    ''' Time Off rows on the given date for the named employee. The date is concatenated in its
    ''' default string form, so its text follows the current culture's date format.
    ''' </summary>
    Private Sub AddOfflineEmployeeTimeOff(ByVal EmployeeID As Integer, ByVal EmployeeName As String, ByVal DateScheduled As Date)
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim cnt As SqlServerCe.SqlCeConnection
        Dim dr As SqlServerCe.SqlCeDataReader
        Try
            strSQL = "select * from " & strPublicAppInitialstoXFR & "AppointmentsMain where StartDate='" & DateScheduled & "' and CustomerName='Time Off' and EmployeeName='" & SqlText(EmployeeName) & "'"
            cnt = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnt.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cnt)
            dr = cmd.ExecuteReader
            Do
            Loop While dr.Read
            dr.Close()
            cnt.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Builds one insert of the customer ID, employee, day, start time and length, and runs it
    ''' through RunSQL. The two dates go in quoted in their default string form, while the customer
    ''' ID, employee ID and length are written unquoted as numbers.
    ''' </summary>
    Private Sub AddOfflineEmployeeTimeOff2(ByVal EmployeeID As Integer, ByVal DateTimeOFf As Date, ByVal StartTime As Date, ByVal [Length] As Integer)
        'Adds employee time off online for scheduling teh software

        strSQL = "Insert into OfflineEmployeeSchedulle ("
        strSQL = strSQL & "SYSAFENCustomerID, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "DateTimeOff, "
        strSQL = strSQL & "StartTime, "
        strSQL = strSQL & "Length "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "" & intPublicSYSAFENCustomerID & ","       'This comes from the settings
        strSQL = strSQL & "" & EmployeeID & ","                 'This comes from employee records
        strSQL = strSQL & "'" & DateTimeOFf & "',"
        strSQL = strSQL & "'" & StartTime & "',"
        strSQL = strSQL & "" & [Length] & ""
        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Inserts one weekly schedule row for an employee through RunSQL, taking the customer ID from
    ''' intPublicSYSAFENCustomerID. Sunday's flag is an Integer while the other days are Boolean, so
    ''' a set flag is written as '-1' for Sunday and 'True' for the other days, each inside quotes.
    ''' </summary>
    Private Sub AddOfflineEmployeeSchedule(ByVal EmployeeID As Integer, ByVal SundayWork As Integer, ByVal SundayStartTime As String, ByVal SundayEndTime As String, ByVal MondayWork As Boolean, ByVal MondayStartTime As String, ByVal MondayEndTime As String, ByVal TuesdayWork As Boolean, ByVal TuesdayStartTime As String, ByVal TuesdayEndTime As String, ByVal WednesdayWork As Boolean, ByVal WednesdayStartTime As String, ByVal WednesdayEndTime As String, ByVal ThursdayWork As Boolean, ByVal ThursdayStartTime As String, ByVal ThursdayEndTime As String, ByVal FridayWork As Boolean, ByVal FridayStartTime As String, ByVal FridayEndTime As String, ByVal SaturdayWork As Boolean, ByVal SaturdayStartTime As String, ByVal SaturdayEndTime As String)

        strSQL = "Insert into SalonEmployeeSchedules ("
        strSQL = strSQL & "SYSAFENCustomerID, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "SundayWork, "
        strSQL = strSQL & "SundayStartTime, "
        strSQL = strSQL & "SundayEndTime, "
        strSQL = strSQL & "MondayWork, "
        strSQL = strSQL & "MondayStartTime, "
        strSQL = strSQL & "MondayEndTime, "
        strSQL = strSQL & "TuesdayWork, "
        strSQL = strSQL & "TuesdayStartTime, "
        strSQL = strSQL & "TuesdayEndTime, "
        strSQL = strSQL & "WenesdayWork, "
        strSQL = strSQL & "WednesdayStartTime, "
        strSQL = strSQL & "WednesdayEndTime, "
        strSQL = strSQL & "ThursdayWork, "
        strSQL = strSQL & "ThursdayStartTime, "
        strSQL = strSQL & "ThursdayEndTime, "
        strSQL = strSQL & "FridayWork, "
        strSQL = strSQL & "FridayStartTime, "
        strSQL = strSQL & "FridayEndTime, "
        strSQL = strSQL & "SaturdayWork, "
        strSQL = strSQL & "SaturdayStartTime, "
        strSQL = strSQL & "SaturdayEndTime "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "" & intPublicSYSAFENCustomerID & ","       'This comes from the settings
        strSQL = strSQL & "" & EmployeeID & ","                 'This comes from employee records
        strSQL = strSQL & "'" & SundayWork & "',"
        strSQL = strSQL & "'" & SundayStartTime & "',"
        strSQL = strSQL & "'" & SundayEndTime & "',"
        strSQL = strSQL & "'" & MondayWork & "',"
        strSQL = strSQL & "'" & MondayStartTime & "',"
        strSQL = strSQL & "'" & MondayEndTime & "',"
        strSQL = strSQL & "'" & TuesdayWork & "',"
        strSQL = strSQL & "'" & TuesdayStartTime & "',"
        strSQL = strSQL & "'" & TuesdayEndTime & "',"
        strSQL = strSQL & "'" & WednesdayWork & "',"
        strSQL = strSQL & "'" & WednesdayStartTime & "',"
        strSQL = strSQL & "'" & WednesdayEndTime & "',"
        strSQL = strSQL & "'" & ThursdayWork & "',"
        strSQL = strSQL & "'" & ThursdayStartTime & "',"
        strSQL = strSQL & "'" & ThursdayEndTime & "',"
        strSQL = strSQL & "'" & FridayWork & "',"
        strSQL = strSQL & "'" & FridayStartTime & "',"
        strSQL = strSQL & "'" & FridayEndTime & "',"
        strSQL = strSQL & "'" & SaturdayWork & "',"
        strSQL = strSQL & "'" & SaturdayStartTime & "',"
        strSQL = strSQL & "'" & SaturdayEndTime & "'"
        strSQL = strSQL & ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)

    End Sub
    ''' <summary>
    ''' Inserts one customer into the online CustomersMain through RunOnlineSQL. CID arrives as a
    ''' string and is written quoted, while ClientID is written unquoted as a number. Every text
    ''' column passes through SqlText.
    ''' </summary>
    Private Sub AddOffLineClients(ByVal CID As String, ByVal ClientID As Integer, ByVal FirstName As String, ByVal LastName As String, ByVal FullName As String, ByVal Email As String, ByVal Password As String, ByVal ContactPhone As String, ByVal LID As String)

        strSQL = "Insert into CustomersMain ("
        strSQL = strSQL & "SYSAFENCustomerID, "
        strSQL = strSQL & "CustomerID, "
        strSQL = strSQL & "FirstName, "
        strSQL = strSQL & "LastName, "
        strSQL = strSQL & "FullName, "
        strSQL = strSQL & "Email, "
        strSQL = strSQL & "Password, "
        strSQL = strSQL & "ContactPhone "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "'" & CID & "',"
        strSQL = strSQL & "" & ClientID & ","
        strSQL = strSQL & "'" & SqlText(FirstName) & "',"
        strSQL = strSQL & "'" & SqlText(LastName) & "',"
        strSQL = strSQL & "'" & SqlText(FullName) & "',"      'This comes from the settings
        strSQL = strSQL & "'" & SqlText(Email) & "',"         'This comes from employee records
        strSQL = strSQL & "'" & SqlText(Password) & "',"
        strSQL = strSQL & "'" & SqlText(ContactPhone) & "'"
        strSQL = strSQL & ")"

        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Inserts one employee and their weekly hours through RunOnlineSQL. The day flags arrive as
    ''' numbers and are reduced to 1 or 0 before being written unquoted. The customer and employee
    ''' IDs are written inside quotes.
    ''' </summary>
    Private Sub AddOffLineEmployees(ByVal SYSAFENCustomerID As String, ByVal EmployeeID As Integer, ByVal FirstName As String, ByVal LastName As String _
        , ByVal FullName As String, ByVal Email As String, ByVal SundayWork As Integer, ByVal SundayStartTime As String, ByVal SundayEndTime As String _
        , ByVal MondayWork As Integer, ByVal MondayStartTime As String, ByVal MondayEndTime As String, ByVal TuesdayWork As Integer _
        , ByVal TuesdayStartTime As String, ByVal TuesdayEndTime As String, ByVal WednesdayWork As Short, ByVal WednesdayStartTime As String _
        , ByVal WednesdayEndTime As String, ByVal ThursdayWork As Integer, ByVal ThursdayStartTime As String, ByVal ThursdayEndTime As String _
        , ByVal FridayWork As Integer, ByVal FridayStartTime As String, ByVal FridayEndTime As String, ByVal SaturdayWork As Integer _
        , ByVal SaturdayStartTime As String, ByVal SaturdayEndTime As String)

        Dim intSundayWork As Integer = 0
        Dim intMondayWork As Integer = 0
        Dim intTuesdayWork As Integer = 0
        Dim intWednesdayWork As Integer = 0
        Dim intThursdayWork As Integer = 0
        Dim intFridayWork As Integer = 0
        Dim intSaturdayWork As Integer = 0

        'The WornOnlineBookerButton field needs an integer value. Checking for a value of -1 else set tox 0
        If SundayWork = True Then
            intSundayWork = 1
        End If
        If MondayWork = True Then
            intMondayWork = 1
        End If
        If TuesdayWork = True Then
            intTuesdayWork = 1
        End If
        ' WednesdayWork is a Short, but the comparison behaves the same way: -1 gives 1 and
        ' anything else gives 0.
        If WednesdayWork = True Then
            intWednesdayWork = 1
        End If
        If ThursdayWork = True Then
            intThursdayWork = 1
        End If
        If FridayWork = True Then
            intFridayWork = 1
        End If
        If SaturdayWork = True Then
            intSaturdayWork = 1
        End If


        strSQL = "Insert into EmployeesMain ("
        strSQL = strSQL & "SYSAFENCustomerID, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "FirstName, "
        strSQL = strSQL & "LastName, "
        strSQL = strSQL & "FullName, "
        strSQL = strSQL & "Email, "
        strSQL = strSQL & "SundayWork, "
        strSQL = strSQL & "SundayStartTime, "
        strSQL = strSQL & "SundayEndTime, "
        strSQL = strSQL & "MondayWork, "
        strSQL = strSQL & "MondayStartTime, "
        strSQL = strSQL & "MondayEndTime, "
        strSQL = strSQL & "TuesdayWork, "
        strSQL = strSQL & "TuesdayStartTime, "
        strSQL = strSQL & "TuesdayEndTime, "
        strSQL = strSQL & "WednesdayWork, "
        strSQL = strSQL & "WednesdayStartTime, "
        strSQL = strSQL & "WednesdayEndTime, "
        strSQL = strSQL & "ThursdayWork, "
        strSQL = strSQL & "ThursdayStartTime, "
        strSQL = strSQL & "ThursdayEndTime, "
        strSQL = strSQL & "FridayWork, "
        strSQL = strSQL & "FridayStartTime, "
        strSQL = strSQL & "FridayEndTime, "
        strSQL = strSQL & "SaturdayWork, "
        strSQL = strSQL & "SaturdayStartTime, "
        strSQL = strSQL & "SaturdayEndTime "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "'" & SYSAFENCustomerID & "',"      'This comes from the settings
        strSQL = strSQL & "'" & EmployeeID & "',"        'This comes from employee records
        strSQL = strSQL & "'" & SqlText(FirstName) & "',"
        strSQL = strSQL & "'" & SqlText(LastName) & "',"
        strSQL = strSQL & "'" & SqlText(FullName) & "',"      'This comes from the settings
        strSQL = strSQL & "'" & SqlText(Email) & "'," 'This comes from employee records
        strSQL = strSQL & "" & intSundayWork & ","
        strSQL = strSQL & "'" & SqlText(SundayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(SundayEndTime) & "',"
        strSQL = strSQL & "" & intMondayWork & ","
        strSQL = strSQL & "'" & SqlText(MondayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(MondayEndTime) & "',"
        strSQL = strSQL & "" & intTuesdayWork & ","
        strSQL = strSQL & "'" & SqlText(TuesdayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(TuesdayEndTime) & "',"
        strSQL = strSQL & "" & intWednesdayWork & ","
        strSQL = strSQL & "'" & SqlText(WednesdayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(WednesdayEndTime) & "',"
        strSQL = strSQL & "" & intThursdayWork & ","
        strSQL = strSQL & "'" & SqlText(ThursdayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(ThursdayEndTime) & "',"
        strSQL = strSQL & "" & intFridayWork & ","
        strSQL = strSQL & "'" & SqlText(FridayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(FridayEndTime) & "',"
        strSQL = strSQL & "" & intSaturdayWork & ","
        strSQL = strSQL & "'" & SqlText(SaturdayStartTime) & "',"
        strSQL = strSQL & "'" & SqlText(SaturdayEndTime) & "'"
        strSQL = strSQL & ")"
        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)

    End Sub
    ''' <summary>
    ''' Inserts one employee-to-service pairing keyed by CID through RunOnlineSQL. The names pass
    ''' through SqlText, and the two IDs are written as bare numbers.
    ''' </summary>
    Private Sub AddOfflineServiceExclusions(ByVal CID As String, ByVal EmployeeID As Integer, ByVal EmployeeName As String, ByVal ServiceID As Integer, ByVal ServiceName As String)
        strSQL = "Insert into MitaroEmployees ("
        strSQL = strSQL & "CID, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "EmployeeName, "
        strSQL = strSQL & "ServiceID, "
        strSQL = strSQL & "ServiceName "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "'" & CID & "',"
        strSQL = strSQL & "" & EmployeeID & ","      'This comes from the settings
        strSQL = strSQL & "'" & SqlText(EmployeeName) & "',"   'This comes from employee records
        strSQL = strSQL & "" & ServiceID & ","
        strSQL = strSQL & "'" & SqlText(ServiceName) & "'"
        strSQL = strSQL & ")"

        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)

    End Sub

    ''' <summary>
    ''' Inserts one service item into the online SalonItemsMain. Price is a Double concatenated
    ''' without explicit formatting, so its text follows the current culture: for example, 12.5 is
    ''' written as 12.5 where the decimal separator is a period. ItemType skips SqlText, and
    ''' ProcessServices always passes Services.
    ''' </summary>
    Private Sub AddOffLineServiceItems(ByVal CID As String, ByVal ItemID As Integer, ByVal ItemCode As String, ByVal ItemName As String, ByVal ItemType As String, ByVal OnlineDuration As Integer, ByVal Price As Double)
        strSQL = "Insert into SalonItemsMain ("
        strSQL = strSQL & "SYSAFENCustomerID, "
        strSQL = strSQL & "ItemID, "
        strSQL = strSQL & "ItemCode, "
        strSQL = strSQL & "ItemName, "
        strSQL = strSQL & "ItemType, "
        strSQL = strSQL & "OnlineDuration, "
        strSQL = strSQL & "Price "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "'" & CID & "',"
        strSQL = strSQL & "" & ItemID & ","      'This comes from the settings
        strSQL = strSQL & "'" & SqlText(ItemCode) & "',"   'This comes from employee records
        strSQL = strSQL & "'" & SqlText(ItemName) & "',"
        strSQL = strSQL & "'" & ItemType & "',"
        strSQL = strSQL & "" & OnlineDuration & ","
        strSQL = strSQL & "" & Price & ""
        strSQL = strSQL & ")"

        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)

    End Sub
    ''' <summary>
    ''' Inserts one package row keyed by CID through RunOnlineSQL. OnlineDuration and Price are
    ''' concatenated unformatted, as in AddOffLineServiceItems.
    ''' </summary>
    Private Sub AddOffLineServicePackages(ByVal CID As String, ByVal ServicePackageID As Integer, ByVal PackageName As String, ByVal OnlineDuration As Integer, ByVal Price As Double)
        strSQL = "Insert into MitaroServices ("
        strSQL = strSQL & "CID, "
        strSQL = strSQL & "ServicePackageID, "
        strSQL = strSQL & "PackageName, "
        strSQL = strSQL & "OnlineDuration, "
        strSQL = strSQL & "Price "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "'" & CID & "',"
        strSQL = strSQL & "" & ServicePackageID & ","      'This comes from the settings
        strSQL = strSQL & "'" & SqlText(PackageName) & "',"   'This comes from employee records
        strSQL = strSQL & "" & OnlineDuration & ","
        strSQL = strSQL & "" & Price & ""
        strSQL = strSQL & ")"

        RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Writes one downloaded appointment request into the local SsAppointmentsDownloaded table
    ''' through RunSQL, always with Booked=0 and empty Comments. StartDate and StartTime are both
    ''' Date values written in VB's default string form, which drops a midnight time and a 1/1/0001
    ''' date. A date-only value therefore prints as the date alone, and a time-only value as the
    ''' time alone.
    ''' </summary>
    Private Sub AddOnLineSchedRecords(ByVal Email As String, ByVal CustomerName As String, ByVal ContactPhone As String, ByVal EmployeeID As Integer, ByVal StartDate As Date, ByVal StartTime As Date, ByVal Service1ID As Integer, ByVal Service2ID As Integer, ByVal Service3ID As Integer, ByVal Service4ID As Integer, ByVal Service5ID As Integer)

        strSQL = "Insert into SsAppointmentsDownloaded ("
        strSQL = strSQL & "EmailAddress, "
        strSQL = strSQL & "CustomerName, "
        strSQL = strSQL & "ContactPhone, "
        strSQL = strSQL & "EmployeeID, "
        strSQL = strSQL & "StartDate, "
        strSQL = strSQL & "StartTime, "
        strSQL = strSQL & "Service1ID, "
        strSQL = strSQL & "Service2ID, "
        strSQL = strSQL & "Service3ID, "
        strSQL = strSQL & "Service4ID, "
        strSQL = strSQL & "Service5ID, "
        strSQL = strSQL & "Booked, "
        strSQL = strSQL & "Comments "
        strSQL = strSQL & ")VALUES ("
        strSQL = strSQL & "'" & SqlText(Email) & "',"
        strSQL = strSQL & "'" & SqlText(CustomerName) & "',"
        strSQL = strSQL & "'" & SqlText(ContactPhone) & "',"
        strSQL = strSQL & "" & EmployeeID & ","
        strSQL = strSQL & "'" & StartDate & "',"
        strSQL = strSQL & "'" & StartTime & "',"
        strSQL = strSQL & "" & Service1ID & ","
        strSQL = strSQL & "" & Service2ID & ","
        strSQL = strSQL & "" & Service3ID & ","
        strSQL = strSQL & "" & Service4ID & ","
        strSQL = strSQL & "" & Service5ID & ","
        strSQL = strSQL & "0,"
        strSQL = strSQL & "''"
        strSQL = strSQL & ")"

        RunSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
    End Sub
    ''' <summary>
    ''' Sends TotalDurationAmount inserts into EmployeeTimeScheduled through RunOnlineSQL, one per
    ''' blocked period. The loop counter is not written into the row, so 3 gives three identical
    ''' rows, and 0 or less gives none. SYSAFENCustomerID is written unquoted although it is a
    ''' String parameter, so it has to hold a number.
    ''' </summary>
    Private Sub AddOfflineSchedRecords(ByVal SYSAFENCustomerID As String, ByVal EmployeeName As String, ByVal CustomerName As String, ByVal DateSched As Date, ByVal ApptStartTime As String, ByVal TimeBlockedOut As Integer, ByVal TotalDurationAmount As Integer)
        'This sub gets run once for EACH PERIOD that gets blocked out as the appointment
        'is processed

        'For each duration sectioin will need to run this transfer.
        Dim intCntr As Integer
        Dim strInsert As String = ""
        For intCntr = 1 To TotalDurationAmount

            strSQL = "Insert into EmployeeTimeScheduled ("
            strSQL = strSQL & "SYSAFENCustomerID, "
            strSQL = strSQL & "EmployeeName, "
            strSQL = strSQL & "CustomerName, "
            strSQL = strSQL & "DateSched, "
            strSQL = strSQL & "ApptStartTime, "
            strSQL = strSQL & "TimeBlockedOut "
            strSQL = strSQL & ")VALUES ("
            strSQL = strSQL & "" & SYSAFENCustomerID & ","
            strSQL = strSQL & "'" & SqlText(EmployeeName) & "',"
            strSQL = strSQL & "'" & SqlText(CustomerName) & "',"
            strSQL = strSQL & "'" & DateSched & "',"
            strSQL = strSQL & "'" & SqlText(ApptStartTime) & "',"
            strSQL = strSQL & "'" & TimeBlockedOut & "'"
            strSQL = strSQL & ")"

            RunOnlineSQL(strSQL, Me.Name.ToString & ":" & strPublicProcedureName)
        Next
    End Sub
    ''' <summary>
    ''' Takes the customer ID from the command-line argument string returned by Command and stores
    ''' it in intPublicSYSAFENCustomerID for the transfer routines.
    ''' </summary>
    Private Sub GetParameters()
        'Read paramater set atstaup statup. Validate parrameter  

        strParameter = Microsoft.VisualBasic.Interaction.Command()
        ' Val reads only the leading numeric part, so 1234 gives 1234 and 12x gives 12. An empty
        ' or non-numeric argument gives 0, which shows the message and ends the program.
        If Val(strParameter) = 0 Then       '0 if not passed to program
            MsgBox("Invalid Customer ID.", MsgBoxStyle.Information)
            End
        Else
            ' CInt rounds a fractional value to the nearest integer and takes the even one on a
            ' tie, so 12.7 gives 13 and 12.5 gives 12.
            intPublicSYSAFENCustomerID = CInt(Val(strParameter))     'Customer ID must be passed
        End If
    End Sub
End Class
