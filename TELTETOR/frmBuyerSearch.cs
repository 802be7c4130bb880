/*
 * Searches customers by a chosen field and text, then hands the ID of the double-clicked customer
 * to the opening frmNewAccount. The search runs on the Search button or on Enter. Results fill the
 * grid, whose hidden first column holds the ID. The role set at construction decides which
 * property of the new account form receives the ID, and then this form closes.
 */
using System;
using System.Windows.Forms;

namespace TELTETOR
{
    /// <summary>
    /// Finds a customer for the new account form. The role, "Buyer" or "CoBuyer", decides
    /// whether a double-clicked customer goes back through BuyerID or CoBuyerID.
    /// </summary>
    public partial class frmBuyerSearch : System.Windows.Forms.Form
    {
        /// <summary>
        /// Compared exactly: only "Buyer" sets BuyerID, and any other value sets CoBuyerID.
        /// </summary>
        private string sRole;
        private Form NewAccount;

        public frmBuyerSearch(string role, Form f)
        {
            sRole = role;
            NewAccount = f;
            InitializeComponent();
            if (sRole == "CoBuyer") { this.Text = "Search Co-Buyer Database"; }
        }

        private void refreshdb()
        {
            CalvaLia.csBuyerSearch cBuyerDB = new CalvaLia.csBuyerSearch();
            cBuyerDB.SearchText = txtSearchText.Text;
            // The search field is the checked option's DataValue, a column name such as
            // "ContactLastName". The designer checks the first option, so one is checked from the
            // start.
            cBuyerDB.SearchBy = uosSearchBy.CheckedItem.DataValue.ToString();
            cBuyerDB.SearchBuyers();
            // On error the grid keeps its previous results.
            if (cBuyerDB.ErrorReturn == "")
                lvResults.DataSource = cBuyerDB.DataOut;
            else
                MessageBox.Show(cBuyerDB.ErrorReturn);
            cBuyerDB = null;
        }

        /// <summary>
        /// cmdOK is the form's AcceptButton, so Enter in the text box also searches.
        /// </summary>
        private void cmdOK_Click(object sender, EventArgs e)
        {
            refreshdb();
        }

        private void cmdCancel_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Column 0 holds the customer ID; setting it on the new account form loads that customer.
        /// </summary>
        private void lvResults_DoubleClick(object sender, EventArgs e)
        {
            // A double-click with no row selected does nothing and leaves the form open.
            if (lvResults.Selected.Rows.Count != 0)
            {
                frmNewAccount f = (frmNewAccount)NewAccount;
                long lID = Convert.ToInt64(lvResults.Selected.Rows[0].Cells[0].Text);
                if (sRole == "Buyer") { f.BuyerID = lID; }
                else { f.CoBuyerID = lID; }
                this.Close();
            }
        }

        private void lvResults_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].Columns[0].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        #region Windows Form Designer generated code
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uosSearchBy;
        internal TextBox txtSearchText;
        internal Label Label1;
        internal Label Label3;
        internal Button cmdOK;
        internal Button cmdCancel;
        internal Infragistics.Win.UltraWinGrid.UltraGrid lvResults;

        private void InitializeComponent()
        {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            this.uosSearchBy = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.txtSearchText = new TextBox();
            this.Label1 = new Label();
            this.Label3 = new Label();
            this.cmdOK = new Button();
            this.cmdCancel = new Button();
            this.lvResults = new Infragistics.Win.UltraWinGrid.UltraGrid();
            ((System.ComponentModel.ISupportInitialize)(this.uosSearchBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lvResults)).BeginInit();
            this.SuspendLayout();
            // 
            // Label1
            // 
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
            this.Label1.Location = new System.Drawing.Point(8, 8);
            this.Label1.Size = new System.Drawing.Size(296, 20);
            this.Label1.Text = "Search Field";
            // 
            // uosSearchBy
            // 
            this.uosSearchBy.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem1.DataValue = "ContactLastName";
            valueListItem1.DisplayText = "Last Name";
            valueListItem2.DataValue = "PhoneNumber";
            valueListItem2.DisplayText = "Phone Number";
            valueListItem3.DataValue = "ContactSSN";
            valueListItem3.DisplayText = "SSN Number";
            valueListItem4.DataValue = "ContactDLNo";
            valueListItem4.DisplayText = "DL Number";
            this.uosSearchBy.Items.Add(valueListItem1);
            this.uosSearchBy.Items.Add(valueListItem2);
            this.uosSearchBy.Items.Add(valueListItem3);
            this.uosSearchBy.Items.Add(valueListItem4);
            this.uosSearchBy.CheckedIndex = 0;
            this.uosSearchBy.Location = new System.Drawing.Point(8, 30);
            this.uosSearchBy.Name = "uosSearchBy";
            this.uosSearchBy.Size = new System.Drawing.Size(296, 56);
            this.uosSearchBy.TabIndex = 0;
            // 
            // txtSearchText
            // 
            this.txtSearchText.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
            this.txtSearchText.Location = new System.Drawing.Point(312, 30);
            this.txtSearchText.Name = "txtSearchText";
            this.txtSearchText.Size = new System.Drawing.Size(200, 23);
            this.txtSearchText.TabIndex = 1;
            // 
            // cmdOK
            // 
            this.cmdOK.FlatStyle = FlatStyle.Popup;
            this.cmdOK.ForeColor = System.Drawing.Color.Blue;
            this.cmdOK.Image = global::TELTETOR.Properties.Resources.find;
            this.cmdOK.Location = new System.Drawing.Point(520, 8);
            this.cmdOK.Name = "cmdOK";
            this.cmdOK.Size = new System.Drawing.Size(128, 48);
            this.cmdOK.TabIndex = 2;
            this.cmdOK.Text = "Search";
            this.cmdOK.TextImageRelation = TextImageRelation.ImageBeforeText;
            this.cmdOK.Click += new System.EventHandler(this.cmdOK_Click);
            // 
            // cmdCancel
            // 
            this.cmdCancel.FlatStyle = FlatStyle.Popup;
            this.cmdCancel.ForeColor = System.Drawing.Color.Blue;
            this.cmdCancel.Image = global::TELTETOR.Properties.Resources.Log_Off;
            this.cmdCancel.Location = new System.Drawing.Point(656, 8);
            this.cmdCancel.Name = "cmdCancel";
            this.cmdCancel.Size = new System.Drawing.Size(128, 48);
            this.cmdCancel.TabIndex = 3;
            this.cmdCancel.Text = "Close Search";
            this.cmdCancel.TextImageRelation = TextImageRelation.ImageBeforeText;
            this.cmdCancel.Click += new System.EventHandler(this.cmdCancel_Click);
            // 
            // Label3
            // 
            this.Label3.Location = new System.Drawing.Point(312, 64);
            this.Label3.Size = new System.Drawing.Size(472, 20);
            this.Label3.Text = "Double Click On Any Buyer In The List To Select Them";
            // 
            // lvResults
            // 
            this.lvResults.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            this.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.lvResults.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.lvResults.Location = new System.Drawing.Point(8, 96);
            this.lvResults.Name = "lvResults";
            this.lvResults.Size = new System.Drawing.Size(776, 321);
            this.lvResults.TabIndex = 4;
            this.lvResults.DoubleClick += new System.EventHandler(this.lvResults_DoubleClick);
            this.lvResults.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.lvResults_InitializeLayout);
            // 
            // frmBuyerSearch
            // 
            this.AcceptButton = this.cmdOK;
            this.ClientSize = new System.Drawing.Size(792, 425);
            this.Controls.Add(this.lvResults);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.cmdCancel);
            this.Controls.Add(this.cmdOK);
            this.Controls.Add(this.txtSearchText);
            this.Controls.Add(this.uosSearchBy);
            this.Controls.Add(this.Label1);
            this.Name = "frmBuyerSearch";
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Search Buyer Database";
            ((System.ComponentModel.ISupportInitialize)(this.uosSearchBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lvResults)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        #endregion
    }
}
