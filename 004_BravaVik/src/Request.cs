using System;
using System.IO;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace BravaVik {
	/// <summary>
	/// One exchange of a request document with the X-Charge Server. Transaction fills the
	/// properties and frmTransactionStatus calls Send.
	/// </summary>
	internal abstract class Request {
		/// <summary>
		/// Seconds to wait for the server's answer before the transaction fails.
		/// </summary>
		protected const int ResponseTimeout = 60;

		public string Caption { get; set; }
		public string IPAddress { get; set; }
		public string IPPort { get; set; }
		public string TransactionFolder { get; set; }
		public bool ShowResultDialog { get; set; }
		public bool ShowStatusDialog { get; set; }

		/// <summary>
		/// Sends XMLData and returns true with the server's answer in XMLResponse, or false with
		/// the reason in ErrorMessage.
		/// </summary>
		public abstract bool Send(string XMLData, ref string XMLResponse, ref string ErrorMessage);
	}

	/// <summary>
	/// TCP/IP: the request is written to IPAddress:IPPort, the sending side is shut down, and
	/// everything the server writes until it closes the connection is the answer.
	/// </summary>
	internal class IPRequest : Request {
		public override bool Send(string XMLData, ref string XMLResponse, ref string ErrorMessage) {
			int port;
			if (!int.TryParse(IPPort, out port)) {
				ErrorMessage = "Invalid X-Charge Server IP port: " + IPPort;
				return false;
			}
			try {
				using (TcpClient client = new TcpClient()) {
					client.SendTimeout = ResponseTimeout * 1000;
					client.ReceiveTimeout = ResponseTimeout * 1000;
					client.Connect(IPAddress, port);
					NetworkStream stream = client.GetStream();
					byte[] data = Encoding.UTF8.GetBytes(XMLData);
					stream.Write(data, 0, data.Length);
					client.Client.Shutdown(SocketShutdown.Send);
					using (StreamReader reader = new StreamReader(stream, Encoding.UTF8)) {
						XMLResponse = reader.ReadToEnd();
					}
				}
			}
			catch (Exception ex) {
				ErrorMessage = "Unable to communicate with X-Charge Server at " + IPAddress + ":" + IPPort + ": " + ex.Message;
				return false;
			}
			if (XMLResponse == "") {
				ErrorMessage = "No response from X-Charge Server at " + IPAddress + ":" + IPPort;
				return false;
			}
			return true;
		}
	}

	/// <summary>
	/// File exchange: the request is placed in TransactionFolder as NAME.req and the server
	/// answers with NAME.rsp, which is read and deleted.
	/// </summary>
	internal class FileRequest : Request {
		public override bool Send(string XMLData, ref string XMLResponse, ref string ErrorMessage) {
			if (string.IsNullOrEmpty(TransactionFolder) || !Directory.Exists(TransactionFolder)) {
				ErrorMessage = "X-Charge Server transaction folder not found: " + TransactionFolder;
				return false;
			}
			string name = Path.Combine(TransactionFolder, "XC" + Guid.NewGuid().ToString("N"));
			try {
				// Written under another name first, so the server never reads a partial request.
				File.WriteAllText(name + ".tmp", XMLData, Encoding.UTF8);
				File.Move(name + ".tmp", name + ".req");
				DateTime giveUp = DateTime.Now.AddSeconds(ResponseTimeout);
				while (!File.Exists(name + ".rsp")) {
					if (DateTime.Now > giveUp) {
						File.Delete(name + ".req");
						ErrorMessage = "No response from X-Charge Server in " + TransactionFolder;
						return false;
					}
					Thread.Sleep(100);
				}
				XMLResponse = File.ReadAllText(name + ".rsp", Encoding.UTF8);
				File.Delete(name + ".rsp");
			}
			catch (Exception ex) {
				ErrorMessage = "Unable to communicate with X-Charge Server in " + TransactionFolder + ": " + ex.Message;
				return false;
			}
			return true;
		}
	}
}
