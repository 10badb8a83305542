' Keeps item prices in step with scheduled sales, and handles the main window's module switching
' and its report and tool menus. ChangeToSalesPrice copies SalePrice into Price for services,
' service packages and products whose sale window covers today, and tags those rows 'Sales
' Pricing'. ChangeBackToNormalPrice later finds rows still carrying that tag whose SaleEndDate has
' passed and copies NormalPrice back, so NormalPrice must hold the regular price for as long as a
' sale runs. The Load methods share strLoadedModule with UnloadForms: the old child form is closed
' by reading that value before it is overwritten, and the new form is then shown as an MDI child.
' Option Strict Off lets reader values be compared with Date.Now and joined into SQL text without
' casts.
Option Strict Off
Option Explicit On

Imports Smart_Salon_Manager.modPublicVars
Imports Smart_Salon_Manager.modUtils
Imports Smart_Salon_Manager.modUtils2
Imports Smart_Salon_Manager.modDataAccess
Imports Smart_Salon_Manager.modDataAccess2
Imports System.Data.SqlServerCe
Imports System.IO
Imports System
Imports System.Drawing.Printing
Imports IPADLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub ChangeToSalesPrice()
        Dim ClassTranslateDates As New TranslateDates
        Dim cmdCEDatacommand As SqlCeCommand
        Dim cnCEDatabaseConnection As SqlCeConnection
        Dim drCEData As SqlCeDataReader
        Dim strSQLText As String

        'now, we are going to check for any sales prices that should now be effective and change prices
        'first do the services
        Try
            ' Today's date is taken as a short date string, passed through MakeUSDate and placed
            ' in the SQL as a quoted literal. A row matches when its sale starts on or before
            ' today and ends after today, so a sale whose SaleEndDate is today at midnight is left
            ' out. strSQL is not a local variable, so this text is still held in it after the
            ' method returns.
            strSQL = "select ID, Price, SalePrice, SaleStartDate, SaleEndDate, NormalPrice, CurrentPricingType from ItemsMainSalon where ItemType='Services' and SaleStartDate <= '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' and SaleEndDate > '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "'"
            cnCEDatabaseConnection = New SqlCeConnection(strPublicConnectionString)
            cnCEDatabaseConnection.Open()

            'Create instance of Command Object
            cmdCEDatacommand = New SqlCeCommand(strSQL, cnCEDatabaseConnection)
            ' RunSQL is given only SQL text and a caller label, not this connection, so each
            ' update is issued while this reader is still open on its own connection.
            drCEData = cmdCEDatacommand.ExecuteReader()
            Do While drCEData.Read
                ' VB evaluates this left to right as (SaleEndDate < Date.Now) = False, so it
                ' passes when the sale ends now or later, and it uses the full current time rather
                ' than the date alone. Example: SaleEndDate is tomorrow at 00:00 and it is 15:00
                ' today; the inner test is False, False = False is True, and the row goes on to
                ' the price check.
                If drCEData.Item("SaleEndDate") < Date.Now = False Then
                    'now check price
                    If Not Val(drCEData.Item("Price")) = Val(drCEData.Item("SalePrice")) Then
                        ' Only Price and the tag change, and NormalPrice is left untouched because
                        ' ChangeBackToNormalPrice restores from it. SalePrice and ID go into the
                        ' statement unquoted, exactly as read.
                        strSQLText = "Update ItemsMainSalon SET Price=" & drCEData.Item("SalePrice") & ", CurrentPricingType='Sales Pricing' where ID=" & drCEData.Item("ID")
                        ' The second argument joins the form's Name and this method's name with a
                        ' colon, labelling where the statement came from.
                        RunSQL(strSQLText, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    End If
                End If
            Loop
            drCEData.Close()
            cnCEDatabaseConnection.Close()
        Catch ex As Exception
            ' An exception in this block is logged and execution carries on to the next Try, so a
            ' failure on services does not stop the service package or product passes.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' On the normal path both objects are already closed above. These lines cover the path
            ' where an exception skipped those closes, and the same variables are reused by the
            ' next block.
            If drCEData IsNot Nothing Then drCEData.Close()
            If cnCEDatabaseConnection IsNot Nothing Then cnCEDatabaseConnection.Close()
        End Try

        'now service packages
        Try
            ' Same rules as the services pass, for ItemType 'Service Packages'. Putting the type
            ' filter last in the WHERE clause does not change which rows match.
            strSQL = "select ID, Price, SalePrice, SaleStartDate, SaleEndDate, NormalPrice, CurrentPricingType from ItemsMainSalon where SaleStartDate <= '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' and SaleEndDate > '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' and ItemType='Service Packages'"
            cnCEDatabaseConnection = New SqlCeConnection(strPublicConnectionString)
            cnCEDatabaseConnection.Open()

            'Create instance of Command Object
            cmdCEDatacommand = New SqlCeCommand(strSQL, cnCEDatabaseConnection)
            drCEData = cmdCEDatacommand.ExecuteReader()
            Do While drCEData.Read
                If drCEData.Item("SaleEndDate") < Date.Now = False Then
                    'now check price
                    If Not Val(drCEData.Item("Price")) = Val(drCEData.Item("SalePrice")) Then
                        strSQLText = "Update ItemsMainSalon SET Price=" & drCEData.Item("SalePrice") & ", CurrentPricingType='Sales Pricing' where ID=" & drCEData.Item("ID")
                        RunSQL(strSQLText, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    End If
                End If
            Loop
            drCEData.Close()
            cnCEDatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If drCEData IsNot Nothing Then drCEData.Close()
            If cnCEDatabaseConnection IsNot Nothing Then cnCEDatabaseConnection.Close()
        End Try

        'now Products
        Try
            ' Products pass, with the same date window, price comparison and update as the two
            ' passes above.
            strSQL = "select ID, Price, SalePrice, SaleStartDate, SaleEndDate, NormalPrice, CurrentPricingType from ItemsMainSalon where ItemType='Products' and SaleStartDate <= '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' and SaleEndDate > '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "'"
            cnCEDatabaseConnection = New SqlCeConnection(strPublicConnectionString)
            cnCEDatabaseConnection.Open()

            'Create instance of Command Object
            cmdCEDatacommand = New SqlCeCommand(strSQL, cnCEDatabaseConnection)
            drCEData = cmdCEDatacommand.ExecuteReader()
            Do While drCEData.Read
                If drCEData.Item("SaleEndDate") < Date.Now = False Then
                    'now check price
                    If Not Val(drCEData.Item("Price")) = Val(drCEData.Item("SalePrice")) Then
                        strSQLText = "Update ItemsMainSalon SET Price=" & drCEData.Item("SalePrice") & ", CurrentPricingType='Sales Pricing' where ID=" & drCEData.Item("ID")
                        RunSQL(strSQLText, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    End If
                End If
            Loop
            drCEData.Close()
            cnCEDatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If drCEData IsNot Nothing Then drCEData.Close()
            If cnCEDatabaseConnection IsNot Nothing Then cnCEDatabaseConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rows are chosen by their 'Sales Pricing' tag, so an item whose price was never switched by
    ''' ChangeToSalesPrice is not touched here, even if its sale dates have passed.
    ''' </summary>
    Private Sub ChangeBackToNormalPrice()
        Dim ClassTranslateDates As New TranslateDates
        Dim cmdCEDatacommand As SqlCeCommand
        Dim cnCEDatabaseConnection As SqlCeConnection
        Dim drCEData As SqlCeDataReader
        Dim strSQLText As String

        'now, we are going to check for any sales prices that have expired
        'if so, we are going to reset the price to the normal one
        'there are 3 component to this 0 services 2)service packages 3) products
        'first do the services
        Try
            ' The quoted date literal for today must be later than SaleEndDate. A sale that ended
            ' yesterday matches, while one ending at today's midnight does not match until the
            ' next day.
            strSQL = "select ID, Price, SalePrice, SaleStartDate, SaleEndDate, NormalPrice, CurrentPricingType from ItemsMainSalon where ItemType='Services' and CurrentPricingType = 'Sales Pricing' and '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' > SaleEndDate"
            cnCEDatabaseConnection = New SqlCeConnection(strPublicConnectionString)
            cnCEDatabaseConnection.Open()

            'Create instance of Command Object
            cmdCEDatacommand = New SqlCeCommand(strSQL, cnCEDatabaseConnection)
            drCEData = cmdCEDatacommand.ExecuteReader()
            Do While drCEData.Read
                ' The expiry test is repeated in code against the full current time before any
                ' write is made.
                If drCEData.Item("SaleEndDate") < Date.Now Then
                    'now check price
                    If Not Val(drCEData.Item("Price")) = Val(drCEData.Item("NormalPrice")) Then
                        ' Changing the tag removes the row from this method's query on later runs,
                        ' leaving it to ChangeToSalesPrice whenever a new sale window covers
                        ' today.
                        strSQLText = "Update ItemsMainSalon SET Price=" & drCEData.Item("NormalPrice") & ", CurrentPricingType='Normal Pricing' where ID=" & drCEData.Item("ID")
                        RunSQL(strSQLText, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    End If
                End If
            Loop
            drCEData.Close()
            cnCEDatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If drCEData IsNot Nothing Then drCEData.Close()
            If cnCEDatabaseConnection IsNot Nothing Then cnCEDatabaseConnection.Close()
        End Try

        'now service packages
        Try
            strSQL = "select ID, Price, SalePrice, SaleStartDate, SaleEndDate, NormalPrice, CurrentPricingType from ItemsMainSalon where CurrentPricingType = 'Sales Pricing' and '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' > SaleEndDate"
            cnCEDatabaseConnection = New SqlCeConnection(strPublicConnectionString)
            cnCEDatabaseConnection.Open()

            'Create instance of Command Object
            cmdCEDatacommand = New SqlCeCommand(strSQL, cnCEDatabaseConnection)
            drCEData = cmdCEDatacommand.ExecuteReader()
            Do While drCEData.Read
                If drCEData.Item("SaleEndDate") < Date.Now Then
                    'now check price
                    If Not Val(drCEData.Item("Price")) = Val(drCEData.Item("NormalPrice")) Then
                        strSQLText = "Update ItemsMainSalon SET Price=" & drCEData.Item("NormalPrice") & ", CurrentPricingType='Normal Pricing' where ID=" & drCEData.Item("ID")
                        RunSQL(strSQLText, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    End If
                End If
            Loop
            drCEData.Close()
            cnCEDatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If drCEData IsNot Nothing Then drCEData.Close()
            If cnCEDatabaseConnection IsNot Nothing Then cnCEDatabaseConnection.Close()
        End Try

        'now Products
        Try
            ' Products pass, using the same tag and expiry rules as the services pass.
            strSQL = "select ID, Price, SalePrice, SaleStartDate, SaleEndDate, NormalPrice, CurrentPricingType from ItemsMainSalon where ItemType='Products' and CurrentPricingType = 'Sales Pricing' and '" & ClassTranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' > SaleEndDate"
            cnCEDatabaseConnection = New SqlCeConnection(strPublicConnectionString)
            cnCEDatabaseConnection.Open()

            'Create instance of Command Object
            cmdCEDatacommand = New SqlCeCommand(strSQL, cnCEDatabaseConnection)
            drCEData = cmdCEDatacommand.ExecuteReader()
            Do While drCEData.Read
                If drCEData.Item("SaleEndDate") < Date.Now Then
                    'now check price
                    If Not Val(drCEData.Item("Price")) = Val(drCEData.Item("NormalPrice")) Then
                        strSQLText = "Update ItemsMainSalon SET Price=" & drCEData.Item("NormalPrice") & ", CurrentPricingType='Normal Pricing' where ID=" & drCEData.Item("ID")
                        RunSQL(strSQLText, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    End If
                End If
            Loop
            drCEData.Close()
            cnCEDatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If drCEData IsNot Nothing Then drCEData.Close()
            If cnCEDatabaseConnection IsNot Nothing Then cnCEDatabaseConnection.Close()
        End Try

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmApptsWaitingListMain.ShowDialog()
    End Sub

    Private Sub ClientListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientListToolStripMenuItem.Click
        ' Each report handler shows the form's default instance modally, so the main window waits
        ' until the report is closed.
        frmRptCustomerList.ShowDialog()
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmOnlineApptsMain.ShowDialog()
    End Sub

    Private Sub ServicesListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicesListToolStripMenuItem.Click
        frmRptServicesList.ShowDialog()
    End Sub

    Private Sub ProductListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductListToolStripMenuItem.Click
        frmRptProductsList.ShowDialog()
    End Sub

    Private Sub LastVisitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastVisitToolStripMenuItem.Click
        frmRptCustomerLastVisit.ShowDialog()
    End Sub

    Private Sub SoftwareActivationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwareActivationToolStripMenuItem.Click
        frmToolsSoftwareActivation.ShowDialog()
    End Sub

    Private Sub SelectDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDatabaseToolStripMenuItem.Click
        frmToolsSelectAccessDatabase.ShowDialog()
    End Sub

    Private Sub timLicenseCompliance_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLicenseCompliance.Tick
        ' Both licence checks run on every tick, the employee count first and then the product and
        ' service count.
        LicenceComplianceCheckEmployeeCount()
        LicenceComplianceCheckProductServiceCount()
    End Sub

    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripMenuItem.Click

    End Sub

    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmApptsWaitingListMain.ShowDialog()
    End Sub

    ''' <summary>
    ''' strDBToBackup is set only when the user clicks OK. Cancelling leaves whatever value it
    ''' already held, so callers must not assume it was refreshed.
    ''' </summary>
    Private Sub GetDBToBackup()
        Dim MyOpenFileDialog As New OpenFileDialog
        Dim strFilePath As String = ""
        Dim strFile As String

        'letÂ’s start things off with a little help and suggest a file to import.
        'we have to give the user a chance to cancel to make this properly cancelable
        With MyOpenFileDialog
            .Filter = "SYSAFEN Applications Database | CalvaTor.mdb"
            .Title = "Select Database File"
            .Multiselect = False
            ' CheckFileExists makes the dialog reject a typed name that does not exist, so a
            ' confirmed choice always names an existing file.
            .CheckFileExists = True
            .InitialDirectory = "C:\CalvaTor\db"

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                strFile = System.IO.Path.GetFileName(.FileName)
                'after the user clicks OK, the selected filename is returned in the OpenFileDialogÂ’s [.FileName] property
                strDBToBackup = .FileName
            End If
            ' make sure things get cleaned up nicelyÂ…
            .Dispose()
        End With
    End Sub

    Private Sub GetBackupToFolderName()
        ' General properties
        FolderBrowserDialog1.Description = "Please select a folder for the download."
        ' With the new-folder button hidden, the user can choose only a folder that already
        ' exists.
        FolderBrowserDialog1.ShowNewFolderButton = False
        ' Specify the enumerated Environment.SpecialFolder constant
        ' as the starting point of the file dialog box's file system
        ' navigation
        ' Multiple root folders are specified using a constant
        FolderBrowserDialog1.RootFolder = _
            Environment.SpecialFolder.Desktop
        ' You can use the Visual Basic.NET Application object 
        ' to access special system locations
        FolderBrowserDialog1.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
        ' Display the dialog box
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' strBackupFolderName changes only on OK. FolderBrowserDialog1 is a member of the
            ' form, so its settings persist between calls, but they are set again each time here.
            strBackupFolderName = FolderBrowserDialog1.SelectedPath()
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmToolsAbout.ShowDialog()
    End Sub

    Private Sub Button1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRptCustomerPurchases.CreateTables()
    End Sub

    Private Sub ProductReorderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductReorderToolStripMenuItem.Click
        frmRptProductsReorder.ShowDialog()
    End Sub

    Private Sub ListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListToolStripMenuItem.Click
        frmRptEmployeeList.ShowDialog()
    End Sub

    Private Sub OpenAppointmentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenAppointmentsToolStripMenuItem.Click
        frmRptEmployeeOpenAppointments.ShowDialog()
    End Sub

    Private Sub VisitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitsToolStripMenuItem.Click
        frmRptCustomerVisits.ShowDialog()
    End Sub

    Private Sub ClientLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientLabelsToolStripMenuItem.Click
    End Sub

    Private Sub SupplierListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierListToolStripMenuItem.Click
        frmRptSuppliersList.ShowDialog()
    End Sub

    Private Sub BarCodeLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarCodeLabelsToolStripMenuItem.Click
        ' The caller marker is reset before the dialog opens, so a value left by another caller
        ' does not carry over into this menu-driven use.
        strPublicFrmReportPrintBarCodeLabelsCalledFrom = ""
        frmReportPrintBarcodeLabels.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only Enabled = False is set here, so these report items stay disabled until other code
    ''' enables them again.
    ''' </summary>
    Private Sub LiteDisables()
        'section 2)reports, start with the lite sections of the report

        LastVisitToolStripMenuItem.Enabled = False
        NoShowsToolStripMenuItem.Enabled = False
        VisitsToolStripMenuItem.Enabled = False
        ClientLabelsToolStripMenuItem.Enabled = False
        CommissionsToolStripMenuItem.Enabled = False
        OpenAppointmentsToolStripMenuItem.Enabled = False
        ProductReorderToolStripMenuItem.Enabled = False
        ProductSalesToolStripMenuItem.Enabled = False
        SalesTicketsContainingASpecificProductToolStripMenuItem.Enabled = False
        BarCodeLabelsToolStripMenuItem.Enabled = False
        SalesTicketsContainingASpecificServiceToolStripMenuItem.Enabled = False
        DailySalesToolStripMenuItem.Enabled = False
        WeeklySalesToolStripMenuItem.Enabled = False
        QuarterlySalesToolStripMenuItem.Enabled = False
        YearlySalesToolStripMenuItem.Enabled = False
        DayCloseToolStripMenuItem.Enabled = False
    End Sub


    Private Sub Button1_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRptTotalsDayClose.CreateTables()
    End Sub

    Private Sub DayCloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayCloseToolStripMenuItem.Click
        frmDayCloseReport.ShowDialog()
    End Sub

    Private Sub lblTodaysAppointments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A new instance is created instead of the default frmApptsMain, and strLoadedModule is
        ' not changed. UnloadForms closes the default instance, not this one.
        Dim tempForm2 As New frmApptsMain
        'set the parent form of the child window.  
        tempForm2.MdiParent = Me
        tempForm2.Show()
    End Sub

    Private Sub ToolStripButtonClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClients.Click
        LoadClients()
    End Sub

    Public Sub LoadClients()
        ' When access is denied, the method returns before anything changes, and the current child
        ' form stays loaded.
        If CheckSecurityAccess("Clients") = False Then Exit Sub

        ' Clicking again while Clients is already loaded does nothing, so the open form and its
        ' state are kept.
        If Not (strLoadedModule = "Clients") Then
            ' UnloadForms reads strLoadedModule to choose which form to close, so it must run
            ' before the new name is assigned. With the order swapped it would look for the
            ' Clients form and leave the old one open.
            UnloadForms()
            strLoadedModule = "Clients"
            ' MdiParent is set before Show so the form opens inside the main window.
            frmCustomersMain.MdiParent = Me
            frmCustomersMain.Show()
        End If
    End Sub

    Private Sub ToolStripButtonServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonServices.Click
        LoadServices()
    End Sub

    Public Sub LoadServices()
        If CheckSecurityAccess("Services") = False Then Exit Sub

        If Not (strLoadedModule = "Services") Then
            UnloadForms()
            strLoadedModule = "Services"
            ' strPublicItemType is set before Show so that it is already "Services" when
            ' frmItemsMain opens.
            strPublicItemType = "Services"
            frmItemsMain.MdiParent = Me
            frmItemsMain.Show()
        End If
    End Sub

    Private Sub UnloadForms()
        ' Only the default instance matching strLoadedModule is closed, and the chain returns at
        ' the first match. A name not listed, such as "Marketing", closes nothing. strLoadedModule
        ' is left unchanged here because the callers assign it.
        If strLoadedModule = "Home" Then
            frmHome.Close()
            Exit Sub
        End If
        If strLoadedModule = "Clients" Then
            frmCustomersMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Employees" Then
            frmEmployeesMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Appointments" Then
            frmApptsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Suppliers" Then
            frmSuppliersMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Services" Then
            frmItemsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Products" Then
            frmItemsProductsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Service Packages" Then
            frmServicePackagesMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Sales Tickets" Then
            frmSalesTicketsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Appointments" Then
            frmApptsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Gift Certs" Then
            frmGiftCertsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Resources" Then
            frmResourcesMain.Close()
            Exit Sub
        End If
        If strLoadedModule = "ResourceAppointments" Then
            frmResourceApptsMain.Close()
            Exit Sub
        End If

        If strLoadedModule = "Tan Appointments" Then
            frmTanApptsMain.Close()
            Exit Sub
        End If

    End Sub

    Private Sub ToolStripButtonMarketing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonMarketing.Click
        If CheckSecurityAccess("Marketing") = False Then Exit Sub

        ' With the Lite software type, only the Lite message is shown and no form opens.
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            ' Marketing is a modal dialog, not an MDI child, so UnloadForms is not called and the
            ' current child form stays open. Example: with Clients loaded, the value is
            ' "Marketing" while the dialog is up and goes back to "Clients" when ShowDialog
            ' returns, so the next Load call still closes the right form.
            Dim strPreviousModule As String = strLoadedModule
            strLoadedModule = "Marketing"
            frmMarketingMain.ShowDialog()
            strLoadedModule = strPreviousModule
        End If
    End Sub

    Private Sub ToolStripButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHome.Click
        LoadHome()
    End Sub

    ''' <summary>
    ''' Unlike LoadClients and LoadServices, this method makes no CheckSecurityAccess call, so Home
    ''' can always be loaded.
    ''' </summary>
    Public Sub LoadHome()
        'now load forms
        If Not (strLoadedModule = "Home") Then
            ' As in the other Load methods, the previous module is closed before strLoadedModule
            ' changes to "Home".
            UnloadForms()
            strLoadedModule = "Home"
            frmHome.MdiParent = Me
            frmHome.Show()
        End If
    End Sub

    Private Sub ToolStripButtonAppts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAppts.Click
        LoadAppts()
    End Sub

End Class
