/*
 * Moves records between the new-account form's controls and the CalvaLia data objects.
 * LoadVehicle, LoadBuyer and LoadCoBuyer fill the tabs from stored records named by the form
 * fields lVehID, lBuyerID and lCoBuyerID. The Insert methods build a fresh object from the tabs,
 * insert it and write the new ID back into that same field. SaveAccountInfo then reads whatever
 * those three IDs hold, along with the running totals and the dtAmort and dtDeffered tables, so
 * the vehicle and buyer steps must run first. LoadDropDowns has to bind the lists before
 * LoadVehicle, whose row matching scans the bound rows, and the InitializeLayout handlers shape
 * each list so its first cell is the value the code reads.
 */
using System.Data;

namespace TELTETOR
{
    partial class frmNewAccount : System.Windows.Forms.Form
    {

        /// <summary>
        /// Loads vehicle lVehID into the cVeh field and copies it onto the vehicle tab. An empty
        /// ErrorReturn counts as success. Any other text is shown in a message box, and every
        /// control keeps its previous contents.
        /// </summary>
        void LoadVehicle()
        {
            // A new csVehicle replaces cVeh on each call, so the object left by an earlier load or
            // insert is dropped.
            cVeh = new CalvaLia.csVehicle();
            cVeh.VehicleID = lVehID;
            cVeh.LoadVehicle();
            if (cVeh.ErrorReturn == "")
            {
                CalvaLia.csDataFormat cdf = new CalvaLia.csDataFormat();

                // One counter is shared by every list-matching loop below; each loop resets it to
                // 0.
                int i = 0;

                // The stock number box shows the vehicle ID. It is made read only with blue and
                // white colours so the user cannot change it. InsertNewVehicle later reads this
                // box back as StockNumber.
                this.txtvdStockNumber.Text = lVehID.ToString();
                this.txtvdStockNumber.ReadOnly = true;
                this.txtvdStockNumber.BackColor = System.Drawing.Color.Blue;
                this.txtvdStockNumber.ForeColor = System.Drawing.Color.White;
                this.txtvdVIN.Text = cVeh.VinNumber;
                this.txtvdYear.Text = cVeh.VehicleYear;
                this.txtvdLicPlateNo.Text = cVeh.License;
                this.txtvdEngine.Text = cVeh.Engine;
                this.txtvdDriveTrain.Text = cVeh.DriveTrain;
                // Mileage and age are shown as their plain string form. For example, 45000 becomes
                // "45000".
                this.txtvdMileageIn.Text =  cVeh.MileageIn.ToString();
                this.txtvdAge.Text = cVeh.Age.ToString();
                // Each price is copied only when its text form is non-empty, then converted to
                // decimal for the editor's Value. For example, RetailBook 12500.5 gives "12500.5"
                // and then 12500.5m. ToString and Convert.ToDecimal both use the current culture,
                // so the round trip keeps the same number.
                if (cVeh.RetailBook.ToString() != "") { this.txtvdRetailBook.Value = System.Convert.ToDecimal(cVeh.RetailBook.ToString()); }
                if (cVeh.WholesaleBook.ToString() != "") { this.txtvbWholeSaleBook.Value = System.Convert.ToDecimal(cVeh.WholesaleBook.ToString()); }
                if (cVeh.MSRP.ToString() != "") { this.txtvdMSRP.Value = System.Convert.ToDecimal(cVeh.MSRP.ToString()); }
                if (cVeh.AskingPrice.ToString() != "") { this.txtvdAskingPrice.Value = System.Convert.ToDecimal(cVeh.AskingPrice.ToString()); }
                if (cVeh.WebRetailPrice.ToString() != "") { this.txtvdWebRetailPrice.Value = System.Convert.ToDecimal(cVeh.WebRetailPrice.ToString()); }
                if (cVeh.WebWholesalePrice.ToString() != "") { this.txtvdWebWholesale.Value = System.Convert.ToDecimal(cVeh.WebWholesalePrice.ToString()); }
                if (cVeh.PurchaseAmount.ToString() != "") { this.txtvdPurchaseAmount.Value = System.Convert.ToDecimal(cVeh.PurchaseAmount.ToString()); }

                // Clearing SelectedRow first makes the null check on the next line always pass, so
                // the combo text is always set to the stored value, even one absent from the list.
                // The loop then marks any row whose first cell equals it.
                this.cboMake.SelectedRow = null;
                if (this.cboMake.SelectedRow == null) { this.cboMake.Text = cVeh.Make; }
                // Matching is exact, case-sensitive string equality on cell 0, and the loop does
                // not stop at a hit. "Ford" matches a "Ford" row but not "FORD", and every
                // duplicate "Ford" row gets marked.
                for (i = 0; i < this.cboMake.Rows.Count; i++)
                {
                    if (this.cboMake.Rows[i].Cells[0].Text == cVeh.Make) { this.cboMake.Rows[i].Selected = true; }
                }

                // The model list follows the same clear, set text, then scan pattern as make, and
                // so do all the lists below.
                this.cboModel.SelectedRow = null;
                if (this.cboModel.SelectedRow == null) { this.cboModel.Text = cVeh.Model; }
                for (i = 0; i < this.cboModel.Rows.Count; i++)
                {
                    if (this.cboModel.Rows[i].Cells[0].Text == cVeh.Model) { this.cboModel.Rows[i].Selected = true; }
                }

                // Body style is matched against the body style list's first cell.
                this.cboBodyStyle.SelectedRow = null;
                if (this.cboBodyStyle.SelectedRow == null) { this.cboBodyStyle.Text = cVeh.BodyStyle; }
                for (i = 0; i < this.cboBodyStyle.Rows.Count; i++)
                {
                    if (this.cboBodyStyle.Rows[i].Cells[0].Text == cVeh.BodyStyle) { this.cboBodyStyle.Rows[i].Selected = true; }
                }

                // Exterior colour is matched against the colour list.
                this.cboColor.SelectedRow = null;
                if (this.cboColor.SelectedRow == null) { this.cboColor.Text = cVeh.Color; }
                for (i = 0; i < this.cboColor.Rows.Count; i++)
                {
                    if (this.cboColor.Rows[i].Cells[0].Text == cVeh.Color) { this.cboColor.Rows[i].Selected = true; }
                }

                // Trim colour has its own list, separate from exterior colour.
                this.cboTrimColor.SelectedRow = null;
                if (this.cboTrimColor.SelectedRow == null) { this.cboTrimColor.Text = cVeh.TrimColor; }
                for (i = 0; i < this.cboTrimColor.Rows.Count; i++)
                {
                    if (this.cboTrimColor.Rows[i].Cells[0].Text == cVeh.TrimColor) { this.cboTrimColor.Rows[i].Selected = true; }
                }

                // Cylinders is numeric, so it is compared as its string form. A stored 6 matches
                // only a cell that reads exactly "6".
                this.cboCylinders.SelectedRow = null;
                if (this.cboCylinders.SelectedRow == null) { this.cboCylinders.Text = cVeh.Cylinders.ToString(); }
                for (i = 0; i < this.cboCylinders.Rows.Count; i++)
                {
                    if(this.cboCylinders.Rows[i].Cells[0].Text == cVeh.Cylinders.ToString()) {this.cboCylinders.Rows[i].Selected = true;}
                }

                // The transmission text is matched against the transmission list.
                this.cboTransMission.SelectedRow = null;
                if (this.cboTransMission.SelectedRow == null) { this.cboTransMission.Text = cVeh.Trans; }
                for (i = 0; i < this.cboTransMission.Rows.Count; i++)
                {
                    if (this.cboTransMission.Rows[i].Cells[0].Text == cVeh.Trans) { this.cboTransMission.Rows[i].Selected = true; }
                }

                // Fuel type matching follows the same pattern.
                this.cboFuelType.SelectedRow = null;
                if (this.cboFuelType.SelectedRow == null) { this.cboFuelType.Text = cVeh.FuelType; }
                for (i = 0; i < this.cboFuelType.Rows.Count; i++)
                {
                    if (this.cboFuelType.Rows[i].Cells[0].Text == cVeh.FuelType) { this.cboFuelType.Rows[i].Selected = true; }
                }

                // Vehicle type matching follows the same pattern.
                this.cboVehType.SelectedRow = null;
                if (this.cboVehType.SelectedRow == null) { this.cboVehType.Text = cVeh.VehicleType; }
                for (i = 0; i < this.cboVehType.Rows.Count; i++)
                {
                    if (this.cboVehType.Rows[i].Cells[0].Text == cVeh.VehicleType) { this.cboVehType.Rows[i].Selected = true; }
                }

                // Inventory type matching follows the same pattern.
                this.cboInvType.SelectedRow = null;
                if (this.cboInvType.SelectedRow == null) { this.cboInvType.Text = cVeh.InventoryType; }
                for (i = 0; i < this.cboInvType.Rows.Count; i++)
                {
                    if (this.cboInvType.Rows[i].Cells[0].Text == cVeh.InventoryType) { this.cboInvType.Rows[i].Selected = true; }
                }

                // The new/used value is matched against its list.
                this.cboNewUsed.SelectedRow = null;
                if (this.cboNewUsed.SelectedRow == null) { this.cboNewUsed.Text = cVeh.NewUsed; }
                for (i = 0; i < this.cboNewUsed.Rows.Count; i++)
                {
                    if (this.cboNewUsed.Rows[i].Cells[0].Text == cVeh.NewUsed) { this.cboNewUsed.Rows[i].Selected = true; }
                }

                // The licence state is matched against the state list.
                this.cboState.SelectedRow = null;
                if (this.cboState.SelectedRow == null) { this.cboState.Text = cVeh.LicState; }
                for (i = 0; i < this.cboState.Rows.Count; i++)
                {
                    if (this.cboState.Rows[i].Cells[0].Text == cVeh.LicState) { this.cboState.Rows[i].Selected = true; }
                }

                // Vehicle source matching is the last of the list lookups.
                this.cboVehSource.SelectedRow = null;
                if (this.cboVehSource.SelectedRow == null) { this.cboVehSource.Text = cVeh.VehicleSource; }
                for (i = 0; i < this.cboVehSource.Rows.Count; i++)
                {
                    if (this.cboVehSource.Rows[i].Cells[0].Text == cVeh.VehicleSource) { this.cboVehSource.Rows[i].Selected = true; }
                }

                // Dates go straight into the date editors. Unlike the prices, they have no empty
                // check.
                this.dtvdDateDue.Value = cVeh.PurchaseDateDue;
                this.dtvdDatePaid.Value = cVeh.PurchaseDatePaid;

                // The date in and the registration expiry are copied as stored.
                this.dtvdDateIn.Value = cVeh.DateIn;
                this.dtvdExpDate.Value = cVeh.RegExpDate;
                // The summary is built from the stored values, not the list selections. For
                // example, year "2015", make "Ford" and model "Focus" give "2015 Ford Focus".
                this.txtVehicleYMM.Text = cVeh.VehicleYear + " " + cVeh.Make + " " + cVeh.Model;
             
            }
            else { System.Windows.Forms.MessageBox.Show(cVeh.ErrorReturn); }
        }

        /// <summary>
        /// Builds a vehicle from the vehicle tab, inserts it, and leaves its new ID in lVehID for
        /// SaveAccountInfo. Every vehicle inserted here carries Sold "Yes".
        /// </summary>
        void InsertNewVehicle()
        {
            // A fresh object replaces cVeh, so nothing loaded earlier by LoadVehicle carries over
            // apart from what the controls now show.
            cVeh = new CalvaLia.csVehicle();
            cVeh.Sold = "Yes";

                        // After LoadVehicle, this box holds the vehicle ID, since the load writes
                        // lVehID into it.
                        cVeh.StockNumber = this.txtvdStockNumber.Text;
            cVeh.VinNumber = this.txtvdVIN.Text;
            cVeh.VehicleYear = this.txtvdYear.Text;
            cVeh.License = this.txtvdLicPlateNo.Text;
            cVeh.Engine = this.txtvdEngine.Text;
            cVeh.DriveTrain = this.txtvdDriveTrain.Text;
            // A blank mileage or age box leaves the csVehicle default in place. Non-numeric text
            // makes Convert.ToInt32 throw a FormatException.
            if (this.txtvdMileageIn.Text != "") { cVeh.MileageIn = System.Convert.ToInt32(this.txtvdMileageIn.Text); }
            if (this.txtvdAge.Text != "") { cVeh.Age = System.Convert.ToInt32(this.txtvdAge.Text); }
            // Each price goes from the editor's Value to a string and then to a double. For
            // example, 12500.50m gives "12500.50" and then 12500.5. Unlike mileage, there is no
            // blank check here.
            cVeh.RetailBook = System.Convert.ToDouble(this.txtvdRetailBook.Value.ToString());
            cVeh.WholesaleBook = System.Convert.ToDouble(this.txtvbWholeSaleBook.Value.ToString());
            cVeh.MSRP = System.Convert.ToDouble(this.txtvdMSRP.Value.ToString());
            cVeh.AskingPrice = System.Convert.ToDouble(this.txtvdAskingPrice.Value.ToString());
            cVeh.WebRetailPrice = System.Convert.ToDouble(this.txtvdWebRetailPrice.Value.ToString());
            cVeh.WebWholesalePrice = System.Convert.ToDouble(this.txtvdWebWholesale.Value.ToString());
            cVeh.PurchaseAmount = System.Convert.ToDouble(this.txtvdPurchaseAmount.Value.ToString());
            // Only a row the user actually selected is saved. Text typed into a combo without
            // picking a row leaves that property unset.
            if (this.cboMake.SelectedRow != null) { cVeh.Make = this.cboMake.SelectedRow.Cells[0].Text; }
            if (this.cboModel.SelectedRow != null) { cVeh.Model = this.cboModel.SelectedRow.Cells[0].Text; }
            if (this.cboBodyStyle.SelectedRow != null) { cVeh.BodyStyle = this.cboBodyStyle.SelectedRow.Cells[0].Text; }
            if (this.cboColor.SelectedRow != null) { cVeh.Color = this.cboColor.SelectedRow.Cells[0].Text; }
            if (this.cboTrimColor.SelectedRow != null) { cVeh.TrimColor = this.cboTrimColor.SelectedRow.Cells[0].Text; }
            // The cylinders cell text must parse as an integer. A cell reading "6" gives 6, while
            // "V6" throws a FormatException.
            if (this.cboCylinders.SelectedRow != null) { cVeh.Cylinders = System.Convert.ToInt32(this.cboCylinders.SelectedRow.Cells[0].Text); }
            if (this.cboTransMission.SelectedRow != null) { cVeh.Trans = this.cboTransMission.SelectedRow.Cells[0].Text; }
            if (this.cboFuelType.SelectedRow != null) { cVeh.FuelType = this.cboFuelType.SelectedRow.Cells[0].Text; }
            if (this.cboVehType.SelectedRow != null) { cVeh.VehicleType = this.cboVehType.SelectedRow.Cells[0].Text; }
            if (this.cboInvType.SelectedRow != null) { cVeh.InventoryType = this.cboInvType.SelectedRow.Cells[0].Text; }
            if (this.cboNewUsed.SelectedRow != null) { cVeh.NewUsed = this.cboNewUsed.SelectedRow.Cells[0].Text; }
            if (this.cboState.SelectedRow != null) { cVeh.LicState = this.cboState.SelectedRow.Cells[0].Text; }
            if (this.cboVehSource.SelectedRow != null) { cVeh.VehicleSource = this.cboVehSource.SelectedRow.Cells[0].Text; }

            // The insert runs only after every property is set. lVehID then takes whatever
            // VehicleID holds afterwards, converted to Int64.
            cVeh.InsertVehicle();
            lVehID = System.Convert.ToInt64(cVeh.VehicleID);
        }

        /// <summary>
        /// Fills the buyer tab from the stored customer whose ID is lBuyerID.
        /// </summary>
        void LoadBuyer()
        {
            // A new csBuyer replaces cBuyer before the load, keyed only by lBuyerID.
            cBuyer = new CalvaLia.csBuyer();
            cBuyer.CustomerID = lBuyerID;
            cBuyer.LoadCustomer();
            // As with the vehicle, an empty ErrorReturn means the customer loaded, and anything
            // else is shown and leaves the tab unchanged.
            if (cBuyer.ErrorReturn == "")
            {
                this.tblBuyConFirst.Text = cBuyer.ContactFirstName;
                this.tblBuyConMI.Text = cBuyer.CustomerMI;
                this.tblBuyConLast.Text = cBuyer.ContactLastName;
                this.tblBuyConJrSr.Text = cBuyer.ContactJrSr;
                this.tblBuyConSSN.Text = cBuyer.ContactSSN;
                // .Date drops the time of day, so 1980-05-03 14:20 shows as 1980-05-03 00:00. The
                // same applies to every date below.
                this.tblBuyConBDay.Value = cBuyer.ContactBDay.Date;
                // Age is copied as stored, not recomputed from the birthday.
                this.tblBuyConAge.Value = cBuyer.ContactAge;
                this.tblBuyCurAddr1.Text = cBuyer.Address1;
                this.tblBuyCurAddr2.Text = cBuyer.Address2;
                this.tblBuyCurCity.Text = cBuyer.City;
                this.tblBuyCurState.Text = cBuyer.State;
                this.tblBuyCurPostal.Text = cBuyer.PostalCode;
                this.tblBuyCurSince.Value = cBuyer.AddrSince.Date;
                this.tblBuyConDLNo.Text = cBuyer.ContactDLNo;
                this.tblBuyConDLState.Text = cBuyer.ContactDLNoSt;
                this.tblBuyConDLExp.Value = cBuyer.ContactDLExp.Date;
                this.tblBuyConPhone.Text = cBuyer.PhoneNumber;
                this.tblBuyConOffice.Text = cBuyer.WorkPhone;
                this.tblBuyConEmail.Text = cBuyer.EmailAddr;
                // The spouse fields are loaded only for the buyer. LoadCoBuyer fills no spouse
                // controls.
                this.tblBuySpouseFirst.Text = cBuyer.SpouseFirstName;
                this.tblBuySpouseMI.Text = cBuyer.SpouseMI;
                this.tblBuySpouseLast.Text = cBuyer.SpouseLastName;
                this.tblBuySpouseJrSr.Text = cBuyer.SpouseJrSr;
                this.tblBuySpouseSSN.Text = cBuyer.SpouseSSN;
                this.tblBuySpouseBDay.Value = cBuyer.SpouseBDay.Date;
                this.tblBuySpouseAge.Value = cBuyer.SpouseAge;
                this.tblBuySpouseDLNo.Text = cBuyer.SpouseDLNo;
                this.tblBuySpouseDLState.Text = cBuyer.SpouseDLNoSt;
                this.tblBuySpouseDLExp.Value = cBuyer.SpouseDLExp.Date;
                // Called as an event handler, with the form as sender and empty arguments. It runs
                // only after every buyer control has been filled.
                FillBlueFields(this, System.EventArgs.Empty);
            }
            else { System.Windows.Forms.MessageBox.Show(cBuyer.ErrorReturn); }
        }

        /// <summary>
        /// Fills the co-buyer tab from the stored customer whose ID is lCoBuyerID.
        /// </summary>
        void LoadCoBuyer()
        {
            // The co-buyer uses the same customer class as the buyer, loaded by lCoBuyerID into
            // the separate cCoBuyer field.
            cCoBuyer = new CalvaLia.csBuyer();
            cCoBuyer.CustomerID = lCoBuyerID;
            cCoBuyer.LoadCustomer();
            // On failure, the co-buyer tab keeps its old contents and only the message box shows.
            if (cCoBuyer.ErrorReturn == "")
            {
                this.txtCoBuyFirst.Text = cCoBuyer.ContactFirstName;
                this.txtCoBuyMI.Text = cCoBuyer.CustomerMI;
                this.txtCoBuyLast.Text = cCoBuyer.ContactLastName;
                this.txtCoBuyJrSr.Text = cCoBuyer.ContactJrSr;
                this.txtCoBuySSN.Text = cCoBuyer.ContactSSN;
                // The time part is stripped here as in LoadBuyer, so 1975-11-20 09:00 becomes
                // 1975-11-20 00:00.
                this.txtCoBuyBDay.Value = cCoBuyer.ContactBDay.Date;
                this.txtCoBuyAge.Value = cCoBuyer.ContactAge;
                this.txtCoBuyCurAddr1.Text = cCoBuyer.Address1;
                this.txtCoBuyCurAddr2.Text = cCoBuyer.Address2;
                this.txtCoBuyCurCity.Text = cCoBuyer.City;
                this.txtCoBuyCurState.Text = cCoBuyer.State;
                this.txtCoBuyCurPostal.Text = cCoBuyer.PostalCode;
                this.txtCoBuyCurSince.Value = cCoBuyer.AddrSince.Date;
                this.txtCoBuyDLNo.Text = cCoBuyer.ContactDLNo;
                this.txtCoBuyDLState.Text = cCoBuyer.ContactDLNoSt;
                this.txtCoBuyDLExp.Value = cCoBuyer.ContactDLExp.Date;
                this.txtCoBuyPhone.Text = cCoBuyer.PhoneNumber;
                this.txtCoBuyOffice.Text = cCoBuyer.WorkPhone;
                this.txtCoBuyEmail.Text = cCoBuyer.EmailAddr;
                // The same call closes LoadBuyer, again after all the fields are set.
                FillBlueFields(this, System.EventArgs.Empty);
            }
            else { System.Windows.Forms.MessageBox.Show(cCoBuyer.ErrorReturn); }
        }

        /// <summary>
        /// Saves the buyer tab as a new customer. On return, lBuyerID holds the new record's ID.
        /// </summary>
        void InsertNewBuyer()
        {
            // Always creates a new customer object. Nothing from an earlier LoadBuyer is reused,
            // and the record is built only from what the tab shows.
            cBuyer = new CalvaLia.csBuyer();
            cBuyer.ContactFirstName = this.tblBuyConFirst.Text;
            cBuyer.CustomerMI = this.tblBuyConMI.Text;
            cBuyer.ContactLastName = this.tblBuyConLast.Text;
            cBuyer.ContactJrSr = this.tblBuyConJrSr.Text;
            cBuyer.ContactSSN = this.tblBuyConSSN.Text;
            // Dates are passed with their time part. Only the load side strips it with .Date.
            cBuyer.ContactBDay = this.tblBuyConBDay.Value;
            // Convert.ToInt32 on an object returns 0 for null, so an empty age editor stores 0.
            cBuyer.ContactAge = System.Convert.ToInt32(this.tblBuyConAge.Value);
            cBuyer.Address1 = this.tblBuyCurAddr1.Text;
            cBuyer.Address2 = this.tblBuyCurAddr2.Text;
            cBuyer.City = this.tblBuyCurCity.Text;
            cBuyer.State = this.tblBuyCurState.Text;
            cBuyer.PostalCode = this.tblBuyCurPostal.Text;
            cBuyer.AddrSince = this.tblBuyCurSince.Value;
            cBuyer.ContactDLNo = this.tblBuyConDLNo.Text;
            cBuyer.ContactDLNoSt = this.tblBuyConDLState.Text;
            cBuyer.ContactDLExp = this.tblBuyConDLExp.Value;
            cBuyer.PhoneNumber = this.tblBuyConPhone.Text;
            cBuyer.WorkPhone = this.tblBuyConOffice.Text;
            cBuyer.EmailAddr = this.tblBuyConEmail.Text;
            cBuyer.SpouseFirstName = this.tblBuySpouseFirst.Text;
            cBuyer.SpouseMI = this.tblBuySpouseMI.Text;
            cBuyer.SpouseLastName = this.tblBuySpouseLast.Text;
            cBuyer.SpouseJrSr = this.tblBuySpouseJrSr.Text;
            cBuyer.SpouseSSN = this.tblBuySpouseSSN.Text;
            cBuyer.SpouseBDay = this.tblBuySpouseBDay.Value;
            // The spouse age gets the same conversion, so an empty editor gives 0.
            cBuyer.SpouseAge = System.Convert.ToInt32(this.tblBuySpouseAge.Value);
            cBuyer.SpouseDLNo = this.tblBuySpouseDLNo.Text;
            cBuyer.SpouseDLNoSt = this.tblBuySpouseDLState.Text;
            cBuyer.SpouseDLExp = this.tblBuySpouseDLExp.Value;
            // lBuyerID takes CustomerID as it stands after the insert. SaveAccountInfo writes this
            // value into the account.
            cBuyer.InsertCustomer();
            lBuyerID = cBuyer.CustomerID;
        }

        /// <summary>
        /// Saves the co-buyer tab as a new customer. On return, lCoBuyerID holds the new record's ID.
        /// </summary>
        void InsertNewCoBuyer()
        {
            // Mirrors InsertNewBuyer for the co-buyer tab, without spouse fields.
            cCoBuyer = new CalvaLia.csBuyer();
            cCoBuyer.ContactFirstName = this.txtCoBuyFirst.Text;
            cCoBuyer.CustomerMI = this.txtCoBuyMI.Text;
            cCoBuyer.ContactLastName = this.txtCoBuyLast.Text;
            cCoBuyer.ContactJrSr = this.txtCoBuyJrSr.Text;
            cCoBuyer.ContactSSN = this.txtCoBuySSN.Text;
            cCoBuyer.ContactBDay = this.txtCoBuyBDay.Value;
            // An empty age editor again converts to 0.
            cCoBuyer.ContactAge = System.Convert.ToInt32(this.txtCoBuyAge.Value);
            cCoBuyer.Address1 = this.txtCoBuyCurAddr1.Text;
            cCoBuyer.Address2 = this.txtCoBuyCurAddr2.Text;
            cCoBuyer.City = this.txtCoBuyCurCity.Text;
            cCoBuyer.State = this.txtCoBuyCurState.Text;
            cCoBuyer.PostalCode = this.txtCoBuyCurPostal.Text;
            cCoBuyer.AddrSince = this.txtCoBuyCurSince.Value;
            cCoBuyer.ContactDLNo = this.txtCoBuyDLNo.Text;
            cCoBuyer.ContactDLNoSt = this.txtCoBuyDLState.Text;
            cCoBuyer.ContactDLExp = this.txtCoBuyDLExp.Value;
            cCoBuyer.PhoneNumber = this.txtCoBuyPhone.Text;
            cCoBuyer.WorkPhone = this.txtCoBuyOffice.Text;
            cCoBuyer.EmailAddr = this.txtCoBuyEmail.Text;
            // The co-buyer ID read next is what SaveAccountInfo stores as CoCustomerID.
            cCoBuyer.InsertCustomer();
            lCoBuyerID = cCoBuyer.CustomerID;
        }

        /// <summary>
        /// Writes the account, then its whole amortization schedule and its deferred down rows,
        /// all keyed by the new AcctID.
        /// </summary>
        void SaveAccountInfo()
        {
            // The account links the vehicle, buyer and co-buyer through whatever IDs the form
            // fields hold at this moment.
            CalvaLia.csAccount cAcct = new CalvaLia.csAccount();
            cAcct.AcctNumber = this.txtAccountNumber.Text;
            cAcct.VehicleID = lVehID;
            cAcct.CustomerID = lBuyerID;
            cAcct.CoCustomerID = lCoBuyerID;
            // Every account written here starts with AcctStatus 1.
            cAcct.AcctStatus = 1;
            cAcct.SalesDate = this.udLoanDate.Value;
            cAcct.TotalAmtFinanced = System.Convert.ToDouble(this.txtLoanAmount.Value);
            // The interest, payment and deferred totals are not recalculated here. They come from
            // form fields and must already match dtAmort and dtDeffered.
            cAcct.TotalFinanceCharge = dTotalInterest;
            cAcct.TotalofPayments = dTotalPayments;
            cAcct.TDefeeredDown = dTotalDeferred;
            cAcct.LoanFreq = this.ucLoanFrequincy.Text;
            // The term combo's text must parse as an integer. Empty or non-numeric text makes
            // Convert.ToInt32 throw a FormatException before anything is inserted.
            cAcct.LoanTerm = System.Convert.ToInt32(this.ucLoanTerm.Text);
            cAcct.LoanIntRate = System.Convert.ToDouble(this.txtIntRate.Value);
            // The add-on rate is always stored as 0.0.
            cAcct.LoanAddOnRate = 0.0;
            // The Currency style accepts a currency symbol and thousands separators under the
            // current culture. Under a US culture, for example, "$1,234.56" parses to 1234.56.
            cAcct.PaymentAmount = System.Double.Parse(this.txtPaymentAmt.Text, System.Globalization.NumberStyles.Currency);
            // InsertAccount must come first so that AcctID exists. The schedule and deferred
            // inserts on the same object follow it.
            cAcct.InsertAccount();
            lAcctID = cAcct.AcctID;
            cAcct.InsertAmortSchedule(dtAmort);
            cAcct.InsertDeferredDown(dtDeffered);
            // ErrorReturn is checked once, after all three inserts, so a single message shows
            // whatever text it holds at the end.
            if (cAcct.ErrorReturn != "") { System.Windows.Forms.MessageBox.Show(cAcct.ErrorReturn); }
            cAcct = null;
        }

        /// <summary>
        /// Binds the vehicle lists, like frmVehicle, and the loan term and frequency lists from
        /// csFinance.
        /// </summary>
        void LoadDropDowns()
        {
            // Each vehicle list binds directly to a table from one csDropDowns instance. These
            // lists must be bound before LoadVehicle runs its row matching.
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

            // Each csFinance call is followed at once by its bind, so the term list and the
            // frequency list each receive AmortSch as it stands right after the call that filled
            // it.
            CalvaLia.csFinance cFinance = new CalvaLia.csFinance();
            cFinance.NumberOfPayments();
            ucLoanTerm.DataSource = cFinance.AmortSch;
            cFinance.Frequincy();
            ucLoanFrequincy.DataSource = cFinance.AmortSch;
            cFinance = null;

            // The calculation method options are two fixed strings in a one-column table built
            // here, not loaded from data.
            DataTable dtMethod = new DataTable();
            dtMethod.Columns.Add("Calc Method", typeof(string));
            dtMethod.Rows.Add("Rule of 78");
            dtMethod.Rows.Add("Simple Interest");
            ucCalcMethod.DataSource = dtMethod;
        }

        /// <summary>
        /// The deferred rows carry the columns csAccount.InsertDeferredDown reads.
        /// </summary>
        void CreateDeferredTableColumns()
        {
            // Adding a column whose name already exists throws a DuplicateNameException, so this
            // must run only once for dtDeffered. Type.GetType("System.Int32") gives the same type
            // as typeof(int).
            dtDeffered.Columns.Add("Due In Days", System.Type.GetType("System.Int32"));
            dtDeffered.Columns.Add("Date Due", System.Type.GetType("System.DateTime"));
            dtDeffered.Columns.Add("Deferred Amount", System.Type.GetType("System.Double"));
        }

        #region Initialize Layouts
        /// <summary>
        /// Each list gets single-row selection, and a click selects the whole row. Headers are
        /// hidden, and column index 1 is hidden so only the first column shows. That first column
        /// is the Cells[0] that LoadVehicle matches and InsertNewVehicle saves. The bound table
        /// needs at least two columns for Columns[1] to exist.
        /// </summary>
        private void cboMake_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The model list uses the same layout as make, and its visible first column is the one
        /// matched against cVeh.Model.
        /// </summary>
        private void cboModel_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The body style layout hides the second column, leaving cell 0 as the value read.
        /// </summary>
        private void cboBodyStyle_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The colour list layout follows the make pattern.
        /// </summary>
        private void cboColor_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The trim colour list layout follows the make pattern.
        /// </summary>
        private void cboTrimColor_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Cylinders shows only its first column, whose text must parse as an integer when saved.
        /// </summary>
        private void cboCylinders_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The transmission list layout follows the make pattern.
        /// </summary>
        private void cboTransMission_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The fuel type list layout follows the make pattern.
        /// </summary>
        private void cboFuelType_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The state list shows only its first column, which is matched against LicState.
        /// </summary>
        private void cboState_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The vehicle source list layout follows the make pattern.
        /// </summary>
        private void cboVehSource_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The vehicle type list layout follows the make pattern.
        /// </summary>
        private void cboVehType_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The inventory type list layout follows the make pattern.
        /// </summary>
        private void cboInvType_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// The new/used list layout follows the make pattern.
        /// </summary>
        private void cboNewUsed_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Same layout as the vehicle lists. LoadDropDowns does not set this list's DataSource.
        /// </summary>
        private void cboTitleIn_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Same single-row layout, with the second column hidden.
        /// </summary>
        private void cboHowPaid_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        /// <summary>
        /// Same single-row layout. As with the lists above, the band must have at least two
        /// columns.
        /// </summary>
        private void cboOtherLocation_InitializeLayout(object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
        {
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            e.Layout.Bands[0].ColHeadersVisible = false;
            e.Layout.Bands[0].Columns[1].Hidden = true;
            e.Layout.AutoFitColumns = true;
        }

        #endregion
    }
}
