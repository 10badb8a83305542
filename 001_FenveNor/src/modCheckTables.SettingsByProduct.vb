' Builds or extends settings tables, one per product variant, by describing each table as a fixed
' list of columns. Each public sub stores its table name in the module-level strTableName, passes
' it to CreateTable, and then makes one helper call per column, choosing TextField, MemoField,
' BooleanField, NumericField, NumericDecimalField, CurrencyField or DateField. The subs share only
' strTableName and the helpers, so they can run in any order, but inside a sub the name must be
' set before CreateTable. A failure inside any sub is caught there and logged through LogError, so
' it does not stop the caller from running the next sub.
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Module modCheckTables

    ''' <summary>
    ''' Describes the SettingsHo table. Its list is the only one with the four ExtraField labels. It
    ''' has four document counters and five part locations, where SettingsSa has seven counters and
    ''' ten locations.
    ''' </summary>
    Public Sub SettingsHo()
        Try
            ' strTableName is not declared in this sub, so with Option Explicit On it must resolve
            ' to a variable at module or project scope. It keeps the value "SettingsHo" after this
            ' sub returns, until another sub assigns it.
            strTableName = "SettingsHo"
            ' The table is named before any column call, and every call below passes the same
            ' strTableName as its first argument. Calling a column helper ahead of this line would
            ' name a table that CreateTable has not yet handled in this run.
            CreateTable(strTableName)


            ' TextField takes a third argument for the column size, while the Boolean, Memo,
            ' Numeric, Currency and Date helpers take only the table and column name.
            BooleanField(strTableName, "UseCategories")
            TextField(strTableName, "ExtraField1Label", 50)
            TextField(strTableName, "ExtraField2Label", 50)
            TextField(strTableName, "ExtraField3Label", 50)
            TextField(strTableName, "ExtraField4Label", 50)
            ' OnlineCustID is a NumericField here and in SettingsSa, SettingsSe and SettingsSr, so
            ' the same column name gets the same helper in every table that has it.
            NumericField(strTableName, "OnlineCustID")
            ' The five markup names are 50-size text columns. Any matching markup amounts are not
            ' part of this table.
            TextField(strTableName, "Markup1Name", 50)
            TextField(strTableName, "Markup2Name", 50)
            TextField(strTableName, "Markup3Name", 50)
            TextField(strTableName, "Markup4Name", 50)
            TextField(strTableName, "Markup5Name", 50)
            TextField(strTableName, "LaborRate1Name", 50)
            ' Labor rates come in numbered pairs, each a 50-size name followed by a CurrencyField
            ' hourly amount. Pair n is LaborRatenName then LaborRatenPerHourAmt, for n from 1 to
            ' 5.
            CurrencyField(strTableName, "LaborRate1PerHourAmt")
            TextField(strTableName, "LaborRate2Name", 50)
            CurrencyField(strTableName, "LaborRate2PerHourAmt")
            TextField(strTableName, "LaborRate3Name", 50)
            CurrencyField(strTableName, "LaborRate3PerHourAmt")
            TextField(strTableName, "LaborRate4Name", 50)
            CurrencyField(strTableName, "LaborRate4PerHourAmt")
            TextField(strTableName, "LaborRate5Name", 50)
            CurrencyField(strTableName, "LaborRate5PerHourAmt")

            ' Footers and messages use MemoField, which takes no size argument. Text meant to
            ' exceed a TextField limit belongs in this kind of column.
            MemoField(strTableName, "EstimateFooter")
            MemoField(strTableName, "RepairOrderFooter")
            MemoField(strTableName, "InvoiceFooter")
            MemoField(strTableName, "ReceiptFooter")
            BooleanField(strTableName, "PrintReceipts")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UseCategories")
            TextField(strTableName, "EstInvHeader1", 50)
            TextField(strTableName, "EstInvHeader2", 50)
            TextField(strTableName, "EstInvHeader3", 50)
            BooleanField(strTableName, "PrintPartCondition")
            ' Each Current…Number counter is a NumericField. This table has four counters:
            ' estimate, partial payment, repair order and invoice.
            NumericField(strTableName, "CurrentEstimateNumber")
            NumericField(strTableName, "CurrentPartialPaymentNumber")
            NumericField(strTableName, "CurrentRepairOrderNumber")
            NumericField(strTableName, "CurrentInvoiceNumber")
            BooleanField(strTableName, "EnableOnlineRepairHistory")
            BooleanField(strTableName, "EnableOnlineRepairStatus")
            BooleanField(strTableName, "PrintPartNumbers")
            MemoField(strTableName, "RepairOrderMessage2")
            ' PrimaryPartsLocation and PartLoc1 to PartLoc5 are all 50-size text columns.
            ' SettingsSa, SettingsSe and SettingsSr extend the numbered series to PartLoc10.
            TextField(strTableName, "PrimaryPartsLocation", 50)
            MemoField(strTableName, "PaymentReceiptMessage")
            MemoField(strTableName, "CurrentPayReceiptMessage")
            TextField(strTableName, "PartLoc1", 50)
            TextField(strTableName, "PartLoc2", 50)
            TextField(strTableName, "PartLoc3", 50)
            TextField(strTableName, "PartLoc4", 50)
            TextField(strTableName, "PartLoc5", 50)
            TextField(strTableName, "GSTTPS", 50)
            BooleanField(strTableName, "PhoneNumOnOrders")
            BooleanField(strTableName, "LaborEstimating")
            BooleanField(strTableName, "ProcessCreditCards")
            BooleanField(strTableName, "QuickBooksExport")
            BooleanField(strTableName, "UpdateInventory")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            ' AdminPasswordLastUpdated is the only column that any sub here creates with
            ' DateField.
            DateField(strTableName, "AdminPasswordLastUpdated")


        Catch ex As Exception
            ' A failure in any helper skips every later column call in this sub. The logged text
            ' is the module name, the running method's name from reflection and the exception
            ' message, with a trailing space. For example, an exception with message "X" raised
            ' here logs "modCheckTables: SettingsHo: X ".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")

        End Try

    End Sub

    ''' <summary>
    ''' Describes the SettingsSa table, the longest list here. Compared with SettingsHo it adds
    ''' payment-receipt and customer-statement footers, three more counters, PartLoc6 to PartLoc10,
    ''' scheduling and payroll options, labor import settings, automatic markup, shop materials and
    ''' the two generic vehicle columns. It lacks the ExtraField labels.
    ''' </summary>
    Public Sub SettingsSa()
        Try
            ' Overwrites strTableName, so any earlier value from another sub is replaced before
            ' CreateTable runs.
            strTableName = "SettingsSa"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "Markup1Name", 50)
            TextField(strTableName, "Markup2Name", 50)
            TextField(strTableName, "Markup3Name", 50)
            TextField(strTableName, "Markup4Name", 50)
            TextField(strTableName, "Markup5Name", 50)
            TextField(strTableName, "LaborRate1Name", 50)
            CurrencyField(strTableName, "LaborRate1PerHourAmt")
            TextField(strTableName, "LaborRate2Name", 50)
            CurrencyField(strTableName, "LaborRate2PerHourAmt")
            TextField(strTableName, "LaborRate3Name", 50)
            CurrencyField(strTableName, "LaborRate3PerHourAmt")
            TextField(strTableName, "LaborRate4Name", 50)
            CurrencyField(strTableName, "LaborRate4PerHourAmt")
            TextField(strTableName, "LaborRate5Name", 50)
            CurrencyField(strTableName, "LaborRate5PerHourAmt")

            'default settings
            MemoField(strTableName, "EstimateFooter")
            ' From here to CompanyNameDefault, SettingsSe makes the same calls in the same order.
            ' A change meant for both tables has to be made in both subs.
            MemoField(strTableName, "RepairOrderFooter")
            MemoField(strTableName, "InvoiceFooter")
            MemoField(strTableName, "ReceiptFooter")
            MemoField(strTableName, "PaymentReceiptFooter")
            MemoField(strTableName, "CustomerStatementFooter")
            BooleanField(strTableName, "PrintReceipts")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UseCategories")
            TextField(strTableName, "EstInvHeader1", 50)
            TextField(strTableName, "EstInvHeader2", 50)
            TextField(strTableName, "EstInvHeader3", 50)
            BooleanField(strTableName, "PrintPartCondition")
            NumericField(strTableName, "CurrentEstimateNumber")
            NumericField(strTableName, "CurrentPartialPaymentNumber")
            NumericField(strTableName, "CurrentRepairOrderNumber")
            NumericField(strTableName, "CurrentInvoiceNumber")
            ' This table has seven counters. On top of the four in SettingsHo it adds sales
            ' ticket, customer statement and purchase order numbers.
            NumericField(strTableName, "CurrentSalesTicketNumber")
            NumericField(strTableName, "CurrentCustomerStatementNumber")
            NumericField(strTableName, "CurrentPurchaseOrderNumber")
            BooleanField(strTableName, "EnableOnlineRepairHistory")
            BooleanField(strTableName, "EnableOnlineRepairStatus")
            BooleanField(strTableName, "PrintPartNumbers")
            MemoField(strTableName, "RepairOrderMessage2")
            TextField(strTableName, "PrimaryPartsLocation", 50)
            MemoField(strTableName, "PaymentReceiptMessage")
            MemoField(strTableName, "CurrentPayReceiptMessage")
            TextField(strTableName, "PartLoc1", 50)
            TextField(strTableName, "PartLoc2", 50)
            TextField(strTableName, "PartLoc3", 50)
            TextField(strTableName, "PartLoc4", 50)
            TextField(strTableName, "PartLoc5", 50)
            TextField(strTableName, "PartLoc6", 50)
            TextField(strTableName, "PartLoc7", 50)
            TextField(strTableName, "PartLoc8", 50)
            TextField(strTableName, "PartLoc9", 50)
            TextField(strTableName, "PartLoc10", 50)
            TextField(strTableName, "GSTTPS", 50)
            BooleanField(strTableName, "PhoneNumOnOrders")
            BooleanField(strTableName, "LaborEstimating")
            BooleanField(strTableName, "ProcessCreditCards")
            BooleanField(strTableName, "QuickBooksExport")
            BooleanField(strTableName, "UpdateInventory")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            ' TimeOffColor is stored through NumericField, not as text, unlike the other display
            ' options around it, which are Booleans.
            NumericField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeSchedule")
            ' Text sizes differ by column: 20 for SchedulingProvider, 10 for OvertimeHours, 50 for
            ' RoundingType, 250 for the reminder subject and 15 for MarkupType. A longer value
            ' needs its size raised at the matching call.
            TextField(strTableName, "SchedulingProvider", 20)
            BooleanField(strTableName, "UseSSN")
            BooleanField(strTableName, "PayPeriodOverTime")
            TextField(strTableName, "RoundingType", 50)
            ' OvertimeHours is a 10-size text column, while DailyWeeklyOvertimeHours further down
            ' is a NumericField. The two overtime columns therefore hold different kinds of value.
            TextField(strTableName, "OvertimeHours", 10)
            BooleanField(strTableName, "AllowViewPrintHours")
            TextField(strTableName, "AppointmentReminderMessageSubject", 250)
            MemoField(strTableName, "AppointmentReminderMessageBody")
            TextField(strTableName, "MarkupType", 15)
            BooleanField(strTableName, "ColorDayOff")
            BooleanField(strTableName, "ColorTimeOff")
            BooleanField(strTableName, "ImportLaborTax1")
            BooleanField(strTableName, "ImportLaborTax2")
            ' The labor import group holds two Boolean tax flags, a 20-size choice and a 250-size
            ' file location. SettingsSe and SettingsSr repeat these four calls.
            TextField(strTableName, "ImportLaborChoice", 20)
            TextField(strTableName, "ImportLaborFileLocation", 250)
            BooleanField(strTableName, "AutoMarkupNonInventoriedParts")
            ' The percentage column uses NumericDecimalField rather than NumericField. The column
            ' type each one produces is decided inside those helpers.
            NumericDecimalField(strTableName, "AutoMarkupNonInventoriedPartsMarkupPercentage")
            BooleanField(strTableName, "DoNotPrePopulatePartsLists")
            BooleanField(strTableName, "AutoAddNonInventoriedItems")
            NumericField(strTableName, "DailyWeeklyOvertimeHours")

            'Cool new Shop Supplies feature!
            BooleanField(strTableName, "UseShopMaterials")
            ' The shop materials group is a 250-size name, price and cost as currency, two
            ' percentages as NumericDecimalField and two tax flags. SettingsSe repeats the same
            ' eight calls.
            TextField(strTableName, "ShopMaterialsName", 250)
            CurrencyField(strTableName, "ShopMaterialsPrice")
            CurrencyField(strTableName, "ShopMaterialsCost")
            NumericDecimalField(strTableName, "ShopMaterialsPercentageAmount")
            NumericDecimalField(strTableName, "ShopMaterialsCostPercentage")
            BooleanField(strTableName, "ShopMaterialsTax1")
            BooleanField(strTableName, "ShopMaterialsTax2")
            ' CompanyNameDefault is a Boolean in every table that has it: SettingsSa, SettingsSe
            ' and SettingsIm.
            BooleanField(strTableName, "CompanyNameDefault")
            ' The two generic vehicle columns appear only in this table and are created with
            ' NumericField.
            NumericField(strTableName, "GenericVehicleVINNumber")
            NumericField(strTableName, "GenericVehicleLicensePlateNumber")

        Catch ex As Exception
            ' Uses the same log format as SettingsHo, so the method name in the message is
            ' "SettingsSa".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")

        End Try
    End Sub

    ''' <summary>
    ''' Describes the SettingsIm table with five columns. Each one also appears in SettingsSa with
    ''' the same helper, and ValidateLogin is its only memo column.
    ''' </summary>
    Public Sub SettingsIm()
        Try
            strTableName = "SettingsIm"
            CreateTable(strTableName)

            BooleanField(strTableName, "UseCategories")
            MemoField(strTableName, "ValidateLogin")
            BooleanField(strTableName, "CompanyNameDefault")
            NumericField(strTableName, "CurrentSalesTicketNumber")
            BooleanField(strTableName, "AutoAddNonInventoriedItems")

        Catch ex As Exception
            ' Any failure skips the rest of these five calls and is logged with the method name
            ' "SettingsIm".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Describes the SettingsSe table. It matches SettingsSa call for call through
    ''' CompanyNameDefault, then ends with a single GenericEquipmentEINNumber column in place of the
    ''' two generic vehicle columns.
    ''' </summary>
    Public Sub SettingsSe()
        Try
            strTableName = "SettingsSe"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "Markup1Name", 50)
            TextField(strTableName, "Markup2Name", 50)
            TextField(strTableName, "Markup3Name", 50)
            TextField(strTableName, "Markup4Name", 50)
            TextField(strTableName, "Markup5Name", 50)
            TextField(strTableName, "LaborRate1Name", 50)
            CurrencyField(strTableName, "LaborRate1PerHourAmt")
            TextField(strTableName, "LaborRate2Name", 50)
            CurrencyField(strTableName, "LaborRate2PerHourAmt")
            TextField(strTableName, "LaborRate3Name", 50)
            CurrencyField(strTableName, "LaborRate3PerHourAmt")
            TextField(strTableName, "LaborRate4Name", 50)
            CurrencyField(strTableName, "LaborRate4PerHourAmt")
            TextField(strTableName, "LaborRate5Name", 50)
            CurrencyField(strTableName, "LaborRate5PerHourAmt")
            ' Six footers here, the same set as SettingsSa, including PaymentReceiptFooter and
            ' CustomerStatementFooter.
            MemoField(strTableName, "EstimateFooter")
            MemoField(strTableName, "RepairOrderFooter")
            MemoField(strTableName, "InvoiceFooter")
            MemoField(strTableName, "ReceiptFooter")
            MemoField(strTableName, "PaymentReceiptFooter")
            MemoField(strTableName, "CustomerStatementFooter")
            BooleanField(strTableName, "PrintReceipts")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UseCategories")
            TextField(strTableName, "EstInvHeader1", 50)
            TextField(strTableName, "EstInvHeader2", 50)
            TextField(strTableName, "EstInvHeader3", 50)
            BooleanField(strTableName, "PrintPartCondition")
            NumericField(strTableName, "CurrentEstimateNumber")
            NumericField(strTableName, "CurrentPartialPaymentNumber")
            NumericField(strTableName, "CurrentRepairOrderNumber")
            NumericField(strTableName, "CurrentInvoiceNumber")
            ' The same seven counters as SettingsSa, each a NumericField.
            NumericField(strTableName, "CurrentSalesTicketNumber")
            NumericField(strTableName, "CurrentCustomerStatementNumber")
            NumericField(strTableName, "CurrentPurchaseOrderNumber")
            BooleanField(strTableName, "EnableOnlineRepairHistory")
            BooleanField(strTableName, "EnableOnlineRepairStatus")
            BooleanField(strTableName, "PrintPartNumbers")
            MemoField(strTableName, "RepairOrderMessage2")
            TextField(strTableName, "PrimaryPartsLocation", 50)
            MemoField(strTableName, "PaymentReceiptMessage")
            MemoField(strTableName, "CurrentPayReceiptMessage")
            TextField(strTableName, "PartLoc1", 50)
            TextField(strTableName, "PartLoc2", 50)
            TextField(strTableName, "PartLoc3", 50)
            TextField(strTableName, "PartLoc4", 50)
            TextField(strTableName, "PartLoc5", 50)
            TextField(strTableName, "PartLoc6", 50)
            TextField(strTableName, "PartLoc7", 50)
            TextField(strTableName, "PartLoc8", 50)
            TextField(strTableName, "PartLoc9", 50)
            TextField(strTableName, "PartLoc10", 50)
            TextField(strTableName, "GSTTPS", 50)
            BooleanField(strTableName, "PhoneNumOnOrders")
            BooleanField(strTableName, "LaborEstimating")
            BooleanField(strTableName, "ProcessCreditCards")
            BooleanField(strTableName, "QuickBooksExport")
            BooleanField(strTableName, "UpdateInventory")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            NumericField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeSchedule")
            TextField(strTableName, "SchedulingProvider", 20)
            BooleanField(strTableName, "UseSSN")
            BooleanField(strTableName, "PayPeriodOverTime")
            TextField(strTableName, "RoundingType", 50)
            TextField(strTableName, "OvertimeHours", 10)
            BooleanField(strTableName, "AllowViewPrintHours")
            TextField(strTableName, "AppointmentReminderMessageSubject", 250)
            MemoField(strTableName, "AppointmentReminderMessageBody")
            TextField(strTableName, "MarkupType", 15)
            BooleanField(strTableName, "ColorDayOff")
            BooleanField(strTableName, "ColorTimeOff")
            BooleanField(strTableName, "ImportLaborTax1")
            BooleanField(strTableName, "ImportLaborTax2")
            TextField(strTableName, "ImportLaborChoice", 20)
            TextField(strTableName, "ImportLaborFileLocation", 250)
            BooleanField(strTableName, "AutoMarkupNonInventoriedParts")
            NumericDecimalField(strTableName, "AutoMarkupNonInventoriedPartsMarkupPercentage")
            BooleanField(strTableName, "DoNotPrePopulatePartsLists")
            BooleanField(strTableName, "AutoAddNonInventoriedItems")
            NumericField(strTableName, "DailyWeeklyOvertimeHours")

            'Cool new Shop Supplies feature!
            BooleanField(strTableName, "UseShopMaterials")
            ' The shop materials columns match SettingsSa name for name and helper for helper.
            TextField(strTableName, "ShopMaterialsName", 250)
            CurrencyField(strTableName, "ShopMaterialsPrice")
            CurrencyField(strTableName, "ShopMaterialsCost")
            NumericDecimalField(strTableName, "ShopMaterialsPercentageAmount")
            NumericDecimalField(strTableName, "ShopMaterialsCostPercentage")
            BooleanField(strTableName, "ShopMaterialsTax1")
            BooleanField(strTableName, "ShopMaterialsTax2")
            BooleanField(strTableName, "CompanyNameDefault")
            ' GenericEquipmentEINNumber is created only in this table, through NumericField.
            NumericField(strTableName, "GenericEquipmentEINNumber")


        Catch ex As Exception
            ' A failure is logged with the method name "SettingsSe".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")

        End Try

    End Sub

    ''' <summary>
    ''' Describes the SettingsSr table. It follows SettingsSa through ImportLaborFileLocation, with
    ''' two differences: PurchaseOrderFooter replaces CustomerStatementFooter, and there is no
    ''' CurrentCustomerStatementNumber, which leaves six counters. It then ends with
    ''' PersonaLaborRate and has none of the markup, shop materials or generic columns.
    ''' </summary>
    Public Sub SettingsSr()
        Try
            strTableName = "SettingsSr"
            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "Markup1Name", 50)
            TextField(strTableName, "Markup2Name", 50)
            TextField(strTableName, "Markup3Name", 50)
            TextField(strTableName, "Markup4Name", 50)
            TextField(strTableName, "Markup5Name", 50)
            TextField(strTableName, "LaborRate1Name", 50)
            CurrencyField(strTableName, "LaborRate1PerHourAmt")
            TextField(strTableName, "LaborRate2Name", 50)
            CurrencyField(strTableName, "LaborRate2PerHourAmt")
            TextField(strTableName, "LaborRate3Name", 50)
            CurrencyField(strTableName, "LaborRate3PerHourAmt")
            TextField(strTableName, "LaborRate4Name", 50)
            CurrencyField(strTableName, "LaborRate4PerHourAmt")
            TextField(strTableName, "LaborRate5Name", 50)
            CurrencyField(strTableName, "LaborRate5PerHourAmt")
            MemoField(strTableName, "EstimateFooter")
            MemoField(strTableName, "RepairOrderFooter")
            MemoField(strTableName, "InvoiceFooter")
            MemoField(strTableName, "ReceiptFooter")
            MemoField(strTableName, "PaymentReceiptFooter")
            ' PurchaseOrderFooter is created only in this table.
            MemoField(strTableName, "PurchaseOrderFooter")
            BooleanField(strTableName, "PrintReceipts")
            BooleanField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UseCategories")
            TextField(strTableName, "EstInvHeader1", 50)
            TextField(strTableName, "EstInvHeader2", 50)
            TextField(strTableName, "EstInvHeader3", 50)
            BooleanField(strTableName, "PrintPartCondition")
            NumericField(strTableName, "CurrentEstimateNumber")
            NumericField(strTableName, "CurrentPartialPaymentNumber")
            NumericField(strTableName, "CurrentRepairOrderNumber")
            NumericField(strTableName, "CurrentInvoiceNumber")
            NumericField(strTableName, "CurrentSalesTicketNumber")
            ' With no customer statement counter, the counters here are estimate, partial payment,
            ' repair order, invoice, sales ticket and purchase order.
            NumericField(strTableName, "CurrentPurchaseOrderNumber")
            BooleanField(strTableName, "EnableOnlineRepairHistory")
            BooleanField(strTableName, "EnableOnlineRepairStatus")
            BooleanField(strTableName, "PrintPartNumbers")
            MemoField(strTableName, "RepairOrderMessage2")
            TextField(strTableName, "PrimaryPartsLocation", 50)
            MemoField(strTableName, "PaymentReceiptMessage")
            MemoField(strTableName, "CurrentPayReceiptMessage")
            TextField(strTableName, "PartLoc1", 50)
            TextField(strTableName, "PartLoc2", 50)
            TextField(strTableName, "PartLoc3", 50)
            TextField(strTableName, "PartLoc4", 50)
            TextField(strTableName, "PartLoc5", 50)
            TextField(strTableName, "PartLoc6", 50)
            TextField(strTableName, "PartLoc7", 50)
            TextField(strTableName, "PartLoc8", 50)
            TextField(strTableName, "PartLoc9", 50)
            TextField(strTableName, "PartLoc10", 50)
            TextField(strTableName, "GSTTPS", 50)
            BooleanField(strTableName, "PhoneNumOnOrders")
            BooleanField(strTableName, "LaborEstimating")
            BooleanField(strTableName, "ProcessCreditCards")
            BooleanField(strTableName, "QuickBooksExport")
            BooleanField(strTableName, "UpdateInventory")
            MemoField(strTableName, "ValidateLogin")
            MemoField(strTableName, "AdminPassword")
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "RoundedCorners")
            BooleanField(strTableName, "GradientBackground")
            NumericField(strTableName, "TimeOffColor")
            BooleanField(strTableName, "UseEmployeeSchedule")
            TextField(strTableName, "SchedulingProvider", 20)
            BooleanField(strTableName, "UseSSN")
            BooleanField(strTableName, "PayPeriodOverTime")
            TextField(strTableName, "RoundingType", 50)
            TextField(strTableName, "OvertimeHours", 10)
            BooleanField(strTableName, "AllowViewPrintHours")
            TextField(strTableName, "AppointmentReminderMessageSubject", 250)
            MemoField(strTableName, "AppointmentReminderMessageBody")
            TextField(strTableName, "MarkupType", 15)
            BooleanField(strTableName, "ColorDayOff")
            BooleanField(strTableName, "ColorTimeOff")
            BooleanField(strTableName, "ImportLaborTax1")
            BooleanField(strTableName, "ImportLaborTax2")
            TextField(strTableName, "ImportLaborChoice", 20)
            TextField(strTableName, "ImportLaborFileLocation", 250)
            ' PersonaLaborRate is a CurrencyField created only in this table, separate from the
            ' five numbered labor rates above.
            CurrencyField(strTableName, "PersonaLaborRate")

        Catch ex As Exception
            ' A failure is logged with the method name "SettingsSr".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")

        End Try
    End Sub

    ''' <summary>
    ''' Describes the SettingsFl table. It holds six 50-size text columns for custom field names
    ''' plus the ValidateLogin memo.
    ''' </summary>
    Public Sub SettingsFl()
        Try
            strTableName = "SettingsFl"
            CreateTable(strTableName)


            ' The five numbered custom name labels and the date label all use TextField with size
            ' 50.
            TextField(strTableName, "CustomName1FieldName", 50)
            TextField(strTableName, "CustomName2FieldName", 50)
            TextField(strTableName, "CustomName3FieldName", 50)
            TextField(strTableName, "CustomName4FieldName", 50)
            TextField(strTableName, "CustomName5FieldName", 50)
            ' The column name is passed exactly as written here.
            TextField(strTableName, "CustomDateFieldName", 50)
            ' ValidateLogin is a MemoField in every table that has it: SettingsHo, SettingsSa,
            ' SettingsIm, SettingsSe, SettingsSr and SettingsFl.
            MemoField(strTableName, "ValidateLogin")

        Catch ex As Exception
            ' A failure is logged with the method name "SettingsFl".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")

        End Try
    End Sub

    ''' <summary>
    ''' Its Try block holds no calls. Calling it neither sets strTableName nor reaches CreateTable
    ''' or any column helper, so strTableName keeps whatever value the last sub left in it.
    ''' </summary>
    Public Sub SettingsSc()
        Try
        Catch ex As Exception
            ' Uses the same log format as the other subs, with the method name "SettingsSc".
            Call LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message & " ")

        End Try
    End Sub

End Module
