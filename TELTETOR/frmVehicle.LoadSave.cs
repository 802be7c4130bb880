/*
 * Edits a single vehicle record in a Windows form with Infragistics combo lists. The constructor
 * builds the controls, binds every lookup list it fills, and, only for a nonzero ID, loads the
 * vehicle and copies it into the controls. Binding must come before loading, because the copy step
 * looks for matching rows in each combo. Saving runs the other way: form to object, then
 * UpdateVehicle, then a reload and a description read from the calling form. The cVeh object is
 * the state both paths share. Cancel and Save both null it and close the form, so an instance
 * serves one edit only.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;

namespace TELTETOR
{
    public partial class frmVehicle : Form
    {
        /// <summary>
        /// Vehicle object shared by load and save; both button handlers set it to null before
        /// closing, so nothing may touch it after either has run.
        /// </summary>
        private CalvaLia.csVehicle cVeh = new CalvaLia.csVehicle();

        /// <summary>
        /// The caller's form is kept in AcctDetails so Save can cast it back to frmAcctDetail;
        /// passing another form type makes that cast throw InvalidCastException after a successful
        /// update.
        /// </summary>
        public frmVehicle(long lVehIDIn, Form f)
        {
            this.AcctDetails = f;
            InitializeComponent();
            // The lists are bound before LoadVehicle because MoveObjectToForm scans each combo's
            // Rows; with no data source yet, those loops would find no rows and select nothing.
            LoadDropDowns();
            this.lVehID = lVehIDIn;
            // With an ID of zero no load is attempted, so the form opens with empty fields and
            // only the lookup lists filled.
            if (this.lVehID != 0)
            {
                LoadVehicle();
            }
        }

        private void cmdCancel_Click(object sender, EventArgs e)
        {
            // Dropping the reference discards any edits; nothing is copied back or updated on
            // cancel.
            cVeh = null;
            this.Close();
        }

        private void LoadDropDowns()
        {
            // One csDropDowns instance supplies all the tables, each bound to its combo; the
            // instance is released once the bindings are set.
            CalvaLia.csDropDowns d = new CalvaLia.csDropDowns();
            cboTransMission.DataSource = d.dtTransmissionsOut;
            cboColor.DataSource = d.dtColorsOut;
            cboTrimColor.DataSource = d.dtTrimColorsOut;
            cboFuelType.DataSource = d.dtFuelTypesOut;
            cboMake.DataSource = d.dtMakesOut;
            cboBodyStyle.DataSource = d.dtBodyStyleOut;
            cboCylinders.DataSource = d.dtCylindersOut;
            cboInvType.DataSource = d.dtInvTypeOut;
            cboNewUsed.DataSource = d.dtNewUsedOut;
            cboVehType.DataSource = d.dtVehTypesOut;
            cboState.DataSource = d.dtStatesOut;
            cboVehSource.DataSource = d.dtVehicleSourcesOut;
            d = null;
        }

        private void LoadVehicle()
        {
            // The ID has to be set first because LoadVehicle takes no arguments; only an empty
            // ErrorReturn counts as success, and on failure the message is shown and the controls
            // stay blank.
            cVeh.VehicleID = this.lVehID;
            cVeh.LoadVehicle();
            if (cVeh.ErrorReturn == "")
            {
                MoveObjectToForm();
            }
            else
            {
                MessageBox.Show(cVeh.ErrorReturn);
            }
        }

        private void MoveObjectToForm()
        {
            // One formatter and one loop index are reused through the whole method.
            CalvaLia.csDataFormat dFormat = new CalvaLia.csDataFormat();
            int i = 0;

            // The stock number is shown locked, and MoveFormToObject never reads it back, so it
            // cannot be edited or saved from this form.
            txtvdStockNumber.Text = cVeh.StockNumber;
            txtvdStockNumber.ReadOnly = true;
            txtvdStockNumber.BackColor = Color.Blue;
            txtvdStockNumber.ForeColor = Color.White;

            txtvdVIN.Text = cVeh.VinNumber;
            txtvdYear.Text = cVeh.VehicleYear;
            txtvdMileageOut.Text = cVeh.MileageOut.ToString();
            txtvdLicPlateNo.Text = cVeh.License;
            txtvdEngine.Text = cVeh.Engine;
            txtvdDriveTrain.Text = cVeh.DriveTrain;
            txtvdMileageIn.Text = cVeh.MileageIn.ToString();
            txtvdAge.Text = cVeh.Age.ToString();
            txtvdROS.Text = cVeh.ROS.ToString();
            // Each money value reaches its numeric editor through its string form and
            // Convert.ToDecimal; a string that does not parse as a decimal throws FormatException
            // here.
            if (cVeh.RetailBook.ToString() != "")
            {
                txtvdRetailBook.Value = Convert.ToDecimal(cVeh.RetailBook.ToString());
            }
            if (cVeh.WholesaleBook.ToString() != "")
            {
                txtvbWholeSaleBook.Value = Convert.ToDecimal(cVeh.WholesaleBook.ToString());
            }
            if (cVeh.MSRP.ToString() != "")
            {
                txtvdMSRP.Value = Convert.ToDecimal(cVeh.MSRP.ToString());
            }
            if (cVeh.AskingPrice.ToString() != "")
            {
                txtvdAskingPrice.Value = Convert.ToDecimal(cVeh.AskingPrice.ToString());
            }
            if (cVeh.WebRetailPrice.ToString() != "")
            {
                txtvdWebRetailPrice.Value = Convert.ToDecimal(cVeh.WebRetailPrice.ToString());
            }
            if (cVeh.WebWholesalePrice.ToString() != "")
            {
                txtvdWebWholesale.Value = Convert.ToDecimal(cVeh.WebWholesalePrice.ToString());
            }
            if (cVeh.PurchaseAmount.ToString() != "")
            {
                txtvdPurchaseAmount.Value = Convert.ToDecimal(cVeh.PurchaseAmount.ToString());
            }
            // DataFormat is set once, then each DataIn/DataOut pair formats one value as currency;
            // these three cost boxes are display-only and are not copied back on save.
            dFormat.DataFormat = "Currency";
            dFormat.DataIn = cVeh.VehicleCost.ToString();
            txtvdVehicleCost.Text = dFormat.DataOut;
            dFormat.DataIn = cVeh.ROTotals.ToString();
            txtvdROTotals.Text = dFormat.DataOut;
            dFormat.DataIn = cVeh.TotalCost.ToString();
            txtvdTotalCost.Text = dFormat.DataOut;

            // Each combo gets the same three steps: clear the selection, put the stored value in
            // the edit text, then mark rows whose first cell text equals it exactly. For example,
            // a Make of "Ford" selects a row reading "Ford" but not "FORD", since string == is
            // case-sensitive; with no match only the typed text remains.
            cboMake.SelectedRow = null;
            if (cboMake.SelectedRow == null)
            {
                cboMake.Text = cVeh.Make;
            }

            // The loop does not stop at the first hit, and compares column 0, the visible column
            // after the InitializeLayout handlers hide column 1.
            for (i=0; i<cboMake.Rows.Count; i++)
            {
                if (cboMake.Rows[i].Cells[0].Text == cVeh.Make)
                {
                    cboMake.Rows[i].Selected = true;
                }
            }


            cboModel.SelectedRow = null;
            if (cboModel.SelectedRow == null)
            {
                cboModel.Text = cVeh.Model;
            }

            for (i = 0; i < cboModel.Rows.Count; i++)
            {
                if (cboModel.Rows[i].Cells[0].Text == cVeh.Model)
                {
                    cboModel.Rows[i].Selected = true;
                }
            }


            cboBodyStyle.SelectedRow = null;
            if (cboBodyStyle.SelectedRow == null)
            {
                cboBodyStyle.Text = cVeh.BodyStyle;
            }

            for (i = 0; i < cboBodyStyle.Rows.Count; i++)
            {
                if (cboBodyStyle.Rows[i].Cells[0].Text == cVeh.BodyStyle)
                {
                    cboBodyStyle.Rows[i].Selected = true;
                }
            }


            cboColor.SelectedRow = null;
            if (cboColor.SelectedRow == null)
            {
                cboColor.Text = cVeh.Color;
            }

            for (i = 0; i < cboColor.Rows.Count; i++)
            {
                if (cboColor.Rows[i].Cells[0].Text == cVeh.Color)
                {
                    cboColor.Rows[i].Selected = true;
                }
            }

            cboTrimColor.SelectedRow = null;
            if (cboTrimColor.SelectedRow == null)
            {
                cboTrimColor.Text = cVeh.TrimColor;
            }

            for (i = 0; i < cboTrimColor.Rows.Count; i++)
            {
                if (cboTrimColor.Rows[i].Cells[0].Text == cVeh.TrimColor)
                {
                    cboTrimColor.Rows[i].Selected = true;
                }
            }

            // Cylinders is an integer compared through ToString, so a stored 6 matches a row whose
            // text is "6" but not "6.0" or " 6".
            cboCylinders.SelectedRow = null;
            if (cboCylinders.SelectedRow == null)
            {
                cboCylinders.Text = cVeh.Cylinders.ToString();
            }

            for (i = 0; i < cboCylinders.Rows.Count; i++)
            {
                if (cboCylinders.Rows[i].Cells[0].Text == cVeh.Cylinders.ToString())
                {
                    cboCylinders.Rows[i].Selected = true;
                }
            }

            cboTransMission.SelectedRow = null;
            if (cboTransMission.SelectedRow == null)
            {
                cboTransMission.Text = cVeh.Trans;
            }

            for (i = 0; i < cboTransMission.Rows.Count; i++)
            {
                if (cboTransMission.Rows[i].Cells[0].Text == cVeh.Trans)
                {
                    cboTransMission.Rows[i].Selected = true;
                }
            }

            cboFuelType.SelectedRow = null;
            if (cboFuelType.SelectedRow == null)
            {
                cboFuelType.Text = cVeh.FuelType;
            }

            for (i = 0; i < cboFuelType.Rows.Count; i++)
            {
                if (cboFuelType.Rows[i].Cells[0].Text == cVeh.FuelType)
                {
                    cboFuelType.Rows[i].Selected = true;
                }
            }

            cboVehType.SelectedRow = null;
            if (cboVehType.SelectedRow == null)
            {
                cboVehType.Text = cVeh.VehicleType;
            }

            for (i = 0; i < cboVehType.Rows.Count; i++)
            {
                if (cboVehType.Rows[i].Cells[0].Text == cVeh.VehicleType)
                {
                    cboVehType.Rows[i].Selected = true;
                }
            }

            cboInvType.SelectedRow = null;
            if (cboInvType.SelectedRow == null)
            {
                cboInvType.Text = cVeh.InventoryType;
            }

            for (i = 0; i < cboInvType.Rows.Count; i++)
            {
                if (cboInvType.Rows[i].Cells[0].Text == cVeh.InventoryType)
                {
                    cboInvType.Rows[i].Selected = true;
                }
            }

            cboNewUsed.SelectedRow = null;
            if (cboNewUsed.SelectedRow == null)
            {
                cboNewUsed.Text = cVeh.NewUsed;
            }

            for (i = 0; i < cboNewUsed.Rows.Count; i++)
            {
                if (cboNewUsed.Rows[i].Cells[0].Text == cVeh.NewUsed)
                {
                    cboNewUsed.Rows[i].Selected = true;
                }
            }

            cboState.SelectedRow = null;
            if (cboState.SelectedRow == null)
            {
                cboState.Text = cVeh.LicState;
            }

            for (i = 0; i < cboState.Rows.Count; i++)
            {
                if (cboState.Rows[i].Cells[0].Text == cVeh.LicState)
                {
                    cboState.Rows[i].Selected = true;
                }
            }

            cboVehSource.SelectedRow = null;
            if (cboVehSource.SelectedRow == null)
            {
                cboVehSource.Text = cVeh.VehicleSource;
            }

            for (i = 0; i < cboVehSource.Rows.Count; i++)
            {
                if (cboVehSource.Rows[i].Cells[0].Text == cVeh.VehicleSource)
                {
                    cboVehSource.Rows[i].Selected = true;
                }
            }
        }

        private void MoveFormToObject()
        {
            // Text boxes are copied without checks, so every one of them overwrites its property
            // even when unchanged.
            cVeh.VinNumber = txtvdVIN.Text;
            cVeh.VehicleYear = txtvdYear.Text;
            // Convert.ToInt32 throws FormatException on empty or non-numeric text and
            // OverflowException beyond Int32 range; the exception leaves earlier properties
            // already assigned and ends cmdSave before UpdateVehicle is reached.
            cVeh.MileageOut = Convert.ToInt32(txtvdMileageOut.Text);
            cVeh.License = txtvdLicPlateNo.Text;
            cVeh.Engine = txtvdEngine.Text;
            cVeh.DriveTrain = txtvdDriveTrain.Text;
            cVeh.MileageIn = Convert.ToInt32(txtvdMileageIn.Text);
            cVeh.Age = Convert.ToInt32(txtvdAge.Text);
            cVeh.ROS = Convert.ToInt32(txtvdROS.Text);
            cVeh.RetailBook = Convert.ToDouble(txtvdRetailBook.Value.ToString());
            cVeh.WholesaleBook = Convert.ToDouble(txtvbWholeSaleBook.Value.ToString());
            cVeh.MSRP = Convert.ToDouble(txtvdMSRP.Value.ToString());
            cVeh.AskingPrice = Convert.ToDouble(txtvdAskingPrice.Value.ToString());
            cVeh.WebRetailPrice = Convert.ToDouble(txtvdWebRetailPrice.Value.ToString());
            cVeh.WebWholesalePrice = Convert.ToDouble(txtvdWebWholesale.Value.ToString());
            cVeh.PurchaseAmount = Convert.ToDouble(txtvdPurchaseAmount.Value.ToString());

            // Combo properties change only when a row is selected; text typed without picking a
            // row is ignored and the object keeps its earlier value for that field.
            if (cboMake.SelectedRow != null)
            {
                cVeh.Make = cboMake.SelectedRow.Cells[0].Text;
            }
            if (cboModel.SelectedRow != null)
            {
                cVeh.Model = cboModel.SelectedRow.Cells[0].Text;
            }
            if (cboBodyStyle.SelectedRow != null)
            {
                cVeh.BodyStyle = cboBodyStyle.SelectedRow.Cells[0].Text;
            }
            if (cboColor.SelectedRow != null)
            {
                cVeh.Color = cboColor.SelectedRow.Cells[0].Text;
            }
            if (cboTrimColor.SelectedRow != null)
            {
                cVeh.TrimColor = cboTrimColor.SelectedRow.Cells[0].Text;
            }
            if (cboCylinders.SelectedRow != null)
            {
                // The selected cylinder text is parsed back to an integer, so a list entry that is
                // not a whole number throws here.
                cVeh.Cylinders = Convert.ToInt32(cboCylinders.SelectedRow.Cells[0].Text);
            }
            if (cboTransMission.SelectedRow != null)
            {
                cVeh.Trans = cboTransMission.SelectedRow.Cells[0].Text;
            }
            if (cboFuelType.SelectedRow != null)
            {
                cVeh.FuelType = cboFuelType.SelectedRow.Cells[0].Text;
            }
            if (cboVehType.SelectedRow != null)
            {
                cVeh.VehicleType = cboVehType.SelectedRow.Cells[0].Text;
            }
            if (cboInvType.SelectedRow != null)
            {
                cVeh.InventoryType = cboInvType.SelectedRow.Cells[0].Text;
            }
            if (cboNewUsed.SelectedRow != null)
            {
                cVeh.NewUsed = cboNewUsed.SelectedRow.Cells[0].Text;
            }
            if (cboState.SelectedRow != null)
            {
                cVeh.LicState = cboState.SelectedRow.Cells[0].Text;
            }
            if (cboVehSource.SelectedRow != null)
            {
                cVeh.VehicleSource = cboVehSource.SelectedRow.Cells[0].Text;
            }
        }

        private void cmdSave_Click(object sender, EventArgs e)
        {
            // MoveFormToObject runs first so cVeh holds the edited values when UpdateVehicle is
            // called; a bad numeric entry throws out of this handler and leaves the form open.
            MoveFormToObject();
            //save vehicle, refresh stock
            cVeh.UpdateVehicle();
            if (cVeh.ErrorReturn == "")
            {
                // After a successful update the object is reloaded and the calling form's LoadVeh
                // is read; that string is what the user sees as confirmation.
                cVeh.StockNumber = lVehID.ToString();
                cVeh.LoadVehicle();
                frmAcctDetail f = (frmAcctDetail)this.AcctDetails;
                string sVehDesc = f.LoadVeh;
                MessageBox.Show(sVehDesc);
            }
            else
            {
                MessageBox.Show(cVeh.ErrorReturn);
            }
            // Whether the update succeeded or not, the error is cleared, the object dropped and
            // the form closed, so a failed save cannot be retried from this instance.
            cVeh.ErrorReturn = "";
            cVeh = null;
            this.Close();
        }

        /// <summary>
        /// All the InitializeLayout handlers apply one layout: single-row selection, clicks select
        /// the whole row, no headers, column 1 hidden and columns fitted. Band 0 needs at least two
        /// columns or Columns[1] throws; column 0 is the text that load matches and save stores.
        /// </summary>
        private void cboMake_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Same layout as Make; the model list, too, must supply two columns in band 0.
        /// </summary>
        private void cboModel_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboBodyStyle_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboColor_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboTrimColor_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Same layout; this list's first column must hold text Convert.ToInt32 accepts, since save
        /// converts the selected cell.
        /// </summary>
        private void cboCylinders_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboTransMission_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboFuelType_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Same layout; the state value saved comes from column 0 of the selected row.
        /// </summary>
        private void cboState_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboVehSource_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        private void cboVehType_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Last of the identical layout handlers; a change to which column is shown must be made in
        /// each handler and in the Cells[0] reads above to stay consistent.
        /// </summary>
        private void cboInvType_InitializeLayout(object sender, InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }
    }
}
