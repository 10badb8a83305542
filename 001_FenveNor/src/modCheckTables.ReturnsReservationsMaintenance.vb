' Defines the column layout of the returns, hospitality unit and reservation, day-close, tips, job
' pack, bay, authorization, maintenance, make/model and sales ticket tables, with one public Sub
' per table. Each Sub stores its table name in the module-level strTableName and passes it to
' CreateTable. It then calls one typed helper per column: TextField with a length argument,
' NumericField, CurrencyField, DateField, BooleanField or MemoField. The name is assigned first
' because every later call in the Sub reads it. Errors are caught inside each Sub and sent to
' LogError, so a failure stops only the remaining columns of that one table, and the caller can go
' on to the next Sub.
Partial Module modCheckTables


    ''' <summary>
    ''' Lays out the header row of a return: return date, numeric order number and customer
    ''' reference, customer name, item, tax and total amounts as currency, a Closed flag and
    ''' free-text comments. CustomerName is given length 100 here, while SalesTicketsMainSa gives
    ''' its CustomerName length 50.
    ''' </summary>
    Public Sub ReturnsMainSs()
        ' The Try wraps the whole Sub, including the name assignment and CreateTable, so no
        ' exception from this table's setup reaches the caller.
        Try
            'returnsmainss - 000
            strTableName = "ReturnsMainSs"
            ' CreateTable is called for the name before any column helper for that name. New
            ' columns belong below this call, and inside the Try, so that order holds and their
            ' failures are logged.
            CreateTable(strTableName)
            'returnsmainss - 002
            'DateOfReturn
            DateField(strTableName, "DateOfReturn")
            'returnsmainss - 003
            'OrderNumber
            NumericField(strTableName, "OrderNumber")
            'returnsmainss - 004
            'CustomerID
            NumericField(strTableName, "CustomerID")
            'returnsmainss - 005
            'CustomerName
            TextField(strTableName, "CustomerName", 100)
            'returnsmainss - 006
            'ItemsAmount
            CurrencyField(strTableName, "ItemsAmount")
            'returnsmainss - 007
            'Tax1Amount
            CurrencyField(strTableName, "Tax1Amount")
            'returnsmainss - 008
            'Tax2Amount
            CurrencyField(strTableName, "Tax2Amount")
            'returnsmainss - 009
            'TotalAmount
            CurrencyField(strTableName, "TotalAmount")
            'returnsmainss - 010
            'Closed
            BooleanField(strTableName, "Closed")
            'returnsmainss - 011
            'Comments
            MemoField(strTableName, "Comments")
        Catch ex As Exception
            ' GetCurrentMethod().Name yields the Sub's own name. A failure here therefore logs
            ' "modCheckTables: ReturnsMainSs: " followed by the exception message and one trailing
            ' space. The Sub then returns normally, and the column calls after the failing one are
            ' not made.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Lays out the line items of a return. Each line has a numeric ReturnMainID and CustomerID,
    ''' and type, code and name as 50-character text. It also has a numeric quantity, unit and total
    ''' prices, two tax amounts and a taxed total as currency, a ReturnToInventory flag and memo
    ''' comments.
    ''' </summary>
    Public Sub ReturnsItemsSs()
        Try
            'returnsitemsss - 000
            strTableName = "ReturnsItemsSs"
            ' Same order as in every Sub here: strTableName is assigned on the line above, then
            ' CreateTable, then the columns.
            CreateTable(strTableName)
            'returnsitemsss - 001
            'ReturnMainID
            NumericField(strTableName, "ReturnMainID")
            'returnsitemsss - 002
            'CustomerID
            NumericField(strTableName, "CustomerID")
            'returnsitemsss - 003
            'ItemType
            TextField(strTableName, "ItemType", 50)
            'returnsitemsss - 004
            'ItemCode
            TextField(strTableName, "ItemCode", 50)
            'returnsitemsss - 005
            'ItemName
            TextField(strTableName, "ItemName", 50)
            'returnsitemsss - 006
            'Qty
            NumericField(strTableName, "Qty")
            'returnsitemsss - 007
            'SinglePrice
            CurrencyField(strTableName, "SinglePrice")
            'returnsitemsss - 008
            'TotalPrice
            CurrencyField(strTableName, "TotalPrice")
            'returnsitemsss - 009
            'Tax1
            CurrencyField(strTableName, "Tax1")
            'returnsitemsss - 010
            'Tax2
            CurrencyField(strTableName, "Tax2")
            'returnsitemsss - 011
            'TotalPriceWithTax
            CurrencyField(strTableName, "TotalPriceWithTax")
            'returnsitemsss - 012
            'ReturnToInventory
            BooleanField(strTableName, "ReturnToInventory")
            'returnsitemsss - 013
            'Comments
            MemoField(strTableName, "Comments")
        Catch ex As Exception
            ' Only the method-name part of the log text changes from Sub to Sub; here it reads
            ' "modCheckTables: ReturnsItemsSs: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Lays out unit types: a 20-character code, a 50-character description, memo notes and three
    ''' numeric capacity columns. MaxPeople is its own column. Nothing in this Sub ties it to
    ''' MaxAdults plus MaxChildren, so any such relation is up to the code that writes the rows.
    ''' </summary>
    Public Sub UnitTypesMainHo()
        Try
            'unittypesmainho - 000
            strTableName = "UnitTypesMainHo"
            ' The two existing comments below are both numbered 001; the order of the calls, not
            ' those numbers, decides the sequence of column calls.
            CreateTable(strTableName)
            'unittypesmainho - 001
            'UnitType
            TextField(strTableName, "UnitType", 20)
            'unittypesmainho - 001
            'Description
            TextField(strTableName, "Description", 50)
            'unittypesmainho - 002
            'Notes
            MemoField(strTableName, "Notes")
            'unittypesmainho - 003
            'MaxAdults
            NumericField(strTableName, "MaxAdults")
            'unittypesmainho - 004
            'MaxChildren
            NumericField(strTableName, "MaxChildren")
            'unittypesmainho - 005
            'MaxPeople
            NumericField(strTableName, "MaxPeople")
        Catch ex As Exception
            ' An exception in any of the six column calls lands here. The calls after it are
            ' skipped for this table only.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Lays out individual units: a 20-character UnitNumber, a numeric UnitTypeID, a description,
    ''' and phone, data and connecting-unit values as 20-character text. It also has numeric counts
    ''' for sheet-change days and for stayover and checkout cleaning minutes.
    ''' </summary>
    Public Sub UnitNumbersMainHo()
        Try
            'unitnumbersmainho - 001
            'UnitNumber
            strTableName = "UnitNumbersMainHo"
            ' Here the header comments sit above the name assignment and the first column follows
            ' CreateTable directly. The required order, name then CreateTable then columns, is the
            ' same as elsewhere.
            CreateTable(strTableName)
            ' UnitNumber and ConnectingUnitNumber are both text of length 20, so any unit number
            ' that fits one column also fits the other.
            TextField(strTableName, "UnitNumber", 20)
            'unitnumbersmainho - 002
            'UnitTypeID
            NumericField(strTableName, "UnitTypeID")
            'unitnumbersmainho - 003
            'Description
            TextField(strTableName, "Description", 50)
            'unitnumbersmainho - 004
            'PhoneExtension
            TextField(strTableName, "PhoneExtension", 20)
            'unitnumbersmainho - 005
            'DataExtension
            TextField(strTableName, "DataExtension", 20)
            'unitnumbersmainho - 006
            'ConnectingUnitNumber
            TextField(strTableName, "ConnectingUnitNumber", 20)
            'unitnumbersmainho - 007
            'SheetChangeDays
            NumericField(strTableName, "SheetChangeDays")
            'unitnumbersmainho - 008
            'StayoverCleaningMinutes
            NumericField(strTableName, "StayoverCleaningMinutes")
            'unitnumbersmainho - 009
            'CheckoutCleaningMinutes
            NumericField(strTableName, "CheckoutCleaningMinutes")
        Catch ex As Exception
            ' Same catch-and-log pattern; the caller gets no signal beyond the LogError entry.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Lays out reservations: check-in and check-out dates, numeric counts of units, adults and
    ''' children, and numeric UnitTypeID, RateID and Discount. Title, name, address, phones, email,
    ''' HoldTypeID and the card fields are all text, with lengths from 10 to 75. Street is the
    ''' longest at 75.
    ''' </summary>
    Public Sub ReservationsMainHo()
        Try
            ' The name is assigned before the 000 comment here. It still comes before CreateTable,
            ' which is the order that matters.
            strTableName = "ReservationsMainHo"
            'reservationmainho - 000
            CreateTable(strTableName)
            'reservationsmainho - 001
            'CheckInDate
            DateField(strTableName, "CheckInDate")
            'reservationsmainho - 002
            'CheckOutDate
            DateField(strTableName, "CheckOutDate")
            'reservationsmainho - 003
            'Units
            NumericField(strTableName, "Units")
            'reservationsmainho - 004
            'Adults
            NumericField(strTableName, "Adults")
            'reservationsmainho - 005
            'Children
            NumericField(strTableName, "Children")
            'reservationsmainho - 006
            'UnitTypeID
            NumericField(strTableName, "UnitTypeID")
            'reservationsmainho - 007
            'RateID
            NumericField(strTableName, "RateID")
            'reservationsmainho - 008
            'Discount
            NumericField(strTableName, "Discount")
            'reservationsmainho - 009
            'Title
            TextField(strTableName, "Title", 10)
            'reservationsmainho - 010
            'FirstName
            TextField(strTableName, "FirstName", 50)
            'reservationsmainho - 011
            'LastName
            TextField(strTableName, "LastName", 50)
            'reservationsmainho - 012
            'Street
            TextField(strTableName, "Street", 75)
            'reservationsmainho - 013
            'City
            TextField(strTableName, "City", 50)
            'reservationsmainho - 014
            'State
            TextField(strTableName, "State", 50)
            'reservationsmainho - 015
            'PostalCode
            TextField(strTableName, "PostalCode", 20)
            'reservationsmainho - 016
            'Phone1
            TextField(strTableName, "Phone1", 20)
            'reservationsmainho - 017
            'Phone2
            TextField(strTableName, "Phone2", 20)
            'reservationsmainho - 018
            'email
            TextField(strTableName, "Email", 50)
            'reservationsmainho - 019
            'HoldTypeID
            TextField(strTableName, "HoldTypeID", 50)
            'reservationsmainho - 020
            'CCNumber
            TextField(strTableName, "CCNumber", 50)
            'reservationsmainho - 021
            'CCExpireDate
            TextField(strTableName, "CCExpireDate", 10)
            'reservationsmainho - 022
            'CCNameOnCard
            TextField(strTableName, "CCNameOnCard", 50)
            'reservationsmainho - 023
            'CCCVC
            TextField(strTableName, "CCCVC", 10)
        Catch ex As Exception
            ' Covers all of the reservation columns above. An error in an early one, such as
            ' CheckInDate, means none of the later text columns are processed in this call.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Lays out a cash day-close record. Opening and closing cash are currency, each with separate
    ''' date, time and combined date-time columns, all made by DateField. Sales totals split by
    ''' payment kind and by product, service and service package, a currency Variance and a boolean
    ''' for the SMS day-close flag complete the table.
    ''' </summary>
    Public Sub DayCloseSs()
        Try
            'daycloses-000
            strTableName = "DayCloseSs"
            ' OpeningCashUser is the only text column in this table, with length 75; every other
            ' column is currency, date or boolean.
            CreateTable(strTableName)
            'daycloses-001
            'OpeningCash
            CurrencyField(strTableName, "OpeningCash")
            'daycloses-002
            'OpeningCashDate
            DateField(strTableName, "OpeningCashDate")
            'daycloses-003
            'OpeningCashTime
            DateField(strTableName, "OpeningCashTime")
            'daycloses-004
            'OpeningCashDateTime
            DateField(strTableName, "OpeningCashDateTime")
            'daycloses-005
            'ClosingCashDateTime
            DateField(strTableName, "ClosingCashDateTime")
            'daycloses-006
            'OpeningCashUser
            TextField(strTableName, "OpeningCashUser", 75)
            'daycloses-007
            'ClosingCash
            CurrencyField(strTableName, "ClosingCash")
            'daycloses-008
            'ClosingCashDate
            DateField(strTableName, "ClosingCashDate")
            'daycloses-009
            'ClosingCashTime
            DateField(strTableName, "ClosingCashTime")
            'daycloses-010
            'CashSales
            CurrencyField(strTableName, "CashSales")
            'daycloses-011
            'CreditCardSales
            CurrencyField(strTableName, "CreditCardSales")
            'daycloses-012
            'CheckSales
            CurrencyField(strTableName, "CheckSales")
            'daycloses-013
            'ProductSales
            CurrencyField(strTableName, "ProductSales")
            'daycloses-014
            'ServiceSales
            CurrencyField(strTableName, "ServiceSales")
            'daycloses-015
            'ServicePackageSales
            CurrencyField(strTableName, "ServicePackageSales")
            'daycloses-016
            'Variance
            CurrencyField(strTableName, "Variance")
            'daycloses-017
            'SMSDayCloseSentToday
            BooleanField(strTableName, "SMSDayCloseSentToday")
        Catch ex As Exception
            ' Logged as "modCheckTables: DayCloseSs: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Lays out tips: a purchase date and numeric ticket, employee and customer references, plus a
    ''' numeric Amount.
    ''' </summary>
    Public Sub TipsMainSs()
        Try
            'tipsmainss
            strTableName = "TipsMainSs"
            ' As in every Sub here, CreateTable gets the table name before any column.
            CreateTable(strTableName)
            'tipsmainss - 001
            'DatePurchased
            DateField(strTableName, "DatePurchased")
            'tipsmainss - 002
            'TicketsMainID
            NumericField(strTableName, "TicketsMainID")
            'tipsmainss - 003
            'EmployeeID
            NumericField(strTableName, "EmployeeID")
            'tipsmainss - 004
            'CustomerID
            NumericField(strTableName, "CustomerID")
            'tipsmainss - 005
            'Amount
            NumericField(strTableName, "Amount")
            ' ChangeNumericScale follows NumericField for the same Amount column, and this is the
            ' only place in the module that pairs the two. If NumericField throws, control jumps
            ' to the catch and this call is skipped as well. Amount is numeric here, while money
            ' columns in the other Subs use CurrencyField.
            ChangeNumericScale(strTableName, "Amount")
        Catch ex As Exception
            ' Logged as "modCheckTables: TipsMainSs: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Lays out job packs under the Sa name: code and name text, numeric CategoryID, SubCategory
    ''' text, memo notes and numeric LaborHours. Price, the two taxable amounts, and labor and parts
    ''' costs are currency. JobPacksMainSe declares the same columns in the same order under its own
    ''' name, so a column added to one Sub is not added to the other.
    ''' </summary>
    Public Sub JobPacksMainSa()
        Try
            strTableName = "JobPacksMainSa"
            ' No comment lines separate these calls, but the order is the same: name, CreateTable,
            ' columns.
            CreateTable(strTableName)
            TextField(strTableName, "JobPackCode", 50)
            TextField(strTableName, "JobPackName", 50)
            NumericField(strTableName, "CategoryID")
            TextField(strTableName, "SubCategory", 50)
            MemoField(strTableName, "Notes")
            ' LaborHours uses NumericField while the money columns that follow use CurrencyField.
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "Tax1TaxableAmount")
            CurrencyField(strTableName, "Tax2TaxableAmount")
            CurrencyField(strTableName, "CostOfLabor")
            ' CostOfParts is the last column here. Further columns go after it and inside the Try
            ' so their failures are still logged.
            CurrencyField(strTableName, "CostOfParts")
        Catch ex As Exception
            ' Logged as "modCheckTables: JobPacksMainSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out the contents of a job pack. Each row has JobPackMainID and ItemType as text, and
    ''' ItemID and Quantity as numbers.
    ''' </summary>
    Public Sub JobPacksContentsSa()
        Try
            strTableName = "JobPacksContentsSa"
            CreateTable(strTableName)
            ' JobPackMainID is declared with TextField, length 50, not NumericField. Code that
            ' writes or matches on it deals with text values of up to 50 characters.
            TextField(strTableName, "JobPackMainID", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "ItemID")
            NumericField(strTableName, "Quantity")
        Catch ex As Exception
            ' Logged as "modCheckTables: JobPacksContentsSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Same column list as JobPacksMainSa, under the Se table name. Changes to one of the two Subs
    ''' have to be repeated in the other to keep them alike.
    ''' </summary>
    Public Sub JobPacksMainSe()
        Try
            strTableName = "JobPacksMainSe"
            CreateTable(strTableName)
            TextField(strTableName, "JobPackCode", 50)
            TextField(strTableName, "JobPackName", 50)
            NumericField(strTableName, "CategoryID")
            TextField(strTableName, "SubCategory", 50)
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "LaborHours")
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "Tax1TaxableAmount")
            CurrencyField(strTableName, "Tax2TaxableAmount")
            CurrencyField(strTableName, "CostOfLabor")
            CurrencyField(strTableName, "CostOfParts")
        Catch ex As Exception
            ' Logged as "modCheckTables: JobPacksMainSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Same four columns as JobPacksContentsSa, including JobPackMainID as 50-character text, under
    ''' the Se name.
    ''' </summary>
    Public Sub JobPacksContentsSe()
        Try
            strTableName = "JobPacksContentsSe"
            CreateTable(strTableName)
            TextField(strTableName, "JobPackMainID", 50)
            TextField(strTableName, "ItemType", 50)
            NumericField(strTableName, "ItemID")
            NumericField(strTableName, "Quantity")
        Catch ex As Exception
            ' Logged as "modCheckTables: JobPacksContentsSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out personnel notes: a numeric EmployeeID, a 50-character NoteType, a NoteDate, a
    ''' Subject of up to 250 characters and memo Details. The Subject length of 250 matches
    ''' AuthorizedServiceDescription and is the largest text length in this module.
    ''' </summary>
    Public Sub EmployeePersonnelNotes()
        Try
            'employeepersonnelnotes - 000
            strTableName = "EmployeePersonnelNotes"
            ' CreateTable receives the name set on the line above.
            CreateTable(strTableName)
            'employeepersonnelnotes - 001
            'EmployeeID
            NumericField(strTableName, "EmployeeID")
            'employeepersonnelnotes - 002
            'NoteType
            TextField(strTableName, "NoteType", 50)
            'employeepersonnelnotes - 003
            'NoteDate
            DateField(strTableName, "NoteDate")
            'employeepersonnelnotes - 004
            'Subject
            TextField(strTableName, "Subject", 250)
            'employeepersonnelnotes - 005
            'Details
            MemoField(strTableName, "Details")
        Catch ex As Exception
            ' Logged as "modCheckTables: EmployeePersonnelNotes: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out postcard content as fifteen text columns, all of length 50: name, heading,
    ''' subheading, date range, ten marketing lines and a footer.
    ''' </summary>
    Public Sub PostCardsSa()
        Try
            strTableName = "PostCardsSa"
            CreateTable(strTableName)
            TextField(strTableName, "PostCardName", 50)
            TextField(strTableName, "Heading", 50)
            TextField(strTableName, "SubHeading", 50)
            TextField(strTableName, "DateRange", 50)
            ' The marketing lines are numbered 1 to 10 as separate columns. An eleventh line would
            ' need another TextField call in this sequence.
            TextField(strTableName, "MarketingTextLine1", 50)
            TextField(strTableName, "MarketingTextLine2", 50)
            TextField(strTableName, "MarketingTextLine3", 50)
            TextField(strTableName, "MarketingTextLine4", 50)
            TextField(strTableName, "MarketingTextLine5", 50)
            TextField(strTableName, "MarketingTextLine6", 50)
            TextField(strTableName, "MarketingTextLine7", 50)
            TextField(strTableName, "MarketingTextLine8", 50)
            TextField(strTableName, "MarketingTextLine9", 50)
            TextField(strTableName, "MarketingTextLine10", 50)
            ' Footer is the last column; a value over 50 characters does not fit it, as with every
            ' column here.
            TextField(strTableName, "Footer", 50)
        Catch ex As Exception
            ' Logged as "modCheckTables: PostCardsSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out bays: BayName text, memo notes and a numeric NotebookSortOrder. BaysMainSe declares
    ''' the same three columns under its own name.
    ''' </summary>
    Public Sub BaysMainSa()
        Try
            strTableName = "BaysMainSa"
            CreateTable(strTableName)
            TextField(strTableName, "BayName", 50)
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "NotebookSortOrder")
        Catch ex As Exception
            ' Logged as "modCheckTables: BaysMainSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Twin of BaysMainSa for the Se table name; keep the two column lists in step when changing
    ''' either.
    ''' </summary>
    Public Sub BaysMainSe()
        Try
            strTableName = "BaysMainSe"
            CreateTable(strTableName)
            TextField(strTableName, "BayName", 50)
            MemoField(strTableName, "Notes")
            NumericField(strTableName, "NotebookSortOrder")
        Catch ex As Exception
            ' Logged as "modCheckTables: BaysMainSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Lays out authorizations: numeric order and order-item references, a 250-character service
    ''' description and a currency AuthorizedAmount. It also has approver and approval-method text,
    ''' a numeric EmployeeID, an approval date and memo notes.
    ''' </summary>
    Public Sub AuthorizationsSe()
        Try
            strTableName = "AuthorizationsSe"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "OrdersItemsID")
            TextField(strTableName, "AuthorizedServiceDescription", 250)
            CurrencyField(strTableName, "AuthorizedAmount")
            TextField(strTableName, "ApprovedBy", 50)
            TextField(strTableName, "ApprovalMethod", 50)
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "DateApproved")
            MemoField(strTableName, "Notes")
        Catch ex As Exception
            ' Logged as "modCheckTables: AuthorizationsSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Declares the same nine columns as AuthorizationsSe, in the same order, under the Sa name.
    ''' </summary>
    Public Sub AuthorizationsSa()
        Try
            strTableName = "AuthorizationsSa"
            CreateTable(strTableName)
            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "OrdersItemsID")
            TextField(strTableName, "AuthorizedServiceDescription", 250)
            CurrencyField(strTableName, "AuthorizedAmount")
            TextField(strTableName, "ApprovedBy", 50)
            TextField(strTableName, "ApprovalMethod", 50)
            NumericField(strTableName, "EmployeeID")
            DateField(strTableName, "DateApproved")
            MemoField(strTableName, "Notes")
        Catch ex As Exception
            ' Logged as "modCheckTables: AuthorizationsSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out vehicle maintenance records. Each row has a numeric ServiceID, month and mileage
    ''' intervals, last and next dates, and last and next mileage. It also has a numeric VehicleID,
    ''' MaintType text and a numeric OrderID. The next date and next mileage are stored as columns
    ''' of their own, and nothing in this Sub computes them from the last values and intervals.
    ''' </summary>
    Public Sub VehicleMaintenanceSa()
        Try
            strTableName = "VehicleMaintenanceSa"
            ' From here on each column call carries its own numbered comment pair, and the calls
            ' follow that numbering.
            CreateTable(strTableName)
            'vehiclemaintenancesa - 001
            'ServiceID
            NumericField(strTableName, "ServiceID")
            'vehiclemaintenancesa - 002
            'MonthsInterval
            NumericField(strTableName, "MonthsInterval")
            'vehiclemaintenancesa - 003
            'LastDate
            DateField(strTableName, "LastDate")
            'vehiclemaintenancesa - 004
            'NextDate
            DateField(strTableName, "NextDate")
            'vehiclemaintenancesa - 005
            'MileageInterval
            NumericField(strTableName, "MileageInterval")
            'vehiclemaintenancesa - 006
            'LastMileage
            NumericField(strTableName, "LastMileage")
            'vehiclemaintenancesa - 007
            'NextMileage
            NumericField(strTableName, "NextMileage")
            'vehiclemaintenancesa - 008
            'VehicleID
            NumericField(strTableName, "VehicleID")
            'vehiclemaintenancesa - 009
            'MaintType
            TextField(strTableName, "MaintType", 50)
            'vehiclemaintenancesa - 010
            'OrderID
            NumericField(strTableName, "OrderID")
        Catch ex As Exception
            ' Logged as "modCheckTables: VehicleMaintenanceSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Same ten columns as VehicleMaintenanceSa, in the same order, under the Se name.
    ''' </summary>
    Public Sub VehicleMaintenanceSe()
        Try
            strTableName = "VehicleMaintenanceSe"
            CreateTable(strTableName)
            ' vehiclemaintenanceSe - 001
            ' ServiceID
            NumericField(strTableName, "ServiceID")
            ' vehiclemaintenanceSe - 002
            ' MonthsInterval
            NumericField(strTableName, "MonthsInterval")
            ' vehiclemaintenanceSe - 003
            ' LastDate
            DateField(strTableName, "LastDate")
            ' vehiclemaintenanceSe - 004
            ' NextDate
            DateField(strTableName, "NextDate")
            ' vehiclemaintenanceSe - 005
            ' MileageInterval
            NumericField(strTableName, "MileageInterval")
            ' vehiclemaintenanceSe - 006
            ' LastMileage
            NumericField(strTableName, "LastMileage")
            ' vehiclemaintenanceSe - 007
            ' NextMileage
            NumericField(strTableName, "NextMileage")
            ' vehiclemaintenanceSe - 008
            ' VehicleID
            NumericField(strTableName, "VehicleID")
            ' vehiclemaintenanceSe - 009
            ' MaintType
            TextField(strTableName, "MaintType", 50)
            ' vehiclemaintenanceSe - 010
            ' OrderID
            NumericField(strTableName, "OrderID")
        Catch ex As Exception
            ' Logged as "modCheckTables: VehicleMaintenanceSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Declares exactly the column list of VehicleMaintenanceSe under its own table name, including
    ''' VehicleID and the three mileage columns.
    ''' </summary>
    Public Sub EquipmentMaintenanceSe()
        Try
            strTableName = "EquipmentMaintenanceSe"
            CreateTable(strTableName)
            ' equipmentmaintenanceSe - 001
            ' ServiceID
            NumericField(strTableName, "ServiceID")
            ' equipmentmaintenanceSe - 002
            ' MonthsInterval
            NumericField(strTableName, "MonthsInterval")
            ' equipmentmaintenanceSe - 003
            ' LastDate
            DateField(strTableName, "LastDate")
            ' equipmentmaintenanceSe - 004
            ' NextDate
            DateField(strTableName, "NextDate")
            ' equipmentmaintenanceSe - 005
            ' MileageInterval
            NumericField(strTableName, "MileageInterval")
            ' equipmentmaintenanceSe - 006
            ' LastMileage
            NumericField(strTableName, "LastMileage")
            ' equipmentmaintenanceSe - 007
            ' NextMileage
            NumericField(strTableName, "NextMileage")
            ' equipmentmaintenanceSe - 008
            ' VehicleID
            NumericField(strTableName, "VehicleID")
            ' equipmentmaintenanceSe - 009
            ' MaintType
            TextField(strTableName, "MaintType", 50)
            ' equipmentmaintenanceSe - 010
            ' OrderID
            NumericField(strTableName, "OrderID")
        Catch ex As Exception
            ' Logged as "modCheckTables: EquipmentMaintenanceSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out a maintenance schedule setting: a numeric ServiceID, a 50-character ServiceName,
    ''' numeric month and mileage intervals, and MaintType text. The ServiceID, interval and
    ''' MaintType names match columns in VehicleMaintenanceSa.
    ''' </summary>
    Public Sub SettingsVehicleMaintSchedSa()
        Try
            strTableName = "SettingsVehicleMaintSchedSa"
            CreateTable(strTableName)
            ' settingsmaintenancesa - 001
            ' ServiceID
            NumericField(strTableName, "ServiceID")
            ' settingsmaintenancesa - 002
            ' ServiceName
            TextField(strTableName, "ServiceName", 50)
            ' settingsmaintenancesa - 003
            ' MonthsInterval
            NumericField(strTableName, "MonthsInterval")
            ' settingsmaintenancesa - 004
            ' MileageInterval
            NumericField(strTableName, "MileageInterval")
            ' settingsmaintenancesa - 005
            ' MaintType
            TextField(strTableName, "MaintType", 50)
        Catch ex As Exception
            ' Logged as "modCheckTables: SettingsVehicleMaintSchedSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Same five columns as SettingsVehicleMaintSchedSa. The table name passed on is the literal on
    ''' the next line.
    ''' </summary>
    Public Sub SettingsEquipmentMaintSchedSe()
        Try
            strTableName = "SettingsEquipmtneMaintSchedSe"
            CreateTable(strTableName)
            ' settingsmaintenancese - 001
            ' ServiceID
            NumericField(strTableName, "ServiceID")
            ' settingsmaintenancese - 002
            ' ServiceName
            TextField(strTableName, "ServiceName", 50)
            ' settingsmaintenancese - 003
            ' MonthsInterval
            NumericField(strTableName, "MonthsInterval")
            ' settingsmaintenancese - 004
            ' MileageInterval
            NumericField(strTableName, "MileageInterval")
            ' settingsmaintenancese - 005
            ' MaintType
            TextField(strTableName, "MaintType", 50)
        Catch ex As Exception
            ' The log names the Sub, SettingsEquipmentMaintSchedSe, not the table literal assigned
            ' above.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Lays out a make/model list as two 50-character text columns. EquipmentMakesModelsSe and
    ''' VehicleMakesModelsSr declare the same pair under their own names.
    ''' </summary>
    Public Sub VehicleMakesModelsSa()
        Try
            strTableName = "VehicleMakesModelsSa"
            CreateTable(strTableName)
            ' vehiclemakesmodelsSa - 001
            ' Make
            TextField(strTableName, "Make", 50)
            ' vehiclemakesmodelsSa - 002
            ' Model
            TextField(strTableName, "Model", 50)
        Catch ex As Exception
            ' Logged as "modCheckTables: VehicleMakesModelsSa: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Same Make and Model pair as VehicleMakesModelsSa, under the Se name.
    ''' </summary>
    Public Sub EquipmentMakesModelsSe()
        Try
            strTableName = "EquipmentMakesModelsSe"
            CreateTable(strTableName)
            ' equipmentmakesmodelsSe - 001
            ' Make
            TextField(strTableName, "Make", 50)
            ' equipmentmakesmodelsSe - 002
            ' Model
            TextField(strTableName, "Model", 50)
        Catch ex As Exception
            ' Logged as "modCheckTables: EquipmentMakesModelsSe: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Same Make and Model pair again, under the Sr name.
    ''' </summary>
    Public Sub VehicleMakesModelsSr()
        Try
            strTableName = "VehicleMakesModelsSr"
            CreateTable(strTableName)
            ' vehiclemakesmodelsSr - 001
            ' Make
            TextField(strTableName, "Make", 50)
            ' vehiclemakesmodelsSr- 002
            ' Model
            TextField(strTableName, "Model", 50)
        Catch ex As Exception
            ' Logged as "modCheckTables: VehicleMakesModelsSr: " plus the message.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub


    'SalesTicketsMainSa
    Public Sub SalesTicketsMainSa()
        ' Lays out a sales ticket header. It has creation and closing date-times, a numeric
        ' CustomerID with first and last names, and product, service and cost totals. It also has
        ' two employee references, an order type, Closed, Removed and VoidOrder flags, and two tax
        ' totals with TotalTotal. Last come an order number, numeric loyalty points redeemed, a
        ' 20-character AppID and a flag for QuickBooks synchronization.
        Try
            ' The 000 creation comment follows this assignment. strTableName is still set before
            ' CreateTable reads it.
            strTableName = "SalesTicketsMainSa"
            'salestickettswillcall - 000
            CreateTable(strTableName)
            'salestickettswillcall - 001
            'CreationDateTime
            DateField(strTableName, "CreationDateTime")
            'salestickettswillcall - 002
            'CustomerID
            NumericField(strTableName, "CustomerID")
            'salestickettswillcall - 003
            'CustomerName
            TextField(strTableName, "CustomerName", 50)
            'salestickettswillcall - 003
            'CustomerLastName
            TextField(strTableName, "CustomerLastName", 50)
            'salestickettswillcall - 004
            'TotalProducts
            CurrencyField(strTableName, "TotalProducts")
            'salestickettswillcall - 005
            'TotalServices
            CurrencyField(strTableName, "TotalServices")
            'salestickettswillcall - 006
            'TotalCost
            CurrencyField(strTableName, "TotalCost")
            'salestickettswillcall - 007
            'Employee1ID
            NumericField(strTableName, "Employee1ID")
            'salestickettswillcall - 008
            'Employee2ID
            NumericField(strTableName, "Employee2ID")
            'salestickettswillcall - 009
            'OrderType
            TextField(strTableName, "OrderType", 50)
            'salestickettswillcall - 010
            'Closed
            BooleanField(strTableName, "Closed")
            'salestickettswillcall - 011
            'ClosedDateTime
            DateField(strTableName, "ClosedDateTime")
            'salestickettswillcall - 012
            'TotalTax1
            CurrencyField(strTableName, "TotalTax1")
            'salestickettswillcall - 013
            'TotalTax2
            CurrencyField(strTableName, "TotalTax2")
            'salestickettswillcall - 014
            'TotalTotal
            CurrencyField(strTableName, "TotalTotal")
            'salestickettswillcall - 015
            'OrderNumber
            NumericField(strTableName, "OrderNumber")
            'salestickettswillcall - 016
            'LoyaltyPointsRedeemed
            NumericField(strTableName, "LoyaltyPointsRedeemed")
            'salestickettswillcall - 017
            'Removed
            BooleanField(strTableName, "Removed")
            'salestickettswillcall - 018
            'AppID
            TextField(strTableName, "AppID", 20)
            'salestickettswillcall - 019
            'VoidOrder
            BooleanField(strTableName, "VoidOrder")
            'salestickettswillcall - 019
            'QuickBooksSynchronized
            BooleanField(strTableName, "QuickBooksSynchronized")
        Catch ex As Exception
            ' As in every Sub here, the catch ends the Sub quietly. The caller cannot tell from
            ' the return that some columns were skipped, and the LogError entry, here starting
            ' "modCheckTables: SalesTicketsMainSa: ", is the only trace.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub
End Module
