/*
 * Builds the outer frame of the account detail form. A gradient panel with a header and footer
 * holds a four-tab account control, a two-tab payment history control and a bottom row of six
 * buttons styled through SetBottomButton. Most of those buttons get click handlers here. The
 * EndInit and ResumeLayout calls at the end then finish each control's layout.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win.UltraWinTabControl;

namespace TELTETOR
{
	public partial class frmAcctDetail : System.Windows.Forms.Form
	{
		/// <summary>
		/// Frames the form: header panel, the account tabs with the payment history tabs inside
		/// them, the bottom button row, and the closing EndInit/ResumeLayout calls.
		/// </summary>
		private void InitializeComponentPart5()
		{
			// 
			// ultraTabPageControl4
			// 
			this.panel4.Controls.Add(this.utcPayHistory);
			this.panel4.Dock = System.Windows.Forms.DockStyle.Fill;
			this.panel4.Location = new System.Drawing.Point(0, 26);
			this.panel4.Name = "panel4";
			this.panel4.Size = new System.Drawing.Size(831, 556);
			this.panel4.TabIndex = 1;
			this.panel5.Dock = System.Windows.Forms.DockStyle.Top;
			this.panel5.Location = new System.Drawing.Point(0, 0);
			this.panel5.Name = "panel5";
			this.panel5.Size = new System.Drawing.Size(831, 26);
			this.panel5.TabIndex = 0;
			// 
			// utcPayHistory
			// 
			this.utcPayHistory.Controls.Add(this.ultraTabSharedControlsPage4);
			this.utcPayHistory.Controls.Add(this.utcPaymentHistory);
			this.utcPayHistory.Controls.Add(this.ultraTabPageControl8);
			this.utcPayHistory.Dock = System.Windows.Forms.DockStyle.Fill;
			this.utcPayHistory.Location = new System.Drawing.Point(0, 0);
			this.utcPayHistory.Name = "utcPayHistory";
			this.utcPayHistory.SharedControlsPage = this.ultraTabSharedControlsPage4;
			this.utcPayHistory.Size = new System.Drawing.Size(831, 556);
			this.utcPayHistory.TabIndex = 0;
			this.utcPayHistory.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowSizeToFit;
			Infragistics.Win.Appearance aPayHistory = new Infragistics.Win.Appearance();
			aPayHistory.FontData.BoldAsString = "True";
			aPayHistory.FontData.SizeInPoints = 10F;
			UltraTab tPayHistory = new Infragistics.Win.UltraWinTabControl.UltraTab(true);
			tPayHistory.Appearance = aPayHistory;
			tPayHistory.TabPage = this.utcPaymentHistory;
			tPayHistory.Text = "Payment History";
			Infragistics.Win.Appearance aAmort = new Infragistics.Win.Appearance();
			aAmort.FontData.BoldAsString = "True";
			aAmort.FontData.SizeInPoints = 10F;
			UltraTab tAmort = new Infragistics.Win.UltraWinTabControl.UltraTab();
			tAmort.Appearance = aAmort;
			tAmort.TabPage = this.ultraTabPageControl8;
			tAmort.Text = "Amortization Schedule";
			this.utcPayHistory.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
			tPayHistory,
			tAmort});
			this.ultraTabSharedControlsPage4.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabSharedControlsPage4.Name = "ultraTabSharedControlsPage4";
			this.ultraTabSharedControlsPage4.Size = new System.Drawing.Size(817, 519);
			// 
			// pnTop
			// 
			this.pnTop.BackColor = System.Drawing.Color.Transparent;
			this.pnTop.CollapseButton = false;
			PureComponents.NicePanel.ContainerImage ec = new PureComponents.NicePanel.ContainerImage();
			ec.Alignment = System.Drawing.ContentAlignment.BottomRight;
			ec.ClipArt = PureComponents.NicePanel.ImageClipArt.Empty;
			ec.Image = null;
			ec.Size = PureComponents.NicePanel.ContainerImageSize.Original;
			ec.Transparency = 50;
			this.pnTop.ContainerImage = ec;
			this.pnTop.ContextMenuButton = false;
			this.pnTop.Controls.Add(this.pnMiddle);
			this.pnTop.Controls.Add(this.pnBottom);
			this.pnTop.Controls.Add(this.panel1);
			this.pnTop.Dock = System.Windows.Forms.DockStyle.Fill;
			PureComponents.NicePanel.HeaderImage ed = new PureComponents.NicePanel.HeaderImage();
			ed.ClipArt = PureComponents.NicePanel.ImageClipArt.Empty;
			ed.Image = null;
			this.pnTop.FooterImage = ed;
			this.pnTop.FooterText = "Dealership Director Buy Here Pay Here";
			this.pnTop.ForeColor = System.Drawing.Color.Black;
			PureComponents.NicePanel.HeaderImage ee = new PureComponents.NicePanel.HeaderImage();
			ee.ClipArt = PureComponents.NicePanel.ImageClipArt.AcrobatDocuments;
			ee.Image = global::TELTETOR.Properties.Resources.folder_documents;
			this.pnTop.HeaderImage = ee;
			this.pnTop.HeaderText = "BHPH Account Detail";
			this.pnTop.IsExpanded = true;
			this.pnTop.Location = new System.Drawing.Point(0, 0);
			this.pnTop.Name = "pnTop";
			this.pnTop.OriginalFooterVisible = true;
			this.pnTop.OriginalHeight = 0;
			this.pnTop.Resizable = false;
			this.pnTop.Size = new System.Drawing.Size(851, 733);
			PureComponents.NicePanel.PanelStyle ef = new PureComponents.NicePanel.PanelStyle();
			PureComponents.NicePanel.ContainerStyle eg = new PureComponents.NicePanel.ContainerStyle();
			eg.BackColor = System.Drawing.Color.FromArgb(142, 179, 231);
			eg.BaseColor = System.Drawing.Color.Transparent;
			eg.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150);
			eg.BorderStyle = PureComponents.NicePanel.BorderStyle.Square;
			eg.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
			eg.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252);
			eg.FillStyle = PureComponents.NicePanel.FillStyle.Gradient;
			eg.FlashItemBackColor = System.Drawing.Color.Red;
			eg.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128);
			eg.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			eg.ForeColor = System.Drawing.Color.Black;
			eg.Shape = PureComponents.NicePanel.Shape.Rectangle;
			ef.ContainerStyle = eg;
			PureComponents.NicePanel.PanelHeaderStyle eh = new PureComponents.NicePanel.PanelHeaderStyle();
			eh.BackColor = System.Drawing.Color.FromArgb(9, 42, 127);
			eh.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			eh.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215);
			eh.FillStyle = PureComponents.NicePanel.FillStyle.TopDown;
			eh.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			eh.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			eh.FlashForeColor = System.Drawing.Color.White;
			eh.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
			eh.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237);
			eh.Size = PureComponents.NicePanel.PanelHeaderSize.Normal;
			ef.FooterStyle = eh;
			PureComponents.NicePanel.PanelHeaderStyle ei = new PureComponents.NicePanel.PanelHeaderStyle();
			ei.BackColor = System.Drawing.Color.FromArgb(102, 145, 215);
			ei.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			ei.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127);
			ei.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal;
			ei.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			ei.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			ei.FlashForeColor = System.Drawing.Color.White;
			ei.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold);
			ei.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251);
			ei.Size = PureComponents.NicePanel.PanelHeaderSize.Large;
			ef.HeaderStyle = ei;
			this.pnTop.Style = ef;
			this.pnTop.TabIndex = 1;
			// 
			// pnMiddle
			// 
			this.pnMiddle.Controls.Add(this.utcAccountInfo);
			this.pnMiddle.Dock = System.Windows.Forms.DockStyle.Fill;
			this.pnMiddle.Location = new System.Drawing.Point(0, 42);
			this.pnMiddle.Name = "pnMiddle";
			this.pnMiddle.Size = new System.Drawing.Size(851, 616);
			this.pnMiddle.TabIndex = 2;
			// 
			// utcAccountInfo
			// 
			this.utcAccountInfo.BackColor = System.Drawing.SystemColors.ActiveBorder;
			this.utcAccountInfo.Controls.Add(this.ultraTabSharedControlsPage1);
			this.utcAccountInfo.Controls.Add(this.ultraTabPageControl1);
			this.utcAccountInfo.Controls.Add(this.ultraTabPageControl2);
			this.utcAccountInfo.Controls.Add(this.ultraTabPageControl3);
			this.utcAccountInfo.Controls.Add(this.ultraTabPageControl4);
			this.utcAccountInfo.Dock = System.Windows.Forms.DockStyle.Fill;
			this.utcAccountInfo.Location = new System.Drawing.Point(0, 0);
			this.utcAccountInfo.Name = "utcAccountInfo";
			this.utcAccountInfo.SharedControlsPage = this.ultraTabSharedControlsPage1;
			this.utcAccountInfo.Size = new System.Drawing.Size(851, 616);
			this.utcAccountInfo.TabButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005DockingPaneHelperButton;
			this.utcAccountInfo.TabIndex = 0;
			this.utcAccountInfo.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowSizeToFit;
			Infragistics.Win.Appearance ek = new Infragistics.Win.Appearance();
			ek.FontData.BoldAsString = "True";
			ek.FontData.SizeInPoints = 10F;
			UltraTab ej = new Infragistics.Win.UltraWinTabControl.UltraTab(true);
			ej.Appearance = ek;
			ej.TabPage = this.ultraTabPageControl1;
			ej.Text = "Account Details";
			Infragistics.Win.Appearance em = new Infragistics.Win.Appearance();
			em.FontData.BoldAsString = "True";
			em.FontData.SizeInPoints = 10F;
			UltraTab el = new Infragistics.Win.UltraWinTabControl.UltraTab();
			el.Appearance = em;
			el.TabPage = this.ultraTabPageControl2;
			el.Text = "Buyer and Co-Buyer Information";
			Infragistics.Win.Appearance eo = new Infragistics.Win.Appearance();
			eo.FontData.BoldAsString = "True";
			eo.FontData.SizeInPoints = 10F;
			UltraTab en = new Infragistics.Win.UltraWinTabControl.UltraTab();
			en.Appearance = eo;
			en.TabPage = this.ultraTabPageControl3;
			en.Text = "Vehicle Information";
			Infragistics.Win.Appearance eq = new Infragistics.Win.Appearance();
			eq.FontData.BoldAsString = "True";
			eq.FontData.SizeInPoints = 10F;
			UltraTab ep = new Infragistics.Win.UltraWinTabControl.UltraTab();
			ep.Appearance = eq;
			ep.TabPage = this.ultraTabPageControl4;
			ep.Text = "Payment History";
			this.utcAccountInfo.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
			ej,
			el,
			en,
			ep});
			this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
			this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(847, 590);
			// 
			// pnBottom
			// 
			this.pnBottom.Controls.Add(this.cmdAddPayment2);
			this.pnBottom.Controls.Add(this.cmdAddAdjustment2);
			this.pnBottom.Controls.Add(this.cmdFees2);
			this.pnBottom.Controls.Add(this.cmdDeffered2);
			this.pnBottom.Controls.Add(this.cmdPrintHistory);
			this.pnBottom.Controls.Add(this.cmdCancel);
			this.pnBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.pnBottom.Location = new System.Drawing.Point(0, 658);
			this.pnBottom.Name = "pnBottom";
			this.pnBottom.Size = new System.Drawing.Size(851, 75);
			this.pnBottom.TabIndex = 1;
			SetBottomButton(this.cmdAddPayment2, "cmdAddPayment2", "Add Payment", TELTETOR.Properties.Resources.drive_disk, 11, 92);
			this.cmdAddPayment2.Click += new System.EventHandler(this.cmdAddPayment2_Click);
			SetBottomButton(this.cmdAddAdjustment2, "cmdAddAdjustment2", "Adjustments", TELTETOR.Properties.Resources.files_edit, 150, 93);
			this.cmdAddAdjustment2.Click += new System.EventHandler(this.cmdAddAdjustment2_Click);
			SetBottomButton(this.cmdFees2, "cmdFees2", "Late Fees", TELTETOR.Properties.Resources.files_edit, 289, 94);
			this.cmdFees2.Click += new System.EventHandler(this.cmdFees2_Click);
			SetBottomButton(this.cmdDeffered2, "cmdDeffered2", "Deferred", TELTETOR.Properties.Resources.files_edit, 428, 95);
			this.cmdDeffered2.Click += new System.EventHandler(this.cmdDeffered2_Click);
			SetBottomButton(this.cmdPrintHistory, "cmdPrintHistory", "Print History", TELTETOR.Properties.Resources.Printer, 567, 96);
			SetBottomButton(this.cmdCancel, "cmdCancel", "Close Account", TELTETOR.Properties.Resources.Log_Off, 706, 97);
			this.cmdCancel.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
			this.cmdCancel.Click += new System.EventHandler(this.cmdCancel_Click);
			// 
			// panel1
			// 
			this.panel1.Dock = System.Windows.Forms.DockStyle.Top;
			this.panel1.Location = new System.Drawing.Point(0, 0);
			this.panel1.Name = "panel1";
			this.panel1.Size = new System.Drawing.Size(851, 42);
			this.panel1.TabIndex = 0;
			// 
			// frmAcctDetail
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(851, 733);
			this.Controls.Add(this.pnTop);
			this.Name = "frmAcctDetail";
			this.Text = "BHPH Account Detail";
			this.Load += new System.EventHandler(this.frmAcctDetail_Load);
			this.UltraTabPageControl6.ResumeLayout(false);
			this.Panel10.ResumeLayout(false);
			this.npCustomer.ResumeLayout(false);
			this.Panel18.ResumeLayout(false);
			this.GroupBox6.ResumeLayout(false);
			this.GroupBox6.PerformLayout();
			this.GroupBox5.ResumeLayout(false);
			this.GroupBox5.PerformLayout();
			this.UltraTabPageControl7.ResumeLayout(false);
			this.npCoBuyer.ResumeLayout(false);
			this.Panel20.ResumeLayout(false);
			this.GroupBox8.ResumeLayout(false);
			this.GroupBox8.PerformLayout();
			this.utcPaymentHistory.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.ugAllPayments)).EndInit();
			this.ultraTabPageControl8.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.ugAmortSchedule)).EndInit();
			this.ultraTabPageControl1.ResumeLayout(false);
			this.npAcct.ResumeLayout(false);
			this.panel3.ResumeLayout(false);
			this.groupBox4.ResumeLayout(false);
			this.groupBox4.PerformLayout();
			this.groupBox3.ResumeLayout(false);
			this.groupBox3.PerformLayout();
			this.groupBox2.ResumeLayout(false);
			this.groupBox2.PerformLayout();
			this.groupBox1.ResumeLayout(false);
			this.groupBox1.PerformLayout();
			this.ultraTabPageControl2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.utCustomer)).EndInit();
			this.utCustomer.ResumeLayout(false);
			this.ultraTabPageControl3.ResumeLayout(false);
			this.npVehicleInfo.ResumeLayout(false);
			this.Panel24.ResumeLayout(false);
			this.GroupBox9.ResumeLayout(false);
			this.GroupBox9.PerformLayout();
			this.ultraTabPageControl4.ResumeLayout(false);
			this.npPayments.ResumeLayout(false);
			this.panel4.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.utcPayHistory)).EndInit();
			this.utcPayHistory.ResumeLayout(false);
			this.pnTop.ResumeLayout(false);
			this.pnMiddle.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.utcAccountInfo)).EndInit();
			this.utcAccountInfo.ResumeLayout(false);
			this.pnBottom.ResumeLayout(false);
			this.ResumeLayout(false);
		}

		/// <summary>
		/// The bottom row's buttons share one look; only name, caption, image, place and tab
		/// order differ.
		/// </summary>
		private static void SetBottomButton(Button b, string sName, string sText, Image img, int iLeft, int iTabIndex)
		{
			// Every button gets a Top|Left anchor here, so cmdCancel's Top|Right anchor only holds
			// because it is set after this call.
			b.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)));
			b.Cursor = System.Windows.Forms.Cursors.Hand;
			b.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			b.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, (System.Drawing.FontStyle)(System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			b.ForeColor = System.Drawing.Color.Blue;
			b.Image = img;
			b.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// Buttons are 133 wide and the callers space their left edges 139 apart (11, 150, 289,
			// …), which leaves a 6-pixel gap in one row at y = 7.
			b.Location = new System.Drawing.Point(iLeft, 7);
			b.Name = sName;
			b.Size = new System.Drawing.Size(133, 43);
			b.TabIndex = iTabIndex;
			b.Text = sText;
			b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			b.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
		}
	}
}
