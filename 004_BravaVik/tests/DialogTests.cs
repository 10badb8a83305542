using System;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace BravaVik.Tests {
	public class DialogTests {
		/// <summary>
		/// Runs the steps one after another while the dialog's modal loop runs. Each step has its
		/// own timer, so the next one still runs while a step waits in a message box.
		/// </summary>
		private static void Drive(params Action[] steps) {
			Timer[] timers = steps.Select(step => new Timer { Interval = 150 }).ToArray();
			for (int i = 0; i < steps.Length; i++) {
				int n = i;
				timers[n].Tick += (s, e) => {
					timers[n].Stop();
					if (n + 1 < timers.Length) timers[n + 1].Start();
					steps[n]();
				};
			}
			timers[0].Start();
		}

		private static void PressEnter(Control control) {
			Message key = Message.Create(control.Handle, 0x100, (IntPtr)Keys.Enter, IntPtr.Zero);
			control.PreProcessMessage(ref key);
		}

		private static Form Open(string name) {
			return Application.OpenForms.Cast<Form>().Last(f => f.Name == name);
		}

		private static T Field<T>(string form, string name) where T : Control {
			return (T)Open(form).Controls.Find(name, true)[0];
		}

		private static void CloseMessageBox() {
			Application.OpenForms.Cast<Form>().Last(f => f.GetType().Name == "MessageBoxForm").Close();
		}

		[Fact]
		public void CreditCardForceDialogReturnsWhatWasTyped() {
			const string F = "frmCreditCardForceDialog";
			CreditCardForceDialog dialog = new CreditCardForceDialog { Account = "4111111111111111", Expiration = "1230", Title = "Force", ShowClearButton = false };
			string shownAccount = null, focusAfterEnter = null;
			bool clearVisible = true;
			Drive(
				() => {
					shownAccount = Field<TextBox>(F, "txtAccount").Text;
					Field<TextBox>(F, "txtTrack").Text = ";5454545454545454=3012?";
					Field<TextBox>(F, "txtAccount").Text = "5454545454545454";
					clearVisible = Field<Button>(F, "btnClear").Visible;
					Field<TextBox>(F, "txtExpiration").Focus();
					PressEnter(Field<TextBox>(F, "txtExpiration"));
				},
				() => {
					focusAfterEnter = Open(F).ActiveControl.Name;
					Field<TextBox>(F, "txtExpiration").Text = "1230";
					Field<TextBox>(F, "txtApprovalCode").Text = "123456";
					Field<Button>(F, "btnOK").PerformClick();
				});
			Assert.True(dialog.ShowDialog());
			Assert.Equal("4111111111111111", shownAccount);
			Assert.Equal("txtApprovalCode", focusAfterEnter);
			Assert.False(clearVisible);
			Assert.Equal(";5454545454545454=3012?", dialog.Track);
			Assert.Equal("5454545454545454", dialog.Account);
			Assert.Equal("1230", dialog.Expiration);
			Assert.Equal("123456", dialog.ApprovalCode);
		}

		[Fact]
		public void CreditCardForceDialogCancelLeavesPropertiesAndClearEmptiesFields() {
			const string F = "frmCreditCardForceDialog";
			CreditCardForceDialog dialog = new CreditCardForceDialog { Account = "4111111111111111", Expiration = "1230", ApprovalCode = "111111" };
			string accountAfterClear = null;
			Drive(
				() => {
					Field<Button>(F, "btnClear").PerformClick();
					accountAfterClear = Field<TextBox>(F, "txtAccount").Text;
					Field<TextBox>(F, "txtApprovalCode").Text = "999999";
					Field<Button>(F, "btnCancel").PerformClick();
				});
			Assert.False(dialog.ShowDialog());
			Assert.Equal("", accountAfterClear);
			Assert.Equal("4111111111111111", dialog.Account);
			Assert.Equal("1230", dialog.Expiration);
			Assert.Equal("111111", dialog.ApprovalCode);
		}

		[Fact]
		public void GiftCardDialogRequiresCVOnlyWhenAsked() {
			const string F = "frmGiftCardDialog";
			GiftCardDialog dialog = new GiftCardDialog { RequireCVCode = true };
			bool stayedOpen = false;
			Drive(
				() => {
					Field<TextBox>(F, "txtAccount").Text = "600612345";
					Field<Button>(F, "btnOK").PerformClick();
				},
				() => CloseMessageBox(),
				() => {
					stayedOpen = Open(F).Visible;
					Field<TextBox>(F, "txtCV").Text = "321";
					Field<Button>(F, "btnOK").PerformClick();
				});
			Assert.True(dialog.ShowDialog());
			Assert.True(stayedOpen);
			Assert.Equal("600612345", dialog.Account);
			Assert.Equal("321", dialog.CV);

			GiftCardDialog noCV = new GiftCardDialog { Account = "6006999" };
			bool cvEnabled = true;
			Drive(
				() => {
					cvEnabled = Field<TextBox>(F, "txtCV").Enabled;
					Field<TextBox>(F, "txtTrack").Text = ";6006111=?";
					Field<Button>(F, "btnOK").PerformClick();
				});
			Assert.True(noCV.ShowDialog());
			Assert.False(cvEnabled);
			Assert.Equal(";6006111=?", noCV.TrackData);
			Assert.Equal("6006999", noCV.Account);
		}

		[Fact]
		public void GiftCardDialogCancelLeavesProperties() {
			const string F = "frmGiftCardDialog";
			GiftCardDialog dialog = new GiftCardDialog { Account = "6006999", CV = "12", RequireCVCode = true };
			Drive(
				() => {
					Field<TextBox>(F, "txtAccount").Text = "6006000";
					Field<TextBox>(F, "txtCV").Text = "999";
					Field<Button>(F, "btnCancel").PerformClick();
				});
			Assert.False(dialog.ShowDialog());
			Assert.Equal("6006999", dialog.Account);
			Assert.Equal("12", dialog.CV);
		}
	}
}
