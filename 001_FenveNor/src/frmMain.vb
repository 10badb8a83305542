''' <summary>
''' Runs a one-pass database update at startup and then ends the process. Load picks SQL Server or
''' SQL Server CE by whether a marker file sits beside the executable and stores the matching
''' connection string in PublicVars. It then loops in GetDB until the database check passes or the
''' user cancels. After that it runs General, then one routine group chosen by strAppID (or every
''' group through All), then the long fixed list in UpdateDB. The grouping subs only sequence calls,
''' and many table routines appear in several groups and several times within UpdateDB, so a routine
''' can run more than once in a single pass.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Log folder and app name are public fields; in this file they are only assigned, in Load,
    ''' after the connection string is built.
    ''' </summary>
    Public strPublicLogFileLocation As String
    Public strPublicAppName As String
    ''' <summary>
    ''' Chooses which group Load runs: "sa", "ss", "se" or "sl" each run one group, an empty value
    ''' runs All, and any other value runs no group but still reaches UpdateDB.
    ''' </summary>
    Public strAppID As String

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared before GetDB, Settings2Sa and General run, so any value it holds at the Select
        ' below was set by those calls, or it is still empty.
        strAppID = ""
        ' Whether the marker file exists next to the executable is the only switch: if it is
        ' present the tool uses full SQL Server, and if it is absent it uses SQL Server CE.
        If System.IO.File.Exists(Application.StartupPath & "\zoe.frq") Then
            PublicVars.strPublicDatabaseType = "Sql Server"
        Else
            PublicVars.strPublicDatabaseType = "Sql Server CE"
        End If

        ' Compared against the exact literal assigned just above, so changing the spelling in only
        ' one of the two places sends every run to the server branch.
        If PublicVars.strPublicDatabaseType = "Sql Server CE" Then
            ' In CE mode the database file is opened at this fixed absolute path, not found
            ' relative to the executable.
            PublicVars.strPublicConnectionString = "Data Source=C:\CalvaTor\db\CalvaTor.sdf;Encrypt Database=True;Password=<db-password>;File Mode=read write;Persist Security Info=False;"
        Else
            ' The server name is Dns.GetHostName plus a named instance, so the server is always
            ' looked for on the machine running the tool.
            PublicVars.strPublicConnectionString = "Data Source=" & System.Net.Dns.GetHostName & "\CalvaTorInstance" &
                    ";Initial Catalog=CalvaTor;Persist Security Info=True;User ID=sa;password=<db-password>"
        End If

        strPublicLogFileLocation = "c:\CalvaTor\logs"
        strPublicAppName = "SYSAFEN Access Update DB Util"

        ' Nothing below runs until GetDB returns, which happens only once IsValidDBConnection is
        ' True; choosing Cancel ends the process inside GetDB.
        GetDB()

        ' Settings2Sa runs here, before General and before any group is chosen, and it is called
        ' again from UpdateDB for every app ID.
        Settings2Sa()

        ' General runs for every app ID, and when the All branch is taken it runs a second time
        ' from inside All.
        General()

        If strAppID <> "" Then
            Select Case strAppID
                Case "sa"
                    Sa()
                Case "ss"
                    Ss()
                Case "se"
                    Se()
                Case "sl"
                    Sl()
            End Select
        Else 'run all the updates
            All()
        End If
        ' UpdateDB runs after whichever branch was taken, including when strAppID matched no case.
        UpdateDB()


        ' End terminates the application straight after this assignment, so the form does not stay
        ' open after the update.
        lblMsg.Text = "DB Update Complete."
        End
    End Sub
    ''' <summary>
    ''' Each failed check shows the message and then tries again. Choosing Cancel ends the tool;
    ''' otherwise the loop only exits when IsValidDBConnection returns True.
    ''' </summary>
    Private Sub GetDB()
        Do While Not IsValidDBConnection()
            If MsgBox("There was a problem accessing your database." &
                Environment.NewLine & "Database has not been updated.",
                MsgBoxStyle.RetryCancel) = MsgBoxResult.Cancel Then End
        Loop
    End Sub
    ''' <summary>
    ''' Runs in the order General, Se, Sl, Sa, Ss. Se itself calls PurchaseOrdersMainSa,
    ''' PurchaseOrdersItemsSa, OrdersMainSa and SettingsSa, so those run before the Sa group does.
    ''' </summary>
    Private Sub All()
        General()
        Se()
        Sl()
        Sa()
        Ss()
    End Sub
    ''' <summary>
    ''' Shared routines run for every app ID. The three ChangeColumnSize calls at the end pass 300
    ''' for ItemName in ItemsMainSa, EstimatesItems and OrdersItemsSa, and UpdateDB repeats the same
    ''' three calls twice.
    ''' </summary>
    Private Sub General()

        SalesMain()
        InvoicesMain()
        EstimatesMain()
        CustomersEquipment()
        EstimatesSymptoms()
        EstimatesItems()
        ' EstimatesMain already ran a few lines up, so it runs twice in one General pass.
        EstimatesMain()
        CustomersNotes()
        CustomersVehicles()
        DepartmentsMain()
        EmployeesComments()
        EmployeesMain()

        ChangeColumnSize("ItemsMainSa", "ItemName", 300)
        ChangeColumnSize("EstimatesItems", "ItemName", 300)
        ChangeColumnSize("OrdersItemsSa", "ItemName", 300)

    End Sub
    ''' <summary>
    ''' Several routines appear twice in this list (PurchaseOrdersMainSe, PurchaseOrdersItemsSe,
    ''' SettingsSe, SecuritySettingsSe and SeTimeTransactions), so each must give the same result
    ''' when it is rerun.
    ''' </summary>
    Private Sub Se()

        BaysMainSe()
        RemindersMainSe()
        PurchaseOrdersItemsSe()
        PurchaseOrdersMainSe()
        ExpensesSe()
        VehicleMaintenanceSe()
        SeAppointmentsMain()
        EquipmentMakesModelsSe()
        OrdersTimeTransactionsMainSe()
        OrdersTimeTransactionsItemsSe()
        SettingsSe()
        SeTimeTransactions()
        PurchaseOrdersMainSe()
        PurchaseOrdersItemsSe()
        OpenInvoicesItemsSe()
        OpenInvoicesMainSe()
        InvoicesItemsOpenSe()
        InvoicesMainOpenSe()
        SecuritySettingsSe()
        SalesTicketsItemsSe()
        SalesTicketsMainSe()
        JobPacksMainSe()
        JobPacksContentsSe()
        AuthorizationsSe()
        EquipmentMaintenanceSe()
        SettingsEquipmentMaintSchedSe()
        SecuritySettingsSe()
        SettingsSe()
        ItemsMainSe()
        OrdersItemsSe()
        OrdersMainSe()
        ReceivablesPaymentsSe()
        ReceivablesMainSe()
        Settings2Se()
        ' These four Sa routines run as part of Se, so app ID "se" also reaches them without
        ' running the Sa group.
        PurchaseOrdersMainSa()
        PurchaseOrdersItemsSa()
        OrdersMainSa()
        SettingsSa()
        SeTimeTransactions()


    End Sub
    ''' <summary>
    ''' None of these routines is called anywhere else in this file, so they run only for app ID
    ''' "sl" or when All runs.
    ''' </summary>
    Private Sub Sl()

        SuppliersSl()
        RepairPartsSl()
        MaintenanceRepairsSl()
        VehicleMakesModelsSl()
        VehiclesSl()
        Settings2Sl()
        SettingsSl()


    End Sub
    ''' <summary>
    ''' PurchaseOrdersMainSa, OpenInvoicesMainSa, SecuritySettingsSa and SettingsSa each appear
    ''' twice in this list.
    ''' </summary>
    Private Sub Sa()
        RemindersMainSa()
        PurchaseOrdersItemsSa()
        PurchaseOrdersMainSa()
        ExpensesSa()
        SettingsSa()
        OpenInvoicesMainSa()
        PurchaseOrdersMainSa()
        OrdersTimeTransactionsMainSa()
        OrdersTimeTransactionsItemsSa()

        OpenInvoicesItemsSa()
        OpenInvoicesMainSa()
        InvoicesItemsOpenSa()
        InvoicesMainOpenSa()
        SecuritySettingsSa()
        SaAppointmentsMain()
        SalesTicketsItemsSa()
        SalesTicketsMainSa()
        VehicleMakesModelsSa()
        JobPacksMainSa()
        JobPacksContentsSa()
        PostCardsSa()
        BaysMainSa()
        AuthorizationsSa()
        VehicleMaintenanceSa()
        SettingsVehicleMaintSchedSa()
        SecuritySettingsSa()
        Settings2Sa()
        SettingsOnlineSa()
        SettingsSa()
        ItemsMainSa()
        OrdersItemsSa()
        OrdersMainSa()
        ReceivablesPaymentsSa()
        ReceivablesMainSa()
    End Sub
    ''' <summary>
    ''' Every routine in this group is also called from UpdateDB, so for app ID "ss" or the All
    ''' branch each one runs at least twice per pass.
    ''' </summary>
    Private Sub Ss()
        SSRecurringAppointments()
        SsPaymentTechTransactions()
        SsEmployeesServiceExclusions()
        SsResourceWaitingListMain()
        SsResourceAppointmentsMain()
        ResourcesMainSs()
        SsRemindersMain()
        SsRemindersItems()
        SecuritySettingsSs()
        SsTimeTransactions()
        SsTanAppointmentsMain()
        LiveTanningPackagesSs()
        TanningPackagesSs()
        TanningBedsSs()
        TipsMainSs()
        DayCloseSs()
        ItemsMainSalon()
        SalesTicketsItemsSalon()
        SalesTicketsMainSalon()
        Settings2Ss()
        SettingsOnlineSS()
        SettingsSs()
        SsAppointmentsMain()
        SsAppointmentsDownloaded()
        LoyaltyPointsMainSs()
        LoyaltyPointsRedeemedSs()
        PurchaseOrdersMainSs()
        PurchaseOrdersItemsSs()
        ReceivablesMainSs()
        ReceivablesPaymentsSs()
        EstimatesInvoicesMainSs()
        EstimatesInvoicesItemsSs()
        ReturnsMainSs()
        ReturnsItemsSs()
    End Sub
    ''' <summary>
    ''' Runs for every app ID after the chosen group as one fixed sequence, in which many routines
    ''' from General and the Se, Sa and Ss groups are called again. Every routine reached here must
    ''' therefore tolerate running against a database it has already changed in the same pass.
    ''' </summary>
    Private Sub UpdateDB()

        CustomerItems()
        CustomersMain()
        SetupSortName()
        InvoicesSymptoms()
        InvoicesItems()
        InvoicesMain()
        GiftCertsMain()
        ItemsMain()
        ItemsMakesModels()
        LiveGiftCerts()
        LiveLogins()
        OrdersDeposits()
        OrdersItems()
        OrdersMain()
        OrdersSymptoms()
        PostCardsMain()
        ProvidersMainSc()
        PurchaseOrdersItems()
        PurchaseOrdersMain()
        ReceivablesMain()
        ReceivablesPayments()
        SalesItems()
        SalesMain()
        SettingsMain()
        SuppliersMain()
        SymptomsMain()
        TimeTransactions()
        VehiclesMakesModels()
        GiftCerting()
        TipsMain()
        WaitingListMain()
        WaitingListInService()
        CustomersItems()
        ServiceCategoriesMain()
        EmployeesServiceExclusions()
        FleetVehiclesMain()
        FuelLogMain()
        FleetMaintenanceMain()
        FleetMaintenanceItems()
        EstimatesInvoicesMain()
        EstimatesInvoicesItems()
        PersonalRepairsMainSr()
        PersonalVehiclesImagesSr()
        PersonalVehiclesSr()
        PaymoverResponsesSS()
        CustomersVehiclesImagesSr()
        SecuritySettingsSr()
        EstimatesInvoicesMainRh()
        OrdersMainRh()
        OrdersItemsRh()
        VehicleMakesModelsRh()
        SettingsRh()
        Settings2Rh()
        PurchaseOrdersMainSr()
        PurchaseOrdersItemsSr()
        SrTimeTransactions()
        PartsCategoriesSr()
        WorkDescriptionSr()
        OrdersMainSr()
        OrdersItemsSr()
        ' This is the second call to CustomersVehiclesImagesSr in this block, and the whole Sr/Rh
        ' block runs again further down, starting at PersonalRepairsMainSr.
        CustomersVehiclesImagesSr()
        SrToolsMain()
        ItemsMainSr()
        VehicleMakesModelsSr()
        SettingsSr()
        Settings2Sr()
        EstimatesInvoicesMainAi()
        SpTimeTransactions()
        InvoicesItemsAi()

        FaAppointmentsMain()
        ItemsMainFa()
        SettingsFa()

        ApAppointmentsMain()
        ItemsMainAp()
        SettingsAp()

        InvoicesMainAi()
        OrdersMainAi()
        OrdersItemsAi()
        VehicleMakesModelsAi()

        SymptomsMainSd()
        EstimatesInvoicesMainSd()
        EstimatesInvoicesItemsSd()
        ReceivablesPaymentsSd()
        ReceivablesMainSd()
        SalesTicketsMainSd()
        SalesTicketsItemsSd()
        JobsNotesSd()
        FuelLogSd()
        VehiclesMainSd()
        SdTimeTransactions()
        SalesContactsNotesSd()
        SalesContactsMainSd()
        EstimatesMainSd()
        EstimatesItemsSd()
        InvoicesMainSd()
        InvoicesItemsSd()
        JobsMainSd()
        JobsPhotosSd()
        OrdersMainSd()
        OrdersItemsSd()
        SdAppointmentsMain()
        ' ItemsMainSt runs just before ItemsMainSd in both places where this pair appears.
        ItemsMainSt()
        ItemsMainSd()

        ReceivablesPaymentsSt()
        ReceivablesMainSt()
        SalesTicketsMainSt()
        SalesTicketsItemsSt()
        TanningBedsSt()
        TanningPackagesSt()
        LiveTanningPackagesSt()
        StTanAppointmentsMain()
        SettingsSt()
        Settings2St()
        SettingsSp()

        EmployeePersonnelNotes()

        ReservationsMainHo()
        UnitNumbersMainHo()
        UnitTypesMainHo()

        AppointmentsServices()
        CategoriesMainSc()
        ScAppointmentsSc()
        ServicePackagesContents()
        ServicePackagesMain()

        Settings2Ai()
        Settings2Qb()
        Settings2QI()
        Settings2Sc()
        Settings2Sp()
        ' SettingsAi is called twice in a row here, and twice in a row again in the later settings
        ' list.
        SettingsAi()
        SettingsAi()
        SettingsQi()
        SettingsQB()
        SettingsRepairStatus()
        SettingsRs()
        SettingsSc()
        SettingsTC()

        BaAppointmentsMain()
        Settings2Ba()
        SettingsBa()
        BaAppointmentsOnline()
        Settings2Rs()
        EquipmentTypesRs()
        ' Settings2Qb already ran in the settings block above, so this is a further call in the
        ' same pass.
        Settings2Qb()
        Settings2Fo()
        SettingsFo()
        FoAppointmentsMain()

        PartsMainRs()

        SMCollectionTemplates()
        SMInventory()
        SettingsSM()
        Settings2Sm()
        SMVendors()

        Settings2Ps()
        ItemsMainPs()
        SalesTicketsItemsPs()
        SalesTicketsMainPs()
        SettingsPs()
        InvoiceMainPs()
        ItemsMainFo()
        SalesTicketsMainFo()
        SalesTicketsItemsFo()
        ReceivablesMainFo()
        ReceivablesPaymentsFo()

        EstimatesInvoicesMainBa()
        EstimatesInvoicesItemsBa()
        EstimatesInvoicesMainFo()
        EstimatesInvoicesItemsFo()
        ' EmployeePersonnelNotes is called four times in UpdateDB.
        EmployeePersonnelNotes()
        Settings2Ho()
        SettingsHo()

        ' The five SM routines appear four times in UpdateDB as the same ordered block.
        SMCollectionTemplates()
        SMInventory()
        SettingsSM()
        Settings2Sm()
        SMVendors()


        ' From here on the method replays the General and Se work in nearly the same order, so
        ' those routines run again even when app ID "se" already ran them.
        SettingsSa()
        OpenInvoicesMainSa()
        SalesMain()
        InvoicesMain()
        EstimatesMain()
        VehicleMaintenanceSe()
        CustomersEquipment()
        SeAppointmentsMain()
        EquipmentMakesModelsSe()
        PurchaseOrdersMainSe()
        OrdersTimeTransactionsMainSe()
        OrdersTimeTransactionsItemsSe()
        SettingsSe()
        SeTimeTransactions()

        ' Together with General's set and the set just below, the same three ItemName changes to
        ' 300 run at least three times per pass.
        ChangeColumnSize("ItemsMainSa", "ItemName", 300)
        ChangeColumnSize("EstimatesItems", "ItemName", 300)
        ChangeColumnSize("OrdersItemsSa", "ItemName", 300)

        PurchaseOrdersMainSe()
        PurchaseOrdersItemsSe()
        OpenInvoicesItemsSe()
        OpenInvoicesMainSe()
        InvoicesItemsOpenSe()
        InvoicesMainOpenSe()
        SecuritySettingsSe()
        SalesTicketsItemsSe()
        SalesTicketsMainSe()
        JobPacksMainSe()
        JobPacksContentsSe()
        AuthorizationsSe()
        EquipmentMaintenanceSe()
        SettingsEquipmentMaintSchedSe()
        SecuritySettingsSe()
        SettingsSe()
        ItemsMainSe()
        OrdersItemsSe()
        OrdersMainSe()
        ReceivablesPaymentsSe()
        ReceivablesMainSe()
        Settings2Se()
        PurchaseOrdersMainSa()
        OrdersTimeTransactionsMainSa()
        OrdersTimeTransactionsItemsSa()
        SetupSortName()
        OrdersMainSa()
        SettingsSa()
        ' SaTimeTransactions is called only here in this file.
        SaTimeTransactions()


        ChangeColumnSize("ItemsMainSa", "ItemName", 300)
        ChangeColumnSize("EstimatesItems", "ItemName", 300)
        ChangeColumnSize("OrdersItemsSa", "ItemName", 300)

        PurchaseOrdersMainSa()
        PurchaseOrdersItemsSa()
        SalesMain()

        PersonalRepairsMainSr()
        PersonalVehiclesImagesSr()
        PersonalVehiclesSr()
        PaymoverResponsesSS()
        CustomersVehiclesImagesSr()
        SecuritySettingsSr()
        EstimatesInvoicesMainRh()
        OrdersMainRh()
        OrdersItemsRh()
        VehicleMakesModelsRh()
        SettingsRh()
        Settings2Rh()
        PurchaseOrdersMainSr()
        PurchaseOrdersItemsSr()
        SrTimeTransactions()
        PartsCategoriesSr()
        WorkDescriptionSr()
        OrdersMainSr()
        OrdersItemsSr()
        CustomersVehiclesImagesSr()
        SrToolsMain()
        ItemsMainSr()
        VehicleMakesModelsSr()
        SettingsSr()
        Settings2Sr()
        EstimatesInvoicesMainAi()
        SpTimeTransactions()

        ' Starts a replay of most of the Ss group, mixed with the open-invoice Sa routines and the
        ' Sd, St, Sa and Ho blocks seen earlier.
        SSRecurringAppointments()
        SsPaymentTechTransactions()
        OpenInvoicesItemsSa()
        OpenInvoicesMainSa()
        SsEmployeesServiceExclusions()
        SsResourceWaitingListMain()
        SsResourceAppointmentsMain()
        ResourcesMainSs()
        InvoicesItemsOpenSa()
        InvoicesMainOpenSa()
        SsRemindersMain()
        SsRemindersItems()
        InvoicesItemsAi()

        FaAppointmentsMain()
        ItemsMainFa()
        SettingsFa()

        ApAppointmentsMain()
        ItemsMainAp()
        SettingsAp()

        InvoicesMainAi()
        OrdersMainAi()
        OrdersItemsAi()
        VehicleMakesModelsAi()

        SymptomsMainSd()
        EstimatesInvoicesMainSd()
        EstimatesInvoicesItemsSd()
        ReceivablesPaymentsSd()
        ReceivablesMainSd()
        SalesTicketsMainSd()
        SalesTicketsItemsSd()
        JobsNotesSd()
        FuelLogSd()
        VehiclesMainSd()
        SdTimeTransactions()
        SalesContactsNotesSd()
        SalesContactsMainSd()
        EstimatesMainSd()
        EstimatesItemsSd()
        InvoicesMainSd()
        InvoicesItemsSd()
        JobsMainSd()
        JobsPhotosSd()
        SecuritySettingsSa()
        SecuritySettingsSs()
        OrdersMainSd()
        OrdersItemsSd()
        SdAppointmentsMain()
        SsTimeTransactions()
        ItemsMainSt()
        ItemsMainSd()
        ReceivablesPaymentsSt()
        ReceivablesMainSt()
        SalesTicketsMainSt()
        SalesTicketsItemsSt()
        TanningBedsSt()
        TanningPackagesSt()
        LiveTanningPackagesSt()
        StTanAppointmentsMain()
        SettingsSt()
        Settings2St()
        SettingsSp()
        SsTanAppointmentsMain()
        LiveTanningPackagesSs()
        TanningPackagesSs()
        TanningBedsSs()
        SaAppointmentsMain()
        SalesTicketsItemsSa()
        SalesTicketsMainSa()
        VehicleMakesModelsSa()
        JobPacksMainSa()
        JobPacksContentsSa()

        EmployeePersonnelNotes()
        PostCardsSa()
        BaysMainSa()

        AuthorizationsSa()
        VehicleMaintenanceSa()
        SettingsVehicleMaintSchedSa()
        TipsMainSs()
        DayCloseSs()

        ReservationsMainHo()
        UnitNumbersMainHo()
        UnitTypesMainHo()

        AppointmentsServices()
        CategoriesMainSc()

        ' Replays the customer, estimate and invoice routines from the top of this method and from
        ' General, followed by the full settings list.
        CustomerItems()
        CustomersMain()
        SetupSortName()
        CustomersNotes()
        CustomersVehicles()
        DepartmentsMain()
        EmployeesComments()
        EmployeesMain()
        EstimatesSymptoms()
        EstimatesItems()
        EstimatesMain()
        InvoicesSymptoms()
        InvoicesItems()
        InvoicesMain()
        GiftCertsMain()
        ' ItemsMain is called twice in a row here, after already running once near the top of this
        ' method.
        ItemsMain()
        ItemsMain()
        ItemsMainSalon()
        ItemsMakesModels()
        LiveGiftCerts()
        LiveLogins()
        OrdersDeposits()
        OrdersItems()
        OrdersMain()
        OrdersSymptoms()
        PostCardsMain()
        ProvidersMainSc()
        PurchaseOrdersItems()
        PurchaseOrdersMain()
        ReceivablesMain()
        ReceivablesPayments()
        SalesItems()
        SalesMain()
        SalesTicketsItemsSalon()
        SalesTicketsMainSalon()
        ScAppointmentsSc()
        SecuritySettingsSa()
        ServicePackagesContents()
        ServicePackagesMain()
        Settings2Ai()
        Settings2Qb()
        Settings2QI()
        Settings2Sa()
        Settings2Sc()
        Settings2Sp()
        Settings2Ss()
        SettingsAi()
        SettingsAi()
        SettingsMain()
        SettingsOnlineSa()
        SettingsOnlineSS()
        SettingsQi()
        SettingsQB()
        SettingsRepairStatus()
        SettingsRs()
        SettingsSa()
        SettingsSc()
        SettingsSs()
        SettingsTC()
        SsAppointmentsMain()
        SsAppointmentsDownloaded()
        SuppliersMain()
        SymptomsMain()
        TimeTransactions()
        VehiclesMakesModels()
        GiftCerting()
        TipsMain()
        WaitingListMain()
        WaitingListInService()
        BaAppointmentsMain()
        Settings2Ba()
        SettingsBa()
        BaAppointmentsOnline()
        Settings2Rs()
        CustomersItems()
        EquipmentTypesRs()
        ServiceCategoriesMain()
        Settings2Qb()
        Settings2Fo()
        SettingsFo()
        FoAppointmentsMain()
        EmployeesServiceExclusions()
        FleetVehiclesMain()
        PartsMainRs()
        FuelLogMain()
        FleetMaintenanceMain()
        FleetMaintenanceItems()
        SMCollectionTemplates()
        SMInventory()
        SettingsSM()
        Settings2Sm()
        SMVendors()
        Settings2Ps()
        ItemsMainPs()
        SalesTicketsItemsPs()
        SalesTicketsMainPs()
        SettingsPs()
        InvoiceMainPs()

        ItemsMainFo()
        ItemsMainSa()
        OrdersItemsSa()
        OrdersMainSa()
        ReceivablesPaymentsSa()
        ReceivablesMainSa()
        ' EstimatesInvoicesMain and EstimatesInvoicesItems also ran near the top of this method,
        ' before the Sr and Rh block.
        EstimatesInvoicesMain()
        EstimatesInvoicesItems()

        LoyaltyPointsMainSs()
        LoyaltyPointsRedeemedSs()
        PurchaseOrdersMainSs()
        PurchaseOrdersItemsSs()
        ReceivablesMainSs()
        ReceivablesPaymentsSs()
        EstimatesInvoicesMainSs()
        EstimatesInvoicesItemsSs()
        EmployeePersonnelNotes()
        Settings2Ho()
        SettingsHo()

        SMCollectionTemplates()
        SMInventory()
        SettingsSM()
        Settings2Sm()
        SMVendors()

        ' These are the last steps of the pass; after they return, Load sets the completion
        ' message and ends the process.
        ReturnsMainSs()
        ReturnsItemsSs()
    End Sub
End Class
