' Declares the schema of the security-permission, service-category, service-package and Settings2
' tables as ordered calls to table and field helpers, with one public Sub per table. Each Sub
' first writes its table name into the module-level strTableName and calls CreateTable with it. It
' then passes that same name, a field name and, for text fields, a size to NumericField,
' TextField, BooleanField, CurrencyField, MemoField or DateField in the order listed. Because
' every Sub here reuses the shared strTableName, each one must set it before its first helper
' call. Any exception inside a Sub skips that Sub's remaining field calls and is written through
' LogError without being rethrown, so a caller running these Subs one after another moves on to
' the next table.
Partial Module modCheckTables

#Region "IN ALPHABETICAL ORDER"

    ''' <summary>
    ''' Builds the widest permission list shown: two numeric ID columns, LoginID, then 30 Boolean
    ''' flags made of 14 View/Modify pairs plus ReportsRun and WebsiteModify. The list is the
    ''' SecuritySettingsSe list with the PurchaseOrders and Expenses pairs added, so a flag added to
    ''' the shared part here reaches Se or Sr only if their Subs are edited too.
    ''' </summary>
    Public Sub SecuritySettingsSa()
        Try
            ' The assignment must come first because strTableName is module-level and still holds
            ' whatever name the previously run Sub left in it; every call below passes this value
            ' on.
            strTableName = "SecuritySettingsSa"
            ' CreateTable is called before any field helper, so each field call names a table
            ' already handed to CreateTable; if CreateTable throws, the Catch skips every field
            ' call in this Sub.
            CreateTable(strTableName)
            ' The numeric ID columns go through NumericField, which takes no size argument, unlike
            ' TextField on LoginID.
            NumericField(strTableName, "OnlineCustID")                              '20050706
            NumericField(strTableName, "TechnicianID")                              '20050706
            ' The size 50 passed here is the same value every security Sub in this module part
            ' passes for LoginID, so the five security tables agree on this column's size.
            TextField(strTableName, "LoginID", 50)                                  'Size changed from 20 to 50 20150616
            ' Each area gets two separate Boolean columns, View then Modify, so read and write
            ' permission for an area are stored and changed independently.
            BooleanField(strTableName, "EstimatesView")
            BooleanField(strTableName, "EstimatesModify")
            BooleanField(strTableName, "RepairOrdersView")                          '20080922
            BooleanField(strTableName, "RepairOrdersModify")
            BooleanField(strTableName, "InvoicesView")
            BooleanField(strTableName, "InvoicesModify")
            BooleanField(strTableName, "CustomersView")
            BooleanField(strTableName, "CustomersModify")
            BooleanField(strTableName, "EmployeesView")
            BooleanField(strTableName, "EmployeesModify")
            BooleanField(strTableName, "LaborView")
            BooleanField(strTableName, "LaborModify")
            BooleanField(strTableName, "PartsView")
            BooleanField(strTableName, "PartsModify")
            BooleanField(strTableName, "SuppliersView")
            BooleanField(strTableName, "SuppliersModify")
            BooleanField(strTableName, "SubletsView")
            BooleanField(strTableName, "SubletsModify")
            BooleanField(strTableName, "MiscItemsView")
            BooleanField(strTableName, "MiscItemsModify")                           '20110121b
            BooleanField(strTableName, "FuelOilView")
            BooleanField(strTableName, "FuelOilModify")
            BooleanField(strTableName, "BaysView")
            BooleanField(strTableName, "BaysModify")
            BooleanField(strTableName, "PurchaseOrdersView")                        '20080922
            BooleanField(strTableName, "PurchaseOrdersModify")
            BooleanField(strTableName, "ExpensesView")                              '20090715
            BooleanField(strTableName, "ExpensesModify")
            ' ReportsRun has no Modify partner and WebsiteModify has no View partner; these two
            ' are the only unpaired flags in this table.
            BooleanField(strTableName, "ReportsRun")
            BooleanField(strTableName, "WebsiteModify")
        Catch ex As Exception
            ' The logged text is "modCheckTables: " plus the running method's name plus ": " plus
            ' ex.Message plus a trailing space; here that is "modCheckTables: SecuritySettingsSa:
            ' " followed by the exception text. The exception is not rethrown, so the caller
            ' cannot tell from this Sub that the table's columns may be incomplete.
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Smallest security table here: no numeric ID columns, only LoginID and nine flags made of the
    ''' Invoices, Customers, Suppliers and PurchaseOrders pairs plus ReportsRun, with no
    ''' WebsiteModify.
    ''' </summary>
    Public Sub SecuritySettingsIm()
        Try
            strTableName = "SecuritySettingsIm"
            CreateTable(strTableName)
            ' LoginID is the first column after CreateTable here because this Sub adds no ID
            ' columns ahead of it.
            TextField(strTableName, "LoginID", 50)                                  'Size changed from 20 to 50 20150616
            BooleanField(strTableName, "InvoicesView")
            BooleanField(strTableName, "InvoicesModify")
            BooleanField(strTableName, "CustomersView")
            BooleanField(strTableName, "CustomersModify")
            BooleanField(strTableName, "SuppliersView")
            BooleanField(strTableName, "SuppliersModify")
            ' The PurchaseOrders pair is shared with SecuritySettingsSa but is not added by
            ' SecuritySettingsSe or SecuritySettingsSr.
            BooleanField(strTableName, "PurchaseOrdersView")
            BooleanField(strTableName, "PurchaseOrdersModify")
            BooleanField(strTableName, "ReportsRun")
        Catch ex As Exception
            ' Since GetCurrentMethod().Name returns "SecuritySettingsIm" here, the same as
            ' strTableName, the log line names the table whose schema step failed.
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the same ordered calls as SecuritySettingsSr: two numeric IDs, LoginID and 26 flags,
    ''' which are 12 View/Modify pairs plus ReportsRun and WebsiteModify. It equals
    ''' SecuritySettingsSa without the PurchaseOrders and Expenses pairs.
    ''' </summary>
    Public Sub SecuritySettingsSe()
        Try
            strTableName = "SecuritySettingsSe"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")                              '20050706
            NumericField(strTableName, "TechnicianID")                              '20050706
            TextField(strTableName, "LoginID", 50)                                  'Size changed from 20 to 50 20150616
            BooleanField(strTableName, "EstimatesView")
            BooleanField(strTableName, "EstimatesModify")
            BooleanField(strTableName, "RepairOrdersView")                          '20080922
            BooleanField(strTableName, "RepairOrdersModify")
            BooleanField(strTableName, "InvoicesView")
            BooleanField(strTableName, "InvoicesModify")
            BooleanField(strTableName, "CustomersView")
            BooleanField(strTableName, "CustomersModify")
            BooleanField(strTableName, "EmployeesView")
            BooleanField(strTableName, "EmployeesModify")
            BooleanField(strTableName, "LaborView")
            BooleanField(strTableName, "LaborModify")
            BooleanField(strTableName, "PartsView")
            BooleanField(strTableName, "PartsModify")
            BooleanField(strTableName, "SuppliersView")
            BooleanField(strTableName, "SuppliersModify")
            BooleanField(strTableName, "SubletsView")
            BooleanField(strTableName, "SubletsModify")
            BooleanField(strTableName, "MiscItemsView")
            BooleanField(strTableName, "MiscItemsModify")                           '20110121b
            BooleanField(strTableName, "FuelOilView")
            BooleanField(strTableName, "FuelOilModify")
            BooleanField(strTableName, "BaysView")
            BooleanField(strTableName, "BaysModify")
            ' ReportsRun follows BaysModify directly here, whereas SecuritySettingsSa places the
            ' PurchaseOrders and Expenses pairs between them.
            BooleanField(strTableName, "ReportsRun")
            BooleanField(strTableName, "WebsiteModify")
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Matches SecuritySettingsSe call for call except for the table name, so a change to one list
    ''' leaves the other as it is unless both Subs are edited.
    ''' </summary>
    Public Sub SecuritySettingsSr()
        Try
            ' This table name is the only argument in the Sub that differs from
            ' SecuritySettingsSe.
            strTableName = "SecuritySettingsSr"
            CreateTable(strTableName)
            NumericField(strTableName, "OnlineCustID")                              '20050706
            NumericField(strTableName, "TechnicianID")                              '20050706
            TextField(strTableName, "LoginID", 50)                                  'Size changed from 20 to 50 20150616
            BooleanField(strTableName, "EstimatesView")
            BooleanField(strTableName, "EstimatesModify")
            BooleanField(strTableName, "RepairOrdersView")                          '20080922
            BooleanField(strTableName, "RepairOrdersModify")
            BooleanField(strTableName, "InvoicesView")
            BooleanField(strTableName, "InvoicesModify")
            BooleanField(strTableName, "CustomersView")
            BooleanField(strTableName, "CustomersModify")
            BooleanField(strTableName, "EmployeesView")
            BooleanField(strTableName, "EmployeesModify")
            BooleanField(strTableName, "LaborView")
            BooleanField(strTableName, "LaborModify")
            BooleanField(strTableName, "PartsView")
            BooleanField(strTableName, "PartsModify")
            BooleanField(strTableName, "SuppliersView")
            BooleanField(strTableName, "SuppliersModify")
            BooleanField(strTableName, "SubletsView")
            BooleanField(strTableName, "SubletsModify")
            BooleanField(strTableName, "MiscItemsView")
            BooleanField(strTableName, "MiscItemsModify")                           '20110121b
            BooleanField(strTableName, "FuelOilView")
            BooleanField(strTableName, "FuelOilModify")
            BooleanField(strTableName, "BaysView")
            BooleanField(strTableName, "BaysModify")
            BooleanField(strTableName, "ReportsRun")
            BooleanField(strTableName, "WebsiteModify")
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Uses a different permission vocabulary from the other security tables: a numeric EmployeeID
    ''' replaces OnlineCustID and TechnicianID, followed by LoginID and View/Modify flags for
    ''' appointments, clients, services, packages, employees, products, sales, suppliers, resources,
    ''' gift certificates, marketing, online and tanning areas.
    ''' </summary>
    Public Sub SecuritySettingsSs()
        Try
            strTableName = "SecuritySettingsSs"
            CreateTable(strTableName)
            ' EmployeeID is the only numeric column in this table, added before LoginID.
            NumericField(strTableName, "EmployeeID")
            TextField(strTableName, "LoginID", 50)                                  'Size changed from 20 to 50 20150616
            BooleanField(strTableName, "AppointmentsView")
            BooleanField(strTableName, "AppointmentsModify")
            BooleanField(strTableName, "ClientsView")
            BooleanField(strTableName, "ClientsModify")
            BooleanField(strTableName, "ServicesView")
            BooleanField(strTableName, "ServicesModify")
            BooleanField(strTableName, "PackagesView")
            BooleanField(strTableName, "PackagesModify")
            BooleanField(strTableName, "EmployeesView")
            BooleanField(strTableName, "EmployeesModify")
            BooleanField(strTableName, "ProductsView")
            BooleanField(strTableName, "ProductsModify")
            BooleanField(strTableName, "SalesView")
            BooleanField(strTableName, "SalesModify")
            BooleanField(strTableName, "SuppliersView")
            BooleanField(strTableName, "SuppliersModify")
            BooleanField(strTableName, "ResourcesView")
            BooleanField(strTableName, "ResourcesModify")
            BooleanField(strTableName, "ResourceApptsView")
            BooleanField(strTableName, "ResourceApptsModify")
            ' ClientIDView is a View-only flag with no Modify partner.
            BooleanField(strTableName, "ClientIDView")                              ' 20060615
            BooleanField(strTableName, "GiftCertsView")                             '20101216
            BooleanField(strTableName, "GiftCertsModify")                           '20101216
            BooleanField(strTableName, "MarketingView")                             '20110526
            BooleanField(strTableName, "MarketingModify")                           '20110526
            BooleanField(strTableName, "OnlineView")                                '20110613
            BooleanField(strTableName, "OnlineModify")                              '20110613
            ' Report access is split into two View-only flags here, where SecuritySettingsSa, Im,
            ' Se and Sr use a single ReportsRun flag.
            BooleanField(strTableName, "FinancialReportsView")
            BooleanField(strTableName, "OtherReportsView")
            ' The tanning flags follow the same View-then-Modify pairing for TanAppts, TanSvces,
            ' TanPkgs and TanBeds.
            BooleanField(strTableName, "TanApptsView")
            BooleanField(strTableName, "TanApptsModify")
            BooleanField(strTableName, "TanSvcesView")
            BooleanField(strTableName, "TanSvcesModify")
            BooleanField(strTableName, "TanPkgsView")
            BooleanField(strTableName, "TanPkgsModify")
            BooleanField(strTableName, "TanBedsView")
            BooleanField(strTableName, "TanBedsModify")
            BooleanField(strTableName, "TanApptsView")
            BooleanField(strTableName, "TanApptsModify")
            BooleanField(strTableName, "TanSvcesView")
            BooleanField(strTableName, "TanSvcesModify")
            BooleanField(strTableName, "TanPkgsView")
            BooleanField(strTableName, "TanPkgsModify")
            BooleanField(strTableName, "TanBedsView")
            BooleanField(strTableName, "TanBedsModify")
        Catch ex As Exception
            ' For a failure here the log line reads "modCheckTables: SecuritySettingsSs: "
            ' followed by the exception text, and any flags after the failing call are not added
            ' in this run.
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Defines three columns: CategoryName as text of size 50, Color as numeric and AppID as text
    ''' of size 20.
    ''' </summary>
    Public Sub ServiceCategoriesMain()
        Try
            strTableName = "ServiceCategoriesMain"
            CreateTable(strTableName)
            ' This size matches the 50 passed for Category in ServicePackagesMain, so the two
            ' category columns are declared with the same size.
            TextField(strTableName, "CategoryName", 50)                             '20130903 - Was 20 - changed to 50 to match other apps
            NumericField(strTableName, "Color")
            ' AppID gets size 20 here, while ServicePackagesMain passes 50 for its own AppID
            ' column.
            TextField(strTableName, "AppID", 20)
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Holds only two numeric columns, ServicePackageID and ServiceID; ServiceID uses the same
    ''' column name that ServicePackagesMain declares.
    ''' </summary>
    Public Sub ServicePackagesContents()
        Try
            strTableName = "ServicePackagesContents"
            CreateTable(strTableName)
            NumericField(strTableName, "ServicePackageID")
            NumericField(strTableName, "ServiceID")
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the widest mix of helpers in this module part, with numeric, text, currency, memo,
    ''' Boolean and date columns all added to one table.
    ''' </summary>
    Public Sub ServicePackagesMain()
        Try
            strTableName = "ServicePackagesMain"
            CreateTable(strTableName)
            ' OnlineCustID is the first column here, just as it is in SecuritySettingsSa, Se and
            ' Sr.
            NumericField(strTableName, "OnlineCustID")                              '20130902
            ' ItemCode and ItemName are both passed size 50.
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)                                 'Normally this field is up to 30 characters, but can be manually expanded up to 50.
            TextField(strTableName, "Category", 50)                                 '20130903 - Was 20 - changed to 50 to match other apps
            NumericField(strTableName, "ServiceID")                                 '20101113 - Change to ServiceID here to match Services table (was ItemID before) - 20091009-Obsolete this field as on import file
            NumericField(strTableName, "Duration")
            ' Price, SalePrice and NormalPrice are three separate currency columns; this Sub only
            ' declares them and does not pick which one applies.
            CurrencyField(strTableName, "Price")
            CurrencyField(strTableName, "SalePrice")                                'Sale Price can also be used as the standard Price
            CurrencyField(strTableName, "NormalPrice")
            ' For example, "Sale Price" is 10 characters, within the size 20 passed here.
            TextField(strTableName, "CurrentPricingType", 20)                       '"Price" or "Sale Price"
            ' Notes goes through MemoField and is given no size.
            MemoField(strTableName, "Notes")
            ' Tax1 and Tax2 are independent Boolean columns, so a package can carry either flag,
            ' both or neither.
            BooleanField(strTableName, "Tax1")
            BooleanField(strTableName, "Tax2")
            ' The three color columns are numeric, like Color in ServiceCategoriesMain.
            NumericField(strTableName, "AppointmentsSsColor")
            NumericField(strTableName, "AppointmentsBaColor")
            NumericField(strTableName, "AppointmentsFoColor")                       '20120107 - New
            TextField(strTableName, "AppID", 50)
            TextField(strTableName, "CurrentPricingType", 50)
            ' OnlineDuration is a second numeric duration column kept beside Duration.
            NumericField(strTableName, "OnlineDuration")                            '20170522
            ' SaleStartDate and SaleEndDate are the only DateField calls in this module part.
            DateField(strTableName, "SaleStartDate")                                '20200104
            DateField(strTableName, "SaleEndDate")                                  '20200104
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Every Settings2 Sub adds the same 15 memo columns in the same order, from D1 through G5817;
    ''' Settings2Ai adds nothing beyond that shared list.
    ''' </summary>
    Public Sub Settings2Ai()
        Try
            strTableName = "Settings2Ai"
            CreateTable(strTableName)
            ' Every column here goes through MemoField with no size argument, so unlike the
            ' security tables no length is fixed at this level.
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
            ' G5817 is the last of the 15 shared columns; the Subs with extra columns add them
            ' after this call.
            MemoField(strTableName, "G5817")
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the same 15 memo calls as Settings2Ai, with only the table name different.
    ''' </summary>
    Public Sub Settings2Rh()
        Try
            strTableName = "Settings2Rh"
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
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the shared 15 columns plus G5832, Y1 and Y2, giving 18 memo columns, the most of any
    ''' Settings2 table here.
    ''' </summary>
    Public Sub Settings2Fo()
        Try
            strTableName = "Settings2Fo"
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
            'Unique fields:
            MemoField(strTableName, "G5832")
            ' Y1 and Y2 are added by no other Settings2 Sub.
            MemoField(strTableName, "Y1")
            MemoField(strTableName, "Y2")
        Catch ex As Exception
            ' A failure logs "modCheckTables: Settings2Fo: " and the exception text; if it happens
            ' before G5832, none of the three extra columns is added in this run.
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds only the 15 shared memo columns.
    ''' </summary>
    Public Sub Settings2Ho()
        Try
            strTableName = "Settings2Ho"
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
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds only the 15 shared memo columns, in the same order as Settings2Ai.
    ''' </summary>
    Public Sub Settings2Qb()
        Try
            strTableName = "Settings2Qb"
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
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds only the 15 shared memo columns; strTableName and the logged method name both read
    ''' "Settings2QI", keeping the uppercase I.
    ''' </summary>
    Public Sub Settings2QI()
        Try
            strTableName = "Settings2QI"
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
        Catch ex As Exception
            ' The log line here begins "modCheckTables: Settings2QI: ", matching the table name
            ' exactly.
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the shared 15 columns plus LD5 and XT6, giving 17 memo columns.
    ''' </summary>
    Public Sub Settings2Sa()
        Try
            strTableName = "Settings2Sa"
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
            'Unique fields:
            MemoField(strTableName, "LD5")
            ' XT6 extends the XT, XT2 to XT5 series only in this table; no other Settings2 Sub
            ' adds it.
            MemoField(strTableName, "XT6")
            'End "unique" fields
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the shared 15 columns plus LD5, giving 16 memo columns, the same set Settings2Sl and
    ''' Settings2Se add.
    ''' </summary>
    Public Sub Settings2Im()
        Try
            strTableName = "Settings2Im"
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
            'Unique fields:
            MemoField(strTableName, "LD5")     '20130318 - Added
            'End "unique" fields
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the same 16 memo columns as Settings2Im and Settings2Se: the shared 15 plus LD5.
    ''' </summary>
    Public Sub Settings2Sl()
        Try
            strTableName = "Settings2Sl"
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
            'Unique fields:
            MemoField(strTableName, "LD5")     '20130318 - Added
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the shared 15 columns plus LD5, matching Settings2Im and Settings2Sl.
    ''' </summary>
    Public Sub Settings2Se()
        Try
            strTableName = "Settings2Se"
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
            'Unique fields:
            MemoField(strTableName, "LD5")
            'End "unique" fields
        Catch ex As Exception
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds only the shared 15 columns and no LD5, so Settings2Se and Settings2Sr differ even
    ''' though SecuritySettingsSe and SecuritySettingsSr declare identical columns.
    ''' </summary>
    Public Sub Settings2Sr()
        Try
            strTableName = "Settings2Sr"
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
        Catch ex As Exception
            ' The log line here begins "modCheckTables: Settings2Sr: "; since nothing is rethrown,
            ' a caller that runs this as the last Sub gets no error back from it.
            LogError("modCheckTables: " & _
                System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ": " & ex.Message & " ")
        End Try
    End Sub

#End Region

End Module
