' Declares, table by table, the columns that the order line-item tables, the order header tables
' and two single-column lookup tables should have. Each public Sub first writes its table name
' into the shared strTableName variable and then calls CreateTable. After that it calls one field
' helper per column, in a fixed order, passing that same name. Every Sub wraps its calls in its
' own Try block, so an exception stops only that Sub's remaining calls and is then logged rather
' than raised. The Subs share no state except strTableName, so callers may run them in any order.
Partial Friend Module modCheckTables

#Region "Check Tables Part 5"

    ''' <summary>
    ''' Declares the base line-item table. It has five per-location quantity columns and an ApptID
    ''' column, and it is the one line-item table here with no ChangeNumericScale call.
    ''' </summary>
    Public Sub OrdersItems()
        Try
            ' strTableName is shared by every Sub, so it must be set before the helper calls
            ' below. After this Sub returns it still holds "OrdersItems" until another Sub
            ' replaces it.
            strTableName = "OrdersItems"
            ' CreateTable comes before any field helper, and each helper receives the same table
            ' name. If CreateTable throws, control jumps straight to the Catch and no column call
            ' is made for this table.
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            ' TextField takes a third argument for the column size, here 50. Numeric, currency,
            ' memo, date and Boolean helpers take only the table and column names.
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            ' Comments uses MemoField with no size argument, unlike the sized TextField columns
            ' around it. The same split appears in every line-item table below.
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            ' The LocNPartQty columns are numbered from 1. This table stops at Loc5, while the Se,
            ' Sa, Sr, Ai and Rh tables go on to Loc10.
            NumericField(strTableName, "Loc1PartQty")
            NumericField(strTableName, "Loc2PartQty")
            NumericField(strTableName, "Loc3PartQty")
            NumericField(strTableName, "Loc4PartQty")
            NumericField(strTableName, "Loc5PartQty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ' ApptID is the final call, so any exception raised by an earlier helper in this block
            ' means it is never reached.
            NumericField(strTableName, "ApptID")
        Catch ex As Exception
            ' The log text is built from a fixed prefix, the running method's name and the
            ' exception message. A failure here gives "modCheckTables: OrdersItems: " followed by
            ' the message and a trailing space.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a line-item table with the same leading columns as OrdersItems but no per-location
    ''' quantity columns and no ApptID. It ends with ChangeNumericScale on LaborHours.
    ''' </summary>
    Public Sub OrdersItemsSd()
        Try
            strTableName = "OrdersItemsSd"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            ' With no LocNPartQty calls, OrderClosed follows Qty directly in this table.
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ' ChangeNumericScale runs after every column call and names LaborHours, which
            ' NumericField declared earlier in this Sub. If any earlier call throws, this step is
            ' skipped.
            ChangeNumericScale(strTableName, "LaborHours")
        Catch ex As Exception
            ' GetCurrentMethod().Name yields "OrdersItemsSd" here, so each Sub's log line names
            ' the table it was working on without a hard-coded label.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a line-item table whose column list matches OrdersItemsSr, OrdersItemsAi and
    ''' OrdersItemsRh exactly: ten location quantities, then OrderClosed, DateClosed and Cost, then
    ''' the LaborHours scale change.
    ''' </summary>
    Public Sub OrdersItemsSe()
        Try
            strTableName = "OrdersItemsSe"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "Loc1PartQty")
            NumericField(strTableName, "Loc2PartQty")
            NumericField(strTableName, "Loc3PartQty")
            NumericField(strTableName, "Loc4PartQty")
            NumericField(strTableName, "Loc5PartQty")
            ' Loc6PartQty through Loc10PartQty extend the five location columns of OrdersItems to
            ' ten.
            NumericField(strTableName, "Loc6PartQty")
            NumericField(strTableName, "Loc7PartQty")
            NumericField(strTableName, "Loc8PartQty")
            NumericField(strTableName, "Loc9PartQty")
            NumericField(strTableName, "Loc10PartQty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ' As in OrdersItemsSd, the scale change on LaborHours is the final step.
            ChangeNumericScale(strTableName, "LaborHours")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the same column list as OrdersItemsSe, plus one extra sized text column after the
    ''' scale change.
    ''' </summary>
    Public Sub OrdersItemsSa()
        Try
            strTableName = "OrdersItemsSa"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "Loc1PartQty")
            NumericField(strTableName, "Loc2PartQty")
            NumericField(strTableName, "Loc3PartQty")
            NumericField(strTableName, "Loc4PartQty")
            NumericField(strTableName, "Loc5PartQty")
            NumericField(strTableName, "Loc6PartQty")
            NumericField(strTableName, "Loc7PartQty")
            NumericField(strTableName, "Loc8PartQty")
            NumericField(strTableName, "Loc9PartQty")
            NumericField(strTableName, "Loc10PartQty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ' ExtendedDescription is added after this call. If ChangeNumericScale throws, that
            ' column is not created on this run.
            ChangeNumericScale(strTableName, "LaborHours")
            ' At size 4000, this is much larger than the 50-character text columns above it.
            TextField(strTableName, "ExtendedDescription", 4000)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a line-item table with exactly the OrdersItemsSe column list and the same closing
    ''' scale change.
    ''' </summary>
    Public Sub OrdersItemsSr()
        Try
            strTableName = "OrdersItemsSr"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "Loc1PartQty")
            NumericField(strTableName, "Loc2PartQty")
            NumericField(strTableName, "Loc3PartQty")
            NumericField(strTableName, "Loc4PartQty")
            NumericField(strTableName, "Loc5PartQty")
            NumericField(strTableName, "Loc6PartQty")
            NumericField(strTableName, "Loc7PartQty")
            NumericField(strTableName, "Loc8PartQty")
            NumericField(strTableName, "Loc9PartQty")
            NumericField(strTableName, "Loc10PartQty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ChangeNumericScale(strTableName, "LaborHours")
        Catch ex As Exception
            ' Shares the same catch-and-log pattern, so a failure leaves this table with only the
            ' columns created before the failing call.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a line-item table identical in columns and call order to OrdersItemsSe and
    ''' OrdersItemsSr.
    ''' </summary>
    Public Sub OrdersItemsAi()
        Try
            strTableName = "OrdersItemsAi"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "Loc1PartQty")
            NumericField(strTableName, "Loc2PartQty")
            NumericField(strTableName, "Loc3PartQty")
            NumericField(strTableName, "Loc4PartQty")
            NumericField(strTableName, "Loc5PartQty")
            NumericField(strTableName, "Loc6PartQty")
            NumericField(strTableName, "Loc7PartQty")
            NumericField(strTableName, "Loc8PartQty")
            NumericField(strTableName, "Loc9PartQty")
            NumericField(strTableName, "Loc10PartQty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ChangeNumericScale(strTableName, "LaborHours")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a line-item table identical in columns and call order to OrdersItemsAi. Any column
    ''' added to one of these sibling tables must be added to each separately.
    ''' </summary>
    Public Sub OrdersItemsRh()
        Try
            strTableName = "OrdersItemsRh"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            MemoField(strTableName, "Comments")
            TextField(strTableName, "PartCondition", 50)
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")
            NumericField(strTableName, "NonInventoriedPart")
            NumericField(strTableName, "Qty")
            NumericField(strTableName, "Loc1PartQty")
            NumericField(strTableName, "Loc2PartQty")
            NumericField(strTableName, "Loc3PartQty")
            NumericField(strTableName, "Loc4PartQty")
            NumericField(strTableName, "Loc5PartQty")
            NumericField(strTableName, "Loc6PartQty")
            NumericField(strTableName, "Loc7PartQty")
            NumericField(strTableName, "Loc8PartQty")
            NumericField(strTableName, "Loc9PartQty")
            NumericField(strTableName, "Loc10PartQty")
            NumericField(strTableName, "OrderClosed")
            DateField(strTableName, "DateClosed")
            CurrencyField(strTableName, "Cost")
            ChangeNumericScale(strTableName, "LaborHours")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares the base order header table. It holds customer and vehicle references, per-category
    ''' totals, tax totals, status text and the order number.
    ''' </summary>
    Public Sub OrdersMain()
        Try
            strTableName = "OrdersMain"
            CreateTable(strTableName)
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerLastName", 50)
            NumericField(strTableName, "VehicleID")
            NumericField(strTableName, "VehicleMileagePrevious")
            NumericField(strTableName, "VehicleMileageCurrent")
            TextField(strTableName, "YearMakeModel", 50)
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalJobPacks")
            CurrencyField(strTableName, "TotalMiscItems")
            CurrencyField(strTableName, "TotalFuelOil")
            ' PrintNotes is numeric here, but the Sa, Se and Sr header tables declare it with
            ' BooleanField.
            NumericField(strTableName, "PrintNotes")
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "Employee1ID")
            NumericField(strTableName, "Employee2ID")
            ' OrderType is a memo column here, while the other header tables declare it as a text
            ' column of size 50.
            MemoField(strTableName, "OrderType")
            ' Closed is Boolean in the header tables, whereas the line-item tables record closure
            ' in a numeric OrderClosed column.
            BooleanField(strTableName, "Closed")
            CurrencyField(strTableName, "TotalTax1")
            CurrencyField(strTableName, "TotalTax2")
            CurrencyField(strTableName, "TotalTotal")
            TextField(strTableName, "RepairStatus", 50)
            MemoField(strTableName, "RepairStatusComments")
            NumericField(strTableName, "OrderNumber")
            TextField(strTableName, "MiscItemName", 50)
            NumericField(strTableName, "LoyaltyPointsRedeemed")
            ' AppID is the only size-20 text column and appears in every header table here except
            ' OrdersMainSe.
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "QuickBooksSynchronized")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a header table that extends the OrdersMain columns with an employee name, cost and
    ''' shop-materials totals, and closing, hand-over and scheduling fields. It also declares in,
    ''' due and done date and time columns.
    ''' </summary>
    Public Sub OrdersMainSa()
        Try
            strTableName = "OrdersMainSa"
            CreateTable(strTableName)
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerLastName", 50)
            ' EmployeeName sits beside the numeric Employee1ID and Employee2ID columns declared
            ' further down.
            TextField(strTableName, "EmployeeName", 50)
            NumericField(strTableName, "VehicleID")
            NumericField(strTableName, "VehicleMileagePrevious")
            NumericField(strTableName, "VehicleMileageCurrent")
            TextField(strTableName, "YearMakeModel", 50)
            ' TotalCost is added ahead of the per-category totals that also appear in OrdersMain.
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalJobPacks")
            CurrencyField(strTableName, "TotalMiscItems")
            CurrencyField(strTableName, "TotalFuelOil")
            ' TotalShopMats appears only in the Sa and Se header tables.
            CurrencyField(strTableName, "TotalShopMats")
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
            ' Removed and ClosedDateTime are shared by the Sa, Se and Sr header tables.
            BooleanField(strTableName, "Removed")
            DateField(strTableName, "ClosedDateTime")
            BooleanField(strTableName, "VehicleGivenDirectlyToCustomer")
            BooleanField(strTableName, "ReturnReplacedParts")
            BooleanField(strTableName, "CallWhenworkComplete")
            DateField(strTableName, "VehicleInDate")
            ' Each time column goes through the same DateField helper as its date column, so dates
            ' and times are kept as separate pairs, for example VehicleInDate and VehicleInTime.
            DateField(strTableName, "VehicleInTime")
            DateField(strTableName, "VehicleDueDate")
            DateField(strTableName, "VehicleDueTime")
            DateField(strTableName, "VehicledoneDate")
            DateField(strTableName, "VehicleDoneTime")
            ' Scheduled is the last column and exists only in this header table.
            BooleanField(strTableName, "Scheduled")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a header table that follows OrdersMainSa closely. Equipment columns stand in for
    ''' the vehicle ones, and there is no AppID or Scheduled column.
    ''' </summary>
    Public Sub OrdersMainSe()
        Try
            strTableName = "OrdersMainSe"
            CreateTable(strTableName)
            DateField(strTableName, "CreationDateTime")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerName", 100)
            TextField(strTableName, "CustomerLastName", 50)
            TextField(strTableName, "EmployeeName", 50)
            ' EquipmentID and the two mileage columns take the places of VehicleID and the vehicle
            ' mileage columns in the other header tables.
            NumericField(strTableName, "EquipmentID")
            NumericField(strTableName, "EquipmentMileagePrevious")
            NumericField(strTableName, "EquipmentMileageCurrent")
            ' EquipmentName, at size 50, sits where YearMakeModel sits in the vehicle-based
            ' tables.
            TextField(strTableName, "EquipmentName", 50)
            CurrencyField(strTableName, "TotalCost")
            CurrencyField(strTableName, "TotalLabor")
            CurrencyField(strTableName, "TotalParts")
            CurrencyField(strTableName, "TotalSublets")
            CurrencyField(strTableName, "TotalJobPacks")
            CurrencyField(strTableName, "TotalMiscItems")
            CurrencyField(strTableName, "TotalFuelOil")
            CurrencyField(strTableName, "TotalShopMats")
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
            ' Unlike the other header tables, no AppID call comes before QuickBooksSynchronized
            ' here.
            BooleanField(strTableName, "QuickBooksSynchronized")
            BooleanField(strTableName, "Removed")
            DateField(strTableName, "ClosedDateTime")
            BooleanField(strTableName, "EquipmentGivenDirectlyToCustomer")
            BooleanField(strTableName, "ReturnReplacedParts")
            BooleanField(strTableName, "CallWhenworkComplete")
            ' The equipment date and time columns are paired the same way as the vehicle ones in
            ' OrdersMainSa.
            DateField(strTableName, "EquipmentInDate")
            DateField(strTableName, "EquipmentInTime")
            DateField(strTableName, "EquipmentDueDate")
            DateField(strTableName, "EquipmentDueTime")
            DateField(strTableName, "EquipmentDoneDate")
            DateField(strTableName, "EquipmentDoneTime")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a header table like OrdersMainSa but without EmployeeName, TotalShopMats or
    ''' Scheduled. It adds a WorkDescription text column at the end.
    ''' </summary>
    Public Sub OrdersMainSr()
        Try
            strTableName = "OrdersMainSr"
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
            ' PrintNotes is Boolean here, as in the Sa and Se header tables.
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
            ' Its size of 150 matches the WorkDescription column declared in WorkDescriptionSr, so
            ' values can be moved between the two without exceeding the declared size.
            TextField(strTableName, "WorkDescription", 150)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub


    ''' <summary>
    ''' Declares a one-column table whose only field matches the WorkDescription column of
    ''' OrdersMainSr in name and size.
    ''' </summary>
    Public Sub WorkDescriptionSr()
        Try
            strTableName = "WorkDescriptionSr"
            CreateTable(strTableName)
            TextField(strTableName, "WorkDescription", 150)
        Catch ex As Exception
            ' A failure in CreateTable or TextField is logged under the name WorkDescriptionSr and
            ' is not raised to the caller.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Declares a one-column table holding a CategoryName text column of size 50.
    ''' </summary>
    Public Sub PartsCategoriesSr()
        Try
            strTableName = "PartsCategoriesSr"
            CreateTable(strTableName)
            TextField(strTableName, "CategoryName", 50)
        Catch ex As Exception
            ' As in every Sub here, the exception is logged and the Sub returns normally, so
            ' callers cannot tell from the call itself whether the table was set up.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

End Module
