' Declares the expected columns of nineteen tables, with one Public Sub per table. Each sub sets
' the shared strTableName, calls CreateTable with it, and then calls a typed helper (TextField,
' NumericField, DateField, CurrencyField, BooleanField or MemoField) once per column, passing that
' same name. strTableName is not declared inside the subs, so each routine overwrites it first,
' and every later helper call in that routine relies on it still holding this table's name. Each
' routine wraps all of its calls in one Try block, so an exception stops only that table's
' remaining column calls and is handed to LogError. None of these routines calls another.
Partial Module modCheckTables
#Region "Table Schema Declarations"

    ''' <summary>
    ''' Declares the vehicle table: identifying text columns, numeric Odometer and
    ''' PrimaryOperatorID, six DateField columns and a Notes memo. The column calls run in order
    ''' after CreateTable.
    ''' </summary>
    Public Sub FleetVehiclesMain()
        Try
            'if the table does not exist, create it
            strTableName = "FleetVehiclesMain"
            ' CreateTable comes before every column call because each of those calls is given this
            ' same table name.
            CreateTable(strTableName)
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "VehicleYear", 10)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            ' The size passed for YearMakeModel is 150, which is three times 50. The 200 passed
            ' for YearMakeModelUnitNumber adds the 50 passed for UnitNumber. Both sizes are above
            ' the 110 that VehicleYear (10), Make (50) and Model (50) add up to.
            TextField(strTableName, "YearMakeModel", 150)
            TextField(strTableName, "YearMakeModelUnitNumber", 200)
            TextField(strTableName, "BodyType", 50)
            NumericField(strTableName, "Odometer")
            TextField(strTableName, "OwnershipType", 50)
            TextField(strTableName, "TagNumber", 50)
            TextField(strTableName, "UnitNumber", 50)
            NumericField(strTableName, "PrimaryOperatorID")
            TextField(strTableName, "Location", 50)
            TextField(strTableName, "Department", 50)
            TextField(strTableName, "Category", 50)
            DateField(strTableName, "RegistrationDate")
            DateField(strTableName, "TransactionDate")
            DateField(strTableName, "InspectionDate")
            DateField(strTableName, "EmissionsDate")
            DateField(strTableName, "InsuranceDate")
            DateField(strTableName, "CustomDate")
            ' The four CustomField columns are generic text columns of size 50. Nothing in this
            ' routine fixes what they hold.
            TextField(strTableName, "CustomField1", 50)
            TextField(strTableName, "CustomField2", 50)
            TextField(strTableName, "CustomField3", 50)
            TextField(strTableName, "CustomField4", 50)
            MemoField(strTableName, "Notes")
        Catch e As Exception
            ' For a failure here the logged text reads "modCheckTables: FleetVehiclesMain: "
            ' followed by the exception message and a trailing space. GetCurrentMethod().Name
            ' returns the sub's name, and every sub in this module is named exactly after the
            ' table it sets, so the log line also tells which table failed.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares only two numeric columns, EmployeeID and ServiceID. SsEmployeesServiceExclusions
    ''' below declares the same pair under another table name.
    ''' </summary>
    Public Sub EmployeesServiceExclusions()
        Try
            'if the table does not exist, create it
            strTableName = "EmployeesServiceExclusions"
            CreateTable(strTableName)
            NumericField(strTableName, "EmployeeID")
            NumericField(strTableName, "ServiceID")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Has the same two columns as EmployeesServiceExclusions, so a column change meant for both
    ''' tables has to be made in both routines.
    ''' </summary>
    Public Sub SsEmployeesServiceExclusions()
        Try
            'if the table does not exist, create it
            strTableName = "SsEmployeesServiceExclusions"
            CreateTable(strTableName)
            NumericField(strTableName, "EmployeeID")
            NumericField(strTableName, "ServiceID")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares twenty text columns, each passed size 50 and named after a label such as Customer,
    ''' Invoice or Qty, plus InText, OutText, ViewHoursText and StatusText.
    ''' </summary>
    Public Sub SettingsLanguage()
        Try
            'if the table does not exist, create it
            strTableName = "SettingsLanguage"
            CreateTable(strTableName)
            TextField(strTableName, "Customer", 50)
            TextField(strTableName, "Description", 50)
            TextField(strTableName, "Estimate", 50)
            TextField(strTableName, "ExtPrice", 50)
            TextField(strTableName, "Hrs", 50)
            TextField(strTableName, "Invoice", 50)
            TextField(strTableName, "Price", 50)
            TextField(strTableName, "Qty", 50)
            TextField(strTableName, "Vehicle", 50)
            TextField(strTableName, "Labor", 50)
            TextField(strTableName, "Parts", 50)
            TextField(strTableName, "Packages", 50)
            TextField(strTableName, "SubTotal", 50)
            TextField(strTableName, "Total", 50)
            TextField(strTableName, "Sublets", 50)
            TextField(strTableName, "MiscItems", 50)
            TextField(strTableName, "InText", 50)
            TextField(strTableName, "OutText", 50)
            TextField(strTableName, "ViewHoursText", 50)
            TextField(strTableName, "StatusText", 50)
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the fuel log: numeric VehicleID and DriverID, the DateFueled date and the numeric
    ''' FuelAmount. Both PreviousOdometer and CurrentOdometer are numeric columns, so each row
    ''' carries two odometer readings.
    ''' </summary>
    Public Sub FuelLogMain()
        Try
            'if the table does not exist, create it
            strTableName = "FuelLogMain"
            CreateTable(strTableName)
            NumericField(strTableName, "VehicleID")
            DateField(strTableName, "DateFueled")
            NumericField(strTableName, "FuelAmount")
            NumericField(strTableName, "DriverID")
            ' Text sizes differ inside this table: Grade gets 20, Brand 50 and Dealer 75.
            TextField(strTableName, "Grade", 20)
            TextField(strTableName, "Brand", 50)
            TextField(strTableName, "Dealer", 75)
            NumericField(strTableName, "PreviousOdometer")
            NumericField(strTableName, "CurrentOdometer")
            MemoField(strTableName, "Notes")
        Catch e As Exception
            ' The column calls run one after another inside the Try. If, for example, DateField
            ' for DateFueled threw, VehicleID would already have been passed to NumericField, but
            ' FuelAmount through Notes would be skipped for this run.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Declares the work-order header: numeric OrderNumber and VehicleID, start and completion
    ''' dates, seven currency totals prefixed TTL (Labor, Parts, Misc, Discount, Tax1, Tax2, Total),
    ''' and the Warrantied and Closed flags.
    ''' </summary>
    Public Sub FleetMaintenanceMain()
        Try
            'if the table does not exist, create it
            strTableName = "FleetMaintenanceMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderNumber")
            NumericField(strTableName, "VehicleID")
            DateField(strTableName, "DateStarted")
            DateField(strTableName, "DateCompleted")
            TextField(strTableName, "ServicedBy", 75)
            ' Description is passed 250, well above the 75 for ServicedBy; longer text goes to the
            ' Details memo.
            TextField(strTableName, "Description", 250)
            MemoField(strTableName, "Details")
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLDiscount")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            BooleanField(strTableName, "Warrantied")
            BooleanField(strTableName, "Closed")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the item table. Its numeric FleetMaintenanceMainID column is named after the header
    ''' table above. Each item has LaborHours and Qty, SinglePrice and TotalPrice, its own Tax1 and
    ''' Tax2 currency columns and a Warrantied flag like the header.
    ''' </summary>
    Public Sub FleetMaintenanceItems()
        Try
            'if the table does not exist, create it
            strTableName = "FleetMaintenanceItems"
            CreateTable(strTableName)
            NumericField(strTableName, "FleetMaintenanceMainID")
            TextField(strTableName, "ItemType", 20)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "LaborHours")
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            MemoField(strTableName, "Notes")
            BooleanField(strTableName, "Warrantied")
            NumericField(strTableName, "SupplierID")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Declares CollectionName, a Notes memo and ten numbered Name text columns. SMCollections
    ''' below declares these same twelve columns in the same order.
    ''' </summary>
    Public Sub SMCollectionTemplates()
        Try
            'if the table does not exist, create it
            strTableName = "SMCollectionTemplates"
            CreateTable(strTableName)
            TextField(strTableName, "CollectionName", 50)
            MemoField(strTableName, "Notes")
            TextField(strTableName, "Name1", 50)
            TextField(strTableName, "Name2", 50)
            TextField(strTableName, "Name3", 50)
            TextField(strTableName, "Name4", 50)
            TextField(strTableName, "Name5", 50)
            TextField(strTableName, "Name6", 50)
            TextField(strTableName, "Name7", 50)
            TextField(strTableName, "Name8", 50)
            TextField(strTableName, "Name9", 50)
            TextField(strTableName, "Name10", 50)
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Has the same twelve columns as SMCollectionTemplates. The two lists only match because the
    ''' calls are repeated, so an edit to one routine does not carry over to the other.
    ''' </summary>
    Public Sub SMCollections()
        Try
            'if the table does not exist, create it
            strTableName = "SMCollections"
            CreateTable(strTableName)
            TextField(strTableName, "CollectionName", 50)
            MemoField(strTableName, "Notes")
            TextField(strTableName, "Name1", 50)
            TextField(strTableName, "Name2", 50)
            TextField(strTableName, "Name3", 50)
            TextField(strTableName, "Name4", 50)
            TextField(strTableName, "Name5", 50)
            TextField(strTableName, "Name6", 50)
            TextField(strTableName, "Name7", 50)
            TextField(strTableName, "Name8", 50)
            TextField(strTableName, "Name9", 50)
            TextField(strTableName, "Name10", 50)
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' The widest table in the module. It holds collection, vendor, purchase and value columns,
    ''' three note memos, ten numbered Image columns with a numeric MainImageNumber, and ten
    ''' numbered UserDefined columns.
    ''' </summary>
    Public Sub SMInventory()
        Try
            'if the table does not exist, create it
            strTableName = "SMInventory"
            CreateTable(strTableName)
            NumericField(strTableName, "CollectionID")
            TextField(strTableName, "CollectionType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "Category1", 50)
            NumericField(strTableName, "QuantityOnHand")
            TextField(strTableName, "Category2", 50)
            TextField(strTableName, "Category3", 50)
            DateField(strTableName, "DateEntered")
            NumericField(strTableName, "VendorID")
            TextField(strTableName, "VendorName", 50)
            TextField(strTableName, "Manufacturer", 50)
            TextField(strTableName, "Brand", 50)
            DateField(strTableName, "DatePurchased")
            ' Cost, TaxPaid, TotalValue, ShippingPaid and SellingPrice are all currency columns.
            ' Nothing in this routine computes one from another.
            CurrencyField(strTableName, "Cost")
            CurrencyField(strTableName, "TaxPaid")
            CurrencyField(strTableName, "TotalValue")
            CurrencyField(strTableName, "ShippingPaid")
            TextField(strTableName, "Condition", 50)
            NumericField(strTableName, "QuantityOnHand")
            TextField(strTableName, "Location", 50)
            CurrencyField(strTableName, "SellingPrice")
            MemoField(strTableName, "NotesMain")
            MemoField(strTableName, "Notes2")
            MemoField(strTableName, "Notes3")
            ' The ten Image columns are passed 255, while most other text columns in this table
            ' get 50.
            TextField(strTableName, "Image1", 255)
            TextField(strTableName, "Image2", 255)
            TextField(strTableName, "Image3", 255)
            TextField(strTableName, "Image4", 255)
            TextField(strTableName, "Image5", 255)
            TextField(strTableName, "Image6", 255)
            TextField(strTableName, "Image7", 255)
            TextField(strTableName, "Image8", 255)
            TextField(strTableName, "Image9", 255)
            TextField(strTableName, "Image10", 255)
            NumericField(strTableName, "MainImageNumber")
            ' UserDefined1 through UserDefined10 match, by number, the UserDefined1Name through
            ' UserDefined10Name columns declared in SettingsSM.
            TextField(strTableName, "UserDefined1", 50)
            TextField(strTableName, "UserDefined2", 50)
            TextField(strTableName, "UserDefined3", 50)
            TextField(strTableName, "UserDefined4", 50)
            TextField(strTableName, "UserDefined5", 50)
            TextField(strTableName, "UserDefined6", 50)
            TextField(strTableName, "UserDefined7", 50)
            TextField(strTableName, "UserDefined8", 50)
            TextField(strTableName, "UserDefined9", 50)
            TextField(strTableName, "UserDefined10", 50)
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares UserName, CollectionType and ten UserDefinedName columns, all passed size 50.
    ''' </summary>
    Public Sub SettingsSM()
        Try
            'if the table does not exist, create it
            strTableName = "SettingsSM"
            CreateTable(strTableName)
            TextField(strTableName, "UserName", 50)
            TextField(strTableName, "CollectionType", 50)
            TextField(strTableName, "UserDefined1Name", 50)
            TextField(strTableName, "UserDefined2Name", 50)
            TextField(strTableName, "UserDefined3Name", 50)
            TextField(strTableName, "UserDefined4Name", 50)
            TextField(strTableName, "UserDefined5Name", 50)
            TextField(strTableName, "UserDefined6Name", 50)
            TextField(strTableName, "UserDefined7Name", 50)
            TextField(strTableName, "UserDefined8Name", 50)
            TextField(strTableName, "UserDefined9Name", 50)
            TextField(strTableName, "UserDefined10Name", 50)
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares fifteen memo columns with short fixed names. Settings2Ps declares the same fifteen
    ''' in the same order, so the two stay alike only if both are edited together.
    ''' </summary>
    Public Sub Settings2Sm()
        Try
            'if the table does not exist, create it
            strTableName = "Settings2Sm"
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
            MemoField(strTableName, "G5817")
        Catch e As Exception
            ' A failure here skips only the memo columns not yet declared, and the error is logged
            ' under the name Settings2Sm.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the vendor table with eleven columns. ContactName and WebAddress are passed 100,
    ''' the other text columns 50, and Notes is a memo.
    ''' </summary>
    Public Sub SMVendors()
        Try
            'if the table does not exist, create it
            strTableName = "SMVendors"
            CreateTable(strTableName)
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "ContactName", 100)
            TextField(strTableName, "Street", 50)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "Country", 50)
            TextField(strTableName, "EmailAddress", 50)
            TextField(strTableName, "WebAddress", 100)
            TextField(strTableName, "Phone", 50)
            MemoField(strTableName, "Notes")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the same fifteen memo columns as Settings2Sm, in the same order, under the table
    ''' name Settings2Ps.
    ''' </summary>
    Public Sub Settings2Ps()
        Try
            'if the table does not exist, create it
            strTableName = "Settings2Ps"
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
            MemoField(strTableName, "G5817")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the item catalogue. Price, NormalPrice and SalePrice are currency columns next to
    ''' SaleStartDate and SaleEndDate. Tax1 and Tax2 are BooleanField columns here, while
    ''' SalesTicketsItemsPs and InvoiceMainPs declare the same names as currency.
    ''' </summary>
    Public Sub ItemsMainPs()
        Try
            'if the table does not exist, create it
            strTableName = "ItemsMainPs"
            CreateTable(strTableName)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "Brand", 50)
            TextField(strTableName, "ItemSize", 50)
            MemoField(strTableName, "Notes")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "NormalPrice")
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            NumericField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")
            ' ImageName is declared as a memo here, while SMInventory's image columns are text
            ' passed 255.
            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            CurrencyField(strTableName, "Cost")
            TextField(strTableName, "CurrentPricingType", 50)
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the ticket item table. Its numeric SalesTicketsMainID column is named after the
    ''' SalesTicketsMainPs table below. Each item has a Cost currency column beside SinglePrice and
    ''' TotalPrice, plus its own Tax1 and Tax2 amounts.
    ''' </summary>
    Public Sub SalesTicketsItemsPs()
        Try
            'if the table does not exist, create it
            strTableName = "SalesTicketsItemsPs"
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
        Catch e As Exception
            ' Like every routine here, the catch sends the failure to LogError under this sub's
            ' own name, SalesTicketsItemsPs.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the ticket header. CreationDateTime and ClosedDateTime use DateField, and Closed,
    ''' Removed, VoidOrder and QuickBooksSynchronized are booleans. Five currency totals are
    ''' declared, and two numeric employee ID columns sit beside CustomerID.
    ''' </summary>
    Public Sub SalesTicketsMainPs()
        Try
            'if the table does not exist, create it
            strTableName = "SalesTicketsMainPs"
            CreateTable(strTableName)
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            TextField(strTableName, "CustomerLastName", 50)
            ' TotalSale and TotalCost sit next to the Cost column declared for ticket items, but
            ' nothing here links or sums them.
            CurrencyField(strTableName, "TotalSale")
            CurrencyField(strTableName, "TotalCost")
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")
            BooleanField(strTableName, "Closed")
            DateField(strTableName, "ClosedDateTime")
            TextField(strTableName, "PaymentType", 50)
            TextField(strTableName, "CreditCardType", 50)
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            NumericField(strTableName, "OrderNumber")
            BooleanField(strTableName, "Removed")
            BooleanField(strTableName, "VoidOrder")
            MemoField(strTableName, "Notes")
            BooleanField(strTableName, "QuickBooksSynchronized")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a settings table: numeric CurrentInvoiceNumber, several boolean switches, and
    ''' ReceiptText, which is passed 100.
    ''' </summary>
    Public Sub SettingsPs()
        Try
            'if the table does not exist, create it
            strTableName = "SettingsPs"
            CreateTable(strTableName)
            NumericField(strTableName, "CurrentInvoiceNumber")
            BooleanField(strTableName, "PrintReceipts")
            BooleanField(strTableName, "PrintSalesTickets")
            BooleanField(strTableName, "PrintSalesTickets")
            TextField(strTableName, "ReceiptText", 100)
            BooleanField(strTableName, "UpdateInventory")
            BooleanField(strTableName, "AllowNonStockItems")
        Catch e As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares one table that holds business header text, TTL currency totals, a Footer memo,
    ''' Tax1Name and Tax2Name labels, and item columns (InvoiceID, ItemCode, ItemName, Qty,
    ''' SinglePrice, TotalPrice, Tax1, Tax2).
    ''' </summary>
    Public Sub InvoiceMainPs()
        Try
            'if the table does not exist, create it
            strTableName = "InvoiceMainPs"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "OrderNumber")
            DateField(strTableName, "PrintDate")
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "BusinessStreet", 50)
            ' BusinessCityStatePostalCode is passed 100, twice the 50 given to BusinessStreet and
            ' the other business text columns.
            TextField(strTableName, "BusinessCityStatePostalCode", 100)
            TextField(strTableName, "BusinessPhoneFax", 50)
            TextField(strTableName, "BusinessEmailAddress", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            CurrencyField(strTableName, "TTLSale")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            MemoField(strTableName, "Footer")
            ' Tax1Name and Tax2Name are text columns. The currency amounts with the matching
            ' number are TTLTax1 and TTLTax2 for totals, and Tax1 and Tax2 for items.
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            NumericField(strTableName, "InvoiceID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "Qty")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
        Catch e As Exception
            ' The exception stops at LogError and is not rethrown, so code that calls several of
            ' these routines in a row keeps going after one table fails.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try
    End Sub
#End Region
#Region "Helper Routines"

#End Region
End Module
