/*
 * Wraps credit, debit, gift-card, settlement, report and card-archive operations as a component
 * that can be dropped onto a form and that exchanges XML with a transaction server. Each public
 * operation builds a BRAVAVIK/TRANSACTION request in memory with XmlTextWriter and hands the text
 * to ProcessTransaction. ProcessTransaction chooses a file-based or TCP/IP-based Request object
 * from the component's properties and runs it through a status form. When that run reports
 * success, the response is parsed and its RESULT_* elements are copied into the caller's ref
 * parameters; otherwise ResultMsg gets the communication error. Every operation then calls
 * DisplayResult, which shows an approval or decline box unless ShowResultDialog is false, and
 * returns the parsed success flag.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using System.IO;
using System.Xml;

namespace BravaVik {
	/// <summary>
	/// The designer toolbox icon is looked up as a bitmap resource named "Transaction" next to the
	/// Transaction type.
	/// </summary>
	[System.Drawing.ToolboxBitmap(typeof(Transaction), "Transaction")]
	public class Transaction : System.ComponentModel.Component {
		/// <summary>
		/// Holds designer-created child components. It is created in InitializeComponent and
		/// disposed in Dispose.
		/// </summary>
		private System.ComponentModel.Container components;

		/// <summary>
		/// Used when the component is placed on a designer surface. Adding it to the container ties
		/// its disposal to the container's, so the hosting form disposes it along with its other
		/// components.
		/// </summary>
		public Transaction(System.ComponentModel.IContainer container) {

			///
			/// Required for Windows.Forms Class Composition Designer support
			///
			container.Add(this);
			InitializeComponent();
		}

		/// <summary>
		/// Used when the component is created in code. No container is involved, so whoever creates
		/// it must dispose it.
		/// </summary>
		public Transaction() {

			///
			/// This call is required by the Windows.Forms Designer.
			///
			InitializeComponent();
		}

		#region Component Designer generated code

		/// <summary>
		/// Dispose of resources being used.
		/// </summary>
		protected override void Dispose( bool disposing ) {
			// Child components are released only on an explicit Dispose (disposing true), not on a
			// finalizer pass, where other managed objects may already be finalized.
			if (disposing) {
				if(components != null) {
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		/// <summary>
		/// Required for Windows.Forms Class Composition Designer support
		/// </summary>
		private void InitializeComponent() {
			components = new System.ComponentModel.Container();
		}
		#endregion

		/// <summary>
		/// Starts as null. In File mode with this never set, null is what reaches the request
		/// object's TransactionFolder.
		/// </summary>
		private string TransactionFolder_Property;
		/// <summary>
		/// Has no initializer, so it starts at TCPIP, the member with value 0. A new component
		/// therefore communicates over TCP/IP until File is chosen.
		/// </summary>
		private CommType CommunicationMethod_Property;
		/// <summary>
		/// The numeric values are fixed explicitly. ProcessTransaction singles out File and sends
		/// every other value down the TCP/IP path.
		/// </summary>
		public enum CommType {
			TCPIP = 0, 
			File = 1
		}

		/// <summary>
		/// Both dialogs are on by default, so a caller that only wants return values must switch
		/// them off.
		/// </summary>
		private bool ShowResultDialog_Property = true;
		private bool ShowStatusDialog_Property = true;
		private string Title_Property = "";
		/// <summary>
		/// The port is kept as text and passed to the request object unparsed; no digit or range
		/// check happens in this class.
		/// </summary>
		private string IPPort_Property = "26";
		/// <summary>
		/// The default is the loopback address, so a new component talks to a server on the same
		/// machine.
		/// </summary>
		private string IPAddress_Property = "127.0.0.1";

		[System.ComponentModel.Description("Communication method used to communicate with the X-Charge Server")]
		[System.ComponentModel.Category("Communications")]
		public CommType CommunicationMethod {
			set {
				// Values outside the two named members, such as (CommType)2 produced by a cast,
				// are dropped without an error and the previous setting stays.
				if ((value == CommType.TCPIP) || (value == CommType.File)) {
					CommunicationMethod_Property = value;
				}
			}
			get {
				return CommunicationMethod_Property;
			}
		}
		[System.ComponentModel.Category("Communications"), System.ComponentModel.Description("IP Address of X-Charge Server.  Used with TCPIP communicatations")]
		public string IPAddress {
			set {
				// Stored as given. ProcessTransaction copies it into every request object,
				// whichever communication method is chosen.
				IPAddress_Property = value;
			}
			get {
				return IPAddress_Property;
			}
		}
		[System.ComponentModel.Description("Configured IP Port of X-Charge Server.  Used with TCPIP communicatations"), System.ComponentModel.Category("Communications")]
		public string IPPort {
			set {
				IPPort_Property = value;
			}
			get {
				return IPPort_Property;
			}
		}
		[System.ComponentModel.Category("Communications"), System.ComponentModel.Description("Configured Transaction Folder of X-Charge Server.  Used with File communicatations")]
		public string TransactionFolder {
			set {
				// The folder is not checked for existence or format here; it is only copied into
				// the request object.
				TransactionFolder_Property = value;
			}
			get {
				return TransactionFolder_Property;
			}
		}
		[System.ComponentModel.Description("String displayed on transaction status/progress window to describe the transaction.  Leave blank to display the default Title.")]
		public string Title {
			set {
				// Copied to the request object's Caption unchanged. An empty string is passed
				// through as is, so any fallback to a default title happens on the request or
				// status-form side.
				Title_Property = value;
			}
			get {
				return Title_Property;
			}
		}
		[System.ComponentModel.Description("Display a status/progress window during transaction processing")]
		public bool ShowStatusDialog {
			set {
				// Read only by the request object, which receives it in ProcessTransaction.
				ShowStatusDialog_Property = value;
			}
			get {
				return ShowStatusDialog_Property;
			}
		}
		[System.ComponentModel.Description("Display result of the transaction in a dialog box after processing is complete")]
		public bool ShowResultDialog {
			set {
				// Read twice: DisplayResult checks it before showing the final box, and
				// ProcessTransaction also hands it to the request object.
				ShowResultDialog_Property = value;
			}
			get {
				return ShowResultDialog_Property;
			}
		}
		/// <summary>
		/// Returns the inner text of the first child element of Node named Element, or "" whenever
		/// the lookup fails. A missing element makes Node[Element] null, and reading InnerText from
		/// it throws, which the catch turns into "". A null Node, as when the response root has no
		/// children, ends the same way. For example, a response without RESULT_AVSRESULTCODE yields
		/// "", so DisplayResult adds no AVS line. Because of this, "" means both "absent" and
		/// "present but empty".
		/// </summary>
		private string GetElementText(XmlNode Node, string Element) {

			try {
				return Node[Element].InnerText;
			}
			catch {
				return "";
			}
		}

		/// <summary>
		/// Runs one request end to end and reports through the ref strings. On a true return,
		/// XMLResponse holds the server's XML; on false, ErrorMessage holds the reason. A new
		/// request object is built for each call, so property changes made between calls take
		/// effect on the next one.
		/// </summary>
		private bool ProcessTransaction(string XMLData, ref string XMLResponse, ref string ErrorMessage) {

			///
			/// Instantiate the appropriate communication method object
			///
			Request ComObject;
			// Only File selects FileRequest; every other value, including the TCPIP default, takes
			// the else branch.
			if (CommunicationMethod_Property == CommType.File) {
				ComObject = new FileRequest();
			}
			else {
				ComObject = new IPRequest();
			}
			
			///
			/// Set the various properties of the communication method object
			///
			ComObject.Caption = Title;
			// All connection settings are copied regardless of the method chosen, so switching
			// CommunicationMethod needs no other change here.
			ComObject.IPAddress = IPAddress;
			ComObject.IPPort = IPPort;
			ComObject.TransactionFolder = TransactionFolder;
			ComObject.ShowResultDialog = ShowResultDialog;
			ComObject.ShowStatusDialog = ShowStatusDialog;

			// A fresh status form runs each request. Its bool result decides whether the public
			// caller parses XMLResponse or reports ErrorMessage.
			return new frmTransactionStatus().ProcessTransaction(ComObject, XMLData, ref XMLResponse, ref ErrorMessage);
		}
		/// <summary>
		/// Shows the outcome of an operation in a message box. Approval shows the approval code
		/// plus AVS and CV lines when those codes are present; anything else shows the decline
		/// reason.
		/// </summary>
		private void DisplayResult(bool TranResult, string CC, string ApprovalCode, string AVSResult, string CVVResult, string ErrorMsg) {

			string OutputMessage;

			///
			/// If we aren't to show a dialog, just return now
			///
			if (ShowResultDialog == false) return;

			//
			// Transaction was approved
			//
			if (TranResult == true) {
				// Example: ApprovalCode "123456", AVSResult "Y" and CVVResult "M" produce
				// "Approved", a blank line, "Approval Code:  123456", "AVS Result:  Y - Address
				// and five-digit ZIP match" and "CV Result:  M - CVV2 Match".
				OutputMessage = "Approved\n\nApproval Code:  " + ApprovalCode;
				// Codes that are empty or only whitespace count as absent because of Trim.
				// Operations without AVS pass "" here so that no AVS line appears.
				if (AVSResult.Trim() != "") {
					string AVSResultDescription = GetAVSResultDescription(AVSResult, CC);
					OutputMessage += "\nAVS Result:  " + AVSResult + " - " + AVSResultDescription;
				}
				if (CVVResult.Trim() != "") {
					string CVVResultDescription = GetCVResultDescription(CVVResult, CC);
					OutputMessage += "\nCV Result:  " + CVVResult + " - " + CVVResultDescription;
				}
				// Returning here keeps the decline box below from also being shown.
				MessageBox.Show(OutputMessage, "Credit Card Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information);
				return;
			}
			//
			// Transaction was declined
			//
			OutputMessage = "Declined!\n\nReason:  " + ErrorMsg;
			// Reached both when the server declines and when communication fails, because callers
			// put ErrorMessage into ResultMsg on failure. The "Reason" shown can therefore be a
			// transport error and not a decline.
			MessageBox.Show(OutputMessage, "Credit Card Transaction", MessageBoxButtons.OK, MessageBoxIcon.Warning);
		}

		/// <summary>
		/// Sends a credit sale (XC_SALE). Inputs are written as element text exactly as given;
		/// XmlTextWriter escapes markup characters in them. The ref outputs other than ResultMsg
		/// are assigned only when ProcessTransaction succeeds; otherwise they keep the values the
		/// caller passed in.
		/// </summary>
		public bool Purchase(string Amount, string Account, string Expiration, string TrackData, string ZIP, string Address, string CV, string Clerk, string Receipt, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ApprovalCode, ref string AVSResult, ref string CVVResult, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			// The request is built in memory; the StringWriter accumulates the XML text that is
			// sent.
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_SALE");
			//
			// We probably have track data - use it
			//
			if (TrackData == "") {
				TransactionFile.WriteElementString("ACCOUNT", Account);
				TransactionFile.WriteElementString("EXPIRATION", Expiration);
			}
			else {
				TransactionFile.WriteElementString("TRACK", TrackData);
			}
			// The amount is sent as text without parsing or formatting, e.g. "10.00" becomes
			// <AMOUNT>10.00</AMOUNT>.
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("ZIP", ZIP);
			TransactionFile.WriteElementString("ADDRESS", Address);
			TransactionFile.WriteElementString("CV", CV);
			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			// The first call closes TRANSACTION and the second closes BRAVAVIK.
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			// Flush pushes any buffered output into the StringWriter before the writers are
			// closed.
			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			// ToString still returns the built text after Close, because StringWriter keeps its
			// underlying StringBuilder.
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				// With a null resolver, LoadXml does not fetch external DTDs or entities named in
				// the response.
				Doc.XmlResolver = null;
				// Malformed response text makes LoadXml throw XmlException. Nothing in this method
				// catches it, so the exception reaches the caller and no result dialog is shown.
				Doc.LoadXml(RespData);

				// The RESULT_* elements are looked up under the first child of the response's root
				// element. If the root has no child, every lookup below yields "".
				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				// Only the exact text "T" counts as success; "t", "TRUE" or a missing element all
				// give false.
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				AVSResult = GetElementText(RootNode, "RESULT_AVSRESULTCODE");
				CVVResult = GetElementText(RootNode, "RESULT_CVRESULTCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				// On communication failure only ResultMsg changes; XCTranID, ApprovalCode,
				// AVSResult and CVVResult keep the caller's values.
				ResultMsg = ErrorMessage;
			}
			// Account is passed as the CC argument, where it only reaches the AVS and CV
			// description lookups.
			DisplayResult(TranResult, Account, ApprovalCode, AVSResult, CVVResult, ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a credit return (XC_RETURN). It has the same keyed-or-track choice as Purchase but
		/// no ZIP, ADDRESS or CV elements and no AVS or CV outputs.
		/// </summary>
		public bool Return(string Amount, string Account, string Expiration, string TrackData, string Clerk, string Receipt, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ApprovalCode, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_RETURN");
			//
			// We probably have track data - use it
			//
			if (TrackData == "") {
				TransactionFile.WriteElementString("ACCOUNT", Account);
				TransactionFile.WriteElementString("EXPIRATION", Expiration);
			}
			else {
				TransactionFile.WriteElementString("TRACK", TrackData);
			}
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();

			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			// AVS and CV are passed as "", so an approval box shows only the approval code.
			DisplayResult(TranResult, Account, ApprovalCode, "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a void (XC_VOID). The receipt of the earlier transaction goes in the RECEIPT
		/// element, and the account or track data and the amount are still sent.
		/// </summary>
		public bool Void(string Amount, string Account, string Expiration, string TrackData, string Clerk, string ReceiptToVoid, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ApprovalCode, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_VOID");
			//
			// We probably have track data - use it
			//
			if (TrackData == "") {
				TransactionFile.WriteElementString("ACCOUNT", Account);
				TransactionFile.WriteElementString("EXPIRATION", Expiration);
			}
			else {
				TransactionFile.WriteElementString("TRACK", TrackData);
			}
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("CLERK", Clerk);
			// ReceiptToVoid fills the same RECEIPT element that Purchase uses for its own receipt
			// number.
			TransactionFile.WriteElementString("RECEIPT", ReceiptToVoid);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();

			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, ApprovalCode, "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a pre-authorization (XC_PREAUTH). The element set, the parsing and the dialog are
		/// the same as in Purchase; only TRANSACTIONTYPE differs.
		/// </summary>
		public bool PreAuthorization(string Amount, string Account, string Expiration, string TrackData, string ZIP, string Address, string CV, string Clerk, string Receipt, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ApprovalCode, ref string AVSResult, ref string CVVResult, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_PREAUTH");
			//
			// We probably have track data - use it
			//
			if (TrackData == "") {
				TransactionFile.WriteElementString("ACCOUNT", Account);
				TransactionFile.WriteElementString("EXPIRATION", Expiration);
			}
			else {
				TransactionFile.WriteElementString("TRACK", TrackData);
			}
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("ZIP", ZIP);
			TransactionFile.WriteElementString("ADDRESS", Address);
			TransactionFile.WriteElementString("CV", CV);
			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				AVSResult = GetElementText(RootNode, "RESULT_AVSRESULTCODE");
				CVVResult = GetElementText(RootNode, "RESULT_CVRESULTCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, ApprovalCode, AVSResult, CVVResult, ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a forced sale (XC_FORCE) for an approval obtained earlier. Here ApprovalCode is an
		/// input, sent as ORIGINALAPPROVAL, and no CV element is written.
		/// </summary>
		public bool Force(string Amount, string Account, string Expiration, string TrackData, string ApprovalCode, string ZIP, string Address, string Clerk, string Receipt, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_FORCE");
			//
			// We probably have track data - use it
			//
			if (TrackData == "") {
				TransactionFile.WriteElementString("ACCOUNT", Account);
				TransactionFile.WriteElementString("EXPIRATION", Expiration);
			}
			else {
				TransactionFile.WriteElementString("TRACK", TrackData);
			}
			TransactionFile.WriteElementString("AMOUNT", Amount);
			// ORIGINALAPPROVAL is placed right after AMOUNT; the other elements follow the same
			// order as in Purchase.
			TransactionFile.WriteElementString("ORIGINALAPPROVAL", ApprovalCode);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("ZIP", ZIP);
			TransactionFile.WriteElementString("ADDRESS", Address);
			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				// ApprovalCode is a by-value parameter here, so this assignment only changes what
				// DisplayResult shows. The caller's variable keeps the code it passed in.
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, ApprovalCode, "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a batch balance request (XC_BALANCE) with nine SETTLE_ totals taken as given; no
		/// sums are checked here. The server's RESULT_REPORT text lands in Report. Being private,
		/// it can only be called from inside this class.
		/// </summary>
		private bool Settlement(string BatchTotal, string CreditPurchaseAmount, string CreditPurchaseTotal, string CreditReturnAmount, string CreditReturnTotal, string DebitPurchaseAmount, string DebitPurchaseTotal, string DebitReturnAmount, string DebitReturnTotal, string Clerk, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string Report, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_BALANCE");
			TransactionFile.WriteElementString("SETTLE_BATCHTOTAL", BatchTotal);
			TransactionFile.WriteElementString("SETTLE_CCPURCHASEAMOUNT", CreditPurchaseAmount);
			TransactionFile.WriteElementString("SETTLE_CCPURCHASETOTAL", CreditPurchaseTotal);
			TransactionFile.WriteElementString("SETTLE_CCRETURNAMOUNT", CreditReturnAmount);
			TransactionFile.WriteElementString("SETTLE_CCRETURNTOTAL", CreditReturnTotal);
			TransactionFile.WriteElementString("SETTLE_DBPURCHASEAMOUNT", DebitPurchaseAmount);
			TransactionFile.WriteElementString("SETTLE_DBPURCHASETOTAL", DebitPurchaseTotal);
			TransactionFile.WriteElementString("SETTLE_DBRETURNAMOUNT", DebitReturnAmount);
			TransactionFile.WriteElementString("SETTLE_DBRETURNTOTAL", DebitReturnTotal);	

			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REGISTER", Register);
			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				Report = GetElementText(RootNode, "RESULT_REPORT");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			// All card fields are "", so an approval box shows "Approved" followed by an empty
			// Approval Code line.
			DisplayResult(TranResult, "", "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a debit sale (XC_DEBITSALE). TRACK is always written, with no keyed alternative,
		/// and the PIN and key block go out as DEBITPIN and DEBITKEY.
		/// </summary>
		public bool DebitPurchase(string PurchaseAmount, string CashBackAmount, string TotalAmount, string TrackData, string PIN, string KeyBlock, string Clerk, string Receipt, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ApprovalCode, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_DEBITSALE");
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("AMOUNT", PurchaseAmount);
			TransactionFile.WriteElementString("CASHBACKAMOUNT", CashBackAmount);
			// TotalAmount is sent as given and not derived. For a purchase of "20.00" with "5.00"
			// cash back, the caller must pass "25.00" itself; no check ties the three amounts
			// together here.
			TransactionFile.WriteElementString("TOTALAMOUNT", TotalAmount);
			TransactionFile.WriteElementString("TRACK", TrackData);
			TransactionFile.WriteElementString("DEBITPIN", PIN);
			TransactionFile.WriteElementString("DEBITKEY", KeyBlock);

			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			// No account number is available in a debit call, so CC is "" and only the approval
			// code is shown.
			DisplayResult(TranResult, "", ApprovalCode, "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a debit return (XC_DEBITRETURN), using the same track, PIN and key fields as
		/// DebitPurchase but with a single amount.
		/// </summary>
		public bool DebitReturn(string Amount, string TrackData, string PIN, string KeyBlock, string Clerk, string Receipt, string Register, string MerchantID, string MarketType, ref string XCTranID, ref string ApprovalCode, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_DEBITRETURN");
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("REGISTER", Register);

			TransactionFile.WriteElementString("AMOUNT", Amount);
			// The one Amount fills both AMOUNT and TOTALAMOUNT, since no cash-back value is taken.
			// A return of "12.50" sends 12.50 in both elements.
			TransactionFile.WriteElementString("TOTALAMOUNT", Amount);
			TransactionFile.WriteElementString("TRACK", TrackData);
			TransactionFile.WriteElementString("DEBITPIN", PIN);
			TransactionFile.WriteElementString("DEBITKEY", KeyBlock);

			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteElementString("MARKETTYPE", MarketType);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, "", ApprovalCode, "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a gift-card balance inquiry (GCBALANCE). Gift requests carry no MERCHANTID or
		/// MARKETTYPE, and the account is always sent keyed, with no track branch.
		/// </summary>
		public bool GiftBalanceInquiry(string Account, string CVCode, string Clerk, string Receipt, string Register, ref string XCTranID, ref string Balance, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "GCBALANCE");

			TransactionFile.WriteElementString("ACCOUNT", Account);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REGISTER", Register);
			TransactionFile.WriteElementString("CV", CVCode);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				// RESULT_BALANCE comes back as text, exactly as the server wrote it.
				Balance = GetElementText(RootNode, "RESULT_BALANCE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a gift-card issue (GCISSUE) that loads Amount onto Account; the resulting balance
		/// is returned in Balance.
		/// </summary>
		public bool GiftIssue(string Amount, string Account, string CVCode, string Clerk, string Receipt, string Register, ref string XCTranID, ref string Balance, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "GCISSUE");

			TransactionFile.WriteElementString("ACCOUNT", Account);
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REGISTER", Register);
			TransactionFile.WriteElementString("CV", CVCode);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				Balance = GetElementText(RootNode, "RESULT_BALANCE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a gift-card redemption (GCREDEEM). Besides the balance, it returns any shortfall
		/// the server reports in AdditionalFundsRequired.
		/// </summary>
		public bool GiftRedeem(string Amount, string Account, string CVCode, string Clerk, string Receipt, string Register, ref string XCTranID, ref string Balance, ref string AdditionalFundsRequired, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "GCREDEEM");

			TransactionFile.WriteElementString("ACCOUNT", Account);
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REGISTER", Register);
			TransactionFile.WriteElementString("CV", CVCode);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				Balance = GetElementText(RootNode, "RESULT_BALANCE");
				// An absent RESULT_ADDITIONALFUNDSREQUIRED element gives "" through GetElementText
				// and not "0".
				AdditionalFundsRequired = GetElementText(RootNode, "RESULT_ADDITIONALFUNDSREQUIRED");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a gift-card return (GCRETURN) with the same elements and outputs as GiftIssue.
		/// </summary>
		public bool GiftReturn(string Amount, string Account, string CVCode, string Clerk, string Receipt, string Register, ref string XCTranID, ref string Balance, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "GCRETURN");

			TransactionFile.WriteElementString("ACCOUNT", Account);
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("RECEIPT", Receipt);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REGISTER", Register);
			TransactionFile.WriteElementString("CV", CVCode);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				Balance = GetElementText(RootNode, "RESULT_BALANCE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Sends a gift-card void (GCVOID); ReceiptToVoid goes into RECEIPT to point at the earlier
		/// transaction.
		/// </summary>
		public bool GiftVoid(string Amount, string Account, string CVCode, string Clerk, string ReceiptToVoid, string Register, ref string XCTranID, ref string Balance, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "GCVOID");

			TransactionFile.WriteElementString("ACCOUNT", Account);
			TransactionFile.WriteElementString("AMOUNT", Amount);
			TransactionFile.WriteElementString("RECEIPT", ReceiptToVoid);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REGISTER", Register);
			TransactionFile.WriteElementString("CV", CVCode);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				Balance = GetElementText(RootNode, "RESULT_BALANCE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Requests a report (XC_REPORT). Dates and grouping are passed as strings without
		/// reformatting, and no REGISTER, RECEIPT or MARKETTYPE is sent. Inside the body the name
		/// Report refers to the ref parameter, which receives RESULT_REPORT, and not to this
		/// method.
		/// </summary>
		public bool Report(string ReportType, string ReportStartDate, string ReportEndDate, string Clerk, string ReportGroupBy, string MerchantID, ref string Report, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_REPORT");
			TransactionFile.WriteElementString("REPORTTYPE", ReportType);
			TransactionFile.WriteElementString("REPORTSTARTDATE", ReportStartDate);
			TransactionFile.WriteElementString("REPORTENDDATE", ReportEndDate);
			TransactionFile.WriteElementString("CLERK", Clerk);
			TransactionFile.WriteElementString("REPORTGROUPBY", ReportGroupBy);
			
			TransactionFile.WriteElementString("MERCHANTID", MerchantID);
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				// Report is assigned only on a successful exchange; after a communication failure
				// it keeps the caller's value.
				Report = GetElementText(RootNode, "RESULT_REPORT");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, "", "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Stores a card number and expiration on the server (XC_CCARCHIVE_ADD) and returns the
		/// XCAccountID that ArchiveVaultUpdate and ArchiveVaultDelete take in place of the card
		/// number.
		/// </summary>
		public bool ArchiveVaultAdd(
			string Account,
			string Expiration,
			ref string XCAccountID, 
			ref string ResultMsg)
		{
			
			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_CCARCHIVE_ADD");
			
			TransactionFile.WriteElementString("ACCOUNT", Account);
			TransactionFile.WriteElementString("EXPIRATION", Expiration);
			
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage))
			{
				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				// XCAccountID is copied whenever a response arrives, even if RESULT_SUCCESS is not
				// "T". In that case it is usually "", because a missing element reads as "".
				XCAccountID = GetElementText(RootNode, "RESULT_XCACCOUNTID");
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else
			{

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, Account, "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Changes the stored expiration of an archived card (XC_CCARCHIVE_UPDATE). The card is
		/// identified only by XCACCOUNTID; no account number is sent.
		/// </summary>
		public bool ArchiveVaultUpdate(
			string XCAccountID,
			string Expiration,
			ref string ResultMsg)
		{

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_CCARCHIVE_UPDATE");

			TransactionFile.WriteElementString("XCACCOUNTID", XCAccountID);
			TransactionFile.WriteElementString("EXPIRATION", Expiration);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage))
			{
				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else
			{

				ResultMsg = ErrorMessage;
			}
			// No card fields are passed, so an approval box shows only "Approved" and an empty
			// approval code line.
			DisplayResult(TranResult, "", "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Removes an archived card (XC_CCARCHIVE_DELETE) by XCACCOUNTID; only the success flag and
		/// description come back.
		/// </summary>
		public bool ArchiveVaultDelete(
			string XCAccountID,
			ref string ResultMsg)
		{

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;
			StringWriter Contents = new StringWriter();
			XmlTextWriter TransactionFile = new XmlTextWriter(Contents);

			//
			// Create the request file
			//
			TransactionFile.WriteStartDocument(false);
			TransactionFile.WriteStartElement("BRAVAVIK");
			TransactionFile.WriteStartElement("TRANSACTION");
			TransactionFile.WriteElementString("TRANSACTIONTYPE", "XC_CCARCHIVE_DELETE");

			TransactionFile.WriteElementString("XCACCOUNTID", XCAccountID);

			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndElement();
			TransactionFile.WriteEndDocument();

			TransactionFile.Flush();
			TransactionFile.Close();
			Contents.Close();
			if (ProcessTransaction(Contents.ToString(), ref RespData, ref ErrorMessage))
			{
				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else
			{

				ResultMsg = ErrorMessage;
			}
			DisplayResult(TranResult, "", "", "", "", ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// ReqData is sent exactly as given. The caller must supply a complete BRAVAVIK
		/// document, since nothing is added or checked here.
		/// </summary>
		public bool GenericXMLTransaction(string ReqData, ref string XCTranID, ref string ApprovalCode, ref string AVSResult, ref string CVVResult, ref string ResultMsg) {

			string RespData = "";
			string ErrorMessage = "";
			bool TranResult = false;

			// The response is parsed for the same outputs as Purchase, whatever transaction type
			// ReqData named.
			if (ProcessTransaction(ReqData, ref RespData, ref ErrorMessage) == true) {

				XmlDocument Doc = new XmlDocument();
				Doc.XmlResolver = null;
				Doc.LoadXml(RespData);

				XmlNode RootNode = Doc.DocumentElement.FirstChild;
				TranResult = GetElementText(RootNode, "RESULT_SUCCESS") == "T" ? true : false;
				XCTranID = GetElementText(RootNode, "RESULT_XCTRANID");
				AVSResult = GetElementText(RootNode, "RESULT_AVSRESULTCODE");
				CVVResult = GetElementText(RootNode, "RESULT_CVRESULTCODE");
				ApprovalCode = GetElementText(RootNode, "RESULT_APPROVALCODE");
				ResultMsg = GetElementText(RootNode, "RESULT_DESCRIPTION");
			}
			else {

				ResultMsg = ErrorMessage;
			}
			// CC is "", but the AVS and CV codes are passed, so their lines appear in the approval
			// box whenever the response contains them.
			DisplayResult(TranResult, "", ApprovalCode, AVSResult, CVVResult, ResultMsg);
			return TranResult;
		}

		/// <summary>
		/// Maps an AVS response code to display text for DisplayResult. Only the first character is
		/// examined, and matching is case-sensitive.
		/// </summary>
		public string GetAVSResultDescription(string AVSCode, string Account) {

			if (AVSCode.Length > 0) {
				// Example: "YYY" is looked up by 'Y' alone and gives "Address and five-digit ZIP
				// match", while a lowercase "y" falls to the default branch. A null code throws on
				// Length before this point.
				switch (AVSCode[0]) {
					case 'A':
						return "Address matches, ZIP does not";
					case 'B':
						return "Address matches, postal code not verified due to incomatible format";
					case 'C':
						return "Address and postal code not verified due to incompatible format";
					case 'D':
						// D and M give the same text; likewise C and P, and G and U.
						return "Address and postal code match";
					case 'E':
						return "Ineligible transaction";
					case 'G':
						return "Address information unavailable";
					case 'I':
						return "Address not verified";
					case 'M':
						return "Address and postal code match";
					case 'N':
						return "Address and ZIP does not match";
					case 'P':
						return "Address and postal code not verified due to incompatible format";
					case 'R':
						return "Retry (system unavailable or timed out)";
					case 'S':
						return "Card type not supported";
					case 'U':
						return "Address information unavailable";
					case 'W':
						return "Nine-digit ZIP matched, address does not";
					case 'X':
						return "Exact match (nine-digit ZIP and address matches)";
					case 'Y':
						return "Address and five-digit ZIP match";
					case 'Z':
						return "Five-digit ZIP matches, address does not";
					default:
						return "Unknown result";
				}
			}
			// An empty code gives the same text as an unrecognized letter.
			return "Unknown result";
		}

		/// <summary>
		/// Maps a card-verification response code to display text. Like the AVS lookup, it is
		/// decided by the first character alone and is case-sensitive.
		/// </summary>
		public string GetCVResultDescription(string CVVCode, string Account) {

			if (CVVCode.Length > 0) {
				switch (CVVCode[0]) {
					// M, T and Y all count as a match, and N and F both as no match.
					case 'M':
						return "CVV2 Match";
					case 'T':
						return "CVV2 Match";
					case 'Y':
						return "CVV2 Match";
					case 'N':
						return "CVV2 No Match";
					case 'F':
						return "CVV2 No Match";
					case 'S':
						return "CVV2 should be on the card, but merchant has indicated that CVV2 is not present";
					case 'U':
						return "Issuer is not certified or has not provided Visa the encryption keys or both";
					case 'P':
						return "CVV2 not processed";
					default:
						return "Unknown";
				}
			}
			// An empty code returns "Unknown", which differs from the "Unknown result" text of the
			// AVS lookup.
			return "Unknown";
		}
	}
}
