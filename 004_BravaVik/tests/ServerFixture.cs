using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace BravaVik.Tests {
	/// <summary>
	/// Starts the X-Charge stand-in on a free loopback port and a temporary transaction folder,
	/// and stops it after the tests.
	/// </summary>
	public class ServerFixture : IDisposable {
		public readonly string Port;
		public readonly string Folder = Path.Combine(Path.GetTempPath(), "xcharge-" + Guid.NewGuid().ToString("N"));
		private readonly Process server;

		public ServerFixture() {
			TcpListener probe = new TcpListener(IPAddress.Loopback, 0);
			probe.Start();
			Port = ((IPEndPoint)probe.LocalEndpoint).Port.ToString();
			probe.Stop();
			string exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XChargeServer.exe");
			server = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\" --port " + Port + " --folder \"" + Folder + "\"") {
				UseShellExecute = false, RedirectStandardOutput = true });
			string ready = server.StandardOutput.ReadLine();
			if (ready == null || !ready.StartsWith("XChargeServer ready")) throw new Exception("X-Charge stand-in did not start: " + ready);
		}

		public Transaction NewTransaction(Transaction.CommType method) {
			Transaction tran = new Transaction();
			tran.ShowResultDialog = false;
			tran.ShowStatusDialog = false;
			tran.CommunicationMethod = method;
			tran.IPAddress = "127.0.0.1";
			tran.IPPort = Port;
			tran.TransactionFolder = Folder;
			return tran;
		}

		public void Dispose() {
			server.Kill();
			server.WaitForExit();
			Directory.Delete(Folder, true);
		}
	}

	[CollectionDefinition("XCharge")]
	public class XChargeCollection : ICollectionFixture<ServerFixture> { }
}
