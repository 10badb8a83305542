' Runs the startup licence check behind the splash form. On load it chooses a connection string,
' gives each empty settings table one default row and confirms the database answers a query. It
' then writes first-run licence keys and reads the stored licence type to decide which buttons and
' message to show. Licence values live in one Settings2 row under short keys, most passed through
' Ncrypt on write and Dcrypt on read. The order of steps in Load matters: the settings rows must
' exist before InitialKeyAndSettingsCreation writes keys into them, and the expiry dates it stores
' must be computed before it runs. OK reads the edition and shows the main form, Close ends the
' process, and Activate opens the activation dialog.
#Region "IMPORTS"
Imports System.Data.SqlServerCe
Imports System.Security
Imports System.IO.Path
Imports System.IO
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Reflection
#End Region
''' <summary>
''' Form fields carry licence state from Load to the button handlers; the public flags are visible
''' to other forms, and booShowRunButton is only read here, after the activation dialog closes.
''' </summary>
Public Class frmToolsSplash
#Region "VARIABLES"

    'Class Got/Set Declarations
    Dim DBGetSet As New DBGetSet
    ''' <summary>
    ''' Used by CheckRegistration to pass the stored trial end date through MakeUSDate before CDate
    ''' parses it.
    ''' </summary>
    Dim TranslateDates As New TranslateDates

    'DEFINE VARIABLES
    Dim DateToday As Date
    Dim dtmLeaseRemind As Date
    Dim dtmInstall As Date
    Dim dtmLastRun As Date
    Public booExpired As Boolean
    Public booPassValidation As Boolean = False
    Public booShowRunButton As Boolean = False
    Dim booLockProgram As Boolean = False
    Dim strUnlockCode As String
    Dim strFailMsg As String
    Dim strAppType As String
    Public strServerPath As String
    ''' <summary>
    ''' Declared without a type, so it is an Object; InitialKeyAndSettingsCreation reads it with
    ''' Mid.
    ''' </summary>
    Public dtmExpireDate
    Public strTransExpireDate
    Dim intMonthNow As Integer
    Dim intMonthExpire As Integer
    Dim intYearExpire As Integer
    Dim intYearNow As Integer
    ''' <summary>
    ''' First day of next month, computed in Load and written to key LD1 on first run.
    ''' </summary>
    Dim dtDateToExpire As Date
    Dim dtTrialWareDateToExpire As Date
    ''' <summary>
    ''' Today plus 30 days, written to key GD1 on first run; CheckRegistration reads GD1 back as the
    ''' trial end date.
    ''' </summary>
    Dim dtInitTrialWareDateToExpire As Date
    Dim strAppTitle As String
    Dim strTrialWareDateToExpire As String
    Dim strLockKey As String
    Dim booConnectedToInternet As Boolean
    Dim booFirstRun As Boolean
    Dim strOnlineMessage As String
    Dim strHDSerNumber As String
    Dim strSoftwareType As String
    Dim strMultiUser As String
    Dim strDateToExpire As String
    ''' <summary>
    ''' Seat count set by GetMultiUserAndSoftwareType from the decrypted edition key, alongside the
    ''' text form in strMultiUser.
    ''' </summary>
    Dim intMultiUser As Integer

    'GENERAL SQL DECLARATIONS
    Dim strSQL As String
    ''' <summary>
    ''' Class-level data objects; CheckInitialDBConnection and ValidDBConnection declare local cn,
    ''' cmd and dr that hide these.
    ''' </summary>
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

#End Region
#Region "UTILITY PROCEDURES"

    ''' <summary>
    ''' A blank or null D1 key marks the very first launch, because CreateSettings2Record inserts
    ''' the Settings2 row with D1 set to an empty string; only then are the licence keys seeded.
    ''' </summary>
    Private Sub InitialKeyAndSettingsCreation()
        Dim strTransDate As String
        Dim intPos As Integer
        'SEE IF KEY VALUE IN SETTINGS2 DB EXISTS, OR IF FIRST TIME INSTALLATION
        Try
            'CHECK IF VERY FIRST TIME PROGRAM IS RUN
            If IsDBNull(GetSettings2("D1")) Or GetSettings2("D1") = "" Then
                'SET FIRST RUN FOR SETTINGS TABLE
                booFirstRun = True
                'FIRST TIME EVER WRITES TO SETTINGS FILE, CREATE SETTINGS
                WriteSettings2("XT", "1")
                ' D1 gets the current time, so the seeding block is skipped on every later launch.
                WriteSettings2("D1", Date.Now)
                WriteSettings2("E2", "*")
                ' LD keeps the install date; LD1 and GD1 take the dates Load computed just before
                ' this method is called, so that computation must come first.
                WriteSettings2("LD", Ncrypt(Format(DateTime.Now, "MM/dd/yyyy")))
                WriteSettings2("LD1", Ncrypt(Format(dtDateToExpire, "MM/dd/yyyy")))
                ' LD2 starts as "trial", which sends CheckRegistration into the trial branch until
                ' something rewrites it.
                WriteSettings2("LD2", Ncrypt("trial"))
                WriteSettings2("GD1", Ncrypt(Format(dtInitTrialWareDateToExpire, "MM/dd/yyyy")))
                WriteSettings2("UC", "empty")
                ' XT3 is stored encrypted, so Dcrypt in CheckRegistration returns "empty" rather
                ' than the lock value; XT4 to XT7 are stored as plain text.
                WriteSettings2("XT3", Ncrypt("empty"))
                WriteSettings2("XT4", "empty")
                WriteSettings2("XT5", "empty")
                WriteSettings2("XT6", "empty")
                WriteSettings2("XT7", "empty")
            End If
            strTransDate = Dcrypt(GetSettings2("LD1"))
            ' Searching from character 4 skips the first slash; for "02/01/2012" the second slash
            ' is at position 6, so intPos + 4 on the next line gives 10, a length that reaches
            ' through a four-digit year.
            intPos = InStr(4, strTransDate, "/", CompareMethod.Binary)
            strTransDate = Mid(dtmExpireDate, 1, intPos + 4)

        Catch ex As Exception
            ' Failures are logged with form and method name and swallowed, so Load carries on with
            ' whatever keys were already written.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Picks one licence state in priority order: stored lock key, trial, monthly, then registered.
    ''' Each state sets the message text and the positions and visibility of the buttons.
    ''' </summary>
    Private Sub CheckRegistration()
        'CHECK FOR LICENSING INFO
        'LICENSED AND EXPIRED
        Dim strUnlockCodeCopy As String
        Dim strDateFromProgram As String
        Dim dtmToExpire As Date
        Dim strMonthlyDate As String
        Dim strYear As String
        Dim strMonth As String
        Dim dtmExpireCheck As Date
        Try
            ' Default position for OK; the branches below move or hide it.
            btnOK.Location = New Point(370, 200)
            strUnlockCode = GetSettings2("UC")
            strAppType = GetSettings2("LD2")
            strAppType = Dcrypt(strAppType)
            strUnlockCodeCopy = strUnlockCode

            strLockKey = GetSettings2("XT3")
            strLockKey = Dcrypt(strLockKey)
            strDateFromProgram = ""
            ' GD1 holds the trial end date, decrypted and converted with MakeUSDate before CDate
            ' compares it with the clock.
            strDateFromProgram = GetSettings2("GD1")
            strDateFromProgram = Dcrypt(strDateFromProgram)
            strDateFromProgram = TranslateDates.MakeUSDate(strDateFromProgram)

            ' The lock key is checked before the trial date, so once LockItDown has stored it the
            ' program stays locked on every launch until XT3 is rewritten, whatever the clock
            ' says.
            If strLockKey = "lockitdown" Then
                LockItDown()
            ElseIf strAppType = "trial" Then
                ' A trial past its GD1 date is locked at once; otherwise OK and Activate appear
                ' side by side and the user is told the end date.
                If CDate(strDateFromProgram) < DateTime.Now Then
                    LockItDown()
                Else
                    btnOK.Visible = True
                    btnOK.Location = New Point(280, 200)
                    btnActivate.Location = New Point(370, 200)
                    btnActivate.Visible = True
                    lblMessage.Text = "  This Unregistered Version will expire on " & strDateFromProgram
                End If
            ElseIf ParseSuffix(strAppType, 7) = "monthly" Then
                strMonthlyDate = Dcrypt(GetSettings2("XT6"))
                ' The year is taken off with ParseSuffix and then removed from the text to leave
                ' the month; for example, a year part of 2012 with remaining text 3 gives a check
                ' date of 3/1/2012.
                strYear = ParseSuffix(strMonthlyDate, 4)
                strMonth = Replace(strMonthlyDate, strYear, "")
                dtmExpireCheck = strMonth & "/1/" & strYear

                ' There is a 7-day grace period: with a check date of 3/1, a run on 3/5 only shows
                ' the renew warning and keeps OK, while a run on 3/9 hides OK and leaves only
                ' Renew and Close.
                If DateTime.Now > dtmExpireCheck.AddDays(7) Then
                    'LOCK THE DB DOWN; DISPLAY MESSAGE; SHOW RENEWAL BUTTON ONLY
                    booLockProgram = True
                    btnOK.Visible = False
                    btnActivate.Text = "Renew Activ."
                    btnClose.Location = New Point(370, 200)
                    btnActivate.Location = New Point(280, 200)
                    btnClose.Visible = True
                    btnActivate.Visible = True
                    lblMessage.Text = "Your Software has expired.  Click Renew Activation" & vbCrLf & "to enter your new Activation Code."
                ElseIf DateTime.Now >= dtmExpireCheck Then
                    btnActivate.Text = "Renew Activ."
                    btnActivate.Visible = True
                    btnActivate.Location = New Point(280, 200)
                    lblMessage.Text = "Your Software has expired. Click Renew Activation" & vbCrLf & "to enter your new Activation Code."
                End If
            Else
                'REGISTERED AND LICENSED
                'CHECK TO SEE IF 6 MONTHS OFF CONTRACT PERIOD IS UP
                dtmToExpire = CDate(strDateFromProgram)
                If dtmToExpire.AddMonths(6) < DateTime.Today Then

                End If
            End If
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same next-month calculation as in Load: in May 2012 the result is 6/1/2012, and in December
    ''' the month wraps to 1 and the year advances, giving 1/1 of the next year. The trial end is
    ''' set 30 days from now.
    ''' </summary>
    Private Sub SetupExpirationDate()
        'SETUP EXPIRATION DATE BASED ON CONTROLLABLE PARAMETERS
        Try
            intMonthNow = Month(Now())
            ' Next month is the default; the December case overrides it so the month never reaches
            ' 13.
            intMonthExpire = intMonthNow + 1
            intYearNow = Year(Now())
            If intMonthNow = 12 Then
                intMonthExpire = 1
                intYearExpire = intYearNow + 1
            Else
                intYearExpire = intYearNow
            End If
            'SET EXPIRE STRING
            strDateToExpire = CStr(intMonthExpire) & "/1/" & CStr(intYearExpire)
            'CONVERT EXPIRE STRING TO DATE FORMAT
            dtDateToExpire = CDate(strDateToExpire)
            dtInitTrialWareDateToExpire = DateAdd("d", 30, Date.Now)

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Persists the lock value in XT3 so CheckRegistration takes the lock branch on every later
    ''' start, then leaves only Close and Activate for the user.
    ''' </summary>
    Private Sub LockItDown()
        WriteSettings2("XT3", Ncrypt("lockitdown"))
        btnClose.Visible = True
        btnOK.Visible = False
        btnActivate.Location = New Point(280, 200)
        btnActivate.Visible = True
        btnActivate.Visible = True
        lblMessage.Text = "This Unregistered Version has expired." & vbCrLf _
                        & "Go to www.vendor-site.example for Purchasing information."
    End Sub
    ''' <summary>
    ''' Shows a message box telling the user where to find the Quick Start help once the application
    ''' is running.
    ''' </summary>
    Private Sub ShowQuickStart()
        Dim strRunInstructions As String
        strRunInstructions = "Once the application has started, Click Help, Quick Start." & vbCrLf
        strRunInstructions += "This will give you information to get you up and running quickly."
        MsgBox(strRunInstructions)
    End Sub
    ''' <summary>
    ''' Maps the decrypted XT4 value to an edition name and seat count, and sets the shared
    ''' strPublicSoftwareType read elsewhere; any value not in the list gives the Demo edition with
    ''' one user.
    ''' </summary>
    Private Sub GetMultiUserAndSoftwareType()
        Dim strEncrypted As String
        Try
            strEncrypted = Dcrypt(GetSettings2("XT4"))
            If strEncrypted = "freqownlite" Then
                strMultiUser = "5 user"
                intMultiUser = 5
                strPublicSoftwareType = "Lite"
            ElseIf strEncrypted = "freqownuno" Then
                strMultiUser = "1 user"
                intMultiUser = 1
                strPublicSoftwareType = "Uno"
            ElseIf strEncrypted = "freqownexpress" Then
                strMultiUser = "3 user"
                intMultiUser = 3
                strPublicSoftwareType = "Express"
            ElseIf strEncrypted = "freqownpro" Then
                strMultiUser = "5 user"
                intMultiUser = 5
                strPublicSoftwareType = "Pro"
            ElseIf strEncrypted = "freqownstudio" Then
                strMultiUser = "7 user"
                intMultiUser = 7
                strPublicSoftwareType = "Studio"
            ElseIf strEncrypted = "freqownenterprise" Then
                strMultiUser = "100 user"
                intMultiUser = 100
                strPublicSoftwareType = "Enterprise"
            Else
                strMultiUser = "1 user"
                intMultiUser = 1
                strPublicSoftwareType = "Demo"
            End If
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the business name into strHDSerNumber only when one is set; otherwise the field keeps
    ''' its previous value.
    ''' </summary>
    Private Sub GrabHDSerNumber()
        If strPublicBusinessName <> "" Then
            strHDSerNumber = strPublicBusinessName
        End If
    End Sub
    ''' <summary>
    ''' Only an exception matters here: whether the query returns a row or not, the method closes
    ''' the connection and returns, but any failure to open or query shows a message and End stops
    ''' the whole process.
    ''' </summary>
    Private Sub CheckInitialDBConnection()
        Dim strSQL As String = "Select ID from SettingsMain"
        Try
            'INITIALIZE DB CONNECTION
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                dr.Close()
                cn.Close()
                Exit Sub
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            MsgBox("There is a problem accessing your database." & vbCrLf _
                & "If this problem persists, contact http://support.vendor-site.example" & vbCrLf _
                & "Application shutting down.")
            End
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' The order below is needed: connection string, default rows, database check, expiry dates,
    ''' first-run keys, then the registration check that reads those keys.
    ''' </summary>
    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'POPULATE PROCEDURE NAME FOR ERROR LOG ENTRY
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

            'CHECK TO MAKE SURE LOG FOLDER EXISTS
            CreateNewFolder("c:\calvator\logs")

            '****************************************************************
            '"SET THESE SETTINGS FOR EACH NEW VERSION EXECUTION******
            'SET DATABASE PATH
            'RETRIEVE THE PC NAME
            If My.Settings.PathToData = "" Then
                Dim strPCName As String = System.Net.Dns.GetHostName()

                'SET DATABASE PATH
                strPublicConnectionString = "Data Source=C:\CalvaTor\db\CalvaTor.sdf;Encrypt Database=True;Password=DB_PASSWORD_PLACEHOLDER;File Mode=read write;Persist Security Info=False;"
                ' Saving the string means later launches take the Else branch and reuse the stored
                ' connection string instead of building the default one.
                My.Settings.PathToData = strPublicConnectionString
                My.Settings.Save()
            Else
                strPublicConnectionString = My.Settings.PathToData
            End If

            'SET APP ID
            strPublicAppID = "5"

            'SET APP INITIALS
            strPublicAppInitials = "Ss"

            'SET LOG FILE LOCATION
            strPublicLogFileLocation = "c:\calvator\logs"

            'SET APP NAME
            strPublicAppName = "Smart Salon Manager 2011"

            'CHECK TO SEE IF SETTINGSAS TABLES EXIST AND CREATE
            If DBGetSet.GetRecordCount("select ID from SettingsMain") < 1 Then
                'FIRST TIME INSTALLATION
                booPublicFirstRun = True
                'INITIALIZE SETTINGSMAIN TABLE
                InitializeSettings()
            End If
            ' Table names are built from the app initials, so with "Ss" these are Settings2Ss,
            ' SettingsSs and SettingsOnlineSs; each empty table gets one default row. The
            ' Settings2 row must exist before InitialKeyAndSettingsCreation reads and writes its
            ' keys.
            If DBGetSet.GetRecordCount("select ID from Settings2" & strPublicAppInitials) < 1 Then
                'INITIALIZE SETTINGS2 TABLE
                CreateSettings2Record()
            End If
            'CHECK TO SEE IF SETTINGSAS TABLES EXIST AND CREATE
            If DBGetSet.GetRecordCount("select ID from Settings" & strPublicAppInitials) < 1 Then
                'INITIALIZE SETTINGSAP TABLE
                InitializeSettingsSs()
            End If
            If DBGetSet.GetRecordCount("select ID from SettingsOnline" & strPublicAppInitials) < 1 Then
                'INITIALIZE SETTINGS ONLINE TABLE FOR SMART SALON
                InitializeSettingsOnlineSalon()
            End If

            'MAKE SURE DB IS OK
            CheckInitialDBConnection()

            'SET EXPIRATION HERE
            intMonthNow = Month(Now())
            ' Example: in June 2011 the expiry is 7/1/2011; in December 2011 the month wraps to 1
            ' and the year becomes 2012, giving 1/1/2012.
            intYearNow = Year(Now())
            If intMonthNow = 12 Then
                intMonthExpire = 1
                intYearExpire = intYearNow + 1
            Else
                intMonthExpire = intMonthNow + 1
                intYearExpire = intYearNow
            End If
            'SET EXPIRE STRING
            strDateToExpire = CStr(intMonthExpire) & "/1/" & CStr(intYearExpire)
            'CONVERT EXPIRE STRING TO DATE FORMAT
            dtDateToExpire = CDate(strDateToExpire)
            ' The trial window is 30 days from this moment, including the current time of day.
            dtInitTrialWareDateToExpire = Date.Now.AddDays(30)
            booPassValidation = True
            booExpired = False

            'CHECK IF APPLICATION WAS LAUNCHED IN VERY FIRST TIME AND GET EXPIRATION VALUES
            InitialKeyAndSettingsCreation()
            booFirstRun = False
            btnClose.Visible = False

            'SET LICENSING INFO
            lblLicensedTo.Text = "This software is Licensed to: " & GetStringSetting("SettingsMain", "BusinessName")
            'NOW THAT THE EXPIRATION LOGIC IS CHECKED AND SETTINGS ARE SET
            'THE PROGRAM CAN SAFELY LAUNCH IN THE MAIN MODULE.

            'SET DEFAULT BUTTON MODES
            booLockProgram = False
            ' Flags are reset to passing before CheckRegistration; that method never sets
            ' booExpired and restricts use by hiding btnOK instead.
            booPassValidation = True
            booExpired = False

            'GRAB HD SER NUMBER TO COMPARE
            GrabHDSerNumber()

            'CHECK IF PROGRAM IS LICENSED OR LIMITED IN TIME
            CheckRegistration()

            'SET VERSION NUMBER IN DISPLAY
            Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
            lblVersion.Text = "ver. " & myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileBuildPart

            myFileVersionInfo = Nothing

            'SET FORM TEXT
            Me.Text = strPublicAppName
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Keeps showing the database selection dialog until ValidDBConnection succeeds; the loop has
    ''' no other way out.
    ''' </summary>
    Private Sub GetDB()
        Try
            'Load db from path setting
            strPublicConnectionString = My.Settings.PathToData

            'ESTABLISH CONNECTION TO DATABASE

            Do While ValidDBConnection() = False
                frmToolsSelectAccessDatabase.ShowDialog()
            Loop

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Declared without a return type, so it returns an Object. The result stays True unless
    ''' opening the connection or running the query throws, so an empty SettingsMain table still
    ''' counts as valid.
    ''' </summary>
    Private Function ValidDBConnection()
        Dim strSQL As String
        ValidDBConnection = True
        strSQL = "Select ID from SettingsMain"
        Try
            'INITIALIZE DB CONNECTION
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader

            dr = cmd.ExecuteReader
            If dr.Read Then
                Exit Function
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception

            ValidDBConnection = False
        End Try
    End Function
    ''' <summary>
    ''' End stops the process at once, without closing forms or saving anything first.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub
    ''' <summary>
    ''' An expired flag ends the process instead of opening the main form. Otherwise OK is disabled
    ''' so it can't be clicked again, and the edition is read just before the main form is shown so
    ''' strPublicSoftwareType is set when it loads.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If booExpired Then
            'IF THE APP HAS EXPIRED, THEN DON'T RUN MODULES
            'FUNCTIONALITY IS ALSO SET IN SHOWMODULE
            End
        End If
        btnOK.Enabled = False
        GetMultiUserAndSoftwareType()
        'Run Main
        frmMain.Show()
    End Sub
    Private Sub frmWebAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWebAddress.Click
        DisplayURL("http://www.vendor-site.example")
    End Sub
    ''' <summary>
    ''' The activation dialog is modal, so the check on booShowRunButton runs only after it closes
    ''' and sees whatever value it was given while the dialog was open.
    ''' </summary>
    Private Sub btnActivate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        'SHOW ACTIVATION DIALOG FORM
        frmToolsSoftwareActivation.ShowDialog()

        If booShowRunButton Then
            btnOK.Visible = False
        End If
        Exit Sub
    End Sub
#Region "INITIALIZE SETTINGS"
    ''' <summary>
    ''' Inserts the one default SettingsMain row: empty business details, zero tax rates, 2 rounding
    ''' places, an 8 AM to 6 PM workday and customer lists set to pre-populate. The 21 column names
    ''' and 21 values are matched by position, so any added column needs a value at the same place.
    ''' </summary>
    Private Sub InitializeSettings()
        'TABLE TO HOLD MAIN APP INFO
        strSQL = "Insert into SettingsMain ("
        strSQL += "BusinessName, "
        strSQL += "Street, "
        strSQL += "City, "
        strSQL += "State, "
        strSQL += "PostalCode, "
        strSQL += "Phone, "
        strSQL += "Fax, "
        strSQL += "EmailAddress, "
        strSQL += "Website, "
        strSQL += "Tax1Rate, "
        strSQL += "Tax2Rate, "
        strSQL += "SecondTaxApplyOnFirstTax, "
        strSQL += "RoundingDecimalPlaces, "
        strSQL += "MainImageName,"
        strSQL += "WorkdayStartTime,"
        strSQL += "WorkdayEndTime,"
        strSQL += "WorkdayLength,"
        strSQL += "Tax1Name, "
        strSQL += "Tax2Name, "
        strSQL += "PrePopulateCustomerLists, "
        strSQL += "TwoLevelsTaxation "
        strSQL += ")VALUES ("
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "2,"
        strSQL += "'',"
        strSQL += "'8:00 AM',"
        strSQL += "'6:00 PM',"
        strSQL += "8,"
        strSQL += "'Tax1',"
        strSQL += "'Tax2',"
        strSQL += "1,"
        strSQL += "0"
        strSQL += ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' One default row for the app settings table: receipt, gift certificate and sales ticket
    ''' counters start at 300, the week starts on Sunday, rounding is set to 15 minutes and overtime
    ''' to pay period. The 25 columns and values are matched by position.
    ''' </summary>
    Private Sub InitializeSettingsSs()
        Dim strSQL As String = "Insert into Settings" & strPublicAppInitials & " ("
        strSQL += "OnlineCustID, "
        strSQL += "AwardPoint, "
        strSQL += "RedemptionPoint, "
        strSQL += "FirstDayOfWeek, "
        strSQL += "CurrentPayReceiptNumber, "
        strSQL += "CurrentGiftCertNumber, "
        strSQL += "PrintInvoices, "
        strSQL += "UpdateInventory, "
        strSQL += "AutoCreateSalesTickets, "
        strSQL += "RoundedCorners, "
        strSQL += "GradientBackground, "
        strSQL += "AutoSizeColumns, "
        strSQL += "CurrentSalesTicketNumber, "
        strSQL += "PrintSalesTickets, "
        strSQL += "UseGiftCerts, "
        strSQL += "CurrentPaymentReceiptNumber, "
        strSQL += "PaymentReceiptFooter, "
        strSQL += "UseEmployeeSchedule, "
        strSQL += "AutoCreateSalesTicket, "
        strSQL += "RoundingType, "
        strSQL += "AllowViewPrintHours, "
        strSQL += "RequireEmployeeLogin, "
        strSQL += "UseSSN, "
        strSQL += "OvertimeType, "
        strSQL += "DailyWeeklyOvertimeHours"
        strSQL += ")VALUES ("
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "'Sunday',"
        strSQL += "300,"
        strSQL += "300,"
        strSQL += "1,"
        strSQL += "1,"
        strSQL += "1,"
        strSQL += "1,"
        strSQL += "1,"
        strSQL += "1,"
        strSQL += "300,"
        strSQL += "1,"
        strSQL += "1,"
        strSQL += "300,"
        strSQL += "'Payment Receipt Footer',"
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "'15 Minute',"
        strSQL += "1,"
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "'Pay Period',"
        strSQL += "0"
        strSQL += ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' One default online-settings row: booking is disabled, transfers are set for 8:00 AM and
    ''' 12:00 PM, bookings run up to 30 days ahead, and all message texts are empty. The 18 columns
    ''' and values are matched by position.
    ''' </summary>
    Private Sub InitializeSettingsOnlineSalon()
        Dim strSQL As String = "Insert into SettingsOnline" & strPublicAppInitials & " ("
        strSQL += "OnlineCustID, "
        strSQL += "CustomerID, "
        strSQL += "CustomerPassword, "
        strSQL += "AutomaticDataTransfer, "
        strSQL += "OnlineXfrTime1, "
        strSQL += "OnlineXfrTime2, "
        strSQL += "EnableOnlineBooking, "
        strSQL += "CustomerBookingSummaryMessageSubject, "
        strSQL += "CustomerBookingSummaryMessageBody, "
        strSQL += "CustomerConfirmationMessageSubject, "
        strSQL += "CustomerConfirmationMessageBody, "
        strSQL += "CustomerAppointmentsReminderMessageSubject, "
        strSQL += "CustomerAppointmentsReminderMessageBody, "
        strSQL += "AutoCustomerAppointmentsReminderMessageReminderTime, "
        strSQL += "SalonBookingSummaryMessageSubject, "
        strSQL += "SalonBookingSummaryMessageBody, "
        strSQL += "NumberOfDaysSchedInAdvance, "
        strSQL += "SalonApptWebMsg "
        strSQL += ")VALUES ("
        strSQL += "0,"
        strSQL += "0,"
        strSQL += "'',"
        strSQL += "0,"
        strSQL += "'8:00 AM',"
        strSQL += "'12:00 PM',"
        strSQL += "0,"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "'12:00 PM',"
        strSQL += "'',"
        strSQL += "'',"
        strSQL += "30,"
        strSQL += "''"
        strSQL += ")"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' Inserts the Settings2 row with only D1, set to an empty string, which is the condition
    ''' InitialKeyAndSettingsCreation treats as a first launch.
    ''' </summary>
    Private Sub CreateSettings2Record()
        Dim strSQL As String
        'CREATE THE SETTINGS2xx RECORD
        strSQL = "Insert into Settings2" & strPublicAppInitials & " (D1"
        strSQL += ") Values ( "
        strSQL += "'')"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
#End Region

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub lblMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMessage.Click

    End Sub
End Class
