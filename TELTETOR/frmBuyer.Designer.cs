using System;
using System.Windows.Forms;
using System.Drawing;
using CalvaLia;

namespace TELTETOR 
{
	/// <summary>
	///Summary description for frmBuyer.
	///</summary>
	partial class frmBuyer : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components;

		protected override void Dispose(bool disposing)
		{
			if(disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		#region Windows Form Designer generated code
		/// <summary>
		///Required method for Designer support - do not modify
		///the contents of this method with the code editor.
		///</summary>
		private void InitializeComponent()
		{
			PureComponents.NicePanel.ContainerImage containerImage1 = new PureComponents.NicePanel.ContainerImage();
			PureComponents.NicePanel.HeaderImage headerImage1 = new PureComponents.NicePanel.HeaderImage();
			PureComponents.NicePanel.HeaderImage headerImage2 = new PureComponents.NicePanel.HeaderImage();
			PureComponents.NicePanel.PanelStyle panelStyle1 = new PureComponents.NicePanel.PanelStyle();
			PureComponents.NicePanel.ContainerStyle containerStyle1 = new PureComponents.NicePanel.ContainerStyle();
			PureComponents.NicePanel.PanelHeaderStyle panelHeaderStyle1 = new PureComponents.NicePanel.PanelHeaderStyle();
			PureComponents.NicePanel.PanelHeaderStyle panelHeaderStyle2 = new PureComponents.NicePanel.PanelHeaderStyle();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmBuyer));
			this.npCustomer = new PureComponents.NicePanel.NicePanel();
			this.Panel8 = new System.Windows.Forms.Panel();
			this.GroupBox6 = new System.Windows.Forms.GroupBox();
			this.tblBuySpouseAge = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
			this.tblBuySpouseSSN = new System.Windows.Forms.MaskedTextBox();
			this.Label62 = new System.Windows.Forms.Label();
			this.Label63 = new System.Windows.Forms.Label();
			this.tblBuySpouseBDay = new System.Windows.Forms.DateTimePicker();
			this.Label59 = new System.Windows.Forms.Label();
			this.tblBuySpouseDLExp = new System.Windows.Forms.DateTimePicker();
			this.Label60 = new System.Windows.Forms.Label();
			this.tblBuySpouseDLState = new System.Windows.Forms.TextBox();
			this.Label61 = new System.Windows.Forms.Label();
			this.tblBuySpouseDLNo = new System.Windows.Forms.TextBox();
			this.Label54 = new System.Windows.Forms.Label();
			this.Label55 = new System.Windows.Forms.Label();
			this.tblBuySpouseJrSr = new System.Windows.Forms.TextBox();
			this.Label56 = new System.Windows.Forms.Label();
			this.tblBuySpouseMI = new System.Windows.Forms.TextBox();
			this.Label57 = new System.Windows.Forms.Label();
			this.Label58 = new System.Windows.Forms.Label();
			this.tblBuySpouseLast = new System.Windows.Forms.TextBox();
			this.tblBuySpouseFirst = new System.Windows.Forms.TextBox();
			this.GroupBox5 = new System.Windows.Forms.GroupBox();
			this.tblBuyConAge = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
			this.tblBuyConSSN = new System.Windows.Forms.MaskedTextBox();
			this.tblBuyConOffice = new System.Windows.Forms.MaskedTextBox();
			this.tblBuyConPhone = new System.Windows.Forms.MaskedTextBox();
			this.cmdCopyCurAddressBuyer = new System.Windows.Forms.Button();
			this.Label24 = new System.Windows.Forms.Label();
			this.tblBuyPrevSince = new System.Windows.Forms.DateTimePicker();
			this.Label21 = new System.Windows.Forms.Label();
			this.tblBuyCurSince = new System.Windows.Forms.DateTimePicker();
			this.Label53 = new System.Windows.Forms.Label();
			this.tblBuyConDLExp = new System.Windows.Forms.DateTimePicker();
			this.Label25 = new System.Windows.Forms.Label();
			this.Label26 = new System.Windows.Forms.Label();
			this.Label52 = new System.Windows.Forms.Label();
			this.tblBuyConDLState = new System.Windows.Forms.TextBox();
			this.Label41 = new System.Windows.Forms.Label();
			this.Label48 = new System.Windows.Forms.Label();
			this.Label49 = new System.Windows.Forms.Label();
			this.Label50 = new System.Windows.Forms.Label();
			this.Label51 = new System.Windows.Forms.Label();
			this.tblBuyPrevPostal = new System.Windows.Forms.TextBox();
			this.tblBuyPrevState = new System.Windows.Forms.TextBox();
			this.tblBuyPrevCity = new System.Windows.Forms.TextBox();
			this.tblBuyPrevAddr2 = new System.Windows.Forms.TextBox();
			this.tblBuyPrevAddr1 = new System.Windows.Forms.TextBox();
			this.Label47 = new System.Windows.Forms.Label();
			this.Label46 = new System.Windows.Forms.Label();
			this.Label45 = new System.Windows.Forms.Label();
			this.tblBuyConBDay = new System.Windows.Forms.DateTimePicker();
			this.Label44 = new System.Windows.Forms.Label();
			this.tblBuyConJrSr = new System.Windows.Forms.TextBox();
			this.Label18 = new System.Windows.Forms.Label();
			this.tblBuyConMI = new System.Windows.Forms.TextBox();
			this.Label6 = new System.Windows.Forms.Label();
			this.Label22 = new System.Windows.Forms.Label();
			this.Label23 = new System.Windows.Forms.Label();
			this.Label29 = new System.Windows.Forms.Label();
			this.Label38 = new System.Windows.Forms.Label();
			this.Label39 = new System.Windows.Forms.Label();
			this.Label40 = new System.Windows.Forms.Label();
			this.Label42 = new System.Windows.Forms.Label();
			this.Label43 = new System.Windows.Forms.Label();
			this.tblBuyConDLNo = new System.Windows.Forms.TextBox();
			this.tblBuyConEmail = new System.Windows.Forms.TextBox();
			this.tblBuyCurPostal = new System.Windows.Forms.TextBox();
			this.tblBuyCurState = new System.Windows.Forms.TextBox();
			this.tblBuyCurCity = new System.Windows.Forms.TextBox();
			this.tblBuyCurAddr2 = new System.Windows.Forms.TextBox();
			this.tblBuyCurAddr1 = new System.Windows.Forms.TextBox();
			this.tblBuyConLast = new System.Windows.Forms.TextBox();
			this.tblBuyConFirst = new System.Windows.Forms.TextBox();
			this.pnCustomerInfo3 = new System.Windows.Forms.Panel();
			this.cmdSave = new System.Windows.Forms.Button();
			this.cmdCancel = new System.Windows.Forms.Button();
			this.pnCustomerInfo1 = new System.Windows.Forms.Panel();
			this.npCustomer.SuspendLayout();
			this.Panel8.SuspendLayout();
			this.GroupBox6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.tblBuySpouseAge)).BeginInit();
			this.GroupBox5.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.tblBuyConAge)).BeginInit();
			this.pnCustomerInfo3.SuspendLayout();
			this.SuspendLayout();
			// 
			// npCustomer
			// 
			this.npCustomer.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.npCustomer.CollapseButton = false;
			containerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight;
			containerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			containerImage1.Image = null;
			containerImage1.Size = PureComponents.NicePanel.ContainerImageSize.AutoDefault;
			containerImage1.Transparency = 50;
			this.npCustomer.ContainerImage = containerImage1;
			this.npCustomer.ContextMenuButton = false;
			this.npCustomer.Controls.Add(this.Panel8);
			this.npCustomer.Controls.Add(this.pnCustomerInfo3);
			this.npCustomer.Controls.Add(this.pnCustomerInfo1);
			this.npCustomer.Dock = System.Windows.Forms.DockStyle.Fill;
			headerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			headerImage1.Image = null;
			this.npCustomer.FooterImage = headerImage1;
			this.npCustomer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
			this.npCustomer.FooterVisible = false;
			this.npCustomer.ForeColor = System.Drawing.Color.Black;
			headerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.IconPersons;
			headerImage2.Image = null;
			this.npCustomer.HeaderImage = headerImage2;
			this.npCustomer.HeaderText = "Customer Detail";
			this.npCustomer.IsExpanded = true;
			this.npCustomer.Location = new System.Drawing.Point(0, 0);
			this.npCustomer.Name = "npCustomer";
			this.npCustomer.OriginalFooterVisible = false;
			this.npCustomer.OriginalHeight = 0;
			this.npCustomer.Resizable = false;
			this.npCustomer.Size = new System.Drawing.Size(791, 557);
			containerStyle1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			containerStyle1.BaseColor = System.Drawing.Color.FromArgb(224, 224, 224);
			containerStyle1.BorderColor = System.Drawing.Color.FromArgb(0, 0, 0);
			containerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid;
			containerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
			containerStyle1.FadeColor = System.Drawing.Color.FromArgb(224, 224, 224);
			containerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward;
			containerStyle1.FlashItemBackColor = System.Drawing.Color.Red;
			containerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 0);
			containerStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
			containerStyle1.ForeColor = System.Drawing.Color.Black;
			containerStyle1.Shape = PureComponents.NicePanel.Shape.Square;
			panelStyle1.ContainerStyle = containerStyle1;
			panelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(180, 99, 1);
			panelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
			panelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(255, 192, 128);
			panelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal;
			panelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			panelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			panelHeaderStyle1.FlashForeColor = System.Drawing.Color.White;
			panelHeaderStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
			panelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(73, 0, 0);
			panelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.ExtremelySmall;
			panelStyle1.FooterStyle = panelHeaderStyle1;
			panelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(255, 122, 0);
			panelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(246, 172, 84);
			panelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(130, 0, 0);
			panelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.SolidColor;
			panelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
			panelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
			panelHeaderStyle2.FlashForeColor = System.Drawing.Color.White;
			panelHeaderStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold);
			panelHeaderStyle2.ForeColor = System.Drawing.Color.NavajoWhite;
			panelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Extended;
			panelStyle1.HeaderStyle = panelHeaderStyle2;
			this.npCustomer.Style = panelStyle1;
			this.npCustomer.TabIndex = 6;
			// 
			// Panel8
			// 
			this.Panel8.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.Panel8.Controls.Add(this.GroupBox6);
			this.Panel8.Controls.Add(this.GroupBox5);
			this.Panel8.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Panel8.Location = new System.Drawing.Point(0, 47);
			this.Panel8.Name = "Panel8";
			this.Panel8.Padding = new System.Windows.Forms.Padding(10);
			this.Panel8.Size = new System.Drawing.Size(791, 426);
			this.Panel8.TabIndex = 3;
			// 
			// GroupBox6
			// 
			this.GroupBox6.Anchor = System.Windows.Forms.AnchorStyles.None;
			this.GroupBox6.Controls.Add(this.tblBuySpouseAge);
			this.GroupBox6.Controls.Add(this.tblBuySpouseSSN);
			this.GroupBox6.Controls.Add(this.Label62);
			this.GroupBox6.Controls.Add(this.Label63);
			this.GroupBox6.Controls.Add(this.tblBuySpouseBDay);
			this.GroupBox6.Controls.Add(this.Label59);
			this.GroupBox6.Controls.Add(this.tblBuySpouseDLExp);
			this.GroupBox6.Controls.Add(this.Label60);
			this.GroupBox6.Controls.Add(this.tblBuySpouseDLState);
			this.GroupBox6.Controls.Add(this.Label61);
			this.GroupBox6.Controls.Add(this.tblBuySpouseDLNo);
			this.GroupBox6.Controls.Add(this.Label54);
			this.GroupBox6.Controls.Add(this.Label55);
			this.GroupBox6.Controls.Add(this.tblBuySpouseJrSr);
			this.GroupBox6.Controls.Add(this.Label56);
			this.GroupBox6.Controls.Add(this.tblBuySpouseMI);
			this.GroupBox6.Controls.Add(this.Label57);
			this.GroupBox6.Controls.Add(this.Label58);
			this.GroupBox6.Controls.Add(this.tblBuySpouseLast);
			this.GroupBox6.Controls.Add(this.tblBuySpouseFirst);
			this.GroupBox6.Location = new System.Drawing.Point(12, 292);
			this.GroupBox6.Name = "GroupBox6";
			this.GroupBox6.Size = new System.Drawing.Size(765, 120);
			this.GroupBox6.TabIndex = 38;
			this.GroupBox6.TabStop = false;
			this.GroupBox6.Text = "Spouse Information";
			// 
			// tblBuySpouseAge
			// 
			this.tblBuySpouseAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2000;
			this.tblBuySpouseAge.Location = new System.Drawing.Point(686, 40);
			this.tblBuySpouseAge.Name = "tblBuySpouseAge";
			this.tblBuySpouseAge.NullText = "0";
			this.tblBuySpouseAge.PromptChar = ' ';
			this.tblBuySpouseAge.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
			this.tblBuySpouseAge.Size = new System.Drawing.Size(58, 21);
			this.tblBuySpouseAge.TabIndex = 6;
			// 
			// tblBuySpouseSSN
			// 
			this.tblBuySpouseSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseSSN.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseSSN.Location = new System.Drawing.Point(422, 40);
			this.tblBuySpouseSSN.Mask = "000-00-0000";
			this.tblBuySpouseSSN.Name = "tblBuySpouseSSN";
			this.tblBuySpouseSSN.Size = new System.Drawing.Size(156, 23);
			this.tblBuySpouseSSN.TabIndex = 4;
			// 
			// Label62
			// 
			this.Label62.BackColor = System.Drawing.Color.Transparent;
			this.Label62.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label62.ForeColor = System.Drawing.Color.Black;
			this.Label62.Location = new System.Drawing.Point(688, 24);
			this.Label62.Name = "Label62";
			this.Label62.Size = new System.Drawing.Size(40, 16);
			this.Label62.TabIndex = 102;
			this.Label62.Text = "Age";
			// 
			// Label63
			// 
			this.Label63.BackColor = System.Drawing.Color.Transparent;
			this.Label63.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label63.ForeColor = System.Drawing.Color.Black;
			this.Label63.Location = new System.Drawing.Point(584, 24);
			this.Label63.Name = "Label63";
			this.Label63.Size = new System.Drawing.Size(96, 16);
			this.Label63.TabIndex = 100;
			this.Label63.Text = "Birth Date";
			// 
			// tblBuySpouseBDay
			// 
			this.tblBuySpouseBDay.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseBDay.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.tblBuySpouseBDay.Location = new System.Drawing.Point(584, 40);
			this.tblBuySpouseBDay.Name = "tblBuySpouseBDay";
			this.tblBuySpouseBDay.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.tblBuySpouseBDay.Size = new System.Drawing.Size(96, 23);
			this.tblBuySpouseBDay.TabIndex = 5;
			this.tblBuySpouseBDay.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
			this.tblBuySpouseBDay.ValueChanged += new System.EventHandler(this.tblBuySpouseBDay_ValueChanged);
			// 
			// Label59
			// 
			this.Label59.BackColor = System.Drawing.Color.Transparent;
			this.Label59.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label59.ForeColor = System.Drawing.Color.Black;
			this.Label59.Location = new System.Drawing.Point(200, 72);
			this.Label59.Name = "Label59";
			this.Label59.Size = new System.Drawing.Size(96, 16);
			this.Label59.TabIndex = 96;
			this.Label59.Text = "Exp Date";
			// 
			// tblBuySpouseDLExp
			// 
			this.tblBuySpouseDLExp.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseDLExp.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.tblBuySpouseDLExp.Location = new System.Drawing.Point(200, 88);
			this.tblBuySpouseDLExp.Name = "tblBuySpouseDLExp";
			this.tblBuySpouseDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.tblBuySpouseDLExp.Size = new System.Drawing.Size(96, 23);
			this.tblBuySpouseDLExp.TabIndex = 9;
			this.tblBuySpouseDLExp.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
			// 
			// Label60
			// 
			this.Label60.BackColor = System.Drawing.Color.Transparent;
			this.Label60.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label60.ForeColor = System.Drawing.Color.Black;
			this.Label60.Location = new System.Drawing.Point(136, 72);
			this.Label60.Name = "Label60";
			this.Label60.Size = new System.Drawing.Size(40, 16);
			this.Label60.TabIndex = 94;
			this.Label60.Text = "State";
			// 
			// tblBuySpouseDLState
			// 
			this.tblBuySpouseDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseDLState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseDLState.Location = new System.Drawing.Point(136, 88);
			this.tblBuySpouseDLState.Name = "tblBuySpouseDLState";
			this.tblBuySpouseDLState.Size = new System.Drawing.Size(56, 23);
			this.tblBuySpouseDLState.TabIndex = 8;
			// 
			// Label61
			// 
			this.Label61.BackColor = System.Drawing.Color.Transparent;
			this.Label61.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label61.ForeColor = System.Drawing.Color.Black;
			this.Label61.Location = new System.Drawing.Point(8, 72);
			this.Label61.Name = "Label61";
			this.Label61.Size = new System.Drawing.Size(96, 16);
			this.Label61.TabIndex = 92;
			this.Label61.Text = "Drivers License";
			// 
			// tblBuySpouseDLNo
			// 
			this.tblBuySpouseDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseDLNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
			this.tblBuySpouseDLNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseDLNo.Location = new System.Drawing.Point(8, 88);
			this.tblBuySpouseDLNo.Name = "tblBuySpouseDLNo";
			this.tblBuySpouseDLNo.Size = new System.Drawing.Size(120, 23);
			this.tblBuySpouseDLNo.TabIndex = 7;
			// 
			// Label54
			// 
			this.Label54.BackColor = System.Drawing.Color.Transparent;
			this.Label54.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label54.ForeColor = System.Drawing.Color.Black;
			this.Label54.Location = new System.Drawing.Point(424, 24);
			this.Label54.Name = "Label54";
			this.Label54.Size = new System.Drawing.Size(136, 16);
			this.Label54.TabIndex = 79;
			this.Label54.Text = "Social Security #";
			// 
			// Label55
			// 
			this.Label55.BackColor = System.Drawing.Color.Transparent;
			this.Label55.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label55.ForeColor = System.Drawing.Color.Black;
			this.Label55.Location = new System.Drawing.Point(376, 24);
			this.Label55.Name = "Label55";
			this.Label55.Size = new System.Drawing.Size(40, 16);
			this.Label55.TabIndex = 77;
			this.Label55.Text = "Jr/Sr";
			// 
			// tblBuySpouseJrSr
			// 
			this.tblBuySpouseJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseJrSr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseJrSr.Location = new System.Drawing.Point(376, 40);
			this.tblBuySpouseJrSr.Name = "tblBuySpouseJrSr";
			this.tblBuySpouseJrSr.Size = new System.Drawing.Size(40, 23);
			this.tblBuySpouseJrSr.TabIndex = 3;
			// 
			// Label56
			// 
			this.Label56.BackColor = System.Drawing.Color.Transparent;
			this.Label56.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label56.ForeColor = System.Drawing.Color.Black;
			this.Label56.Location = new System.Drawing.Point(168, 24);
			this.Label56.Name = "Label56";
			this.Label56.Size = new System.Drawing.Size(40, 16);
			this.Label56.TabIndex = 75;
			this.Label56.Text = "MI";
			// 
			// tblBuySpouseMI
			// 
			this.tblBuySpouseMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseMI.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseMI.Location = new System.Drawing.Point(168, 40);
			this.tblBuySpouseMI.Name = "tblBuySpouseMI";
			this.tblBuySpouseMI.Size = new System.Drawing.Size(40, 23);
			this.tblBuySpouseMI.TabIndex = 1;
			// 
			// Label57
			// 
			this.Label57.BackColor = System.Drawing.Color.Transparent;
			this.Label57.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label57.ForeColor = System.Drawing.Color.Black;
			this.Label57.Location = new System.Drawing.Point(216, 24);
			this.Label57.Name = "Label57";
			this.Label57.Size = new System.Drawing.Size(144, 16);
			this.Label57.TabIndex = 73;
			this.Label57.Text = "Last Name or Company";
			// 
			// Label58
			// 
			this.Label58.BackColor = System.Drawing.Color.Transparent;
			this.Label58.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label58.ForeColor = System.Drawing.Color.Black;
			this.Label58.Location = new System.Drawing.Point(8, 24);
			this.Label58.Name = "Label58";
			this.Label58.Size = new System.Drawing.Size(96, 16);
			this.Label58.TabIndex = 72;
			this.Label58.Text = "First Name";
			// 
			// tblBuySpouseLast
			// 
			this.tblBuySpouseLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseLast.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseLast.Location = new System.Drawing.Point(216, 40);
			this.tblBuySpouseLast.Name = "tblBuySpouseLast";
			this.tblBuySpouseLast.Size = new System.Drawing.Size(152, 23);
			this.tblBuySpouseLast.TabIndex = 2;
			// 
			// tblBuySpouseFirst
			// 
			this.tblBuySpouseFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuySpouseFirst.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuySpouseFirst.Location = new System.Drawing.Point(8, 40);
			this.tblBuySpouseFirst.Name = "tblBuySpouseFirst";
			this.tblBuySpouseFirst.Size = new System.Drawing.Size(152, 23);
			this.tblBuySpouseFirst.TabIndex = 0;
			// 
			// GroupBox5
			// 
			this.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.None;
			this.GroupBox5.BackColor = System.Drawing.Color.Transparent;
			this.GroupBox5.Controls.Add(this.tblBuyConAge);
			this.GroupBox5.Controls.Add(this.tblBuyConSSN);
			this.GroupBox5.Controls.Add(this.tblBuyConOffice);
			this.GroupBox5.Controls.Add(this.tblBuyConPhone);
			this.GroupBox5.Controls.Add(this.cmdCopyCurAddressBuyer);
			this.GroupBox5.Controls.Add(this.Label24);
			this.GroupBox5.Controls.Add(this.tblBuyPrevSince);
			this.GroupBox5.Controls.Add(this.Label21);
			this.GroupBox5.Controls.Add(this.tblBuyCurSince);
			this.GroupBox5.Controls.Add(this.Label53);
			this.GroupBox5.Controls.Add(this.tblBuyConDLExp);
			this.GroupBox5.Controls.Add(this.Label25);
			this.GroupBox5.Controls.Add(this.Label26);
			this.GroupBox5.Controls.Add(this.Label52);
			this.GroupBox5.Controls.Add(this.tblBuyConDLState);
			this.GroupBox5.Controls.Add(this.Label41);
			this.GroupBox5.Controls.Add(this.Label48);
			this.GroupBox5.Controls.Add(this.Label49);
			this.GroupBox5.Controls.Add(this.Label50);
			this.GroupBox5.Controls.Add(this.Label51);
			this.GroupBox5.Controls.Add(this.tblBuyPrevPostal);
			this.GroupBox5.Controls.Add(this.tblBuyPrevState);
			this.GroupBox5.Controls.Add(this.tblBuyPrevCity);
			this.GroupBox5.Controls.Add(this.tblBuyPrevAddr2);
			this.GroupBox5.Controls.Add(this.tblBuyPrevAddr1);
			this.GroupBox5.Controls.Add(this.Label47);
			this.GroupBox5.Controls.Add(this.Label46);
			this.GroupBox5.Controls.Add(this.Label45);
			this.GroupBox5.Controls.Add(this.tblBuyConBDay);
			this.GroupBox5.Controls.Add(this.Label44);
			this.GroupBox5.Controls.Add(this.tblBuyConJrSr);
			this.GroupBox5.Controls.Add(this.Label18);
			this.GroupBox5.Controls.Add(this.tblBuyConMI);
			this.GroupBox5.Controls.Add(this.Label6);
			this.GroupBox5.Controls.Add(this.Label22);
			this.GroupBox5.Controls.Add(this.Label23);
			this.GroupBox5.Controls.Add(this.Label29);
			this.GroupBox5.Controls.Add(this.Label38);
			this.GroupBox5.Controls.Add(this.Label39);
			this.GroupBox5.Controls.Add(this.Label40);
			this.GroupBox5.Controls.Add(this.Label42);
			this.GroupBox5.Controls.Add(this.Label43);
			this.GroupBox5.Controls.Add(this.tblBuyConDLNo);
			this.GroupBox5.Controls.Add(this.tblBuyConEmail);
			this.GroupBox5.Controls.Add(this.tblBuyCurPostal);
			this.GroupBox5.Controls.Add(this.tblBuyCurState);
			this.GroupBox5.Controls.Add(this.tblBuyCurCity);
			this.GroupBox5.Controls.Add(this.tblBuyCurAddr2);
			this.GroupBox5.Controls.Add(this.tblBuyCurAddr1);
			this.GroupBox5.Controls.Add(this.tblBuyConLast);
			this.GroupBox5.Controls.Add(this.tblBuyConFirst);
			this.GroupBox5.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.GroupBox5.ForeColor = System.Drawing.Color.Black;
			this.GroupBox5.Location = new System.Drawing.Point(12, 6);
			this.GroupBox5.Name = "GroupBox5";
			this.GroupBox5.Size = new System.Drawing.Size(765, 280);
			this.GroupBox5.TabIndex = 37;
			this.GroupBox5.TabStop = false;
			this.GroupBox5.Text = "Buyer Information";
			// 
			// tblBuyConAge
			// 
			this.tblBuyConAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2000;
			this.tblBuyConAge.Location = new System.Drawing.Point(683, 43);
			this.tblBuyConAge.Name = "tblBuyConAge";
			this.tblBuyConAge.NullText = "0";
			this.tblBuyConAge.PromptChar = ' ';
			this.tblBuyConAge.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
			this.tblBuyConAge.Size = new System.Drawing.Size(59, 24);
			this.tblBuyConAge.TabIndex = 6;
			// 
			// tblBuyConSSN
			// 
			this.tblBuyConSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConSSN.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConSSN.Location = new System.Drawing.Point(422, 44);
			this.tblBuyConSSN.Mask = "000-00-0000";
			this.tblBuyConSSN.Name = "tblBuyConSSN";
			this.tblBuyConSSN.Size = new System.Drawing.Size(154, 23);
			this.tblBuyConSSN.TabIndex = 4;
			// 
			// tblBuyConOffice
			// 
			this.tblBuyConOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConOffice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConOffice.Location = new System.Drawing.Point(438, 244);
			this.tblBuyConOffice.Mask = "(999) 000-0000";
			this.tblBuyConOffice.Name = "tblBuyConOffice";
			this.tblBuyConOffice.Size = new System.Drawing.Size(132, 23);
			this.tblBuyConOffice.TabIndex = 24;
			// 
			// tblBuyConPhone
			// 
			this.tblBuyConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConPhone.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConPhone.Location = new System.Drawing.Point(300, 244);
			this.tblBuyConPhone.Mask = "(999) 000-0000";
			this.tblBuyConPhone.Name = "tblBuyConPhone";
			this.tblBuyConPhone.Size = new System.Drawing.Size(132, 23);
			this.tblBuyConPhone.TabIndex = 23;
			// 
			// cmdCopyCurAddressBuyer
			// 
			this.cmdCopyCurAddressBuyer.Cursor = System.Windows.Forms.Cursors.Hand;
			this.cmdCopyCurAddressBuyer.FlatAppearance.BorderSize = 0;
			this.cmdCopyCurAddressBuyer.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.cmdCopyCurAddressBuyer.ForeColor = System.Drawing.Color.Blue;
			this.cmdCopyCurAddressBuyer.Image = global::TELTETOR.Properties.Resources.forward;
			this.cmdCopyCurAddressBuyer.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
			this.cmdCopyCurAddressBuyer.Location = new System.Drawing.Point(326, 83);
			this.cmdCopyCurAddressBuyer.Margin = new System.Windows.Forms.Padding(0);
			this.cmdCopyCurAddressBuyer.Name = "cmdCopyCurAddressBuyer";
			this.cmdCopyCurAddressBuyer.Size = new System.Drawing.Size(88, 112);
			this.cmdCopyCurAddressBuyer.TabIndex = 12;
			this.cmdCopyCurAddressBuyer.Text = "Copy Current Address";
			this.cmdCopyCurAddressBuyer.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
			this.cmdCopyCurAddressBuyer.Click += new System.EventHandler(this.cmdCopyCurAddressBuyer_Click);
			// 
			// Label24
			// 
			this.Label24.BackColor = System.Drawing.Color.Transparent;
			this.Label24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label24.ForeColor = System.Drawing.Color.Black;
			this.Label24.Location = new System.Drawing.Point(422, 204);
			this.Label24.Name = "Label24";
			this.Label24.Size = new System.Drawing.Size(104, 16);
			this.Label24.TabIndex = 94;
			this.Label24.Text = "Date In";
			// 
			// tblBuyPrevSince
			// 
			this.tblBuyPrevSince.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyPrevSince.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.tblBuyPrevSince.Location = new System.Drawing.Point(534, 199);
			this.tblBuyPrevSince.Name = "tblBuyPrevSince";
			this.tblBuyPrevSince.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.tblBuyPrevSince.Size = new System.Drawing.Size(208, 23);
			this.tblBuyPrevSince.TabIndex = 19;
			this.tblBuyPrevSince.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
			// 
			// Label21
			// 
			this.Label21.BackColor = System.Drawing.Color.Transparent;
			this.Label21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label21.ForeColor = System.Drawing.Color.Black;
			this.Label21.Location = new System.Drawing.Point(6, 204);
			this.Label21.Name = "Label21";
			this.Label21.Size = new System.Drawing.Size(104, 16);
			this.Label21.TabIndex = 92;
			this.Label21.Text = "Date In";
			// 
			// tblBuyCurSince
			// 
			this.tblBuyCurSince.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyCurSince.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.tblBuyCurSince.Location = new System.Drawing.Point(118, 199);
			this.tblBuyCurSince.Name = "tblBuyCurSince";
			this.tblBuyCurSince.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.tblBuyCurSince.Size = new System.Drawing.Size(200, 23);
			this.tblBuyCurSince.TabIndex = 18;
			this.tblBuyCurSince.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
			// 
			// Label53
			// 
			this.Label53.BackColor = System.Drawing.Color.Transparent;
			this.Label53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label53.ForeColor = System.Drawing.Color.Black;
			this.Label53.Location = new System.Drawing.Point(198, 228);
			this.Label53.Name = "Label53";
			this.Label53.Size = new System.Drawing.Size(96, 16);
			this.Label53.TabIndex = 90;
			this.Label53.Text = "Exp Date";
			// 
			// tblBuyConDLExp
			// 
			this.tblBuyConDLExp.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConDLExp.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.tblBuyConDLExp.Location = new System.Drawing.Point(198, 244);
			this.tblBuyConDLExp.Name = "tblBuyConDLExp";
			this.tblBuyConDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.tblBuyConDLExp.Size = new System.Drawing.Size(96, 23);
			this.tblBuyConDLExp.TabIndex = 22;
			this.tblBuyConDLExp.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
			// 
			// Label25
			// 
			this.Label25.BackColor = System.Drawing.Color.Transparent;
			this.Label25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label25.ForeColor = System.Drawing.Color.Black;
			this.Label25.Location = new System.Drawing.Point(438, 228);
			this.Label25.Name = "Label25";
			this.Label25.Size = new System.Drawing.Size(96, 16);
			this.Label25.TabIndex = 88;
			this.Label25.Text = "Office Number";
			// 
			// Label26
			// 
			this.Label26.BackColor = System.Drawing.Color.Transparent;
			this.Label26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label26.ForeColor = System.Drawing.Color.Black;
			this.Label26.Location = new System.Drawing.Point(302, 228);
			this.Label26.Name = "Label26";
			this.Label26.Size = new System.Drawing.Size(96, 16);
			this.Label26.TabIndex = 87;
			this.Label26.Text = "Phone Number";
			// 
			// Label52
			// 
			this.Label52.BackColor = System.Drawing.Color.Transparent;
			this.Label52.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label52.ForeColor = System.Drawing.Color.Black;
			this.Label52.Location = new System.Drawing.Point(134, 228);
			this.Label52.Name = "Label52";
			this.Label52.Size = new System.Drawing.Size(40, 16);
			this.Label52.TabIndex = 84;
			this.Label52.Text = "State";
			// 
			// tblBuyConDLState
			// 
			this.tblBuyConDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConDLState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConDLState.Location = new System.Drawing.Point(134, 244);
			this.tblBuyConDLState.Name = "tblBuyConDLState";
			this.tblBuyConDLState.Size = new System.Drawing.Size(56, 23);
			this.tblBuyConDLState.TabIndex = 21;
			// 
			// Label41
			// 
			this.Label41.BackColor = System.Drawing.Color.Transparent;
			this.Label41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label41.ForeColor = System.Drawing.Color.Black;
			this.Label41.Location = new System.Drawing.Point(422, 116);
			this.Label41.Name = "Label41";
			this.Label41.Size = new System.Drawing.Size(96, 16);
			this.Label41.TabIndex = 82;
			this.Label41.Text = "Address Cont.";
			// 
			// Label48
			// 
			this.Label48.BackColor = System.Drawing.Color.Transparent;
			this.Label48.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label48.ForeColor = System.Drawing.Color.Black;
			this.Label48.Location = new System.Drawing.Point(646, 156);
			this.Label48.Name = "Label48";
			this.Label48.Size = new System.Drawing.Size(96, 16);
			this.Label48.TabIndex = 81;
			this.Label48.Text = "Postal";
			// 
			// Label49
			// 
			this.Label49.BackColor = System.Drawing.Color.Transparent;
			this.Label49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label49.ForeColor = System.Drawing.Color.Black;
			this.Label49.Location = new System.Drawing.Point(582, 156);
			this.Label49.Name = "Label49";
			this.Label49.Size = new System.Drawing.Size(40, 16);
			this.Label49.TabIndex = 80;
			this.Label49.Text = "State";
			// 
			// Label50
			// 
			this.Label50.BackColor = System.Drawing.Color.Transparent;
			this.Label50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label50.ForeColor = System.Drawing.Color.Black;
			this.Label50.Location = new System.Drawing.Point(422, 156);
			this.Label50.Name = "Label50";
			this.Label50.Size = new System.Drawing.Size(96, 16);
			this.Label50.TabIndex = 79;
			this.Label50.Text = "City";
			// 
			// Label51
			// 
			this.Label51.BackColor = System.Drawing.Color.Transparent;
			this.Label51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label51.ForeColor = System.Drawing.Color.Black;
			this.Label51.Location = new System.Drawing.Point(422, 76);
			this.Label51.Name = "Label51";
			this.Label51.Size = new System.Drawing.Size(192, 16);
			this.Label51.TabIndex = 78;
			this.Label51.Text = "Previous Address";
			// 
			// tblBuyPrevPostal
			// 
			this.tblBuyPrevPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyPrevPostal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyPrevPostal.Location = new System.Drawing.Point(646, 172);
			this.tblBuyPrevPostal.Name = "tblBuyPrevPostal";
			this.tblBuyPrevPostal.Size = new System.Drawing.Size(96, 23);
			this.tblBuyPrevPostal.TabIndex = 17;
			// 
			// tblBuyPrevState
			// 
			this.tblBuyPrevState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyPrevState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyPrevState.Location = new System.Drawing.Point(582, 172);
			this.tblBuyPrevState.Name = "tblBuyPrevState";
			this.tblBuyPrevState.Size = new System.Drawing.Size(56, 23);
			this.tblBuyPrevState.TabIndex = 16;
			// 
			// tblBuyPrevCity
			// 
			this.tblBuyPrevCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyPrevCity.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyPrevCity.Location = new System.Drawing.Point(422, 172);
			this.tblBuyPrevCity.Name = "tblBuyPrevCity";
			this.tblBuyPrevCity.Size = new System.Drawing.Size(152, 23);
			this.tblBuyPrevCity.TabIndex = 15;
			// 
			// tblBuyPrevAddr2
			// 
			this.tblBuyPrevAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyPrevAddr2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyPrevAddr2.Location = new System.Drawing.Point(422, 132);
			this.tblBuyPrevAddr2.Name = "tblBuyPrevAddr2";
			this.tblBuyPrevAddr2.Size = new System.Drawing.Size(320, 23);
			this.tblBuyPrevAddr2.TabIndex = 14;
			// 
			// tblBuyPrevAddr1
			// 
			this.tblBuyPrevAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyPrevAddr1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyPrevAddr1.Location = new System.Drawing.Point(422, 92);
			this.tblBuyPrevAddr1.Name = "tblBuyPrevAddr1";
			this.tblBuyPrevAddr1.Size = new System.Drawing.Size(320, 23);
			this.tblBuyPrevAddr1.TabIndex = 13;
			// 
			// Label47
			// 
			this.Label47.BackColor = System.Drawing.Color.Transparent;
			this.Label47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label47.ForeColor = System.Drawing.Color.Black;
			this.Label47.Location = new System.Drawing.Point(686, 28);
			this.Label47.Name = "Label47";
			this.Label47.Size = new System.Drawing.Size(40, 16);
			this.Label47.TabIndex = 72;
			this.Label47.Text = "Age";
			// 
			// Label46
			// 
			this.Label46.BackColor = System.Drawing.Color.Transparent;
			this.Label46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label46.ForeColor = System.Drawing.Color.Black;
			this.Label46.Location = new System.Drawing.Point(582, 28);
			this.Label46.Name = "Label46";
			this.Label46.Size = new System.Drawing.Size(96, 16);
			this.Label46.TabIndex = 70;
			this.Label46.Text = "Birth Date";
			// 
			// Label45
			// 
			this.Label45.BackColor = System.Drawing.Color.Transparent;
			this.Label45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label45.ForeColor = System.Drawing.Color.Black;
			this.Label45.Location = new System.Drawing.Point(422, 28);
			this.Label45.Name = "Label45";
			this.Label45.Size = new System.Drawing.Size(136, 16);
			this.Label45.TabIndex = 69;
			this.Label45.Text = "Social Security #";
			// 
			// tblBuyConBDay
			// 
			this.tblBuyConBDay.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConBDay.Format = System.Windows.Forms.DateTimePickerFormat.Short;
			this.tblBuyConBDay.Location = new System.Drawing.Point(582, 44);
			this.tblBuyConBDay.Name = "tblBuyConBDay";
			this.tblBuyConBDay.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.tblBuyConBDay.Size = new System.Drawing.Size(96, 23);
			this.tblBuyConBDay.TabIndex = 5;
			this.tblBuyConBDay.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
			this.tblBuyConBDay.ValueChanged += new System.EventHandler(this.tblBuyConBDay_ValueChanged);
			// 
			// Label44
			// 
			this.Label44.BackColor = System.Drawing.Color.Transparent;
			this.Label44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label44.ForeColor = System.Drawing.Color.Black;
			this.Label44.Location = new System.Drawing.Point(374, 28);
			this.Label44.Name = "Label44";
			this.Label44.Size = new System.Drawing.Size(40, 16);
			this.Label44.TabIndex = 66;
			this.Label44.Text = "Jr/Sr";
			// 
			// tblBuyConJrSr
			// 
			this.tblBuyConJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConJrSr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConJrSr.Location = new System.Drawing.Point(374, 44);
			this.tblBuyConJrSr.Name = "tblBuyConJrSr";
			this.tblBuyConJrSr.Size = new System.Drawing.Size(40, 23);
			this.tblBuyConJrSr.TabIndex = 3;
			// 
			// Label18
			// 
			this.Label18.BackColor = System.Drawing.Color.Transparent;
			this.Label18.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label18.ForeColor = System.Drawing.Color.Black;
			this.Label18.Location = new System.Drawing.Point(166, 28);
			this.Label18.Name = "Label18";
			this.Label18.Size = new System.Drawing.Size(40, 16);
			this.Label18.TabIndex = 64;
			this.Label18.Text = "MI";
			// 
			// tblBuyConMI
			// 
			this.tblBuyConMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConMI.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConMI.Location = new System.Drawing.Point(166, 44);
			this.tblBuyConMI.Name = "tblBuyConMI";
			this.tblBuyConMI.Size = new System.Drawing.Size(40, 23);
			this.tblBuyConMI.TabIndex = 1;
			// 
			// Label6
			// 
			this.Label6.BackColor = System.Drawing.Color.Transparent;
			this.Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label6.ForeColor = System.Drawing.Color.Black;
			this.Label6.Location = new System.Drawing.Point(6, 76);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(96, 16);
			this.Label6.TabIndex = 62;
			this.Label6.Text = "Address Cont.";
			// 
			// Label22
			// 
			this.Label22.BackColor = System.Drawing.Color.Transparent;
			this.Label22.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label22.ForeColor = System.Drawing.Color.Black;
			this.Label22.Location = new System.Drawing.Point(6, 228);
			this.Label22.Name = "Label22";
			this.Label22.Size = new System.Drawing.Size(96, 16);
			this.Label22.TabIndex = 59;
			this.Label22.Text = "Drivers License";
			// 
			// Label23
			// 
			this.Label23.BackColor = System.Drawing.Color.Transparent;
			this.Label23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label23.ForeColor = System.Drawing.Color.Black;
			this.Label23.Location = new System.Drawing.Point(574, 228);
			this.Label23.Name = "Label23";
			this.Label23.Size = new System.Drawing.Size(96, 16);
			this.Label23.TabIndex = 58;
			this.Label23.Text = "Email Addr";
			// 
			// Label29
			// 
			this.Label29.BackColor = System.Drawing.Color.Transparent;
			this.Label29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label29.ForeColor = System.Drawing.Color.Black;
			this.Label29.Location = new System.Drawing.Point(230, 156);
			this.Label29.Name = "Label29";
			this.Label29.Size = new System.Drawing.Size(96, 16);
			this.Label29.TabIndex = 54;
			this.Label29.Text = "Postal";
			// 
			// Label38
			// 
			this.Label38.BackColor = System.Drawing.Color.Transparent;
			this.Label38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label38.ForeColor = System.Drawing.Color.Black;
			this.Label38.Location = new System.Drawing.Point(166, 156);
			this.Label38.Name = "Label38";
			this.Label38.Size = new System.Drawing.Size(40, 16);
			this.Label38.TabIndex = 53;
			this.Label38.Text = "State";
			// 
			// Label39
			// 
			this.Label39.BackColor = System.Drawing.Color.Transparent;
			this.Label39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label39.ForeColor = System.Drawing.Color.Black;
			this.Label39.Location = new System.Drawing.Point(6, 156);
			this.Label39.Name = "Label39";
			this.Label39.Size = new System.Drawing.Size(96, 16);
			this.Label39.TabIndex = 52;
			this.Label39.Text = "City";
			// 
			// Label40
			// 
			this.Label40.BackColor = System.Drawing.Color.Transparent;
			this.Label40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label40.ForeColor = System.Drawing.Color.Black;
			this.Label40.Location = new System.Drawing.Point(6, 76);
			this.Label40.Name = "Label40";
			this.Label40.Size = new System.Drawing.Size(192, 16);
			this.Label40.TabIndex = 51;
			this.Label40.Text = "Current Address";
			// 
			// Label42
			// 
			this.Label42.BackColor = System.Drawing.Color.Transparent;
			this.Label42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label42.ForeColor = System.Drawing.Color.Black;
			this.Label42.Location = new System.Drawing.Point(214, 28);
			this.Label42.Name = "Label42";
			this.Label42.Size = new System.Drawing.Size(144, 16);
			this.Label42.TabIndex = 49;
			this.Label42.Text = "Last Name or Company";
			// 
			// Label43
			// 
			this.Label43.BackColor = System.Drawing.Color.Transparent;
			this.Label43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label43.ForeColor = System.Drawing.Color.Black;
			this.Label43.Location = new System.Drawing.Point(6, 28);
			this.Label43.Name = "Label43";
			this.Label43.Size = new System.Drawing.Size(96, 16);
			this.Label43.TabIndex = 48;
			this.Label43.Text = "First Name";
			// 
			// tblBuyConDLNo
			// 
			this.tblBuyConDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConDLNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
			this.tblBuyConDLNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConDLNo.Location = new System.Drawing.Point(6, 244);
			this.tblBuyConDLNo.Name = "tblBuyConDLNo";
			this.tblBuyConDLNo.Size = new System.Drawing.Size(120, 23);
			this.tblBuyConDLNo.TabIndex = 20;
			// 
			// tblBuyConEmail
			// 
			this.tblBuyConEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConEmail.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConEmail.Location = new System.Drawing.Point(574, 244);
			this.tblBuyConEmail.Name = "tblBuyConEmail";
			this.tblBuyConEmail.Size = new System.Drawing.Size(168, 23);
			this.tblBuyConEmail.TabIndex = 25;
			// 
			// tblBuyCurPostal
			// 
			this.tblBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyCurPostal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyCurPostal.Location = new System.Drawing.Point(230, 172);
			this.tblBuyCurPostal.Name = "tblBuyCurPostal";
			this.tblBuyCurPostal.Size = new System.Drawing.Size(88, 23);
			this.tblBuyCurPostal.TabIndex = 11;
			// 
			// tblBuyCurState
			// 
			this.tblBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyCurState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyCurState.Location = new System.Drawing.Point(166, 172);
			this.tblBuyCurState.Name = "tblBuyCurState";
			this.tblBuyCurState.Size = new System.Drawing.Size(56, 23);
			this.tblBuyCurState.TabIndex = 10;
			// 
			// tblBuyCurCity
			// 
			this.tblBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyCurCity.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyCurCity.Location = new System.Drawing.Point(6, 172);
			this.tblBuyCurCity.Name = "tblBuyCurCity";
			this.tblBuyCurCity.Size = new System.Drawing.Size(152, 23);
			this.tblBuyCurCity.TabIndex = 9;
			// 
			// tblBuyCurAddr2
			// 
			this.tblBuyCurAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyCurAddr2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyCurAddr2.Location = new System.Drawing.Point(6, 132);
			this.tblBuyCurAddr2.Name = "tblBuyCurAddr2";
			this.tblBuyCurAddr2.Size = new System.Drawing.Size(312, 23);
			this.tblBuyCurAddr2.TabIndex = 8;
			// 
			// tblBuyCurAddr1
			// 
			this.tblBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyCurAddr1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyCurAddr1.Location = new System.Drawing.Point(6, 92);
			this.tblBuyCurAddr1.Name = "tblBuyCurAddr1";
			this.tblBuyCurAddr1.Size = new System.Drawing.Size(312, 23);
			this.tblBuyCurAddr1.TabIndex = 7;
			// 
			// tblBuyConLast
			// 
			this.tblBuyConLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConLast.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConLast.Location = new System.Drawing.Point(214, 44);
			this.tblBuyConLast.Name = "tblBuyConLast";
			this.tblBuyConLast.Size = new System.Drawing.Size(152, 23);
			this.tblBuyConLast.TabIndex = 2;
			// 
			// tblBuyConFirst
			// 
			this.tblBuyConFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.tblBuyConFirst.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.tblBuyConFirst.Location = new System.Drawing.Point(6, 44);
			this.tblBuyConFirst.Name = "tblBuyConFirst";
			this.tblBuyConFirst.Size = new System.Drawing.Size(152, 23);
			this.tblBuyConFirst.TabIndex = 0;
			// 
			// pnCustomerInfo3
			// 
			this.pnCustomerInfo3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.pnCustomerInfo3.Controls.Add(this.cmdSave);
			this.pnCustomerInfo3.Controls.Add(this.cmdCancel);
			this.pnCustomerInfo3.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.pnCustomerInfo3.Location = new System.Drawing.Point(0, 473);
			this.pnCustomerInfo3.Name = "pnCustomerInfo3";
			this.pnCustomerInfo3.Size = new System.Drawing.Size(791, 84);
			this.pnCustomerInfo3.TabIndex = 2;
			// 
			// cmdSave
			// 
			this.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand;
			this.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.cmdSave.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline))));
			this.cmdSave.ForeColor = System.Drawing.Color.Blue;
			this.cmdSave.Image = global::TELTETOR.Properties.Resources.folder_edit;
			this.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdSave.Location = new System.Drawing.Point(12, 14);
			this.cmdSave.Name = "cmdSave";
			this.cmdSave.Size = new System.Drawing.Size(198, 56);
			this.cmdSave.TabIndex = 0;
			this.cmdSave.Text = "Save Customer";
			this.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdSave.Click += new System.EventHandler(this.cmdSave_Click);
			// 
			// cmdCancel
			// 
			this.cmdCancel.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
			this.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand;
			this.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.cmdCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline))));
			this.cmdCancel.ForeColor = System.Drawing.Color.Blue;
			this.cmdCancel.Image = global::TELTETOR.Properties.Resources.Log_Off;
			this.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdCancel.Location = new System.Drawing.Point(602, 14);
			this.cmdCancel.Name = "cmdCancel";
			this.cmdCancel.Size = new System.Drawing.Size(179, 56);
			this.cmdCancel.TabIndex = 1;
			this.cmdCancel.Text = "Close Customer";
			this.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdCancel.Click += new System.EventHandler(this.cmdCancel_Click);
			// 
			// pnCustomerInfo1
			// 
			this.pnCustomerInfo1.BackColor = System.Drawing.Color.FromArgb(0, 0, 0, 0);
			this.pnCustomerInfo1.Dock = System.Windows.Forms.DockStyle.Top;
			this.pnCustomerInfo1.Location = new System.Drawing.Point(0, 0);
			this.pnCustomerInfo1.Name = "pnCustomerInfo1";
			this.pnCustomerInfo1.Size = new System.Drawing.Size(791, 47);
			this.pnCustomerInfo1.TabIndex = 1;
			// 
			// frmBuyer
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(791, 557);
			this.Controls.Add(this.npCustomer);
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.Name = "frmBuyer";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "Customer Details";
			this.npCustomer.ResumeLayout(false);
			this.Panel8.ResumeLayout(false);
			this.GroupBox6.ResumeLayout(false);
			this.GroupBox6.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.tblBuySpouseAge)).EndInit();
			this.GroupBox5.ResumeLayout(false);
			this.GroupBox5.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.tblBuyConAge)).EndInit();
			this.pnCustomerInfo3.ResumeLayout(false);
			this.ResumeLayout(false);

		}
		#endregion
		internal PureComponents.NicePanel.NicePanel npCustomer;
		internal Panel Panel8;
		internal Panel pnCustomerInfo3;
		internal Button cmdSave;
		internal Button cmdCancel;
		internal Panel pnCustomerInfo1;
		internal GroupBox GroupBox6;
		private Infragistics.Win.UltraWinEditors.UltraNumericEditor tblBuySpouseAge;
		internal MaskedTextBox tblBuySpouseSSN;
		internal Label Label62;
		internal Label Label63;
		internal DateTimePicker tblBuySpouseBDay;
		internal Label Label59;
		internal DateTimePicker tblBuySpouseDLExp;
		internal Label Label60;
		internal TextBox tblBuySpouseDLState;
		internal Label Label61;
		internal TextBox tblBuySpouseDLNo;
		internal Label Label54;
		internal Label Label55;
		internal TextBox tblBuySpouseJrSr;
		internal Label Label56;
		internal TextBox tblBuySpouseMI;
		internal Label Label57;
		internal Label Label58;
		internal TextBox tblBuySpouseLast;
		internal TextBox tblBuySpouseFirst;
		internal GroupBox GroupBox5;
		private Infragistics.Win.UltraWinEditors.UltraNumericEditor tblBuyConAge;
		internal MaskedTextBox tblBuyConSSN;
		internal MaskedTextBox tblBuyConOffice;
		internal MaskedTextBox tblBuyConPhone;
		internal Button cmdCopyCurAddressBuyer;
		internal Label Label24;
		internal DateTimePicker tblBuyPrevSince;
		internal Label Label21;
		internal DateTimePicker tblBuyCurSince;
		internal Label Label53;
		internal DateTimePicker tblBuyConDLExp;
		internal Label Label25;
		internal Label Label26;
		internal Label Label52;
		internal TextBox tblBuyConDLState;
		internal Label Label41;
		internal Label Label48;
		internal Label Label49;
		internal Label Label50;
		internal Label Label51;
		internal TextBox tblBuyPrevPostal;
		internal TextBox tblBuyPrevState;
		internal TextBox tblBuyPrevCity;
		internal TextBox tblBuyPrevAddr2;
		internal TextBox tblBuyPrevAddr1;
		internal Label Label47;
		internal Label Label46;
		internal Label Label45;
		internal DateTimePicker tblBuyConBDay;
		internal Label Label44;
		internal TextBox tblBuyConJrSr;
		internal Label Label18;
		internal TextBox tblBuyConMI;
		internal Label Label6;
		internal Label Label22;
		internal Label Label23;
		internal Label Label29;
		internal Label Label38;
		internal Label Label39;
		internal Label Label40;
		internal Label Label42;
		internal Label Label43;
		internal TextBox tblBuyConDLNo;
		internal TextBox tblBuyConEmail;
		internal TextBox tblBuyCurPostal;
		internal TextBox tblBuyCurState;
		internal TextBox tblBuyCurCity;
		internal TextBox tblBuyCurAddr2;
		internal TextBox tblBuyCurAddr1;
		internal TextBox tblBuyConLast;
		internal TextBox tblBuyConFirst;
	}
}
