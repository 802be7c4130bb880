/*
 * Keeps a grid of one account's late fees and one edit area in step. lAcctLateFeeID is the shared
 * state: zero means the fields describe a new fee, and any other value names the stored fee loaded
 * by a row click. Save and Delete each build a fresh data object from the fields. On success they
 * clear the fields and call RefreshAccount, which reloads the grid and total and then the owning
 * detail form.
 */
using System;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using CalvaLia;

namespace TELTETOR
{
	/// <summary>
	/// Lists, adds, changes and deletes the late fees of the account of the frmAcctDetail that
	/// opens it. A click on a row loads it for change; New clears the fields for an added one.
	/// Each save or delete refreshes the account's totals.
	/// </summary>
	public class frmLateFees : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components = null;
		internal UltraGrid ugLateFees;
		private GroupBox grpLateFee;
		private Label lblDTApplied;
		internal DateTimePicker dtDTApplied;
		private Label lblFeeAmount;
		internal TextBox txtFeeAmount;
		private Label lblFeesTotal;
		internal TextBox txtFeesTotal;
		internal Button cmdNew;
		internal Button cmdSave;
		internal Button cmdDelete;
		internal Button cmdClose;

		/// <summary>
		/// The opening form, cast to frmAcctDetail both to read AcctID and to reload it after a
		/// change.
		/// </summary>
		private Form AcctDetails;
		private long lAcctID;
		/// <summary>
		/// Zero while adding; otherwise the ID of the fee loaded from the grid.
		/// </summary>
		private long lAcctLateFeeID;

		public frmLateFees(Form f)
		{
			// Stored before the cast below reads it; a caller that is not a frmAcctDetail throws
			// InvalidCastException there.
			AcctDetails = f;
			InitializeComponent();

			// The caller must be a frmAcctDetail; the fees are its account's.
			lAcctID = ((frmAcctDetail)AcctDetails).AcctID;
			LoadLateFees();
		}

		private void LoadLateFees()
		{
			CalvaLia.csDataFormat cFormat = new csDataFormat();
			CalvaLia.csFees cFees = new csFees();
			cFees.AcctId = lAcctID;
			cFees.SelectAllFess();
			ugLateFees.DataSource = cFees.DataOut;

			cFormat.DataFormat = "Currency";
			// The total goes through its text form into csDataFormat, which returns it as currency
			// text for the read-only box.
			cFormat.DataIn = cFees.GetFeesTotal.ToString();
			txtFeesTotal.Text = cFormat.DataOut;
			cFees = null;
			cFormat = null;
		}

		private void ClearFields()
		{
			// Resetting the ID makes the next Save an insert.
			lAcctLateFeeID = 0;
			dtDTApplied.Value = System.DateTime.Today;
			txtFeeAmount.Text = "";
		}

		private void ugLateFees_Click(object sender, EventArgs e)
		{
			// A click that leaves no row selected changes nothing.
			if (ugLateFees.Selected.Rows.Count == 0)
			{
				return;
			}
			CalvaLia.csFees cFees = new csFees();
			// Cell 0 holds the hidden AcctLateFeeID.
			cFees.AcctLateFeeID = Convert.ToInt64(ugLateFees.Selected.Rows[0].Cells[0].Text);
			cFees.SelectFees();
			// The ID is taken back from the loaded record, so a later Save updates this fee and
			// Delete removes it.
			lAcctLateFeeID = cFees.AcctLateFeeID;
			dtDTApplied.Value = cFees.DTApplied;
			// Two decimals, so a fee of 25 shows as "25.00".
			txtFeeAmount.Text = cFees.FeeAmount.ToString("0.00");
			cFees = null;
		}

		private void cmdNew_Click(object sender, EventArgs e)
		{
			ClearFields();
		}

		/// <summary>
		/// Adds the fee when none is loaded, otherwise changes the loaded one.
		/// </summary>
		private void cmdSave_Click(object sender, EventArgs e)
		{
			double dAmount = 0;
			// Currency style in the current culture accepts a symbol and group separators; under
			// US settings "$1,025.50" parses to 1025.5. Empty or other text stops the save.
			if (!double.TryParse(txtFeeAmount.Text, NumberStyles.Currency, CultureInfo.CurrentCulture, out dAmount))
			{
				MessageBox.Show("You must enter the late fee amount before saving it.");
				return;
			}

			CalvaLia.csFees cFees = new csFees();
			cFees.AcctLateFeeID = lAcctLateFeeID;
			cFees.AcctId = lAcctID;
			// Only the date part is stored; the time of day is dropped.
			cFees.DTApplied = dtDTApplied.Value.Date;
			cFees.FeeAmount = dAmount;
			if (lAcctLateFeeID == 0)
			{
				cFees.InserFee();
			}
			else
			{
				cFees.UpdateFee();
			}

			if (cFees.ErrorReturn == "")
			{
				// Clearing first means a second Save adds a new fee instead of changing this one
				// again.
				ClearFields();
				RefreshAccount();
			}
			else
			{
				MessageBox.Show(cFees.ErrorReturn);
			}
			cFees = null;
		}

		private void cmdDelete_Click(object sender, EventArgs e)
		{
			// Delete works only on a fee loaded from the grid.
			if (lAcctLateFeeID == 0)
			{
				MessageBox.Show("You must first select a late fee before deleting it.");
				return;
			}
			CalvaLia.csFees cFees = new csFees();
			cFees.AcctLateFeeID = lAcctLateFeeID;
			cFees.DeleteFee();
			if (cFees.ErrorReturn == "")
			{
				ClearFields();
				RefreshAccount();
			}
			else
			{
				MessageBox.Show(cFees.ErrorReturn);
			}
			cFees = null;
		}

		/// <summary>
		/// Reloads this list and the account detail, whose totals include the late fees.
		/// </summary>
		private void RefreshAccount()
		{
			LoadLateFees();
			frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
			// The text is unused; reading LoadAccount reloads the detail form.
			string sRefresh = fAcctDetail.LoadAccount;
		}

		private void cmdClose_Click(object sender, EventArgs e)
		{
			this.Close();
		}

		private void ugLateFees_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = SelectType.Single;
			e.Layout.Override.CellClickAction = CellClickAction.RowSelect;
			e.Layout.Bands[0].Columns[0].Hidden = true;
			// Column 2 shows as dollars with grouping and two decimals.
			e.Layout.Bands[0].Columns[2].Format = "$#,##0.00";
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
			this.ugLateFees = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.grpLateFee = new System.Windows.Forms.GroupBox();
			this.lblDTApplied = new System.Windows.Forms.Label();
			this.dtDTApplied = new System.Windows.Forms.DateTimePicker();
			this.lblFeeAmount = new System.Windows.Forms.Label();
			this.txtFeeAmount = new System.Windows.Forms.TextBox();
			this.lblFeesTotal = new System.Windows.Forms.Label();
			this.txtFeesTotal = new System.Windows.Forms.TextBox();
			this.cmdNew = new System.Windows.Forms.Button();
			this.cmdSave = new System.Windows.Forms.Button();
			this.cmdDelete = new System.Windows.Forms.Button();
			this.cmdClose = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.ugLateFees)).BeginInit();
			this.grpLateFee.SuspendLayout();
			this.SuspendLayout();
			// 
			// ugLateFees
			// 
			this.ugLateFees.Location = new System.Drawing.Point(12, 12);
			this.ugLateFees.Name = "ugLateFees";
			this.ugLateFees.Size = new System.Drawing.Size(600, 180);
			this.ugLateFees.TabIndex = 0;
			this.ugLateFees.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ugLateFees_InitializeLayout);
			this.ugLateFees.Click += new System.EventHandler(this.ugLateFees_Click);
			// 
			// grpLateFee
			// 
			this.grpLateFee.Location = new System.Drawing.Point(12, 200);
			this.grpLateFee.Name = "grpLateFee";
			this.grpLateFee.Size = new System.Drawing.Size(300, 80);
			this.grpLateFee.TabIndex = 1;
			this.grpLateFee.TabStop = false;
			this.grpLateFee.Text = "Late Fee";
			frmPayment.PlaceField(this.grpLateFee, this.lblDTApplied, "Date Applied", this.dtDTApplied, "dtDTApplied", 20, 0);
			this.dtDTApplied.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			frmPayment.PlaceField(this.grpLateFee, this.lblFeeAmount, "Late Fee Amount", this.txtFeeAmount, "txtFeeAmount", 45, 1);
			// 
			// lblFeesTotal, txtFeesTotal
			// 
			frmPayment.PlaceField(this, this.lblFeesTotal, "Total Late Fees", this.txtFeesTotal, "txtFeesTotal", 200, 2);
			this.lblFeesTotal.Left = 330;
			this.txtFeesTotal.Left = 445;
			this.txtFeesTotal.ReadOnly = true;
			frmPayment.PlaceButton(this, this.cmdNew, "cmdNew", "New", TELTETOR.Properties.Resources.folder_documents, 12, 290, 3, new System.EventHandler(this.cmdNew_Click));
			frmPayment.PlaceButton(this, this.cmdSave, "cmdSave", "Save", TELTETOR.Properties.Resources.drive_disk, 164, 290, 4, new System.EventHandler(this.cmdSave_Click));
			frmPayment.PlaceButton(this, this.cmdDelete, "cmdDelete", "Delete", TELTETOR.Properties.Resources.delete, 316, 290, 5, new System.EventHandler(this.cmdDelete_Click));
			frmPayment.PlaceButton(this, this.cmdClose, "cmdClose", "Close", TELTETOR.Properties.Resources.Log_Off, 472, 290, 6, new System.EventHandler(this.cmdClose_Click));
			// 
			// frmLateFees
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(624, 342);
			this.Controls.Add(this.ugLateFees);
			this.Controls.Add(this.grpLateFee);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmLateFees";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Account Late Fees";
			((System.ComponentModel.ISupportInitialize)(this.ugLateFees)).EndInit();
			this.grpLateFee.ResumeLayout(false);
			this.ResumeLayout(false);
		}
	}
}
