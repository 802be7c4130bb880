/*
 * Shows one account's deferred-down schedule and its deferred payments with their total, and adds
 * new payments. The account ID is read from the opening frmAcctDetail once. The schedule loads
 * only in the constructor, while the payments grid and total reload after each payment is added. A
 * successful add clears the reference and amount, keeps the date, and reloads the account detail
 * form.
 */
using System;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using CalvaLia;

namespace TELTETOR
{
	/// <summary>
	/// Takes deferred (pickup) payments on the account of the frmAcctDetail that opens it, shown
	/// beside the account's deferred-down schedule. Each payment taken refreshes the account's
	/// pickup totals.
	/// </summary>
	public class frmDeferred : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components = null;
		private Label lblDeferredDown;
		internal UltraGrid ugDeferredDown;
		private Label lblDefPayments;
		internal UltraGrid ugDefPayments;
		private GroupBox grpDefPayment;
		private Label lblDefDTApplied;
		internal DateTimePicker dtDefDTApplied;
		private Label lblDefRefNumber;
		internal TextBox txtDefRefNumber;
		private Label lblDefAmount;
		internal TextBox txtDefAmount;
		private Label lblDefPayTotal;
		internal TextBox txtDefPayTotal;
		internal Button cmdAddPayment;
		internal Button cmdClose;

		private Form AcctDetails;
		/// <summary>
		/// Set at construction; every load and insert here uses it.
		/// </summary>
		private long lAcctID;

		public frmDeferred(Form f)
		{
			AcctDetails = f;
			InitializeComponent();

			// The caller must be a frmAcctDetail; the payments are its account's.
			lAcctID = ((frmAcctDetail)AcctDetails).AcctID;

			CalvaLia.csDeferred cDeferred = new csDeferred();
			cDeferred.AcctID = lAcctID;
			cDeferred.SelectAllDeferredDownAcctID();
			ugDeferredDown.DataSource = cDeferred.DataOut;
			cDeferred = null;

			LoadDefPayments();
		}

		/// <summary>
		/// Rebinds the payments grid to lAcctID's payments and shows their total as currency text.
		/// </summary>
		private void LoadDefPayments()
		{
			CalvaLia.csDataFormat cFormat = new csDataFormat();
			CalvaLia.csDeferredPayments cDefPay = new csDeferredPayments();
			cDefPay.AcctId = lAcctID;
			cDefPay.SelectAllDefPayments();
			ugDefPayments.DataSource = cDefPay.DataOut;

			cFormat.DataFormat = "Currency";
			cFormat.DataIn = cDefPay.GetDefPayTotal.ToString();
			txtDefPayTotal.Text = cFormat.DataOut;
			cDefPay = null;
			cFormat = null;
		}

		private void cmdAddPayment_Click(object sender, EventArgs e)
		{
			double dAmount = 0;
			// Unlike adjustments, the amount must parse and be above zero. "$50.00" gives 50,
			// while "0", "-5" or blank text stop here.
			if (!double.TryParse(txtDefAmount.Text, NumberStyles.Currency, CultureInfo.CurrentCulture, out dAmount) || dAmount <= 0)
			{
				MessageBox.Show("You must enter the amount paid before saving the payment.");
				return;
			}

			CalvaLia.csDeferredPayments cDefPay = new csDeferredPayments();
			cDefPay.AcctId = lAcctID;
			// Only the day of the picker's value is stored.
			cDefPay.DefDTApplied = dtDefDTApplied.Value.Date;
			cDefPay.DefAmount = dAmount;
			// Each payment added here is stored with the status "OK".
			cDefPay.DefStatus = "OK";
			cDefPay.DefRefNumber = txtDefRefNumber.Text;
			cDefPay.InserDefPayment();

			// An empty ErrorReturn marks success. The pay date is left as it is for a next
			// payment.
			if (cDefPay.ErrorReturn == "")
			{
				txtDefRefNumber.Text = "";
				txtDefAmount.Text = "";
				LoadDefPayments();
				// The account's pickup paid and remaining totals include this payment.
				frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
				string sRefresh = fAcctDetail.LoadAccount;
			}
			else
			{
				MessageBox.Show(cDefPay.ErrorReturn);
			}
			cDefPay = null;
		}

		private void cmdClose_Click(object sender, EventArgs e)
		{
			this.Close();
		}

		private void ugDeferredDown_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			// Column 0 is hidden, and column 3 displays as currency.
			e.Layout.Bands[0].Columns[0].Hidden = true;
			e.Layout.Bands[0].Columns[3].Format = "$#,##0.00";
			e.Layout.AutoFitColumns = true;
		}

		private void ugDefPayments_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			// The first two columns are hidden, and column 4 displays as currency, so 1234.5 shows
			// as $1,234.50.
			e.Layout.Bands[0].Columns[0].Hidden = true;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.Bands[0].Columns[4].Format = "$#,##0.00";
			e.Layout.AutoFitColumns = true;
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

		private void InitializeComponent()
		{
			this.lblDeferredDown = new System.Windows.Forms.Label();
			this.ugDeferredDown = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.lblDefPayments = new System.Windows.Forms.Label();
			this.ugDefPayments = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.grpDefPayment = new System.Windows.Forms.GroupBox();
			this.lblDefDTApplied = new System.Windows.Forms.Label();
			this.dtDefDTApplied = new System.Windows.Forms.DateTimePicker();
			this.lblDefRefNumber = new System.Windows.Forms.Label();
			this.txtDefRefNumber = new System.Windows.Forms.TextBox();
			this.lblDefAmount = new System.Windows.Forms.Label();
			this.txtDefAmount = new System.Windows.Forms.TextBox();
			this.lblDefPayTotal = new System.Windows.Forms.Label();
			this.txtDefPayTotal = new System.Windows.Forms.TextBox();
			this.cmdAddPayment = new System.Windows.Forms.Button();
			this.cmdClose = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.ugDeferredDown)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.ugDefPayments)).BeginInit();
			this.grpDefPayment.SuspendLayout();
			this.SuspendLayout();
			// 
			// lblDeferredDown, ugDeferredDown
			// 
			this.lblDeferredDown.Location = new System.Drawing.Point(12, 8);
			this.lblDeferredDown.Name = "lblDeferredDown";
			this.lblDeferredDown.Size = new System.Drawing.Size(300, 16);
			this.lblDeferredDown.Text = "Deferred Down Schedule";
			this.ugDeferredDown.Location = new System.Drawing.Point(12, 26);
			this.ugDeferredDown.Name = "ugDeferredDown";
			this.ugDeferredDown.Size = new System.Drawing.Size(300, 200);
			this.ugDeferredDown.TabIndex = 0;
			this.ugDeferredDown.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ugDeferredDown_InitializeLayout);
			// 
			// lblDefPayments, ugDefPayments
			// 
			this.lblDefPayments.Location = new System.Drawing.Point(324, 8);
			this.lblDefPayments.Name = "lblDefPayments";
			this.lblDefPayments.Size = new System.Drawing.Size(300, 16);
			this.lblDefPayments.Text = "Deferred Payments";
			this.ugDefPayments.Location = new System.Drawing.Point(324, 26);
			this.ugDefPayments.Name = "ugDefPayments";
			this.ugDefPayments.Size = new System.Drawing.Size(300, 200);
			this.ugDefPayments.TabIndex = 1;
			this.ugDefPayments.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ugDefPayments_InitializeLayout);
			// 
			// grpDefPayment
			// 
			this.grpDefPayment.Location = new System.Drawing.Point(12, 235);
			this.grpDefPayment.Name = "grpDefPayment";
			this.grpDefPayment.Size = new System.Drawing.Size(300, 100);
			this.grpDefPayment.TabIndex = 2;
			this.grpDefPayment.TabStop = false;
			this.grpDefPayment.Text = "Deferred Payment";
			frmPayment.PlaceField(this.grpDefPayment, this.lblDefDTApplied, "Pay Date", this.dtDefDTApplied, "dtDefDTApplied", 20, 0);
			this.dtDefDTApplied.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			frmPayment.PlaceField(this.grpDefPayment, this.lblDefRefNumber, "Ref Number", this.txtDefRefNumber, "txtDefRefNumber", 45, 1);
			frmPayment.PlaceField(this.grpDefPayment, this.lblDefAmount, "Amount Paid", this.txtDefAmount, "txtDefAmount", 70, 2);
			// 
			// lblDefPayTotal, txtDefPayTotal
			// 
			frmPayment.PlaceField(this, this.lblDefPayTotal, "Total Paid", this.txtDefPayTotal, "txtDefPayTotal", 240, 3);
			this.lblDefPayTotal.Left = 330;
			this.txtDefPayTotal.Left = 445;
			this.txtDefPayTotal.ReadOnly = true;
			frmPayment.PlaceButton(this, this.cmdAddPayment, "cmdAddPayment", "Add Payment", TELTETOR.Properties.Resources.drive_disk, 330, 290, 4, new System.EventHandler(this.cmdAddPayment_Click));
			frmPayment.PlaceButton(this, this.cmdClose, "cmdClose", "Close", TELTETOR.Properties.Resources.Log_Off, 484, 290, 5, new System.EventHandler(this.cmdClose_Click));
			// 
			// frmDeferred
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(636, 345);
			this.Controls.Add(this.lblDeferredDown);
			this.Controls.Add(this.ugDeferredDown);
			this.Controls.Add(this.lblDefPayments);
			this.Controls.Add(this.ugDefPayments);
			this.Controls.Add(this.grpDefPayment);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmDeferred";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Deferred Payments";
			((System.ComponentModel.ISupportInitialize)(this.ugDeferredDown)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.ugDefPayments)).EndInit();
			this.grpDefPayment.ResumeLayout(false);
			this.ResumeLayout(false);
		}
	}
}
