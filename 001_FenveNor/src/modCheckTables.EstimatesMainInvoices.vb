Partial Module modCheckTables

    ''' <summary>
    ''' Checks the estimate table used for printing. Header fields come first (order, business,
    ''' customer, vehicle or equipment, totals and taxes), then line-item fields, then upload flags.
    ''' </summary>
    Public Sub EstimatesMain()
        ' strTableName is a module-level variable, so it is assigned first and then passed to
        ' every call below as its first argument. After this Sub returns, it still holds
        ' "EstimatesMain" until another Sub in the module assigns its own table name.
        Try
            strTableName = "EstimatesMain"
            ' Every column call below shares one Try with this call. If it throws, none of them
            ' run for this table.
            CreateTable(strTableName)

            ' OnlineCustID and OrderID open the header block. Numeric, date, currency, memo and
            ' boolean calls take only a table and column name. TextField is the only helper here
            ' that is also given a length.
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            ' The TextField lengths used across this module are 20, 25, 50, 100 and 250. OrderType
            ' takes the common 50.
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            ' A 25-character text column kept alongside the PrintDate date column. EstimatesMainSd
            ' and InvoicesMainOpenSa have only PrintDate.
            TextField(strTableName, "DatePrinted", 25)
            ' Each Sub in this module that checks header columns makes exactly one DateField call,
            ' always for PrintDate.
            DateField(strTableName, "PrintDate")
            ' Tax1Name and Tax2Name form the same numbered pair as the TTLTax1 and TTLTax2 totals
            ' and the per-line Tax1 and Tax2 columns checked further down.
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            ' 100 characters where most text columns are 50, since city, state and postal code
            ' share one column.
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            ' CustomerID is a numeric column. The customer's name, street, city line, email and
            ' phone sit beside it in the same row as separate text columns.
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerStreet", 50)
            TextField(strTableName, "CustomerCityStatePostalCode", 100)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "CustomerPhone", 50)
            TextField(strTableName, "EmployeeName", 50)
            ' This table checks both VehicleID and EquipmentID. OpenInvoicesMainSa and
            ' InvoicesMainOpenSa check VehicleID but never EquipmentID.
            NumericField(strTableName, "VehicleID")
            NumericField(strTableName, "EquipmentID")
            TextField(strTableName, "YearMakeModel", 50)
            ' At 250 characters, EquipmentName is the widest text length passed anywhere in this
            ' module.
            TextField(strTableName, "EquipmentName", 250)
            TextField(strTableName, "VIN", 50)
            ' In this Sub, EIN sits between VIN and License. InvoicesMain checks the same column
            ' as its very last call, after the upload flags.
            TextField(strTableName, "EIN", 50)
            TextField(strTableName, "License", 50)
            ' Mileage goes through the same NumericField helper as the id columns, so nothing at
            ' this level separates a reading from an identifier.
            NumericField(strTableName, "Mileage")
            ' Ten currency totals run from TTLLabor to TTLTotal. EstimatesMainSd checks seven of
            ' them, dropping FuelOil, JobPacks and ShopMats.
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            CurrencyField(strTableName, "TTLFuelOil")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLJobPacks")
            CurrencyField(strTableName, "TTLShopMats")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            ' PaidText and AppID are the only columns in this module given a length of 20.
            TextField(strTableName, "PaidText", 20)
            ' Footer, Comments and Notes are the memo columns in this Sub. None of them is given a
            ' length.
            MemoField(strTableName, "Footer")
            ' PrintNotes is the only boolean in the header block. The Notes memo it sits beside is
            ' checked last in this Sub, while the invoice header Subs check Notes immediately
            ' after PrintNotes.
            BooleanField(strTableName, "PrintNotes")
            ' From here down the columns repeat InvoicesItems, with OrderID already checked above,
            ' followed by AppID, the two upload flags and Notes. Header and line-item fields sit
            ' in one table, so each row carries both.
            NumericField(strTableName, "EstimatesInvoicesID")
            ' ItemType, ItemCode and ItemName each take 50 characters, the same as in
            ' InvoicesItems and its four copies.
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            ' Qty and LaborHours both go through NumericField, so counts and hours are declared
            ' alike from here.
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "LaborHours")
            ' SinglePrice and TotalPrice are line-level amounts. They are checked independently of
            ' the TTL totals above, and no call here relates one to the other.
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            ' These per-line Tax1 and Tax2 columns are distinct from TTLTax1 and TTLTax2 in the
            ' header block. Both pairs exist in the same row.
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            MemoField(strTableName, "Comments")
            ' PartCondition ends the part copied from InvoicesItems. EstimatesMainSd has no such
            ' call, so its Comments column is followed directly by AppID.
            TextField(strTableName, "PartCondition", 50)
            TextField(strTableName, "AppID", 20)
            ' Upload and Uploaded are checked as two separate booleans rather than one state
            ' column. Every Sub in this module that checks one of them also checks the other.
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
            ' Notes as the final call means it is the first column to go unchecked if anything
            ' earlier in the list throws.
            MemoField(strTableName, "Notes")

        Catch ex As Exception
            ' Any exception ends the Sub here, so columns listed after the failing call are never
            ' reached for this table. The caller still carries on. GetCurrentMethod names this
            ' Sub, whose name matches the table name, which gives a line such as "modCheckTables:
            ' EstimatesMain: <message> " with a trailing space.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as EstimatesMain but with JobID and JobTitle in place of the phone, employee,
    ''' vehicle and equipment columns. It has no DatePrinted, no FuelOil, JobPacks or ShopMats
    ''' totals, and no PartCondition.
    ''' </summary>
    Public Sub EstimatesMainSd()
        ' As in EstimatesMain, a single Try covers the assignment, CreateTable and every column
        ' call. A failure at CreateTable therefore skips the whole list.
        Try
            strTableName = "EstimatesMainSd"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            ' Without a DatePrinted column, PrintDate follows OrderNumber directly.
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerStreet", 50)
            TextField(strTableName, "CustomerCityStatePostalCode", 100)
            ' CustomerEmail is the last customer column here. No CustomerPhone or EmployeeName
            ' call follows it.
            TextField(strTableName, "CustomerEmail", 50)
            ' Among the tables checked in this module, JobID and JobTitle appear only here.
            NumericField(strTableName, "JobID")
            ' JobTitle uses the common 50-character length.
            TextField(strTableName, "JobTitle", 50)
            ' Only seven totals are checked here. TTLMisc follows TTLSublets directly because
            ' there is no TTLFuelOil between them.
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            TextField(strTableName, "PaidText", 20)
            MemoField(strTableName, "Footer")
            BooleanField(strTableName, "PrintNotes")
            ' The line-item block starts here, the same as in EstimatesMain but without
            ' PartCondition.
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
            ' AppID follows Comments directly because this table has no PartCondition column.
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
            MemoField(strTableName, "Notes")

        Catch ex As Exception
            ' A failure here is logged as "modCheckTables: EstimatesMainSd: <message> ". The
            ' middle part comes from the running Sub's name, not from strTableName.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' SymptomName is the only column this Sub names for the table.
    ''' </summary>
    Public Sub InvoicesSymptoms()
        Try
            ' This table gets its own Try and log line even though it checks a single column. Any
            ' exception is therefore reported under InvoicesSymptoms and not under a neighbouring
            ' table.
            strTableName = "InvoicesSymptoms"
            CreateTable(strTableName)

            ' SymptomName is 50 characters and has no numeric key column checked alongside it.
            TextField(strTableName, "SymptomName", 50)

        Catch ex As Exception
            ' The log text here is "modCheckTables: InvoicesSymptoms: <message> ".
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' OpenInvoicesItemsSa, OpenInvoicesItemsSe, InvoicesItemsOpenSa and InvoicesItemsOpenSe check
    ''' the same thirteen columns with the same lengths. Each Sub lists them separately, so a column
    ''' added or resized here is not carried to the others.
    ''' </summary>
    Public Sub InvoicesItems()
        Try
            ' The literal assigned here and the Sub name happen to match. If the literal is
            ' changed, the log line in the Catch still shows "InvoicesItems", because it reads the
            ' method name.
            strTableName = "InvoicesItems"
            CreateTable(strTableName)

            ' OrderID and EstimatesInvoicesID lead this list. In the combined header tables the
            ' two are separated, with OrderID near the top and EstimatesInvoicesID opening the
            ' line-item block.
            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "EstimatesInvoicesID")
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            ' Qty and LaborHours are checked as numeric columns. Neither takes a length or
            ' precision argument here.
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            ' Comments is the only memo column in this table.
            MemoField(strTableName, "Comments")
            ' PartCondition closes the list. Any column added after it must be added to each of
            ' the four copies by hand to keep the tables alike.
            TextField(strTableName, "PartCondition", 50)

        Catch ex As Exception
            ' On failure this logs "modCheckTables: InvoicesItems: <message> ". Columns after the
            ' failing call are left unchecked for this table only.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Column list and lengths are identical to InvoicesItems.
    ''' </summary>
    Public Sub OpenInvoicesItemsSa()
        Try
            ' This table is checked independently of InvoicesItems. An exception there does not
            ' stop this Sub, and an exception here does not affect that table.
            strTableName = "OpenInvoicesItemsSa"
            CreateTable(strTableName)

            ' The thirteen calls from here to PartCondition mirror InvoicesItems one for one, in
            ' the same order.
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
            ' PartCondition is 50 characters here, as in InvoicesItems.
            TextField(strTableName, "PartCondition", 50)

        Catch ex As Exception
            ' The log prefix names OpenInvoicesItemsSa, which is how a failure can be told apart
            ' from the three other identical item tables.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Column list and lengths are identical to InvoicesItems.
    ''' </summary>
    Public Sub OpenInvoicesItemsSe()
        Try
            ' The Sa and Se copies differ only in the table name assigned here. Every column call
            ' that follows is the same.
            strTableName = "OpenInvoicesItemsSe"
            CreateTable(strTableName)

            ' As in the other item tables, OrderID is the first column checked after CreateTable.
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
            ' Ends with PartCondition, like the other three copies of the item list.
            TextField(strTableName, "PartCondition", 50)

        Catch ex As Exception
            ' Logged as "modCheckTables: OpenInvoicesItemsSe: <message> ".
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Column list and lengths are identical to InvoicesItems.
    ''' </summary>
    Public Sub InvoicesItemsOpenSa()
        Try
            ' The name reverses the word order of OpenInvoicesItemsSa, but it is a separate table
            ' with its own CreateTable call.
            strTableName = "InvoicesItemsOpenSa"
            CreateTable(strTableName)

            ' This list is the same thirteen columns as InvoicesItems.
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
            ' The last column checked for this table.
            TextField(strTableName, "PartCondition", 50)

        Catch ex As Exception
            ' Logged under InvoicesItemsOpenSa, taken from the Sub's own name.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Column list and lengths are identical to InvoicesItems.
    ''' </summary>
    Public Sub InvoicesItemsOpenSe()
        Try
            ' This is the fourth item table with the same column list. Only this literal
            ' distinguishes it from the others.
            strTableName = "InvoicesItemsOpenSe"
            CreateTable(strTableName)

            ' OrderID, then EstimatesInvoicesID, then the text, numeric, currency and memo
            ' columns, in the same order as InvoicesItems.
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
            ' PartCondition at 50 closes the item list.
            TextField(strTableName, "PartCondition", 50)

        Catch ex As Exception
            ' Logged as "modCheckTables: InvoicesItemsOpenSe: <message> ".
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the same column set as EstimatesMain, including EquipmentName at 250 characters. Only
    ''' the call order differs, with Notes before the line-item block and EIN last.
    ''' </summary>
    Public Sub InvoicesMain()
        Try
            ' The table name is assigned inside the Try, so even this step is covered by the Catch
            ' below.
            strTableName = "InvoicesMain"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            ' Like EstimatesMain, this table checks both the 25-character DatePrinted text and the
            ' PrintDate date column.
            TextField(strTableName, "DatePrinted", 25)
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerStreet", 50)
            TextField(strTableName, "CustomerCityStatePostalCode", 100)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "CustomerPhone", 50)
            TextField(strTableName, "EmployeeName", 50)
            NumericField(strTableName, "VehicleID")
            NumericField(strTableName, "EquipmentID")
            ' Here EquipmentName comes before YearMakeModel, the reverse of EstimatesMain. It
            ' keeps the same 250 length.
            TextField(strTableName, "EquipmentName", 250)
            TextField(strTableName, "YearMakeModel", 50)
            ' VIN is followed directly by License, because EIN is deferred to the end of this
            ' list.
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            CurrencyField(strTableName, "TTLFuelOil")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLJobPacks")
            CurrencyField(strTableName, "TTLShopMats")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            TextField(strTableName, "PaidText", 20)
            MemoField(strTableName, "Footer")
            BooleanField(strTableName, "PrintNotes")
            ' Notes is checked right after PrintNotes here. This places it before the line-item
            ' block rather than at the end, as in EstimatesMain.
            MemoField(strTableName, "Notes")
            ' The line-item block from EstimatesInvoicesID to PartCondition matches the one in
            ' EstimatesMain.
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
            TextField(strTableName, "PartCondition", 50)
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
            ' EIN is checked last, after Upload and Uploaded. A failure at any earlier call means
            ' it is never reached for this table.
            TextField(strTableName, "EIN", 50)

        Catch ex As Exception
            ' Logged as "modCheckTables: InvoicesMain: <message> ".
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same columns as InvoicesMain without EquipmentID, EquipmentName and EIN. OpenInvoicesMainSe
    ''' checks those three at the end of its list.
    ''' </summary>
    Public Sub OpenInvoicesMainSa()
        Try
            ' This Sub runs its own CreateTable, separate from InvoicesMain, even though most of
            ' the columns it checks are the same.
            strTableName = "OpenInvoicesMainSa"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            ' DatePrinted and PrintDate are both present here. InvoicesMainOpenSa checks only
            ' PrintDate.
            TextField(strTableName, "DatePrinted", 25)
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerStreet", 50)
            TextField(strTableName, "CustomerCityStatePostalCode", 100)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "CustomerPhone", 50)
            ' EmployeeName is present here. InvoicesMainOpenSa stops the customer block at
            ' CustomerEmail.
            TextField(strTableName, "EmployeeName", 50)
            ' VehicleID is checked without EquipmentID. YearMakeModel follows directly.
            NumericField(strTableName, "VehicleID")
            TextField(strTableName, "YearMakeModel", 50)
            TextField(strTableName, "VIN", 50)
            ' License follows VIN with no EIN, since this table never checks EIN.
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            CurrencyField(strTableName, "TTLFuelOil")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLJobPacks")
            CurrencyField(strTableName, "TTLShopMats")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            TextField(strTableName, "PaidText", 20)
            MemoField(strTableName, "Footer")
            BooleanField(strTableName, "PrintNotes")
            ' Notes sits after PrintNotes, in the same place as in InvoicesMain.
            MemoField(strTableName, "Notes")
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
            TextField(strTableName, "PartCondition", 50)
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            ' The list ends at Uploaded. There is no trailing equipment or EIN block.
            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            ' Logged as "modCheckTables: OpenInvoicesMainSa: <message> ".
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same columns as OpenInvoicesMainSa, plus EquipmentID, EquipmentName and EIN at the end.
    ''' </summary>
    Public Sub OpenInvoicesMainSe()
        Try
            ' Everything up to Uploaded repeats OpenInvoicesMainSa call for call. Only the three
            ' columns at the end differ.
            strTableName = "OpenInvoicesMainSe"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            TextField(strTableName, "DatePrinted", 25)
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerStreet", 50)
            TextField(strTableName, "CustomerCityStatePostalCode", 100)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "CustomerPhone", 50)
            TextField(strTableName, "EmployeeName", 50)
            ' VehicleID is followed by YearMakeModel here, just as in the Sa table. EquipmentID
            ' appears only at the end of this list.
            NumericField(strTableName, "VehicleID")
            TextField(strTableName, "YearMakeModel", 50)
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            CurrencyField(strTableName, "TTLFuelOil")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLJobPacks")
            CurrencyField(strTableName, "TTLShopMats")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            TextField(strTableName, "PaidText", 20)
            MemoField(strTableName, "Footer")
            BooleanField(strTableName, "PrintNotes")
            ' Notes follows PrintNotes here, as in the other invoice header tables.
            MemoField(strTableName, "Notes")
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
            TextField(strTableName, "PartCondition", 50)
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            ' Uploaded is the last column this table shares with OpenInvoicesMainSa.
            BooleanField(strTableName, "Uploaded")
            ' These three are checked after the Upload flags and exist only in the Se copy of the
            ' open-invoice header. EquipmentName is 50 characters here, against 250 in
            ' EstimatesMain and InvoicesMain.
            NumericField(strTableName, "EquipmentID")
            TextField(strTableName, "EquipmentName", 50)
            ' EIN is 50 characters, the same length it has in EstimatesMain and InvoicesMain.
            TextField(strTableName, "EIN", 50)

        Catch ex As Exception
            ' Logged as "modCheckTables: OpenInvoicesMainSe: <message> ". If EquipmentID or
            ' EquipmentName throws, EIN is not checked.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same columns as OpenInvoicesMainSa without DatePrinted, CustomerPhone and EmployeeName. Like
    ''' that table, it has no equipment columns or EIN.
    ''' </summary>
    Public Sub InvoicesMainOpenSa()
        Try
            ' This is a separate table from OpenInvoicesMainSa despite the similar name. It is
            ' created and checked on its own.
            strTableName = "InvoicesMainOpenSa"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            ' With no DatePrinted call, PrintDate follows OrderNumber directly, as in
            ' EstimatesMainSd.
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerStreet", 50)
            TextField(strTableName, "CustomerCityStatePostalCode", 100)
            ' CustomerEmail closes the customer block. There is no CustomerPhone or EmployeeName
            ' between it and VehicleID.
            TextField(strTableName, "CustomerEmail", 50)
            ' Only VehicleID is checked among the vehicle and equipment ids. This table has no
            ' EquipmentID, EquipmentName or EIN calls.
            NumericField(strTableName, "VehicleID")
            TextField(strTableName, "YearMakeModel", 50)
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            ' All ten header totals are present, including FuelOil, JobPacks and ShopMats.
            CurrencyField(strTableName, "TTLFuelOil")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLJobPacks")
            CurrencyField(strTableName, "TTLShopMats")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            TextField(strTableName, "PaidText", 20)
            MemoField(strTableName, "Footer")
            BooleanField(strTableName, "PrintNotes")
            ' Notes sits before the line-item block, as in the other invoice header tables.
            MemoField(strTableName, "Notes")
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
            TextField(strTableName, "PartCondition", 50)
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            ' Uploaded is the final call, so the list ends here as in OpenInvoicesMainSa.
            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            ' Logged as "modCheckTables: InvoicesMainOpenSa: <message> ".
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

End Module
