/*
 * Searches vehicle inventory and hands the chosen vehicle's ID back to the form that opened this
 * one. The two option sets and the text box feed one csVehicleSearch call, whose table fills the
 * grid. A double-click on a row writes the hidden column 0 value into that form's VehID and
 * closes.
 */
using System;
using System.Windows.Forms;

namespace TELTETOR
{
    /// <summary>
    /// Finds a vehicle for the new account form; a double-clicked vehicle goes back through VehID.
    /// </summary>
    public partial class frmVehicleSearch : System.Windows.Forms.Form
    {
        /// <summary>
        /// Must be a frmNewAccount, because the double-click handler casts it and throws
        /// InvalidCastException otherwise.
        /// </summary>
        private Form NewAccount;

        public frmVehicleSearch(Form f)
        {
            NewAccount = f;
            InitializeComponent();
        }

        private void refreshdb()
        {
            CalvaLia.csVehicleSearch oVehSearch = new CalvaLia.csVehicleSearch();
            // The search receives the DataValue strings set in InitializeComponent, not the
            // display text, and the designer checks one item in each set up front.
            oVehSearch.SearchLimitBy = uosLimitTo.CheckedItem.DataValue.ToString();
            oVehSearch.SearchBy = uosSearchBy.CheckedItem.DataValue.ToString();
            oVehSearch.SearchText = txtSearchText.Text;
            oVehSearch.SearchVehicles();
            // On an error the grid keeps its earlier results.
            if (oVehSearch.ErrorReturn == "")
                lvResults.DataSource = oVehSearch.DataOut;
            else
                MessageBox.Show(oVehSearch.ErrorReturn);
            oVehSearch = null;
        }

        /// <summary>
        /// cmdOK is the form's AcceptButton, so pressing Enter in the search box also runs this.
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
        /// Column 0 holds the vehicle ID; setting it on the new account form loads that vehicle.
        /// </summary>
        private void lvResults_DoubleClick(object sender, EventArgs e)
        {
            if (lvResults.Selected.Rows.Count != 0)
            {
                frmNewAccount f = (frmNewAccount)NewAccount;
                // Column 0 text must parse as an integer or Convert.ToInt64 throws
                // FormatException.
                f.VehID = Convert.ToInt64(lvResults.Selected.Rows[0].Cells[0].Text);
                this.Close();
            }
        }

        private void lvResults_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            // Hides the ID column that the double-click handler still reads.
            e.Layout.Bands[0].Columns[0].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        #region Windows Form Designer generated code
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uosSearchBy;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uosLimitTo;
        internal Label Label2;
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
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            this.uosSearchBy = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uosLimitTo = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.Label2 = new Label();
            this.txtSearchText = new TextBox();
            this.Label1 = new Label();
            this.Label3 = new Label();
            this.cmdOK = new Button();
            this.cmdCancel = new Button();
            this.lvResults = new Infragistics.Win.UltraWinGrid.UltraGrid();
            ((System.ComponentModel.ISupportInitialize)(this.uosSearchBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uosLimitTo)).BeginInit();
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
            valueListItem1.DataValue = "StockNumber";
            valueListItem1.DisplayText = "Stock Number";
            valueListItem2.DataValue = "VinNumber";
            valueListItem2.DisplayText = "VIN";
            valueListItem3.DataValue = "VehicleYear";
            valueListItem3.DisplayText = "Vehicle Year";
            valueListItem4.DataValue = "Make";
            valueListItem4.DisplayText = "Vehicle Make";
            valueListItem5.DataValue = "Model";
            valueListItem5.DisplayText = "Vehicle Model";
            valueListItem6.DataValue = "License";
            valueListItem6.DisplayText = "Vehicle License";
            this.uosSearchBy.Items.Add(valueListItem1);
            this.uosSearchBy.Items.Add(valueListItem2);
            this.uosSearchBy.Items.Add(valueListItem3);
            this.uosSearchBy.Items.Add(valueListItem4);
            this.uosSearchBy.Items.Add(valueListItem5);
            this.uosSearchBy.Items.Add(valueListItem6);
            this.uosSearchBy.CheckedIndex = 0;
            this.uosSearchBy.Location = new System.Drawing.Point(8, 30);
            this.uosSearchBy.Name = "uosSearchBy";
            this.uosSearchBy.Size = new System.Drawing.Size(296, 80);
            this.uosSearchBy.TabIndex = 0;
            // 
            // Label2
            // 
            this.Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
            this.Label2.Location = new System.Drawing.Point(312, 56);
            this.Label2.Size = new System.Drawing.Size(72, 20);
            this.Label2.Text = "Limit To";
            // 
            // uosLimitTo
            // 
            this.uosLimitTo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem7.DataValue = "InStock";
            valueListItem7.DisplayText = "In Stock";
            valueListItem8.DataValue = "Sold";
            valueListItem8.DisplayText = "Sold";
            valueListItem9.DataValue = "ALL";
            valueListItem9.DisplayText = "ALL";
            this.uosLimitTo.Items.Add(valueListItem7);
            this.uosLimitTo.Items.Add(valueListItem8);
            this.uosLimitTo.Items.Add(valueListItem9);
            this.uosLimitTo.CheckedIndex = 2;
            this.uosLimitTo.Location = new System.Drawing.Point(392, 56);
            this.uosLimitTo.Name = "uosLimitTo";
            this.uosLimitTo.Size = new System.Drawing.Size(200, 68);
            this.uosLimitTo.TabIndex = 5;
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
            this.Label3.Location = new System.Drawing.Point(312, 124);
            this.Label3.Size = new System.Drawing.Size(472, 20);
            this.Label3.Text = "Double Click On Any Vehicle In The List To Select It";
            // 
            // lvResults
            // 
            this.lvResults.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            this.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.lvResults.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.lvResults.Location = new System.Drawing.Point(8, 148);
            this.lvResults.Name = "lvResults";
            this.lvResults.Size = new System.Drawing.Size(776, 321);
            this.lvResults.TabIndex = 4;
            this.lvResults.DoubleClick += new System.EventHandler(this.lvResults_DoubleClick);
            this.lvResults.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.lvResults_InitializeLayout);
            // 
            // frmVehicleSearch
            // 
            this.AcceptButton = this.cmdOK;
            this.ClientSize = new System.Drawing.Size(792, 477);
            this.Controls.Add(this.lvResults);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.cmdCancel);
            this.Controls.Add(this.cmdOK);
            this.Controls.Add(this.txtSearchText);
            this.Controls.Add(this.uosSearchBy);
            this.Controls.Add(this.uosLimitTo);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.Name = "frmVehicleSearch";
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Search Vehicle Inventory";
            ((System.ComponentModel.ISupportInitialize)(this.uosSearchBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uosLimitTo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lvResults)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        #endregion
    }
}
