' Declares a fixed set of tables and their columns for orders, gift certificates, postcards,
' providers, purchase orders and receivables, with one public Sub per table. Each Sub stores its
' table name in the shared strTableName and calls CreateTable with it. It then makes one
' DateField, NumericField, TextField, CurrencyField, BooleanField or MemoField call per column,
' always in the listed order; TextField also takes a length. No Sub here calls another, and each
' catches its own exceptions, so a failure stops only that table's remaining calls and is passed
' to LogError.
Partial Module modCheckTables


    ''' <summary>
    ''' OrdersMainAi makes 42 column calls. They match OrdersMainRh name for name, helper for helper
    ''' and length for length, but the two lists are written out separately, so a column added to
    ''' one is not added to the other.
    ''' </summary>
    Public Sub OrdersMainAi()
        Try
            ' strTableName is not declared in this Sub, so it is state shared outside it. Every
            ' Sub in this module overwrites it before use, and each helper call below receives it
            ' as its first argument.
            strTableName = "OrdersMainAi"

            ' Called before any column helper, and with the same name those helpers receive.
            CreateTable(strTableName)

            ' Columns are visited top to bottom. If any call throws, control jumps to the Catch
            ' and every column listed after it in this Sub is skipped for this run.
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerLastName", 50)
            NumericField(strTableName, "VehicleID")
            ' Both mileage readings are plain numeric columns beside the numeric VehicleID.
            ' Nothing in this Sub relates the previous value to the current one.
            NumericField(strTableName, "VehicleMileagePrevious")
            NumericField(strTableName, "VehicleMileageCurrent")
            TextField(strTableName, "YearMakeModel", 50)
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalJobPacks")
            CurrencyField(strTableName, "TotalMiscItems")
            CurrencyField(strTableName, "TotalFuelOil")
            ' MemoField gets no length argument, unlike TextField, so Notes has no size passed
            ' here.
            BooleanField(strTableName, "PrintNotes")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")
            TextField(strTableName, "OrderType", 50)
            BooleanField(strTableName, "Closed")
            ' The two tax amounts and TotalTotal are separate currency columns. This Sub only
            ' defines them; no total is computed here.
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            TextField(strTableName, "RepairStatus", 50)
            MemoField(strTableName, "RepairStatusComments")
            NumericField(strTableName, "OrderNumber")
            TextField(strTableName, "MiscItemName", 50)
            NumericField(strTableName, "LoyaltyPointsRedeemed")
            ' Here AppID is 20-character text, as in OrdersMainRh, LiveGiftCerts and
            ' ProvidersMainSc. The PurchaseOrdersItems and PurchaseOrdersMain tables create AppID
            ' through MemoField instead.
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "QuickBooksSynchronized")
            BooleanField(strTableName, "Removed")
            DateField(strTableName, "ClosedDateTime")
            BooleanField(strTableName, "VehicleGivenDirectlyToCustomer")
            BooleanField(strTableName, "ReturnReplacedParts")
            BooleanField(strTableName, "CallWhenworkComplete")
            ' The time columns go through DateField like the dates, so each in, due and done
            ' moment gets a date-typed time column next to its date column.
            DateField(strTableName, "VehicleInDate")
            DateField(strTableName, "VehicleInTime")
            DateField(strTableName, "VehicleDueDate")
            DateField(strTableName, "VehicleDueTime")
            DateField(strTableName, "VehicledoneDate")
            DateField(strTableName, "VehicleDoneTime")
        Catch ex As Exception
            ' For a failure with message M, this writes "modCheckTables: OrdersMainAi: M " with a
            ' trailing space. The exception is not rethrown, so the caller sees no error.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as OrdersMainAi. Only the table name stored in strTableName differs.
    ''' </summary>
    Public Sub OrdersMainRh()
        Try
            strTableName = "OrdersMainRh"

            CreateTable(strTableName)

            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerLastName", 50)
            NumericField(strTableName, "VehicleID")
            NumericField(strTableName, "VehicleMileagePrevious")
            NumericField(strTableName, "VehicleMileageCurrent")
            TextField(strTableName, "YearMakeModel", 50)
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalJobPacks")
            CurrencyField(strTableName, "TotalMiscItems")
            CurrencyField(strTableName, "TotalFuelOil")
            BooleanField(strTableName, "PrintNotes")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")
            TextField(strTableName, "OrderType", 50)
            BooleanField(strTableName, "Closed")
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            TextField(strTableName, "RepairStatus", 50)
            MemoField(strTableName, "RepairStatusComments")
            NumericField(strTableName, "OrderNumber")
            TextField(strTableName, "MiscItemName", 50)
            NumericField(strTableName, "LoyaltyPointsRedeemed")
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "QuickBooksSynchronized")
            BooleanField(strTableName, "Removed")
            DateField(strTableName, "ClosedDateTime")
            BooleanField(strTableName, "VehicleGivenDirectlyToCustomer")
            BooleanField(strTableName, "ReturnReplacedParts")
            BooleanField(strTableName, "CallWhenworkComplete")
            DateField(strTableName, "VehicleInDate")
            DateField(strTableName, "VehicleInTime")
            DateField(strTableName, "VehicleDueDate")
            DateField(strTableName, "VehicleDueTime")
            DateField(strTableName, "VehicledoneDate")
            DateField(strTableName, "VehicleDoneTime")
        Catch ex As Exception
            ' GetCurrentMethod().Name resolves to "OrdersMainRh" here, so this Catch line is
            ' identical in every Sub and still names the right table routine.
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' OrdersMainSd makes 31 column calls. It replaces the vehicle columns with JobID and JobTitle.
    ''' It also omits LoyaltyPointsRedeemed, AppID, VehicleGivenDirectlyToCustomer and the six in,
    ''' due and done date and time columns.
    ''' </summary>
    Public Sub OrdersMainSd()
        Try
            strTableName = "OrdersMainSd"

            CreateTable(strTableName)

            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerLastName", 50)
            ' JobTitle allows 75 characters, longer than the 50 used for YearMakeModel in the
            ' vehicle order tables.
            NumericField(strTableName, "JobID")
            TextField(strTableName, "JobTitle", 75)
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalJobPacks")
            CurrencyField(strTableName, "TotalMiscItems")
            CurrencyField(strTableName, "TotalFuelOil")
            BooleanField(strTableName, "PrintNotes")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")
            TextField(strTableName, "OrderType", 50)
            BooleanField(strTableName, "Closed")
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            TextField(strTableName, "RepairStatus", 50)
            MemoField(strTableName, "RepairStatusComments")
            NumericField(strTableName, "OrderNumber")
            TextField(strTableName, "MiscItemName", 50)
            ' QuickBooksSynchronized directly follows MiscItemName here because this table has no
            ' LoyaltyPointsRedeemed or AppID column.
            BooleanField(strTableName, "QuickBooksSynchronized")
            BooleanField(strTableName, "Removed")
            DateField(strTableName, "ClosedDateTime")
            BooleanField(strTableName, "ReturnReplacedParts")
            BooleanField(strTableName, "CallWhenworkComplete")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' LiveGiftCerts makes 11 column calls, mixing numeric, text and date columns.
    ''' </summary>
    Public Sub LiveGiftCerts()
        Try
            strTableName = "LiveGiftCerts"

            CreateTable(strTableName)

            TextField(strTableName, "ItemCode", 50)
            NumericField(strTableName, "CustomerID")
            DateField(strTableName, "DatePurchased")
            DateField(strTableName, "ExpireDate")
            NumericField(strTableName, "GiftCertNumber")
            TextField(strTableName, "ServiceItemCode", 50)
            ' Amount is created through NumericField, not CurrencyField as the money columns in
            ' the order tables are.
            NumericField(strTableName, "Amount")
            ' Used and Status are 10-character text columns rather than BooleanField, so their
            ' values are strings of at most that length.
            TextField(strTableName, "Used", 10)
            NumericField(strTableName, "TicketsMainID")
            TextField(strTableName, "AppID", 20)
            TextField(strTableName, "Status", 10)
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' OrdersSymptoms has just two columns: a numeric OrderID and a Symptom memo that takes no
    ''' length.
    ''' </summary>
    Public Sub OrdersSymptoms()
        Try
            strTableName = "OrdersSymptoms"
            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")
            MemoField(strTableName, "Symptom")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' PostCardsMain makes 13 column calls, all through TextField with a length of 50.
    ''' </summary>
    Public Sub PostCardsMain()
        Try
            strTableName = "PostCardsMain"

            CreateTable(strTableName)

            TextField(strTableName, "PostCardName", 50)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "Heading", 50)
            TextField(strTableName, "SubHeading", 50)
            TextField(strTableName, "DateRange", 50)
            ' The eight marketing lines are separate columns written out one by one. A ninth would
            ' need another TextField call, because no loop builds them.
            TextField(strTableName, "MarketingTextLine1", 50)
            TextField(strTableName, "MarketingTextLine2", 50)
            TextField(strTableName, "MarketingTextLine3", 50)
            TextField(strTableName, "MarketingTextLine4", 50)
            TextField(strTableName, "MarketingTextLine5", 50)
            TextField(strTableName, "MarketingTextLine6", 50)
            TextField(strTableName, "MarketingTextLine7", 50)
            TextField(strTableName, "MarketingTextLine8", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' ProvidersMainSc makes 7 column calls, including an appointment-notebook flag and a numeric
    ''' sort order.
    ''' </summary>
    Public Sub ProvidersMainSc()
        Try
            strTableName = "ProvidersMainSc"

            CreateTable(strTableName)

            TextField(strTableName, "ProviderName", 50)
            TextField(strTableName, "CellPhone", 50)
            TextField(strTableName, "Email", 50)
            BooleanField(strTableName, "IncludeInApptNotebookSc")
            NumericField(strTableName, "NotebookSortOrderSc")
            TextField(strTableName, "AppID", 20)
            ' ImageName goes through MemoField, so no length limit is passed, unlike the
            ' 50-character text columns above it.
            MemoField(strTableName, "ImageName")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' PurchaseOrdersItems makes 14 column calls. The first seven match PurchaseOrdersItemsSs
    ''' exactly.
    ''' </summary>
    Public Sub PurchaseOrdersItems()
        Try
            strTableName = "PurchaseOrdersItems"
            CreateTable(strTableName)
            NumericField(strTableName, "PurchaseOrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            ' Qty is numeric, while Cost, Tax1 and Tax2 are currency columns.
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "Cost")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            ' The line items form writes and reads these besides the columns above.
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            ' PartCondition is a numeric column; nothing here gives meaning to its values.
            NumericField(strTableName, "PartCondition")
            BooleanField(strTableName, "NoninventoriedPart")
            BooleanField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            ' AppID is created through MemoField here rather than as 20-character text.
            MemoField(strTableName, "AppID")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' PurchaseOrdersMain makes 11 column calls. The first ten match PurchaseOrdersMainSs; the last
    ''' is AppID instead of Processed.
    ''' </summary>
    Public Sub PurchaseOrdersMain()
        Try
            strTableName = "PurchaseOrdersMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "DateCreated")
            NumericField(strTableName, "SupplierID")
            TextField(strTableName, "SupplierName", 50)
            ' InvoiceNumber is a memo here, in PurchaseOrdersMainSs, PurchaseOrdersMainSa and
            ' PurchaseOrdersMainSe, so it holds text rather than a number.
            MemoField(strTableName, "InvoiceNumber")
            DateField(strTableName, "InvoiceDate")
            ' SubTotal, Tax1, Tax2 and Total are four independent currency columns. No relation
            ' between them is enforced in this Sub.
            CurrencyField(strTableName, "SubTotal")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            CurrencyField(strTableName, "Total")
            MemoField(strTableName, "AppID")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' PurchaseOrdersItemsSs stops after the tax columns. It has none of the price, condition,
    ''' closed or AppID columns of PurchaseOrdersItems.
    ''' </summary>
    Public Sub PurchaseOrdersItemsSs()
        Try
            strTableName = "PurchaseOrdersItemsSs"
            CreateTable(strTableName)
            NumericField(strTableName, "PurchaseOrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "Cost")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' PurchaseOrdersMainSs repeats the PurchaseOrdersMain columns up to Total, then adds a
    ''' Processed flag and no AppID.
    ''' </summary>
    Public Sub PurchaseOrdersMainSs()
        Try
            strTableName = "PurchaseOrdersMainSs"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "DateCreated")
            NumericField(strTableName, "SupplierID")
            TextField(strTableName, "SupplierName", 50)
            MemoField(strTableName, "InvoiceNumber")

            DateField(strTableName, "InvoiceDate")
            CurrencyField(strTableName, "SubTotal")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            CurrencyField(strTableName, "Total")
            BooleanField(strTableName, "Processed")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' PurchaseOrdersItemsSa and PurchaseOrdersItemsSe have identical column lists. Both point back
    ''' through PurchaseOrderMainID rather than the PurchaseOrderID used by the other item tables.
    ''' </summary>
    Public Sub PurchaseOrdersItemsSa()
        Try
            strTableName = "PurchaseOrdersItemsSa"
            CreateTable(strTableName)
            NumericField(strTableName, "PurchaseOrderMainID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "Qty")
            ' QtyReceived sits beside Qty as a second numeric quantity.
            NumericField(strTableName, "QtyReceived")
            ' Line cost is kept both as SingleCost and TotalCost. Neither is derived from the
            ' other here.
            CurrencyField(strTableName, "SingleCost")
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same nine columns as PurchaseOrdersItemsSa, under the table name PurchaseOrdersItemsSe.
    ''' </summary>
    Public Sub PurchaseOrdersItemsSe()
        Try
            strTableName = "PurchaseOrdersItemsSe"
            CreateTable(strTableName)
            NumericField(strTableName, "PurchaseOrderMainID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "QtyReceived")
            CurrencyField(strTableName, "SingleCost")
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")

        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' PurchaseOrdersMainSa makes 35 column calls, identical to PurchaseOrdersMainSe.
    ''' </summary>
    Public Sub PurchaseOrdersMainSa()
        Try
            strTableName = "PurchaseOrdersMainSa"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "OrderTitle", 250)
            DateField(strTableName, "PODate")
            NumericField(strTableName, "SupplierID")
            ' PONumber is numeric, while InvoiceNumber just below is a memo.
            NumericField(strTableName, "PONumber")
            MemoField(strTableName, "InvoiceNumber")
            DateField(strTableName, "InvoiceDate")
            CurrencyField(strTableName, "SubTotal")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            CurrencyField(strTableName, "Total")
            DateField(strTableName, "DeliverBy")
            TextField(strTableName, "ShipVia", 50)
            TextField(strTableName, "FOB", 50)
            ' The ship-to and bill-to blocks use the same lengths: 100 for name, street and city,
            ' 20 for state and postal code, and 50 for phone.
            TextField(strTableName, "ShipToName", 100)
            TextField(strTableName, "ShipToStreet", 100)
            TextField(strTableName, "ShipToCity", 100)
            TextField(strTableName, "ShipToState", 20)
            TextField(strTableName, "ShipToPostalCode", 20)
            TextField(strTableName, "ShipToPhone", 50)
            TextField(strTableName, "BillToName", 100)
            TextField(strTableName, "BillToStreet", 100)
            TextField(strTableName, "BillToCity", 100)
            TextField(strTableName, "BillToState", 20)
            TextField(strTableName, "BillToPostalCode", 20)
            ' The column name is passed exactly as spelled, lowercase first letter included.
            TextField(strTableName, "billToPhone", 50)
            TextField(strTableName, "Status", 10)
            ' The submitter and approver IDs are 100-character text rather than numeric columns.
            ' Each is followed by its own date column.
            TextField(strTableName, "SubmittedByEmployeeID", 100)
            DateField(strTableName, "DateSubmitted")
            TextField(strTableName, "ApprovedByEmployeeID", 100)
            DateField(strTableName, "DateApproved")
            MemoField(strTableName, "Notes")
            TextField(strTableName, "Reference", 250)
            TextField(strTableName, "AccountNumber", 50)
            ' Notes and Instructions are both memos, so neither has a length passed.
            MemoField(strTableName, "Instructions")
            TextField(strTableName, "Terms", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same 35 columns as PurchaseOrdersMainSa, under the table name PurchaseOrdersMainSe.
    ''' </summary>
    Public Sub PurchaseOrdersMainSe()
        Try
            strTableName = "PurchaseOrdersMainSe"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "OrderTitle", 250)
            DateField(strTableName, "PODate")
            NumericField(strTableName, "SupplierID")
            NumericField(strTableName, "PONumber")
            MemoField(strTableName, "InvoiceNumber")
            DateField(strTableName, "InvoiceDate")
            CurrencyField(strTableName, "SubTotal")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            CurrencyField(strTableName, "Total")
            DateField(strTableName, "DeliverBy")
            TextField(strTableName, "ShipVia", 50)
            TextField(strTableName, "FOB", 50)
            TextField(strTableName, "ShipToName", 100)
            TextField(strTableName, "ShipToStreet", 100)
            TextField(strTableName, "ShipToCity", 100)
            TextField(strTableName, "ShipToState", 20)
            TextField(strTableName, "ShipToPostalCode", 20)
            TextField(strTableName, "ShipToPhone", 50)
            TextField(strTableName, "BillToName", 100)
            TextField(strTableName, "BillToStreet", 100)
            TextField(strTableName, "BillToCity", 100)
            TextField(strTableName, "BillToState", 20)
            TextField(strTableName, "BillToPostalCode", 20)
            TextField(strTableName, "billToPhone", 50)
            TextField(strTableName, "Status", 10)
            TextField(strTableName, "SubmittedByEmployeeID", 100)
            DateField(strTableName, "DateSubmitted")
            TextField(strTableName, "ApprovedByEmployeeID", 100)
            DateField(strTableName, "DateApproved")
            MemoField(strTableName, "Notes")
            TextField(strTableName, "Reference", 250)
            TextField(strTableName, "AccountNumber", 50)
            MemoField(strTableName, "Instructions")
            TextField(strTableName, "Terms", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' ReceivablesMain makes 9 column calls and is the only receivables table here with no
    ''' ChangeNumericScale call.
    ''' </summary>
    Public Sub ReceivablesMain()
        Try
            strTableName = "ReceivablesMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "DateTimeEntered")
            ' CustomerID and OrderID are memos in this table, whereas ReceivablesMainSa,
            ' ReceivablesMainSe and ReceivablesMainSd create them through NumericField.
            MemoField(strTableName, "CustomerID")
            MemoField(strTableName, "OrderID")
            CurrencyField(strTableName, "AmountOwed")
            CurrencyField(strTableName, "AmountPaid")
            BooleanField(strTableName, "QuickBooksSynchronized")
            ' Upload and Uploaded are two separate flags.
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' ReceivablesMainSa and ReceivablesMainSe have identical lists of 12 column calls plus two
    ''' ChangeNumericScale calls.
    ''' </summary>
    Public Sub ReceivablesMainSa()
        Try
            strTableName = "ReceivablesMainSa"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "DateTimeEntered")
            NumericField(strTableName, "CustomerID")
            ' ChangeNumericScale always comes right after the NumericField call for the same
            ' column name. If NumericField for CustomerID throws, this call and every later column
            ' in the Sub are skipped.
            ChangeNumericScale(strTableName, "CustomerID")
            NumericField(strTableName, "OrderID")
            ChangeNumericScale(strTableName, "OrderID")
            ' TotalInvoiceAmount is an extra currency column alongside AmountOwed and AmountPaid.
            ' ReceivablesMain and ReceivablesMainSd do not have it.
            CurrencyField(strTableName, "TotalInvoiceAmount")
            CurrencyField(strTableName, "AmountOwed")
            CurrencyField(strTableName, "AmountPaid")
            BooleanField(strTableName, "QuickBooksSynchronized")
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same calls as ReceivablesMainSa, under the table name ReceivablesMainSe.
    ''' </summary>
    Public Sub ReceivablesMainSe()
        Try
            strTableName = "ReceivablesMainSe"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "DateTimeEntered")
            NumericField(strTableName, "CustomerID")
            ChangeNumericScale(strTableName, "CustomerID")
            NumericField(strTableName, "OrderID")
            ChangeNumericScale(strTableName, "OrderID")
            CurrencyField(strTableName, "TotalInvoiceAmount")
            CurrencyField(strTableName, "AmountOwed")
            CurrencyField(strTableName, "AmountPaid")
            BooleanField(strTableName, "QuickBooksSynchronized")
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch ex As Exception
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' ReceivablesMainSd keeps the numeric ID columns and their ChangeNumericScale calls. It drops
    ''' TotalInvoiceAmount, Upload and Uploaded.
    ''' </summary>
    Public Sub ReceivablesMainSd()
        Try
            strTableName = "ReceivablesMainSd"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "DateTimeEntered")
            NumericField(strTableName, "CustomerID")
            ChangeNumericScale(strTableName, "CustomerID")
            NumericField(strTableName, "OrderID")
            ChangeNumericScale(strTableName, "OrderID")
            CurrencyField(strTableName, "AmountOwed")
            CurrencyField(strTableName, "AmountPaid")
            BooleanField(strTableName, "QuickBooksSynchronized")
        Catch ex As Exception
            ' This Catch closes the last table Sub in the module and logs under the name
            ' "ReceivablesMainSd".
            LogError("modCheckTables: " & Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
End Module
