''' <summary>
''' Licence: the unregistered-software notice and the Lite edition's limits. No key is made: runs go
''' through the trial, and the Lite edition is the one the start has settled on when its notice shows.
''' </summary>
Public Class LicenceTests

    Private Const LiteMessage As String = "This feature is unavailable in the free Lite version of Smart Salon Manager" & vbCrLf & "Please contact ralraTec.com to obtain an upgrade."

    <Fact>
    Public Sub LiteEditionLimitsStayInForceOverSavedSettings()
        Dim main As frmMain = SettingsTests.FirstStart()
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage3
                                       f.chkEnableLoyaltyPoints.Checked = True
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Assert.True(booPublicEnableLoyaltyPoints)

        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        Dim notice As String = Nothing
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f)
                                                     notice = f.Label2.Text
                                                     strPublicSoftwareType = "Lite"
                                                     f.btnContinue.PerformClick()
                                                 End Sub)
        main = StartProgram()
        Assert.StartsWith("This is an unregistered copy of Smart Salon Manager", notice)
        Assert.Contains(" Lite", main.Text)
        Assert.False(main.DailySalesToolStripMenuItem.Enabled Or main.DayCloseToolStripMenuItem.Enabled Or main.BarCodeLabelsToolStripMenuItem.Enabled Or main.ProductSalesToolStripMenuItem.Enabled)
        Assert.True(main.SettingsToolStripMenuItem.Enabled)

        main.ToolStripButtonMarketing.PerformClick()
        main.ToolStripButtonServicePackages.PerformClick()
        main.ToolStripButtonGiftCerts.PerformClick()
        Application.DoEvents()
        Assert.Equal({LiteMessage, LiteMessage, LiteMessage}, Messages)
        Assert.Null(OpenForm(Of frmMarketingMain)())
        Assert.Null(OpenForm(Of frmGiftCertsMain)())

        Dim loyalty As Boolean() = Nothing
        Answer(Of frmSettingsMain)(Sub(f)
                                       loyalty = {f.chkEnableLoyaltyPoints.Enabled, f.chkEnableLoyaltyPoints.Checked}
                                       f.TabControl1.SelectedTab = f.TabPage3
                                       f.btnLogos.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Assert.Equal({False, False}, loyalty)
        Assert.Equal(4, Messages.Where(Function(m) m = LiteMessage).Count())
        Assert.Null(OpenForm(Of frmToolsPictureAddEdit)())
        Assert.Equal(0, CInt(New DBGetSet().GetRecordCount("select ID from Settings" & strPublicAppInitials & " where EnableLoyaltyPoints = 1")))
    End Sub

    <Fact>
    Public Sub CountChecksWarnOnlyWhenTheEditionsLimitIsPassed()
        Dim main As frmMain = SettingsTests.FirstStart()
        For i As Integer = 1 To 4
            RunSQL("Insert into EmployeesMain (FullName, AppID) Values ('Employee " & i & "', '" & strPublicAppID & "')", "test")
        Next
        For i As Integer = 1 To 51
            RunSQL("Insert into ItemsMainSalon (ItemType, ItemCode, ItemName, AppID) Values ('" & If(i Mod 2 = 0, "Products", "Services") & "', 'C" & i & "', 'Item " & i & "', '" & strPublicAppID & "')", "test")
        Next
        Dim timer As Timer = CType(GetType(frmMain).GetField("_timLicenseCompliance", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        Dim tick As Reflection.MethodInfo = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Assert.Equal("trial", strPublicAppType)
        tick.Invoke(timer, {EventArgs.Empty})
        Assert.Empty(Messages)

        strPublicAppType = "Lite"
        tick.Invoke(timer, {EventArgs.Empty})
        Assert.Equal(2, Messages.Count)
        Assert.StartsWith("You have entered 4 Employees." & vbCrLf & "Your license allows you up to 3 Employee(s).", Messages(0))
        Assert.StartsWith("You have entered 51 Products/Services." & vbCrLf & "Your license allows you up to 50 Products/Services.", Messages(1))
        Assert.Equal(30000, timer.Interval)
    End Sub

End Class
