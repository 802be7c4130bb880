using System;
using System.Windows.Forms;
using DataDynamics.ActiveReports.Document;

namespace TELTETOR
{
	/// <summary>
	/// Shows a report's document. The callers hand the document over before the report runs, so
	/// the viewer shows the pages as Run adds them. The second argument is the MDI parent when it
	/// is one, otherwise the calling form, which then owns the preview.
	/// </summary>
	public class frmReportPreview : System.Windows.Forms.Form
	{
		private DataDynamics.ActiveReports.Viewer.Viewer arvMain;

		public frmReportPreview(Document rptDocument, Form f)
		{
			InitializeComponent();

			arvMain.Document = rptDocument;

			if (f != null && f.IsMdiContainer)
			{
				this.MdiParent = f;
			}
			else
			{
				this.Owner = f;
			}
		}

		private void InitializeComponent()
		{
			this.arvMain = new DataDynamics.ActiveReports.Viewer.Viewer();
			this.SuspendLayout();
			// 
			// arvMain
			// 
			this.arvMain.BackColor = System.Drawing.SystemColors.Control;
			this.arvMain.Dock = System.Windows.Forms.DockStyle.Fill;
			this.arvMain.Location = new System.Drawing.Point(0, 0);
			this.arvMain.Name = "arvMain";
			this.arvMain.Size = new System.Drawing.Size(720, 414);
			this.arvMain.TabIndex = 1;
			// 
			// frmReportPreview
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(720, 414);
			this.Controls.Add(this.arvMain);
			this.Name = "frmReportPreview";
			this.Text = "Dealership Director Report Preview";
			this.WindowState = System.Windows.Forms.FormWindowState.Maximized;
			this.ResumeLayout(false);
		}
	}
}
