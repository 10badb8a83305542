using System.Drawing;
using System.Windows.Forms;

namespace BravaVik
{
	/// <summary>
	/// The window behind GiftCardDialog: track data, gift card number and CV code. The CV field is
	/// enabled, and must be filled, only when RequireCVCode is set.
	/// </summary>
	internal class frmGiftCardDialog : Form
	{
		private Label lblTrack;
		private Label lblAccount;
		private Label lblCV;
		private TextBox txtTrack;
		private TextBox txtAccount;
		private TextBox txtCV;
		private Button btnOK;
		private Button btnCancel;
		private Button btnClear;
		private bool mapentertotab = true;
		private bool requirecvcode = false;

		public frmGiftCardDialog()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			this.lblTrack = new Label();
			this.lblAccount = new Label();
			this.lblCV = new Label();
			this.txtTrack = new TextBox();
			this.txtAccount = new TextBox();
			this.txtCV = new TextBox();
			this.btnOK = new Button();
			this.btnCancel = new Button();
			this.btnClear = new Button();
			this.SuspendLayout();
			this.lblTrack.Location = new Point(12, 15);
			this.lblTrack.Size = new Size(110, 20);
			this.lblTrack.Text = "Swipe Card:";
			this.txtTrack.Location = new Point(130, 12);
			this.txtTrack.Size = new Size(220, 20);
			this.txtTrack.Name = "txtTrack";
			this.txtTrack.TabIndex = 0;
			this.lblAccount.Location = new Point(12, 45);
			this.lblAccount.Size = new Size(110, 20);
			this.lblAccount.Text = "Gift Card Number:";
			this.txtAccount.Location = new Point(130, 42);
			this.txtAccount.Size = new Size(220, 20);
			this.txtAccount.Name = "txtAccount";
			this.txtAccount.TabIndex = 1;
			this.lblCV.Location = new Point(12, 75);
			this.lblCV.Size = new Size(110, 20);
			this.lblCV.Text = "CV Code:";
			this.txtCV.Location = new Point(130, 72);
			this.txtCV.Size = new Size(60, 20);
			this.txtCV.Name = "txtCV";
			this.txtCV.TabIndex = 2;
			this.btnOK.Location = new Point(110, 110);
			this.btnOK.Size = new Size(75, 25);
			this.btnOK.Name = "btnOK";
			this.btnOK.Text = "OK";
			this.btnOK.TabIndex = 3;
			this.btnOK.Click += new System.EventHandler(this.btnOK_Click);
			this.btnCancel.Location = new Point(190, 110);
			this.btnCancel.Size = new Size(75, 25);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.Text = "Cancel";
			this.btnCancel.TabIndex = 4;
			this.btnCancel.DialogResult = DialogResult.Cancel;
			this.btnClear.Location = new Point(270, 110);
			this.btnClear.Size = new Size(75, 25);
			this.btnClear.Name = "btnClear";
			this.btnClear.Text = "Clear";
			this.btnClear.TabIndex = 5;
			this.btnClear.Click += new System.EventHandler(this.btnClear_Click);
			this.AcceptButton = this.btnOK;
			this.CancelButton = this.btnCancel;
			this.ClientSize = new Size(362, 148);
			this.Controls.AddRange(new Control[] { this.lblTrack, this.txtTrack, this.lblAccount, this.txtAccount, this.lblCV, this.txtCV, this.btnOK, this.btnCancel, this.btnClear });
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmGiftCardDialog";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		public void SetFormValues(string Account, string CV, string Title, bool MapEnterToTab, bool RequireCVCode, bool ShowClearButton)
		{
			this.txtAccount.Text = Account;
			this.txtCV.Text = CV;
			this.Text = Title;
			this.mapentertotab = MapEnterToTab;
			this.requirecvcode = RequireCVCode;
			this.txtCV.Enabled = RequireCVCode;
			this.btnClear.Visible = ShowClearButton;
		}

		public void GetFormValues(ref string TrackData, ref string Account, ref string CV)
		{
			TrackData = this.txtTrack.Text;
			Account = this.txtAccount.Text;
			CV = this.txtCV.Text;
		}

		protected override bool ProcessDialogKey(Keys keyData)
		{
			// With MapEnterToTab, Enter in a field moves on like Tab instead of pressing OK.
			if (keyData == Keys.Enter && this.mapentertotab && this.ActiveControl is TextBox)
			{
				this.SelectNextControl(this.ActiveControl, true, true, true, true);
				return true;
			}
			return base.ProcessDialogKey(keyData);
		}

		private void btnOK_Click(object sender, System.EventArgs e)
		{
			if (this.requirecvcode && this.txtCV.Text.Trim() == "")
			{
				MessageBox.Show("Please enter the CV code.", this.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning);
				this.txtCV.Focus();
				return;
			}
			this.DialogResult = DialogResult.OK;
		}

		private void btnClear_Click(object sender, System.EventArgs e)
		{
			this.txtTrack.Text = "";
			this.txtAccount.Text = "";
			this.txtCV.Text = "";
			this.txtTrack.Focus();
		}
	}
}
