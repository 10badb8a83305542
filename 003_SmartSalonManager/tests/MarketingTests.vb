''' <summary>Marketing: client selection and group e-mail to the SMTP stand-in.</summary>
Public Class MarketingTests

    ''' <summary>Tools > Settings > E-mail settings, pointing the program at the SMTP stand-in.</summary>
    Friend Shared Sub SetEmailSettings(ByVal main As frmMain)
        StartMailServer()
        Answer(Of frmSettingsEmailSettings)(Sub(f)
                                                f.txtEmail.Text = "desk@salon.example"
                                                f.txtEmailPassword.Text = "pw"
                                                f.txtEmailUserName.Text = "desk"
                                                f.txtSMTP.Text = "127.0.0.1"
                                                f.btnSaveAndClose.PerformClick()
                                            End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.txtBusinessName.Text = "Shear Bliss"
                                       f.btnEmailSettings.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Clients with no postal code: picking the city from its list must not pick the blank postal code; Group Email keeps the state list and leaves out the client with no e-mail; Text Message then lists every client.</summary>
    <Fact>
    Public Sub GroupEmailReachesEachClientOfTheCity()
        Dim main As frmMain = SettingsTests.FirstStart()
        SetEmailSettings(main)
        For Each client As String() In {New String() {"Ingrid Dahl", "Bergen", "ingrid@example.com", "Vestland"}, New String() {"Knut Lie", "Bergen", "", "Vestland"}, New String() {"Ola Nilsen", "Bergen", "ola@example.com", "Vestland"}, New String() {"Kari Holm", "Molde", "kari@example.com", "Møre"}}
            RunSQL("Insert into CustomersMain (FullName, City, Email, State, AppID) Values ('" & client(0) & "', '" & client(1) & "', '" & client(2) & "', '" & client(3) & "', '" & strPublicAppID & "')", "test")
        Next
        Dim selected As String = Nothing
        Dim sms As String = Nothing
        Dim states As Integer
        Answer(Of frmMarketingEmail)(Sub(f)
                                         f.txtSubject.Text = "Spring offer"
                                         f.btnSendEMail.PerformClick()
                                         f.txtBody.Text = "20% off colour in April."
                                         f.btnSendEMail.PerformClick()
                                     End Sub)
        Answer(Of frmMarketingMain)(Sub(f)
                                        f.radGroupEmail.Checked = True
                                        states = f.cmbState.Items.Count
                                        f.cmbCity.SelectedItem = "Bergen"
                                        selected = f.lblCustomersSelected.Text
                                        f.btnPrint.PerformClick()
                                        f.radGroupSMS.Checked = True
                                        sms = f.btnPrint.Text & " " & f.cmbSelect1Customer.Items.Count
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonMarketing.PerformClick()
        Assert.Equal("3 Customer(s) selected.", selected)
        Assert.Equal("Send Text Message 4", sms)
        Assert.Equal(2, states)
        Assert.Contains("Email Message must not be blank.", Messages)
        Assert.Contains("2 Message(s) sent.", Messages)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(2, mail.Count)
        Assert.True(mail.Any(Function(m) m.Contains("To: ingrid@example.com") AndAlso m.Contains("Subject: Spring offer") AndAlso m.Contains("20% off colour in April.")))
        Assert.True(mail.Any(Function(m) m.Contains("To: ola@example.com")))
    End Sub

    <Fact>
    Public Sub MailingLabelsByStateAndByBirthdayMonths()
        Dim main As frmMain = SettingsTests.FirstStart()
        For Each client As String() In {New String() {"Ingrid Dahl", "Vestland", "5003", "03/15/1990"}, New String() {"Ola Nilsen", "Vestland", "5004", "11/02/1985"}, New String() {"Kari Holm", "Møre", "6413", "04/30/1979"}}
            RunSQL("Insert into CustomersMain (FullName, Street, City, State, PostalCode, Birthday, AppID) Values ('" & client(0) & "', 'Strandgaten 1', 'Town', '" & client(1) & "', '" & client(2) & "', '" & client(3) & "', '" & strPublicAppID & "')", "test")
        Next
        ' A client with no birthday, first in City order.
        RunSQL("Insert into CustomersMain (FullName, City, State, AppID) Values ('Per Berg', 'Alta', 'Finnmark', '" & strPublicAppID & "')", "test")
        Dim byState, byPostalCode, byBirthday, byCity As DataTable
        Answer(Of frmRptMarketingLabels)(Sub(f)
                                             byState = ReportsTests.ViewerRows(f)
                                             f.Close()
                                         End Sub)
        Answer(Of frmMarketingMain)(Sub(f)
                                        f.cmbState.SelectedItem = "Vestland"
                                        f.btnPrint.PerformClick()
                                        Answer(Of frmRptMarketingLabels)(Sub(r)
                                                                             byPostalCode = ReportsTests.ViewerRows(r)
                                                                             r.Close()
                                                                         End Sub)
                                        f.cmbPostalCode.SelectedItem = "6413"
                                        f.btnPrint.PerformClick()
                                        f.chkBirthdays.Checked = True
                                        f.cmbStartMonth.SelectedIndex = 4
                                        f.cmbEndMonth.SelectedIndex = 1
                                        f.btnPrint.PerformClick()
                                        Answer(Of frmRptMarketingLabels)(Sub(r)
                                                                             byBirthday = ReportsTests.ViewerRows(r)
                                                                             r.Close()
                                                                         End Sub)
                                        f.cmbStartMonth.SelectedIndex = 2
                                        f.cmbEndMonth.SelectedIndex = 3
                                        f.btnPrint.PerformClick()
                                        ' A typed city no client has: Go must not print the postal code chosen before.
                                        f.chkBirthdays.Checked = False
                                        Answer(Of frmRptMarketingLabels)(Sub(r)
                                                                             byCity = ReportsTests.ViewerRows(r)
                                                                             r.Close()
                                                                         End Sub)
                                        f.cmbCity.Text = "Osloo"
                                        ApptsTests.Input(f.cmbCity, "OnLostFocus", EventArgs.Empty)
                                        f.btnPrint.PerformClick()
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonMarketing.PerformClick()
        Assert.Equal({"Ingrid Dahl", "Ola Nilsen"}, ReportsTests.Column(byState, "FullName"))
        Assert.Equal({"Strandgaten 1|Town|Vestland|5003"}, byState.Rows.Cast(Of DataRow)().Take(1).Select(Function(r) r("Street") & "|" & r("City") & "|" & r("State") & "|" & r("PostalCode")))
        Assert.Equal({"Kari Holm"}, ReportsTests.Column(byPostalCode, "FullName"))
        Assert.Null(byCity)
        Assert.Equal({"Invalid Months.", "Invalid City.", "Invalid City."}, Messages)
        Assert.Equal({"Ingrid Dahl", "Kari Holm"}, ReportsTests.Column(byBirthday, "FullName").OrderBy(Function(n) n))
    End Sub

End Class
