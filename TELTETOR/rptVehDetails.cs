/*
 * Builds a report whose layout is loaded at run time from the embedded resource
 * "TELTETOR.BHPH_Reports.rptVehDetails.rpx" instead of being set up in code. The constructor calls
 * InitializeReport, which loads that layout and then points each field at a section or control the
 * layout created. Sections are found by name, but every control is found by its position in the
 * PageHeader's Controls collection, from 0 to 109. So the fields are only right while the layout
 * keeps that exact control order, and nothing here fills the controls with data.
 */
namespace TELTETOR
{
	/// <summary>
	/// Summary description for rptVehDetails.
	/// </summary>
	public class rptVehDetails : DataDynamics.ActiveReports.ActiveReport
	{
		/// <summary>
		/// Holds all 110 controls bound below. It is set from Sections["PageHeader"] after the
		/// layout loads and stays null until then.
		/// </summary>
		private DataDynamics.ActiveReports.PageHeader PageHeader;
		/// <summary>
		/// Bound to PageHeader control 0, the first item in the layout's header control order.
		/// </summary>
		private DataDynamics.ActiveReports.Picture Picture;
		/// <summary>
		/// Bound to header controls 1 through 9, in the order these nine text box fields are
		/// declared. Each cast is to TextBox, so an edit that moves a Label into this range throws
		/// InvalidCastException while binding.
		/// </summary>
		private DataDynamics.ActiveReports.TextBox txtCompanyName;
		private DataDynamics.ActiveReports.TextBox txtAddress;
		private DataDynamics.ActiveReports.TextBox txtCity;
		private DataDynamics.ActiveReports.TextBox txtStateOrProvince;
		private DataDynamics.ActiveReports.TextBox txtPostalCode;
		private DataDynamics.ActiveReports.TextBox txtPhoneNumber;
		private DataDynamics.ActiveReports.TextBox txtFaxNumber;
		private DataDynamics.ActiveReports.TextBox txtEmailAddr;
		private DataDynamics.ActiveReports.TextBox txtWebsite;
		/// <summary>
		/// The labels in this block take header indexes 10 to 17 in declared order. Their numeric
		/// suffixes do not track their index: Label41 sits at 12 and Label5 at 14.
		/// </summary>
		private DataDynamics.ActiveReports.Label Label;
		private DataDynamics.ActiveReports.Label Label1;
		private DataDynamics.ActiveReports.Label Label41;
		private DataDynamics.ActiveReports.Label Label42;
		private DataDynamics.ActiveReports.Label Label5;
		private DataDynamics.ActiveReports.Label Label6;
		private DataDynamics.ActiveReports.Label Label7;
		private DataDynamics.ActiveReports.Label Label9;
		/// <summary>
		/// Text boxes and labels from here down to Label18 take indexes 18 to 45, interleaved in
		/// the order declared. For example, txtVinNumber is 18, txtModel is 24 and txtInventoryType
		/// is 43.
		/// </summary>
		private DataDynamics.ActiveReports.TextBox txtVinNumber;
		private DataDynamics.ActiveReports.TextBox txtVehicleYear;
		private DataDynamics.ActiveReports.TextBox txtLicense;
		private DataDynamics.ActiveReports.TextBox txtMake;
		private DataDynamics.ActiveReports.Label Label2;
		private DataDynamics.ActiveReports.Label Label3;
		private DataDynamics.ActiveReports.TextBox txtModel;
		private DataDynamics.ActiveReports.TextBox txtTitleNumber;
		private DataDynamics.ActiveReports.Label Label4;
		private DataDynamics.ActiveReports.TextBox txtBodyStyle;
		private DataDynamics.ActiveReports.Label Label10;
		private DataDynamics.ActiveReports.TextBox txtEngine;
		private DataDynamics.ActiveReports.Label Label11;
		private DataDynamics.ActiveReports.Label Label12;
		private DataDynamics.ActiveReports.Label Label13;
		private DataDynamics.ActiveReports.TextBox txtFuelType;
		private DataDynamics.ActiveReports.TextBox txtTrans;
		private DataDynamics.ActiveReports.TextBox txtIgnitionKeyNumber;
		private DataDynamics.ActiveReports.Label Label14;
		private DataDynamics.ActiveReports.TextBox txtStockNumber;
		private DataDynamics.ActiveReports.TextBox txtVehicleType;
		private DataDynamics.ActiveReports.Label Label15;
		private DataDynamics.ActiveReports.Label Label16;
		private DataDynamics.ActiveReports.TextBox txtNewUsed;
		private DataDynamics.ActiveReports.TextBox txtMileageIn;
		private DataDynamics.ActiveReports.TextBox txtInventoryType;
		private DataDynamics.ActiveReports.Label Label17;
		private DataDynamics.ActiveReports.Label Label18;
		/// <summary>
		/// Bound to header index 46, between the last label of the vehicle block and the first
		/// check box.
		/// </summary>
		private DataDynamics.ActiveReports.Shape Shape;
		/// <summary>
		/// The 44 check box fields CheckBox through CheckBox43 take the contiguous indexes 47 to
		/// 90. The rule is CheckBoxN at 47 + N, with the unsuffixed CheckBox at 47.
		/// </summary>
		private DataDynamics.ActiveReports.CheckBox CheckBox;
		private DataDynamics.ActiveReports.CheckBox CheckBox1;
		private DataDynamics.ActiveReports.CheckBox CheckBox2;
		private DataDynamics.ActiveReports.CheckBox CheckBox3;
		private DataDynamics.ActiveReports.CheckBox CheckBox4;
		private DataDynamics.ActiveReports.CheckBox CheckBox5;
		private DataDynamics.ActiveReports.CheckBox CheckBox6;
		private DataDynamics.ActiveReports.CheckBox CheckBox7;
		private DataDynamics.ActiveReports.CheckBox CheckBox8;
		private DataDynamics.ActiveReports.CheckBox CheckBox9;
		private DataDynamics.ActiveReports.CheckBox CheckBox10;
		private DataDynamics.ActiveReports.CheckBox CheckBox11;
		private DataDynamics.ActiveReports.CheckBox CheckBox12;
		private DataDynamics.ActiveReports.CheckBox CheckBox13;
		private DataDynamics.ActiveReports.CheckBox CheckBox14;
		private DataDynamics.ActiveReports.CheckBox CheckBox15;
		private DataDynamics.ActiveReports.CheckBox CheckBox16;
		private DataDynamics.ActiveReports.CheckBox CheckBox17;
		private DataDynamics.ActiveReports.CheckBox CheckBox18;
		private DataDynamics.ActiveReports.CheckBox CheckBox19;
		private DataDynamics.ActiveReports.CheckBox CheckBox20;
		private DataDynamics.ActiveReports.CheckBox CheckBox21;
		private DataDynamics.ActiveReports.CheckBox CheckBox22;
		private DataDynamics.ActiveReports.CheckBox CheckBox23;
		private DataDynamics.ActiveReports.CheckBox CheckBox24;
		private DataDynamics.ActiveReports.CheckBox CheckBox25;
		private DataDynamics.ActiveReports.CheckBox CheckBox26;
		private DataDynamics.ActiveReports.CheckBox CheckBox27;
		private DataDynamics.ActiveReports.CheckBox CheckBox28;
		private DataDynamics.ActiveReports.CheckBox CheckBox29;
		private DataDynamics.ActiveReports.CheckBox CheckBox30;
		private DataDynamics.ActiveReports.CheckBox CheckBox31;
		private DataDynamics.ActiveReports.CheckBox CheckBox32;
		private DataDynamics.ActiveReports.CheckBox CheckBox33;
		private DataDynamics.ActiveReports.CheckBox CheckBox34;
		private DataDynamics.ActiveReports.CheckBox CheckBox35;
		private DataDynamics.ActiveReports.CheckBox CheckBox36;
		private DataDynamics.ActiveReports.CheckBox CheckBox37;
		private DataDynamics.ActiveReports.CheckBox CheckBox38;
		private DataDynamics.ActiveReports.CheckBox CheckBox39;
		private DataDynamics.ActiveReports.CheckBox CheckBox40;
		private DataDynamics.ActiveReports.CheckBox CheckBox41;
		private DataDynamics.ActiveReports.CheckBox CheckBox42;
		private DataDynamics.ActiveReports.CheckBox CheckBox43;
		/// <summary>
		/// Label8 is at index 91, and Label19 to Label25 follow at 92 to 98. Label numbers here are
		/// not contiguous with the earlier labels or with their index.
		/// </summary>
		private DataDynamics.ActiveReports.Label Label8;
		private DataDynamics.ActiveReports.Label Label19;
		private DataDynamics.ActiveReports.Label Label20;
		private DataDynamics.ActiveReports.Label Label21;
		private DataDynamics.ActiveReports.Label Label22;
		private DataDynamics.ActiveReports.Label Label23;
		private DataDynamics.ActiveReports.Label Label24;
		private DataDynamics.ActiveReports.Label Label25;
		/// <summary>
		/// These six text boxes take indexes 99 to 104 in declared order, so txtAskingPrice is 99
		/// and txtTireWasteFee is 104.
		/// </summary>
		private DataDynamics.ActiveReports.TextBox txtAskingPrice;
		private DataDynamics.ActiveReports.TextBox txtMSRP;
		private DataDynamics.ActiveReports.TextBox txtROTotals;
		private DataDynamics.ActiveReports.TextBox txtLicenseFee;
		private DataDynamics.ActiveReports.TextBox txtWeightFee;
		private DataDynamics.ActiveReports.TextBox txtTireWasteFee;
		/// <summary>
		/// Bound to index 105, the second Shape in the header after the one at 46.
		/// </summary>
		private DataDynamics.ActiveReports.Shape Shape1;
		private DataDynamics.ActiveReports.Label Label26;
		/// <summary>
		/// Label26 at 106 and txtDateIn at 107 are bound as a consecutive pair.
		/// </summary>
		private DataDynamics.ActiveReports.TextBox txtDateIn;
		private DataDynamics.ActiveReports.Label Label27;
		/// <summary>
		/// Bound to index 109, the highest index used, so the header needs at least 110 controls
		/// for binding to finish.
		/// </summary>
		private DataDynamics.ActiveReports.TextBox txtVehicleSource;
		/// <summary>
		/// Assigned from Sections["Detail"] but no controls are bound from it. Any controls the
		/// layout places there are reachable only through Detail.Controls.
		/// </summary>
		private DataDynamics.ActiveReports.Detail Detail;
		/// <summary>
		/// Assigned by name like the other sections, and likewise has no controls bound to fields.
		/// </summary>
		private DataDynamics.ActiveReports.PageFooter PageFooter;

		/// <summary>
		/// Running InitializeReport here means every field is set as soon as construction returns.
		/// Any failure while loading or binding the layout surfaces from this constructor.
		/// </summary>
		public rptVehDetails()
		{
			//
			// Required for Windows Form Designer support
			//
			InitializeReport();
		}

		#region ActiveReport Designer generated code
		/// <summary>
		/// Public, yet already called by the constructor. The section lookups and all the casts
		/// depend on LoadLayout having run first in this same method.
		/// </summary>
		public void InitializeReport()
		{
			// LoadLayout must come before everything else because Sections and each section's
			// Controls are only filled by it. The name passed must match the embedded resource
			// name exactly, including its namespace and folder prefix, and this.GetType() ties the
			// lookup to this report's type.
			this.LoadLayout(this.GetType(), "TELTETOR.BHPH_Reports.rptVehDetails.rpx");
			// Sections are fetched by name, so reordering sections in the layout is harmless as
			// long as these names stay the same. A section of another kind under one of these
			// names makes the cast throw InvalidCastException.
			this.PageHeader = ((DataDynamics.ActiveReports.PageHeader)(this.Sections["PageHeader"]));
			this.Detail = ((DataDynamics.ActiveReports.Detail)(this.Sections["Detail"]));
			this.PageFooter = ((DataDynamics.ActiveReports.PageFooter)(this.Sections["PageFooter"]));
			// From here on, every control is bound by position, not by name. If the layout's order
			// changes, a swap between two controls of the same type binds quietly to the wrong
			// one, such as txtAddress and txtCity trading indexes 2 and 3. A swap between types,
			// such as TextBox and Label, throws InvalidCastException.
			this.Picture = ((DataDynamics.ActiveReports.Picture)(this.PageHeader.Controls[0]));
			this.txtCompanyName = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[1]));
			this.txtAddress = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[2]));
			this.txtCity = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[3]));
			this.txtStateOrProvince = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[4]));
			this.txtPostalCode = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[5]));
			this.txtPhoneNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[6]));
			this.txtFaxNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[7]));
			this.txtEmailAddr = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[8]));
			this.txtWebsite = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[9]));
			// The index run switches from text boxes to labels here. Labels 10 through 17 must
			// stay Label controls, or the casts fail.
			this.Label = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[10]));
			this.Label1 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[11]));
			this.Label41 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[12]));
			this.Label42 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[13]));
			this.Label5 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[14]));
			this.Label6 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[15]));
			this.Label7 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[16]));
			this.Label9 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[17]));
			// Start of the 18 to 45 run, where text boxes and labels alternate. This is the part
			// most likely to misbind quietly if one item is moved in the layout.
			this.txtVinNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[18]));
			this.txtVehicleYear = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[19]));
			this.txtLicense = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[20]));
			this.txtMake = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[21]));
			this.Label2 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[22]));
			this.Label3 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[23]));
			this.txtModel = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[24]));
			this.txtTitleNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[25]));
			this.Label4 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[26]));
			this.txtBodyStyle = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[27]));
			this.Label10 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[28]));
			this.txtEngine = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[29]));
			this.Label11 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[30]));
			this.Label12 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[31]));
			this.Label13 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[32]));
			this.txtFuelType = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[33]));
			this.txtTrans = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[34]));
			this.txtIgnitionKeyNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[35]));
			this.Label14 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[36]));
			this.txtStockNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[37]));
			this.txtVehicleType = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[38]));
			this.Label15 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[39]));
			this.Label16 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[40]));
			this.txtNewUsed = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[41]));
			this.txtMileageIn = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[42]));
			this.txtInventoryType = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[43]));
			this.Label17 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[44]));
			this.Label18 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[45]));
			// A single Shape sits between the vehicle fields and the check boxes. Adding or
			// removing a control before it shifts every index after 46.
			this.Shape = ((DataDynamics.ActiveReports.Shape)(this.PageHeader.Controls[46]));
			// The check box run follows CheckBoxN = 47 + N. For example, CheckBox10 is 57 and
			// CheckBox43 is 90. Because all 44 are the same type, reordering them in the layout
			// never throws and only changes which field refers to which box.
			this.CheckBox = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[47]));
			this.CheckBox1 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[48]));
			this.CheckBox2 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[49]));
			this.CheckBox3 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[50]));
			this.CheckBox4 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[51]));
			this.CheckBox5 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[52]));
			this.CheckBox6 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[53]));
			this.CheckBox7 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[54]));
			this.CheckBox8 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[55]));
			this.CheckBox9 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[56]));
			this.CheckBox10 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[57]));
			this.CheckBox11 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[58]));
			this.CheckBox12 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[59]));
			this.CheckBox13 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[60]));
			this.CheckBox14 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[61]));
			this.CheckBox15 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[62]));
			this.CheckBox16 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[63]));
			this.CheckBox17 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[64]));
			this.CheckBox18 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[65]));
			this.CheckBox19 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[66]));
			this.CheckBox20 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[67]));
			this.CheckBox21 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[68]));
			this.CheckBox22 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[69]));
			this.CheckBox23 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[70]));
			this.CheckBox24 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[71]));
			this.CheckBox25 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[72]));
			this.CheckBox26 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[73]));
			this.CheckBox27 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[74]));
			this.CheckBox28 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[75]));
			this.CheckBox29 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[76]));
			this.CheckBox30 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[77]));
			this.CheckBox31 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[78]));
			this.CheckBox32 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[79]));
			this.CheckBox33 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[80]));
			this.CheckBox34 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[81]));
			this.CheckBox35 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[82]));
			this.CheckBox36 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[83]));
			this.CheckBox37 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[84]));
			this.CheckBox38 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[85]));
			this.CheckBox39 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[86]));
			this.CheckBox40 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[87]));
			this.CheckBox41 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[88]));
			this.CheckBox42 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[89]));
			this.CheckBox43 = ((DataDynamics.ActiveReports.CheckBox)(this.PageHeader.Controls[90]));
			// The first control after the check boxes is at index 91, right after CheckBox43 at
			// 90. It starts the run of eight labels that ends at 98.
			this.Label8 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[91]));
			this.Label19 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[92]));
			this.Label20 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[93]));
			this.Label21 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[94]));
			this.Label22 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[95]));
			this.Label23 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[96]));
			this.Label24 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[97]));
			this.Label25 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[98]));
			// The six price and fee text boxes take 99 to 104. As with the check boxes, a swap
			// among them binds a field to the wrong box without any error.
			this.txtAskingPrice = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[99]));
			this.txtMSRP = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[100]));
			this.txtROTotals = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[101]));
			this.txtLicenseFee = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[102]));
			this.txtWeightFee = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[103]));
			this.txtTireWasteFee = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[104]));
			// Shape1 at 105 separates the price and fee boxes from the last label and text box
			// pairs.
			this.Shape1 = ((DataDynamics.ActiveReports.Shape)(this.PageHeader.Controls[105]));
			this.Label26 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[106]));
			this.txtDateIn = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[107]));
			this.Label27 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[108]));
			// This is the last binding, at index 109. Controls appended to the end of the header
			// leave all bindings above intact, but inserting one anywhere earlier shifts every
			// later index by one.
			this.txtVehicleSource = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[109]));
		}

		#endregion
	}
}
