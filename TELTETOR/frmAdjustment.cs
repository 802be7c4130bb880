/*
 * Shows one account's adjustments in a grid with their total and edits them one at a time in the
 * fields below. The account ID is read from the opening frmAcctDetail once, in the constructor. A
 * click on a grid row loads that adjustment and puts its ID in lAcctAdjID, and New clears the
 * fields and the ID. Save inserts when the ID is 0 and updates otherwise. A successful Save or
 * Delete clears the fields, then reloads this grid and the account detail form.
 */
using System;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using CalvaLia;

namespace TELTETOR
{
	/// <summary>
	/// Lists, adds, changes and deletes the adjustments of the account of the frmAcctDetail that
	/// opens it. A click on a row loads it for change; New clears the fields for an added one.
	/// Each save or delete refreshes the account's totals.
	/// </summary>
	public class frmAdjustment : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components = null;
		internal UltraGrid ugAdjustments;
		private GroupBox grpAdjustment;
		private Label lblAdjDesc;
		internal TextBox txtAdjDesc;
		private Label lblAdjDTApplied;
		internal DateTimePicker dtAdjDTApplied;
		private Label lblAdjAmount;
		internal TextBox txtAdjAmount;
		private Label lblAdjRONumber;
		internal TextBox txtAdjRONumber;
		private Label lblAdjRefNumber;
		internal TextBox txtAdjRefNumber;
		private Label lblAdjPurchFrom;
		internal TextBox txtAdjPurchFrom;
		private Label lblAdjTotal;
		internal TextBox txtAdjTotal;
		internal Button cmdNew;
		internal Button cmdSave;
		internal Button cmdDelete;
		internal Button cmdClose;

		/// <summary>
		/// The opening form, kept as a Form and cast to frmAcctDetail wherever its members are
		/// needed.
		/// </summary>
		private Form AcctDetails;
		private long lAcctID;
		/// <summary>
		/// ID of the adjustment loaded from the grid. A value of 0 means none is loaded, so Save
		/// inserts and Delete refuses.
		/// </summary>
		private long lAcctAdjID;

		public frmAdjustment(Form f)
		{
			AcctDetails = f;
			InitializeComponent();

			// The caller must be a frmAcctDetail; the adjustments are its account's.
			lAcctID = ((frmAcctDetail)AcctDetails).AcctID;
			LoadAdjustments();
		}

		/// <summary>
		/// Rebinds the grid to all adjustments of lAcctID and shows their total as currency text.
		/// It runs from the constructor and after each successful save or delete.
		/// </summary>
		private void LoadAdjustments()
		{
			CalvaLia.csDataFormat cFormat = new csDataFormat();
			CalvaLia.csAdjustments cAdj = new csAdjustments();
			cAdj.AcctId = lAcctID;
			cAdj.SelectAllAdjustments();
			ugAdjustments.DataSource = cAdj.DataOut;

			cFormat.DataFormat = "Currency";
			cFormat.DataIn = cAdj.GetTotalAdj.ToString();
			txtAdjTotal.Text = cFormat.DataOut;
			cAdj = null;
			cFormat = null;
		}

		private void ClearFields()
		{
			// Resetting the ID here is what makes the next Save an insert.
			lAcctAdjID = 0;
			txtAdjDesc.Text = "";
			dtAdjDTApplied.Value = System.DateTime.Today;
			txtAdjAmount.Text = "";
			txtAdjRONumber.Text = "";
			txtAdjRefNumber.Text = "";
			txtAdjPurchFrom.Text = "";
		}

		private void ugAdjustments_Click(object sender, EventArgs e)
		{
			// A click that leaves no row selected, such as one on a header or an empty area, loads
			// nothing.
			if (ugAdjustments.Selected.Rows.Count == 0)
			{
				return;
			}
			CalvaLia.csAdjustments cAdj = new csAdjustments();
			// Cell 0 holds the hidden AcctAdjID.
			cAdj.AcctAdjID = Convert.ToInt64(ugAdjustments.Selected.Rows[0].Cells[0].Text);
			cAdj.SelectAdjustment();
			lAcctAdjID = cAdj.AcctAdjID;
			txtAdjDesc.Text = cAdj.AdjDesc;
			dtAdjDTApplied.Value = cAdj.AdjDTApplied;
			// Uses two decimals in the current culture, so 12.5 shows as "12.50" and parses back
			// the same way in cmdSave_Click.
			txtAdjAmount.Text = cAdj.AdjAmount.ToString("0.00");
			txtAdjRONumber.Text = cAdj.AdjRONumber;
			txtAdjRefNumber.Text = cAdj.AdjRefNumber;
			txtAdjPurchFrom.Text = cAdj.AdjPurchFrom;
			cAdj = null;
		}

		private void cmdNew_Click(object sender, EventArgs e)
		{
			ClearFields();
		}

		/// <summary>
		/// Adds the adjustment when none is loaded, otherwise changes the loaded one.
		/// </summary>
		private void cmdSave_Click(object sender, EventArgs e)
		{
			double dAmount = 0;
			// The Currency style lets the text carry the culture's currency symbol, group
			// separators or parentheses. In en-US, "$1,234.50" gives 1234.5 and "(25.00)" gives
			// -25. Blank or other text stops the save, while zero and negative amounts pass.
			if (!double.TryParse(txtAdjAmount.Text, NumberStyles.Currency, CultureInfo.CurrentCulture, out dAmount))
			{
				MessageBox.Show("You must enter the adjustment amount before saving it.");
				return;
			}

			CalvaLia.csAdjustments cAdj = new csAdjustments();
			cAdj.AcctAdjID = lAcctAdjID;
			cAdj.AcctId = lAcctID;
			cAdj.AdjDesc = txtAdjDesc.Text;
			// Date drops the picker's time of day.
			cAdj.AdjDTApplied = dtAdjDTApplied.Value.Date;
			cAdj.AdjAmount = dAmount;
			cAdj.AdjRONumber = txtAdjRONumber.Text;
			cAdj.AdjRefNumber = txtAdjRefNumber.Text;
			cAdj.AdjPurchFrom = txtAdjPurchFrom.Text;
			if (lAcctAdjID == 0)
			{
				cAdj.InsertAdjustment();
			}
			else
			{
				cAdj.UpdateAdjustment();
			}

			// An empty ErrorReturn marks success. The fields are cleared before the refresh, so a
			// further Save starts a new adjustment.
			if (cAdj.ErrorReturn == "")
			{
				ClearFields();
				RefreshAccount();
			}
			else
			{
				MessageBox.Show(cAdj.ErrorReturn);
			}
			cAdj = null;
		}

		private void cmdDelete_Click(object sender, EventArgs e)
		{
			if (lAcctAdjID == 0)
			{
				MessageBox.Show("You must first select an adjustment before deleting it.");
				return;
			}
			CalvaLia.csAdjustments cAdj = new csAdjustments();
			cAdj.AcctAdjID = lAcctAdjID;
			cAdj.DeleteAdjustment();
			if (cAdj.ErrorReturn == "")
			{
				ClearFields();
				RefreshAccount();
			}
			else
			{
				MessageBox.Show(cAdj.ErrorReturn);
			}
			cAdj = null;
		}

		/// <summary>
		/// Reloads this list and the account detail, whose totals include the adjustments.
		/// </summary>
		private void RefreshAccount()
		{
			// This list reloads first, then the detail form.
			LoadAdjustments();
			frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
			string sRefresh = fAcctDetail.LoadAccount;
		}

		private void cmdClose_Click(object sender, EventArgs e)
		{
			this.Close();
		}

		private void ugAdjustments_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			// Single row selection makes Selected.Rows[0] the clicked row in ugAdjustments_Click.
			e.Layout.Override.SelectTypeRow = SelectType.Single;
			e.Layout.Override.CellClickAction = CellClickAction.RowSelect;
			// The ID column stays bound though hidden, because the click handler reads the ID from
			// it.
			e.Layout.Bands[0].Columns[0].Hidden = true;
			e.Layout.Bands[0].Columns[3].Format = "$#,##0.00";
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

		/// <summary>
		/// Builds the controls. Label and field pairs and the buttons are placed through static
		/// helpers on frmPayment, and the total's label and box are then moved right and made
		/// read-only.
		/// </summary>
		private void InitializeComponent()
		{
			this.ugAdjustments = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.grpAdjustment = new System.Windows.Forms.GroupBox();
			this.lblAdjDesc = new System.Windows.Forms.Label();
			this.txtAdjDesc = new System.Windows.Forms.TextBox();
			this.lblAdjDTApplied = new System.Windows.Forms.Label();
			this.dtAdjDTApplied = new System.Windows.Forms.DateTimePicker();
			this.lblAdjAmount = new System.Windows.Forms.Label();
			this.txtAdjAmount = new System.Windows.Forms.TextBox();
			this.lblAdjRONumber = new System.Windows.Forms.Label();
			this.txtAdjRONumber = new System.Windows.Forms.TextBox();
			this.lblAdjRefNumber = new System.Windows.Forms.Label();
			this.txtAdjRefNumber = new System.Windows.Forms.TextBox();
			this.lblAdjPurchFrom = new System.Windows.Forms.Label();
			this.txtAdjPurchFrom = new System.Windows.Forms.TextBox();
			this.lblAdjTotal = new System.Windows.Forms.Label();
			this.txtAdjTotal = new System.Windows.Forms.TextBox();
			this.cmdNew = new System.Windows.Forms.Button();
			this.cmdSave = new System.Windows.Forms.Button();
			this.cmdDelete = new System.Windows.Forms.Button();
			this.cmdClose = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.ugAdjustments)).BeginInit();
			this.grpAdjustment.SuspendLayout();
			this.SuspendLayout();
			// 
			// ugAdjustments
			// 
			this.ugAdjustments.Location = new System.Drawing.Point(12, 12);
			this.ugAdjustments.Name = "ugAdjustments";
			this.ugAdjustments.Size = new System.Drawing.Size(600, 180);
			this.ugAdjustments.TabIndex = 0;
			this.ugAdjustments.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ugAdjustments_InitializeLayout);
			this.ugAdjustments.Click += new System.EventHandler(this.ugAdjustments_Click);
			// 
			// grpAdjustment
			// 
			this.grpAdjustment.Location = new System.Drawing.Point(12, 200);
			this.grpAdjustment.Name = "grpAdjustment";
			this.grpAdjustment.Size = new System.Drawing.Size(300, 180);
			this.grpAdjustment.TabIndex = 1;
			this.grpAdjustment.TabStop = false;
			this.grpAdjustment.Text = "Adjustment";
			frmPayment.PlaceField(this.grpAdjustment, this.lblAdjDesc, "Description", this.txtAdjDesc, "txtAdjDesc", 20, 0);
			frmPayment.PlaceField(this.grpAdjustment, this.lblAdjDTApplied, "Date Applied", this.dtAdjDTApplied, "dtAdjDTApplied", 45, 1);
			this.dtAdjDTApplied.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			frmPayment.PlaceField(this.grpAdjustment, this.lblAdjAmount, "Amount", this.txtAdjAmount, "txtAdjAmount", 70, 2);
			frmPayment.PlaceField(this.grpAdjustment, this.lblAdjRONumber, "RO Number", this.txtAdjRONumber, "txtAdjRONumber", 95, 3);
			frmPayment.PlaceField(this.grpAdjustment, this.lblAdjRefNumber, "Reference Number", this.txtAdjRefNumber, "txtAdjRefNumber", 120, 4);
			frmPayment.PlaceField(this.grpAdjustment, this.lblAdjPurchFrom, "Purchased From", this.txtAdjPurchFrom, "txtAdjPurchFrom", 145, 5);
			// 
			// lblAdjTotal, txtAdjTotal
			// 
			frmPayment.PlaceField(this, this.lblAdjTotal, "Total Adjustments", this.txtAdjTotal, "txtAdjTotal", 200, 2);
			this.lblAdjTotal.Left = 330;
			this.txtAdjTotal.Left = 445;
			this.txtAdjTotal.ReadOnly = true;
			frmPayment.PlaceButton(this, this.cmdNew, "cmdNew", "New", TELTETOR.Properties.Resources.folder_documents, 330, 240, 3, new System.EventHandler(this.cmdNew_Click));
			frmPayment.PlaceButton(this, this.cmdSave, "cmdSave", "Save", TELTETOR.Properties.Resources.drive_disk, 472, 240, 4, new System.EventHandler(this.cmdSave_Click));
			frmPayment.PlaceButton(this, this.cmdDelete, "cmdDelete", "Delete", TELTETOR.Properties.Resources.delete, 330, 290, 5, new System.EventHandler(this.cmdDelete_Click));
			frmPayment.PlaceButton(this, this.cmdClose, "cmdClose", "Close", TELTETOR.Properties.Resources.Log_Off, 472, 290, 6, new System.EventHandler(this.cmdClose_Click));
			// 
			// frmAdjustment
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(624, 392);
			this.Controls.Add(this.ugAdjustments);
			this.Controls.Add(this.grpAdjustment);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmAdjustment";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Account Adjustments";
			((System.ComponentModel.ISupportInitialize)(this.ugAdjustments)).EndInit();
			this.grpAdjustment.ResumeLayout(false);
			this.ResumeLayout(false);
		}
	}
}
