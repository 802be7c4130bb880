/*
 * Takes one payment for an account. The constructor reads the account ID from the opening
 * frmAcctDetail, fills the method list and calls LoadAmountsOwed, which caches the interest, late
 * fees and adjustments owed in fields. Each change to the amount paid runs SplitPayment, which
 * fills the four read-only share fields from those cached totals. Save splits the amount again,
 * inserts the payment through csPayments and, on success, makes the account window reload its
 * totals before closing. PlaceField and PlaceButton are static layout helpers that
 * InitializeComponent uses to build the two group boxes and the buttons.
 */
using System;
using System.Globalization;
using System.Windows.Forms;
using CalvaLia;

namespace TELTETOR
{
	/// <summary>
	/// Takes one payment on the account of the frmAcctDetail that opens it. The amount paid goes
	/// first to the interest due, then to unpaid late fees, then to unpaid adjustments, and the
	/// rest to principal. The amount past due is offered as the amount paid.
	/// </summary>
	public class frmPayment : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components = null;
		private GroupBox grpOwed;
		private Label lblAmtPastDue;
		internal TextBox txtAmtPastDue;
		private Label lblInterestDue;
		internal TextBox txtInterestDue;
		private Label lblNextPayment;
		internal TextBox txtNextPayment;
		private GroupBox grpPayment;
		private Label lblDatePaid;
		internal DateTimePicker dtDatePaid;
		private Label lblReceiptNo;
		internal TextBox txtReceiptNo;
		private Label lblCheckNo;
		internal TextBox txtCheckNo;
		private Label lblMethod;
		internal ComboBox cboMethod;
		private Label lblAmtPaid;
		internal TextBox txtAmtPaid;
		private Label lblPrincipalPaid;
		internal TextBox txtPrincipalPaid;
		private Label lblInterestPaid;
		internal TextBox txtInterestPaid;
		private Label lblLateFeePaid;
		internal TextBox txtLateFeePaid;
		private Label lblAdjFeePaid;
		internal TextBox txtAdjFeePaid;
		internal Button cmdSave;
		internal Button cmdCancel;

		private Form AcctDetails;
		private long lAcctID;
		private int iPaymentNo;
		/// <summary>
		/// Totals owed are set once in LoadAmountsOwed and are never negative; SplitPayment caps
		/// each share by them.
		/// </summary>
		private double dInterestDue;
		private double dLateFeesOwed;
		private double dAdjOwed;
		/// <summary>
		/// These hold the shares from the last SplitPayment call, and Save copies them into the
		/// inserted payment.
		/// </summary>
		private double dPrincipalPaid;
		private double dInterestPaid;
		private double dLateFeePaid;
		private double dAdjFeePaid;

		public frmPayment(Form f)
		{
			AcctDetails = f;
			// InitializeComponent must run first, because the binding below and LoadAmountsOwed
			// write to controls it creates.
			InitializeComponent();

			// The caller must be a frmAcctDetail; the payment goes on its account.
			lAcctID = ((frmAcctDetail)AcctDetails).AcctID;

			CalvaLia.csDropDowns cDropDowns = new csDropDowns();
			cboMethod.DisplayMember = "TypeofPayment";
			cboMethod.ValueMember = "TypeofPayment";
			cboMethod.DataSource = cDropDowns.dtPaymentTypesOut;
			cDropDowns = null;

			LoadAmountsOwed();
		}

		/// <summary>
		/// Reads what the account owes today and offers the amount past due as the payment.
		/// </summary>
		private void LoadAmountsOwed()
		{
			CalvaLia.csDataFormat cFormat = new csDataFormat();
			CalvaLia.csPayments cPayment = new csPayments();
			CalvaLia.csFees cFees = new csFees();
			CalvaLia.csAdjustments cAdj = new csAdjustments();

			cPayment.AcctID = lAcctID;
			cPayment.LoadPaymentTotals();
			cPayment.LoadAllPayments();
			cPayment.LoadNextPayment();
			cPayment.LoadIntAndPastDueOwed();

			// The new payment's number follows the ones already on the account: three rows gives
			// 4, and no table gives 1.
			iPaymentNo = 1;
			if (cPayment.AllPayments != null)
			{
				iPaymentNo = cPayment.AllPayments.Rows.Count + 1;
			}

			cFees.AcctId = lAcctID;
			cAdj.AcctId = lAcctID;
			// Clamped at zero so an overpaid item takes no share; fees of 50 with 60 already paid
			// owe 0, not -10.
			dInterestDue = Math.Max(cPayment.InterestDue, 0);
			dLateFeesOwed = Math.Max(cFees.GetFeesTotal - cPayment.TLateFeePaid, 0);
			dAdjOwed = Math.Max(cAdj.GetTotalAdj - cPayment.TAdjFeePaid, 0);

			cFormat.DataFormat = "Currency";
			cFormat.DataIn = cPayment.AmtPastDue.ToString();
			txtAmtPastDue.Text = cFormat.DataOut;
			cFormat.DataIn = dInterestDue.ToString();
			txtInterestDue.Text = cFormat.DataOut;
			cFormat.DataFormat = "Date";
			cFormat.DataIn = cPayment.NextPayment.ToString();
			txtNextPayment.Text = cFormat.DataOut;

			// Setting the text fires txtAmtPaid_TextChanged, so the owed totals above must already
			// be set when this runs; with nothing past due the field stays empty.
			if (cPayment.AmtPastDue > 0)
			{
				txtAmtPaid.Text = Math.Round(cPayment.AmtPastDue, 2).ToString("0.00");
			}

			cPayment = null;
			cFees = null;
			cAdj = null;
			cFormat = null;
		}

		/// <summary>
		/// Splits the amount paid: interest due first, then late fees, then adjustments, then
		/// principal.
		/// </summary>
		private void SplitPayment(double dAmtPaid)
		{
			// Example: paying 100 with 30 interest, 25 late fees and 10 adjustments owed gives 30,
			// 25, 10 and 35 principal; paying 20 gives 20 to interest and 0 to the rest.
			double dRest = dAmtPaid;

			// Max with zero keeps a share at 0 when the remainder is negative, and subtracting the
			// rounded shares keeps the four parts adding up to the amount paid to the cent.
			dInterestPaid = Math.Round(Math.Max(Math.Min(dRest, dInterestDue), 0), 2);
			dRest = dRest - dInterestPaid;
			dLateFeePaid = Math.Round(Math.Max(Math.Min(dRest, dLateFeesOwed), 0), 2);
			dRest = dRest - dLateFeePaid;
			dAdjFeePaid = Math.Round(Math.Max(Math.Min(dRest, dAdjOwed), 0), 2);
			dRest = dRest - dAdjFeePaid;
			// Principal is not capped, so it takes whatever is left after the three owed items.
			dPrincipalPaid = Math.Round(dRest, 2);

			txtInterestPaid.Text = dInterestPaid.ToString("0.00");
			txtLateFeePaid.Text = dLateFeePaid.ToString("0.00");
			txtAdjFeePaid.Text = dAdjFeePaid.ToString("0.00");
			txtPrincipalPaid.Text = dPrincipalPaid.ToString("0.00");
		}

		private void txtAmtPaid_TextChanged(object sender, EventArgs e)
		{
			double dAmtPaid = 0;
			// Text that does not parse leaves the amount at 0, so every share shows 0.00 while the
			// field is empty or invalid.
			double.TryParse(txtAmtPaid.Text, NumberStyles.Currency, CultureInfo.CurrentCulture, out dAmtPaid);
			SplitPayment(dAmtPaid);
		}

		private void cmdSave_Click(object sender, EventArgs e)
		{
			double dAmtPaid = 0;
			// Empty, invalid, zero or negative amounts are refused before anything is written.
			if (!double.TryParse(txtAmtPaid.Text, NumberStyles.Currency, CultureInfo.CurrentCulture, out dAmtPaid) || dAmtPaid <= 0)
			{
				MessageBox.Show("You must enter the amount paid before saving the payment.");
				return;
			}
			// Splitting again makes the saved shares match the amount just parsed.
			SplitPayment(dAmtPaid);

			CalvaLia.csPayments cPayment = new csPayments();
			cPayment.AcctID = lAcctID;
			cPayment.UserRecNum = iPaymentNo;
			// Only the date part of the picker is stored.
			cPayment.DatePaid = dtDatePaid.Value.Date;
			cPayment.ReceiptNo = txtReceiptNo.Text;
			cPayment.CheckNo = txtCheckNo.Text;
			cPayment.Method = cboMethod.Text;
			cPayment.AmtPaid = dAmtPaid;
			cPayment.PrincipalPaid = dPrincipalPaid;
			cPayment.InterestPaid = dInterestPaid;
			cPayment.LateFeePaid = dLateFeePaid;
			cPayment.AdjFeePaid = dAdjFeePaid;
			cPayment.InsertPayment();

			// An empty ErrorReturn means the insert worked; on error the window stays open with
			// its entries so the user can try again.
			if (cPayment.ErrorReturn == "")
			{
				// Refreshes the payment grid, the paid and remaining totals and the payoff.
				frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
				// Reading this property does the reload; the string it returns is not used.
				string sRefresh = fAcctDetail.LoadPaymentTotals;
				this.Close();
			}
			else
			{
				MessageBox.Show(cPayment.ErrorReturn);
			}
			cPayment = null;
		}

		private void cmdCancel_Click(object sender, EventArgs e)
		{
			this.Close();
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Lays out one caption and its field on a row; the account dialogs share it.
		/// </summary>
		internal static void PlaceField(Control parent, Label lbl, string sCaption, Control ctl, string sName, int iTop, int iTabIndex)
		{
			// The label sits 3 pixels below the top of its 20-pixel field so the text lines up,
			// and rows 25 apart do not overlap. The label's name is "lbl" plus sName, so
			// "txtAmtPastDue" gives "lbltxtAmtPastDue".
			lbl.Location = new System.Drawing.Point(10, iTop + 3);
			lbl.Name = "lbl" + sName;
			lbl.Size = new System.Drawing.Size(110, 16);
			lbl.Text = sCaption;
			ctl.Location = new System.Drawing.Point(125, iTop);
			ctl.Name = sName;
			ctl.Size = new System.Drawing.Size(160, 20);
			ctl.TabIndex = iTabIndex;
			parent.Controls.Add(lbl);
			parent.Controls.Add(ctl);
		}

		/// <summary>
		/// Lays out one button with its image and click handler; the account dialogs share it.
		/// </summary>
		internal static void PlaceButton(Control parent, Button b, string sName, string sText, System.Drawing.Image img, int iLeft, int iTop, int iTabIndex, EventHandler click)
		{
			// Buttons are 140 by 40, so Save at left 12 and Cancel at 172 leave a 20-pixel gap.
			b.Image = img;
			b.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			b.Location = new System.Drawing.Point(iLeft, iTop);
			b.Name = sName;
			b.Size = new System.Drawing.Size(140, 40);
			b.TabIndex = iTabIndex;
			b.Text = sText;
			b.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			b.Click += click;
			parent.Controls.Add(b);
		}

		/// <summary>
		/// Builds the window from top to bottom. Tab indexes count from 0 within each group box,
		/// and the buttons take 2 and 3 after the two groups. The TextChanged handler is attached
		/// here, before LoadAmountsOwed sets the amount paid.
		/// </summary>
		private void InitializeComponent()
		{
			this.grpOwed = new System.Windows.Forms.GroupBox();
			this.lblAmtPastDue = new System.Windows.Forms.Label();
			this.txtAmtPastDue = new System.Windows.Forms.TextBox();
			this.lblInterestDue = new System.Windows.Forms.Label();
			this.txtInterestDue = new System.Windows.Forms.TextBox();
			this.lblNextPayment = new System.Windows.Forms.Label();
			this.txtNextPayment = new System.Windows.Forms.TextBox();
			this.grpPayment = new System.Windows.Forms.GroupBox();
			this.lblDatePaid = new System.Windows.Forms.Label();
			this.dtDatePaid = new System.Windows.Forms.DateTimePicker();
			this.lblReceiptNo = new System.Windows.Forms.Label();
			this.txtReceiptNo = new System.Windows.Forms.TextBox();
			this.lblCheckNo = new System.Windows.Forms.Label();
			this.txtCheckNo = new System.Windows.Forms.TextBox();
			this.lblMethod = new System.Windows.Forms.Label();
			this.cboMethod = new System.Windows.Forms.ComboBox();
			this.lblAmtPaid = new System.Windows.Forms.Label();
			this.txtAmtPaid = new System.Windows.Forms.TextBox();
			this.lblPrincipalPaid = new System.Windows.Forms.Label();
			this.txtPrincipalPaid = new System.Windows.Forms.TextBox();
			this.lblInterestPaid = new System.Windows.Forms.Label();
			this.txtInterestPaid = new System.Windows.Forms.TextBox();
			this.lblLateFeePaid = new System.Windows.Forms.Label();
			this.txtLateFeePaid = new System.Windows.Forms.TextBox();
			this.lblAdjFeePaid = new System.Windows.Forms.Label();
			this.txtAdjFeePaid = new System.Windows.Forms.TextBox();
			this.cmdSave = new System.Windows.Forms.Button();
			this.cmdCancel = new System.Windows.Forms.Button();
			this.grpOwed.SuspendLayout();
			this.grpPayment.SuspendLayout();
			this.SuspendLayout();
			// 
			// grpOwed
			// 
			this.grpOwed.Location = new System.Drawing.Point(12, 8);
			this.grpOwed.Name = "grpOwed";
			this.grpOwed.Size = new System.Drawing.Size(300, 100);
			this.grpOwed.TabIndex = 0;
			this.grpOwed.TabStop = false;
			this.grpOwed.Text = "Account Owes";
			PlaceField(this.grpOwed, this.lblAmtPastDue, "Amount Past Due", this.txtAmtPastDue, "txtAmtPastDue", 20, 0);
			PlaceField(this.grpOwed, this.lblInterestDue, "Interest Due", this.txtInterestDue, "txtInterestDue", 45, 1);
			PlaceField(this.grpOwed, this.lblNextPayment, "Next Payment Due", this.txtNextPayment, "txtNextPayment", 70, 2);
			this.txtAmtPastDue.ReadOnly = true;
			this.txtInterestDue.ReadOnly = true;
			this.txtNextPayment.ReadOnly = true;
			// 
			// grpPayment
			// 
			this.grpPayment.Location = new System.Drawing.Point(12, 114);
			this.grpPayment.Name = "grpPayment";
			this.grpPayment.Size = new System.Drawing.Size(300, 250);
			this.grpPayment.TabIndex = 1;
			this.grpPayment.TabStop = false;
			this.grpPayment.Text = "Payment";
			PlaceField(this.grpPayment, this.lblDatePaid, "Date Paid", this.dtDatePaid, "dtDatePaid", 20, 0);
			this.dtDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			PlaceField(this.grpPayment, this.lblReceiptNo, "Receipt No", this.txtReceiptNo, "txtReceiptNo", 45, 1);
			PlaceField(this.grpPayment, this.lblCheckNo, "Check No", this.txtCheckNo, "txtCheckNo", 70, 2);
			PlaceField(this.grpPayment, this.lblMethod, "Method", this.cboMethod, "cboMethod", 95, 3);
			this.cboMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			PlaceField(this.grpPayment, this.lblAmtPaid, "Amount Paid", this.txtAmtPaid, "txtAmtPaid", 120, 4);
			this.txtAmtPaid.TextChanged += new System.EventHandler(this.txtAmtPaid_TextChanged);
			PlaceField(this.grpPayment, this.lblInterestPaid, "Interest Paid", this.txtInterestPaid, "txtInterestPaid", 145, 5);
			PlaceField(this.grpPayment, this.lblLateFeePaid, "Late Fees Paid", this.txtLateFeePaid, "txtLateFeePaid", 170, 6);
			PlaceField(this.grpPayment, this.lblAdjFeePaid, "Adjustments Paid", this.txtAdjFeePaid, "txtAdjFeePaid", 195, 7);
			PlaceField(this.grpPayment, this.lblPrincipalPaid, "Principal Paid", this.txtPrincipalPaid, "txtPrincipalPaid", 220, 8);
			this.txtInterestPaid.ReadOnly = true;
			this.txtLateFeePaid.ReadOnly = true;
			this.txtAdjFeePaid.ReadOnly = true;
			this.txtPrincipalPaid.ReadOnly = true;
			PlaceButton(this, this.cmdSave, "cmdSave", "Save Payment", TELTETOR.Properties.Resources.drive_disk, 12, 372, 2, new System.EventHandler(this.cmdSave_Click));
			PlaceButton(this, this.cmdCancel, "cmdCancel", "Cancel", TELTETOR.Properties.Resources.Log_Off, 172, 372, 3, new System.EventHandler(this.cmdCancel_Click));
			// 
			// frmPayment
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(324, 422);
			this.Controls.Add(this.grpOwed);
			this.Controls.Add(this.grpPayment);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmPayment";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Add Payment";
			this.grpOwed.ResumeLayout(false);
			this.grpPayment.ResumeLayout(false);
			this.ResumeLayout(false);
		}
	}
}
