' Declares the database tables and their columns for settings, appointments, suppliers, symptoms,
' vehicle makes and models, equipment types and recurring appointments, as part of the partial
' module modCheckTables. Most routines follow the same pattern. They write the table name into the
' shared strTableName variable, call CreateTable with it, and then call NumericField, TextField,
' MemoField, BooleanField or DateField once per column, in the order listed. TextField alone takes
' a third numeric argument, which varies by column. Each routine catches its own exceptions and
' sends them to LogError, so callers can run these routines in sequence and one failure does not
' stop the next routine.
Partial Module modCheckTables

    ''' <summary>
    ''' Declares the largest settings table in this module. Its first run of columns matches
    ''' SettingsFo and SettingsBa, with CurrentReturnNumber and ReturnFooter added. From
    ''' EnableLoyaltyPoints onward, the columns appear only here.
    ''' </summary>
    Public Sub SettingsSs()
        Try
            ' strTableName is shared with the other routines rather than declared locally, so it
            ' must be assigned before CreateTable and the field calls read it. The next routine
            ' that runs overwrites it.
            strTableName = "SettingsSs"
            ' CreateTable runs before any column call. If it throws, control goes straight to the
            ' Catch block and none of the columns below are processed for this table.
            CreateTable(strTableName)
            ' Numeric columns use a call with no length argument, unlike the TextField calls that
            ' follow.
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "AwardPoint")
            NumericField(strTableName, "RedemptionPoint")
            ' FirstDayOfWeek is stored through TextField with 50 as its third argument, not as a
            ' number.
            TextField(strTableName, "FirstDayOfWeek", 50)
            NumericField(strTableName, "CurrentPayReceiptNumber")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UpdateInventory")
            BooleanField(strTableName, "AutoCreateSalesTickets")
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            NumericField(strTableName, "CurrentSalesTicketNumber")
            NumericField(strTableName, "CurrentReturnNumber")
            BooleanField(strTableName, "PrintSalesTickets")
            BooleanField(strTableName, "UseGiftCerts")
            NumericField(strTableName, "CurrentPaymentReceiptNumber")
            ' MemoField takes only the table and column name. PaymentReceiptFooter and
            ' ReturnFooter therefore get no numeric argument, unlike the 50-wide receipt footer
            ' lines declared further down.
            MemoField(strTableName, "PaymentReceiptFooter")
            MemoField(strTableName, "ReturnFooter")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            ' AdminPasswordLastUpdated is the only DateField call in this routine. Every other
            ' column here is numeric, text, memo or boolean.
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "AutoCreateSalesTicket")
            TextField(strTableName, "OnlineCustomerPassword", 50)
            BooleanField(strTableName, "UseEmployeeSchedule")
            NumericField(strTableName, "CurrentGiftCertNumber")
            NumericField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeServiceExclusions")
            BooleanField(strTableName, "EnableLoyaltyPoints")
            ' The SMS-related columns come in the order suffix, carrier, day-close flag and time,
            ' manager phone, then reminder flag, time and message. Each time value is a 50-wide
            ' text column, not a DateField.
            TextField(strTableName, "SMSSuffix1", 50)
            TextField(strTableName, "SMSCarrier1", 50)
            BooleanField(strTableName, "EnableSMSDayCloseReports")
            TextField(strTableName, "SMSDayCloseReportTime", 50)
            TextField(strTableName, "Mgr1CellPhoneNumber", 50)
            BooleanField(strTableName, "EnableSMAppointmentReminder")
            TextField(strTableName, "SMSAppointmentReminderTime", 50)
            MemoField(strTableName, "SMSAppointmentReminderMessage")
            BooleanField(strTableName, "AllowTanPkgUpgrades")
            ' RoundingType uses 20 and OvertimeType uses 10 as the TextField argument, both
            ' smaller than the 50 used by most text columns in this table.
            TextField(strTableName, "RoundingType", 20)
            BooleanField(strTableName, "AllowViewPrintHours")
            BooleanField(strTableName, "RequireEmployeeLogin")
            BooleanField(strTableName, "UseSSN")
            TextField(strTableName, "OvertimeType", 10)
            NumericField(strTableName, "DailyWeeklyOvertimeHours")
            BooleanField(strTableName, "AutoSizeColumns")
            BooleanField(strTableName, "ColorDayOff")
            BooleanField(strTableName, "ColorTimeOff")
            BooleanField(strTableName, "EnableReminders")
            TextField(strTableName, "DefaultApptInterval", 20)
            BooleanField(strTableName, "EnablePaymoverCCProcessing")
            BooleanField(strTableName, "PaymoverEnableForBoothRenters")
            ' PaymoverAccountToken passes 250, the largest TextField argument in this module.
            TextField(strTableName, "PaymoverAccountToken", 250)
            BooleanField(strTableName, "PaymoverForceAddressForKeyedEntry")
            NumericField(strTableName, "CurrentPaymoverOrderID")
            ' The three receipt footer lines each pass 50, while the two additional payment
            ' receipt fields below pass 150.
            TextField(strTableName, "ReceiptFooterLine1", 50)
            TextField(strTableName, "ReceiptFooterLine2", 50)
            TextField(strTableName, "ReceiptFooterLine3", 50)
            TextField(strTableName, "AdditionalPaymentReceiptField1", 150)
            TextField(strTableName, "AdditionalPaymentReceiptField2", 150)
        Catch ex As Exception
            ' GetCurrentMethod reports the method that is executing, so the log entry names this
            ' routine. For example, a failure here is logged as "modCheckTables: SettingsSs: "
            ' followed by the exception message and a trailing space. The exception is not
            ' rethrown, so the caller carries on, and any column calls after the failing one are
            ' skipped for this run.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Only the table name is set and CreateTable is called. No column calls are made for
    ''' SettingsRs in this routine.
    ''' </summary>
    Public Sub SettingsRs()
        Try
            strTableName = "SettingsRs"
            CreateTable(strTableName)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Makes the same calls in the same order as the start of SettingsSs, up to TimeOffColor,
    ''' except that CurrentReturnNumber and ReturnFooter are left out.
    ''' </summary>
    Public Sub SettingsFo()
        Try
            strTableName = "SettingsFo"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "AwardPoint")
            NumericField(strTableName, "RedemptionPoint")
            TextField(strTableName, "FirstDayOfWeek", 50)
            NumericField(strTableName, "CurrentPayReceiptNumber")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UpdateInventory")
            BooleanField(strTableName, "AutoCreateSalesTickets")
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            NumericField(strTableName, "CurrentSalesTicketNumber")
            BooleanField(strTableName, "PrintSalesTickets")
            BooleanField(strTableName, "UseGiftCerts")
            NumericField(strTableName, "CurrentPaymentReceiptNumber")
            MemoField(strTableName, "PaymentReceiptFooter")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "AutoCreateSalesTicket")
            TextField(strTableName, "OnlineCustomerPassword", 50)
            BooleanField(strTableName, "UseEmployeeSchedule")
            NumericField(strTableName, "CurrentGiftCertNumber")
            NumericField(strTableName, "TimeOffColor")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same column names as SettingsFo. CurrentGiftCertNumber is called once after
    ''' AutoCreateSalesTickets and again near the end.
    ''' </summary>
    Public Sub SettingsBa()
        Try
            strTableName = "SettingsBa"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "AwardPoint")
            NumericField(strTableName, "RedemptionPoint")
            TextField(strTableName, "FirstDayOfWeek", 50)
            NumericField(strTableName, "CurrentPayReceiptNumber")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UpdateInventory")
            BooleanField(strTableName, "AutoCreateSalesTickets")
            NumericField(strTableName, "CurrentGiftCertNumber")
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            NumericField(strTableName, "CurrentSalesTicketNumber")
            BooleanField(strTableName, "PrintSalesTickets")
            BooleanField(strTableName, "UseGiftCerts")
            NumericField(strTableName, "CurrentPaymentReceiptNumber")
            MemoField(strTableName, "PaymentReceiptFooter")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "AutoCreateSalesTicket")
            TextField(strTableName, "OnlineCustomerPassword", 50)
            BooleanField(strTableName, "UseEmployeeSchedule")
            NumericField(strTableName, "CurrentGiftCertNumber")
            NumericField(strTableName, "TimeOffColor")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The Try block holds no statements, so strTableName keeps whatever value the previously run
    ''' routine left in it, and CreateTable is not reached.
    ''' </summary>
    Public Sub SettingsTC()
        Try

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the appointment table for the Ss variant. Its columns match FoAppointmentsMain and
    ''' BaAppointmentsMain in the same order, with ServiceDescription and Notes added at the end.
    ''' </summary>
    Public Sub SsAppointmentsMain()
        Try
            strTableName = "SsAppointmentsMain"
            CreateTable(strTableName)
            ' StartDate and StartTime are both declared through DateField, so the time of day is
            ' held in a date-typed column of its own.
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "EmployeeName", 100)
            NumericField(strTableName, "CellColor")
            NumericField(strTableName, "Length")
            BooleanField(strTableName, "CheckedOut")
            ' SalesTicketsMainID is a plain numeric column. Nothing in this module declares it as
            ' a link to another table.
            NumericField(strTableName, "SalesTicketsMainID")
            BooleanField(strTableName, "CustomerInService")
            BooleanField(strTableName, "CustomerArrived")
            BooleanField(strTableName, "Deleted")
            BooleanField(strTableName, "NoShow")
            TextField(strTableName, "ContactPhone", 50)
            TextField(strTableName, "ApptType", 50)
            BooleanField(strTableName, "SentReminderEmail")
            BooleanField(strTableName, "Ticketed")
            BooleanField(strTableName, "Scheduled")
            NumericField(strTableName, "RecurringID")
            NumericField(strTableName, "ServiceCategoryID")
            TextField(strTableName, "RefID", 50)
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")
            ' Services are held as five fixed slots of paired ID and name columns, Service1
            ' through Service5. Slots 1 to 4 use a 50-wide TextField for the name, and the slot 5
            ' name uses MemoField.
            NumericField(strTableName, "Service1ID")
            TextField(strTableName, "Service1Name", 50)
            NumericField(strTableName, "Service2ID")
            TextField(strTableName, "Service2Name", 50)
            NumericField(strTableName, "Service3ID")
            TextField(strTableName, "Service3Name", 50)
            NumericField(strTableName, "Service4ID")
            TextField(strTableName, "Service4Name", 50)
            NumericField(strTableName, "Service5ID")
            MemoField(strTableName, "Service5Name")
            ' The Alarm columns are one text column followed by five booleans, declared together
            ' so the group stays contiguous in call order.
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            ' ServiceDescription and Notes appear only in this variant of the appointment table.
            MemoField(strTableName, "ServiceDescription")
            MemoField(strTableName, "Notes")
        Catch ex As Exception
            ' Logs under the routine name, so a failure can be told apart from the identically
            ' shaped Fo and Ba appointment routines.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Makes the same column calls as SsAppointmentsMain up to WaitingListID, without the final two
    ''' memo columns.
    ''' </summary>
    Public Sub FoAppointmentsMain()
        Try
            strTableName = "FoAppointmentsMain"
            CreateTable(strTableName)
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "EmployeeName", 100)
            NumericField(strTableName, "CellColor")
            NumericField(strTableName, "Length")
            BooleanField(strTableName, "CheckedOut")
            NumericField(strTableName, "SalesTicketsMainID")
            BooleanField(strTableName, "CustomerInService")
            BooleanField(strTableName, "CustomerArrived")
            BooleanField(strTableName, "Deleted")
            BooleanField(strTableName, "NoShow")
            TextField(strTableName, "ContactPhone", 50)
            TextField(strTableName, "ApptType", 50)
            BooleanField(strTableName, "SentReminderEmail")
            BooleanField(strTableName, "Ticketed")
            BooleanField(strTableName, "Scheduled")
            NumericField(strTableName, "RecurringID")
            NumericField(strTableName, "ServiceCategoryID")
            TextField(strTableName, "RefID", 50)
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")
            NumericField(strTableName, "Service1ID")
            TextField(strTableName, "Service1Name", 50)
            NumericField(strTableName, "Service2ID")
            TextField(strTableName, "Service2Name", 50)
            NumericField(strTableName, "Service3ID")
            TextField(strTableName, "Service3Name", 50)
            NumericField(strTableName, "Service4ID")
            TextField(strTableName, "Service4Name", 50)
            NumericField(strTableName, "Service5ID")
            MemoField(strTableName, "Service5Name")
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Its column list is identical in names, types and arguments to FoAppointmentsMain. Only the
    ''' table name differs.
    ''' </summary>
    Public Sub BaAppointmentsMain()
        Try
            strTableName = "BaAppointmentsMain"
            CreateTable(strTableName)
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "EmployeeName", 100)
            NumericField(strTableName, "CellColor")
            NumericField(strTableName, "Length")
            BooleanField(strTableName, "CheckedOut")
            NumericField(strTableName, "SalesTicketsMainID")
            BooleanField(strTableName, "CustomerInService")
            BooleanField(strTableName, "CustomerArrived")
            BooleanField(strTableName, "Deleted")
            BooleanField(strTableName, "NoShow")
            TextField(strTableName, "ContactPhone", 50)
            TextField(strTableName, "ApptType", 50)
            BooleanField(strTableName, "SentReminderEmail")
            BooleanField(strTableName, "Ticketed")
            BooleanField(strTableName, "Scheduled")
            NumericField(strTableName, "RecurringID")
            NumericField(strTableName, "ServiceCategoryID")
            TextField(strTableName, "RefID", 50)
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")
            NumericField(strTableName, "Service1ID")
            TextField(strTableName, "Service1Name", 50)
            NumericField(strTableName, "Service2ID")
            TextField(strTableName, "Service2Name", 50)
            NumericField(strTableName, "Service3ID")
            TextField(strTableName, "Service3Name", 50)
            NumericField(strTableName, "Service4ID")
            TextField(strTableName, "Service4Name", 50)
            NumericField(strTableName, "Service5ID")
            MemoField(strTableName, "Service5Name")
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares 13 columns: customer name, email, phone, employee, start date and time, five
    ''' service IDs, Booked and Comments. Service names are not stored here, only the five numeric
    ''' IDs.
    ''' </summary>
    Public Sub SsAppointmentsDownloaded()
        Try
            strTableName = "SsAppointmentsDownloaded"
            CreateTable(strTableName)
            ' CustomerName passes 75 to TextField, compared with 100 for the same column name in
            ' the AppointmentsMain tables.
            TextField(strTableName, "CustomerName", 75)
            ' EmailAddress and ContactPhone go through MemoField here, whereas ContactPhone in the
            ' AppointmentsMain tables is a 50-wide TextField.
            MemoField(strTableName, "EmailAddress")
            MemoField(strTableName, "ContactPhone")
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "Service1ID")
            NumericField(strTableName, "Service2ID")
            NumericField(strTableName, "Service3ID")
            NumericField(strTableName, "Service4ID")
            NumericField(strTableName, "Service5ID")
            ' Booked is declared through NumericField, not BooleanField.
            NumericField(strTableName, "Booked")
            MemoField(strTableName, "Comments")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors SsAppointmentsDownloaded call for call, except that the first column is a numeric
    ''' CustomerID in place of the 75-wide CustomerName text.
    ''' </summary>
    Public Sub BaAppointmentsOnline()
        Try
            strTableName = "BaAppointmentsOnline"
            CreateTable(strTableName)
            NumericField(strTableName, "CustomerID")
            MemoField(strTableName, "EmailAddress")
            MemoField(strTableName, "ContactPhone")
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "Service1ID")
            NumericField(strTableName, "Service2ID")
            NumericField(strTableName, "Service3ID")
            NumericField(strTableName, "Service4ID")
            NumericField(strTableName, "Service5ID")
            NumericField(strTableName, "Booked")
            MemoField(strTableName, "Comments")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares supplier contact and account columns. Every column except OnlineCustID is a text or
    ''' memo call.
    ''' </summary>
    Public Sub SuppliersMain()
        Try
            strTableName = "SuppliersMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "CompanyName", 100)
            TextField(strTableName, "Address", 100)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "ContactFirstName", 50)
            TextField(strTableName, "ContactLastName", 50)
            TextField(strTableName, "ContactEmail", 50)
            TextField(strTableName, "Phone1", 50)
            TextField(strTableName, "Phone2", 50)
            TextField(strTableName, "Fax", 50)
            ' CreditLimit and NetTerms are declared as 10-wide text through TextField, not through
            ' NumericField.
            TextField(strTableName, "CreditLimit", 10)
            TextField(strTableName, "NetTerms", 10)
            TextField(strTableName, "AccountNumber", 50)
            MemoField(strTableName, "Comments")
            MemoField(strTableName, "ImageName")
            ' AppID sits between ImageName and Website. In SuppliersMainFl, Website follows
            ' ImageName directly.
            TextField(strTableName, "AppID", 50)
            TextField(strTableName, "Website", 100)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    Public Sub SuppliersMainFl()
        Try
            'SuppliersMainFl' has the same columns as 'SuppliersMain', except for 'AppID'
            strTableName = "SuppliersMainFl"
            ' Apart from the missing AppID column, the calls keep the same order and arguments as
            ' SuppliersMain.
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "CompanyName", 100)
            TextField(strTableName, "Address", 100)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "ContactFirstName", 50)
            TextField(strTableName, "ContactLastName", 50)
            TextField(strTableName, "ContactEmail", 50)
            TextField(strTableName, "Phone1", 50)
            TextField(strTableName, "Phone2", 50)
            TextField(strTableName, "Fax", 50)
            TextField(strTableName, "CreditLimit", 10)
            TextField(strTableName, "NetTerms", 10)
            TextField(strTableName, "AccountNumber", 50)
            MemoField(strTableName, "Comments")
            MemoField(strTableName, "ImageName")
            TextField(strTableName, "Website", 100)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares four columns: OnlineCustID, a 50-wide SymptomName, a memo Detail and a 50-wide
    ''' AppID.
    ''' </summary>
    Public Sub SymptomsMain()
        Try
            strTableName = "SymptomsMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "SymptomName", 50)
            MemoField(strTableName, "Detail")
            TextField(strTableName, "AppID", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The Try block is empty, so strTableName is left unchanged and no table call is made.
    ''' </summary>
    Public Sub TimeTransactions()
        Try

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Each row pairs a Make and a Model, both 50-wide text, with OnlineCustID and AppID.
    ''' </summary>
    Public Sub VehiclesMakesModels()
        Try
            strTableName = "VehiclesMakesModels"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            ' AppID passes 20 here, while SuppliersMain and SymptomsMain pass 50 for a column of
            ' the same name.
            TextField(strTableName, "AppID", 20)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    '--------------------------------------------------- 
    'Rs Tables --------------------------------------- 
    '---------------------------------------------------

    Public Sub EquipmentTypesRs()
        ' Declares a single-column table alongside whatever CreateTable itself sets up.
        ' EquipmentType is passed 50.
        Try
            strTableName = "EquipmentTypesRs"
            CreateTable(strTableName)
            TextField(strTableName, "EquipmentType", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    Public Sub SSRecurringAppointments()
        Try
            ' Declares the creation date, a numeric CustomerID and a 50-wide TypeOfRecur text
            ' column. No schedule or interval columns are declared for it in this routine.
            strTableName = "SSRecurringAppointments"
            CreateTable(strTableName)
            DateField(strTableName, "DateCreated")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "TypeOfRecur", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name() & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The body has no Try/Catch, unlike the other routines, so any calls added here would let
    ''' exceptions reach the caller instead of going to LogError.
    ''' </summary>
    Public Sub BaRecurringAppointments()

    End Sub

End Module
