''' <summary>Settings, security and the Help/Tools database items, driven from the main window.</summary>
Public Class SettingsTests

    Friend Shared Function FirstStart() As frmMain
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Return StartProgram()
    End Function

    Friend Shared Function Restart() As frmMain
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Return StartProgram()
    End Function

    <Fact>
    Public Sub SettingsAreSavedAndUsedAfterRestart()
        Dim main As frmMain = FirstStart()
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.chkColorTimeOff.Checked = True
                                       f.Close()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Answer(Of frmSettingsTaxation)(Sub(f)
                                           f.txtTax1Name.Text = "GST"
                                           f.txtTax1Rate.Text = "7.5"
                                           f.btnSaveAndClose.PerformClick()
                                       End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.txtBusinessName.Text = "Shear Bliss"
                                       f.txtCity.Text = "Tromsø"
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.btnSetupTaxation.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        main = Restart()
        Assert.StartsWith("Shear Bliss - ", main.Text)
        Assert.Equal(0.075, dblPublicTax1Rate, 6)
        Assert.Equal("Tromsø", GetStringSetting("SettingsMain", "City"))
        Assert.False(GetBooleanSetting("Settings" & strPublicAppInitials, "ColorTimeOff"))
    End Sub

    ''' <summary>Tools: Security Settings turns login validation on; Module Access gives login "ada" the View right of the given row.</summary>
    Private Shared Sub SecurityOnWithViewRight(ByVal main As frmMain, ByVal row As Integer)
        Answer(Of frmSettingsSecurity)(Sub(f)
                                           f.chkUseSecurity.Checked = True
                                           f.txtAdminPassword.Text = "boss"
                                           f.txtAdminPassword2.Text = "boss"
                                           f.btnSaveAndClose.PerformClick()
                                       End Sub)
        main.SecuritySettingsToolStripMenuItem.PerformClick()
        Answer(Of frmToolsSecuritySettings)(Sub(f)
                                                f.cmbLoginID.SelectedItem = "ada"
                                                f.grdSecurity.Rows(row).Cells("View").Value = True
                                                f.btnSave.PerformClick()
                                                f.Close()
                                            End Sub)
        main.ModuleAccessToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub LoginValidationLetsKnownLoginInAndRefusesWrongPassword()
        Dim main As frmMain = FirstStart()
        ' Saved as typed in the employee form; the login box lowercases what is typed when it is left.
        RunSQL("Insert into EmployeesMain (FirstName, LastName, LoginID, TechPassword, AppID) Values ('Ada', 'Berg', 'ada', 'Secret', '" & strPublicAppID & "')", "test")
        SecurityOnWithViewRight(main, 1)
        Answer(Of frmToolsLogin)(Sub(f)
                                     f.txtLoginID.Text = "ada"
                                     f.txtPassword.Text = "wrong"
                                     f.btnLogin.PerformClick()
                                     f.txtLoginID.Text = "ada"
                                     f.txtPassword.Text = "secret"
                                     f.btnLogin.PerformClick()
                                 End Sub)
        main = Restart()
        Assert.Contains("Invalid Password.", Messages)
        Assert.Equal("ada", strPublicLoginID)
        Assert.EndsWith("User: ada", main.Text)
        Assert.False(main.ToolsToolStripMenuItem.Enabled)
        Assert.False(main.FinancialReportToolStripMenuItem.Enabled)
        Messages.Clear()
        main.ToolStripButtonMarketing.PerformClick()
        Assert.Contains("Access to Marketing is Denied." & vbCrLf & "Please contact your Administrator to obtain access permissions.", Messages)
    End Sub

    <Fact>
    Public Sub LoginGivenResourceApptsOpensTheResourceSchedule()
        Dim main As frmMain = FirstStart()
        RunSQL("Insert into EmployeesMain (FirstName, LastName, LoginID, TechPassword, AppID) Values ('Ada', 'Berg', 'ada', 'secret', '" & strPublicAppID & "')", "test")
        RunSQL("Insert into ResourcesMain" & strPublicAppInitials & " (ResourceName) Values ('Sauna')", "test")
        SecurityOnWithViewRight(main, 10)
        Answer(Of frmToolsLogin)(Sub(f)
                                     f.txtLoginID.Text = "ada"
                                     f.txtPassword.Text = "secret"
                                     f.btnLogin.PerformClick()
                                 End Sub)
        main = Restart()
        main.ToolStripButton2.PerformClick()
        Application.DoEvents()
        Assert.NotNull(OpenForm(Of frmResourceApptsMain)())
        Assert.DoesNotContain(Messages, Function(m) m.StartsWith("Access to"))
    End Sub

    <Fact>
    Public Sub AboutAndSelectDatabase()
        Dim main As frmMain = FirstStart()
        Dim about As String = Nothing
        Answer(Of frmToolsAbout)(Sub(f)
                                     about = f.lblAppName.Text & "|" & f.lblRegistration.Text
                                     f.btnOK.PerformClick()
                                 End Sub)
        main.AboutToolStripMenuItem.PerformClick()
        Assert.Contains(strPublicAppName, about)
        Dim other As String = IO.Path.Combine(IO.Path.GetTempPath(), "salon-" & Guid.NewGuid().ToString("N") & ".sdf")
        IO.File.Copy(IO.Path.Combine(Environment.GetEnvironmentVariable("SQLCE_DRIVE_C"), "CalvaTor", "db", "CalvaTor.sdf"), other)
        Answer(Of frmToolsSelectAccessDatabase)(Sub(f)
                                                    f.txtPathToData.Text = other & ".missing"
                                                    f.btnConnectToDB.PerformClick()
                                                    f.txtPathToData.Text = other
                                                    f.btnConnectToDB.PerformClick()
                                                End Sub)
        main.SelectDatabaseToolStripMenuItem.PerformClick()
        Assert.Contains("Unable to connect to this application's database at the above location.", Messages)
        Assert.StartsWith("Data Source=" & other & ";", Smart_Salon_Manager.My.MySettings.Default.PathToData)
        Messages.Clear()
        main.DisplayDatabasePathToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Contains(other, Messages.Single())
    End Sub

    <Fact>
    Public Sub SecondLoginOfTheSameUserIsRefusedItsLiveLogin()
        FirstStart()
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from LiveLogins where LoginID='melraVio' and MachineName='" & Environment.MachineName & "'")))
        RunSQL("Delete from LiveLogins", "test")
        RunSQL("Insert into LiveLogins (LastPing, LoginID, MachineName, AppID) Values ('" & Date.Now & "', 'melraVio', 'FRONTDESK2', '" & strPublicAppID & "')", "test")
        Restart()
        Assert.Equal(0, CInt(db.GetRecordCount("select ID from LiveLogins where MachineName='" & Environment.MachineName & "'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from LiveLogins where MachineName='FRONTDESK2'")))
    End Sub

    <Fact>
    Public Sub OnlineAndPaymentProcessingSettingsRefuseBlanksAndAreSaved()
        Dim main As frmMain = FirstStart()
        Answer(Of frmSettingsOnline)(Sub(f)
                                         f.chkEnableOnlineBooking.Checked = True
                                         f.btnSaveAndClose.PerformClick()
                                         f.txtCustomerID.Text = "4711"
                                         f.txtCustomerPassword.Text = "fjord"
                                         f.numNumberOfDaysSchedInAdvance.Value = 14
                                         f.txtCustomerConfirmationMessageSubject.Text = "See you soon"
                                         f.btnSaveAndClose.PerformClick()
                                     End Sub)
        Answer(Of frmSettingsPaymentProcessing)(Sub(f)
                                                    f.btnSaveAndClose.PerformClick()
                                                    f.txtXChargeServerIPAddress.Text = "127.0.0.1:8011"
                                                    f.txtXChargePath.Text = "C:\XCharge"
                                                    f.btnSaveAndClose.PerformClick()
                                                End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.btnOnlineSettings.PerformClick()
                                       f.TabControl1.SelectedTab = f.TabPage3
                                       f.chkProcessCreditCards.Checked = True
                                       f.btnPaymentProcessSettings.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Assert.Equal({"Invalid Online Customer ID.", "Invalid X-Charge Server IP Address or Transaction Folder."}, Messages)
        Assert.Equal("C:\XCharge\XCharge.exe", strPublicXChargePath)
        Assert.Equal("127.0.0.1:8011", GetStringSetting("SettingsMain", "XChargeServerIPAddress"))

        main = Restart()
        Dim shown As String = Nothing
        Answer(Of frmSettingsOnline)(Sub(f)
                                         shown = f.txtCustomerID.Text & "|" & f.chkEnableOnlineBooking.Checked & "|" & f.numNumberOfDaysSchedInAdvance.Value & "|" & f.txtCustomerConfirmationMessageSubject.Text
                                         f.btnClose.PerformClick()
                                     End Sub)
        Dim processing As Boolean
        Answer(Of frmSettingsMain)(Sub(f)
                                       processing = f.chkProcessCreditCards.Checked And f.btnPaymentProcessSettings.Enabled
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.btnOnlineSettings.PerformClick()
                                       f.btnClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Assert.Equal("4711|True|14|See you soon", shown)
        Assert.True(processing)
        Assert.Equal("fjord", GetStringSetting("SettingsOnline" & strPublicAppInitials, "CustomerPassword"))
    End Sub

    <Fact>
    Public Sub PaymentReceiptFooterFieldsAndAppointmentIntervalSettings()
        SalesTests.SalonWithProduct()
        Dim main As frmMain = Smart_Salon_Manager.My.MyProject.Forms.frmMain
        Answer(Of frmSettingsFooters)(Sub(f)
                                          f.txtFooter.Text = "Thank you - see you soon"
                                          f.btnSaveAndClose.PerformClick()
                                      End Sub)
        Answer(Of frmSettingsAdditionalPayReceiptFields)(Sub(f)
                                                             f.txtAdditionalPaymentReceiptField1.Text = "Ask for Bea's offer"
                                                             f.btnSaveAndClose.PerformClick()
                                                         End Sub)
        Answer(Of frmSettingsApptOptions)(Sub(f)
                                              f.cmbDefaultApptInterval.Text = ""
                                              f.btnSaveAndClose.PerformClick()
                                              f.cmbDefaultApptInterval.SelectedItem = "15 minutes"
                                              f.btnSaveAndClose.PerformClick()
                                          End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage3
                                       f.btnFooterPayReceipt.PerformClick()
                                       f.btnAdditionalPayReceiptFields.PerformClick()
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.btnApptOptions.PerformClick()
                                       f.Close()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Dim footers, fields As String()
        Answer(Of frmRptPaymentReceipt)(Sub(r)
                                            footers = ReportsTests.Column(ReportsTests.ViewerRows(r), "Footer")
                                            fields = ReportsTests.Column(ReportsTests.ViewerRows(r), "AdditionalPaymentReceiptField1")
                                            r.Close()
                                        End Sub)
        SalesTests.NewTicket(1, Sub(li) SalesTests.AddShampoo(li, "1"),
                             Sub(c)
                                 c.txtCash.Text = "2100"
                                 c.btnProcessPayment.PerformClick()
                             End Sub)
        Assert.Equal({"Thank you - see you soon"}, footers.Distinct())
        Assert.Equal({"Ask for Beas offer"}, fields.Distinct())
        Assert.Equal({"Invalid Appt Interval."}, Messages)
        Assert.Equal("15 minutes", GetStringSetting("Settings" & strPublicAppInitials, "DefaultApptInterval"))
    End Sub

End Class
