/*
 * Loads every account status into a drop-down whose values are AcctStatusID, preselects the
 * caller's current id, and on Save writes the chosen id straight into the calling detail form
 * before closing. Cancel closes without writing anything back.
 */
using System;
using System.Windows.Forms;
using CalvaLia;

namespace TELTETOR
{
	/// <summary>
	/// Picks the account's status from tblAcctStatus. Save hands the pick to the account detail
	/// form as its AcctStatusID and closes with OK; that form then saves it (UpdateAcctStatus) and
	/// shows it in its header.
	/// </summary>
	public class frmStatus : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components = null;
		private Label lblStatus;
		internal ComboBox cboStatus;
		internal Button cmdSave;
		internal Button cmdCancel;

		private Form AcctDetails;

		public frmStatus(Form f)
		{
			AcctDetails = f;
			InitializeComponent();

			CalvaLia.csAcctStatus cStatus = new csAcctStatus();
			cStatus.LoadStatusAll();
			// Display and value columns are set before DataSource so the binding picks them up
			// when the list attaches.
			cboStatus.DisplayMember = "Account Status";
			cboStatus.ValueMember = "AcctStatusID";
			cboStatus.DataSource = cStatus.DataOut;
			cStatus = null;

			// The caller must be a frmAcctDetail; its current status is preselected.
			frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
			// This runs after binding, so the id can match a loaded row.
			cboStatus.SelectedValue = fAcctDetail.AcctStatusID;
		}

		private void cmdSave_Click(object sender, EventArgs e)
		{
			if (cboStatus.SelectedValue == null)
			{
				MessageBox.Show("You must first select a status before saving it.");
				return;
			}
			frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
			// The id goes through its string form, so a bound value of 3 becomes "3" and then 3L.
			fAcctDetail.AcctStatusID = Convert.ToInt64(cboStatus.SelectedValue.ToString());
			this.DialogResult = DialogResult.OK;
			this.Close();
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

		private void InitializeComponent()
		{
			this.lblStatus = new System.Windows.Forms.Label();
			this.cboStatus = new System.Windows.Forms.ComboBox();
			this.cmdSave = new System.Windows.Forms.Button();
			this.cmdCancel = new System.Windows.Forms.Button();
			this.SuspendLayout();
			// 
			// lblStatus
			// 
			this.lblStatus.Location = new System.Drawing.Point(12, 15);
			this.lblStatus.Name = "lblStatus";
			this.lblStatus.Size = new System.Drawing.Size(100, 16);
			this.lblStatus.Text = "Account Status";
			// 
			// cboStatus
			// 
			this.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cboStatus.Location = new System.Drawing.Point(115, 12);
			this.cboStatus.Name = "cboStatus";
			this.cboStatus.Size = new System.Drawing.Size(170, 21);
			this.cboStatus.TabIndex = 0;
			// 
			// cmdSave
			// 
			this.cmdSave.Image = TELTETOR.Properties.Resources.drive_disk;
			this.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdSave.Location = new System.Drawing.Point(12, 50);
			this.cmdSave.Name = "cmdSave";
			this.cmdSave.Size = new System.Drawing.Size(130, 40);
			this.cmdSave.TabIndex = 1;
			this.cmdSave.Text = "Save Status";
			this.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdSave.Click += new System.EventHandler(this.cmdSave_Click);
			// 
			// cmdCancel
			// 
			this.cmdCancel.Image = TELTETOR.Properties.Resources.Log_Off;
			this.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdCancel.Location = new System.Drawing.Point(155, 50);
			this.cmdCancel.Name = "cmdCancel";
			this.cmdCancel.Size = new System.Drawing.Size(130, 40);
			this.cmdCancel.TabIndex = 2;
			this.cmdCancel.Text = "Cancel";
			this.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdCancel.Click += new System.EventHandler(this.cmdCancel_Click);
			// 
			// frmStatus
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(300, 102);
			this.Controls.Add(this.lblStatus);
			this.Controls.Add(this.cboStatus);
			this.Controls.Add(this.cmdSave);
			this.Controls.Add(this.cmdCancel);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "frmStatus";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Account Status";
			this.ResumeLayout(false);
		}
	}
}
