' Defines the column layouts of several estimate, invoice and loyalty-point tables. For each
' table, a routine makes one CreateTable call and then a fixed sequence of typed field calls.
' Every routine first stores its table name in the module-level strTableName, and all of its
' following calls receive that value, so a routine must finish before another one reassigns it.
' Six Main routines share a nearly identical header-plus-item column list, five Items routines
' share a short item column list, and two Ss routines describe loyalty points. Any exception
' inside a routine is caught and logged with the routine's name, which ends that routine without
' rethrowing.
Partial Module modCheckTables

#Region "CheckCreateTables"

    ''' <summary>
    ''' Builds EstimatesInvoicesMain as one flat layout that holds business, customer, vehicle and
    ''' totals header columns and the per-item columns in the same table. The Ai, Rh, Ba and Fo
    ''' routines below repeat this exact call sequence under their own table names, so a column
    ''' change here has to be copied into each of them to keep the tables alike.
    ''' </summary>
    Public Sub EstimatesInvoicesMain()
        ' The Try also covers CreateTable, so if creating the table throws, none of the field
        ' calls below run and only the log entry records it.
        Try
            ' strTableName is module-level state rather than a local, so after this routine
            ' returns it still holds "EstimatesInvoicesMain" until the next routine overwrites it,
            ' even if an exception ended this routine early.
            strTableName = "EstimatesInvoicesMain"
            ' The field calls come after CreateTable so that they are issued against the table
            ' this routine has just asked for, and every one of them passes the name held in
            ' strTableName rather than a literal.
            CreateTable(strTableName)

            ' The field calls run strictly in this order inside one Try block. If one throws, for
            ' example the TextField call for BusinessStreet, every call after it down to
            ' PartCondition is skipped and only the error is logged.
            NumericField(strTableName, "OrderID")
            ' Only TextField takes a width argument. Most text columns here get 50, while
            ' BusinessCityStatePostalCode and CustomerName get 100 and CustomerCityStatePostalCode
            ' gets 255.
            TextField(strTableName, "OrderType", 50)
            NumericField(strTableName, "OrderNumber")
            ' PrintDate is the only DateField in the Main layout; every other column is created as
            ' text, numeric, currency or memo.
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
            ' At 255, this is the widest text column in the file, compared with 100 for the
            ' matching business column above.
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "BusinessWebsite", 50)
            ' VehicleID, like OrderID and CustomerID, is created by NumericField with no size
            ' argument, so every numeric column in this file gets whatever type that helper
            ' chooses.
            NumericField(strTableName, "VehicleID")
            TextField(strTableName, "YearMakeModel", 50)
            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "License", 50)
            NumericField(strTableName, "Mileage")
            ' Nine currency totals follow in a fixed sequence from TTLLabor to TTLTotal. TTLTax1
            ' and TTLTax2 sit alongside the Tax1Name and Tax2Name text columns added after Footer,
            ' and this routine only declares them without computing any total.
            CurrencyField(strTableName, "TTLLabor")
            CurrencyField(strTableName, "TTLParts")
            CurrencyField(strTableName, "TTLSublets")
            CurrencyField(strTableName, "TTLFuelOil")
            CurrencyField(strTableName, "TTLMisc")
            CurrencyField(strTableName, "TTLSale")
            CurrencyField(strTableName, "TTLTax1")
            CurrencyField(strTableName, "TTLTax2")
            CurrencyField(strTableName, "TTLTotal")
            ' Footer, PrintNotes and Comments are the memo columns of this layout. MemoField takes
            ' no width, unlike the text columns around them.
            MemoField(strTableName, "Footer")
            TextField(strTableName, "Tax1Name", 50)
            TextField(strTableName, "Tax2Name", 50)
            TextField(strTableName, "PaidText", 50)
            MemoField(strTableName, "PrintNotes")
            ' AppID is stored as text of width 50, not through NumericField like the ID columns
            ' that follow it.
            TextField(strTableName, "AppID", 50)
            ' From EstimatesInvoicesID down to PartCondition the columns match the item list built
            ' by the Items routines, with InvoiceID as the one extra column. A change to an item
            ' column in one group is not carried to the other automatically.
            NumericField(strTableName, "EstimatesInvoicesID")
            NumericField(strTableName, "InvoiceID")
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
        Catch ex As Exception
            ' Builds the log text from the module name, the running method's name found by
            ' reflection and the exception message, giving for example "modCheckTables:
            ' EstimatesInvoicesMain: <message> " with a trailing space. The exception is not
            ' rethrown, so the caller gets no signal that this table may be incomplete.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same column sequence as EstimatesInvoicesMain against EstimatesInvoicesMainAi;
    ''' only the table name string differs.
    ''' </summary>
    Public Sub EstimatesInvoicesMainAi()
        Try
            ' Overwrites the shared strTableName value left by whichever routine ran before, so
            ' the calls below act on the Ai table.
            strTableName = "EstimatesInvoicesMainAi"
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
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "BusinessWebsite", 50)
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
            NumericField(strTableName, "InvoiceID")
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
        Catch ex As Exception
            ' Reflection reports EstimatesInvoicesMainAi here, so the log line names this routine
            ' even though the catch text is identical to the one above.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same column sequence as EstimatesInvoicesMain against EstimatesInvoicesMainRh,
    ''' with only the table name changed.
    ''' </summary>
    Public Sub EstimatesInvoicesMainRh()
        Try
            strTableName = "EstimatesInvoicesMainRh"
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
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "BusinessWebsite", 50)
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
            NumericField(strTableName, "InvoiceID")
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
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the shared Main layout, but between CustomerEmail and VehicleID it adds an
    ''' EmployeeName text column of width 50, which none of the other Main tables in this file have.
    ''' </summary>
    Public Sub EstimatesInvoicesMainSs()
        Try
            strTableName = "EstimatesInvoicesMainSs"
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
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            ' Because calls run in order, a failure at or before this call leaves EmployeeName,
            ' VehicleID and every later column off this table.
            TextField(strTableName, "EmployeeName", 50)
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
            NumericField(strTableName, "InvoiceID")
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
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same column sequence as EstimatesInvoicesMain against EstimatesInvoicesMainBa,
    ''' with only the table name changed.
    ''' </summary>
    Public Sub EstimatesInvoicesMainBa()
        Try
            strTableName = "EstimatesInvoicesMainBa"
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
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "BusinessWebsite", 50)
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
            NumericField(strTableName, "InvoiceID")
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
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same column sequence as EstimatesInvoicesMain against EstimatesInvoicesMainFo,
    ''' with only the table name changed.
    ''' </summary>
    Public Sub EstimatesInvoicesMainFo()
        Try
            strTableName = "EstimatesInvoicesMainFo"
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
            TextField(strTableName, "CustomerCityStatePostalCode", 255)
            TextField(strTableName, "CustomerEmail", 50)
            TextField(strTableName, "BusinessWebsite", 50)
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
            NumericField(strTableName, "InvoiceID")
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
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the standalone item table with thirteen field calls: OrderID and EstimatesInvoicesID,
    ''' then the eleven item columns from ItemType to PartCondition that the Main layouts also
    ''' carry. It has no header, customer, vehicle or totals columns.
    ''' </summary>
    Public Sub EstimatesInvoicesItems()
        Try
            strTableName = "EstimatesInvoicesItems"
            CreateTable(strTableName)

            ' OrderID and EstimatesInvoicesID are the only numeric ID columns here; unlike the
            ' Main layouts, no InvoiceID column is created.
            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "EstimatesInvoicesID")
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "LaborHours")
            ' SinglePrice and TotalPrice are separate currency columns, and nothing in this
            ' routine derives one from the other. A row with Qty 2 and SinglePrice 15.00 gets its
            ' TotalPrice only from whatever value is written into it.
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Creates the item table for the Ai group under the exact name "InvoicesItemsAi", without the
    ''' Estimates prefix the other item tables use, so code that opens it must use that spelling.
    ''' </summary>
    Public Sub InvoicesItemsAi()
        Try
            ' The same thirteen field calls as EstimatesInvoicesItems follow, in the same order.
            strTableName = "InvoicesItemsAi"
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
            TextField(strTableName, "PartCondition", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same thirteen field calls as EstimatesInvoicesItems, in the same order, against
    ''' EstimatesInvoicesItemsSs. It does not add EmployeeName as the Ss Main layout does.
    ''' </summary>
    Public Sub EstimatesInvoicesItemsSs()
        Try
            strTableName = "EstimatesInvoicesItemsSs"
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
            TextField(strTableName, "PartCondition", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same thirteen field calls as EstimatesInvoicesItems against
    ''' EstimatesInvoicesItemsBa, with only the table name changed.
    ''' </summary>
    Public Sub EstimatesInvoicesItemsBa()
        Try
            strTableName = "EstimatesInvoicesItemsBa"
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
            TextField(strTableName, "PartCondition", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Issues the same thirteen field calls as EstimatesInvoicesItems against
    ''' EstimatesInvoicesItemsFo, with only the table name changed.
    ''' </summary>
    Public Sub EstimatesInvoicesItemsFo()
        Try
            strTableName = "EstimatesInvoicesItemsFo"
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
            TextField(strTableName, "PartCondition", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Defines eight columns: three numeric identifiers (CustomerID, SalesTicketsMainID and
    ''' ReceiptNumber), the award date and time, points awarded and points redeemed, and an expiry
    ''' date.
    ''' </summary>
    Public Sub LoyaltyPointsMainSs()
        Try
            strTableName = "LoyaltyPointsMainSs"
            CreateTable(strTableName)

            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "SalesTicketsMainID")
            NumericField(strTableName, "ReceiptNumber")
            ' DateAwarded uses DateField, but the time of the award is kept in a separate column.
            DateField(strTableName, "DateAwarded")
            ' TimeAwarded is a 50-character text column, so time of day is stored as a string
            ' apart from DateAwarded rather than as a date/time value.
            TextField(strTableName, "TimeAwarded", 50)
            ' PointsAwarded and PointsRedeemed are separate numeric columns in the same table;
            ' this routine does not compute any balance from them.
            NumericField(strTableName, "PointsAwarded")
            NumericField(strTableName, "PointsRedeemed")
            ' ExpireDate is its own DateField column, so this table definition stores expiry as a
            ' date rather than deriving it from DateAwarded.
            DateField(strTableName, "ExpireDate")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Defines a four-column redemption table for the Ss group. CustomerID and SalesTicketsMainID
    ''' are its numeric identifiers, and unlike LoyaltyPointsMainSs it has no receipt, time-of-day
    ''' or expiry column.
    ''' </summary>
    Public Sub LoyaltyPointsRedeemedSs()
        Try
            strTableName = "LoyaltyPointsRedeemedSs"
            CreateTable(strTableName)

            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "SalesTicketsMainID")
            ' DateRedeemed is the only date column here, and no text time column accompanies it as
            ' TimeAwarded does in LoyaltyPointsMainSs.
            DateField(strTableName, "DateRedeemed")
            NumericField(strTableName, "PointsRedeemed")
        Catch ex As Exception
            ' As in every routine of this file, a failure is only logged. If CreateTable succeeded
            ' and a later field call threw, the table is left with just the columns added before
            ' the failing call.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

End Module
