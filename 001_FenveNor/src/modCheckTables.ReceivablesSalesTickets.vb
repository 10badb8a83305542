' Lays out, table by table, the columns wanted in the receivables, payments, sales, sales-ticket
' and appointment tables by handing a table name and a column name to helper routines. Each public
' sub assigns the module-level strTableName, calls CreateTable with it, then makes one field call
' per column in a fixed order, passing strTableName every time. Because strTableName is shared
' rather than local, it keeps the name set by whichever sub ran last. Each sub wraps all its calls
' in a single Try block. A failure on any column skips the rest of that table and is only logged,
' and the caller moves on.
Partial Module modCheckTables

    ''' <summary>
    ''' First of three receivables-main subs (Ss, St, Fo) with identical column lists, so a column
    ''' added to one usually needs adding to the other two to keep them in step.
    ''' </summary>
    Public Sub ReceivablesMainSs()
        Try
            ' strTableName is assigned, not declared, here, so this writes shared module state
            ' that every later helper call in this sub reads through the argument list.
            strTableName = "ReceivablesMainSs"
            ' CreateTable is called before any field helper, so each column call below is made
            ' against a table name that has already gone through table creation in this sub.
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")

            DateField(strTableName, "DateTimeEntered")

            ' In the receivables-main tables CustomerID and OrderID are memo columns, while the
            ' payments and sales tables declare the same names as numeric, so values moved between
            ' them may need conversion.
            MemoField(strTableName, "CustomerID")

            MemoField(strTableName, "OrderID")

            CurrencyField(strTableName, "AmountOwed")

            CurrencyField(strTableName, "AmountPaid")

            ' QuickBooksSynchronized is Boolean in the main tables but Numeric in every payments
            ' table below, so code reading both must not assume one type.
            BooleanField(strTableName, "QuickBooksSynchronized")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            ' GetCurrentMethod.Name yields the name of the running sub, so a failure here logs,
            ' for example, "modCheckTables: ReceivablesMainSs: <message> ". The exception is
            ' swallowed and the sub returns normally, leaving any columns after the failing call
            ' unprocessed.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same nine columns in the same order as ReceivablesMainSs, differing only in the table name.
    ''' </summary>
    Public Sub ReceivablesMainSt()
        Try
            strTableName = "ReceivablesMainSt"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")

            DateField(strTableName, "DateTimeEntered")

            MemoField(strTableName, "CustomerID")

            MemoField(strTableName, "OrderID")

            CurrencyField(strTableName, "AmountOwed")

            CurrencyField(strTableName, "AmountPaid")

            BooleanField(strTableName, "QuickBooksSynchronized")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Third copy of the receivables-main layout, again only the table name differs.
    ''' </summary>
    Public Sub ReceivablesMainFo()
        Try
            strTableName = "ReceivablesMainFo"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")

            DateField(strTableName, "DateTimeEntered")

            MemoField(strTableName, "CustomerID")

            MemoField(strTableName, "OrderID")

            CurrencyField(strTableName, "AmountOwed")

            CurrencyField(strTableName, "AmountPaid")

            BooleanField(strTableName, "QuickBooksSynchronized")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Base payments layout, where CustomerID stays a plain NumericField with no scale change,
    ''' unlike the Sa, Se and Sd variants.
    ''' </summary>
    Public Sub ReceivablesPayments()
        Try
            strTableName = "ReceivablesPayments"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            ' Declared numeric here rather than Boolean, matching every other payments table in
            ' this module.
            NumericField(strTableName, "QuickBooksSynchronized")

            ' Each text column here passes 50 as the third argument, the same value used for all
            ' payment text fields.
            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

            ' This table has both RefNumber and ReferenceNumber, and lists ReferenceNumber last,
            ' after Uploaded, while the other payments subs place it straight after RefNumber.
            TextField(strTableName, "ReferenceNumber", 50)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Fullest payments layout, sharing every column with Se and adding TotalInvoiceAmount and
    ''' ReceivablesMainID beyond the base payments table.
    ''' </summary>
    Public Sub ReceivablesPaymentsSa()
        Try
            strTableName = "ReceivablesPaymentsSa"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            ' ChangeNumericScale comes directly after the NumericField call for the same column,
            ' so both calls target CustomerID in that order within one pass.
            ChangeNumericScale(strTableName, "CustomerID")

            ' TotalInvoiceAmount appears only in the Sa and Se payments tables. Sd, Fo, Ss, St and
            ' the base table do not declare it.
            CurrencyField(strTableName, "TotalInvoiceAmount")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            NumericField(strTableName, "QuickBooksSynchronized")

            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            TextField(strTableName, "ReferenceNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

            ' ReceivablesMainID is declared only in Sa, Se and Sd, as the last column of each.
            NumericField(strTableName, "ReceivablesMainID")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Column list matches ReceivablesPaymentsSa entry for entry, including the CustomerID scale
    ''' change and TotalInvoiceAmount.
    ''' </summary>
    Public Sub ReceivablesPaymentsSe()
        Try
            strTableName = "ReceivablesPaymentsSe"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            ' Same NumericField-then-ChangeNumericScale pairing on CustomerID as in Sa.
            ChangeNumericScale(strTableName, "CustomerID")

            CurrencyField(strTableName, "TotalInvoiceAmount")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            NumericField(strTableName, "QuickBooksSynchronized")

            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            TextField(strTableName, "ReferenceNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

            NumericField(strTableName, "ReceivablesMainID")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Like Sa and Se but without TotalInvoiceAmount. It still keeps the CustomerID scale change
    ''' and ReceivablesMainID.
    ''' </summary>
    Public Sub ReceivablesPaymentsSd()
        Try
            strTableName = "ReceivablesPaymentsSd"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            ' Scale change on CustomerID, kept after its NumericField call as in the other two
            ' variants that use it.
            ChangeNumericScale(strTableName, "CustomerID")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            NumericField(strTableName, "QuickBooksSynchronized")

            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            TextField(strTableName, "ReferenceNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

            ' Last column, matching the position of ReceivablesMainID in Sa and Se.
            NumericField(strTableName, "ReceivablesMainID")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Fo, Ss and St payments share one layout: the base columns with ReferenceNumber after
    ''' RefNumber, no scale change, no TotalInvoiceAmount and no ReceivablesMainID.
    ''' </summary>
    Public Sub ReceivablesPaymentsFo()
        Try
            strTableName = "ReceivablesPaymentsFo"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            NumericField(strTableName, "QuickBooksSynchronized")

            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            TextField(strTableName, "ReferenceNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as ReceivablesPaymentsFo, differing only in table name.
    ''' </summary>
    Public Sub ReceivablesPaymentsSs()
        Try
            strTableName = "ReceivablesPaymentsSs"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            NumericField(strTableName, "QuickBooksSynchronized")

            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            TextField(strTableName, "ReferenceNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as ReceivablesPaymentsFo and ReceivablesPaymentsSs.
    ''' </summary>
    Public Sub ReceivablesPaymentsSt()
        Try
            strTableName = "ReceivablesPaymentsSt"
            CreateTable(strTableName)

            DateField(strTableName, "PaymentDate")

            DateField(strTableName, "SaleDate")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "CustomerID")

            CurrencyField(strTableName, "AmountPaid")

            CurrencyField(strTableName, "AmountOwed")

            NumericField(strTableName, "PartialPaymentNumber")

            NumericField(strTableName, "QuickBooksSynchronized")

            TextField(strTableName, "PaymentMethod", 50)

            TextField(strTableName, "RefNumber", 50)

            TextField(strTableName, "ReferenceNumber", 50)

            MemoField(strTableName, "Memo")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Line-item layout with both per-unit and total amounts for cost and price, plus two tax
    ''' columns and labor hours.
    ''' </summary>
    Public Sub SalesItems()
        Try
            strTableName = "SalesItems"
            CreateTable(strTableName)

            ' SalesID is numeric, the column this item table carries to relate a line to a sale
            ' row.
            NumericField(strTableName, "SalesID")

            TextField(strTableName, "ItemType", 50)

            TextField(strTableName, "ItemCode", 50)

            TextField(strTableName, "ItemName", 50)

            NumericField(strTableName, "Qty")

            CurrencyField(strTableName, "SingleCost")

            CurrencyField(strTableName, "SinglePrice")

            CurrencyField(strTableName, "TotalCost")

            CurrencyField(strTableName, "TotalPrice")

            CurrencyField(strTableName, "Tax1")

            CurrencyField(strTableName, "Tax2")

            ' LaborHours is a plain NumericField here. No scale change is applied, unlike the
            ' commission columns in SalesMain.
            NumericField(strTableName, "LaborHours")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Largest layout in the module, holding totals, per-method amounts, profit figures, two
    ''' employee slots with their commissions and the upload and sync flags.
    ''' </summary>
    Public Sub SalesMain()
        Try
            strTableName = "SalesMain"
            CreateTable(strTableName)

            DateField(strTableName, "DateOfSale")

            NumericField(strTableName, "CustomerID")

            NumericField(strTableName, "OrderID")

            NumericField(strTableName, "EmployeeID1")

            NumericField(strTableName, "EmployeeID2")

            NumericField(strTableName, "VehicleID")

            NumericField(strTableName, "TotalLaborHours")

            CurrencyField(strTableName, "TotalCost")

            TextField(strTableName, "PaymentType", 50)

            CurrencyField(strTableName, "TotalTax1")

            CurrencyField(strTableName, "TotalTax2")

            CurrencyField(strTableName, "TotalAmount")

            CurrencyField(strTableName, "TotalAmountWithTax")

            TextField(strTableName, "CreditCardType", 50)

            CurrencyField(strTableName, "CreditCardAmount")

            CurrencyField(strTableName, "CashAmount")

            CurrencyField(strTableName, "CheckAmount")

            CurrencyField(strTableName, "GrossProfit")

            CurrencyField(strTableName, "NetProfit")

            TextField(strTableName, "OrderType", 50)

            ' AppID is passed 50 here, while the sales-ticket main tables pass 20 for a column of
            ' the same name.
            TextField(strTableName, "AppID", 50)

            MemoField(strTableName, "Comments")

            NumericField(strTableName, "Employee1Commission")

            ' Each commission column gets ChangeNumericScale immediately after its NumericField
            ' call, the same pairing used for CustomerID in the Sa, Se and Sd payments tables.
            ChangeNumericScale(strTableName, "Employee1Commission")

            NumericField(strTableName, "Employee2Commission")

            ChangeNumericScale(strTableName, "Employee2Commission")

            BooleanField(strTableName, "Upload")

            BooleanField(strTableName, "Uploaded")

            ' QuickBooksSynchronized is Boolean here, as in the receivables-main and sales-ticket
            ' main tables.
            BooleanField(strTableName, "QuickBooksSynchronized")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' First of three ticket-item subs (Salon, St, Fo) with identical eleven-column lists, so
    ''' changes to one usually belong in all three.
    ''' </summary>
    Public Sub SalesTicketsItemsSalon()
        Try
            strTableName = "SalesTicketsItemsSalon"
            CreateTable(strTableName)

            ' SalesTicketsMainID is numeric, matching the ticket-main tables declared by the sub
            ' of the same suffix.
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

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Ticket-main layout shared by Salon and Fo. The St variant differs by one extra column.
    ''' </summary>
    Public Sub SalesTicketsMainSalon()
        Try
            strTableName = "SalesTicketsMainSalon"
            CreateTable(strTableName)

            DateField(strTableName, "CreationDateTime")

            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "CustomerName", 50)

            TextField(strTableName, "CustomerLastName", 50)

            CurrencyField(strTableName, "TotalProducts")

            CurrencyField(strTableName, "TotalServices")

            CurrencyField(strTableName, "TotalCost")

            NumericField(strTableName, "Employee1ID")

            NumericField(strTableName, "Employee2ID")

            TextField(strTableName, "OrderType", 50)

            ' Closed and ClosedDateTime are declared as a pair, a flag plus a date, both filled by
            ' separate calls.
            BooleanField(strTableName, "Closed")

            DateField(strTableName, "ClosedDateTime")

            CurrencyField(strTableName, "TotalTax1")

            CurrencyField(strTableName, "TotalTax2")

            CurrencyField(strTableName, "TotalTotal")

            NumericField(strTableName, "OrderNumber")

            NumericField(strTableName, "LoyaltyPointsRedeemed")

            BooleanField(strTableName, "Removed")

            ' Third argument 20 for AppID in all three ticket-main tables, against 50 in
            ' SalesMain.
            TextField(strTableName, "AppID", 20)

            BooleanField(strTableName, "VoidOrder")

            BooleanField(strTableName, "QuickBooksSynchronized")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as SalesTicketsItemsSalon.
    ''' </summary>
    Public Sub SalesTicketsItemsSt()
        Try
            strTableName = "SalesTicketsItemsSt"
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

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same as SalesTicketsMainSalon except for the extra BedID column after Employee2ID.
    ''' </summary>
    Public Sub SalesTicketsMainSt()
        Try
            strTableName = "SalesTicketsMainSt"
            CreateTable(strTableName)

            DateField(strTableName, "CreationDateTime")

            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "CustomerName", 50)

            TextField(strTableName, "CustomerLastName", 50)

            CurrencyField(strTableName, "TotalProducts")

            CurrencyField(strTableName, "TotalServices")

            CurrencyField(strTableName, "TotalCost")

            NumericField(strTableName, "Employee1ID")

            NumericField(strTableName, "Employee2ID")

            ' BedID is declared only in this ticket-main variant.
            NumericField(strTableName, "BedID")

            TextField(strTableName, "OrderType", 50)

            BooleanField(strTableName, "Closed")

            DateField(strTableName, "ClosedDateTime")

            CurrencyField(strTableName, "TotalTax1")

            CurrencyField(strTableName, "TotalTax2")

            CurrencyField(strTableName, "TotalTotal")

            NumericField(strTableName, "OrderNumber")

            NumericField(strTableName, "LoyaltyPointsRedeemed")

            BooleanField(strTableName, "Removed")

            TextField(strTableName, "AppID", 20)

            BooleanField(strTableName, "VoidOrder")

            BooleanField(strTableName, "QuickBooksSynchronized")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as the Salon and St ticket-item tables.
    ''' </summary>
    Public Sub SalesTicketsItemsFo()
        Try
            strTableName = "SalesTicketsItemsFo"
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

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as SalesTicketsMainSalon, without BedID.
    ''' </summary>
    Public Sub SalesTicketsMainFo()
        Try
            strTableName = "SalesTicketsMainFo"
            CreateTable(strTableName)

            DateField(strTableName, "CreationDateTime")

            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "CustomerName", 50)

            TextField(strTableName, "CustomerLastName", 50)

            CurrencyField(strTableName, "TotalProducts")

            CurrencyField(strTableName, "TotalServices")

            CurrencyField(strTableName, "TotalCost")

            NumericField(strTableName, "Employee1ID")

            NumericField(strTableName, "Employee2ID")

            TextField(strTableName, "OrderType", 50)

            BooleanField(strTableName, "Closed")

            DateField(strTableName, "ClosedDateTime")

            CurrencyField(strTableName, "TotalTax1")

            CurrencyField(strTableName, "TotalTax2")

            CurrencyField(strTableName, "TotalTotal")

            NumericField(strTableName, "OrderNumber")

            NumericField(strTableName, "LoyaltyPointsRedeemed")

            BooleanField(strTableName, "Removed")

            TextField(strTableName, "AppID", 20)

            BooleanField(strTableName, "VoidOrder")

            BooleanField(strTableName, "QuickBooksSynchronized")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Appointment layout holding start values, text details, a numeric color and length, a deleted
    ''' flag, a reminder-sent flag and five alarm flags.
    ''' </summary>
    Public Sub ScAppointmentsSc()
        Try
            strTableName = "ScAppointmentsSc"
            CreateTable(strTableName)

            ' StartDate and StartTime are both declared with DateField, so the time is held in a
            ' date-typed column rather than text or numeric.
            DateField(strTableName, "StartDate")

            DateField(strTableName, "StartTime")

            TextField(strTableName, "Subject", 50)

            MemoField(strTableName, "Details")

            TextField(strTableName, "Room", 50)

            TextField(strTableName, "Category", 50)

            ' CellColor and Length are numeric with no scale change.
            NumericField(strTableName, "CellColor")

            NumericField(strTableName, "Length")

            BooleanField(strTableName, "Deleted")

            BooleanField(strTableName, "SentReminderEmail")

            TextField(strTableName, "RefID", 50)

            TextField(strTableName, "AlarmWindowText", 50)

            BooleanField(strTableName, "AlarmIsArmed")

            BooleanField(strTableName, "AlarmReminder")

            BooleanField(strTableName, "AlarmAllowOpen")

            BooleanField(strTableName, "AlarmAllowSnooze")

            ' Last of the alarm flags. The catch below logs with the same format as every other
            ' sub in this module.
            BooleanField(strTableName, "AlarmWasDismissed")
        Catch ex As Exception
            ' Logs, for example, "modCheckTables: ScAppointmentsSc: <message> " and returns
            ' without rethrowing.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

End Module
