using System.Drawing;
using System.Windows.Forms;

namespace BravaVik
{
	/// <summary>
	/// The window behind CreditCardForceDialog: track data, account, expiration (MMYY) and the
	/// approval code obtained by voice authorization.
	/// </summary>
	internal class frmCreditCardForceDialog : Form
	{
		private Label lblTrack;
		private Label lblAccount;
		private Label lblExpiration;
		private Label lblApprovalCode;
		private TextBox txtTrack;
		private TextBox txtAccount;
		private TextBox txtExpiration;
		private TextBox txtApprovalCode;
		private Button btnOK;
		private Button btnCancel;
		private Button btnClear;
		private bool mapentertotab = true;

		public frmCreditCardForceDialog()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			this.lblTrack = new Label();
			this.lblAccount = new Label();
			this.lblExpiration = new Label();
			this.lblApprovalCode = new Label();
			this.txtTrack = new TextBox();
			this.txtAccount = new TextBox();
			this.txtExpiration = new TextBox();
			this.txtApprovalCode = new TextBox();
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
			this.lblAccount.Text = "Card Number:";
			this.txtAccount.Location = new Point(130, 42);
			this.txtAccount.Size = new Size(220, 20);
			this.txtAccount.Name = "txtAccount";
			this.txtAccount.TabIndex = 1;
			this.lblExpiration.Location = new Point(12, 75);
			this.lblExpiration.Size = new Size(110, 20);
			this.lblExpiration.Text = "Expiration (MMYY):";
			this.txtExpiration.Location = new Point(130, 72);
			this.txtExpiration.Size = new Size(60, 20);
			this.txtExpiration.MaxLength = 4;
			this.txtExpiration.Name = "txtExpiration";
			this.txtExpiration.TabIndex = 2;
			this.lblApprovalCode.Location = new Point(12, 105);
			this.lblApprovalCode.Size = new Size(110, 20);
			this.lblApprovalCode.Text = "Approval Code:";
			this.txtApprovalCode.Location = new Point(130, 102);
			this.txtApprovalCode.Size = new Size(100, 20);
			this.txtApprovalCode.Name = "txtApprovalCode";
			this.txtApprovalCode.TabIndex = 3;
			this.btnOK.Location = new Point(110, 140);
			this.btnOK.Size = new Size(75, 25);
			this.btnOK.Name = "btnOK";
			this.btnOK.Text = "OK";
			this.btnOK.TabIndex = 4;
			this.btnOK.DialogResult = DialogResult.OK;
			this.btnCancel.Location = new Point(190, 140);
			this.btnCancel.Size = new Size(75, 25);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.Text = "Cancel";
			this.btnCancel.TabIndex = 5;
			this.btnCancel.DialogResult = DialogResult.Cancel;
			this.btnClear.Location = new Point(270, 140);
			this.btnClear.Size = new Size(75, 25);
			this.btnClear.Name = "btnClear";
			this.btnClear.Text = "Clear";
			this.btnClear.TabIndex = 6;
			this.btnClear.Click += new System.EventHandler(this.btnClear_Click);
			this.AcceptButton = this.btnOK;
			this.CancelButton = this.btnCancel;
			this.ClientSize = new Size(362, 178);
			this.Controls.AddRange(new Control[] { this.lblTrack, this.txtTrack, this.lblAccount, this.txtAccount, this.lblExpiration, this.txtExpiration, this.lblApprovalCode, this.txtApprovalCode, this.btnOK, this.btnCancel, this.btnClear });
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmCreditCardForceDialog";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		public void SetFormValues(string Account, string Expiration, string ApprovalCode, string Title, bool MapEnterToTab, bool ShowClearButton)
		{
			this.txtAccount.Text = Account;
			this.txtExpiration.Text = Expiration;
			this.txtApprovalCode.Text = ApprovalCode;
			this.Text = Title;
			this.mapentertotab = MapEnterToTab;
			this.btnClear.Visible = ShowClearButton;
		}

		public void GetFormValues(ref string Track, ref string Account, ref string Expiration, ref string ApprovalCode)
		{
			Track = this.txtTrack.Text;
			Account = this.txtAccount.Text;
			Expiration = this.txtExpiration.Text;
			ApprovalCode = this.txtApprovalCode.Text;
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

		private void btnClear_Click(object sender, System.EventArgs e)
		{
			this.txtTrack.Text = "";
			this.txtAccount.Text = "";
			this.txtExpiration.Text = "";
			this.txtApprovalCode.Text = "";
			this.txtTrack.Focus();
		}
	}
}
