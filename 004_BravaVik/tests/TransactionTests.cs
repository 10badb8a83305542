using System;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace BravaVik.Tests {
	[Collection("XCharge")]
	public class TransactionTests {
		private const string Card = "4111111111111111";
		private readonly ServerFixture server;
		private readonly string expiration = DateTime.Today.AddYears(2).ToString("MMyy");
		private readonly string receipt = "R" + Guid.NewGuid().ToString("N").Substring(0, 8);

		public TransactionTests(ServerFixture server) {
			this.server = server;
		}

		[Theory]
		[InlineData(Transaction.CommType.TCPIP)]
		[InlineData(Transaction.CommType.File)]
		public void CardTransactionsAreApproved(Transaction.CommType method) {
			Transaction tran = server.NewTransaction(method);
			string id = "", approval = "", avs = "", cv = "", msg = "";
			Assert.True(tran.Purchase("25.00", Card, expiration, "", "12345", "1 Main St", "123", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg), msg);
			Assert.Equal(6, approval.Length);
			Assert.Equal("Y", avs);
			Assert.Equal("M", cv);
			Assert.True(tran.Void("25.00", Card, expiration, "", "clerk", receipt, "1", "", "", ref id, ref approval, ref msg), msg);
			Assert.True(tran.PreAuthorization("40.00", Card, expiration, "", "12345", "", "", "clerk", receipt + "P", "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg), msg);
			Assert.Equal("Z", avs);
			Assert.True(tran.Force("40.00", Card, expiration, "", "654321", "", "", "clerk", receipt + "F", "1", "", "", ref id, ref msg), msg);
			string track = ";" + Card + "=" + expiration.Substring(2) + expiration.Substring(0, 2) + "101?";
			Assert.True(tran.Return("10.00", Card, "", track, "clerk", receipt + "R", "1", "", "", ref id, ref approval, ref msg), msg);
			string request = "<BRAVAVIK><TRANSACTION><TRANSACTIONTYPE>XC_SALE</TRANSACTIONTYPE><ACCOUNT>" + Card + "</ACCOUNT><EXPIRATION>" + expiration + "</EXPIRATION><AMOUNT>5.00</AMOUNT></TRANSACTION></BRAVAVIK>";
			string genericId = "";
			Assert.True(tran.GenericXMLTransaction(request, ref genericId, ref approval, ref avs, ref cv, ref msg), msg);
			Assert.NotEqual(id, genericId);
		}

		[Theory]
		[InlineData(Transaction.CommType.TCPIP)]
		[InlineData(Transaction.CommType.File)]
		public void DebitTransactionsAreApproved(Transaction.CommType method) {
			Transaction tran = server.NewTransaction(method);
			string track = ";" + Card + "=" + expiration.Substring(2) + expiration.Substring(0, 2) + "101?";
			string id = "", approval = "", msg = "";
			Assert.True(tran.DebitPurchase("30.00", "20.00", "50.00", track, "PINBLOCK", "KSN", "clerk", receipt, "1", "", "", ref id, ref approval, ref msg), msg);
			Assert.True(tran.DebitReturn("30.00", track, "PINBLOCK", "KSN", "clerk", receipt + "R", "1", "", "", ref id, ref approval, ref msg), msg);
			Assert.False(tran.DebitPurchase("30.00", "0", "30.00", track, "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref msg));
			Assert.Equal("PIN required", msg);
		}

		[Theory]
		[InlineData(Transaction.CommType.TCPIP)]
		[InlineData(Transaction.CommType.File)]
		public void GiftCardBalanceFollowsIssueRedeemReturnAndVoid(Transaction.CommType method) {
			Transaction tran = server.NewTransaction(method);
			string gift = "6006" + DateTime.Now.Ticks % 1000000000;
			string id = "", balance = "", additional = "", msg = "";
			Assert.False(tran.GiftBalanceInquiry(gift, "", "clerk", receipt, "1", ref id, ref balance, ref msg));
			Assert.True(tran.GiftIssue("50.00", gift, "", "clerk", receipt + "I", "1", ref id, ref balance, ref msg), msg);
			Assert.True(tran.GiftRedeem("20.00", gift, "", "clerk", receipt + "D", "1", ref id, ref balance, ref additional, ref msg), msg);
			Assert.Equal("30.00", balance);
			Assert.False(tran.GiftRedeem("100.00", gift, "", "clerk", receipt + "X", "1", ref id, ref balance, ref additional, ref msg));
			Assert.Equal("70.00", additional);
			Assert.True(tran.GiftReturn("5.00", gift, "", "clerk", receipt + "R", "1", ref id, ref balance, ref msg), msg);
			Assert.True(tran.GiftVoid("20.00", gift, "", "clerk", receipt + "D", "1", ref id, ref balance, ref msg), msg);
			Assert.True(tran.GiftBalanceInquiry(gift, "", "clerk", receipt, "1", ref id, ref balance, ref msg), msg);
			Assert.Equal("55.00", balance);
		}

		[Theory]
		[InlineData(Transaction.CommType.TCPIP)]
		[InlineData(Transaction.CommType.File)]
		public void ReportListsTheClerksTransactions(Transaction.CommType method) {
			Transaction tran = server.NewTransaction(method);
			string clerk = "C" + receipt, id = "", approval = "", avs = "", cv = "", msg = "", report = "";
			Assert.True(tran.Purchase("12.34", Card, expiration, "", "", "", "", clerk, receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg), msg);
			string today = DateTime.Today.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture);
			Assert.True(tran.Report("DETAIL", today, today, clerk, "", "", ref report, ref msg), msg);
			Assert.Contains(id + " ", report);
			Assert.EndsWith("Count: 1 Total: 12.34", report);
			Assert.False(tran.Report("DETAIL", "yesterday", today, clerk, "", "", ref report, ref msg));
		}

		[Theory]
		[InlineData(Transaction.CommType.TCPIP)]
		[InlineData(Transaction.CommType.File)]
		public void VaultAddUpdateDelete(Transaction.CommType method) {
			Transaction tran = server.NewTransaction(method);
			string vaultId = "", msg = "";
			Assert.True(tran.ArchiveVaultAdd(Card, expiration, ref vaultId, ref msg), msg);
			Assert.NotEqual("", vaultId);
			Assert.True(tran.ArchiveVaultUpdate(vaultId, DateTime.Today.AddYears(3).ToString("MMyy"), ref msg), msg);
			Assert.True(tran.ArchiveVaultDelete(vaultId, ref msg), msg);
			Assert.False(tran.ArchiveVaultDelete(vaultId, ref msg));
			Assert.False(tran.ArchiveVaultAdd("4111111111111112", expiration, ref vaultId, ref msg));
			Assert.Equal("", vaultId);
		}

		[Theory]
		[InlineData(Transaction.CommType.TCPIP)]
		[InlineData(Transaction.CommType.File)]
		public void CardChecksDecline(Transaction.CommType method) {
			Transaction tran = server.NewTransaction(method);
			string id = "", approval = "", avs = "", cv = "", msg = "";
			Assert.False(tran.Purchase("25.00", "4111111111111112", expiration, "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg));
			Assert.Equal("Invalid card number", msg);
			Assert.False(tran.Purchase("25.00", Card, "0120", "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg));
			Assert.Equal("Card expired", msg);
			Assert.False(tran.Purchase("9999.00", Card, expiration, "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg));
			Assert.Equal("Amount exceeds limit", msg);
			Assert.False(tran.Void("25.00", Card, expiration, "", "clerk", receipt, "1", "", "", ref id, ref approval, ref msg));
			Assert.Equal("Original transaction not found", msg);
			Assert.False(tran.Force("25.00", Card, expiration, "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref msg));
		}

		[Fact]
		public void NoServerGivesTheErrorAndFalse() {
			Transaction tran = server.NewTransaction(Transaction.CommType.TCPIP);
			tran.IPPort = "1";
			string id = "", approval = "", avs = "", cv = "", msg = "";
			Assert.False(tran.Purchase("25.00", Card, expiration, "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg));
			Assert.StartsWith("Unable to communicate with X-Charge Server at 127.0.0.1:1", msg);
			tran.CommunicationMethod = Transaction.CommType.File;
			tran.TransactionFolder = server.Folder + "-missing";
			Assert.False(tran.Purchase("25.00", Card, expiration, "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg));
			Assert.StartsWith("X-Charge Server transaction folder not found", msg);
		}

		[Fact]
		public void StatusWindowShowsTheTitleWhileProcessing() {
			Transaction tran = server.NewTransaction(Transaction.CommType.File);
			tran.ShowStatusDialog = true;
			tran.Title = "Test sale";
			string seen = null;
			Timer watch = new Timer { Interval = 20 };
			watch.Tick += (s, e) => { Form f = Application.OpenForms.Cast<Form>().FirstOrDefault(x => x.Name == "frmTransactionStatus"); if (f != null) seen = f.Text; };
			watch.Start();
			string id = "", approval = "", avs = "", cv = "", msg = "";
			bool approved = tran.Purchase("25.00", Card, expiration, "", "", "", "", "clerk", receipt, "1", "", "", ref id, ref approval, ref avs, ref cv, ref msg);
			watch.Stop();
			Assert.True(approved, msg);
			Assert.Equal("Test sale", seen);
			Assert.DoesNotContain(Application.OpenForms.Cast<Form>(), x => x.Name == "frmTransactionStatus");
		}
	}
}
