/*
 * Main window of the program: an MDI parent form with a navigation bar docked on the left. On
 * start, and when the first item is clicked, it opens the account search form as a child window.
 * The second item runs the amortization schedule report in a preview window while a wait cursor
 * shows. The third item shows a message box, and the fourth ends the application.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Data.SqlClient;
using Infragistics.Win.UltraWinExplorerBar;
using DataDynamics.ActiveReports;
using DataDynamics.ActiveReports.Document;

namespace TELTETOR
{
	public class frmMain : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components;
		private Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar uxMainMenu;

		public frmMain()
		{
			InitializeComponent();

			// Load Search Page
			LoadSearch();

		}

		/// <summary>
		/// Windows Forms needs a single-threaded apartment on its UI thread.
		/// </summary>
		[STAThread]
		static void Main() 
		{
			// This call blocks until the main form closes.
			Application.Run(new frmMain());
		}

		private void uxMainMenu_ItemClick(object sender, Infragistics.Win.UltraWinExplorerBar.ItemEventArgs e)
		{
			// The index is each item's position in the AddRange list in InitializeComponent, so
			// reordering the items there changes which action runs.
			switch(e.Item.Index.ToString())
			{
    				case "0": // Accounts
					LoadSearch();
					break;
    
				case "1": // Reports
					LoadReports();
					break;

    				case "2": // Options
					System.Windows.Forms.MessageBox.Show("System Options.");
					break;

    				case "3": // Exit
					System.Windows.Forms.Application.Exit();
					break;

			}
		}
		private void LoadSearch()
		{
			// If IsOpen returns a search form, that form is closed before GetChildInstance is
			// called.
			Form frmSearch = TELTETOR.frmFindAccount.IsOpen();
			if (frmSearch != null)
			{
				frmSearch.Close();
				frmSearch = null;
			}
			frmSearch = TELTETOR.frmFindAccount.GetChildInstance();

			// This needs IsMdiContainer to be true on this form.
			frmSearch.MdiParent = this;
			frmSearch.Show();

		}

		private void LoadReports()
		{
			ShowReport(new rptAmortSchedule());
		}

		private void ShowReport(ActiveReport rpt)
		{
			Cursor oldCursor = this.Cursor;
			this.Cursor = Cursors.WaitCursor;
			try
			{
				// The viewer is given the report's document before Run fills it.
				TELTETOR.frmReportPreview viewer = new frmReportPreview(rpt.Document, this);
				viewer.Show();

				rpt.Run(true);
			}
			catch(DataDynamics.ActiveReports.ReportException e)
			{
				// Only ReportException is caught here; other exceptions still propagate.
				MessageBox.Show(e.ToString());
			}
			finally
			{
				// Runs even when the report fails, so the wait cursor never stays.
				this.Cursor = oldCursor;
			}
		}

		/// <summary>
		/// The designer's components are released only when disposing is true.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		/// <summary>
		/// This builds one group holding four items, and their order here sets the indices used by
		/// uxMainMenu_ItemClick.
		/// </summary>
		private void InitializeComponent()
		{
			Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup uxAccounts = new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup();
			Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem uxAccountsItem = new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem();
			Infragistics.Win.Appearance NavAccounts = new Infragistics.Win.Appearance();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmMain));
			Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem uxReports = new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem();
			Infragistics.Win.Appearance NavReports = new Infragistics.Win.Appearance();
			Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem uxOptions = new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem();
			Infragistics.Win.Appearance NavOptions = new Infragistics.Win.Appearance();
			Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem uxExit = new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem();
			Infragistics.Win.Appearance NavExit = new Infragistics.Win.Appearance();
			this.uxMainMenu = new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar();
			((System.ComponentModel.ISupportInitialize)(this.uxMainMenu)).BeginInit();
			this.SuspendLayout();
			// 
			// uxMainMenu
			// 
			this.uxMainMenu.Dock = System.Windows.Forms.DockStyle.Left;
			NavAccounts.Image = ((object)(resources.GetObject("appearance1.Image")));
			uxAccountsItem.Settings.AppearancesSmall.Appearance = NavAccounts;
			uxAccountsItem.Text = "BHPH Accounts";
			NavReports.Image = ((object)(resources.GetObject("appearance2.Image")));
			uxReports.Settings.AppearancesSmall.Appearance = NavReports;
			uxReports.Text = "BHPH Reporting";
			NavOptions.Image = ((object)(resources.GetObject("appearance3.Image")));
			uxOptions.Settings.AppearancesSmall.Appearance = NavOptions;
			uxOptions.Text = "BHPH Options";
			NavExit.Image = ((object)(resources.GetObject("appearance4.Image")));
			uxExit.Settings.AppearancesSmall.Appearance = NavExit;
			uxExit.Text = "Exit BHPH";
			uxAccounts.Items.AddRange(new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem[] {
																										  uxAccountsItem,
																										  uxReports,
																										  uxOptions,
																										  uxExit});
			uxAccounts.Text = "BHPH Accounts";
			this.uxMainMenu.Groups.AddRange(new Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup[] {
																												 uxAccounts});
			this.uxMainMenu.Location = new System.Drawing.Point(0, 0);
			this.uxMainMenu.Name = "uxMainMenu";
			this.uxMainMenu.Size = new System.Drawing.Size(184, 625);
			this.uxMainMenu.Style = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarStyle.OutlookNavigationPane;
			this.uxMainMenu.TabIndex = 1;
			this.uxMainMenu.ItemClick += new Infragistics.Win.UltraWinExplorerBar.ItemClickEventHandler(this.uxMainMenu_ItemClick);
			// 
			// frmMain
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(888, 625);
			this.Controls.Add(this.uxMainMenu);
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.IsMdiContainer = true;
			this.Name = "frmMain";
			this.Text = "Dealership Director Buy Here Pay Here";
			this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
			((System.ComponentModel.ISupportInitialize)(this.uxMainMenu)).EndInit();
			this.ResumeLayout(false);

		}
	}
}
