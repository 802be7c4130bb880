/*
 * Configures the drop-down grids of the vehicle form, prints a vehicle detail report and refreshes
 * the model list when a make is chosen. Eight layout handlers apply identical settings to their
 * combos. cmdPrint_Click asks csReports for the data behind the current stock number, then hands
 * it with a new rptVehDetails to ShowReport, which binds and previews it. LoadSelectModels reloads
 * cboModel from csDropDowns, filtered by a cell of the selected make row.
 */
using DataDynamics.ActiveReports;
using DataDynamics.ActiveReports.Document;

namespace TELTETOR
{
	public partial class frmVehicle : System.Windows.Forms.Form
	{
		/// <summary>
		/// Each of the eight layout handlers makes a click select exactly one whole row, hides the
		/// column headers and the column at index 1, and fits the remaining columns to the width.
		/// </summary>
		private void cboNewUsed_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			// Index 1 means the bound data must have at least two columns, or this line throws.
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboTitleIn_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboHowPaid_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboOtherLocation_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboOtherDealer_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboReconDesc_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboReconSupplier_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		private void cboReconPayMethod_InitializeLayout(System.Object sender, Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs e)
		{
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			e.Layout.Bands[0].ColHeadersVisible = false;
			e.Layout.Bands[0].Columns[1].Hidden = true;
			e.Layout.AutoFitColumns = true;
		}

		/// <summary>
		/// The report is built for whatever text is in txtvdStockNumber, without first checking it.
		/// </summary>
		private void cmdPrint_Click(System.Object sender, System.EventArgs e)
		{
			CalvaLia.csReports objReports = new CalvaLia.csReports();
			objReports.StockNumber = this.txtvdStockNumber.Text;
			objReports.VehDetails();

			// An empty ErrorReturn is the success signal; any other text is shown to the user and
			// no report opens.
			if (objReports.ErrorReturn == "")
			{
				ShowReport(new rptVehDetails(), objReports.DataReturned);
			}
			else
			{
				System.Windows.Forms.MessageBox.Show(objReports.ErrorReturn);
			}
			objReports = null;
		}

		/// <summary>
		/// The wait cursor is restored in finally, so it comes back even when an exception other
		/// than ReportException escapes.
		/// </summary>
		private void ShowReport(ActiveReport rpt, System.Data.DataTable dtReport)
		{
			System.Windows.Forms.Cursor previousCursor = Cursor;
			Cursor = System.Windows.Forms.Cursors.WaitCursor;
			try
			{
				rpt.DataSource = dtReport;

				// The preview receives rpt.Document before Run, so it shows the same document
				// object that Run then fills.
				frmReportPreview rptPreview = new frmReportPreview(rpt.Document, this);
				rptPreview.Show();

				rpt.Run(true);

			}
			catch (ReportException r)
			{
				// Only ReportException is caught here; its full text, including the stack trace,
				// goes into the message box.
				System.Windows.Forms.MessageBox.Show(r.ToString());
			}
			finally
			{
				Cursor = previousCursor;
			}
		}

		/// <summary>
		/// Row-selected handler for the make combo; it replaces cboModel's data source with models
		/// for the chosen make.
		/// </summary>
		private void LoadSelectModels(object sender, Infragistics.Win.UltraWinGrid.RowSelectedEventArgs e)
		{
			// With no make selected, cboModel keeps its current list.
			if (this.cboMake.SelectedRow != null)
			{
				CalvaLia.csDropDowns objDDs = new CalvaLia.csDropDowns();
				// The make's filter value comes from the column at index 1, the same one the
				// layout handlers hide.
				objDDs.FilterMakeID = this.cboMake.SelectedRow.Cells[1].Text;
				this.cboModel.DataSource = objDDs.dtModelsOut;
				objDDs = null;
			}
		}

	}
}
