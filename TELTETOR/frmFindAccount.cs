/*
 * Searches accounts and opens the picked one inside the same main window. The constructor binds
 * the status list and runs a first search. The Search button, and Enter through AcceptButton, lead
 * into GetSearchResults, which rebinds the grid. A static field holds the latest instance so other
 * forms can find it through IsOpen, and OnClosed clears it. Opening an account reads the hidden ID
 * from the selected grid row.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using CalvaLia;

namespace TELTETOR
{
	/// <summary>
	/// Account search, opened inside the main window. Lists the accounts of one status whose
	/// buyer last name, co-buyer last name or account number holds the search text; a pick opens
	/// the account detail, and New Account opens frmNewAccount, which refreshes this list through
	/// GetAccounts when it saves.
	/// </summary>
	public class frmFindAccount : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components = null;
		private Label lblSearchText;
		internal TextBox txtSearchText;
		private GroupBox grpSearchBy;
		internal RadioButton optBuyLastName;
		internal RadioButton optCoBuyLastName;
		internal RadioButton optAcctNumber;
		private Label lblStatus;
		internal ComboBox cboStatus;
		internal Button cmdSearch;
		internal UltraGrid ugAccounts;
		internal Button cmdOpenAccount;
		internal Button cmdNewAccount;

		/// <summary>
		/// The last instance made by GetChildInstance, or null once that instance closes; one value
		/// shared by all instances.
		/// </summary>
		static frmFindAccount m_Childform;

		public frmFindAccount()
		{
			InitializeComponent();

			CalvaLia.csAcctStatus cStatus = new csAcctStatus();
			cStatus.LoadStatusAll();
			// The status table must have an "Account Status" column to show and an "AcctStatusID"
			// column, whose value becomes the search's LimitTo.
			cboStatus.DisplayMember = "Account Status";
			cboStatus.ValueMember = "AcctStatusID";
			cboStatus.DataSource = cStatus.DataOut;
			cStatus = null;

			// The returned message is dropped; the getter is read only to run a first search with
			// the default option and whatever status the bound list selects.
			string sAccounts = this.GetAccounts;
		}

		/// <summary>
		/// Tell's other forms about this one
		/// </summary>
		public static frmFindAccount IsOpen()
		{
			return m_Childform;
		}

		/// <summary>
		/// Creates the search form that frmMain shows inside itself.
		/// </summary>
		public static frmFindAccount GetChildInstance()
		{
			// Each call builds a new form and replaces the tracked one, so IsOpen reports the
			// latest.
			m_Childform = new frmFindAccount();

			return m_Childform;
		}

		/// <summary>
		/// A closed search is no longer the open instance.
		/// </summary>
		protected override void OnClosed(EventArgs e)
		{
			// Only the tracked instance clears the field, so an older form closing does not hide a
			// newer one.
			if (m_Childform == this)
			{
				m_Childform = null;
			}
			base.OnClosed(e);
		}

		/// <summary>
		/// Runs the search again with what the form holds and returns the text shown to the user.
		/// </summary>
		public string GetAccounts
		{
			get
			{
				// The search reads the current text, option and status, so the result follows
				// whatever the user left in the form.
				GetSearchResults();
				return "Account List Update Complete";
			}
		}

		private void GetSearchResults()
		{
			// With no status selected, for example when the status list came back empty, no search
			// runs and the grid keeps its rows.
			if (cboStatus.SelectedValue == null)
			{
				return;
			}

			CalvaLia.csAcctSearch cSearch = new csAcctSearch();
			cSearch.SearchText = txtSearchText.Text;
			// The options are checked in this order, and when neither of these two is checked the
			// buyer last name is used.
			if (optCoBuyLastName.Checked)
			{
				cSearch.SearchBy = "CoBuyLastName";
			}
			else if (optAcctNumber.Checked)
			{
				cSearch.SearchBy = "AcctNumber";
			}
			else
			{
				cSearch.SearchBy = "BuyLastName";
			}
			cSearch.LimitTo = cboStatus.SelectedValue.ToString();
			cSearch.GetSearchResults();

			// An empty ErrorReturn means success; any other text is shown and the grid keeps its
			// previous rows.
			if (cSearch.ErrorReturn == "")
			{
				ugAccounts.DataSource = cSearch.DataOut;
			}
			else
			{
				MessageBox.Show(cSearch.ErrorReturn);
			}
			cSearch = null;
		}

		/// <summary>
		/// Opens the picked account inside the main window; an account already open is closed
		/// first, as frmMain does with this form.
		/// </summary>
		private void OpenAccount()
		{
			if (ugAccounts.Selected.Rows.Count == 0)
			{
				MessageBox.Show("You must first select an account before opening it.");
				return;
			}

			// Cell 0 holds the hidden AcctID.
			long lAcctID = Convert.ToInt64(ugAccounts.Selected.Rows[0].Cells[0].Text);

			// Only one account detail is open at a time: the open one is closed before the picked
			// one is created.
			Form AcctDetail = frmAcctDetail.IsOpen();
			if (AcctDetail != null)
			{
				AcctDetail.Close();
				AcctDetail = null;
			}
			AcctDetail = frmAcctDetail.GetChildInstance(lAcctID);
			// The detail joins the same MDI parent as this search form.
			AcctDetail.MdiParent = this.MdiParent;
			AcctDetail.Show();
		}

		private void cmdSearch_Click(object sender, EventArgs e)
		{
			GetSearchResults();
		}

		private void cmdOpenAccount_Click(object sender, EventArgs e)
		{
			OpenAccount();
		}

		private void ugAccounts_DoubleClick(object sender, EventArgs e)
		{
			OpenAccount();
		}

		private void cmdNewAccount_Click(object sender, EventArgs e)
		{
			System.Windows.Forms.Form frmChild = new frmNewAccount(this);
			frmChild.ShowDialog();
		}

		private void ugAccounts_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			// Single row selection keeps Selected.Rows[0] the only pick, and column 0, the ID read
			// by OpenAccount, is hidden.
			e.Layout.Override.SelectTypeRow = SelectType.Single;
			e.Layout.Override.CellClickAction = CellClickAction.RowSelect;
			e.Layout.Bands[0].Columns[0].Hidden = true;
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
			this.lblSearchText = new System.Windows.Forms.Label();
			this.txtSearchText = new System.Windows.Forms.TextBox();
			this.grpSearchBy = new System.Windows.Forms.GroupBox();
			this.optBuyLastName = new System.Windows.Forms.RadioButton();
			this.optCoBuyLastName = new System.Windows.Forms.RadioButton();
			this.optAcctNumber = new System.Windows.Forms.RadioButton();
			this.lblStatus = new System.Windows.Forms.Label();
			this.cboStatus = new System.Windows.Forms.ComboBox();
			this.cmdSearch = new System.Windows.Forms.Button();
			this.ugAccounts = new Infragistics.Win.UltraWinGrid.UltraGrid();
			this.cmdOpenAccount = new System.Windows.Forms.Button();
			this.cmdNewAccount = new System.Windows.Forms.Button();
			this.grpSearchBy.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.ugAccounts)).BeginInit();
			this.SuspendLayout();
			// 
			// lblSearchText
			// 
			this.lblSearchText.Location = new System.Drawing.Point(12, 15);
			this.lblSearchText.Name = "lblSearchText";
			this.lblSearchText.Size = new System.Drawing.Size(80, 16);
			this.lblSearchText.Text = "Search For";
			// 
			// txtSearchText
			// 
			this.txtSearchText.Location = new System.Drawing.Point(95, 12);
			this.txtSearchText.Name = "txtSearchText";
			this.txtSearchText.Size = new System.Drawing.Size(200, 20);
			this.txtSearchText.TabIndex = 0;
			// 
			// grpSearchBy
			// 
			this.grpSearchBy.Controls.Add(this.optBuyLastName);
			this.grpSearchBy.Controls.Add(this.optCoBuyLastName);
			this.grpSearchBy.Controls.Add(this.optAcctNumber);
			this.grpSearchBy.Location = new System.Drawing.Point(12, 40);
			this.grpSearchBy.Name = "grpSearchBy";
			this.grpSearchBy.Size = new System.Drawing.Size(430, 45);
			this.grpSearchBy.TabIndex = 1;
			this.grpSearchBy.TabStop = false;
			this.grpSearchBy.Text = "Search By";
			this.optBuyLastName.Checked = true;
			this.optBuyLastName.Location = new System.Drawing.Point(10, 17);
			this.optBuyLastName.Name = "optBuyLastName";
			this.optBuyLastName.Size = new System.Drawing.Size(130, 20);
			this.optBuyLastName.TabIndex = 0;
			this.optBuyLastName.Text = "Buyer Last Name";
			this.optCoBuyLastName.Location = new System.Drawing.Point(145, 17);
			this.optCoBuyLastName.Name = "optCoBuyLastName";
			this.optCoBuyLastName.Size = new System.Drawing.Size(145, 20);
			this.optCoBuyLastName.TabIndex = 1;
			this.optCoBuyLastName.Text = "Co-Buyer Last Name";
			this.optAcctNumber.Location = new System.Drawing.Point(295, 17);
			this.optAcctNumber.Name = "optAcctNumber";
			this.optAcctNumber.Size = new System.Drawing.Size(125, 20);
			this.optAcctNumber.TabIndex = 2;
			this.optAcctNumber.Text = "Account Number";
			// 
			// lblStatus
			// 
			this.lblStatus.Location = new System.Drawing.Point(310, 15);
			this.lblStatus.Name = "lblStatus";
			this.lblStatus.Size = new System.Drawing.Size(45, 16);
			this.lblStatus.Text = "Status";
			// 
			// cboStatus
			// 
			this.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cboStatus.Location = new System.Drawing.Point(357, 12);
			this.cboStatus.Name = "cboStatus";
			this.cboStatus.Size = new System.Drawing.Size(140, 21);
			this.cboStatus.TabIndex = 2;
			// 
			// cmdSearch
			// 
			this.cmdSearch.Image = TELTETOR.Properties.Resources.find;
			this.cmdSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdSearch.Location = new System.Drawing.Point(455, 45);
			this.cmdSearch.Name = "cmdSearch";
			this.cmdSearch.Size = new System.Drawing.Size(100, 35);
			this.cmdSearch.TabIndex = 3;
			this.cmdSearch.Text = "Search";
			this.cmdSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdSearch.Click += new System.EventHandler(this.cmdSearch_Click);
			// 
			// ugAccounts
			// 
			this.ugAccounts.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right)));
			this.ugAccounts.Location = new System.Drawing.Point(12, 95);
			this.ugAccounts.Name = "ugAccounts";
			this.ugAccounts.Size = new System.Drawing.Size(656, 390);
			this.ugAccounts.TabIndex = 4;
			this.ugAccounts.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ugAccounts_InitializeLayout);
			this.ugAccounts.DoubleClick += new System.EventHandler(this.ugAccounts_DoubleClick);
			// 
			// cmdOpenAccount
			// 
			this.cmdOpenAccount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
			this.cmdOpenAccount.Image = TELTETOR.Properties.Resources.folder_find;
			this.cmdOpenAccount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdOpenAccount.Location = new System.Drawing.Point(12, 495);
			this.cmdOpenAccount.Name = "cmdOpenAccount";
			this.cmdOpenAccount.Size = new System.Drawing.Size(140, 40);
			this.cmdOpenAccount.TabIndex = 5;
			this.cmdOpenAccount.Text = "Open Account";
			this.cmdOpenAccount.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdOpenAccount.Click += new System.EventHandler(this.cmdOpenAccount_Click);
			// 
			// cmdNewAccount
			// 
			this.cmdNewAccount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
			this.cmdNewAccount.Image = TELTETOR.Properties.Resources.folder_documents;
			this.cmdNewAccount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdNewAccount.Location = new System.Drawing.Point(165, 495);
			this.cmdNewAccount.Name = "cmdNewAccount";
			this.cmdNewAccount.Size = new System.Drawing.Size(140, 40);
			this.cmdNewAccount.TabIndex = 6;
			this.cmdNewAccount.Text = "New Account";
			this.cmdNewAccount.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdNewAccount.Click += new System.EventHandler(this.cmdNewAccount_Click);
			// 
			// frmFindAccount
			// 
			this.AcceptButton = this.cmdSearch;
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(680, 545);
			this.Controls.Add(this.lblSearchText);
			this.Controls.Add(this.txtSearchText);
			this.Controls.Add(this.lblStatus);
			this.Controls.Add(this.cboStatus);
			this.Controls.Add(this.grpSearchBy);
			this.Controls.Add(this.cmdSearch);
			this.Controls.Add(this.ugAccounts);
			this.Controls.Add(this.cmdOpenAccount);
			this.Controls.Add(this.cmdNewAccount);
			this.Name = "frmFindAccount";
			this.Text = "BHPH Account Search";
			this.grpSearchBy.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.ugAccounts)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
