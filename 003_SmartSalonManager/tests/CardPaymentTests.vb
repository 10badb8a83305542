''' <summary>
''' A ticket paid by card at checkout (Process Credit Card) against the X-Charge stand-in, which
''' the test starts on a free loopback port and the X-Charge settings point at.
''' </summary>
Public Class CardPaymentTests

    Private Shared Sub PayByCard(ByVal c As frmSalesTicketsCheckOut, ByVal cardNumber As String)
        c.txtCreditCard.Text = "2100" ' the 21.00 due, in cents as the checkout keys it
        Answer(Of frmSalesTicketsCreditCard)(Sub(f)
                                                 f.txtCardNumber.Text = cardNumber
                                                 f.txtExpiration.Text = "12" & (Date.Today.Year + 2 - 2000).ToString
                                                 f.btnProcess.PerformClick()
                                             End Sub)
        c.btnProcessCreditCard.PerformClick()
    End Sub

    <Fact>
    Public Sub DeclinedCardLeavesTheTicketOpenApprovedCardClosesIt()
        SalesTests.SalonWithProduct()
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As String = CType(probe.LocalEndpoint, Net.IPEndPoint).Port.ToString
        probe.Stop()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "xcharge-" & Guid.NewGuid().ToString("N"))
        Dim server As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(IO.Path.GetDirectoryName(GetType(CardPaymentTests).Assembly.Location), "XChargeServer.exe") & """ --port " & port & " --folder """ & folder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            Assert.StartsWith("XChargeServer ready", server.StandardOutput.ReadLine())
            RunSQL("update SettingsMain set ProcessCreditCards=1, XChargeServerIPAddress='127.0.0.1:" & port & "'", "test")
            Dim openAfterDecline As String = ""
            SalesTests.NewTicket(1, Sub(li) SalesTests.AddShampoo(li, "1"),
                                 Sub(c)
                                     PayByCard(c, "4111111111111112") ' fails the Luhn check
                                     openAfterDecline = SalesTests.Text("select Closed as V from SalesTicketsMainSalon where CustomerName='Ann Lee'")
                                     PayByCard(c, "4111111111111111")
                                 End Sub)
            Assert.Equal("False", openAfterDecline)
            Assert.Contains(Messages, Function(m) m.Contains("Invalid card number"))
            Assert.Equal("True", SalesTests.Text("select Closed as V from SalesTicketsMainSalon where CustomerName='Ann Lee'"))
            Assert.Equal("CreditCard", SalesTests.Text("select PaymentType as V from SalesMain"))
            Assert.Equal(21, SalesTests.Number("select CreditCardAmount as V from SalesMain"))
        Finally
            If Not server.HasExited Then server.Kill()
            server.WaitForExit()
        End Try
    End Sub
End Class
