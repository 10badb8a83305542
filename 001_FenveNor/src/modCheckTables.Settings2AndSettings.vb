' Brings a set of settings tables up to a fixed column layout, one public Sub per table. The Subs
' with a body assign the table name to the shared strTableName, call CreateTable on it, and then
' call one typed field helper per column (MemoField, TextField, NumericField, NumericDecimalField,
' CurrencyField, BooleanField, DateField), passing strTableName every time. Because the name lives
' in a shared variable rather than a local, these Subs must run one after another; an overlapping
' call would send the remaining columns to a different table. An exception stops the rest of that
' Sub's column list and is only logged through LogError, never rethrown, so the caller carries on.
Partial Module modCheckTables

    ''' <summary>
    ''' Declares fifteen memo columns. Settings2Sp, Settings2Rs, Settings2Ba and Settings2Fl repeat
    ''' the same fifteen names in the same order, and Settings2Ss uses them plus XT6 and XT7. The
    ''' lists are separate code, so a column added to one of these tables is not added to the
    ''' others.
    ''' </summary>
    Public Sub Settings2Sc()

        Try
            ' Set first because CreateTable and every helper below are handed this shared
            ' variable; leaving it out would apply the whole list to whatever table name was
            ' assigned last.
            strTableName = "Settings2Sc"
            ' Must run before any field call, since each column call targets this table and needs
            ' it to be in place.
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            ' Columns are handled strictly in the order listed. If one call throws, the rest are
            ' skipped for this run; for example, a failure on LD2 leaves LD3 through G5817
            ' unprocessed until the Sub is called again.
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

        Catch ex As Exception
            ' GetCurrentMethod.Name resolves to the running Sub's own name, so a failure here is
            ' logged as "modCheckTables: Settings2Sc: " followed by the exception message and a
            ' trailing space.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Same fifteen memo columns as Settings2Sc, applied to Settings2Sp; editing one list has no
    ''' effect on the other.
    ''' </summary>
    Public Sub Settings2Sp()

        Try
            strTableName = "Settings2Sp"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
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

        Catch ex As Exception
            ' Logged the same way as the other Subs, with "Settings2Sp" as the method name in the
            ' message; nothing is rethrown.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Seventeen memo columns: the fifteen shared with the other Settings2 tables, with XT6 and XT7
    ''' placed after XT5 and before G5817 in call order.
    ''' </summary>
    Public Sub Settings2Ss()

        Try
            strTableName = "Settings2Ss"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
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
            ' XT6 and XT7 appear in this table's list only; the other Settings2 Subs never request
            ' them.
            MemoField(strTableName, "XT6")
            MemoField(strTableName, "XT7")
            MemoField(strTableName, "G5817")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Same fifteen memo columns as Settings2Sc, applied to Settings2Rs.
    ''' </summary>
    Public Sub Settings2Rs()

        Try
            strTableName = "Settings2Rs"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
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

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Same fifteen memo columns as Settings2Sc, applied to Settings2Ba.
    ''' </summary>
    Public Sub Settings2Ba()

        Try
            strTableName = "Settings2Ba"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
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

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Same fifteen memo columns as Settings2Sc, applied to Settings2Fl.
    ''' </summary>
    Public Sub Settings2Fl()

        Try
            strTableName = "Settings2Fl"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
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

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same column names, helper types and numeric arguments as SettingsRh, in the same
    ''' order. Unlike the Settings2 tables, it mixes text, currency, memo, numeric, boolean and date
    ''' helpers, so each column's type is fixed by which helper is called for it.
    ''' </summary>
    Public Sub SettingsAi()

        Try
            strTableName = "SettingsAi"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            NumericField(strTableName, "OnlineCustID")
            ' Each TextField call carries a numeric argument alongside the column name; most
            ' columns here pass 50, while ImportLaborChoice passes 20 and ImportLaborFileLocation
            ' passes 250.
            TextField(strTableName, "Markup1Name", 50)
            TextField(strTableName, "Markup2Name", 50)
            TextField(strTableName, "Markup3Name", 50)
            TextField(strTableName, "Markup4Name", 50)
            TextField(strTableName, "Markup5Name", 50)
            ' The five labor rates are each two calls in a row, a TextField for the name followed
            ' by a CurrencyField for the per-hour amount.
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
            ' The four footer columns and the later message columns go through MemoField, which
            ' takes no numeric argument, unlike the TextField columns around them.
            MemoField(strTableName, "EstimateFooter")
            MemoField(strTableName, "RepairOrderFooter")
            MemoField(strTableName, "InvoiceFooter")
            MemoField(strTableName, "ReceiptFooter")
            NumericField(strTableName, "PrintReceipts")
            NumericField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UseCategories")
            BooleanField(strTableName, "PrintPartCondition")
            ' The four Current...Number columns are created as numeric columns, next to each other
            ' in the call order.
            NumericField(strTableName, "CurrentEstimateNumber")
            NumericField(strTableName, "CurrentPartialPaymentNumber")
            NumericField(strTableName, "CurrentRepairOrderNumber")
            NumericField(strTableName, "CurrentInvoiceNumber")
            BooleanField(strTableName, "UseJobPacks")
            BooleanField(strTableName, "EnableOnlineRepairHistory")
            BooleanField(strTableName, "EnableOnlineRepairStatus")
            BooleanField(strTableName, "PrintPartNumbers")
            MemoField(strTableName, "RepairOrderMessage2")
            TextField(strTableName, "PrimaryPartsLocation", 50)
            MemoField(strTableName, "PaymentReceiptMessage")
            MemoField(strTableName, "CurrentPayReceiptMessage")
            TextField(strTableName, "PartLoc1", 50)
            TextField(strTableName, "GSTTPS", 50)
            NumericField(strTableName, "PhoneNumOnOrders")
            NumericField(strTableName, "LaborEstimating")
            BooleanField(strTableName, "ProcessCreditCards")
            BooleanField(strTableName, "QuickBooksExport")
            BooleanField(strTableName, "UpdateInventory")
            BooleanField(strTableName, "ValidateLogin")
            TextField(strTableName, "AdminPassword", 50)
            ' The only DateField call in this file; it follows AdminPassword in the call order.
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "ImportLaborTax1")
            BooleanField(strTableName, "ImportLaborTax2")
            TextField(strTableName, "ImportLaborChoice", 20)
            TextField(strTableName, "ImportLaborFileLocation", 250)

        Catch ex As Exception
            ' On failure, the columns after the one that threw, up to ImportLaborFileLocation, are
            ' not processed on this run.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Repeats SettingsAi column for column against the SettingsRh table. The two lists are
    ''' independent, so keeping the tables alike means adding a new column to both Subs.
    ''' </summary>
    Public Sub SettingsRh()

        Try
            strTableName = "SettingsRh"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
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
            NumericField(strTableName, "PrintReceipts")
            NumericField(strTableName, "PrintInvoices")
            BooleanField(strTableName, "UseCategories")
            BooleanField(strTableName, "PrintPartCondition")
            NumericField(strTableName, "CurrentEstimateNumber")
            NumericField(strTableName, "CurrentPartialPaymentNumber")
            NumericField(strTableName, "CurrentRepairOrderNumber")
            NumericField(strTableName, "CurrentInvoiceNumber")
            BooleanField(strTableName, "UseJobPacks")
            BooleanField(strTableName, "EnableOnlineRepairHistory")
            BooleanField(strTableName, "EnableOnlineRepairStatus")
            BooleanField(strTableName, "PrintPartNumbers")
            MemoField(strTableName, "RepairOrderMessage2")
            TextField(strTableName, "PrimaryPartsLocation", 50)
            MemoField(strTableName, "PaymentReceiptMessage")
            MemoField(strTableName, "CurrentPayReceiptMessage")
            TextField(strTableName, "PartLoc1", 50)
            TextField(strTableName, "GSTTPS", 50)
            NumericField(strTableName, "PhoneNumOnOrders")
            NumericField(strTableName, "LaborEstimating")
            BooleanField(strTableName, "ProcessCreditCards")
            BooleanField(strTableName, "QuickBooksExport")
            BooleanField(strTableName, "UpdateInventory")
            BooleanField(strTableName, "ValidateLogin")
            TextField(strTableName, "AdminPassword", 50)
            DateField(strTableName, "AdminPasswordLastUpdated")
            BooleanField(strTableName, "ImportLaborTax1")
            BooleanField(strTableName, "ImportLaborTax2")
            TextField(strTableName, "ImportLaborChoice", 20)
            TextField(strTableName, "ImportLaborFileLocation", 250)

        Catch ex As Exception
            ' Logged with "SettingsRh" as the method name; the caller is not told the column list
            ' stopped early.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Besides text, memo and boolean columns, this table is the only one here that uses
    ''' NumericDecimalField and ChangeNumericScale, both for the tax rates.
    ''' </summary>
    Public Sub SettingsMain()

        Try
            strTableName = "SettingsMain"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            TextField(strTableName, "BusinessName", 50)
            TextField(strTableName, "Street", 50)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "Phone", 50)
            TextField(strTableName, "Fax", 50)
            TextField(strTableName, "EmailAddress", 50)
            TextField(strTableName, "Website", 50)
            MemoField(strTableName, "Logo1")
            MemoField(strTableName, "Logo2")
            BooleanField(strTableName, "SecondTaxApplyOnFirstTax")
            BooleanField(strTableName, "TwoLevelsTaxation")
            TextField(strTableName, "Tax1Name", 50)
            ' Tax1Rate and Tax2Rate go through NumericDecimalField, while the other numeric
            ' columns here use NumericField.
            NumericDecimalField(strTableName, "Tax1Rate")
            TextField(strTableName, "Tax2Name", 50)
            NumericDecimalField(strTableName, "Tax2Rate")
            MemoField(strTableName, "XChargeTransactionFolder")
            TextField(strTableName, "XChargeServerIPAddress", 20)
            TextField(strTableName, "XChargeEnableForBoothRenters", 20)
            BooleanField(strTableName, "DatePrintDMY")
            TextField(strTableName, "SMTPHost", 50)
            TextField(strTableName, "EmailPassword", 50)
            TextField(strTableName, "EmailFromAddress", 50)
            TextField(strTableName, "EmailUserName", 50)
            BooleanField(strTableName, "EmailRequiresAuthentication")
            ' RoundingDecimalPlaces is a plain NumericField column.
            NumericField(strTableName, "RoundingDecimalPlaces")
            MemoField(strTableName, "MainImageName")
            TextField(strTableName, "WorkdayStartTime", 50)
            TextField(strTableName, "WorkdayEndTime", 50)
            ' A column of SettingsMain in its own right; SettingsAi and SettingsRh each request a
            ' ProcessCreditCards column in their own tables too.
            BooleanField(strTableName, "ProcessCreditCards")
            NumericField(strTableName, "WorkdayLength")
            ' Placed after the NumericDecimalField call for Tax1Rate, so on a new table the column
            ' is already there when its scale is changed; moving it above that call would point it
            ' at a column that may not exist yet. Tax2Rate is not passed to ChangeNumericScale.
            ChangeNumericScale(strTableName, "Tax1Rate")
            BooleanField(strTableName, "PrintReceipts")
            BooleanField(strTableName, "PrePopulateCustomerLists")
            ' AutoBackupLocation and XChargePath pass 350, the largest numeric argument given to
            ' TextField in this file.
            TextField(strTableName, "AutoBackupLocation", 350)
            TextField(strTableName, "XChargePath", 350)
            TextField(strTableName, "Culture", 10)

        Catch ex As Exception
            ' A failure here skips every column listed after the one that threw, up to Culture.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Makes the same 25 column calls as SettingsOnlineFo, in the same order with the same helpers
    ''' and numeric arguments, applied to SettingsOnlineSS.
    ''' </summary>
    Public Sub SettingsOnlineSS()

        Try
            strTableName = "SettingsOnlineSS"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerPassword", 50)
            BooleanField(strTableName, "AutomaticDataTransfer")
            ' OnlineXfrTime1, OnlineXfrTime2 and the other time-named columns in this list are
            ' created with TextField and 20, not with DateField.
            TextField(strTableName, "OnlineXfrTime1", 20)
            TextField(strTableName, "OnlineXfrTime2", 20)
            BooleanField(strTableName, "EnableOnlineBooking")
            BooleanField(strTableName, "EnableOnlineReports")
            BooleanField(strTableName, "DisableMultiBooking")
            BooleanField(strTableName, "DisplayUnavailable")
            BooleanField(strTableName, "AutoBook")
            BooleanField(strTableName, "EmailReports")
            TextField(strTableName, "EmailReportsTime", 20)
            ' Message settings come in subject/body pairs: a TextField passing 100 for the
            ' subject, followed by a MemoField for the body.
            TextField(strTableName, "CustomerBookingSummaryMessageSubject", 100)
            MemoField(strTableName, "CustomerBookingSummaryMessageBody")
            TextField(strTableName, "CustomerConfirmationMessageSubject", 100)
            MemoField(strTableName, "CustomerConfirmationMessageBody")
            TextField(strTableName, "CustomerAppointmentsReminderMessageSubject", 100)
            MemoField(strTableName, "CustomerAppointmentsReminderMessageBody")
            TextField(strTableName, "AutoCustomerAppointmentsReminderMessageReminderTime", 20)
            TextField(strTableName, "SalonBookingSummaryMessageSubject", 100)
            MemoField(strTableName, "SalonBookingSummaryMessageBody")
            MemoField(strTableName, "SalonApptWebMsg")
            ' NumberOfDaysSchedInAdvance is the only column after OnlineCustID and CustomerID in
            ' this list that uses NumericField.
            NumericField(strTableName, "NumberOfDaysSchedInAdvance")
            TextField(strTableName, "OnlineFontColor", 10)

        Catch ex As Exception
            ' Logged with "SettingsOnlineSS" as the method name; the columns after the one that
            ' threw are not created on this run.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Same 25 column calls as SettingsOnlineSS, applied to SettingsOnlineFo; the two lists must be
    ''' edited together to keep the tables alike.
    ''' </summary>
    Public Sub SettingsOnlineFo()

        Try
            strTableName = "SettingsOnlineFo"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "CustomerPassword", 50)
            BooleanField(strTableName, "AutomaticDataTransfer")
            TextField(strTableName, "OnlineXfrTime1", 20)
            TextField(strTableName, "OnlineXfrTime2", 20)
            BooleanField(strTableName, "EnableOnlineBooking")
            BooleanField(strTableName, "EnableOnlineReports")
            BooleanField(strTableName, "DisableMultiBooking")
            BooleanField(strTableName, "DisplayUnavailable")
            BooleanField(strTableName, "AutoBook")
            BooleanField(strTableName, "EmailReports")
            TextField(strTableName, "EmailReportsTime", 20)
            TextField(strTableName, "CustomerBookingSummaryMessageSubject", 100)
            MemoField(strTableName, "CustomerBookingSummaryMessageBody")
            TextField(strTableName, "CustomerConfirmationMessageSubject", 100)
            MemoField(strTableName, "CustomerConfirmationMessageBody")
            TextField(strTableName, "CustomerAppointmentsReminderMessageSubject", 100)
            MemoField(strTableName, "CustomerAppointmentsReminderMessageBody")
            TextField(strTableName, "AutoCustomerAppointmentsReminderMessageReminderTime", 20)
            TextField(strTableName, "SalonBookingSummaryMessageSubject", 100)
            MemoField(strTableName, "SalonBookingSummaryMessageBody")
            MemoField(strTableName, "SalonApptWebMsg")
            NumericField(strTableName, "NumberOfDaysSchedInAdvance")
            TextField(strTableName, "OnlineFontColor", 10)

        Catch ex As Exception
            ' Logged with "SettingsOnlineFo" as the method name, and not rethrown.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    Public Sub SettingsOnlineSa()

    End Sub

    ''' <summary>
    ''' Seven column calls: one numeric, one memo, three TextField calls passing 50, and two
    ''' booleans.
    ''' </summary>
    Public Sub SettingsQi()

        Try
            strTableName = "SettingsQi"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            NumericField(strTableName, "CurrentInvoiceNumber")
            MemoField(strTableName, "InvoiceFooter")
            TextField(strTableName, "EstInvHeader1", 50)
            TextField(strTableName, "EstInvHeader2", 50)
            TextField(strTableName, "EstInvHeader3", 50)
            BooleanField(strTableName, "PrintPartNumbers")
            BooleanField(strTableName, "PhoneNumOnOrders")

        Catch ex As Exception
            ' A failure here leaves the remaining columns of this short list unprocessed until the
            ' Sub runs again.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' After OnlineCustID and AppID, the remaining 42 calls form six blocks of seven TextField
    ''' calls, each passing 50. Each block uses one prefix (AI, Sa, Fo, Ss, SC, Ba) followed by the
    ''' same seven suffixes in the same order: COGSAccount, IncomeAccount, AssetAccount,
    ''' ServiceAccount, ProductAccount, CustomerAccount and MiscItemAccount.
    ''' </summary>
    Public Sub SettingsQB()

        Try
            strTableName = "SettingsQB"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            NumericField(strTableName, "OnlineCustID")
            ' AppID passes 20 instead of the 50 used by every account column below.
            TextField(strTableName, "AppID", 20)
            TextField(strTableName, "AICOGSAccount", 50)
            TextField(strTableName, "AIIncomeAccount", 50)
            TextField(strTableName, "AIAssetAccount", 50)
            TextField(strTableName, "AIServiceAccount", 50)
            TextField(strTableName, "AIProductAccount", 50)
            TextField(strTableName, "AICustomerAccount", 50)
            TextField(strTableName, "AIMiscItemAccount", 50)
            TextField(strTableName, "SaCOGSAccount", 50)
            TextField(strTableName, "SaIncomeAccount", 50)
            TextField(strTableName, "SaAssetAccount", 50)
            TextField(strTableName, "SaServiceAccount", 50)
            TextField(strTableName, "SaProductAccount", 50)
            TextField(strTableName, "SaCustomerAccount", 50)
            TextField(strTableName, "SaMiscItemAccount", 50)
            TextField(strTableName, "FoCOGSAccount", 50)
            TextField(strTableName, "FoIncomeAccount", 50)
            TextField(strTableName, "FoAssetAccount", 50)
            TextField(strTableName, "FoServiceAccount", 50)
            TextField(strTableName, "FoProductAccount", 50)
            TextField(strTableName, "FoCustomerAccount", 50)
            TextField(strTableName, "FoMiscItemAccount", 50)
            TextField(strTableName, "SsCOGSAccount", 50)
            TextField(strTableName, "SsIncomeAccount", 50)
            TextField(strTableName, "SsAssetAccount", 50)
            TextField(strTableName, "SsServiceAccount", 50)
            TextField(strTableName, "SsProductAccount", 50)
            TextField(strTableName, "SsCustomerAccount", 50)
            TextField(strTableName, "SsMiscItemAccount", 50)
            TextField(strTableName, "SCCOGSAccount", 50)
            TextField(strTableName, "SCIncomeAccount", 50)
            TextField(strTableName, "SCAssetAccount", 50)
            TextField(strTableName, "SCServiceAccount", 50)
            TextField(strTableName, "SCProductAccount", 50)
            TextField(strTableName, "SCCustomerAccount", 50)
            TextField(strTableName, "SCMiscItemAccount", 50)
            TextField(strTableName, "BaCOGSAccount", 50)
            TextField(strTableName, "BaIncomeAccount", 50)
            TextField(strTableName, "BaAssetAccount", 50)
            TextField(strTableName, "BaServiceAccount", 50)
            TextField(strTableName, "BaProductAccount", 50)
            TextField(strTableName, "BaCustomerAccount", 50)
            TextField(strTableName, "BaMiscItemAccountt", 50)

        Catch ex As Exception
            ' Because the account blocks run in sequence, a failure in an early block also skips
            ' all later prefixes, for example an error on SaAssetAccount leaves every Fo, Ss, SC
            ' and Ba column unprocessed on this run.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Only two columns, so a failure in CreateTable or on OnlineCustID also leaves StatusName
    ''' unprocessed.
    ''' </summary>
    Public Sub SettingsRepairStatus()

        Try
            strTableName = "SettingsRepairStatus"
            CreateTable(strTableName) 'create table if it doesn't exist, or alter table if it does
            NumericField(strTableName, "OnlineCustID")
            TextField(strTableName, "StatusName", 50)

        Catch ex As Exception
            ' Logged with "SettingsRepairStatus" as the method name; like every other Sub here, it
            ' returns normally after logging.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

End Module
