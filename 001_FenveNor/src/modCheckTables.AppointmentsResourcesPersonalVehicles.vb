Option Explicit On
Imports System.Data.SqlServerCe
Partial Module modCheckTables

#Region "OrionSalon"

    ''' <summary>
    ''' Brings ApAppointmentsMain to the column list below, one call per column in the order given.
    ''' FaAppointmentsMain repeats this list exactly, and SsResourceAppointmentsMain starts from it.
    ''' </summary>
    Public Sub ApAppointmentsMain()
        ' Every routine in this module has the same shape: set strTableName, call CreateTable,
        ' then make one field call per column inside a single Try. strTableName is not declared in
        ' any routine here, so each routine sets it first. Each field call reads whatever value
        ' the variable holds at the moment it runs.
        Try
            ' The same string goes to CreateTable and to every field call below, so renaming this
            ' table means changing only this assignment. FaAppointmentsMain and
            ' SsResourceAppointmentsMain each set their own name.
            strTableName = "ApAppointmentsMain"

            ' Called before any field call so the columns below have a table of this name to go
            ' into. A field call moved above it would run before the table is created.
            CreateTable(strTableName)
            ' StartDate and StartTime are two separate columns, both created through DateField.
            ' Nothing in this routine combines them into one value.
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
            ' Details goes through MemoField, which takes no length argument. The TextField calls
            ' around it pass a third argument that sets their size, such as 50 or 100.
            MemoField(strTableName, "Details")
            ' Service slots run from 1 to 5 as numeric ID and name pairs. Slots 1 to 4 store their
            ' names as 50-character text, but Service5Name goes through MemoField, so the fifth
            ' name is sized differently from the other four. FaAppointmentsMain and
            ' SsResourceAppointmentsMain repeat this pattern.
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
            ' Six alarm columns follow: one 50-character text column for the window text and five
            ' boolean flags.
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            MemoField(strTableName, "ServiceDescription")

        Catch ex As Exception
            ' The catch ends the routine at the first failing call, so every column listed after
            ' that call is skipped on this run. Nothing is rethrown, so the caller goes on to its
            ' next routine. GetCurrentMethod().Name gives the routine's own name, so a failure
            ' here is logged as "modCheckTables: ApAppointmentsMain: " followed by the exception
            ' message and a trailing space.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds SettingsFa the same way as the appointment tables: first the table, then its columns
    ''' in the order listed.
    ''' </summary>
    Public Sub SettingsFa()
        Try
            strTableName = "SettingsFa"

            CreateTable(strTableName)
            ' FirstDayOfWeek is the only text column in this table. Every other column in
            ' SettingsFa is created through BooleanField.
            TextField(strTableName, "FirstDayOfWeek", 50)
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            BooleanField(strTableName, "AutoSizeColumns")
            BooleanField(strTableName, "UseEmployeeSchedule")
            BooleanField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeServiceExclusions")
            BooleanField(strTableName, "AllowViewPrintHours")
        Catch ex As Exception
            ' For example, if the TextField call for FirstDayOfWeek throws, the seven BooleanField
            ' calls after it never run on this pass. The log line then reads "modCheckTables:
            ' SettingsFa: " followed by the message.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as ApAppointmentsMain, name for name, type for type and size for size. A
    ''' column added to one of the two lists is not added to the other unless both routines change.
    ''' </summary>
    Public Sub FaAppointmentsMain()
        ' If CreateTable throws here, none of the 43 field calls below run. The whole table then
        ' shows up as a single FaAppointmentsMain entry in the log.
        Try
            strTableName = "FaAppointmentsMain"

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
            ' As in ApAppointmentsMain, Service5Name is a memo column, while the four service
            ' names before it are 50-character text.
            MemoField(strTableName, "Service5Name")
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            MemoField(strTableName, "ServiceDescription")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

#Region "SimpleSalonAndTime"

    ''' <summary>
    ''' Builds ResourcesMainSs: two sized text columns, a memo column and a numeric sort column,
    ''' created in that order.
    ''' </summary>
    Public Sub ResourcesMainSs()
        Try
            strTableName = "ResourcesMainSs"

            CreateTable(strTableName)
            ' ResourceName is 50 characters here but 100 in SsResourceAppointmentsMain. A
            ' 100-character name stored on an appointment will not fit this column.
            TextField(strTableName, "ResourceName", 50)
            TextField(strTableName, "ResourceType", 50)
            MemoField(strTableName, "Notes")
            ' NotebookSortOrderSs is numeric, so ordering rows by it sorts them by number rather
            ' than as text.
            NumericField(strTableName, "NotebookSortOrderSs")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Differs from ApAppointmentsMain in three ways. ResourceName takes the 100-character place
    ''' that EmployeeName holds there. Notes, EmployeeID and EmployeeName are added after the shared
    ''' columns.
    ''' </summary>
    Public Sub SsResourceAppointmentsMain()
        ' After CreateTable come 46 field calls. The first 43 follow ApAppointmentsMain's order,
        ' with ResourceName in EmployeeName's place, and Notes, EmployeeID and EmployeeName come
        ' last. A failure stops every later call, so a failure at Notes leaves EmployeeID and
        ' EmployeeName uncreated on this run.
        Try
            strTableName = "SsResourceAppointmentsMain"

            CreateTable(strTableName)

            DateField(strTableName, "StartDate")
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            ' ResourceName takes the sixth column slot, where the other two appointment tables
            ' create EmployeeName.
            TextField(strTableName, "ResourceName", 100)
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
            ' This table has two memo columns for free text: Details here and Notes near the end.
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
            ' Service5Name is again a memo column, matching the other two appointment tables.
            MemoField(strTableName, "Service5Name")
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

            ' EmployeeName here is 50 characters, half the 100 used for ResourceName above and for
            ' EmployeeName in the other two appointment tables.
            NumericField(strTableName, "EmployeeID")
            TextField(strTableName, "EmployeeName", 50)

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

#Region "BarcodeBusinessToolbox"

    ''' <summary>
    ''' Builds a table of payment responses in which every column after OrderID is text. Response
    ''' codes are therefore stored as strings of up to the given size, not as numbers.
    ''' </summary>
    Public Sub SsPaymentTechTransactions()
        Try
            strTableName = "SsPaymentTechTransactions"

            CreateTable(strTableName)

            ' DateTimeStamp goes through DateField, the same call used for date-only columns such
            ' as InvoiceDate elsewhere in this module.
            DateField(strTableName, "DateTimeStamp")
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ResponseCode", 50)
            ' ResponseCodeText is the widest fixed-length text column in this module at 1000
            ' characters. The other response columns here are 50 to 150.
            TextField(strTableName, "ResponseCodeText", 1000)
            TextField(strTableName, "SecondaryResponseCode", 50)
            ' BankApprovalCode is 100 characters here but 50 in PaymoverResponsesSS. A code
            ' written to both tables has to fit within 50.
            TextField(strTableName, "BankApprovalCode", 100)
            TextField(strTableName, "BankTransactionID", 50)
            TextField(strTableName, "BatchID", 50)
            TextField(strTableName, "ReferenceID", 50)
            TextField(strTableName, "ISOCode", 50)
            TextField(strTableName, "AVSCode", 50)
            TextField(strTableName, "CVVResponse", 150)

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds SpTimeTransactions, which stores each time entry as dates, counts, one admin flag and
    ''' two note columns.
    ''' </summary>
    Public Sub SpTimeTransactions()
        Try
            strTableName = "SpTimeTransactions"

            CreateTable(strTableName)

            DateField(strTableName, "TransactionDate")
            NumericField(strTableName, "EmployeeID")
            ' TimeIn and TimeOut are date columns, while Hours and Minutes are separate numeric
            ' columns. Nothing here derives one pair from the other. For a 9:00 to 10:30 entry, a
            ' consistent row would hold Hours 1 and Minutes 30, but only if whatever writes the
            ' row stores them that way.
            DateField(strTableName, "TimeIn")
            DateField(strTableName, "TimeOut")
            NumericField(strTableName, "Hours")
            NumericField(strTableName, "Minutes")
            ' AdminModified is a single boolean, so a row records only whether it was modified by
            ' an admin, not by whom or when.
            BooleanField(strTableName, "AdminModified")
            ' Notes and EmployeeNotes are two separate memo columns, so the two kinds of notes are
            ' stored apart.
            MemoField(strTableName, "Notes")
            MemoField(strTableName, "EmployeeNotes")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds SrToolsMain, which keeps purchase details, loan details and identifying numbers for
    ''' each tool in one row.
    ''' </summary>
    Public Sub SrToolsMain()
        Try
            strTableName = "SrToolsMain"

            CreateTable(strTableName)

            TextField(strTableName, "ToolName", 50)
            ' Cost here goes through NumericDecimalField, while the Cost columns in
            ' PurchaseOrdersItemsSr and PersonalRepairsItemsSr go through CurrencyField. The Cost
            ' columns are therefore not created by the same routine.
            NumericDecimalField(strTableName, "Cost")
            MemoField(strTableName, "Warranty")
            DateField(strTableName, "DatePurchased")
            TextField(strTableName, "PurchasedFrom", 150)
            ' LoanedTo, DateLoaned and the Loaned flag are three independent columns. The schema
            ' does not tie the flag to the other two.
            TextField(strTableName, "LoanedTo", 100)
            DateField(strTableName, "DateLoaned")
            TextField(strTableName, "Location", 50)
            BooleanField(strTableName, "Loaned")
            MemoField(strTableName, "Notes")
            ' ImageName is 50-character text here but a memo column in PersonalVehiclesSr.
            TextField(strTableName, "ImageName", 50)

            ' ModelNumber and SerialNumber come after ImageName, so a failure at any call above
            ' them skips both.
            TextField(strTableName, "ModelNumber", 50)
            TextField(strTableName, "SerialNumber", 50)

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the line items of a purchase order, one row per item, keyed by the numeric
    ''' PurchaseOrderID.
    ''' </summary>
    Public Sub PurchaseOrdersItemsSr()
        Try
            strTableName = "PurchaseOrdersItemsSr"

            CreateTable(strTableName)

            NumericField(strTableName, "PurchaseOrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)

            ' Qty is numeric, while Cost, Tax1 and Tax2 are currency columns. Taxes are stored per
            ' line, and this routine creates no line total built from Qty and Cost.
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "Cost")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")

            ' Received is a boolean on each item line, separate from the Closed flag on
            ' PurchaseOrdersMainSr.
            BooleanField(strTableName, "Received")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the purchase order header: dates, supplier, invoice number, money totals and a closed
    ''' flag.
    ''' </summary>
    Public Sub PurchaseOrdersMainSr()
        Try
            strTableName = "PurchaseOrdersMainSr"

            CreateTable(strTableName)

            DateField(strTableName, "DateCreated")
            ' SupplierID and SupplierName are both stored on the order, so the name sits as
            ' 50-character text beside the numeric ID.
            NumericField(strTableName, "SupplierID")
            TextField(strTableName, "SupplierName", 50)
            TextField(strTableName, "InvoiceNumber", 50)
            DateField(strTableName, "InvoiceDate")

            ' SubTotal, Tax1, Tax2 and Total are each a separate column. Nothing in this module
            ' computes one from the others.
            CurrencyField(strTableName, "SubTotal")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            CurrencyField(strTableName, "Total")

            BooleanField(strTableName, "Closed")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds PurchaseOrdersItemsOnOrderSr, which pairs an order ID and an item ID with an expected
    ''' receipt date and notes.
    ''' </summary>
    Public Sub PurchaseOrdersItemsOnOrderSr()
        Try
            strTableName = "PurchaseOrdersItemsOnOrderSr"

            CreateTable(strTableName)

            ' The order column here is named PurchaseOrdersMainID, while PurchaseOrdersItemsSr
            ' names its order column PurchaseOrderID.
            NumericField(strTableName, "PurchaseOrdersMainID")
            ' PurchaseOrdersItemsID and DateToBeReceived are separate columns, so each row carries
            ' one expected date for the item it names.
            NumericField(strTableName, "PurchaseOrdersItemsID")
            DateField(strTableName, "DateToBeReceived")
            MemoField(strTableName, "Notes")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Text here is narrower than in SsPaymentTechTransactions. ResponseCodeText is 350 rather than
    ''' 1000, and PaymoverOrderID and ReferenceID are only 10 characters.
    ''' </summary>
    Public Sub PaymoverResponsesSS()
        ' TransactionType is 20 characters, narrower than every other text column here except the
        ' two 10-character ones.
        Try
            strTableName = "PaymoverResponsesSS"

            CreateTable(strTableName)

            DateField(strTableName, "DateTimeStamp")
            NumericField(strTableName, "OrderID")
            ' A value longer than a column's size does not fit it. For example, an 11-character
            ' reference would not fit the 10-character PaymoverOrderID or ReferenceID.
            TextField(strTableName, "TransactionType", 20)
            TextField(strTableName, "PaymoverOrderID", 10)
            TextField(strTableName, "ResponseCode", 50)
            TextField(strTableName, "ResponseCodeText", 350)
            TextField(strTableName, "BankApprovalCode", 50)
            TextField(strTableName, "ReferenceID", 10)

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds PersonalVehiclesSr: two numeric customer columns, then description, identification
    ''' and equipment columns, almost all of them text.
    ''' </summary>
    Public Sub PersonalVehiclesSr()
        Try
            strTableName = "PersonalVehiclesSr"

            CreateTable(strTableName)

            ' OnlineCustID and CustomerID are two separate numeric columns on each vehicle row.
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "CustomerID")
            ' VehicleYear and ManufactureDate are 50-character text columns, not date or numeric
            ' ones.
            TextField(strTableName, "VehicleYear", 50)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            TextField(strTableName, "ManufactureDate", 50)
            TextField(strTableName, "BodyType", 50)
            TextField(strTableName, "Engine", 50)
            TextField(strTableName, "LicensePlate", 50)
            ' Mileage is numeric, unlike VehicleYear and ManufactureDate, which are stored as
            ' text.
            NumericField(strTableName, "Mileage")
            TextField(strTableName, "VIN", 50)
            ' YearMakeModel is 50 characters, the same size as VehicleYear, Make and Model each.
            ' The three at full length total 150, which would not fit this column.
            TextField(strTableName, "YearMakeModel", 50)
            MemoField(strTableName, "Notes")
            ' ImageName is a memo column here, unlike the 50-character ImageName in SrToolsMain.
            MemoField(strTableName, "ImageName")

            TextField(strTableName, "Transmission", 50)
            TextField(strTableName, "Color", 50)
            TextField(strTableName, "GVW", 50)
            TextField(strTableName, "Brakes", 50)
            TextField(strTableName, "Steering", 50)
            ' Both tire pressure columns are text of 5 characters, the narrowest text size in this
            ' module.
            TextField(strTableName, "TirePressureFront", 5)
            TextField(strTableName, "TirePressureRear", 5)
            ' AirConditioning is the only boolean column in this table.
            BooleanField(strTableName, "AirConditioning")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the repair order header: creation and closing dates, vehicle and mileage, currency
    ''' totals, status and flags.
    ''' </summary>
    Public Sub PersonalRepairsMainSr()
        Try
            strTableName = "PersonalRepairsMainSr"

            CreateTable(strTableName)

            DateField(strTableName, "CreationDateTime")
            ' ProjectName allows 300 characters, one of the widest text columns in this module.
            TextField(strTableName, "ProjectName", 300)
            NumericField(strTableName, "VehicleID")
            ' Previous and current mileage are stored as two numbers. A pair of 42000 and 42500
            ' implies 500 driven, but no column here holds that difference.
            NumericField(strTableName, "VehicleMileagePrevious")
            NumericField(strTableName, "VehicleMileageCurrent")
            ' The four section totals are each a separate currency column. Labor, parts, sublets
            ' and miscellaneous items are kept apart, not summed into one column.
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalMiscItems")
            MemoField(strTableName, "Notes")
            ' Closed is a boolean here, while the matching OrderClosed column in
            ' PersonalRepairsItemsSr goes through NumericField.
            BooleanField(strTableName, "Closed")

            ' TotalTotal is defined as its own currency column next to the four totals above. This
            ' routine does not derive it from them.
            CurrencyField(strTableName, "TotalTotal")
            TextField(strTableName, "RepairStatus", 50)
            MemoField(strTableName, "RepairStatusComments")
            NumericField(strTableName, "OrderNumber")
            BooleanField(strTableName, "Removed")
            ' ClosedDateTime is a separate date column from the Closed flag, and nothing here sets
            ' one from the other.
            DateField(strTableName, "ClosedDateTime")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the line items of a repair order: description, labor, pricing, quantity, closing
    ''' state and cost for each row.
    ''' </summary>
    Public Sub PersonalRepairsItemsSr()
        Try
            strTableName = "PersonalRepairsItemsSr"

            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            ' LaborHours goes through NumericField, the same call used for whole counts such as
            ' Qty.
            NumericField(strTableName, "LaborHours")
            ' SinglePrice and TotalPrice are separate currency columns. With Qty 3 and SinglePrice
            ' 10.00, a matching TotalPrice would be 30.00, but this routine does not enforce that.
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            ' NonInventoriedPart and OrderClosed are created as numeric columns, not through
            ' BooleanField.
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            ' Cost is created last, as a currency column, after DateClosed. A failure at any call
            ' above it skips it.
            CurrencyField(strTableName, "Cost")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds PersonalSymptomsSr with one Symptom per row. Several symptoms for one repair
    ''' therefore take several rows.
    ''' </summary>
    Public Sub PersonalSymptomsSr()
        Try
            strTableName = "PersonalSymptomsSr"

            CreateTable(strTableName)

            ' PersonalRepairsMainID is numeric, matching the numeric ID columns used elsewhere in
            ' this module.
            NumericField(strTableName, "PersonalRepairsMainID")
            TextField(strTableName, "Symptom", 100)

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' OrdersTimeTransactionsMainSe and OrdersTimeTransactionsMainSa have identical column lists. A
    ''' change to one list does not carry over to the other.
    ''' </summary>
    Public Sub OrdersTimeTransactionsMainSe()
        ' OrderID is the only column this routine adds through a field call.
        Try
            strTableName = "OrdersTimeTransactionsMainSe"

            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same single OrderID column as OrdersTimeTransactionsMainSe. The two routines only stay
    ''' matched if both are edited together.
    ''' </summary>
    Public Sub OrdersTimeTransactionsMainSa()
        Try
            strTableName = "OrdersTimeTransactionsMainSa"

            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds a two-column item table for time entries, with a text ItemID and a numeric Minutes.
    ''' </summary>
    Public Sub OrdersTimeTransactionsItemsSa()
        Try
            strTableName = "OrdersTimeTransactionsItemsSa"

            CreateTable(strTableName)

            ' ItemID is a 50-character text column, while OrderID in the matching main tables is
            ' numeric. OrdersTimeTransactionsItemsSe repeats this list.
            TextField(strTableName, "ItemID", 50)
            ' Minutes is the only duration column here. There is no Hours column, unlike
            ' SpTimeTransactions.
            NumericField(strTableName, "Minutes")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same two columns as OrdersTimeTransactionsItemsSa, with the same types and the ItemID size
    ''' of 50.
    ''' </summary>
    Public Sub OrdersTimeTransactionsItemsSe()
        Try
            strTableName = "OrdersTimeTransactionsItemsSe"

            CreateTable(strTableName)

            TextField(strTableName, "ItemID", 50)
            NumericField(strTableName, "Minutes")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Builds ExpensesSa: one row per expense with a date, a category, a name, an amount and notes.
    ''' </summary>
    Public Sub ExpensesSa()
        Try
            strTableName = "ExpensesSa"

            CreateTable(strTableName)

            DateField(strTableName, "DatePaid")
            TextField(strTableName, "Category", 50)
            ' ExpenseName allows 150 characters, three times the 50 allowed for Category.
            TextField(strTableName, "ExpenseName", 150)
            ' AmountPaid goes through CurrencyField, like the money columns of the purchase order
            ' and repair tables.
            CurrencyField(strTableName, "AmountPaid")
            MemoField(strTableName, "Notes")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

#Region "BarcodeServices"

    ''' <summary>
    ''' Builds RemindersMainSa: a text type, numeric customer and vehicle columns, a memo detail and
    ''' a dismissed flag.
    ''' </summary>
    Public Sub RemindersMainSa()
        Try
            strTableName = "RemindersMainSa"

            CreateTable(strTableName)

            ' ReminderType is 50-character text, so reminder kinds are stored as strings, not
            ' numeric codes.
            TextField(strTableName, "ReminderType", 50)
            NumericField(strTableName, "CustomerID")
            ' CustomerID and VehicleID are both numeric columns, so a single reminder row can
            ' carry both.
            NumericField(strTableName, "VehicleID")
            MemoField(strTableName, "Detail")
            ' Dismissed is the only boolean here. It is a separate column from AlarmWasDismissed
            ' in the appointment tables.
            BooleanField(strTableName, "Dismissed")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name _
                 & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

End Module
