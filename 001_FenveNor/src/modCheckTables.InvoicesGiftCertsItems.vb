' Defines, one table per routine, the columns expected in a Compact Edition (SDF) database for
' invoices, invoice items, gift certificates, waiting lists, tips and item/inventory records. Each
' routine first writes its table name into the shared strTableName variable, calls CreateTable
' with it, and then calls typed column helpers (TextField, NumericField, CurrencyField, DateField,
' BooleanField, MemoField) with that name and a column name. The routines are independent of each
' other, so a caller can run any subset in any order. Every routine traps its own exceptions and
' passes them to LogError, so a failure in one table never stops a caller from going on to the
' next.
Option Explicit On

Imports System.Data.SqlServerCe
Imports System.Reflection

Partial Module modCheckTables

    ' Summary:        Contains a collection of functions used to Check and update a Compact Edition (SDF) database.

    Public Sub InvoicesMainOpenSe()

        ' The whole body sits in one Try block, so an exception from any helper call skips every
        ' column request after it in this routine. The error is logged, not rethrown.
        Try
            ' strTableName is module-level state shared by every routine in this module. It is
            ' overwritten at the start of each one, so two of these routines must not run at the
            ' same time against the same module.
            strTableName = "InvoicesMainOpenSe"
            ' CreateTable is called before any column helper, so the table exists by the time its
            ' columns are requested. Keep it first when adding a new table routine.
            CreateTable(strTableName)
            ' Unlike InvoicesMainSd and InvoicesMainAi, this table starts with an OnlineCustID
            ' column. It also carries the vehicle columns, the TTLFuelOil, TTLJobPacks and
            ' TTLShopMats totals, and PartCondition in its item section.
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "OrderID")
            ' Text columns pass an explicit width as the third argument. Most are 50, the combined
            ' city/state/postal-code columns are 100, and PaidText and AppID are 20.
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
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
            NumericField(strTableName, "VehicleID")
            TextField(strTableName, "YearMakeModel", 50)
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            ' Invoice-level totals, each prefixed TTL, use CurrencyField, while counts such as
            ' Mileage and Qty use NumericField.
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
            MemoField(strTableName, "Notes")
            ' From EstimatesInvoicesID onward the columns repeat the line-item layout of
            ' InvoicesItemsSd, so each row of this table can hold header and item data together.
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
            ' AppID (width 20) followed by the Upload and Uploaded booleans ends
            ' InvoicesMainOpenSe, InvoicesMainSd and InvoicesMainAi alike. Keeping the three in
            ' step makes the tables easier to compare.
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")

        Catch e As Exception
            ' The log text is built from the module name, the running method's name obtained
            ' through reflection, and the exception message. For example, a failure inside
            ' InvoicesMainSd with message "X" is logged as "modCheckTables: InvoicesMainSd: X "
            ' with a trailing space.
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Holds only line-item columns keyed by OrderID and EstimatesInvoicesID. Its column list
    ''' matches the item section of InvoicesMainOpenSe, including PartCondition, but it has no
    ''' AppID, Upload or Uploaded columns.
    ''' </summary>
    Public Sub InvoicesItemsSd()

        Try
            strTableName = "InvoicesItemsSd"
            CreateTable(strTableName)
            ' OrderID is the only column here that the invoice main tables also have in their
            ' header section, which makes it the shared key between items and headers.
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
            TextField(strTableName, "PartCondition", 50)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Differs from InvoicesMainOpenSe by having no OnlineCustID, vehicle columns, PartCondition,
    ''' or the FuelOil, JobPacks and ShopMats totals. In their place it has the JobID and JobTitle
    ''' pair.
    ''' </summary>
    Public Sub InvoicesMainSd()

        Try
            strTableName = "InvoicesMainSd"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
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
            ' The job columns take the position that the vehicle block occupies in
            ' InvoicesMainOpenSe and InvoicesMainAi.
            NumericField(strTableName, "JobID")
            TextField(strTableName, "JobTitle", 50)
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            ' The totals here stop at TTLMisc before the tax totals. TTLFuelOil, TTLJobPacks and
            ' TTLShopMats exist only in InvoicesMainOpenSe.
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            TextField(strTableName, "PaidText", 20)
            MemoField(strTableName, "Footer")
            BooleanField(strTableName, "PrintNotes")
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
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Combines the other two invoice layouts. It has the vehicle block of InvoicesMainOpenSe and
    ''' the JobID/JobTitle pair of InvoicesMainSd, with the shorter set of totals and no
    ''' PartCondition.
    ''' </summary>
    Public Sub InvoicesMainAi()

        Try
            strTableName = "InvoicesMainAi"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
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
            NumericField(strTableName, "VehicleID")
            TextField(strTableName, "YearMakeModel", 50)
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            ' JobID and JobTitle come straight after Mileage, so the vehicle block and the job
            ' block sit next to each other in the request order.
            NumericField(strTableName, "JobID")
            TextField(strTableName, "JobTitle", 50)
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
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Describes a gift certificate item: its code, name, category, expiry terms, linked service
    ''' item code, sale price and face value.
    ''' </summary>
    Public Sub GiftCertsMain()

        Try
            strTableName = "GiftCertsMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "GiftCertName", 50)
            TextField(strTableName, "Category", 50)
            ' ExpirationAmount is requested through NumericField here, while ItemsMain and
            ' ItemsMainSa request a column of the same name through CurrencyField.
            NumericField(strTableName, "ExpirationAmount")
            TextField(strTableName, "ExpirationType", 50)
            TextField(strTableName, "ServiceItemCode", 50)
            MemoField(strTableName, "Comments")
            ' Price and DollarAmount are separate currency columns, so the amount charged and the
            ' certificate value are stored independently.
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "DollarAmount")
            TextField(strTableName, "AppID", 20)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Records individual certificates. GiftCertItemCode refers to an item code as stored in
    ''' GiftCertsMain, and the numeric CustomerID and TicketsMainID columns link each certificate to
    ''' a customer and a ticket.
    ''' </summary>
    Public Sub GiftCerting()

        Try
            strTableName = "GiftCerting"
            CreateTable(strTableName)
            ' DatePurchased and Expires are both DateField columns. Any expiry calculation from
            ' the GiftCertsMain terms happens outside this routine, which only requests the
            ' columns.
            DateField(strTableName, "DatePurchased")
            TextField(strTableName, "GiftCertItemCode", 50)
            NumericField(strTableName, "GiftCertNumber")
            DateField(strTableName, "Expires")
            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "TicketsMainID")
            TextField(strTableName, "AppID", 20)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Queue entries with entry and service timestamps, the requested employee, the service, an
    ''' amount, and a Serviced flag.
    ''' </summary>
    Public Sub WaitingListMain()

        Try
            strTableName = "WaitingListMain"
            CreateTable(strTableName)
            DateField(strTableName, "DateTimeEntered")
            DateField(strTableName, "DateTimeServiced")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            NumericField(strTableName, "EmployeeRequestedID")
            NumericField(strTableName, "ServiceID")
            TextField(strTableName, "ServiceName", 50)
            ' Amount is requested through NumericField here, not CurrencyField, and unlike
            ' TipsMain no ChangeNumericScale call follows it.
            NumericField(strTableName, "Amount")
            BooleanField(strTableName, "Serviced")
            TextField(strTableName, "AppID", 20)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Requests exactly the same columns, in the same order and with the same widths, as
    ''' WaitingListMain, but under a separate table name. A column change meant for both tables has
    ''' to be made in both routines.
    ''' </summary>
    Public Sub SsResourceWaitingListMain()

        Try
            strTableName = "SsResourceWaitingListMain"
            CreateTable(strTableName)
            DateField(strTableName, "DateTimeEntered")
            DateField(strTableName, "DateTimeServiced")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            NumericField(strTableName, "EmployeeRequestedID")
            NumericField(strTableName, "ServiceID")
            TextField(strTableName, "ServiceName", 50)
            NumericField(strTableName, "Amount")
            BooleanField(strTableName, "Serviced")
            TextField(strTableName, "AppID", 20)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' A smaller record than the waiting-list tables. It uses DateTimeArrived instead of
    ''' DateTimeEntered and EmployeeID instead of EmployeeRequestedID, and it has no ServiceName,
    ''' Amount or Serviced columns.
    ''' </summary>
    Public Sub WaitingListInService()

        Try
            strTableName = "WaitingListInService"
            CreateTable(strTableName)
            DateField(strTableName, "DateTimeArrived")
            DateField(strTableName, "DateTimeServiced")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 50)
            NumericField(strTableName, "EmployeeID")
            NumericField(strTableName, "ServiceID")
            TextField(strTableName, "AppID", 20)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Tip records tied to a ticket, an employee and a customer, with a purchase date and an
    ''' amount.
    ''' </summary>
    Public Sub TipsMain()

        Try
            strTableName = "TipsMain"
            CreateTable(strTableName)
            DateField(strTableName, "DatePurchased")
            NumericField(strTableName, "TicketsMainID")
            NumericField(strTableName, "EmployeeID")
            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "Amount")
            ' ChangeNumericScale is called right after NumericField for the same column. The
            ' column is therefore requested first and then has its scale changed, and swapping the
            ' two calls would run the scale change before the column request in this routine.
            ChangeNumericScale(strTableName, "Amount")
            TextField(strTableName, "AppID", 20)
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' The widest item definition with five stock locations. It starts with the same leading
    ''' columns as GiftCertsMain, except that ExpirationAmount is a currency column here, and then
    ''' continues with pricing, markup, stock, supplier, location and scheduling columns.
    ''' </summary>
    Public Sub ItemsMain()

        Try
            strTableName = "ItemsMain"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "Category", 50)
            CurrencyField(strTableName, "ExpirationAmount")
            TextField(strTableName, "ExpirationType", 50)
            NumericField(strTableName, "ServiceProductCode")
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "DollarAmount")
            TextField(strTableName, "AppID", 20)
            TextField(strTableName, "OnlineCustID", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Brand", 50)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "SubCategory", 50)
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "NormalPrice")
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            DateField(strTableName, "DisplayOnline")
            DateField(strTableName, "MinQty")
            ' Five markup price columns, MarkUp1Price to MarkUp5Price, are requested in fixed
            ' order. ItemsMainSa adds matching percentage columns, but this table has none.
            CurrencyField(strTableName, "MarkUp1Price")
            CurrencyField(strTableName, "MarkUp2Price")
            CurrencyField(strTableName, "MarkUp3Price")
            CurrencyField(strTableName, "MarkUp4Price")
            CurrencyField(strTableName, "MarkUp5Price")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            MemoField(strTableName, "VendorID")
            NumericField(strTableName, "SupplierID")
            MemoField(strTableName, "ImageName")
            TextField(strTableName, "AppliesToMake", 50)
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            CurrencyField(strTableName, "CoreCharge")
            ' Location columns come in triples of shelf, quantity on hand and quantity
            ' back-ordered for Loc1 to Loc5. The shelf column's helper varies by location here:
            ' memo for Loc1, text for Loc3, and numeric for the others.
            MemoField(strTableName, "Loc1Shelf")
            NumericField(strTableName, "Loc1QtyOnHand")
            NumericField(strTableName, "Loc1QtyBackOrdered")
            NumericField(strTableName, "Loc2Shelf")
            NumericField(strTableName, "Loc2QtyOnHand")
            NumericField(strTableName, "Loc2QtyBackOrdered")
            TextField(strTableName, "Loc3Shelf", 50)
            NumericField(strTableName, "Loc3QtyOnHand")
            NumericField(strTableName, "Loc3QtyBackOrdered")
            NumericField(strTableName, "Loc4Shelf")
            NumericField(strTableName, "Loc4QtyOnHand")
            NumericField(strTableName, "Loc4QtyBackOrdered")
            NumericField(strTableName, "Loc5Shelf")
            NumericField(strTableName, "Loc5QtyOnHand")
            NumericField(strTableName, "Loc5QtyBackOrdered")
            ' The TotalQtyOhv, TotalQtyBo and TotalBackOrdered columns follow the location
            ' triples. Nothing in this routine fills them, because it only requests columns.
            NumericField(strTableName, "TotalQtyOhv")
            NumericField(strTableName, "TotalQtyBo")
            NumericField(strTableName, "TotalBackOrdered")
            NumericField(strTableName, "LastPurchaseDate")
            CurrencyField(strTableName, "Cost")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "EstimatedLaborHours")
            ' AppointmentsSsColor here corresponds to AppointmentsSaColor in ItemsMainSa. Each
            ' table gets only its own name.
            NumericField(strTableName, "AppointmentsSsColor")
            TextField(strTableName, "AppID", 20)
            ' OnlineDuration and the Upload/Uploaded pair close the table. ItemsMainSa ends the
            ' same way, apart from the extra CategoryID and markup percentage columns it adds
            ' after them.
            NumericField(strTableName, "OnlineDuration")
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch e As Exception
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' A reduced inventory layout with code, name, category, price, brand, stock levels, supplier,
    ''' image, tax flags, cost and notes. It has no location, markup or online columns.
    ''' </summary>
    Public Sub InventoryMainIM()

        Try
            strTableName = "InventoryMainIM"
            CreateTable(strTableName)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "Category", 50)
            CurrencyField(strTableName, "Price")
            TextField(strTableName, "Brand", 50)
            ' MinQty is requested through DateField here, as it is in ItemsMain, while ItemsMainSa
            ' requests it through NumericField.
            DateField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")
            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            CurrencyField(strTableName, "Cost")
            MemoField(strTableName, "Notes")


        Catch e As Exception
            ' Same logging pattern as the other routines. Column requests that completed before an
            ' exception are not undone here.
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Extends the ItemsMain layout with a second item code, five supplier IDs, ten stock locations
    ''' with text shelf columns, a scale change on EstimatedLaborHours, a category ID and five
    ''' markup percentages.
    ''' </summary>
    Public Sub ItemsMainSa()

        Try
            strTableName = "ItemsMainSa"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "ItemCode", 50)
            ' ItemCode2 is requested right after ItemCode and exists only in this table.
            TextField(strTableName, "ItemCode2", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "Category", 50)
            CurrencyField(strTableName, "ExpirationAmount")
            TextField(strTableName, "ExpirationType", 50)
            NumericField(strTableName, "ServiceProductCode")
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "DollarAmount")
            TextField(strTableName, "AppID", 20)
            TextField(strTableName, "OnlineCustID", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Brand", 50)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "SubCategory", 50)
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "NormalPrice")
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            DateField(strTableName, "DisplayOnline")
            NumericField(strTableName, "MinQty")
            CurrencyField(strTableName, "MarkUp1Price")
            CurrencyField(strTableName, "MarkUp2Price")
            CurrencyField(strTableName, "MarkUp3Price")
            CurrencyField(strTableName, "MarkUp4Price")
            CurrencyField(strTableName, "MarkUp5Price")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            MemoField(strTableName, "VendorID")
            NumericField(strTableName, "SupplierID")
            ' SupplierID2 to SupplierID5 follow SupplierID, so the table holds up to five supplier
            ' references per item, numbered 1 to 5.
            NumericField(strTableName, "SupplierID2")
            NumericField(strTableName, "SupplierID3")
            NumericField(strTableName, "SupplierID4")
            NumericField(strTableName, "SupplierID5")
            MemoField(strTableName, "ImageName")
            TextField(strTableName, "AppliesToMake", 50)
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            CurrencyField(strTableName, "CoreCharge")
            ' Every location from Loc1 to Loc10 uses the same triple: a text shelf of width 50,
            ' then numeric on-hand and back-ordered quantities. A new location would follow the
            ' same three calls after Loc10.
            TextField(strTableName, "Loc1Shelf", 50)
            NumericField(strTableName, "Loc1QtyOnHand")
            NumericField(strTableName, "Loc1QtyBackOrdered")
            TextField(strTableName, "Loc2Shelf", 50)
            NumericField(strTableName, "Loc2QtyOnHand")
            NumericField(strTableName, "Loc2QtyBackOrdered")
            TextField(strTableName, "Loc3Shelf", 50)
            NumericField(strTableName, "Loc3QtyOnHand")
            NumericField(strTableName, "Loc3QtyBackOrdered")
            TextField(strTableName, "Loc4Shelf", 50)
            NumericField(strTableName, "Loc4QtyOnHand")
            NumericField(strTableName, "Loc4QtyBackOrdered")
            TextField(strTableName, "Loc5Shelf", 50)
            NumericField(strTableName, "Loc5QtyOnHand")
            NumericField(strTableName, "Loc5QtyBackOrdered")
            TextField(strTableName, "Loc6Shelf", 50)
            NumericField(strTableName, "Loc6QtyOnHand")
            NumericField(strTableName, "Loc6QtyBackOrdered")
            TextField(strTableName, "Loc7Shelf", 50)
            NumericField(strTableName, "Loc7QtyOnHand")
            NumericField(strTableName, "Loc7QtyBackOrdered")
            TextField(strTableName, "Loc8Shelf", 50)
            NumericField(strTableName, "Loc8QtyOnHand")
            NumericField(strTableName, "Loc8QtyBackOrdered")
            TextField(strTableName, "Loc9Shelf", 50)
            NumericField(strTableName, "Loc9QtyOnHand")
            NumericField(strTableName, "Loc9QtyBackOrdered")
            TextField(strTableName, "Loc10Shelf", 50)
            NumericField(strTableName, "Loc10QtyOnHand")
            NumericField(strTableName, "Loc10QtyBackOrdered")
            NumericField(strTableName, "TotalQtyOhv")
            NumericField(strTableName, "TotalQtyBo")
            NumericField(strTableName, "TotalBackOrdered")
            NumericField(strTableName, "LastPurchaseDate")
            CurrencyField(strTableName, "Cost")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "EstimatedLaborHours")
            ' As in TipsMain, the scale change comes immediately after the column request for
            ' EstimatedLaborHours. It is the only scale change in the item tables.
            ChangeNumericScale(strTableName, "EstimatedLaborHours")
            NumericField(strTableName, "AppointmentsSaColor")
            NumericField(strTableName, "OnlineDuration")
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
            ' CategoryID and Markup1Percentage to Markup5Percentage are requested last. Their
            ' numbering matches the five MarkUpNPrice columns, so markup percentage N pairs with
            ' markup price N.
            NumericField(strTableName, "CategoryID")
            NumericField(strTableName, "Markup1Percentage")
            NumericField(strTableName, "Markup2Percentage")
            NumericField(strTableName, "Markup3Percentage")
            NumericField(strTableName, "Markup4Percentage")
            NumericField(strTableName, "Markup5Percentage")
        Catch e As Exception
            ' Same handler as every routine here. An exception partway through this long list
            ' leaves any columns after the failing call unrequested until the routine runs again.
            LogError("modCheckTables: " & MethodBase.GetCurrentMethod().Name & ": " & e.Message & " ")
        End Try

    End Sub

End Module
