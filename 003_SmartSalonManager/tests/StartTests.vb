''' <summary>The start: splash, trial, activation, first and later runs, and the main window's toolbar.</summary>
Public Class StartTests

    ''' <summary>Closes every window, as quitting the program would, so the next StartProgram is a new run on the same database.</summary>
    Private Shared Sub CloseProgram()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
    End Sub

    Private Shared Function FirstRun() As frmMain
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Return StartProgram()
    End Function

    ''' <summary>Shows the splash as a new run does, without pressing anything on it.</summary>
    Private Shared Function ShowSplash() As frmToolsSplash
        CloseProgram()
        Dim splash As frmToolsSplash = Smart_Salon_Manager.My.MyProject.Forms.frmToolsSplash
        splash.Show()
        Application.DoEvents()
        Return splash
    End Function

    Private Shared Sub NoteAndClose(ByVal dialog As Form, ByVal opened As List(Of String))
        opened.Add(dialog.GetType().Name)
        dialog.Close()
    End Sub

    <Fact>
    Public Sub FirstRunStartsTrialAndSecondRunShowsSavedBusinessName()
        FreshDatabase()
        Dim settingsShown As Integer = 0
        Dim noticeButtons As Boolean = False
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f)
                                                     noticeButtons = f.btnContinue.Visible And f.btnRegistration.Visible And f.btnExit.Visible
                                                     f.btnContinue.PerformClick()
                                                 End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       settingsShown += 1
                                       f.txtBusinessName.Text = "Shear Bliss"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        Dim main As frmMain = StartProgram()
        Assert.True(main.Visible)
        Assert.True(noticeButtons)
        Assert.Equal(1, settingsShown)
        Dim message As String = Smart_Salon_Manager.My.MyProject.Forms.frmToolsSplash.lblMessage.Text
        Assert.Contains("This Unregistered Version will expire on ", message)
        Assert.Equal(Today.AddDays(30), CDate(message.Substring(message.LastIndexOf(" ") + 1)))

        CloseProgram()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f)
                                       settingsShown += 1
                                       f.Close()
                                   End Sub)
        main = StartProgram()
        Application.DoEvents()
        Assert.Equal(1, settingsShown)
        Assert.StartsWith("Shear Bliss - Smart Salon Manager 2011", main.Text)
    End Sub

    <Fact>
    Public Sub TrialPastItsEndLocksTheSplashForGood()
        FirstRun()
        WriteSettings2("GD1", Ncrypt(Format(Today.AddDays(-1), "MM/dd/yyyy")))
        Dim splash As frmToolsSplash = ShowSplash()
        Assert.False(splash.btnOK.Visible)
        Assert.True(splash.btnActivate.Visible And splash.btnClose.Visible)
        Assert.StartsWith("This Unregistered Version has expired.", splash.lblMessage.Text)

        ' The lock stays even when the trial end is put back in the future.
        WriteSettings2("GD1", Ncrypt(Format(Today.AddDays(10), "MM/dd/yyyy")))
        splash = ShowSplash()
        Assert.False(splash.btnOK.Visible)
        Assert.StartsWith("This Unregistered Version has expired.", splash.lblMessage.Text)
    End Sub

    <Fact>
    Public Sub ActivationWithMadeUpCodeIsRefused()
        FirstRun()
        Dim splash As frmToolsSplash = ShowSplash()
        Answer(Of frmToolsSoftwareActivation)(Sub(f)
                                                  f.txtCustomerCode.Text = "Shear Bliss"
                                                  f.txtActivationCode.Text = "123456789"
                                                  f.btnActivate.PerformClick()
                                                  f.chkMonthlyActivation.Checked = True
                                                  f.btnActivate.PerformClick()
                                                  f.btnClose.PerformClick()
                                              End Sub)
        splash.btnActivate.PerformClick()
        Assert.Equal(2, Messages.Where(Function(m) m = "Invalid Activation Code, please re-enter.").Count())
        Assert.Equal("trial", Dcrypt(GetSettings2("LD2")))
        Assert.True(splash.btnOK.Visible And splash.btnActivate.Visible)
        Assert.StartsWith("  This Unregistered Version will expire on ", splash.lblMessage.Text)
    End Sub

    <Fact>
    Public Sub EveryToolbarButtonOpensItsForm()
        Dim main As frmMain = FirstRun()
        Dim opened As New List(Of String)
        Dim shows As New Dictionary(Of ToolStripItem, String) From {
            {main.ToolStripButtonHome, "frmHome"}, {main.ToolStripButtonClients, "frmCustomersMain"},
            {main.ToolStripButtonServices, "frmItemsMain"}, {main.ToolStripButtonServicePackages, "frmServicePackagesMain"},
            {main.ToolStripButtonEmployees, "frmEmployeesMain"}, {main.ToolStripButtonProducts, "frmItemsProductsMain"},
            {main.ToolStripButtonSalesTickets, "frmSalesTicketsMain"}, {main.ToolStripButton3, "frmTanApptsMain"},
            {main.ToolStripButton1, "frmResourcesMain"}, {main.ToolStripButtonSuppliers, "frmSuppliersMain"},
            {main.ToolStripButtonCustomerID, "frmToolsCustomerID"}, {main.ToolStripButtonOnline, "frmOnlineApptsMain"},
            {main.ToolStripButtonGiftCerts, "frmGiftCertsMain"}}
        For Each button In shows
            button.Key.PerformClick()
            Application.DoEvents()
            Assert.True(Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible And f.GetType().Name = button.Value), button.Value)
        Next
        ' Dialogs: each opens and is closed again.
        Answer(Of frmTanningBedsMain)(Sub(f) NoteAndClose(f, opened))
        main.ToolStripButtonTanBeds.PerformClick()
        Answer(Of frmTanningServicesMain)(Sub(f) NoteAndClose(f, opened))
        main.ToolStripButtonTanServices.PerformClick()
        Answer(Of frmTanningPackagesMain)(Sub(f) NoteAndClose(f, opened))
        main.ToolStripButtonTanPkgs.PerformClick()
        Answer(Of frmMarketingMain)(Sub(f) NoteAndClose(f, opened))
        main.ToolStripButtonMarketing.PerformClick()
        Assert.Equal({"frmTanningBedsMain", "frmTanningServicesMain", "frmTanningPackagesMain", "frmMarketingMain"}, opened)
        ' The two books ask for an employee / a resource first on an empty database.
        MessageAnswer = DialogResult.No
        main.ToolStripButtonAppts.PerformClick()
        main.ToolStripButton2.PerformClick()
        main.ToolStripButtonReminders.PerformClick()
        Assert.Equal(5, Messages.Count)
        Assert.Contains("At least 1 employee is required to schedule appointments.", Messages)
        Assert.Contains("At least 1 resource is required to schedule resource appointments.", Messages)
        Assert.Contains("Reminders is disabled." & vbCrLf & "Enable them in Settings.", Messages)
    End Sub

End Class
