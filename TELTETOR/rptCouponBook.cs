/*
 * Defines an ActiveReports report whose layout comes from an embedded .rpx resource rather than
 * from code. The constructor calls InitializeReport, which first loads that layout and then binds
 * each field to an object inside it. Sections are found by name, and detail controls are found by
 * their position in the layout. The layout must load before any lookup, because every lookup reads
 * objects the load creates.
 */
using System.Windows.Forms;
using DataDynamics.ActiveReports;
using DataDynamics.ActiveReports.Document;
using DataDynamics;

namespace TELTETOR
{
	/// <summary>
	/// Holds references to the sections and detail controls of a report layout that is loaded at
	/// run time.
	/// </summary>
	public class rptCouponBook : DataDynamics.ActiveReports.ActiveReport
	{
		public rptCouponBook()
		{
			// The layout is loaded during construction, so every field below is set before the
			// caller gets the report.
			InitializeReport();
		}

		#region ActiveReports Designer generated code
		/// <summary>
		/// Section fields start as null and are assigned only in InitializeReport.
		/// </summary>
		private DataDynamics.ActiveReports.PageHeader PageHeader = null;
		private DataDynamics.ActiveReports.Detail Detail = null;
		private DataDynamics.ActiveReports.Line Line;
		private DataDynamics.ActiveReports.TextBox txtAcctNumber;
		private DataDynamics.ActiveReports.TextBox txtDueDate;
		private DataDynamics.ActiveReports.TextBox txtPmtNo;
		private DataDynamics.ActiveReports.TextBox txtPaymentAmount;
		private DataDynamics.ActiveReports.TextBox txtBuyer;
		private DataDynamics.ActiveReports.TextBox txtAddress1;
		private DataDynamics.ActiveReports.TextBox txtAddress2;
		private DataDynamics.ActiveReports.TextBox TextBox;
		private DataDynamics.ActiveReports.TextBox txtState;
		private DataDynamics.ActiveReports.TextBox TextBox1;
		private DataDynamics.ActiveReports.TextBox txtCompanyName;
		private DataDynamics.ActiveReports.TextBox txtAddress;
		private DataDynamics.ActiveReports.TextBox TextBox2;
		private DataDynamics.ActiveReports.TextBox txtStateOrProvince;
		private DataDynamics.ActiveReports.TextBox TextBox3;
		private DataDynamics.ActiveReports.Label Label;
		private DataDynamics.ActiveReports.Label Label1;
		private DataDynamics.ActiveReports.Label Label2;
		private DataDynamics.ActiveReports.Label Label3;
		private DataDynamics.ActiveReports.Label Label4;
		private DataDynamics.ActiveReports.Label Label5;
		private DataDynamics.ActiveReports.PageFooter PageFooter = null;
		public void InitializeReport()
		{
            // Reads the layout from the resource with this name in the assembly of this report's
            // type; the section and control lookups below depend on it.
            this.LoadLayout(this.GetType(), "TELTETOR.BHPH_Reports.rptCouponBook.rpx");
            // Sections are fetched by name and cast, so the layout must define sections named
            // PageHeader, Detail and PageFooter of these types.
            this.PageHeader = ((DataDynamics.ActiveReports.PageHeader)(this.Sections["PageHeader"]));
            this.Detail = ((DataDynamics.ActiveReports.Detail)(this.Sections["Detail"]));
            // The page footer is bound to a field, but none of its controls are.
            this.PageFooter = ((DataDynamics.ActiveReports.PageFooter)(this.Sections["PageFooter"]));
            // Detail controls are bound by index, 0 through 21, so their order in the layout must
            // match these lines; if controls are reordered, fields point at the wrong controls, or
            // a cast throws InvalidCastException when the types differ.
            this.Line = ((DataDynamics.ActiveReports.Line)(this.Detail.Controls[0]));
            this.txtAcctNumber = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[1]));
            this.txtDueDate = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[2]));
            this.txtPmtNo = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[3]));
            this.txtPaymentAmount = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[4]));
            this.txtBuyer = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[5]));
            this.txtAddress1 = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[6]));
            this.txtAddress2 = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[7]));
            this.TextBox = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[8]));
            this.txtState = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[9]));
            this.TextBox1 = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[10]));
            this.txtCompanyName = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[11]));
            this.txtAddress = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[12]));
            this.TextBox2 = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[13]));
            this.txtStateOrProvince = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[14]));
            this.TextBox3 = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[15]));
            // Indices 16 to 21 must be labels, after the line at 0 and the fifteen text boxes at 1
            // to 15.
            this.Label = ((DataDynamics.ActiveReports.Label)(this.Detail.Controls[16]));
            this.Label1 = ((DataDynamics.ActiveReports.Label)(this.Detail.Controls[17]));
            this.Label2 = ((DataDynamics.ActiveReports.Label)(this.Detail.Controls[18]));
            this.Label3 = ((DataDynamics.ActiveReports.Label)(this.Detail.Controls[19]));
            this.Label4 = ((DataDynamics.ActiveReports.Label)(this.Detail.Controls[20]));
            this.Label5 = ((DataDynamics.ActiveReports.Label)(this.Detail.Controls[21]));
        }

		#endregion
	};
}
