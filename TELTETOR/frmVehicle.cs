/*
 * Declares the controls of a vehicle details form, covering stock number, VIN, year, make, model,
 * colors, costs, book and asking prices, purchase source and dates, mileage, plates and state,
 * together with the form's disposal logic. The controls sit in group boxes on panels inside an
 * outer NicePanel. Coded choices use Infragistics UltraCombo drop-downs, money values use
 * UltraCurrencyEditor boxes, dates use DateTimePickers, and Save, Print and Cancel buttons sit
 * alongside. Dispose releases the components container before the base Form tears down its own
 * handle and child controls.
 */
using System.ComponentModel;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinSchedule;
using Infragistics.Win.UltraWinGrid;
using CalvaLia;
using System.Data.SqlClient;


namespace TELTETOR
{
	public partial class frmVehicle : System.Windows.Forms.Form
	{
		/// <summary>
		/// Holds non-control components created by the designer; it stays null when none were
		/// added, which is why Dispose checks it before use.
		/// </summary>
		private System.ComponentModel.IContainer components;
		/// <summary>
		/// Outer panel that hosts Panel1, Panel2 and the group boxes of vehicle details.
		/// </summary>
		internal PureComponents.NicePanel.NicePanel npVehDetails;
		internal System.Windows.Forms.Panel Panel2;
		internal System.Windows.Forms.Panel Panel1;
		internal System.Windows.Forms.GroupBox GroupBox16;
		/// <summary>
		/// UltraCombo fields are private while most other controls are internal, so other classes
		/// in the assembly can reach the labels, text boxes and buttons but not these drop-downs.
		/// </summary>
		private Infragistics.Win.UltraWinGrid.UltraCombo cboNewUsed;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboInvType;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboVehType;
		internal System.Windows.Forms.Label Label63;
		internal System.Windows.Forms.Label Label59;
		internal System.Windows.Forms.Label Label60;
		internal System.Windows.Forms.Label Label62;
		internal System.Windows.Forms.TextBox txtvdStockNumber;
		internal System.Windows.Forms.GroupBox GroupBox4;
		internal System.Windows.Forms.Label Label21;
		/// <summary>
		/// The cost figures in GroupBox4 are plain TextBoxes, unlike the price fields below, which
		/// use currency editors.
		/// </summary>
		internal System.Windows.Forms.TextBox txtvdTotalCost;
		internal System.Windows.Forms.Label Label22;
		internal System.Windows.Forms.TextBox txtvdROTotals;
		internal System.Windows.Forms.Label Label23;
		internal System.Windows.Forms.TextBox txtvdVehicleCost;
		internal System.Windows.Forms.GroupBox GroupBox3;
		/// <summary>
		/// Price fields use UltraCurrencyEditor rather than TextBox, so they hold typed currency
		/// values instead of free text.
		/// </summary>
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdWebWholesale;
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdWebRetailPrice;
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdAskingPrice;
		internal System.Windows.Forms.Label Label18;
		internal System.Windows.Forms.Label Label19;
		internal System.Windows.Forms.Label Label20;
		internal System.Windows.Forms.GroupBox GroupBox2;
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdMSRP;
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvbWholeSaleBook;
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdRetailBook;
		internal System.Windows.Forms.Label Label17;
		internal System.Windows.Forms.Label Label15;
		internal System.Windows.Forms.Label Label16;
		internal System.Windows.Forms.GroupBox GroupBox5;
		/// <summary>
		/// The purchase amount, vehicle source, date paid and date due are grouped in GroupBox5.
		/// </summary>
		private Infragistics.Win.UltraWinEditors.UltraCurrencyEditor txtvdPurchaseAmount;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboVehSource;
		internal System.Windows.Forms.DateTimePicker dtvdDatePaid;
		internal System.Windows.Forms.DateTimePicker dtvdDateDue;
		internal System.Windows.Forms.Label Label33;
		internal System.Windows.Forms.Label Label24;
		internal System.Windows.Forms.Label Label25;
		internal System.Windows.Forms.Label Label26;
		internal System.Windows.Forms.GroupBox GroupBox1;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboFuelType;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboTransMission;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboCylinders;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboTrimColor;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboColor;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboBodyStyle;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboModel;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboMake;
		internal System.Windows.Forms.Label label1;
		internal System.Windows.Forms.Label Label14;
		internal System.Windows.Forms.Label Label11;
		internal System.Windows.Forms.Label Label12;
		internal System.Windows.Forms.Label Label13;
		internal System.Windows.Forms.Label Label9;
		internal System.Windows.Forms.Label Label10;
		internal System.Windows.Forms.Label Label8;
		internal System.Windows.Forms.Label Label7;
		internal System.Windows.Forms.Label Label5;
		internal System.Windows.Forms.Label Label6;
		internal System.Windows.Forms.TextBox txtvdDriveTrain;
		internal System.Windows.Forms.TextBox txtvdEngine;
		internal System.Windows.Forms.Label Label3;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.TextBox txtvdLicPlateNo;
		internal System.Windows.Forms.TextBox txtvdMileageIn;
		internal System.Windows.Forms.Label Label2;
		internal System.Windows.Forms.TextBox txtvdYear;
		internal System.Windows.Forms.TextBox txtvdVIN;
		internal System.Windows.Forms.GroupBox GroupBox7;
		internal System.Windows.Forms.Label Label30;
		internal System.Windows.Forms.TextBox txtvdROS;
		internal System.Windows.Forms.Label Label32;
		internal System.Windows.Forms.TextBox txtvdMileageOut;
		internal System.Windows.Forms.Button cmdSave;
		internal System.Windows.Forms.Button cmdPrint;
		internal System.Windows.Forms.GroupBox GroupBox6;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboState;
		/// <summary>
		/// The expiration date, date in, state and age are grouped in GroupBox6.
		/// </summary>
		internal System.Windows.Forms.DateTimePicker dtvdExpDate;
		internal System.Windows.Forms.DateTimePicker dtvdDateIn;
		internal System.Windows.Forms.Label Label31;
		internal System.Windows.Forms.Label Label27;
		internal System.Windows.Forms.Label Label28;
		internal System.Windows.Forms.TextBox txtvdAge;
		internal System.Windows.Forms.Label Label29;
		internal System.Windows.Forms.Button cmdCancel;
		/// <summary>
		/// Holds a reference to another Form; Dispose below releases only the components container,
		/// not this form.
		/// </summary>
		private Form AcctDetails;
		/// <summary>
		/// Starts at 0; being a long, it can hold ids beyond the Int32 range.
		/// </summary>
		private long lVehID = 0;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// disposing is true for an explicit Dispose call and false from the finalizer, where
			// managed objects such as the container may already be finalized and must not be
			// touched.
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			// Runs in both cases so the Form base class releases its window handle and child
			// controls.
			base.Dispose( disposing );
		}
	}
}
