/*
 * Edits one buyer's contact, address, licence and spouse details through a csBuyer object. The
 * constructor loads the buyer when its ID is not zero, and MoveObjectToForm copies the object's
 * fields into the controls. On Save, MoveFormToObject copies them back, UpdateCustomer is called,
 * and the buyer is reloaded. The owning account-detail form is then asked to refresh either its
 * buyer or its co-buyer, and its reply is shown. Changing either birth date recomputes both age
 * boxes through DateDiff.
 */
using System;
using System.Windows.Forms;
using CalvaLia;

namespace TELTETOR
{
    public partial class frmBuyer : System.Windows.Forms.Form
    {

        /// <summary>
        /// BuyerID 0 skips loading, so the controls keep their designer defaults. f is kept for
        /// cmdSave_Click, which casts it to frmAcctDetail. Passing any other form type makes that
        /// cast throw InvalidCastException after a successful update.
        /// </summary>
        public frmBuyer(long BuyerID, Form f)
        {
            AcctDetails = f;
            InitializeComponent();
            lBuyerID = BuyerID;
            if (BuyerID != 0)
            {
                // This must run after InitializeComponent, because MoveObjectToForm and the error
                // branch both use controls that InitializeComponent creates.
                LoadBuyer();
            }
        }

        CalvaLia.csBuyer cBuyer = new CalvaLia.csBuyer();
        private Form AcctDetails;
        private long lBuyerID;


        Form fParent = Form.ActiveForm;

        private void LoadBuyer()
        {
            cBuyer.CustomerID = lBuyerID;
            cBuyer.LoadCustomer();
            // The form is filled only when LoadCustomer left ErrorReturn empty. Otherwise the
            // error is shown and Save is turned off, so the defaults are not saved over the buyer.
            if (cBuyer.ErrorReturn == "")
            {
                MoveObjectToForm();
            }
            else
            {
                MessageBox.Show(cBuyer.ErrorReturn);
                cmdSave.Enabled = false;
            }
        }

        private void cmdCancel_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void cmdCopyCurAddressBuyer_Click(object sender, EventArgs e)
        {
            // Overwrites every previous-address field with the current address, including the
            // since date, without asking first.
            tblBuyPrevAddr1.Text = tblBuyCurAddr1.Text;
            tblBuyPrevAddr2.Text = tblBuyCurAddr2.Text;
            tblBuyPrevCity.Text = tblBuyCurCity.Text;
            tblBuyPrevState.Text = tblBuyCurState.Text;
            tblBuyPrevPostal.Text = tblBuyCurPostal.Text;
            tblBuyPrevSince.Value = tblBuyCurSince.Value;
        }

        private void cmdSave_Click(object sender, EventArgs e)
        {

            //save data
            MoveFormToObject();
            // UpdateCustomer reports failure only through ErrorReturn, which the next line checks.
            // No exception is caught here.
            cBuyer.UpdateCustomer();
            //
            //reload buyer data
            //
            if (cBuyer.ErrorReturn == "")
            {
                cBuyer.CustomerID = lBuyerID;
                // The same object is reloaded under the ID the form was opened with, so cBuyer
                // matches what was just stored.
                cBuyer.LoadCustomer();

                string sMessage;
               frmAcctDetail fAcctDetail = (frmAcctDetail)AcctDetails;
                // Whichever of the owner's two slots holds this ID is refreshed: LoadBuyer when it
                // is the owner's BuyerID, otherwise LoadCoBuyer. The string that comes back is
                // shown as the message.
                if (fAcctDetail.BuyerID == lBuyerID)
                {
                    sMessage = fAcctDetail.LoadBuyer;
                }
                else
                {
                    sMessage = fAcctDetail.LoadCoBuyer;
                }
                MessageBox.Show(sMessage);
            }
            else
            {
                MessageBox.Show(cBuyer.ErrorReturn);
                // A failed update keeps the form open with the user's input, so Save can be tried
                // again.
                cBuyer.ErrorReturn = "";
                return;
            }
            cBuyer.ErrorReturn = "";
            // The form closes after a successful update. The buyer object is dropped, so nothing
            // may use cBuyer after this.
            cBuyer = null;
            Close();
        }

        private void MoveObjectToForm()
        {
            tblBuyConFirst.Text = cBuyer.ContactFirstName;
            tblBuyConLast.Text = cBuyer.ContactLastName;
            tblBuyConMI.Text = cBuyer.CustomerMI;
            tblBuyCurAddr1.Text = cBuyer.Address1;
            tblBuyCurAddr2.Text = cBuyer.Address2;
            tblBuyCurCity.Text = cBuyer.City;
            tblBuyCurState.Text = cBuyer.State;
            tblBuyCurPostal.Text = cBuyer.PostalCode;
            // Each date read from the object is cut to its Date part. MoveFormToObject, by
            // contrast, writes the pickers' Value back as it stands.
            tblBuyCurSince.Value = cBuyer.AddrSince.Date;
            tblBuyPrevAddr1.Text = cBuyer.PrevAddress1;
            tblBuyPrevAddr2.Text = cBuyer.PrevAddress2;
            tblBuyPrevCity.Text = cBuyer.PrevCity;
            tblBuyPrevState.Text = cBuyer.PrevState;
            tblBuyPrevPostal.Text = cBuyer.PrevPostalCode;
            tblBuyPrevSince.Value = cBuyer.PrevAddrSince.Date;
            tblBuyConSSN.Text = cBuyer.ContactSSN;
            tblBuyConBDay.Value = cBuyer.ContactBDay.Date;
            // Setting tblBuyConBDay on the line above fires ValueChanged when the date differs,
            // and CalculateDates then fills both age boxes. Writing the stored age here replaces
            // the computed contact age. The spouse age is replaced the same way at the end of this
            // method.
            tblBuyConAge.Text = cBuyer.ContactAge.ToString();
            tblBuyConDLNo.Text = cBuyer.ContactDLNo;
            tblBuyConDLState.Text = cBuyer.ContactDLNoSt;
            tblBuyConDLExp.Value = cBuyer.ContactDLExp.Date;
            tblBuyConPhone.Text = cBuyer.PhoneNumber;
            tblBuyConOffice.Text = cBuyer.WorkPhone;
            tblBuyConEmail.Text = cBuyer.EmailAddr;
            tblBuySpouseFirst.Text = cBuyer.SpouseFirstName;
            tblBuySpouseMI.Text = cBuyer.SpouseMI;
            tblBuySpouseLast.Text = cBuyer.SpouseLastName;
            tblBuySpouseJrSr.Text = cBuyer.SpouseJrSr;
            tblBuySpouseSSN.Text = cBuyer.SpouseSSN;
            tblBuySpouseBDay.Value = cBuyer.SpouseBDay.Date;
            tblBuySpouseAge.Text = cBuyer.SpouseAge.ToString();
            tblBuySpouseDLNo.Text = cBuyer.SpouseDLNo;
            tblBuySpouseDLState.Text = cBuyer.SpouseDLNoSt;
            tblBuySpouseDLExp.Value = cBuyer.SpouseDLExp.Date;
        }

        private void MoveFormToObject()
        {
            cBuyer.ContactFirstName = tblBuyConFirst.Text;
            cBuyer.ContactLastName = tblBuyConLast.Text;
            cBuyer.CustomerMI = tblBuyConMI.Text;
            cBuyer.Address1 = tblBuyCurAddr1.Text;
            cBuyer.Address2 = tblBuyCurAddr2.Text;
            cBuyer.City = tblBuyCurCity.Text;
            cBuyer.State = tblBuyCurState.Text;
            cBuyer.PostalCode = tblBuyCurPostal.Text;
            cBuyer.AddrSince = tblBuyCurSince.Value;
            cBuyer.PrevAddress1 = tblBuyPrevAddr1.Text;
            cBuyer.PrevAddress2 = tblBuyPrevAddr2.Text;
            cBuyer.PrevCity = tblBuyPrevCity.Text;
            cBuyer.PrevState = tblBuyPrevState.Text;
            cBuyer.PrevPostalCode = tblBuyPrevPostal.Text;
            cBuyer.PrevAddrSince = tblBuyPrevSince.Value;
            cBuyer.ContactSSN = tblBuyConSSN.Text;
            cBuyer.ContactBDay = tblBuyConBDay.Value;
            // The editor's Value is an object, so it is converted to int before it is stored in
            // the buyer.
            cBuyer.ContactAge = Convert.ToInt32( tblBuyConAge.Value);
            cBuyer.ContactDLNo = tblBuyConDLNo.Text;
            cBuyer.ContactDLNoSt = tblBuyConDLState.Text;
            cBuyer.ContactDLExp = tblBuyConDLExp.Value;
            cBuyer.PhoneNumber = tblBuyConPhone.Text;
            cBuyer.WorkPhone = tblBuyConOffice.Text;
            cBuyer.EmailAddr = tblBuyConEmail.Text;
            cBuyer.SpouseFirstName = tblBuySpouseFirst.Text;
            cBuyer.SpouseMI = tblBuySpouseMI.Text;
            cBuyer.SpouseLastName = tblBuySpouseLast.Text;
            cBuyer.SpouseJrSr = tblBuySpouseJrSr.Text;
            cBuyer.SpouseSSN = tblBuySpouseSSN.Text;
            cBuyer.SpouseBDay = tblBuySpouseBDay.Value;
            cBuyer.SpouseAge = Convert.ToInt32( tblBuySpouseAge.Value);
            cBuyer.SpouseDLNo = tblBuySpouseDLNo.Text;
            cBuyer.SpouseDLNoSt = tblBuySpouseDLState.Text;
            cBuyer.SpouseDLExp = tblBuySpouseDLExp.Value;
        }

        private void tblBuyConBDay_ValueChanged(object sender, EventArgs e)
        {
            // Both ages are recomputed whichever birth date changed, so a change to one picker
            // also rewrites the other person's age box.
            CalculateDates();
        }

        private void tblBuySpouseBDay_ValueChanged(object sender, EventArgs e)
        {
            CalculateDates();
        }

        private void CalculateDates()
        {

            //use this on each change, not only when show() call is made
            //since result would not load into fields

            //add years
            tblBuyConAge.Value = DateDiff("yyyy", tblBuyConBDay.Value, System.DateTime.Today);
            tblBuySpouseAge.Value = DateDiff("yyyy", tblBuySpouseBDay.Value, System.DateTime.Today);
        }



        /// <summary>
        /// The letter code selects the unit: m is minutes, s is seconds, t is ticks, mm is
        /// milliseconds, yyyy is floored 365-day years, and q is total days / 365 / 4. Any other
        /// code gives whole days. Every case except yyyy rounds with Convert.ToInt32. The result is
        /// an int returned as a double.
        /// </summary>
        private double DateDiff(string howtocompare, System.DateTime startDate,
        System.DateTime endDate)
        {
            Int32 dayDiff = 0;

            try
            {
                // Subtracting ticks gives a negative span when startDate is later than endDate.
                // That negative value is clamped at the end of the method.
                System.TimeSpan tsTimeSpan = new System.TimeSpan(endDate.Ticks - startDate.Ticks);
                switch (howtocompare.ToLower())
                {
                    case "m":
                        dayDiff = Convert.ToInt32(tsTimeSpan.TotalMinutes);
                        break;
                    case "s":
                        dayDiff = Convert.ToInt32(tsTimeSpan.TotalSeconds);
                        break;
                    case "t":
                        dayDiff = Convert.ToInt32(tsTimeSpan.Ticks);
                        break;
                    case "mm":
                        dayDiff = Convert.ToInt32(tsTimeSpan.TotalMilliseconds);
                        break;
                    case "yyyy":
                        dayDiff = Convert.ToInt32(Math.Floor(tsTimeSpan.TotalDays / 365));
                        break;
                    case "q":
                        dayDiff = Convert.ToInt32(tsTimeSpan.TotalDays / 365 / 4);
                        break;
                    default:
                        dayDiff = Convert.ToInt32(tsTimeSpan.TotalDays);
                        break;
                }
            }
            catch
            {
                // Any exception gives 0. For instance, Convert.ToInt32 overflows for the tick
                // count or the milliseconds of a span longer than about 24.8 days.
                dayDiff = 0;
            }
            // Negative differences become 0, so callers only ever get values of 0 or more.
            if (dayDiff <= -1)
            {
                dayDiff = 0;
            }
            return dayDiff;
        }


    }


}
