' Declares the columns of several item, customer-item, login and deposit tables, one Sub per
' table. Each Sub stores its table name in the shared strTableName, calls CreateTable with it, and
' then makes one helper call per column (TextField, NumericField, CurrencyField, MemoField,
' DateField or BooleanField, plus NumericDecimalField and ChangeNumericScale in a few places),
' passing strTableName and the column name every time. Each Sub therefore relies on strTableName
' keeping its value until that Sub's own calls finish. Any exception ends the remaining column
' calls of that Sub and is logged under the Sub's name, never rethrown.
Partial Module modCheckTables

#Region "Screen Flows"

    ''' <summary>
    ''' Builds the ItemsMainSe layout, the widest in this module: basic item and expiration columns,
    ''' online catalog and sale-price columns, five markup prices, five supplier IDs, ten stock
    ''' locations with totals, then estimate, upload and category columns and five markup
    ''' percentages. Every column call reuses the strTableName set just below, so reassigning it
    ''' partway through would send the later columns to another table.
    ''' </summary>
    Sub ItemsMainSe()

        ' The Try wraps CreateTable and every column call, so they all share the single error path
        ' at the end of the Sub.
        Try

            'replacement for ItemsMainSa

            strTableName = "ItemsMainSe"
            ' CreateTable is called before any column helper; every Sub in this module keeps that
            ' order, table first and columns after.
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "ItemCode", 50)
            ' ItemCode2 is the one column in this Sub that ItemsMainSr below does not pass; apart
            ' from it, the two lists match name for name and in the same order.
            TextField(strTableName, "ItemCode2", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "Category", 50)

            ' The expiration is split across two columns of different kinds: the amount goes
            ' through CurrencyField and its type through TextField.
            CurrencyField(strTableName, "ExpirationAmount")
            TextField(strTableName, "ExpirationType", 50)
            NumericField(strTableName, "ServiceProductCode")

            ' Free text such as Comments uses MemoField, as do Notes, VendorID and ImageName
            ' further down, while short codes and names use TextField.
            MemoField(strTableName, "Comments")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "DollarAmount")
            TextField(strTableName, "AppID", 20)

            'online fields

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

            ' Markup prices take five numbered slots, numbered the same way as the
            ' Markup1Percentage to Markup5Percentage columns at the end of this Sub; slot 3, for
            ' example, is MarkUp3Price with Markup3Percentage.
            CurrencyField(strTableName, "MarkUp1Price")
            CurrencyField(strTableName, "MarkUp2Price")
            CurrencyField(strTableName, "MarkUp3Price")
            CurrencyField(strTableName, "MarkUp4Price")
            CurrencyField(strTableName, "MarkUp5Price")

            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")

            MemoField(strTableName, "VendorID")

            ' Supplier references take five numeric slots: the first is SupplierID with no suffix,
            ' and the others run from SupplierID2 to SupplierID5.
            NumericField(strTableName, "SupplierID")
            NumericField(strTableName, "SupplierID2")
            NumericField(strTableName, "SupplierID3")
            NumericField(strTableName, "SupplierID4")
            NumericField(strTableName, "SupplierID5")
            MemoField(strTableName, "ImageName")

            TextField(strTableName, "AppliesToMake", 50)

            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            CurrencyField(strTableName, "CoreCharge")

            ' Stock is laid out per location in ten numbered groups of three calls, a TextField
            ' shelf plus numeric on-hand and back-ordered counts, so Loc1 to Loc10 add 30 column
            ' calls; location 4, for example, is Loc4Shelf, Loc4QtyOnHand and Loc4QtyBackOrdered.
            ' Adding a location takes all three calls with the next number.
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

            ' The total columns are only declared here; nothing in this module fills them from the
            ' Loc columns above.
            NumericField(strTableName, "TotalQtyOhv")
            NumericField(strTableName, "TotalQtyBo")
            NumericField(strTableName, "TotalBackOrdered")
            NumericField(strTableName, "LastPurchaseDate")

            CurrencyField(strTableName, "Cost")
            MemoField(strTableName, "Notes")

            'estimates screen

            NumericField(strTableName, "EstimatedLaborHours")
            ' ChangeNumericScale comes right after the NumericField call for the same column name;
            ' if this column is moved, keep the two calls together and in this order.
            ChangeNumericScale(strTableName, "EstimatedLaborHours") '7-31-14

            NumericField(strTableName, "AppointmentsSaColor")
            NumericField(strTableName, "OnlineDuration")

            'online uploads:

            BooleanField(strTableName, "Upload")
            ' Uploaded pairs with the Upload flag just above; both are BooleanField columns, and
            ' CustomerItems declares the same pair.
            BooleanField(strTableName, "Uploaded")

            'categories by id:

            NumericField(strTableName, "CategoryID")

            ' Markup percentages go through NumericField rather than CurrencyField, unlike the
            ' markup prices above, so they are held as plain numbers.
            NumericField(strTableName, "Markup1Percentage")
            NumericField(strTableName, "Markup2Percentage")
            NumericField(strTableName, "Markup3Percentage")
            NumericField(strTableName, "Markup4Percentage")
            NumericField(strTableName, "Markup5Percentage")

        Catch ex As Exception
            ' The catch covers every call above, so if one helper throws, the remaining columns of
            ' this table are skipped and the message is logged as "modCheckTables: ItemsMainSe: "
            ' followed by the exception text and a trailing space. Nothing is rethrown, so the
            ' caller carries on.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

#End Region


#Region "Obsolete"

    ''' <summary>
    ''' Builds ItemsMainSr with the same column sequence as ItemsMainSe except ItemCode2. Each Sub
    ''' spells out its columns in full, so a column added to one of the two lists does not appear in
    ''' the other.
    ''' </summary>
    Sub ItemsMainSr()

        'obsolete - this screen flow was combined with ItemsMainSe

        Try

            strTableName = "ItemsMainSr"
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

            'online fields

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
            NumericField(strTableName, "SupplierID2")
            NumericField(strTableName, "SupplierID3")
            NumericField(strTableName, "SupplierID4")
            NumericField(strTableName, "SupplierID5")
            MemoField(strTableName, "ImageName")

            TextField(strTableName, "AppliesToMake", 50)

            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            CurrencyField(strTableName, "CoreCharge")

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

            'estimates screen

            NumericField(strTableName, "EstimatedLaborHours")
            ' Same NumericField then ChangeNumericScale pairing as in ItemsMainSe, on the same
            ' column name.
            ChangeNumericScale(strTableName, "EstimatedLaborHours") '7-31-14

            NumericField(strTableName, "AppointmentsSaColor")
            NumericField(strTableName, "OnlineDuration")

            'online uploads:

            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")


            'categories by id:

            NumericField(strTableName, "CategoryID")


            NumericField(strTableName, "Markup1Percentage")
            NumericField(strTableName, "Markup2Percentage")
            NumericField(strTableName, "Markup3Percentage")
            NumericField(strTableName, "Markup4Percentage")
            NumericField(strTableName, "Markup5Percentage")

        Catch ex As Exception
            ' GetCurrentMethod reports the Sub that is actually running, so this line logs under
            ' ItemsMainSr, and the same catch text can be copied between Subs without editing.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub


    ''' <summary>
    ''' Builds PartsMainRs, a smaller parts list: code, name, category, subcategory, brand, retail
    ''' price and unit cost, alternate codes, quantity and reorder counts, one supplier, image, tax
    ''' flags, back-order totals, cost and notes. Unlike ItemsMainSe, it has no location, markup or
    ''' appointment columns.
    ''' </summary>
    Sub PartsMainRs()

        Try
            'old version for quick entry estimates (parts only, no labor):


            strTableName = "PartsMainRs"
            CreateTable(strTableName)

            TextField(strTableName, "PartCode", 50)
            TextField(strTableName, "PartName", 50)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "SubCategory", 50)
            TextField(strTableName, "Brand", 50)
            CurrencyField(strTableName, "RetailPrice")
            CurrencyField(strTableName, "UnitCost")
            TextField(strTableName, "Code", 50)
            TextField(strTableName, "Alternate", 50)
            ' Line is the only TextField in this Sub whose last argument is 10 rather than 50.
            TextField(strTableName, "Line", 10)
            NumericField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")
            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            NumericField(strTableName, "TotalQtyBo")
            NumericField(strTableName, "TotalBackOrdered")
            NumericField(strTableName, "LastPurchaseDate")
            CurrencyField(strTableName, "Cost")
            MemoField(strTableName, "Notes")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub


#End Region


#Region "Multi-Use Tables"

    ''' <summary>
    ''' Builds CustomerItems, which ties item details to a numeric CustomerID: type, make, model, a
    ''' combined MakeModel text, serial number, four general text columns, notes, AppID and the
    ''' Upload/Uploaded flag pair.
    ''' </summary>
    Sub CustomerItems()

        Try
            strTableName = "CustomerItems"
            CreateTable(strTableName)

            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            TextField(strTableName, "MakeModel", 50)
            TextField(strTableName, "SerialNumber", 50)

            ' ExtraField1 to ExtraField4 are four identical TextField columns; nothing in this
            ' module gives them a fixed meaning.
            TextField(strTableName, "ExtraField1", 50)
            TextField(strTableName, "ExtraField2", 50)
            TextField(strTableName, "ExtraField3", 50)
            TextField(strTableName, "ExtraField4", 50)
            MemoField(strTableName, "Notes")
            TextField(strTableName, "AppID", 20)
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub


#End Region


#Region "Salon"

    ''' <summary>
    ''' Builds ItemsMainSalon: item identity, brand and size, notes, regular and sale pricing with
    ''' its date columns, an online display flag, stock and reorder counts, one supplier, image, tax
    ''' flags and cost, then three appointment color columns, online and pricing-type settings,
    ''' CategoryID and Duration. ItemsMainSt, ItemsMainSd and ItemsMainFo below repeat most of this
    ''' list.
    ''' </summary>
    Sub ItemsMainSalon()

        Try
            strTableName = "ItemsMainSalon"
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
            BooleanField(strTableName, "DisplayOnline")
            NumericField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")
            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            CurrencyField(strTableName, "Cost")

            ' ItemsMainFo declares the same three appointment color columns, while ItemsMainSt and
            ' ItemsMainSd each declare only one.
            NumericField(strTableName, "AppointmentsSsColor")
            NumericField(strTableName, "AppointmentsBaColor")
            NumericField(strTableName, "AppointmentsFoColor")

            TextField(strTableName, "AppID", 50)

            NumericField(strTableName, "OnlineDuration")
            ' CurrentPricingType goes through TextField, so the pricing type is stored as text
            ' rather than as a numeric code.
            TextField(strTableName, "CurrentPricingType", 50)
            BooleanField(strTableName, "EnableOnline")
            TextField(strTableName, "AppID", 20)


            'categories by id:

            NumericField(strTableName, "CategoryID")

            ' Duration is a column separate from OnlineDuration above, and both are NumericField.
            NumericField(strTableName, "Duration")


        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

#End Region

#Region "Apparel"

    ''' <summary>
    ''' Builds ItemsMainAp, a short item list with code, name, type, category, notes and a single
    ''' price, plus one appointment color, online duration, pricing type, AppID, CategoryID and
    ''' Duration. It has no stock, supplier or tax columns.
    ''' </summary>
    Sub ItemsMainAp()

        Try

            strTableName = "ItemsMainAp"
            CreateTable(strTableName)

            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Category", 50)
            MemoField(strTableName, "Notes")
            CurrencyField(strTableName, "Price")

            NumericField(strTableName, "AppointmentsApColor")

            NumericField(strTableName, "OnlineDuration")
            TextField(strTableName, "CurrentPricingType", 50)

            TextField(strTableName, "AppID", 20)

            NumericField(strTableName, "CategoryID")
            NumericField(strTableName, "Duration")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

#End Region


#Region "Auto Service"

    ''' <summary>
    ''' Builds ItemsMainFa with exactly the columns of ItemsMainAp in the same order, except that
    ''' its appointment color column is AppointmentsFaColor, so the two lists can be compared line
    ''' by line when one of them changes.
    ''' </summary>
    Sub ItemsMainFa()

        Try

            strTableName = "ItemsMainFa"
            CreateTable(strTableName)

            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Category", 50)
            MemoField(strTableName, "Notes")
            CurrencyField(strTableName, "Price")

            NumericField(strTableName, "AppointmentsFaColor")

            NumericField(strTableName, "OnlineDuration")
            TextField(strTableName, "CurrentPricingType", 50)

            TextField(strTableName, "AppID", 20)

            NumericField(strTableName, "CategoryID")
            NumericField(strTableName, "Duration")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub


#End Region


#Region "Boutique"

    ''' <summary>
    ''' Builds ItemsMainSt with the ItemsMainSalon column list in the same order, except that the
    ''' three Salon color columns are replaced by the single AppointmentsStColor.
    ''' </summary>
    Sub ItemsMainSt()

        Try

            strTableName = "ItemsMainSt"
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
            BooleanField(strTableName, "DisplayOnline")

            NumericField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")

            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            CurrencyField(strTableName, "Cost")

            NumericField(strTableName, "AppointmentsStColor")

            TextField(strTableName, "AppID", 50)

            NumericField(strTableName, "OnlineDuration")
            TextField(strTableName, "CurrentPricingType", 50)
            BooleanField(strTableName, "EnableOnline")
            TextField(strTableName, "AppID", 20)

            NumericField(strTableName, "CategoryID")
            NumericField(strTableName, "Duration")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub


#End Region

#Region "Garage"

    ''' <summary>
    ''' Builds ItemsMainSd as the ItemsMainSt list extended for parts and labor: two alternate part
    ''' codes follow ItemCode, LaborHours follows Notes, and the color column is
    ''' AppointmentsSdColor.
    ''' </summary>
    Sub ItemsMainSd()

        Try

            strTableName = "ItemsMainSd"
            CreateTable(strTableName)

            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "AltPartCode1", 50)
            TextField(strTableName, "AltPartCode2", 50)
            TextField(strTableName, "ItemName", 50)

            TextField(strTableName, "ItemType", 50)

            TextField(strTableName, "Category", 50)
            TextField(strTableName, "Brand", 50)
            TextField(strTableName, "ItemSize", 50)

            MemoField(strTableName, "Notes")

            ' LaborHours is the only column in this module passed to NumericDecimalField;
            ' ItemsMainSe instead gives EstimatedLaborHours a NumericField call followed by
            ' ChangeNumericScale.
            NumericDecimalField(strTableName, "LaborHours")

            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "NormalPrice")
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            BooleanField(strTableName, "DisplayOnline")

            NumericField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")

            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")

            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            CurrencyField(strTableName, "Cost")

            NumericField(strTableName, "AppointmentsSdColor")

            TextField(strTableName, "AppID", 50)


            NumericField(strTableName, "OnlineDuration")

            TextField(strTableName, "CurrentPricingType", 50)
            BooleanField(strTableName, "EnableOnline")
            TextField(strTableName, "AppID", 20)

            'categories by id:

            NumericField(strTableName, "CategoryID")
            NumericField(strTableName, "Duration")

        Catch ex As Exception
            ' As in every Sub here, the logged method name comes from reflection, so this entry
            ' reads "modCheckTables: ItemsMainSd: " plus the exception text.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

#End Region


#Region "Fashion"

    ''' <summary>
    ''' Builds ItemsMainFo with the same columns as ItemsMainSalon, including its three appointment
    ''' color columns, but with CategoryID placed right after Category and with no Duration column.
    ''' </summary>
    Sub ItemsMainFo()

        Try

            strTableName = "ItemsMainFo"
            CreateTable(strTableName)


            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)
            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Category", 50)
            NumericField(strTableName, "CategoryID")

            TextField(strTableName, "Brand", 50)
            TextField(strTableName, "ItemSize", 50)

            MemoField(strTableName, "Notes")

            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "NormalPrice")
            CurrencyField(strTableName, "SalePrice")
            DateField(strTableName, "SaleStartDate")
            DateField(strTableName, "SaleEndDate")
            BooleanField(strTableName, "DisplayOnline")

            NumericField(strTableName, "MinQty")
            NumericField(strTableName, "Quantity")
            NumericField(strTableName, "StockLevel")
            NumericField(strTableName, "ReorderQty")
            NumericField(strTableName, "SupplierID")

            MemoField(strTableName, "ImageName")
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")

            CurrencyField(strTableName, "Cost")

            NumericField(strTableName, "AppointmentsSsColor")
            NumericField(strTableName, "AppointmentsBaColor")
            NumericField(strTableName, "AppointmentsFoColor")

            TextField(strTableName, "AppID", 50)

            NumericField(strTableName, "OnlineDuration")
            TextField(strTableName, "CurrentPricingType", 50)
            BooleanField(strTableName, "EnableOnline")
            TextField(strTableName, "AppID", 20)


            MemoField(strTableName, "ImageName")
            NumericField(strTableName, "CategoryID")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Builds ItemsMakesModels, holding a Make and a Model text column plus AppID; CustomerItems
    ''' uses columns with the same Make and Model names.
    ''' </summary>
    Sub ItemsMakesModels()

        Try
            strTableName = "ItemsMakesModels"
            CreateTable(strTableName)

            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            TextField(strTableName, "AppID", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Builds LiveLogins, with a numeric OnlineCustID, a LastPing date column, LoginID and
    ''' MachineName text, and AppID.
    ''' </summary>
    Sub LiveLogins()

        Try

            strTableName = "LiveLogins"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            DateField(strTableName, "LastPing")

            TextField(strTableName, "LoginID", 50)

            TextField(strTableName, "MachineName", 50)

            TextField(strTableName, "AppID", 20)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Builds OrdersDeposits, with a DateTimeAdded date column, a numeric OrderID, a currency
    ''' Amount and a numeric AppliedToBill.
    ''' </summary>
    Sub OrdersDeposits()
        Try

            strTableName = "OrdersDeposits"
            CreateTable(strTableName)

            DateField(strTableName, "DateTimeAdded")

            NumericField(strTableName, "OrderID")
            CurrencyField(strTableName, "Amount")
            NumericField(strTableName, "AppliedToBill")

        Catch ex As Exception
            ' An exception while building OrdersDeposits is only logged and never reaches the
            ' caller, which then goes on as if this table had been processed.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try


    End Sub

#End Region


End Module
