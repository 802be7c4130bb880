/*
 * Builds an amortization-schedule report by loading its layout from an .rpx resource and then
 * binding named sections and indexed controls to typed fields. The constructor runs
 * InitializeReport, so every field is set before any other code can reach it. InitializeReport
 * loads the layout first, then takes the data source, then the three sections, and then each
 * control by its position. Any change to the layout's sections or to the order of their controls
 * has to be mirrored here.
 */
using System.ComponentModel;
using DataDynamics.ActiveReports;
using DataDynamics.ActiveReports.Document;

namespace TELTETOR
{
	/// <summary>
	/// The report's contents come from the .rpx layout; this class only exposes the parts of that
	/// layout as fields.
	/// </summary>
	public class rptAmortSchedule : DataDynamics.ActiveReports.ActiveReport
	{
		/// <summary>
		/// Public so callers can work with the layout's OLE DB source before the report runs. It
		/// stays null until InitializeReport assigns it.
		/// </summary>
		public DataDynamics.ActiveReports.DataSources.OleDBDataSource ds;
		/// <summary>
		/// Each section and control field starts as null and points into the loaded layout only
		/// after InitializeReport runs.
		/// </summary>
		private DataDynamics.ActiveReports.PageHeader PageHeader = null;
		private DataDynamics.ActiveReports.TextBox txtTotalAmtFinanced = null;
		private DataDynamics.ActiveReports.TextBox txtPaymentAmount = null;
		private DataDynamics.ActiveReports.TextBox txtLoanTerm = null;
		private DataDynamics.ActiveReports.TextBox txtLoanFreq = null;
		private DataDynamics.ActiveReports.TextBox txtAcctNumber = null;
		private DataDynamics.ActiveReports.TextBox txtBuyer = null;
		private DataDynamics.ActiveReports.TextBox txtLoanIntRate = null;
		private DataDynamics.ActiveReports.TextBox txtCalcMethod = null;
		private DataDynamics.ActiveReports.TextBox txtTotalFinanceCharge = null;
		private DataDynamics.ActiveReports.TextBox txtTotalofPayments = null;
		private DataDynamics.ActiveReports.Label Label = null;
		private DataDynamics.ActiveReports.Label Label1 = null;
		private DataDynamics.ActiveReports.Label Label2 = null;
		private DataDynamics.ActiveReports.Label Label3 = null;
		private DataDynamics.ActiveReports.Label Label4 = null;
		private DataDynamics.ActiveReports.Label Label5 = null;
		private DataDynamics.ActiveReports.Label Label6 = null;
		private DataDynamics.ActiveReports.Label Label7 = null;
		private DataDynamics.ActiveReports.Label Label8 = null;
		private DataDynamics.ActiveReports.Label Label9 = null;
		private DataDynamics.ActiveReports.Label Label10 = null;
		private DataDynamics.ActiveReports.Label Label11 = null;
		private DataDynamics.ActiveReports.Label Label12 = null;
		private DataDynamics.ActiveReports.Label Label13 = null;
		private DataDynamics.ActiveReports.Label Label14 = null;
		private DataDynamics.ActiveReports.Label Label15 = null;
		private DataDynamics.ActiveReports.Label Label16 = null;
		private DataDynamics.ActiveReports.Label Label17 = null;
		/// <summary>
		/// Holds the per-row controls, which are bound below from Detail.Controls positions 0 to 7.
		/// </summary>
		private DataDynamics.ActiveReports.Detail Detail = null;
		private DataDynamics.ActiveReports.TextBox txtDueDate = null;
		private DataDynamics.ActiveReports.TextBox txtPmtNo = null;
		private DataDynamics.ActiveReports.TextBox txtPrinciple = null;
		private DataDynamics.ActiveReports.TextBox txtInterest = null;
		private DataDynamics.ActiveReports.TextBox txtTPrinciple = null;
		private DataDynamics.ActiveReports.TextBox txtTInterest = null;
		private DataDynamics.ActiveReports.TextBox txtPrincipleBalance = null;
		private DataDynamics.ActiveReports.TextBox TextBox = null;
		private DataDynamics.ActiveReports.PageFooter PageFooter = null;
		/// <summary>
		/// Calling InitializeReport here means a new instance has its layout loaded and its fields
		/// bound before the constructor returns.
		/// </summary>
		public rptAmortSchedule()
		{
			InitializeReport();
		}
		#region ActiveReports Designer generated code
		/// <summary>
		/// Control fields are bound by index rather than by name. If a control is moved in the
		/// layout, the cast throws InvalidCastException when the types differ, or the field
		/// silently points at the wrong control when they match.
		/// </summary>
		public void InitializeReport()
		{
			// The resource name has to match the embedded layout's namespace path exactly, and the
			// layout has to load before the lookups below can find sections or controls.
			this.LoadLayout(this.GetType(), "TELTETOR.BHPH_Reports.rptAmortSchedule.rpx");
			// Assumes the layout declares an OLE DB data source; any other source type makes this
			// cast throw. The layout gives it the program's database and the schedule of every
			// account; a caller with its own table sets DataSource instead.
			this.ds = ((DataDynamics.ActiveReports.DataSources.OleDBDataSource)(this.DataSource));
			// Sections are fetched by name before any control lookup, because the control bindings
			// below read from PageHeader and Detail.
			this.PageHeader = ((DataDynamics.ActiveReports.PageHeader)(this.Sections["PageHeader"]));
			this.Detail = ((DataDynamics.ActiveReports.Detail)(this.Sections["Detail"]));
			this.PageFooter = ((DataDynamics.ActiveReports.PageFooter)(this.Sections["PageFooter"]));
			// PageHeader positions 0 to 9 are expected to be text boxes. For example, moving a
			// label to position 0 in the layout makes this cast fail.
			this.txtTotalAmtFinanced = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[0]));
			this.txtPaymentAmount = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[1]));
			this.txtLoanTerm = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[2]));
			this.txtLoanFreq = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[3]));
			this.txtAcctNumber = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[4]));
			this.txtBuyer = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[5]));
			this.txtLoanIntRate = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[6]));
			this.txtCalcMethod = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[7]));
			this.txtTotalFinanceCharge = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[8]));
			this.txtTotalofPayments = ((DataDynamics.ActiveReports.TextBox)(this.PageHeader.Controls[9]));
			// Header positions 10 to 27 are the 18 labels. They are kept as fields only so the
			// layout can be reached from code.
			this.Label = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[10]));
			this.Label1 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[11]));
			this.Label2 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[12]));
			this.Label3 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[13]));
			this.Label4 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[14]));
			this.Label5 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[15]));
			this.Label6 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[16]));
			this.Label7 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[17]));
			this.Label8 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[18]));
			this.Label9 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[19]));
			this.Label10 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[20]));
			this.Label11 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[21]));
			this.Label12 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[22]));
			this.Label13 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[23]));
			this.Label14 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[24]));
			this.Label15 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[25]));
			this.Label16 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[26]));
			this.Label17 = ((DataDynamics.ActiveReports.Label)(this.PageHeader.Controls[27]));
			// Detail positions 0 to 7 are all text boxes and map to the per-payment columns in the
			// order shown.
			this.txtDueDate = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[0]));
			this.txtPmtNo = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[1]));
			this.txtPrinciple = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[2]));
			this.txtInterest = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[3]));
			this.txtTPrinciple = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[4]));
			this.txtTInterest = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[5]));
			this.txtPrincipleBalance = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[6]));
			// This is the last Detail control the code binds. Any control the layout adds after
			// position 7 is left without a field.
			this.TextBox = ((DataDynamics.ActiveReports.TextBox)(this.Detail.Controls[7]));
		}
		#endregion
	}
}
