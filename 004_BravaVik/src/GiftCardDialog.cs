/*
 * Holds gift card entry values as properties and shows a fresh modal frmGiftCardDialog form
 * prefilled from them on each ShowDialog call. The form also gets the title, the Enter-to-Tab,
 * CV-required and Clear-button flags. Only an OK result copies track data, account and CV back
 * into the fields through ref arguments. Clear empties just those three values and keeps the title
 * and flags.
 */
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace BravaVik
{
	/// <summary>
	/// Summary description for GiftCardDialog.
	/// </summary>
	[System.Drawing.ToolboxBitmap (typeof(BravaVik.GiftCardDialog), "GiftCardDialog")]
	public class GiftCardDialog : System.ComponentModel.Component
	{
		private System.ComponentModel.Container components = null;
		private bool requirecvcode = false;
		private string title = "Gift Card Information";
		private string account = "";
		private string trackdata = "";
		private string cv = "";
		private bool mapentertotab = true;		
		private bool showclearbutton = true;

		public GiftCardDialog(System.ComponentModel.IContainer container)
		{
			///
			/// Required for Windows.Forms Class Composition Designer support
			///
			container.Add(this);
			InitializeComponent();

		}

		public GiftCardDialog()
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

		[Description("Track data from the gift card swipe (read-only)")]
		public string TrackData
		{
			get { return this.trackdata; }
		}

		[Description("Gift card number that is first displayed in the dialog or that is entered by the user")]
		public string Account
		{
			get { return this.account;  }
			set { this.account = value; }
		}

		[Description("CV code that is first displayed in the dialog or that is entered by the user")]
		public string CV
		{
			get { return this.cv;  }
			set { this.cv = value; }
		}

		[Description("Move to the next field when the enter key is pressed.")]
		public bool MapEnterToTab
		{
			get { return this.mapentertotab;  }
			set { this.mapentertotab = value; }
		}

		[Description("CV Code must be entered.  Field is disabled if not required")]
		public bool RequireCVCode
		{
			get { return this.requirecvcode;  }
			set { this.requirecvcode = value; }
		}

		[Description("Display a Clear button allowing the fields of the dialog to be reset.")]
		public bool ShowClearButton
		{
			get { return this.showclearbutton;  }
			set { this.showclearbutton = value; }
		}

		/// <summary>
		/// Only the stored values are reset, since every ShowDialog call builds a new form from the
		/// current properties.
		/// </summary>
		public void Clear()
		{
			this.account = "";
			this.trackdata = "";
			this.cv = "";
		}
	
		public bool ShowDialog()
		{
			frmGiftCardDialog frm = new frmGiftCardDialog();
			// Track data is not passed in, so the form starts from the account and CV alone.
			frm.SetFormValues(this.Account, this.CV, this.Title, this.MapEnterToTab, this.RequireCVCode, this.ShowClearButton);
			if (frm.ShowDialog() == System.Windows.Forms.DialogResult.OK)
			{
				// The ref arguments are the private fields themselves, so the form writes straight
				// into this component's state.
				frm.GetFormValues(ref this.trackdata, ref this.account, ref this.cv);
				frm.Close();
				return true;
			}
			// Any result other than OK, such as Cancel, leaves every property as it was before the
			// call.
			frm.Close();
			return false;
		}
	}
}
