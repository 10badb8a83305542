' Creates the database tables through one public Sub per table, each of which builds its table
' with the same fixed sequence of calls. Every Sub first stores its table name in strTableName, a
' variable declared outside these Subs. It then passes that name to CreateTable. Last, it passes
' the name to one typed helper per column: DateField, NumericField, TextField, CurrencyField,
' BooleanField or MemoField. None of the Subs calls another or reads a result from a helper, so
' the only state they share is strTableName. Each Sub wraps its whole sequence in a single Try
' block, so an exception from any helper skips the remaining columns of that table and is reported
' through LogError rather than rethrown to the caller.
Imports System.Data.SqlServerCe

Partial Module modCheckTables

    ''' <summary>
    ''' Builds the imported-goods ticket header table. It passes a subset of the columns that
    ''' SalesTicketsMainSe passes, with the same helper and the same length argument for each shared
    ''' column.
    ''' </summary>
    Public Sub SalesTicketsMainIm()
        ' One Try covers every call in the Sub, so if a helper throws, the columns listed after it
        ' are not reached on this run, and the caller still continues normally because the
        ' exception is caught here.
        Try
            ' The literal is written once and then passed to every call below, so renaming the
            ' table means changing only this string.
            strTableName = "SalesTicketsMainIm"
            ' In every Sub in this module, CreateTable is called before any field helper, and that
            ' order is kept throughout.
            CreateTable(strTableName)
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            ' The third argument of TextField varies by table. CustomerName gets 50 here but 100
            ' in the appointment tables, so a column with the same name can receive a different
            ' length value depending on which Sub creates it.
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerLastName", 50)
            CurrencyField(strTableName, "TotalProducts")
            CurrencyField(strTableName, "TotalCost")
            TextField(strTableName, "OrderType", 50)
            BooleanField(strTableName, "Closed")
            DateField(strTableName, "ClosedDateTime")
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            NumericField(strTableName, "OrderNumber")
            BooleanField(strTableName, "Removed")
            BooleanField(strTableName, "VoidOrder")
            BooleanField(strTableName, "QuickBooksSynchronized")
        Catch ex As Exception
            ' GetCurrentMethod().Name returns the enclosing Sub's name, so this identical line can
            ' be copied between Subs. If NumericField throws here with message M, the logged text
            ' is "modCheckTables: SalesTicketsMainIm: " followed by M and a trailing space.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Compared with SalesTicketsMainIm, this Sub also passes TotalServices, Employee1ID,
    ''' Employee2ID, LoyaltyPointsRedeemed and AppID. Every column name the two Subs share goes
    ''' through the same helper.
    ''' </summary>
    Public Sub SalesTicketsMainSe()
        Try
            strTableName = "SalesTicketsMainSe"
            CreateTable(strTableName)
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerLastName", 50)
            CurrencyField(strTableName, "TotalProducts")
            CurrencyField(strTableName, "TotalServices")
            CurrencyField(strTableName, "TotalCost")
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")
            TextField(strTableName, "OrderType", 50)
            BooleanField(strTableName, "Closed")
            DateField(strTableName, "ClosedDateTime")
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            NumericField(strTableName, "OrderNumber")
            NumericField(strTableName, "LoyaltyPointsRedeemed")
            BooleanField(strTableName, "Removed")
            ' AppID is given 20 as its TextField argument, while the other text columns in this
            ' table are given 50.
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "VoidOrder")
            BooleanField(strTableName, "QuickBooksSynchronized")
        Catch ex As Exception
            ' A failure in any of the twenty-one column calls above ends up here, and any columns
            ' listed after the failing call are skipped for this run.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' SalesTicketsItemsSa, SalesTicketsItemsIm and SalesTicketsItemsSe pass the same eleven
    ''' columns in the same order. A column added to one of these Subs must be added to the others
    ''' by hand if the tables are to keep matching.
    ''' </summary>
    Public Sub SalesTicketsItemsSa()
        Try
            strTableName = "SalesTicketsItemsSa"
            CreateTable(strTableName)
            ' SalesTicketsMainID goes through NumericField, the same helper used for the other ID
            ' columns in this module.
            NumericField(strTableName, "SalesTicketsMainID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            ' Comments is the only MemoField in the item tables; every other text column here goes
            ' through TextField with 50.
            MemoField(strTableName, "Comments")
            ' Tax1 and Tax2 go through CurrencyField here, but TanningPackagesSs passes its own
            ' Tax1 and Tax2 to BooleanField. The same column names therefore hold different helper
            ' types in different tables.
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "Cost")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' This Sub passes exactly the same column list as SalesTicketsItemsSa, differing only in the
    ''' table name.
    ''' </summary>
    Public Sub SalesTicketsItemsIm()
        Try
            strTableName = "SalesTicketsItemsIm"
            CreateTable(strTableName)
            NumericField(strTableName, "SalesTicketsMainID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "Cost")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' SaAppointmentsMain and SeAppointmentsMain pass the same columns in the same order except the
    ''' next-to-last one: VehicleID here and EquipmentID there.
    ''' </summary>
    Public Sub SaAppointmentsMain()
        Try
            strTableName = "SaAppointmentsMain"
            CreateTable(strTableName)
            ' StartDate and StartTime both go through DateField here, whereas SsRemindersMain and
            ' SsRemindersItems pass StartTime to TextField with 20. Code that reads StartTime must
            ' handle a different column type depending on the table.
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            ' CustomerName and EmployeeName get 100 here, against 50 for CustomerName in the sales
            ' ticket tables.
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
            ' RecurringID, ServiceCategoryID and WaitingListID, further down, all go through
            ' NumericField like the other ID columns.
            NumericField(strTableName, "RecurringID")
            NumericField(strTableName, "ServiceCategoryID")
            TextField(strTableName, "RefID", 50)
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")
            ' Services are stored in five fixed numbered slots, each made of a NumericField ID and
            ' a TextField name of 50. A sixth slot would need two new calls here and matching ones
            ' in SeAppointmentsMain.
            NumericField(strTableName, "Service1ID")
            TextField(strTableName, "Service1Name", 50)
            NumericField(strTableName, "Service2ID")
            TextField(strTableName, "Service2Name", 50)
            NumericField(strTableName, "Service3ID")
            TextField(strTableName, "Service3Name", 50)
            NumericField(strTableName, "Service4ID")
            TextField(strTableName, "Service4Name", 50)
            NumericField(strTableName, "Service5ID")
            TextField(strTableName, "Service5Name", 50)
            ' The Alarm group is one TextField followed by five BooleanField columns. The tanning
            ' appointment tables repeat this group unchanged.
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            ' ServiceDescription and Notes are MemoField columns, so unlike the 50-length Subject
            ' they are not given a length argument.
            MemoField(strTableName, "ServiceDescription")
            MemoField(strTableName, "Notes")
            ' This is the only column that differs from SeAppointmentsMain, which passes
            ' EquipmentID in this position.
            NumericField(strTableName, "VehicleID")
            BooleanField(strTableName, "RepairOrderCreated")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' This Sub passes the same eleven-column sequence as SalesTicketsItemsSa and
    ''' SalesTicketsItemsIm.
    ''' </summary>
    Public Sub SalesTicketsItemsSe()
        Try
            strTableName = "SalesTicketsItemsSe"
            CreateTable(strTableName)
            NumericField(strTableName, "SalesTicketsMainID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "Cost")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The column list matches SaAppointmentsMain except for EquipmentID, which takes the place of
    ''' VehicleID.
    ''' </summary>
    Public Sub SeAppointmentsMain()
        Try
            strTableName = "SeAppointmentsMain"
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
            TextField(strTableName, "Service5Name", 50)
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            MemoField(strTableName, "ServiceDescription")
            MemoField(strTableName, "Notes")
            ' EquipmentID takes the position that VehicleID holds in SaAppointmentsMain, and both
            ' go through NumericField.
            NumericField(strTableName, "EquipmentID")
            BooleanField(strTableName, "RepairOrderCreated")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the appointment tables, StartTime here goes through TextField with 20 while StartDate
    ''' stays a DateField.
    ''' </summary>
    Public Sub SsRemindersMain()
        Try
            strTableName = "SsRemindersMain"
            CreateTable(strTableName)
            ' ReminderName is given 250, the largest TextField argument in this module.
            TextField(strTableName, "ReminderName", 250)
            DateField(strTableName, "StartDate")
            TextField(strTableName, "StartTime", 20)
            BooleanField(strTableName, "CustomerReminder")
            BooleanField(strTableName, "Completed")
            NumericField(strTableName, "EmployeeID")
            NumericField(strTableName, "CustomerID")
            ' EmployeeID, CustomerID and CustomerEmployeeID are three separate NumericField
            ' columns.
            NumericField(strTableName, "CustomerEmployeeID")
            MemoField(strTableName, "ReminderNotes")
            TextField(strTableName, "ReminderType", 20)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Only four columns are created. RemindersMainID is a NumericField, and StartTime is again
    ''' text with 20, matching SsRemindersMain.
    ''' </summary>
    Public Sub SsRemindersItems()
        Try
            strTableName = "SsRemindersItems"
            CreateTable(strTableName)
            NumericField(strTableName, "RemindersMainID")
            DateField(strTableName, "StartDate")
            TextField(strTableName, "StartTime", 20)
            BooleanField(strTableName, "Dismissed")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' BedName gets 50 here but 100 in the tanning appointment tables, so the two tables do not
    ''' pass the same length for that name.
    ''' </summary>
    Public Sub TanningBedsSs()
        Try
            strTableName = "TanningBedsSs"
            CreateTable(strTableName)
            TextField(strTableName, "BedName", 50)
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "NotebookSortOrder")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Price, NormalPrice and SalePrice are three separate CurrencyField columns, and SaleStartDate
    ''' and SaleEndDate are DateField columns beside them.
    ''' </summary>
    Public Sub TanningPackagesSs()
        Try
            strTableName = "TanningPackagesSs"
            CreateTable(strTableName)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "PackageName", 50)
            NumericField(strTableName, "CategoryID")
            NumericField(strTableName, "TanningServiceID")
            TextField(strTableName, "PackageType", 20)
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "NumberOfTans")
            NumericField(strTableName, "NumberOfMonths")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "NormalPrice")
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            ' Tax1 and Tax2 are BooleanField columns in this table, not the CurrencyField amounts
            ' used in the ticket item tables.
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            CurrencyField(strTableName, "Cost")
            NumericField(strTableName, "Duration")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' This table shares PackageType (text, 20), NumberOfMonths and Duration with
    ''' TanningPackagesSs, each through the same helper. It names its ticket link TicketsMainID
    ''' rather than SalesTicketsMainID.
    ''' </summary>
    Public Sub LiveTanningPackagesSs()
        Try
            strTableName = "LiveTanningPackagesSs"
            CreateTable(strTableName)
            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "PackageID")
            TextField(strTableName, "PackageType", 20)
            DateField(strTableName, "DateAdded")
            ' MaxNumberOfTans and NumberOfTansUsed are separate NumericField columns.
            NumericField(strTableName, "MaxNumberOfTans")
            NumericField(strTableName, "NumberOfTansUsed")
            NumericField(strTableName, "NumberOfMonths")
            DateField(strTableName, "DateStarted")
            DateField(strTableName, "DateExpires")
            NumericField(strTableName, "TicketsMainID")
            NumericField(strTableName, "Duration")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Compared with SaAppointmentsMain, this table uses BedName in place of EmployeeName and a
    ''' single TanServiceID and TanServiceName pair in place of five service slots. It also adds
    ''' ServiceType and omits ServiceDescription, Notes, VehicleID and RepairOrderCreated.
    ''' </summary>
    Public Sub SsTanAppointmentsMain()
        Try
            strTableName = "SsTanAppointmentsMain"
            CreateTable(strTableName)
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "BedName", 100)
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
            NumericField(strTableName, "TanServiceID")
            TextField(strTableName, "TanServiceName", 50)
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            ' ServiceType is the last column and is given 20. StTanAppointmentsMain ends with the
            ' same call.
            TextField(strTableName, "ServiceType", 20)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Holds seven columns. OvertimeType is given 10, the smallest TextField argument in this
    ''' module.
    ''' </summary>
    Public Sub SettingsSp()
        Try
            strTableName = "SettingsSp"
            CreateTable(strTableName)
            TextField(strTableName, "RoundingType", 20)
            BooleanField(strTableName, "AllowViewPrintHours")
            BooleanField(strTableName, "RequireEmployeeLogin")
            BooleanField(strTableName, "UseSSN")
            ' AdminPassword goes through MemoField here, as it does in SettingsSt, so each
            ' settings table has its own column of that name.
            MemoField(strTableName, "AdminPassword")
            TextField(strTableName, "OvertimeType", 10)
            NumericField(strTableName, "DailyWeeklyOvertimeHours")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' This is the widest settings table. Column names here are used exactly as written, so
    ''' near-identical pairs such as CurrentPayReceiptNumber and CurrentPaymentReceiptNumber are two
    ''' distinct columns.
    ''' </summary>
    Public Sub SettingsSt()
        Try
            strTableName = "SettingsSt"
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
            ' AutoCreateSalesTicket is a separate column from AutoCreateSalesTickets above, and
            ' code reading either one must use the exact spelling.
            BooleanField(strTableName, "AutoCreateSalesTicket")
            TextField(strTableName, "OnlineCustomerPassword", 50)
            BooleanField(strTableName, "UseEmployeeSchedule")
            NumericField(strTableName, "CurrentGiftCertNumber")
            NumericField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeServiceExclusions")
            BooleanField(strTableName, "EnableLoyaltyPoints")
            'SMS
            TextField(strTableName, "SMSSuffix1", 50)
            ' SMSSuffix1, SMSCarrier1, Mgr1CellPhoneNumber and both report or reminder times are
            ' text columns given 50.
            TextField(strTableName, "SMSCarrier1", 50)
            BooleanField(strTableName, "EnableSMSDayCloseReports")
            TextField(strTableName, "SMSDayCloseReportTime", 50)
            TextField(strTableName, "Mgr1CellPhoneNumber", 50)
            ' The column is created under the name EnableSMAppointmentReminder as written, and any
            ' code that reads it must use that exact name.
            BooleanField(strTableName, "EnableSMAppointmentReminder")
            TextField(strTableName, "SMSAppointmentReminderTime", 50)
            MemoField(strTableName, "SMSAppointmentReminderMessage")
            ' AllowTanPkgUpgrades is created after the SMS group, so a failure in any SMS column
            ' call skips it.
            BooleanField(strTableName, "AllowTanPkgUpgrades")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' All seventeen columns in this table go through MemoField, and none is given a length
    ''' argument.
    ''' </summary>
    Public Sub Settings2St()
        Try
            strTableName = "Settings2St"
            CreateTable(strTableName)
            MemoField(strTableName, "D1")
            MemoField(strTableName, "E2")
            MemoField(strTableName, "GD1")
            MemoField(strTableName, "LD")
            MemoField(strTableName, "LD1")
            MemoField(strTableName, "LD2")
            MemoField(strTableName, "LD3")
            MemoField(strTableName, "LD4")
            MemoField(strTableName, "UC")
            MemoField(strTableName, "XT")
            MemoField(strTableName, "XT2")
            MemoField(strTableName, "XT3")
            MemoField(strTableName, "XT4")
            MemoField(strTableName, "XT5")
            MemoField(strTableName, "XT6")
            MemoField(strTableName, "XT7")
            MemoField(strTableName, "G5817")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The column list is identical to SsTanAppointmentsMain in both name and order, and only the
    ''' table name differs.
    ''' </summary>
    Public Sub StTanAppointmentsMain()
        Try
            strTableName = "StTanAppointmentsMain"
            CreateTable(strTableName)
            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "BedName", 100)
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
            NumericField(strTableName, "TanServiceID")
            TextField(strTableName, "TanServiceName", 50)
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            TextField(strTableName, "ServiceType", 20)
        Catch ex As Exception
            ' A failure in any column call above, including the Alarm group or ServiceType, is
            ' logged here under the name StTanAppointmentsMain.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

End Module
