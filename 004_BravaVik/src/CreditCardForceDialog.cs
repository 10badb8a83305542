using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace BravaVik
{
	/// <summary>
	/// Summary description for CreditCardForceDialog.
	/// </summary>
	[System.Drawing.ToolboxBitmap (typeof(BravaVik.CreditCardForceDialog), "CreditCardForceDialog")]
	public class CreditCardForceDialog : System.ComponentModel.Component
	{
		private System.ComponentModel.Container components = null;
		private string title = "Credit Card Force Information";
		/// <summary>
		/// Track has no public setter. Only ShowDialog fills it, when the user clicks OK, and Clear
		/// empties it.
		/// </summary>
		private string track = "";
		private string account = "";
		private string expiration = "";
		private string approvalcode = "";
		private bool mapentertotab = true;		
		private bool showclearbutton = true;		

		/// <summary>
		/// Adding this component to the container means it is disposed when the container is
		/// disposed.
		/// </summary>
		public CreditCardForceDialog(System.ComponentModel.IContainer container)
		{
			///
			/// Required for Windows.Forms Class Composition Designer support
			///
			container.Add(this);
			InitializeComponent();

		}

		public CreditCardForceDialog()
		{
			///
			/// Required for designer support
			///
			InitializeComponent();
		}

		/// <summary> 
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// The inner container is released only on an explicit Dispose, not from a finalizer.
			if( disposing )
			{
				if( components != null )
					components.Dispose();
			}
			base.Dispose( disposing );
		}

		private void InitializeComponent()
		{
			///
			/// Required for Windows Forms Class Composition Designer support
			///
			this.components = new System.ComponentModel.Container();
		}
  
		[Description("The string to display on the title bar of the dialog.")]
		public string Title
		{
			get { return this.title;  }
			set { this.title = value; }
		}

		[Description("Track data from the credit card swipe (read-only)")]
		public string Track
		{
			get { return this.track; }
		}

		[Description("Credit card number that is first displayed in the dialog or that is entered by the user")]
		public string Account
		{
			get { return this.account;  }
			set { this.account = value; }
		}

		[Description("Expiration (MMYY) that is first displayed in the dialog or that is entered by the user")]
		public string Expiration
		{
			get { return this.expiration;  }
			set { this.expiration = value; }
		}

		[Description("Approval Code that is first displayed in the dialog or that is entered by the user")]
		public string ApprovalCode
		{
			get { return this.approvalcode;  }
			set { this.approvalcode = value; }
		}

		[Description("Move to the next field when the enter key is pressed.")]
		public bool MapEnterToTab
		{
			get { return this.mapentertotab;  }
			set { this.mapentertotab = value; }
		}

		[Description("Display a Clear button allowing the fields of the dialog to be reset.")]
		public bool ShowClearButton
		{
			get { return this.showclearbutton;  }
			set { this.showclearbutton = value; }
		}

		/// <summary>
		/// Clears the values of the bean's properties AND the values shown on the dialog's fields
		/// </summary>
		public void Clear()
		{
			// Title, MapEnterToTab and ShowClearButton are kept, so the next ShowDialog looks the
			// same.
			this.track = "";
			this.account = "";
			this.expiration = "";
			this.approvalcode = "";
		}

		/// <summary>
		/// Shows the Modal credit card force dialog box to allow the user to enter/modify the 
		/// Track data, Account Number, Expiration date and approval code.
		/// </summary>
		/// <returns>A boolean condition set to TTrue if the user clicked OK (stores 
		/// values into the bean) or FALSE if the user clicked Cancel</returns>
		public bool ShowDialog()
		{
			frmCreditCardForceDialog frm = new frmCreditCardForceDialog();
			// Track is not passed to the form, so each dialog opens without swipe data. The
			// argument order must match SetFormValues.
			frm.SetFormValues(this.Account, this.Expiration, this.ApprovalCode, this.Title, this.MapEnterToTab, this.ShowClearButton);
			if (frm.ShowDialog() == System.Windows.Forms.DialogResult.OK)
			{
				// The fields are passed by ref so the form writes straight into them. When the
				// user cancels, every property keeps its previous value.
				frm.GetFormValues(ref this.track, ref this.account, ref this.expiration, ref this.approvalcode);
				frm.Close();
				return true;
			}
			frm.Close();
			return false;
		}

	}
}
