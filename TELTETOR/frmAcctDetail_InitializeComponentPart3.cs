/*
 * Lays out the account detail form's payment and amortization grids, the print button and the
 * read-only account value boxes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;

namespace TELTETOR
{
	/// <summary>
	/// Form Class holding all objects and events for form interface for the account detail layout when the end
	/// user clicks the details button.  This form is used when the Account Detail is brought up.
	/// </summary>
	public partial class frmAcctDetail : System.Windows.Forms.Form
	{
		/// <summary>
		/// Each read-only value box here sends its Enter event to BounceAccountDetails.
		/// </summary>
		private void InitializeComponentPart3()
		{
			Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
			PureComponents.NicePanel.ContainerImage containerImage1 = new PureComponents.NicePanel.ContainerImage();
			PureComponents.NicePanel.HeaderImage headerImage1 = new PureComponents.NicePanel.HeaderImage();
			PureComponents.NicePanel.HeaderImage headerImage2 = new PureComponents.NicePanel.HeaderImage();
			PureComponents.NicePanel.PanelStyle panelStyle1 = new PureComponents.NicePanel.PanelStyle();
			PureComponents.NicePanel.ContainerStyle containerStyle1 = new PureComponents.NicePanel.ContainerStyle();
			PureComponents.NicePanel.PanelHeaderStyle panelHeaderStyle1 = new PureComponents.NicePanel.PanelHeaderStyle();
			PureComponents.NicePanel.PanelHeaderStyle panelHeaderStyle2 = new PureComponents.NicePanel.PanelHeaderStyle();
			// 
			// ugAllPayments
			// 
			appearance1.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
			appearance1.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
			appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
			ugAllPayments.DisplayLayout.Override.SelectedRowAppearance = appearance1;
			ugAllPayments.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
			ugAllPayments.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
			ugAllPayments.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			ugAllPayments.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
			ugAllPayments.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
			ugAllPayments.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
			ugAllPayments.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
			ugAllPayments.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			ugAllPayments.Location = new System.Drawing.Point(3, 5);
			ugAllPayments.Name = "ugAllPayments";
			ugAllPayments.Size = new System.Drawing.Size(661, 492);
			ugAllPayments.TabIndex = 15;
			ugAllPayments.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(ugAllPayments_InitializeLayout);
			// 
			// ultraTabPageControl8
			// 
			ultraTabPageControl8.Controls.Add(cmdPrintAmort);
			ultraTabPageControl8.Controls.Add(ugAmortSchedule);
			ultraTabPageControl8.Location = new System.Drawing.Point(-10000, -10000);
			ultraTabPageControl8.Name = "ultraTabPageControl8";
			ultraTabPageControl8.Size = new System.Drawing.Size(817, 519);
			// 
			// cmdPrintAmort
			// 
			cmdPrintAmort.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
			cmdPrintAmort.BackColor = System.Drawing.Color.Transparent;
			cmdPrintAmort.Cursor = System.Windows.Forms.Cursors.Hand;
			cmdPrintAmort.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			cmdPrintAmort.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline))), System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			cmdPrintAmort.ForeColor = System.Drawing.Color.Blue;
			cmdPrintAmort.Image = TELTETOR.Properties.Resources.Printer;
			cmdPrintAmort.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			cmdPrintAmort.Location = new System.Drawing.Point(669, 5);
			cmdPrintAmort.Name = "cmdPrintAmort";
			cmdPrintAmort.Size = new System.Drawing.Size(145, 43);
			cmdPrintAmort.TabIndex = 15;
			cmdPrintAmort.Text = "Print Amort Schedule";
			cmdPrintAmort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			cmdPrintAmort.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			cmdPrintAmort.UseVisualStyleBackColor = false;
			cmdPrintAmort.Click += new System.EventHandler(cmdPrintAmort_Click);
			// 
			// ugAmortSchedule
			// 
			ugAmortSchedule.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right)));
			ugAmortSchedule.Cursor = System.Windows.Forms.Cursors.Default;
			appearance2.BackColor = System.Drawing.Color.White;
			ugAmortSchedule.DisplayLayout.Appearance = appearance2;
			ugAmortSchedule.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
			ugAmortSchedule.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
			ugAmortSchedule.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
			appearance3.BackColor = System.Drawing.Color.Transparent;
			ugAmortSchedule.DisplayLayout.Override.CardAreaAppearance = appearance3;
			ugAmortSchedule.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
			ugAmortSchedule.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
			appearance4.BackColor = System.Drawing.Color.FromArgb(89, 135, 214);
			appearance4.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150);
			appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
			appearance4.FontData.BoldAsString = "True";
			appearance4.FontData.Name = "Arial";
			appearance4.FontData.SizeInPoints = 10F;
			appearance4.ForeColor = System.Drawing.Color.White;
			appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
			ugAmortSchedule.DisplayLayout.Override.HeaderAppearance = appearance4;
			ugAmortSchedule.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
			appearance5.BackColor = System.Drawing.Color.FromArgb(89, 135, 214);
			appearance5.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150);
			appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
			ugAmortSchedule.DisplayLayout.Override.RowSelectorAppearance = appearance5;
			appearance6.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
			appearance6.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
			appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
			ugAmortSchedule.DisplayLayout.Override.SelectedRowAppearance = appearance6;
			ugAmortSchedule.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
			ugAmortSchedule.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
			ugAmortSchedule.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
			ugAmortSchedule.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
			ugAmortSchedule.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
			ugAmortSchedule.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
			ugAmortSchedule.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
			ugAmortSchedule.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			ugAmortSchedule.Location = new System.Drawing.Point(3, 5);
			ugAmortSchedule.Name = "ugAmortSchedule";
			ugAmortSchedule.Size = new System.Drawing.Size(661, 492);
			ugAmortSchedule.TabIndex = 14;
			ugAmortSchedule.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(ugAmortSchedule_InitializeLayout);
			// 
			// ultraTabPageControl1
			// 
			ultraTabPageControl1.Controls.Add(npAcct);
			ultraTabPageControl1.Location = new System.Drawing.Point(-10000, -10000);
			ultraTabPageControl1.Name = "ultraTabPageControl1";
			ultraTabPageControl1.Size = new System.Drawing.Size(831, 582);
			// 
			// npAcct
			// 
			npAcct.BackColor = System.Drawing.Color.Transparent;
			npAcct.CollapseButton = false;
			containerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight;
			containerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			containerImage1.Image = null;
			containerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small;
			containerImage1.Transparency = 50;
			npAcct.ContainerImage = containerImage1;
			npAcct.ContextMenuButton = false;
			npAcct.Controls.Add(panel3);
			npAcct.Controls.Add(panel2);
			npAcct.Dock = System.Windows.Forms.DockStyle.Fill;
			headerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			headerImage1.Image = null;
			npAcct.FooterImage = headerImage1;
			npAcct.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
			npAcct.FooterVisible = false;
			npAcct.ForeColor = System.Drawing.Color.Black;
			headerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			headerImage2.Image = null;
			npAcct.HeaderImage = headerImage2;
			npAcct.HeaderText = "Account Details";
			npAcct.IsExpanded = true;
			npAcct.Location = new System.Drawing.Point(0, 0);
			npAcct.Name = "npAcct";
			npAcct.OriginalFooterVisible = false;
			npAcct.OriginalHeight = 0;
			npAcct.Resizable = false;
			npAcct.Size = new System.Drawing.Size(831, 582);
			containerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231);
			containerStyle1.BaseColor = System.Drawing.Color.Transparent;
			containerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150);
			containerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid;
			containerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
			containerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252);
			containerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward;
			containerStyle1.FlashItemBackColor = System.Drawing.Color.Red;
			containerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128);
			containerStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			containerStyle1.ForeColor = System.Drawing.Color.Black;
			containerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded;
			panelStyle1.ContainerStyle = containerStyle1;
			panelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127);
			panelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			panelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215);
			panelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading;
			panelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			panelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			panelHeaderStyle1.FlashForeColor = System.Drawing.Color.White;
			panelHeaderStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
			panelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237);
			panelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small;
			panelStyle1.FooterStyle = panelHeaderStyle1;
			panelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215);
			panelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			panelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127);
			panelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading;
			panelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			panelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			panelHeaderStyle2.FlashForeColor = System.Drawing.Color.White;
			panelHeaderStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold);
			panelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251);
			panelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium;
			panelStyle1.HeaderStyle = panelHeaderStyle2;
			npAcct.Style = panelStyle1;
			npAcct.TabIndex = 0;
			// 
			// panel3
			// 
			panel3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			panel3.Controls.Add(groupBox4);
			panel3.Controls.Add(groupBox3);
			panel3.Controls.Add(groupBox2);
			panel3.Controls.Add(groupBox1);
			panel3.Dock = System.Windows.Forms.DockStyle.Fill;
			panel3.Location = new System.Drawing.Point(0, 26);
			panel3.Name = "panel3";
			panel3.Size = new System.Drawing.Size(831, 556);
			panel3.TabIndex = 1;
			// 
			// groupBox4
			// 
			groupBox4.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right)));
			groupBox4.Controls.Add(label51);
			groupBox4.Controls.Add(txtCalcMethod);
			groupBox4.Controls.Add(label28);
			groupBox4.Controls.Add(txtASUnpaidPrincipal);
			groupBox4.Controls.Add(label30);
			groupBox4.Controls.Add(label27);
			groupBox4.Controls.Add(txtASPayoffAsOf);
			groupBox4.Controls.Add(txtASLoanPayoff);
			groupBox4.Controls.Add(txtASIntDue);
			groupBox4.Controls.Add(txtASPickup);
			groupBox4.Controls.Add(txtASUnpaidAdj);
			groupBox4.Controls.Add(label48);
			groupBox4.Controls.Add(label49);
			groupBox4.Controls.Add(label50);
			groupBox4.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			groupBox4.Location = new System.Drawing.Point(304, 154);
			groupBox4.Name = "groupBox4";
			groupBox4.Size = new System.Drawing.Size(517, 138);
			groupBox4.TabIndex = 95;
			groupBox4.TabStop = false;
			groupBox4.Text = "Account Status";
			// 
			// label51
			// 
			label51.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label51.Location = new System.Drawing.Point(266, 76);
			label51.Name = "label51";
			label51.Size = new System.Drawing.Size(119, 24);
			label51.TabIndex = 99;
			label51.Text = "Calc Method";
			label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// txtCalcMethod
			// 
			txtCalcMethod.BackColor = System.Drawing.Color.Blue;
			txtCalcMethod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtCalcMethod.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtCalcMethod.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtCalcMethod.ForeColor = System.Drawing.Color.White;
			txtCalcMethod.Location = new System.Drawing.Point(391, 78);
			txtCalcMethod.Name = "txtCalcMethod";
			txtCalcMethod.ReadOnly = true;
			txtCalcMethod.Size = new System.Drawing.Size(119, 23);
			txtCalcMethod.TabIndex = 98;
			txtCalcMethod.TabStop = false;
			txtCalcMethod.Text = "Rule Of 78";
			txtCalcMethod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtCalcMethod.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label28
			// 
			label28.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label28.Location = new System.Drawing.Point(266, 47);
			label28.Name = "label28";
			label28.Size = new System.Drawing.Size(119, 24);
			label28.TabIndex = 97;
			label28.Text = "Payoff As Of";
			label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// txtASUnpaidPrincipal
			// 
			txtASUnpaidPrincipal.BackColor = System.Drawing.Color.Blue;
			txtASUnpaidPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtASUnpaidPrincipal.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtASUnpaidPrincipal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtASUnpaidPrincipal.ForeColor = System.Drawing.Color.White;
			txtASUnpaidPrincipal.Location = new System.Drawing.Point(141, 20);
			txtASUnpaidPrincipal.Name = "txtASUnpaidPrincipal";
			txtASUnpaidPrincipal.ReadOnly = true;
			txtASUnpaidPrincipal.Size = new System.Drawing.Size(119, 23);
			txtASUnpaidPrincipal.TabIndex = 96;
			txtASUnpaidPrincipal.TabStop = false;
			txtASUnpaidPrincipal.Text = "$0.00";
			txtASUnpaidPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtASUnpaidPrincipal.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label30
			// 
			label30.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label30.Location = new System.Drawing.Point(9, 18);
			label30.Name = "label30";
			label30.Size = new System.Drawing.Size(126, 24);
			label30.TabIndex = 95;
			label30.Text = "Unpaid Princ.";
			label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label27
			// 
			label27.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label27.Location = new System.Drawing.Point(266, 19);
			label27.Name = "label27";
			label27.Size = new System.Drawing.Size(119, 24);
			label27.TabIndex = 94;
			label27.Text = "Loan Payoff";
			label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// txtASPayoffAsOf
			// 
			txtASPayoffAsOf.BackColor = System.Drawing.Color.Blue;
			txtASPayoffAsOf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtASPayoffAsOf.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtASPayoffAsOf.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtASPayoffAsOf.ForeColor = System.Drawing.Color.White;
			txtASPayoffAsOf.Location = new System.Drawing.Point(391, 49);
			txtASPayoffAsOf.Name = "txtASPayoffAsOf";
			txtASPayoffAsOf.ReadOnly = true;
			txtASPayoffAsOf.Size = new System.Drawing.Size(119, 23);
			txtASPayoffAsOf.TabIndex = 91;
			txtASPayoffAsOf.TabStop = false;
			txtASPayoffAsOf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtASPayoffAsOf.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtASLoanPayoff
			// 
			txtASLoanPayoff.BackColor = System.Drawing.Color.Blue;
			txtASLoanPayoff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtASLoanPayoff.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtASLoanPayoff.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtASLoanPayoff.ForeColor = System.Drawing.Color.White;
			txtASLoanPayoff.Location = new System.Drawing.Point(391, 19);
			txtASLoanPayoff.Name = "txtASLoanPayoff";
			txtASLoanPayoff.ReadOnly = true;
			txtASLoanPayoff.Size = new System.Drawing.Size(119, 23);
			txtASLoanPayoff.TabIndex = 84;
			txtASLoanPayoff.TabStop = false;
			txtASLoanPayoff.Text = "$0.00";
			txtASLoanPayoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtASLoanPayoff.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtASIntDue
			// 
			txtASIntDue.BackColor = System.Drawing.Color.Blue;
			txtASIntDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtASIntDue.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtASIntDue.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtASIntDue.ForeColor = System.Drawing.Color.White;
			txtASIntDue.Location = new System.Drawing.Point(141, 49);
			txtASIntDue.Name = "txtASIntDue";
			txtASIntDue.ReadOnly = true;
			txtASIntDue.Size = new System.Drawing.Size(119, 23);
			txtASIntDue.TabIndex = 82;
			txtASIntDue.TabStop = false;
			txtASIntDue.Text = "$0.00";
			txtASIntDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtASIntDue.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtASPickup
			// 
			txtASPickup.BackColor = System.Drawing.Color.Blue;
			txtASPickup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtASPickup.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtASPickup.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtASPickup.ForeColor = System.Drawing.Color.White;
			txtASPickup.Location = new System.Drawing.Point(141, 107);
			txtASPickup.Name = "txtASPickup";
			txtASPickup.ReadOnly = true;
			txtASPickup.Size = new System.Drawing.Size(119, 23);
			txtASPickup.TabIndex = 81;
			txtASPickup.TabStop = false;
			txtASPickup.Text = "$0.00";
			txtASPickup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtASPickup.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtASUnpaidAdj
			// 
			txtASUnpaidAdj.BackColor = System.Drawing.Color.Blue;
			txtASUnpaidAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtASUnpaidAdj.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtASUnpaidAdj.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtASUnpaidAdj.ForeColor = System.Drawing.Color.White;
			txtASUnpaidAdj.Location = new System.Drawing.Point(141, 78);
			txtASUnpaidAdj.Name = "txtASUnpaidAdj";
			txtASUnpaidAdj.ReadOnly = true;
			txtASUnpaidAdj.Size = new System.Drawing.Size(119, 23);
			txtASUnpaidAdj.TabIndex = 80;
			txtASUnpaidAdj.TabStop = false;
			txtASUnpaidAdj.Text = "$0.00";
			txtASUnpaidAdj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtASUnpaidAdj.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label48
			// 
			label48.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label48.Location = new System.Drawing.Point(9, 105);
			label48.Name = "label48";
			label48.Size = new System.Drawing.Size(126, 24);
			label48.TabIndex = 9;
			label48.Text = "Deferred";
			label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label49
			// 
			label49.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label49.Location = new System.Drawing.Point(9, 76);
			label49.Name = "label49";
			label49.Size = new System.Drawing.Size(126, 24);
			label49.TabIndex = 7;
			label49.Text = "Unpaid Adj./Fee";
			label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label50
			// 
			label50.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label50.Location = new System.Drawing.Point(9, 47);
			label50.Name = "label50";
			label50.Size = new System.Drawing.Size(126, 24);
			label50.TabIndex = 5;
			label50.Text = "Interest Due";
			label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// groupBox3
			// 
			groupBox3.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right)));
			groupBox3.Controls.Add(txtAFLoanTotal);
			groupBox3.Controls.Add(txtAFRemainderGrand);
			groupBox3.Controls.Add(txtAFPaidtoDateGrand);
			groupBox3.Controls.Add(label31);
			groupBox3.Controls.Add(txtAFTotalsGrand);
			groupBox3.Controls.Add(label37);
			groupBox3.Controls.Add(label36);
			groupBox3.Controls.Add(txtAFAdjRemainder);
			groupBox3.Controls.Add(txtAFFinChargeRemainder);
			groupBox3.Controls.Add(txtAFPickupRemainder);
			groupBox3.Controls.Add(txtAFLateFeesRemainder);
			groupBox3.Controls.Add(txtAFAdjPaidtoDate);
			groupBox3.Controls.Add(txtAFFinChargePaidToDate);
			groupBox3.Controls.Add(txtAFPickPaidtoDate);
			groupBox3.Controls.Add(txtAFLateFessPaidtoDate);
			groupBox3.Controls.Add(txtAFLoanRemainder);
			groupBox3.Controls.Add(txtAFLoanPaidtoDate);
			groupBox3.Controls.Add(txtAFAdjTotal);
			groupBox3.Controls.Add(txtAFFinChargeTotals);
			groupBox3.Controls.Add(label20);
			groupBox3.Controls.Add(label24);
			groupBox3.Controls.Add(txtAFPickupTotal);
			groupBox3.Controls.Add(txtAFLateFeesTotals);
			groupBox3.Controls.Add(label32);
			groupBox3.Controls.Add(label33);
			groupBox3.Controls.Add(label34);
			groupBox3.Controls.Add(label35);
			groupBox3.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			groupBox3.Location = new System.Drawing.Point(304, 292);
			groupBox3.Name = "groupBox3";
			groupBox3.Size = new System.Drawing.Size(517, 238);
			groupBox3.TabIndex = 80;
			groupBox3.TabStop = false;
			groupBox3.Text = "Account Financials";
			// 
			// txtAFLoanTotal
			// 
			txtAFLoanTotal.BackColor = System.Drawing.Color.Blue;
			txtAFLoanTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFLoanTotal.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFLoanTotal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFLoanTotal.ForeColor = System.Drawing.Color.White;
			txtAFLoanTotal.Location = new System.Drawing.Point(141, 46);
			txtAFLoanTotal.Name = "txtAFLoanTotal";
			txtAFLoanTotal.ReadOnly = true;
			txtAFLoanTotal.Size = new System.Drawing.Size(119, 23);
			txtAFLoanTotal.TabIndex = 99;
			txtAFLoanTotal.TabStop = false;
			txtAFLoanTotal.Text = "$0.00";
			txtAFLoanTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFLoanTotal.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFRemainderGrand
			// 
			txtAFRemainderGrand.BackColor = System.Drawing.Color.Blue;
			txtAFRemainderGrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFRemainderGrand.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFRemainderGrand.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFRemainderGrand.ForeColor = System.Drawing.Color.White;
			txtAFRemainderGrand.Location = new System.Drawing.Point(391, 206);
			txtAFRemainderGrand.Name = "txtAFRemainderGrand";
			txtAFRemainderGrand.ReadOnly = true;
			txtAFRemainderGrand.Size = new System.Drawing.Size(119, 23);
			txtAFRemainderGrand.TabIndex = 98;
			txtAFRemainderGrand.TabStop = false;
			txtAFRemainderGrand.Text = "$0.00";
			txtAFRemainderGrand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFRemainderGrand.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFPaidtoDateGrand
			// 
			txtAFPaidtoDateGrand.BackColor = System.Drawing.Color.Blue;
			txtAFPaidtoDateGrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFPaidtoDateGrand.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFPaidtoDateGrand.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFPaidtoDateGrand.ForeColor = System.Drawing.Color.White;
			txtAFPaidtoDateGrand.Location = new System.Drawing.Point(266, 206);
			txtAFPaidtoDateGrand.Name = "txtAFPaidtoDateGrand";
			txtAFPaidtoDateGrand.ReadOnly = true;
			txtAFPaidtoDateGrand.Size = new System.Drawing.Size(119, 23);
			txtAFPaidtoDateGrand.TabIndex = 97;
			txtAFPaidtoDateGrand.TabStop = false;
			txtAFPaidtoDateGrand.Text = "$0.00";
			txtAFPaidtoDateGrand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFPaidtoDateGrand.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label31
			// 
			label31.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label31.Location = new System.Drawing.Point(9, 207);
			label31.Name = "label31";
			label31.Size = new System.Drawing.Size(126, 24);
			label31.TabIndex = 96;
			label31.Text = "Grand Total";
			label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// txtAFTotalsGrand
			// 
			txtAFTotalsGrand.BackColor = System.Drawing.Color.Blue;
			txtAFTotalsGrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFTotalsGrand.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFTotalsGrand.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFTotalsGrand.ForeColor = System.Drawing.Color.White;
			txtAFTotalsGrand.Location = new System.Drawing.Point(141, 206);
			txtAFTotalsGrand.Name = "txtAFTotalsGrand";
			txtAFTotalsGrand.ReadOnly = true;
			txtAFTotalsGrand.Size = new System.Drawing.Size(119, 23);
			txtAFTotalsGrand.TabIndex = 95;
			txtAFTotalsGrand.TabStop = false;
			txtAFTotalsGrand.Text = "$0.00";
			txtAFTotalsGrand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFTotalsGrand.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label37
			// 
			label37.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label37.Location = new System.Drawing.Point(391, 17);
			label37.Name = "label37";
			label37.Size = new System.Drawing.Size(119, 24);
			label37.TabIndex = 94;
			label37.Text = "Remainder";
			label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label36
			// 
			label36.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label36.Location = new System.Drawing.Point(266, 17);
			label36.Name = "label36";
			label36.Size = new System.Drawing.Size(119, 24);
			label36.TabIndex = 93;
			label36.Text = "Paid to Date";
			label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// txtAFAdjRemainder
			// 
			txtAFAdjRemainder.BackColor = System.Drawing.Color.Blue;
			txtAFAdjRemainder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFAdjRemainder.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFAdjRemainder.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFAdjRemainder.ForeColor = System.Drawing.Color.White;
			txtAFAdjRemainder.Location = new System.Drawing.Point(391, 104);
			txtAFAdjRemainder.Name = "txtAFAdjRemainder";
			txtAFAdjRemainder.ReadOnly = true;
			txtAFAdjRemainder.Size = new System.Drawing.Size(119, 23);
			txtAFAdjRemainder.TabIndex = 92;
			txtAFAdjRemainder.TabStop = false;
			txtAFAdjRemainder.Text = "$0.00";
			txtAFAdjRemainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFAdjRemainder.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFFinChargeRemainder
			// 
			txtAFFinChargeRemainder.BackColor = System.Drawing.Color.Blue;
			txtAFFinChargeRemainder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFFinChargeRemainder.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFFinChargeRemainder.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFFinChargeRemainder.ForeColor = System.Drawing.Color.White;
			txtAFFinChargeRemainder.Location = new System.Drawing.Point(391, 75);
			txtAFFinChargeRemainder.Name = "txtAFFinChargeRemainder";
			txtAFFinChargeRemainder.ReadOnly = true;
			txtAFFinChargeRemainder.Size = new System.Drawing.Size(119, 23);
			txtAFFinChargeRemainder.TabIndex = 91;
			txtAFFinChargeRemainder.TabStop = false;
			txtAFFinChargeRemainder.Text = "$0.00";
			txtAFFinChargeRemainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFFinChargeRemainder.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFPickupRemainder
			// 
			txtAFPickupRemainder.BackColor = System.Drawing.Color.Blue;
			txtAFPickupRemainder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFPickupRemainder.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFPickupRemainder.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFPickupRemainder.ForeColor = System.Drawing.Color.White;
			txtAFPickupRemainder.Location = new System.Drawing.Point(391, 164);
			txtAFPickupRemainder.Name = "txtAFPickupRemainder";
			txtAFPickupRemainder.ReadOnly = true;
			txtAFPickupRemainder.Size = new System.Drawing.Size(119, 23);
			txtAFPickupRemainder.TabIndex = 90;
			txtAFPickupRemainder.TabStop = false;
			txtAFPickupRemainder.Text = "$0.00";
			txtAFPickupRemainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFPickupRemainder.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFLateFeesRemainder
			// 
			txtAFLateFeesRemainder.BackColor = System.Drawing.Color.Blue;
			txtAFLateFeesRemainder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFLateFeesRemainder.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFLateFeesRemainder.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFLateFeesRemainder.ForeColor = System.Drawing.Color.White;
			txtAFLateFeesRemainder.Location = new System.Drawing.Point(391, 135);
			txtAFLateFeesRemainder.Name = "txtAFLateFeesRemainder";
			txtAFLateFeesRemainder.ReadOnly = true;
			txtAFLateFeesRemainder.Size = new System.Drawing.Size(119, 23);
			txtAFLateFeesRemainder.TabIndex = 89;
			txtAFLateFeesRemainder.TabStop = false;
			txtAFLateFeesRemainder.Text = "$0.00";
			txtAFLateFeesRemainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFLateFeesRemainder.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFAdjPaidtoDate
			// 
			txtAFAdjPaidtoDate.BackColor = System.Drawing.Color.Blue;
			txtAFAdjPaidtoDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFAdjPaidtoDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFAdjPaidtoDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFAdjPaidtoDate.ForeColor = System.Drawing.Color.White;
			txtAFAdjPaidtoDate.Location = new System.Drawing.Point(266, 104);
			txtAFAdjPaidtoDate.Name = "txtAFAdjPaidtoDate";
			txtAFAdjPaidtoDate.ReadOnly = true;
			txtAFAdjPaidtoDate.Size = new System.Drawing.Size(119, 23);
			txtAFAdjPaidtoDate.TabIndex = 88;
			txtAFAdjPaidtoDate.TabStop = false;
			txtAFAdjPaidtoDate.Text = "$0.00";
			txtAFAdjPaidtoDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFAdjPaidtoDate.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFFinChargePaidToDate
			// 
			txtAFFinChargePaidToDate.BackColor = System.Drawing.Color.Blue;
			txtAFFinChargePaidToDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFFinChargePaidToDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFFinChargePaidToDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFFinChargePaidToDate.ForeColor = System.Drawing.Color.White;
			txtAFFinChargePaidToDate.Location = new System.Drawing.Point(266, 75);
			txtAFFinChargePaidToDate.Name = "txtAFFinChargePaidToDate";
			txtAFFinChargePaidToDate.ReadOnly = true;
			txtAFFinChargePaidToDate.Size = new System.Drawing.Size(119, 23);
			txtAFFinChargePaidToDate.TabIndex = 87;
			txtAFFinChargePaidToDate.TabStop = false;
			txtAFFinChargePaidToDate.Text = "$0.00";
			txtAFFinChargePaidToDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFFinChargePaidToDate.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFPickPaidtoDate
			// 
			txtAFPickPaidtoDate.BackColor = System.Drawing.Color.Blue;
			txtAFPickPaidtoDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFPickPaidtoDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFPickPaidtoDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFPickPaidtoDate.ForeColor = System.Drawing.Color.White;
			txtAFPickPaidtoDate.Location = new System.Drawing.Point(266, 164);
			txtAFPickPaidtoDate.Name = "txtAFPickPaidtoDate";
			txtAFPickPaidtoDate.ReadOnly = true;
			txtAFPickPaidtoDate.Size = new System.Drawing.Size(119, 23);
			txtAFPickPaidtoDate.TabIndex = 86;
			txtAFPickPaidtoDate.TabStop = false;
			txtAFPickPaidtoDate.Text = "$0.00";
			txtAFPickPaidtoDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFPickPaidtoDate.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFLateFessPaidtoDate
			// 
			txtAFLateFessPaidtoDate.BackColor = System.Drawing.Color.Blue;
			txtAFLateFessPaidtoDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFLateFessPaidtoDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFLateFessPaidtoDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFLateFessPaidtoDate.ForeColor = System.Drawing.Color.White;
			txtAFLateFessPaidtoDate.Location = new System.Drawing.Point(266, 135);
			txtAFLateFessPaidtoDate.Name = "txtAFLateFessPaidtoDate";
			txtAFLateFessPaidtoDate.ReadOnly = true;
			txtAFLateFessPaidtoDate.Size = new System.Drawing.Size(119, 23);
			txtAFLateFessPaidtoDate.TabIndex = 85;
			txtAFLateFessPaidtoDate.TabStop = false;
			txtAFLateFessPaidtoDate.Text = "$0.00";
			txtAFLateFessPaidtoDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFLateFessPaidtoDate.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFLoanRemainder
			// 
			txtAFLoanRemainder.BackColor = System.Drawing.Color.Blue;
			txtAFLoanRemainder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFLoanRemainder.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFLoanRemainder.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFLoanRemainder.ForeColor = System.Drawing.Color.White;
			txtAFLoanRemainder.Location = new System.Drawing.Point(391, 46);
			txtAFLoanRemainder.Name = "txtAFLoanRemainder";
			txtAFLoanRemainder.ReadOnly = true;
			txtAFLoanRemainder.Size = new System.Drawing.Size(119, 23);
			txtAFLoanRemainder.TabIndex = 84;
			txtAFLoanRemainder.TabStop = false;
			txtAFLoanRemainder.Text = "$0.00";
			txtAFLoanRemainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFLoanRemainder.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFLoanPaidtoDate
			// 
			txtAFLoanPaidtoDate.BackColor = System.Drawing.Color.Blue;
			txtAFLoanPaidtoDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFLoanPaidtoDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFLoanPaidtoDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFLoanPaidtoDate.ForeColor = System.Drawing.Color.White;
			txtAFLoanPaidtoDate.Location = new System.Drawing.Point(266, 46);
			txtAFLoanPaidtoDate.Name = "txtAFLoanPaidtoDate";
			txtAFLoanPaidtoDate.ReadOnly = true;
			txtAFLoanPaidtoDate.Size = new System.Drawing.Size(119, 23);
			txtAFLoanPaidtoDate.TabIndex = 83;
			txtAFLoanPaidtoDate.TabStop = false;
			txtAFLoanPaidtoDate.Text = "$0.00";
			txtAFLoanPaidtoDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFLoanPaidtoDate.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFAdjTotal
			// 
			txtAFAdjTotal.BackColor = System.Drawing.Color.Blue;
			txtAFAdjTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFAdjTotal.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFAdjTotal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFAdjTotal.ForeColor = System.Drawing.Color.White;
			txtAFAdjTotal.Location = new System.Drawing.Point(141, 104);
			txtAFAdjTotal.Name = "txtAFAdjTotal";
			txtAFAdjTotal.ReadOnly = true;
			txtAFAdjTotal.Size = new System.Drawing.Size(119, 23);
			txtAFAdjTotal.TabIndex = 81;
			txtAFAdjTotal.TabStop = false;
			txtAFAdjTotal.Text = "$0.00";
			txtAFAdjTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFAdjTotal.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFFinChargeTotals
			// 
			txtAFFinChargeTotals.BackColor = System.Drawing.Color.Blue;
			txtAFFinChargeTotals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFFinChargeTotals.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFFinChargeTotals.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFFinChargeTotals.ForeColor = System.Drawing.Color.White;
			txtAFFinChargeTotals.Location = new System.Drawing.Point(141, 75);
			txtAFFinChargeTotals.Name = "txtAFFinChargeTotals";
			txtAFFinChargeTotals.ReadOnly = true;
			txtAFFinChargeTotals.Size = new System.Drawing.Size(119, 23);
			txtAFFinChargeTotals.TabIndex = 80;
			txtAFFinChargeTotals.TabStop = false;
			txtAFFinChargeTotals.Text = "$0.00";
			txtAFFinChargeTotals.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFFinChargeTotals.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label20
			// 
			label20.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label20.Location = new System.Drawing.Point(9, 165);
			label20.Name = "label20";
			label20.Size = new System.Drawing.Size(126, 24);
			label20.TabIndex = 79;
			label20.Text = "Deferred";
			label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label24
			// 
			label24.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label24.Location = new System.Drawing.Point(9, 133);
			label24.Name = "label24";
			label24.Size = new System.Drawing.Size(126, 24);
			label24.TabIndex = 78;
			label24.Text = "Late Fees";
			label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// txtAFPickupTotal
			// 
			txtAFPickupTotal.BackColor = System.Drawing.Color.Blue;
			txtAFPickupTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFPickupTotal.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFPickupTotal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFPickupTotal.ForeColor = System.Drawing.Color.White;
			txtAFPickupTotal.Location = new System.Drawing.Point(141, 164);
			txtAFPickupTotal.Name = "txtAFPickupTotal";
			txtAFPickupTotal.ReadOnly = true;
			txtAFPickupTotal.Size = new System.Drawing.Size(119, 23);
			txtAFPickupTotal.TabIndex = 77;
			txtAFPickupTotal.TabStop = false;
			txtAFPickupTotal.Text = "$0.00";
			txtAFPickupTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFPickupTotal.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtAFLateFeesTotals
			// 
			txtAFLateFeesTotals.BackColor = System.Drawing.Color.Blue;
			txtAFLateFeesTotals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtAFLateFeesTotals.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtAFLateFeesTotals.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtAFLateFeesTotals.ForeColor = System.Drawing.Color.White;
			txtAFLateFeesTotals.Location = new System.Drawing.Point(141, 135);
			txtAFLateFeesTotals.Name = "txtAFLateFeesTotals";
			txtAFLateFeesTotals.ReadOnly = true;
			txtAFLateFeesTotals.Size = new System.Drawing.Size(119, 23);
			txtAFLateFeesTotals.TabIndex = 76;
			txtAFLateFeesTotals.TabStop = false;
			txtAFLateFeesTotals.Text = "$0.00";
			txtAFLateFeesTotals.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtAFLateFeesTotals.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label32
			// 
			label32.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label32.Location = new System.Drawing.Point(141, 17);
			label32.Name = "label32";
			label32.Size = new System.Drawing.Size(119, 24);
			label32.TabIndex = 11;
			label32.Text = "Totals";
			label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label33
			// 
			label33.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label33.Location = new System.Drawing.Point(9, 102);
			label33.Name = "label33";
			label33.Size = new System.Drawing.Size(126, 24);
			label33.TabIndex = 9;
			label33.Text = "Adjustments";
			label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label34
			// 
			label34.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label34.Location = new System.Drawing.Point(9, 73);
			label34.Name = "label34";
			label34.Size = new System.Drawing.Size(126, 24);
			label34.TabIndex = 7;
			label34.Text = "Finance Charge";
			label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label35
			// 
			label35.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			label35.Location = new System.Drawing.Point(9, 44);
			label35.Name = "label35";
			label35.Size = new System.Drawing.Size(126, 24);
			label35.TabIndex = 5;
			label35.Text = "Principle (Loan)";
			label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// groupBox2
			// 
			groupBox2.Anchor = System.Windows.Forms.AnchorStyles.Left;
			groupBox2.Controls.Add(udLoanDate);
			groupBox2.Controls.Add(ucLoanTerm);
			groupBox2.Controls.Add(ucLoanFrequincy);
			groupBox2.Controls.Add(txtApr);
			groupBox2.Controls.Add(label41);
			groupBox2.Controls.Add(txtAmtPastDue);
			groupBox2.Controls.Add(label19);
			groupBox2.Controls.Add(label17);
			groupBox2.Controls.Add(txtPaymentFinalAmt);
			groupBox2.Controls.Add(txtPaymentAmt);
			groupBox2.Controls.Add(cmdAcctStatus);
			groupBox2.Controls.Add(txtAcctStatus);
			groupBox2.Controls.Add(txtNextDueDate);
			groupBox2.Controls.Add(txtFinalDueDate);
			groupBox2.Controls.Add(txtPreviousPmtDate);
			groupBox2.Controls.Add(txtFirstDueDate);
			groupBox2.Controls.Add(label13);
			groupBox2.Controls.Add(label14);
			groupBox2.Controls.Add(label15);
			groupBox2.Controls.Add(label16);
			groupBox2.Controls.Add(label12);
			groupBox2.Controls.Add(label11);
			groupBox2.Controls.Add(label10);
			groupBox2.Controls.Add(label9);
			groupBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			groupBox2.Location = new System.Drawing.Point(10, 154);
			groupBox2.Name = "groupBox2";
			groupBox2.Size = new System.Drawing.Size(288, 376);
			groupBox2.TabIndex = 1;
			groupBox2.TabStop = false;
			groupBox2.Text = "Account Structure";
			// 
			// udLoanDate
			// 
			udLoanDate.BackColor = System.Drawing.Color.Blue;
			udLoanDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			udLoanDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			udLoanDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			udLoanDate.ForeColor = System.Drawing.Color.White;
			udLoanDate.Location = new System.Drawing.Point(140, 225);
			udLoanDate.Name = "udLoanDate";
			udLoanDate.ReadOnly = true;
			udLoanDate.Size = new System.Drawing.Size(136, 23);
			udLoanDate.TabIndex = 100;
			udLoanDate.TabStop = false;
			udLoanDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			udLoanDate.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// ucLoanTerm
			// 
			ucLoanTerm.BackColor = System.Drawing.Color.Blue;
			ucLoanTerm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			ucLoanTerm.Cursor = System.Windows.Forms.Cursors.Arrow;
			ucLoanTerm.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			ucLoanTerm.ForeColor = System.Drawing.Color.White;
			ucLoanTerm.Location = new System.Drawing.Point(140, 109);
			ucLoanTerm.Name = "ucLoanTerm";
			ucLoanTerm.ReadOnly = true;
			ucLoanTerm.Size = new System.Drawing.Size(136, 23);
			ucLoanTerm.TabIndex = 99;
			ucLoanTerm.TabStop = false;
			ucLoanTerm.Text = "48";
			ucLoanTerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			ucLoanTerm.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// ucLoanFrequincy
			// 
			ucLoanFrequincy.BackColor = System.Drawing.Color.Blue;
			ucLoanFrequincy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			ucLoanFrequincy.Cursor = System.Windows.Forms.Cursors.Arrow;
			ucLoanFrequincy.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			ucLoanFrequincy.ForeColor = System.Drawing.Color.White;
			ucLoanFrequincy.Location = new System.Drawing.Point(140, 79);
			ucLoanFrequincy.Name = "ucLoanFrequincy";
			ucLoanFrequincy.ReadOnly = true;
			ucLoanFrequincy.Size = new System.Drawing.Size(136, 23);
			ucLoanFrequincy.TabIndex = 98;
			ucLoanFrequincy.TabStop = false;
			ucLoanFrequincy.Text = "Monthly";
			ucLoanFrequincy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			ucLoanFrequincy.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// txtApr
			// 
			txtApr.BackColor = System.Drawing.Color.Blue;
			txtApr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			txtApr.Cursor = System.Windows.Forms.Cursors.Arrow;
			txtApr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			txtApr.ForeColor = System.Drawing.Color.White;
			txtApr.Location = new System.Drawing.Point(140, 49);
			txtApr.Name = "txtApr";
			txtApr.ReadOnly = true;
			txtApr.Size = new System.Drawing.Size(136, 23);
			txtApr.TabIndex = 97;
			txtApr.TabStop = false;
			txtApr.Text = "$0.00";
			txtApr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			txtApr.Enter += new System.EventHandler(BounceAccountDetails);
			// 
			// label41
			// 
			label41.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
		}
	}
}
