// Stand-in for the X-Charge server: answers BravaVik's <BRAVAVIK><TRANSACTION> requests on 127.0.0.1 over TCP/IP and through a transaction folder.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using System.Xml;

namespace XChargeServer {
	/// <summary>
	/// Usage: XChargeServer.exe [--port N] [--folder DIR]
	/// TCP/IP: the client sends the request XML and shuts down its sending side; the answer is
	/// written back and the connection closed.
	/// Files: the client writes NAME.req into DIR; the answer is written as NAME.rsp and NAME.req
	/// is deleted.
	/// </summary>
	class Program {
		const decimal AmountLimit = 2500m;
		static readonly object Gate = new object();
		static int NextTranID = 1000;
		static int NextVaultID = 1;
		static readonly List<Tran> Log = new List<Tran>();
		static readonly Dictionary<string, decimal> GiftBalances = new Dictionary<string, decimal>();
		static readonly Dictionary<string, string> Vault = new Dictionary<string, string>();

		class Tran {
			public int ID; public string Type; public string Account; public decimal Amount;
			public string Receipt; public string Clerk; public string Approval; public DateTime When; public bool Voided;
		}

		static int Main(string[] args) {
			int port = 0;
			string folder = null;
			for (int i = 0; i + 1 < args.Length; i += 2) {
				if (args[i] == "--port") port = int.Parse(args[i + 1]);
				else if (args[i] == "--folder") folder = args[i + 1];
			}
			if (port == 0 && folder == null) {
				Console.Error.WriteLine("usage: XChargeServer.exe [--port N] [--folder DIR]");
				return 1;
			}
			if (port != 0) {
				TcpListener listener = new TcpListener(IPAddress.Loopback, port);
				listener.Start();
				new Thread(() => ServeTcp(listener)) { IsBackground = true }.Start();
			}
			if (folder != null) {
				Directory.CreateDirectory(folder);
				new Thread(() => ServeFolder(folder)) { IsBackground = true }.Start();
			}
			Console.WriteLine("XChargeServer ready port=" + port + " folder=" + folder);
			Console.Out.Flush();
			Thread.Sleep(Timeout.Infinite);
			return 0;
		}

		static void ServeTcp(TcpListener listener) {
			while (true) {
				using (TcpClient client = listener.AcceptTcpClient()) {
					try {
						client.ReceiveTimeout = 10000;
						NetworkStream stream = client.GetStream();
						MemoryStream request = new MemoryStream();
						stream.CopyTo(request);
						byte[] answer = Encoding.UTF8.GetBytes(Answer(Encoding.UTF8.GetString(request.ToArray())));
						stream.Write(answer, 0, answer.Length);
					}
					catch (Exception ex) {
						Console.Error.WriteLine(ex.Message);
					}
				}
			}
		}

		static void ServeFolder(string folder) {
			while (true) {
				foreach (string req in Directory.GetFiles(folder, "*.req")) {
					try {
						string answer = Answer(File.ReadAllText(req, Encoding.UTF8));
						string name = Path.Combine(folder, Path.GetFileNameWithoutExtension(req));
						File.WriteAllText(name + ".out", answer, Encoding.UTF8);
						File.Delete(req);
						File.Move(name + ".out", name + ".rsp");
					}
					catch (Exception ex) {
						Console.Error.WriteLine(ex.Message);
					}
				}
				Thread.Sleep(100);
			}
		}

		static string Answer(string requestXml) {
			Dictionary<string, string> result = new Dictionary<string, string>();
			try {
				XmlDocument doc = new XmlDocument();
				doc.XmlResolver = null;
				doc.LoadXml(requestXml);
				XmlNode tran = doc.DocumentElement["TRANSACTION"];
				if (doc.DocumentElement.Name != "BRAVAVIK" || tran == null) throw new XmlException("no BRAVAVIK/TRANSACTION");
				lock (Gate) {
					Process(tran, result);
				}
			}
			catch (XmlException ex) {
				Decline(result, "Invalid request: " + ex.Message);
			}
			StringBuilder sb = new StringBuilder();
			using (XmlWriter w = XmlWriter.Create(sb)) {
				w.WriteStartElement("BRAVAVIK");
				w.WriteStartElement("TRANSACTION");
				foreach (KeyValuePair<string, string> pair in result) w.WriteElementString(pair.Key, pair.Value);
				w.WriteEndElement();
				w.WriteEndElement();
			}
			return sb.ToString();
		}

		static string Get(XmlNode tran, string name) {
			XmlElement e = tran[name];
			return e == null ? "" : e.InnerText.Trim();
		}

		static string Decline(Dictionary<string, string> result, string reason) {
			result["RESULT_SUCCESS"] = "F";
			result["RESULT_DESCRIPTION"] = reason;
			return reason;
		}

		static void Process(XmlNode tran, Dictionary<string, string> result) {
			string type = Get(tran, "TRANSACTIONTYPE");
			switch (type) {
				case "XC_SALE": case "XC_PREAUTH": case "XC_RETURN": case "XC_FORCE": case "XC_VOID":
					Credit(type, tran, result); break;
				case "XC_DEBITSALE": case "XC_DEBITRETURN":
					Debit(type, tran, result); break;
				case "GCISSUE": case "GCBALANCE": case "GCREDEEM": case "GCRETURN": case "GCVOID":
					Gift(type, tran, result); break;
				case "XC_REPORT":
					Report(tran, result); break;
				case "XC_CCARCHIVE_ADD": case "XC_CCARCHIVE_UPDATE": case "XC_CCARCHIVE_DELETE":
					Archive(type, tran, result); break;
				default:
					Decline(result, "Unsupported transaction type: " + type); break;
			}
		}

		/// <summary>Account and expiry (MMYY) from keyed entry, or from track 1 (%B...^NAME^YYMM) or track 2 (;PAN=YYMM).</summary>
		static void CardFrom(XmlNode tran, out string account, out string expiration) {
			account = Get(tran, "ACCOUNT");
			expiration = Get(tran, "EXPIRATION");
			string track = Get(tran, "TRACK");
			if (track == "") return;
			string[] parts;
			if (track.StartsWith("%B")) {
				parts = track.Substring(2).Split('^');
				account = parts[0];
				expiration = parts.Length > 2 && parts[2].Length >= 4 ? parts[2].Substring(2, 2) + parts[2].Substring(0, 2) : "";
			}
			else {
				parts = track.TrimStart(';').Split('=');
				account = parts[0];
				expiration = parts.Length > 1 && parts[1].Length >= 4 ? parts[1].Substring(2, 2) + parts[1].Substring(0, 2) : "";
			}
		}

		static bool Luhn(string account) {
			if (account.Length < 12 || account.Length > 19) return false;
			int sum = 0;
			for (int i = 0; i < account.Length; i++) {
				char c = account[account.Length - 1 - i];
				if (c < '0' || c > '9') return false;
				int d = c - '0';
				if (i % 2 == 1) { d *= 2; if (d > 9) d -= 9; }
				sum += d;
			}
			return sum % 10 == 0;
		}

		static bool NotExpired(string mmyy) {
			int month, year;
			if (mmyy.Length != 4 || !int.TryParse(mmyy.Substring(0, 2), out month) || !int.TryParse(mmyy.Substring(2, 2), out year)) return false;
			if (month < 1 || month > 12) return false;
			return new DateTime(2000 + year, month, 1).AddMonths(1) > DateTime.Today;
		}

		static bool Amount(string text, out decimal amount) {
			return decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, out amount);
		}

		/// <summary>The card and amount checks shared by credit and debit; null when they pass.</summary>
		static string CheckCard(string account, string expiration, decimal amount) {
			if (account == "") return "No card number";
			if (!Luhn(account)) return "Invalid card number";
			if (!NotExpired(expiration)) return "Card expired";
			if (amount <= 0) return "Invalid amount";
			if (amount > AmountLimit) return "Amount exceeds limit";
			return null;
		}

		static Tran Approve(Dictionary<string, string> result, string type, string account, decimal amount, XmlNode tran) {
			Tran t = new Tran { ID = NextTranID++, Type = type, Account = account, Amount = amount, Receipt = Get(tran, "RECEIPT"), Clerk = Get(tran, "CLERK"), When = DateTime.Now };
			t.Approval = ((t.ID * 7919L + (long)(amount * 100)) % 1000000).ToString("D6");
			Log.Add(t);
			result["RESULT_SUCCESS"] = "T";
			result["RESULT_XCTRANID"] = t.ID.ToString();
			result["RESULT_APPROVALCODE"] = t.Approval;
			result["RESULT_DESCRIPTION"] = "Approved";
			return t;
		}

		static Tran FindOriginal(string account, string receipt, params string[] types) {
			return Log.FindLast(t => !t.Voided && t.Account == account && t.Receipt == receipt && Array.IndexOf(types, t.Type) >= 0);
		}

		static void Credit(string type, XmlNode tran, Dictionary<string, string> result) {
			string account, expiration;
			decimal amount;
			CardFrom(tran, out account, out expiration);
			if (!Amount(Get(tran, "AMOUNT"), out amount)) amount = 0;
			string reason = CheckCard(account, expiration, amount);
			if (reason != null) { Decline(result, reason); return; }
			if (type == "XC_FORCE" && Get(tran, "ORIGINALAPPROVAL") == "") { Decline(result, "Approval code required"); return; }
			if (type == "XC_VOID") {
				Tran original = FindOriginal(account, Get(tran, "RECEIPT"), "XC_SALE", "XC_PREAUTH", "XC_RETURN", "XC_FORCE");
				if (original == null) { Decline(result, "Original transaction not found"); return; }
				original.Voided = true;
			}
			Tran done = Approve(result, type, account, amount, tran);
			if (type == "XC_FORCE") result["RESULT_APPROVALCODE"] = done.Approval = Get(tran, "ORIGINALAPPROVAL");
			if (type == "XC_SALE" || type == "XC_PREAUTH") {
				string zip = Get(tran, "ZIP"), address = Get(tran, "ADDRESS"), cv = Get(tran, "CV");
				bool zipOk = zip.Length == 5 || zip.Length == 9;
				result["RESULT_AVSRESULTCODE"] = zipOk && address != "" ? "Y" : zipOk ? "Z" : address != "" ? "A" : "";
				result["RESULT_CVRESULTCODE"] = cv == "" ? "" : (cv.Length == 3 || cv.Length == 4) ? "M" : "N";
			}
		}

		static void Debit(string type, XmlNode tran, Dictionary<string, string> result) {
			string account, expiration;
			decimal amount, cashback, total;
			if (Get(tran, "TRACK") == "") { Decline(result, "Card must be swiped"); return; }
			CardFrom(tran, out account, out expiration);
			if (!Amount(Get(tran, "AMOUNT"), out amount)) amount = 0;
			if (!Amount(Get(tran, "CASHBACKAMOUNT"), out cashback)) cashback = 0;
			if (!Amount(Get(tran, "TOTALAMOUNT"), out total)) total = 0;
			string reason = CheckCard(account, expiration, total);
			if (reason != null) { Decline(result, reason); return; }
			if (Get(tran, "DEBITPIN") == "" || Get(tran, "DEBITKEY") == "") { Decline(result, "PIN required"); return; }
			if (total != amount + cashback) { Decline(result, "Total does not match amount and cash back"); return; }
			Approve(result, type, account, total, tran);
		}

		static void Gift(string type, XmlNode tran, Dictionary<string, string> result) {
			string account = Get(tran, "ACCOUNT");
			decimal amount = 0, balance;
			if (account == "") { Decline(result, "No card number"); return; }
			if (type != "GCBALANCE" && (!Amount(Get(tran, "AMOUNT"), out amount) || amount <= 0)) { Decline(result, "Invalid amount"); return; }
			bool issued = GiftBalances.TryGetValue(account, out balance);
			if (!issued && type != "GCISSUE") { Decline(result, "Card not issued"); return; }
			switch (type) {
				case "GCISSUE": case "GCRETURN":
					balance += amount; break;
				case "GCREDEEM":
					if (amount > balance) {
						result["RESULT_BALANCE"] = balance.ToString("0.00", CultureInfo.InvariantCulture);
						result["RESULT_ADDITIONALFUNDSREQUIRED"] = (amount - balance).ToString("0.00", CultureInfo.InvariantCulture);
						Decline(result, "Insufficient funds");
						return;
					}
					balance -= amount;
					break;
				case "GCVOID":
					Tran original = FindOriginal(account, Get(tran, "RECEIPT"), "GCISSUE", "GCREDEEM", "GCRETURN");
					if (original == null || original.Amount != amount) { Decline(result, "Original transaction not found"); return; }
					if (original.Type != "GCREDEEM" && original.Amount > balance) { Decline(result, "Insufficient funds"); return; }
					original.Voided = true;
					balance += original.Type == "GCREDEEM" ? amount : -amount;
					break;
			}
			GiftBalances[account] = balance;
			Approve(result, type, account, amount, tran);
			result["RESULT_BALANCE"] = balance.ToString("0.00", CultureInfo.InvariantCulture);
		}

		/// <summary>Lists the approved transactions between the two dates (MM/dd/yyyy), of CLERK when given, and their total.</summary>
		static void Report(XmlNode tran, Dictionary<string, string> result) {
			DateTime from, to;
			string[] formats = { "MM/dd/yyyy", "M/d/yyyy", "yyyy-MM-dd" };
			if (!DateTime.TryParseExact(Get(tran, "REPORTSTARTDATE"), formats, CultureInfo.InvariantCulture, DateTimeStyles.None, out from)
				|| !DateTime.TryParseExact(Get(tran, "REPORTENDDATE"), formats, CultureInfo.InvariantCulture, DateTimeStyles.None, out to)) {
				Decline(result, "Invalid report dates");
				return;
			}
			string clerk = Get(tran, "CLERK");
			StringBuilder report = new StringBuilder();
			int count = 0;
			decimal total = 0;
			foreach (Tran t in Log) {
				if (t.When < from || t.When >= to.AddDays(1) || (clerk != "" && t.Clerk != clerk)) continue;
				string last4 = t.Account.Length > 4 ? t.Account.Substring(t.Account.Length - 4) : t.Account;
				report.AppendLine(string.Format(CultureInfo.InvariantCulture, "{0} {1} {2} ****{3} {4:0.00}{5}", t.ID, t.When.ToString("MM/dd/yyyy HH:mm", CultureInfo.InvariantCulture), t.Type, last4, t.Amount, t.Voided ? " VOIDED" : ""));
				count++;
				total += t.Amount;
			}
			report.Append(string.Format(CultureInfo.InvariantCulture, "Count: {0} Total: {1:0.00}", count, total));
			result["RESULT_SUCCESS"] = "T";
			result["RESULT_REPORT"] = report.ToString();
			result["RESULT_DESCRIPTION"] = "Report complete";
		}

		static void Archive(string type, XmlNode tran, Dictionary<string, string> result) {
			string id = Get(tran, "XCACCOUNTID"), expiration = Get(tran, "EXPIRATION");
			if (type == "XC_CCARCHIVE_ADD") {
				string account = Get(tran, "ACCOUNT");
				if (!Luhn(account)) { Decline(result, "Invalid card number"); return; }
				if (!NotExpired(expiration)) { Decline(result, "Card expired"); return; }
				id = "XCV" + (NextVaultID++).ToString("D6");
				Vault[id] = account + "|" + expiration;
				result["RESULT_XCACCOUNTID"] = id;
			}
			else if (!Vault.ContainsKey(id)) { Decline(result, "Vault account not found: " + id); return; }
			else if (type == "XC_CCARCHIVE_UPDATE") {
				if (!NotExpired(expiration)) { Decline(result, "Card expired"); return; }
				Vault[id] = Vault[id].Split('|')[0] + "|" + expiration;
			}
			else Vault.Remove(id);
			result["RESULT_SUCCESS"] = "T";
			result["RESULT_DESCRIPTION"] = "Approved";
		}
	}
}
