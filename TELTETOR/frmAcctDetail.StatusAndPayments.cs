#define TRACE
#pragma warning disable 1591
using System;
using CalvaLia;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;

namespace TELTETOR
{
	/// <summary> 
	/// Form Code for Account Detail 
	/// </summary> 
	public partial class frmAcctDetail : System.Windows.Forms.Form
	{
		/// <summary>
		/// Event handler for Late Fees Button click 
		/// </summary> 
		private void cmdFees1_Click(object sender, EventArgs e)
		{
			LateFees();
		}

		/// <summary>
		/// Moves focus to the Account Status button 
		/// </summary>
		private void BounceAccountDetails(object sender, EventArgs e)
		{
			cmdAcctStatus.Select();
		}
		
		/// <summary>
		/// Moves focus to the Inventory Details button
		/// </summary> 
		private void BounceVehicleDetails(object sender, EventArgs e)
		{
			cmdInvDetails.Select();
		}
		
		/// <summary>
		/// Moves focus to the Buyer Details button 
		/// </summary>
		private void BounceBuyerDetails(object sender, EventArgs e)
		{
			cmdCustomerDetails1.Select();
		}

		/// <summary> 
		/// Moves focus to the CoBuyer Details button
		/// </summary>
		private void BounceCoBuyerDetails(object sender, EventArgs e)
		{
			cmdCustomerDetails2.Select();
		}

		private void CalculateAges(object sender, EventArgs e)
		{
		}

		/// <summary>
		/// Event Handler for Deferred Button Click 
		/// </summary>
		private void cmdDeffered2_Click(object sender, EventArgs e)
		{
			DeferredDown();
		}

		/// <summary>
		/// Event Handler for Deferred Button Click 
		/// </summary> 
		private void cmdDeferred1_Click(object sender, EventArgs e)
		{
			DeferredDown();
		}

		/// <summary>
		/// Event Handler to Format Amortization Schedule DataGrid
		/// </summary> 
		private void ugAmortSchedule_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = SelectType.Single;
			e.Layout.Override.CellClickAction = CellClickAction.RowSelect;
			// Columns are addressed by index, so the currency formats depend on the column order
			// of the bound data.
			e.Layout.Bands[0].Columns[2].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[3].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[4].Format = "$#,##0.00";
			e.Layout.AutoFitColumns = true; 
		}

		/// <summary>
		/// Event Handler for Total Received DataGrid For Formatting 
		/// </summary> 
		private void ugAllPayments_InitializeLayout(object sender, InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = SelectType.Single;
			e.Layout.Override.CellClickAction = CellClickAction.RowSelect;
			// Columns 0 and 1 are hidden but still read by the void and NSF handlers, so hide them
			// rather than remove them.
			e.Layout.Bands[0].Columns[ 0].Hidden = true; 
			e.Layout.Bands[0].Columns[ 1].Hidden = true; 
			e.Layout.Bands[0].Columns[ 5].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[ 7].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[ 8].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[ 9].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[10].Format = "$#,##0.00";
			e.Layout.Bands[0].Columns[11].Format = "$#,##0.00";
			// Column 11 gets a currency format and is then hidden, so the format only matters if
			// the column is shown again.
			e.Layout.Bands[0].Columns[11].Hidden = true; 
			e.Layout.Bands[0].Columns[12].Hidden = true; 
			e.Layout.Bands[0].Columns[13].Hidden = true; 
			e.Layout.Bands[0].Columns[14].Hidden = true; 
			e.Layout.AutoFitColumns = true; 
		}

		/// <summary>
		/// Event Handler for Status Button Click 
		/// </summary> 
		private void cmdAcctStatus_Click(object sender, EventArgs e)
		{
			// The status dialog is modal and gets this form, so it can act on this account before
			// control returns here.
			Form StatusDialog = new frmStatus(this);
			if (StatusDialog.ShowDialog() == DialogResult.OK)
			{
				UpdateAcctStatus();
				GetStatus();
			}
		}
		
		/// <summary>
		/// Updates Status in Account Information 
		/// </summary> 
		private void UpdateAcctStatus()
		{
			csAccount Acct      = new csAccount();
			Acct.AcctID         = lAcctID;
			Acct.LoadAccount();
			// lAcctStatusID is expected to be set, for example by frmStatus, before this runs; the
			// account is loaded first so that only its status changes when it is saved.
			Acct.AcctStatus     = Convert.ToInt32(lAcctStatusID);
			Acct.UpdateAccount();
			Acct = null;
		}
		
		/// <summary>
		/// Get Status from DataGrid Status Info 
		/// </summary>
		private void GetStatus()
		{
			csAcctStatus AcctStatus     = new csAcctStatus();
			AcctStatus.AcctStatusID     = lAcctStatusID;
			AcctStatus.LoadStatus();
			txtAcctStatus.Text          = AcctStatus.AcctStatus;
			AcctStatus = null;
		}
		
		/// <summary>
		/// Event Handler for Void Payment Click (Added 11/19/2009 - Allows User to Void a Payment in Case of Bounce) 
		/// </summary>
		private void cmdVoidPayment_Click(object sender, EventArgs e)
		{
			try{
				if (ugAllPayments.Selected.Rows != null)
				{
					if(MessageBox.Show("Are you sure that you want to void this payment?","Confirm Payment Void",
						MessageBoxButtons.YesNo) == DialogResult.Yes)
					{
						csPayments paymentInfo = new csPayments();
						// Only the first selected row is used. Cell 0 holds the payment ID and is
						// hidden in the grid layout, so the grid's column order must keep the ID
						// at index 0.
						paymentInfo.PaymentID = Convert.ToInt64(ugAllPayments.Selected.Rows[0].Cells[0].Text);
						paymentInfo.LoadPaymentInfo();

						// The record is kept with status VOID and all its amounts zeroed, so it
						// stays in history but adds nothing to the totals.
						paymentInfo.PmtStatus = "VOID";
						paymentInfo.PrincipalPaid = 0.00;
						paymentInfo.InterestPaid = 0.00;
						paymentInfo.LateFeePaid = 0.00;
						paymentInfo.AdjFeePaid = 0.00;
						paymentInfo.AmtPaid = 0.00;
						paymentInfo.UpdatePayment(); 
						paymentInfo = null; 

						// Totals must be reloaded before the payoff, after UpdatePayment has saved
						// the zeroed amounts; otherwise the screen still shows the old figures.
						LoadPayTotals();
						LoadGrandTotals();
						LoadLoanPayoff();
					}
				}
			}catch(Exception ex){
				// With no row selected, Rows[0] throws and this message text is what tells that
				// case apart, so the Rows null check above does not stop it. Changing the message
				// string or the exception's wording breaks this branch.
				if(ex.Message == "Index was outside the bounds of the array.")
				{
					MessageBox.Show("You must first select a payment before Voiding it.");
				}
				else
				{
					MessageBox.Show(ex.Message);
				}
			}
		}

		/// <summary>
		/// Event Handler for Mark NSF Click (Marks a Bounced Payment as Bad) 
		/// </summary> 
		private void cmdMarkNSF_Click(object sender, EventArgs e)
		{
			try{
				if (ugAllPayments.Selected.Rows != null)
				{
					if(MessageBox.Show("Are you sure that you want to mark this payment as Bad?","Confirm Bad Payment",
						MessageBoxButtons.YesNo) == DialogResult.Yes)
					{
						csPayments paymentInfo = new csPayments();
						// Same selection rule as the void handler: hidden cell 0 of the first
						// selected row must hold the payment ID.
						paymentInfo.PaymentID = Convert.ToInt64(ugAllPayments.Selected.Rows[0].Cells[0].Text);
						paymentInfo.LoadPaymentInfo();
						//Mark the payment as BAD and zero its amounts. 
						paymentInfo.PmtStatus = "BAD";
						paymentInfo.PrincipalPaid = 0.00;
						paymentInfo.InterestPaid = 0.00;
						paymentInfo.LateFeePaid = 0.00;
						paymentInfo.AdjFeePaid = 0.00;
						paymentInfo.AmtPaid = 0.00;
						paymentInfo.UpdatePayment();
						paymentInfo = null;

						LoadPayTotals();
						LoadGrandTotals();
						LoadLoanPayoff();
					}
				}
			}catch(Exception ex){
				// The no-selection message here says "Voiding" even though this handler marks a
				// payment as Bad.
				if(ex.Message == "Index was outside the bounds of the array.")
				{
					MessageBox.Show("You must first select a payment before Voiding it.");
				}
				else
				{
					MessageBox.Show(ex.Message);
				}
			}
		}
	}
}
