' Defines the columns of a set of tables, one routine per table: tanning packages and beds, staff
' time clocks, appointments, jobs, vehicles, fuel logs, sales tickets, estimates and invoices,
' symptoms, vehicle makes and settings. Each routine puts its table name into the shared module
' variable strTableName, calls CreateTable with it, then calls one typed helper per column in a
' fixed order. The helpers are TextField, NumericField, NumericDecimalField, MemoField,
' CurrencyField, DateField and BooleanField. Every call reads that one shared variable, so
' overlapping runs of these routines would mix table names. An exception ends only the routine it
' occurs in, and it is handed to LogError rather than passed to the caller.
Imports System.Data.SqlServerCe
Imports System.Reflection

Partial Module modCheckTables

#Region "Declarations"

#End Region

    ''' <summary>
    ''' Package catalogue. It holds an item code and name, category and service IDs, a package type
    ''' text, tan and month limits, and a set of price columns with a sale window.
    ''' </summary>
    Sub TanningPackagesSt()
        Try
            strTableName = "TanningPackagesSt"

            CreateTable(strTableName)

            ' The third argument of TextField is the length; both the code and the name get 50
            ' here.
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "PackageName", 50)

            'Category = Tanning, ID = 2
            NumericField(strTableName, "CategoryID")
            'Packages = ID - 7
            NumericField(strTableName, "TanningServiceID")
            '30 Day Expires, Fixed Time Expires
            TextField(strTableName, "PackageType", 20)
            MemoField(strTableName, "Notes")
            'For Unlimited, this will be NULL
            NumericField(strTableName, "NumberOfTans")
            'For Fixed Days, this will be NULL
            NumericField(strTableName, "NumberOfMonths")

            ' Price is kept next to separate NormalPrice and SalePrice columns. The only two date
            ' columns in this table, SaleStartDate and SaleEndDate, follow them.
            CurrencyField(strTableName, "Price")
            'In case of Sale
            CurrencyField(strTableName, "NormalPrice")
            'In case of Sale
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            ' Tax1 and Tax2 are booleans in this table. SalesTicketsItemsSd and
            ' EstimatesInvoicesItemsSd create the same names as currency columns, so the type of
            ' these names differs from table to table.
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            CurrencyField(strTableName, "Cost")
            NumericField(strTableName, "Duration")

        Catch ex As Exception
            ' GetCurrentMethod().Name returns this routine's own name. A failure is therefore
            ' logged as "modCheckTables: TanningPackagesSt: " plus the exception message and a
            ' trailing space. Column calls after the one that failed are not reached.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' One row per package held by a customer. It has the customer and package IDs, the date the
    ''' row was recorded, a tan allowance with a running usage count, a month count, start and
    ''' expiry dates, a ticket reference and a duration.
    ''' </summary>
    Sub LiveTanningPackagesSt()
        Try
            strTableName = "LiveTanningPackagesSt"

            CreateTable(strTableName)

            'This is the ID in the TanningPackagesSt table
            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "PackageID")

            'This determines how long the Service can be used from a single purchase.  
            '30 Days to Use table is not used even if a single purchase is for x tans or 
            'for x number of months.

            'Same TextField names as above
            TextField(strTableName, "PackageType", 20)

            'Date the transaction is recorded on the customer's record
            DateField(strTableName, "DateAdded")

            ' The allowance and the count of tans used are separate columns on the customer's row.
            ' Usage is therefore tracked per purchase, not on the package definition in
            ' TanningPackagesSt.
            NumericField(strTableName, "MaxNumberOfTans")
            NumericField(strTableName, "NumberOfTansUsed")
            NumericField(strTableName, "NumberOfMonths")

            ' Both dates are stored columns. Nothing in this schema derives DateExpires from
            ' DateStarted or NumberOfMonths.
            DateField(strTableName, "DateStarted")
            DateField(strTableName, "DateExpires")

            NumericField(strTableName, "TicketsMainID")

            NumericField(strTableName, "Duration")

        Catch ex As Exception
            ' Logged with the prefix "modCheckTables: LiveTanningPackagesSt: ".
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

''' <summary>
''' One row per bed. It holds two lamp-hour counters, an installation date, an elapsed time,
''' purchase price and date, a session count, notes and a NotebookSortOrder number.
''' </summary>
Sub TanningBedsSt()
        Try
            strTableName = "TanningBedsSt"

            CreateTable(strTableName)
            TextField(strTableName, "BedName", 50)
            NumericField(strTableName, "TotalLampHrs")
            DateField(strTableName, "InstallationDate")
            NumericField(strTableName, "ElapsedTime")
            CurrencyField(strTableName, "PurchasePrice")
            DateField(strTableName, "PurchaseDate")
            NumericField(strTableName, "NumberOfSessions")
            ' CurrentLampHrs is a separate column from TotalLampHrs, so the two counters are
            ' stored and updated independently.
            NumericField(strTableName, "CurrentLampHrs")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "NotebookSortOrder")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Time-clock table. SeTimeTransactions has exactly the same columns in the same order. Ss and
    ''' Sd drop the two order links at the end, and Sr also drops them and adds a Project text
    ''' column.
    ''' </summary>
    Sub SaTimeTransactions()
        Try
            strTableName = "SaTimeTransactions"

            CreateTable(strTableName)
            DateField(strTableName, "TransactionDate")
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "TimeIn")
            DateField(strTableName, "TimeOut")
            ' Hours and Minutes hold an elapsed span as two numbers next to TimeIn and TimeOut.
            ' For example, 8:00 to 16:45 splits into 8 hours and 45 minutes.
            NumericField(strTableName, "Hours")
            NumericField(strTableName, "Minutes")
            BooleanField(strTableName, "AdminModified")
            ' Two memo columns keep Notes apart from EmployeeNotes, and the AdminModified flag
            ' above is independent of both.
            MemoField(strTableName, "Notes")
            MemoField(strTableName, "EmployeeNotes")
            ' Among the time tables in this module, only Sa and Se get these two columns, which
            ' link an entry to an order and to an order line.
            NumericField(strTableName, "OrdersMainID")
            NumericField(strTableName, "OrdersItemsID")
        Catch ex As Exception
            ' A failure here is logged as "modCheckTables: SaTimeTransactions: " followed by the
            ' message, as in every routine in this module.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list and order as SaTimeTransactions; a change made to one routine is not
    ''' carried over to the other.
    ''' </summary>
    Sub SeTimeTransactions()
        Try
            strTableName = "SeTimeTransactions"

            CreateTable(strTableName)
            DateField(strTableName, "TransactionDate")
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "TimeIn")
            DateField(strTableName, "TimeOut")
            NumericField(strTableName, "Hours")
            NumericField(strTableName, "Minutes")
            BooleanField(strTableName, "AdminModified")
            MemoField(strTableName, "Notes")
            MemoField(strTableName, "EmployeeNotes")
            NumericField(strTableName, "OrdersMainID")
            NumericField(strTableName, "OrdersItemsID")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same as SaTimeTransactions minus OrdersMainID and OrdersItemsID.
    ''' </summary>
    Sub SsTimeTransactions()
        Try
            strTableName = "SsTimeTransactions"

            CreateTable(strTableName)
            DateField(strTableName, "TransactionDate")
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "TimeIn")
            DateField(strTableName, "TimeOut")
            NumericField(strTableName, "Hours")
            NumericField(strTableName, "Minutes")
            BooleanField(strTableName, "AdminModified")
            MemoField(strTableName, "Notes")
            MemoField(strTableName, "EmployeeNotes")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The only time table here with a Project column. It is 250-character text placed between
    ''' EmployeeID and TimeIn.
    ''' </summary>
    Sub SrTimeTransactions()
        Try
            strTableName = "SrTimeTransactions"

            CreateTable(strTableName)
            DateField(strTableName, "TransactionDate")
            NumericField(strTableName, "EmployeeID")
            TextField(strTableName, "Project", 250)
            DateField(strTableName, "TimeIn")
            DateField(strTableName, "TimeOut")
            NumericField(strTableName, "Hours")
            NumericField(strTableName, "Minutes")
            BooleanField(strTableName, "AdminModified")
            MemoField(strTableName, "Notes")
            MemoField(strTableName, "EmployeeNotes")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The widest table in this module. It holds an appointment's start, its customer and employee
    ''' text, status flags, reminder and alarm settings, job and category links, and up to five
    ''' services.
    ''' </summary>
    Sub SdAppointmentsMain()
        Try
            strTableName = "SdAppointmentsMain"

            CreateTable(strTableName)
            DateField(strTableName, "StartDate")
            ' StartTime is created with DateField like StartDate, so the time of day sits in its
            ' own date-typed column.
            DateField(strTableName, "StartTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "EmployeeName", 100)
            NumericField(strTableName, "CellColor")
            NumericField(strTableName, "Length")
            ' CheckedOut, CustomerInService, CustomerArrived, Deleted and NoShow are independent
            ' booleans. The schema itself places no rule on which of them can be set together.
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
            NumericField(strTableName, "JobID")
            ' Services are stored as five numbered ID and name pairs on the row, not as child
            ' rows, so one appointment holds at most five. Service5Name is created with MemoField,
            ' while names 1 to 4 are 50-character text.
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
            ' The alarm group is one 50-character text plus five flags, all kept per appointment.
            TextField(strTableName, "AlarmWindowText", 50)
            BooleanField(strTableName, "AlarmIsArmed")
            BooleanField(strTableName, "AlarmReminder")
            BooleanField(strTableName, "AlarmAllowOpen")
            BooleanField(strTableName, "AlarmAllowSnooze")
            BooleanField(strTableName, "AlarmWasDismissed")
            BooleanField(strTableName, "Uploaded")
            NumericField(strTableName, "WaitingListID")
            MemoField(strTableName, "ServiceDescription")
            NumericField(strTableName, "JobID")
            BooleanField(strTableName, "Dispatched")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' One row per job. It has start and completion dates, a customer, a title, an address in four
    ''' parts, a contact phone, notes and a Completed flag.
    ''' </summary>
    Sub JobsMainSd()
        Try
            strTableName = "JobsMainSd"

            CreateTable(strTableName)
            DateField(strTableName, "StartDate")
            DateField(strTableName, "CompletionDate")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "JobTitle", 50)
            TextField(strTableName, "Street", 75)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 20)
            TextField(strTableName, "ContactPhone", 20)
            MemoField(strTableName, "Notes")
            ' Completed is stored apart from CompletionDate, so the flag and the date are two
            ' separate values.
            BooleanField(strTableName, "Completed")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Each photo row carries both JobID and CustomerID. ImageName is a memo rather than
    ''' length-limited text, and PrimaryPhoto is a per-row flag.
    ''' </summary>
    Sub JobsPhotosSd()
        Try
            strTableName = "JobsPhotosSd"

            CreateTable(strTableName)
            TextField(strTableName, "Title", 100)
            NumericField(strTableName, "JobID")
            NumericField(strTableName, "CustomerID")
            MemoField(strTableName, "ImageName")
            DateField(strTableName, "DateTaken")
            MemoField(strTableName, "Notes")
            BooleanField(strTableName, "PrimaryPhoto")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same nine columns, in the same order, as SsTimeTransactions.
    ''' </summary>
    Sub SdTimeTransactions()
        Try
            strTableName = "SdTimeTransactions"

            CreateTable(strTableName)
            DateField(strTableName, "TransactionDate")
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "TimeIn")
            DateField(strTableName, "TimeOut")
            NumericField(strTableName, "Hours")
            NumericField(strTableName, "Minutes")
            BooleanField(strTableName, "AdminModified")
            MemoField(strTableName, "Notes")
            MemoField(strTableName, "EmployeeNotes")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

'Sd Tables
    Sub VehiclesMainSd()
        ' One row per vehicle. It holds identification text, purchase details, notes and insurance
        ' details.
        Try
            strTableName = "VehiclesMainSd"

            CreateTable(strTableName)
            TextField(strTableName, "VIN", 100)
            TextField(strTableName, "Year", 10)
            TextField(strTableName, "Make", 20)
            TextField(strTableName, "Model", 20)
            ' YearMakeModel is 70 characters, while Year, Make and Model together allow 10 + 20 +
            ' 20 = 50. A joined value with separators therefore fits in this column.
            TextField(strTableName, "YearMakeModel", 70)
            TextField(strTableName, "LicensePlate", 20)
            DateField(strTableName, "PurchaseDate")
            CurrencyField(strTableName, "PurchaseCost")
            ' Odometer columns in this module, here and in FuelLogSd, are created with
            ' NumericDecimalField; every other number uses NumericField.
            NumericDecimalField(strTableName, "OdometerAtPurchase")
            TextField(strTableName, "Vendor", 50)
            MemoField(strTableName, "Notes")
            DateField(strTableName, "InsuranceExpiration")
            TextField(strTableName, "InsuranceCompany", 50)
            TextField(strTableName, "InsurancePolicyNumber", 20)
            MemoField(strTableName, "InsuranceNotes")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Each fuel entry links a VehicleID and a JobID and also copies JobTitle as text. That text is
    ''' 75 characters here, wider than the 50 used for JobTitle in JobsMainSd.
    ''' </summary>
    Sub FuelLogSd()
        Try
            strTableName = "FuelLogSd"

            CreateTable(strTableName)
            NumericField(strTableName, "VehicleID")
            NumericField(strTableName, "JobID")
            TextField(strTableName, "JobTitle", 75)
            DateField(strTableName, "LogDate")
            ' Qty uses NumericField, while Odometer on the next line uses NumericDecimalField.
            NumericField(strTableName, "Qty")
            NumericDecimalField(strTableName, "Odometer")
            MemoField(strTableName, "Notes")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Dated notes attached to a job by JobID, each with a 50-character subject and a memo body.
    ''' </summary>
    Sub JobsNotesSd()
        Try
            strTableName = "JobsNotesSd"

            CreateTable(strTableName)
            DateField(strTableName, "DateEntered")
            NumericField(strTableName, "JobID")
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    Sub SalesTicketsItemsSd()
        Try
            strTableName = "SalesTicketsItemsSd"

            CreateTable(strTableName)
            'These are not in order of their creation necessarily...the first three may have been added later on
            NumericField(strTableName, "SalesTicketsMainID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)

            'Part, Labor, Sale - Part must use current prices (Set in StockItems), Labor must 
            'get hour price at time of Sale, Sale is a non-quantity discount that is applied 
            'to the item below (overrides labor price)
            TextField(strTableName, "ItemType", 50)
            'Price for single item.  For Qty, multiply by Qty
            CurrencyField(strTableName, "SinglePrice")
            'Price for total for this line
            CurrencyField(strTableName, "TotalPrice")
            'Labor comments, etc.
            MemoField(strTableName, "Comments")
            ' With SinglePrice 4.50 and Qty 3, the per-item rule noted above gives a TotalPrice of
            ' 13.50. Tax1 and Tax2 here are currency amounts for the line.
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "Qty")
            ' Cost is kept apart from SinglePrice and TotalPrice, so each line stores both what
            ' was charged and a cost figure.
            CurrencyField(strTableName, "Cost")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    Sub SalesTicketsMainSd()
        Try
            strTableName = "SalesTicketsMainSd"

            CreateTable(strTableName)
            ' Ticket header. It holds the creation time, customer ID and names, totals, up to two
            ' employees, the order type, closing state, taxes, order number and several status
            ' flags.
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerLastName", 50)

            'Totals are before Sale is entered
            'This should only contain the Part total
            CurrencyField(strTableName, "TotalParts")
            'This should only contain the Labor total
            CurrencyField(strTableName, "TotalServices")
            'This should include sum of above two plus Sale (Sale is a negative amount)
            CurrencyField(strTableName, "TotalCost")

            'These are IDs in the AuthorizedPersonnelSe table
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")

            'Invoice, Estimate, Quote, Return
            TextField(strTableName, "OrderType", 50)

            'Total with taxes are used for calculating cash drops in shift logs, so
            'that one order = one cash drop in register report.  May have to open up actual order 
            '(on older orders) to find out how much after the initial correction is made and deployed
            'and NULL and 0.00 values in the TotalTotal field are corrected
            BooleanField(strTableName, "Closed")
            DateField(strTableName, "ClosedDateTime")
            ' Under the notes above, TotalParts 100.00 plus TotalServices 60.00 plus a Sale of
            ' -10.00 gives a TotalCost of 150.00. Adding TotalTax1 9.00 and TotalTax2 3.00 then
            ' gives a TotalTotal of 162.00.
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            ' OrderNumber is a plain numeric column. The Removed flag below marks rows affected
            ' when an order number is edited.
            NumericField(strTableName, "OrderNumber")

            'To keep track of removed orders during an edit of the OrderNumber
            BooleanField(strTableName, "Removed")
            ' AppID here is 20 characters, while EstimatesInvoicesMainSd creates its AppID with
            ' 50.
            TextField(strTableName, "AppID", 20)
            ' VoidOrder and the synchronization flag after it are booleans independent of Closed
            ' and Removed.
            BooleanField(strTableName, "VoidOrder")
            BooleanField(strTableName, "QuickBooksSynchronized")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Line items for estimates and invoices, keyed by OrderID and EstimatesInvoicesID, the same
    ''' two numeric columns found on EstimatesInvoicesMainSd. Compared with SalesTicketsItemsSd, it
    ''' adds LaborHours and has no Cost column.
    ''' </summary>
    Sub EstimatesInvoicesItemsSd()
        Try
            strTableName = "EstimatesInvoicesItemsSd"

            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "EstimatesInvoicesID")
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            MemoField(strTableName, "Comments")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Header for an estimate or invoice. Business and customer names, addresses and contact text
    ''' are stored on the row next to CustomerID, together with a PrintDate, totals, tax labels and
    ''' footer text.
    ''' </summary>
    Sub EstimatesInvoicesMainSd()
        Try
            strTableName = "EstimatesInvoicesMainSd"

            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerStreet", 50)
            ' Customer city, state and postal code share one text column of 255 characters, while
            ' the business equivalent above is 100.
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            ' The TTL columns hold labor, parts, sale, the two taxes and the grand total as
            ' separate currency values. None of them is computed by the schema.
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSale")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            MemoField(strTableName, "Footer")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "PaidText", 50)
            MemoField(strTableName, "PrintNotes")
            TextField(strTableName, "AppID", 50)
            NumericField(strTableName, "EstimatesInvoicesID")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' A named symptom with a memo holding its detail.
    ''' </summary>
    Sub SymptomsMainSd()
        Try
            strTableName = "SymptomsMainSd"

            CreateTable(strTableName)
            TextField(strTableName, "SymptomName", 50)
            MemoField(strTableName, "Detail")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Make and model pairs, 50 characters each. VehicleMakesModelsRh below has exactly the same
    ''' two columns.
    ''' </summary>
    Sub VehicleMakesModelsAi()
        Try
            strTableName = "VehicleMakesModelsAi"
            CreateTable(strTableName)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    Sub VehicleMakesModelsRh()
        Try
            strTableName = "VehicleMakesModelsRh"

            CreateTable(strTableName)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Application settings. It has one 50-character text for the first day of the week and seven
    ''' boolean options covering display and employee scheduling features.
    ''' </summary>
    Sub SettingsAp()
        Try
            strTableName = "SettingsAp"

            CreateTable(strTableName)
            TextField(strTableName, "FirstDayOfWeek", 50)
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            BooleanField(strTableName, "AutoSizeColumns")
            BooleanField(strTableName, "UseEmployeeSchedule")
            BooleanField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeServiceExclusions")
            BooleanField(strTableName, "AllowViewPrintHours")
        Catch ex As Exception
            ' Logged as "modCheckTables: SettingsAp: " plus the message, like the other routines
            ' in this module.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & _
                     ": " & ex.Message & " ")
        End Try
    End Sub

End Module
