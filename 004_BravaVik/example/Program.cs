using System;
using BravaVik;

namespace BravaVikExample {
	/// <summary>
	/// The host's part: a card purchase and a gift card redeem through BravaVik.Transaction.
	/// Usage: BravaVikExample.exe --port N  (TCP/IP to 127.0.0.1:N)
	///        BravaVikExample.exe --folder DIR  (file exchange through DIR)
	/// </summary>
	class Program {
		static int Main(string[] args) {
			Transaction tran = new Transaction();
			tran.ShowResultDialog = false;
			tran.ShowStatusDialog = false;
			if (args.Length == 2 && args[0] == "--port") {
				tran.CommunicationMethod = Transaction.CommType.TCPIP;
				tran.IPAddress = "127.0.0.1";
				tran.IPPort = args[1];
			}
			else if (args.Length == 2 && args[0] == "--folder") {
				tran.CommunicationMethod = Transaction.CommType.File;
				tran.TransactionFolder = args[1];
			}
			else {
				Console.Error.WriteLine("usage: BravaVikExample.exe --port N | --folder DIR");
				return 2;
			}

			string xcTranID = "", approvalCode = "", avs = "", cvv = "", msg = "";
			string expiration = DateTime.Today.AddYears(2).ToString("MMyy");
			bool ok = tran.Purchase("25.00", "4111111111111111", expiration, "", "12345", "1 Main St", "123", "Clerk1", "R1001", "1", "", "",
				ref xcTranID, ref approvalCode, ref avs, ref cvv, ref msg);
			Console.WriteLine("Purchase 25.00: " + (ok ? "approved" : "declined") + ", XCTranID " + xcTranID + ", approval " + approvalCode + ", AVS " + avs + ", CV " + cvv + ", " + msg);

			string balance = "", additional = "";
			string giftCard = "6006" + DateTime.Now.ToString("HHmmssfff");
			tran.GiftIssue("50.00", giftCard, "", "Clerk1", "R1002", "1", ref xcTranID, ref balance, ref msg);
			Console.WriteLine("Gift card " + giftCard + " issued: balance " + balance + ", " + msg);
			bool redeemed = tran.GiftRedeem("20.00", giftCard, "", "Clerk1", "R1003", "1", ref xcTranID, ref balance, ref additional, ref msg);
			Console.WriteLine("Gift redeem 20.00: " + (redeemed ? "approved" : "declined") + ", XCTranID " + xcTranID + ", balance " + balance + ", " + msg);
			return ok && redeemed ? 0 : 1;
		}
	}
}
