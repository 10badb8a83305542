using System.Drawing;
using System.Threading;
using System.Windows.Forms;

namespace BravaVik {
	/// <summary>
	/// Runs one request. When the request's ShowStatusDialog is set, this window stays up while
	/// the request is sent and waits for the answer, and closes itself afterwards.
	/// </summary>
	internal class frmTransactionStatus : Form {
		private Label lblStatus;
		private System.Windows.Forms.Timer tmrDone;
		private Thread worker;

		public frmTransactionStatus() {
			InitializeComponent();
		}

		private void InitializeComponent() {
			this.lblStatus = new Label();
			this.tmrDone = new System.Windows.Forms.Timer();
			this.SuspendLayout();
			this.lblStatus.Location = new Point(12, 20);
			this.lblStatus.Size = new Size(296, 40);
			this.lblStatus.Name = "lblStatus";
			this.lblStatus.Text = "Processing transaction, please wait...";
			this.lblStatus.TextAlign = ContentAlignment.MiddleCenter;
			this.tmrDone.Interval = 100;
			this.tmrDone.Tick += new System.EventHandler(this.tmrDone_Tick);
			this.ClientSize = new Size(320, 80);
			this.Controls.Add(this.lblStatus);
			this.ControlBox = false;
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.Name = "frmTransactionStatus";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "X-Charge Transaction";
			this.Load += new System.EventHandler(this.frmTransactionStatus_Load);
			this.ResumeLayout(false);
		}

		public bool ProcessTransaction(Request ComObject, string XMLData, ref string XMLResponse, ref string ErrorMessage) {
			if (!ComObject.ShowStatusDialog) {
				return ComObject.Send(XMLData, ref XMLResponse, ref ErrorMessage);
			}
			if (ComObject.Caption != null && ComObject.Caption.Trim() != "") {
				this.Text = ComObject.Caption;
			}
			bool result = false;
			string response = "", error = "";
			worker = new Thread(() => { result = ComObject.Send(XMLData, ref response, ref error); });
			worker.IsBackground = true;
			this.ShowDialog();
			worker.Join();
			XMLResponse = response;
			ErrorMessage = error;
			return result;
		}

		private void frmTransactionStatus_Load(object sender, System.EventArgs e) {
			worker.Start();
			tmrDone.Start();
		}

		private void tmrDone_Tick(object sender, System.EventArgs e) {
			if (!worker.IsAlive) {
				tmrDone.Stop();
				this.Close();
			}
		}
	}
}
