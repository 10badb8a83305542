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

    <Fact(Skip:="Under Mono the city combo raises SelectedIndexChanged before its Text changes, so the selection query reads an empty city (see report)")>
    Public Sub GroupEmailReachesEachClientOfTheCity()
        Dim main As frmMain = SettingsTests.FirstStart()
        SetEmailSettings(main)
        For Each client As String() In {New String() {"Ingrid Dahl", "Bergen", "ingrid@example.com"}, New String() {"Ola Nilsen", "Bergen", "ola@example.com"}, New String() {"Kari Holm", "Molde", "kari@example.com"}}
            RunSQL("Insert into CustomersMain (FullName, City, Email, AppID) Values ('" & client(0) & "', '" & client(1) & "', '" & client(2) & "', '" & strPublicAppID & "')", "test")
        Next
        Dim selected As String = Nothing
        Answer(Of frmMarketingEmail)(Sub(f)
                                         f.txtSubject.Text = "Spring offer"
                                         f.btnSendEMail.PerformClick()
                                         f.txtBody.Text = "20% off colour in April."
                                         f.btnSendEMail.PerformClick()
                                     End Sub)
        Answer(Of frmMarketingMain)(Sub(f)
                                        f.radGroupEmail.Checked = True
                                        f.cmbCity.Text = "Bergen"
                                        selected = f.lblCustomersSelected.Text
                                        f.btnPrint.PerformClick()
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonMarketing.PerformClick()
        Assert.Equal("2 Customer(s) selected.", selected)
        Assert.Contains("Email Message must not be blank.", Messages)
        Assert.Contains("2 Message(s) sent.", Messages)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(2, mail.Count)
        Assert.True(mail.Any(Function(m) m.Contains("To: ingrid@example.com") AndAlso m.Contains("Subject: Spring offer") AndAlso m.Contains("20% off colour in April.")))
        Assert.True(mail.Any(Function(m) m.Contains("To: ola@example.com")))
    End Sub

End Class
