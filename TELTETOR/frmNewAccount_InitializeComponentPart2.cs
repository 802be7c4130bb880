/*
 * Lays out the co-buyer and account-details tab pages, including the deferred-payment grid, and
 * hooks focus-loss and click handlers.
 */
#pragma warning disable 1591

namespace TELTETOR
{
    public partial class frmNewAccount : System.Windows.Forms.Form
    {
        /// <summary>
        /// Every control field it configures must already be constructed, or the first property
        /// assignment throws NullReferenceException.
        /// </summary>
        private void InitializeComponentPart2()
        {
            PureComponents.NicePanel.ContainerImage coBuyerContainerImage = new PureComponents.NicePanel.ContainerImage();
            PureComponents.NicePanel.HeaderImage coBuyerFooterImage = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.HeaderImage coBuyerHeaderImage = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.PanelStyle coBuyerPanelStyle = new PureComponents.NicePanel.PanelStyle();
            PureComponents.NicePanel.ContainerStyle coBuyerContainerStyle = new PureComponents.NicePanel.ContainerStyle();
            PureComponents.NicePanel.PanelHeaderStyle coBuyerFooterStyle = new PureComponents.NicePanel.PanelHeaderStyle();
            PureComponents.NicePanel.PanelHeaderStyle coBuyerHeaderStyle = new PureComponents.NicePanel.PanelHeaderStyle();
            PureComponents.NicePanel.ContainerImage acctContainerImage = new PureComponents.NicePanel.ContainerImage();
            PureComponents.NicePanel.HeaderImage acctFooterImage = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.HeaderImage acctHeaderImage = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.PanelStyle acctPanelStyle = new PureComponents.NicePanel.PanelStyle();
            PureComponents.NicePanel.ContainerStyle acctContainerStyle = new PureComponents.NicePanel.ContainerStyle();
            PureComponents.NicePanel.PanelHeaderStyle acctFooterStyle = new PureComponents.NicePanel.PanelHeaderStyle();
            PureComponents.NicePanel.PanelHeaderStyle acctHeaderStyle = new PureComponents.NicePanel.PanelHeaderStyle();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            // 
            // Label38
            // 
            Label38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label38.ForeColor = System.Drawing.Color.Black;
            Label38.Location = new System.Drawing.Point(166, 147);
            Label38.Name = "Label38";
            Label38.Size = new System.Drawing.Size(40, 16);
            Label38.TabIndex = 53;
            Label38.Text = "State";
            // 
            // Label39
            // 
            Label39.BackColor = System.Drawing.Color.Transparent;
            Label39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label39.ForeColor = System.Drawing.Color.Black;
            Label39.Location = new System.Drawing.Point(6, 147);
            Label39.Name = "Label39";
            Label39.Size = new System.Drawing.Size(96, 16);
            Label39.TabIndex = 52;
            Label39.Text = "City";
            // 
            // Label40
            // 
            Label40.BackColor = System.Drawing.Color.Transparent;
            Label40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label40.ForeColor = System.Drawing.Color.Black;
            Label40.Location = new System.Drawing.Point(6, 67);
            Label40.Name = "Label40";
            Label40.Size = new System.Drawing.Size(192, 16);
            Label40.TabIndex = 51;
            Label40.Text = "Current Address";
            // 
            // Label42
            // 
            Label42.BackColor = System.Drawing.Color.Transparent;
            Label42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label42.ForeColor = System.Drawing.Color.Black;
            Label42.Location = new System.Drawing.Point(214, 19);
            Label42.Name = "Label42";
            Label42.Size = new System.Drawing.Size(144, 16);
            Label42.TabIndex = 49;
            Label42.Text = "Last Name or Company";
            // 
            // Label43
            // 
            Label43.BackColor = System.Drawing.Color.Transparent;
            Label43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label43.ForeColor = System.Drawing.Color.Black;
            Label43.Location = new System.Drawing.Point(6, 19);
            Label43.Name = "Label43";
            Label43.Size = new System.Drawing.Size(96, 16);
            Label43.TabIndex = 48;
            Label43.Text = "First Name";
            // 
            // tblBuyConDLNo
            // 
            tblBuyConDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyConDLNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyConDLNo.Location = new System.Drawing.Point(6, 235);
            tblBuyConDLNo.Name = "tblBuyConDLNo";
            tblBuyConDLNo.Size = new System.Drawing.Size(120, 23);
            tblBuyConDLNo.TabIndex = 13;
            // 
            // tblBuyConEmail
            // 
            tblBuyConEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyConEmail.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyConEmail.Location = new System.Drawing.Point(574, 235);
            tblBuyConEmail.Name = "tblBuyConEmail";
            tblBuyConEmail.Size = new System.Drawing.Size(169, 23);
            tblBuyConEmail.TabIndex = 18;
            tblBuyConEmail.LostFocus += new System.EventHandler(FillBlueFields);
            // 
            // tblBuyCurPostal
            // 
            tblBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyCurPostal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyCurPostal.Location = new System.Drawing.Point(230, 163);
            tblBuyCurPostal.Name = "tblBuyCurPostal";
            tblBuyCurPostal.Size = new System.Drawing.Size(88, 23);
            tblBuyCurPostal.TabIndex = 11;
            // 
            // tblBuyCurState
            // 
            tblBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyCurState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyCurState.Location = new System.Drawing.Point(166, 163);
            tblBuyCurState.Name = "tblBuyCurState";
            tblBuyCurState.Size = new System.Drawing.Size(56, 23);
            tblBuyCurState.TabIndex = 10;
            // 
            // tblBuyCurCity
            // 
            tblBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyCurCity.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyCurCity.Location = new System.Drawing.Point(6, 163);
            tblBuyCurCity.Name = "tblBuyCurCity";
            tblBuyCurCity.Size = new System.Drawing.Size(152, 23);
            tblBuyCurCity.TabIndex = 9;
            // 
            // tblBuyCurAddr2
            // 
            tblBuyCurAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyCurAddr2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyCurAddr2.Location = new System.Drawing.Point(6, 123);
            tblBuyCurAddr2.Name = "tblBuyCurAddr2";
            tblBuyCurAddr2.Size = new System.Drawing.Size(312, 23);
            tblBuyCurAddr2.TabIndex = 8;
            // 
            // tblBuyCurAddr1
            // 
            tblBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyCurAddr1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyCurAddr1.Location = new System.Drawing.Point(6, 83);
            tblBuyCurAddr1.Name = "tblBuyCurAddr1";
            tblBuyCurAddr1.Size = new System.Drawing.Size(312, 23);
            tblBuyCurAddr1.TabIndex = 7;
            // 
            // tblBuyConLast
            // 
            tblBuyConLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyConLast.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyConLast.Location = new System.Drawing.Point(214, 35);
            tblBuyConLast.Name = "tblBuyConLast";
            tblBuyConLast.Size = new System.Drawing.Size(152, 23);
            tblBuyConLast.TabIndex = 2;
            tblBuyConLast.LostFocus += new System.EventHandler(FillBlueFields);
            tblBuyConLast.TextChanged += new System.EventHandler(tblBuyConLast_TextChanged);
            // 
            // tblBuyConFirst
            // 
            tblBuyConFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            tblBuyConFirst.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            tblBuyConFirst.Location = new System.Drawing.Point(6, 35);
            tblBuyConFirst.Name = "tblBuyConFirst";
            tblBuyConFirst.Size = new System.Drawing.Size(152, 23);
            tblBuyConFirst.TabIndex = 0;
            tblBuyConFirst.LostFocus += new System.EventHandler(FillBlueFields);
            // 
            // Panel17
            // 
            Panel17.Dock = System.Windows.Forms.DockStyle.Top;
            Panel17.Location = new System.Drawing.Point(0, 0);
            Panel17.Name = "Panel17";
            Panel17.Size = new System.Drawing.Size(833, 32);
            Panel17.TabIndex = 0;
            // 
            // Panel9
            // 
            Panel9.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel9.Location = new System.Drawing.Point(0, 0);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(833, 476);
            Panel9.TabIndex = 0;
            // 
            // UltraTabPageControl7
            // 
            UltraTabPageControl7.Controls.Add(npCoBuyer);
            UltraTabPageControl7.Location = new System.Drawing.Point(-10000, -10000);
            UltraTabPageControl7.Name = "UltraTabPageControl7";
            UltraTabPageControl7.Size = new System.Drawing.Size(833, 476);
            // 
            // npCoBuyer
            // 
            npCoBuyer.BackColor = System.Drawing.Color.Transparent;
            npCoBuyer.CollapseButton = false;
            coBuyerContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight;
            coBuyerContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            coBuyerContainerImage.Image = null;
            coBuyerContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Actual;
            coBuyerContainerImage.Transparency = 50;
            npCoBuyer.ContainerImage = coBuyerContainerImage;
            npCoBuyer.ContextMenuButton = false;
            npCoBuyer.Controls.Add(Panel20);
            npCoBuyer.Controls.Add(Panel19);
            npCoBuyer.Dock = System.Windows.Forms.DockStyle.Fill;
            coBuyerFooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            coBuyerFooterImage.Image = null;
            npCoBuyer.FooterImage = coBuyerFooterImage;
            npCoBuyer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
            npCoBuyer.FooterVisible = false;
            npCoBuyer.ForeColor = System.Drawing.Color.Black;
            coBuyerHeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            coBuyerHeaderImage.Image = null;
            npCoBuyer.HeaderImage = coBuyerHeaderImage;
            npCoBuyer.HeaderText = "Co-Buyer Information";
            npCoBuyer.IsExpanded = true;
            npCoBuyer.Location = new System.Drawing.Point(0, 0);
            npCoBuyer.Name = "npCoBuyer";
            npCoBuyer.OriginalFooterVisible = false;
            npCoBuyer.OriginalHeight = 0;
            npCoBuyer.Resizable = false;
            npCoBuyer.Size = new System.Drawing.Size(833, 476);
            coBuyerContainerStyle.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            coBuyerContainerStyle.BaseColor = System.Drawing.Color.Transparent;
            coBuyerContainerStyle.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150);
            coBuyerContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset;
            coBuyerContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
            coBuyerContainerStyle.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252);
            coBuyerContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient;
            coBuyerContainerStyle.FlashItemBackColor = System.Drawing.Color.Red;
            coBuyerContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            coBuyerContainerStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold);
            coBuyerContainerStyle.ForeColor = System.Drawing.Color.Black;
            coBuyerContainerStyle.Shape = PureComponents.NicePanel.Shape.Rectangle;
            coBuyerPanelStyle.ContainerStyle = coBuyerContainerStyle;
            coBuyerFooterStyle.BackColor = System.Drawing.Color.FromArgb(9, 42, 127);
            coBuyerFooterStyle.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
            coBuyerFooterStyle.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215);
            coBuyerFooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.Solid;
            coBuyerFooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
            coBuyerFooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
            coBuyerFooterStyle.FlashForeColor = System.Drawing.Color.White;
            coBuyerFooterStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            coBuyerFooterStyle.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237);
            coBuyerFooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Medium;
            coBuyerPanelStyle.FooterStyle = coBuyerFooterStyle;
            coBuyerHeaderStyle.BackColor = System.Drawing.Color.FromArgb(255, 128, 0);
            coBuyerHeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
            coBuyerHeaderStyle.FadeColor = System.Drawing.Color.FromArgb(192, 64, 0);
            coBuyerHeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient;
            coBuyerHeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
            coBuyerHeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
            coBuyerHeaderStyle.FlashForeColor = System.Drawing.Color.White;
            coBuyerHeaderStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold);
            coBuyerHeaderStyle.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251);
            coBuyerHeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Large;
            coBuyerPanelStyle.HeaderStyle = coBuyerHeaderStyle;
            npCoBuyer.Style = coBuyerPanelStyle;
            npCoBuyer.TabIndex = 5;
            // 
            // Panel20
            // 
            Panel20.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            Panel20.Controls.Add(GroupBox8);
            Panel20.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel20.Location = new System.Drawing.Point(0, 24);
            Panel20.Name = "Panel20";
            Panel20.Size = new System.Drawing.Size(833, 452);
            Panel20.TabIndex = 1;
            // 
            // GroupBox8
            // 
            GroupBox8.BackColor = System.Drawing.Color.Transparent;
            GroupBox8.Controls.Add(txtCoBuySSN);
            GroupBox8.Controls.Add(txtCoBuyAge);
            GroupBox8.Controls.Add(cmdCoBuyerSearch);
            GroupBox8.Controls.Add(txtCoBuyOffice);
            GroupBox8.Controls.Add(txtCoBuyPhone);
            GroupBox8.Controls.Add(Label75);
            GroupBox8.Controls.Add(txtCoBuyCurSince);
            GroupBox8.Controls.Add(Label76);
            GroupBox8.Controls.Add(txtCoBuyDLExp);
            GroupBox8.Controls.Add(Label77);
            GroupBox8.Controls.Add(Label78);
            GroupBox8.Controls.Add(Label79);
            GroupBox8.Controls.Add(txtCoBuyDLState);
            GroupBox8.Controls.Add(Label85);
            GroupBox8.Controls.Add(Label86);
            GroupBox8.Controls.Add(Label87);
            GroupBox8.Controls.Add(txtCoBuyBDay);
            GroupBox8.Controls.Add(Label88);
            GroupBox8.Controls.Add(txtCoBuyJrSr);
            GroupBox8.Controls.Add(Label89);
            GroupBox8.Controls.Add(txtCoBuyMI);
            GroupBox8.Controls.Add(Label90);
            GroupBox8.Controls.Add(Label91);
            GroupBox8.Controls.Add(Label92);
            GroupBox8.Controls.Add(Label93);
            GroupBox8.Controls.Add(Label94);
            GroupBox8.Controls.Add(Label95);
            GroupBox8.Controls.Add(Label96);
            GroupBox8.Controls.Add(Label97);
            GroupBox8.Controls.Add(Label98);
            GroupBox8.Controls.Add(txtCoBuyDLNo);
            GroupBox8.Controls.Add(txtCoBuyEmail);
            GroupBox8.Controls.Add(txtCoBuyCurPostal);
            GroupBox8.Controls.Add(txtCoBuyCurState);
            GroupBox8.Controls.Add(txtCoBuyCurCity);
            GroupBox8.Controls.Add(txtCoBuyCurAddr2);
            GroupBox8.Controls.Add(txtCoBuyCurAddr1);
            GroupBox8.Controls.Add(txtCoBuyLast);
            GroupBox8.Controls.Add(txtCoBuyFirst);
            GroupBox8.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold);
            GroupBox8.ForeColor = System.Drawing.Color.Black;
            GroupBox8.Location = new System.Drawing.Point(8, 16);
            GroupBox8.Name = "GroupBox8";
            GroupBox8.Size = new System.Drawing.Size(806, 273);
            GroupBox8.TabIndex = 35;
            GroupBox8.TabStop = false;
            GroupBox8.Text = "Co-Buyer Information";
            // 
            // txtCoBuySSN
            // 
            txtCoBuySSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuySSN.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuySSN.Location = new System.Drawing.Point(420, 35);
            txtCoBuySSN.Mask = "000-00-0000";
            txtCoBuySSN.Name = "txtCoBuySSN";
            txtCoBuySSN.Size = new System.Drawing.Size(156, 23);
            txtCoBuySSN.TabIndex = 4;
            // 
            // txtCoBuyAge
            // 
            txtCoBuyAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2000;
            txtCoBuyAge.Location = new System.Drawing.Point(684, 34);
            txtCoBuyAge.Name = "txtCoBuyAge";
            txtCoBuyAge.NullText = "0";
            txtCoBuyAge.PromptChar = ' ';
            txtCoBuyAge.Size = new System.Drawing.Size(57, 24);
            txtCoBuyAge.TabIndex = 6;
            // 
            // cmdCoBuyerSearch
            // 
            cmdCoBuyerSearch.Cursor = System.Windows.Forms.Cursors.Hand;
            cmdCoBuyerSearch.FlatAppearance.BorderSize = 0;
            cmdCoBuyerSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            cmdCoBuyerSearch.ForeColor = System.Drawing.Color.Blue;
            cmdCoBuyerSearch.Image = Properties.Resources.find;
            cmdCoBuyerSearch.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            cmdCoBuyerSearch.Location = new System.Drawing.Point(582, 83);
            cmdCoBuyerSearch.Margin = new System.Windows.Forms.Padding(0);
            cmdCoBuyerSearch.Name = "cmdCoBuyerSearch";
            cmdCoBuyerSearch.Size = new System.Drawing.Size(159, 91);
            cmdCoBuyerSearch.TabIndex = 19;
            cmdCoBuyerSearch.Text = "Search Co-Buyer Database";
            cmdCoBuyerSearch.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            cmdCoBuyerSearch.Click += new System.EventHandler(cmdCoBuyerSearch_Click);
            // 
            // txtCoBuyOffice
            // 
            txtCoBuyOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyOffice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyOffice.Location = new System.Drawing.Point(441, 235);
            txtCoBuyOffice.Mask = "(999) 000-0000";
            txtCoBuyOffice.Name = "txtCoBuyOffice";
            txtCoBuyOffice.Size = new System.Drawing.Size(127, 23);
            txtCoBuyOffice.TabIndex = 17;
            // 
            // txtCoBuyPhone
            // 
            txtCoBuyPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyPhone.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyPhone.Location = new System.Drawing.Point(300, 235);
            txtCoBuyPhone.Mask = "(999) 000-0000";
            txtCoBuyPhone.Name = "txtCoBuyPhone";
            txtCoBuyPhone.Size = new System.Drawing.Size(135, 23);
            txtCoBuyPhone.TabIndex = 16;
            // 
            // Label75
            // 
            Label75.BackColor = System.Drawing.Color.Transparent;
            Label75.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label75.ForeColor = System.Drawing.Color.Black;
            Label75.Location = new System.Drawing.Point(6, 195);
            Label75.Name = "Label75";
            Label75.Size = new System.Drawing.Size(104, 16);
            Label75.TabIndex = 92;
            Label75.Text = "Date In";
            // 
            // txtCoBuyCurSince
            // 
            txtCoBuyCurSince.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyCurSince.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            txtCoBuyCurSince.Location = new System.Drawing.Point(118, 193);
            txtCoBuyCurSince.Name = "txtCoBuyCurSince";
            txtCoBuyCurSince.RightToLeft = System.Windows.Forms.RightToLeft.No;
            txtCoBuyCurSince.Size = new System.Drawing.Size(200, 23);
            txtCoBuyCurSince.TabIndex = 12;
            txtCoBuyCurSince.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            // 
            // Label76
            // 
            Label76.BackColor = System.Drawing.Color.Transparent;
            Label76.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label76.ForeColor = System.Drawing.Color.Black;
            Label76.Location = new System.Drawing.Point(198, 219);
            Label76.Name = "Label76";
            Label76.Size = new System.Drawing.Size(96, 16);
            Label76.TabIndex = 90;
            Label76.Text = "Exp Date";
            // 
            // txtCoBuyDLExp
            // 
            txtCoBuyDLExp.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyDLExp.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            txtCoBuyDLExp.Location = new System.Drawing.Point(198, 235);
            txtCoBuyDLExp.Name = "txtCoBuyDLExp";
            txtCoBuyDLExp.RightToLeft = System.Windows.Forms.RightToLeft.No;
            txtCoBuyDLExp.Size = new System.Drawing.Size(96, 23);
            txtCoBuyDLExp.TabIndex = 15;
            txtCoBuyDLExp.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            // 
            // Label77
            // 
            Label77.BackColor = System.Drawing.Color.Transparent;
            Label77.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label77.ForeColor = System.Drawing.Color.Black;
            Label77.Location = new System.Drawing.Point(438, 219);
            Label77.Name = "Label77";
            Label77.Size = new System.Drawing.Size(96, 16);
            Label77.TabIndex = 88;
            Label77.Text = "Office Number";
            // 
            // Label78
            // 
            Label78.BackColor = System.Drawing.Color.Transparent;
            Label78.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label78.ForeColor = System.Drawing.Color.Black;
            Label78.Location = new System.Drawing.Point(302, 219);
            Label78.Name = "Label78";
            Label78.Size = new System.Drawing.Size(96, 16);
            Label78.TabIndex = 87;
            Label78.Text = "Phone Number";
            // 
            // Label79
            // 
            Label79.BackColor = System.Drawing.Color.Transparent;
            Label79.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label79.ForeColor = System.Drawing.Color.Black;
            Label79.Location = new System.Drawing.Point(134, 219);
            Label79.Name = "Label79";
            Label79.Size = new System.Drawing.Size(40, 16);
            Label79.TabIndex = 84;
            Label79.Text = "State";
            // 
            // txtCoBuyDLState
            // 
            txtCoBuyDLState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyDLState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyDLState.Location = new System.Drawing.Point(134, 235);
            txtCoBuyDLState.Name = "txtCoBuyDLState";
            txtCoBuyDLState.Size = new System.Drawing.Size(56, 23);
            txtCoBuyDLState.TabIndex = 14;
            // 
            // Label85
            // 
            Label85.BackColor = System.Drawing.Color.Transparent;
            Label85.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label85.ForeColor = System.Drawing.Color.Black;
            Label85.Location = new System.Drawing.Point(684, 19);
            Label85.Name = "Label85";
            Label85.Size = new System.Drawing.Size(40, 16);
            Label85.TabIndex = 72;
            Label85.Text = "Age";
            // 
            // Label86
            // 
            Label86.BackColor = System.Drawing.Color.Transparent;
            Label86.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label86.ForeColor = System.Drawing.Color.Black;
            Label86.Location = new System.Drawing.Point(582, 19);
            Label86.Name = "Label86";
            Label86.Size = new System.Drawing.Size(96, 16);
            Label86.TabIndex = 70;
            Label86.Text = "Birth Date";
            // 
            // Label87
            // 
            Label87.BackColor = System.Drawing.Color.Transparent;
            Label87.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label87.ForeColor = System.Drawing.Color.Black;
            Label87.Location = new System.Drawing.Point(422, 19);
            Label87.Name = "Label87";
            Label87.Size = new System.Drawing.Size(136, 16);
            Label87.TabIndex = 69;
            Label87.Text = "Social Security #";
            // 
            // txtCoBuyBDay
            // 
            txtCoBuyBDay.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyBDay.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            txtCoBuyBDay.Location = new System.Drawing.Point(582, 35);
            txtCoBuyBDay.Name = "txtCoBuyBDay";
            txtCoBuyBDay.RightToLeft = System.Windows.Forms.RightToLeft.No;
            txtCoBuyBDay.Size = new System.Drawing.Size(96, 23);
            txtCoBuyBDay.TabIndex = 5;
            txtCoBuyBDay.Value = new System.DateTime(2005, 8, 22, 3, 50, 7, 125);
            txtCoBuyBDay.ValueChanged += new System.EventHandler(txtCoBuyBDay_ValueChanged);
            // 
            // Label88
            // 
            Label88.BackColor = System.Drawing.Color.Transparent;
            Label88.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label88.ForeColor = System.Drawing.Color.Black;
            Label88.Location = new System.Drawing.Point(374, 19);
            Label88.Name = "Label88";
            Label88.Size = new System.Drawing.Size(40, 16);
            Label88.TabIndex = 66;
            Label88.Text = "Jr/Sr";
            // 
            // txtCoBuyJrSr
            // 
            txtCoBuyJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyJrSr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyJrSr.Location = new System.Drawing.Point(374, 35);
            txtCoBuyJrSr.Name = "txtCoBuyJrSr";
            txtCoBuyJrSr.Size = new System.Drawing.Size(40, 23);
            txtCoBuyJrSr.TabIndex = 3;
            // 
            // Label89
            // 
            Label89.BackColor = System.Drawing.Color.Transparent;
            Label89.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label89.ForeColor = System.Drawing.Color.Black;
            Label89.Location = new System.Drawing.Point(166, 19);
            Label89.Name = "Label89";
            Label89.Size = new System.Drawing.Size(40, 16);
            Label89.TabIndex = 64;
            Label89.Text = "MI";
            // 
            // txtCoBuyMI
            // 
            txtCoBuyMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyMI.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyMI.Location = new System.Drawing.Point(166, 35);
            txtCoBuyMI.Name = "txtCoBuyMI";
            txtCoBuyMI.Size = new System.Drawing.Size(40, 23);
            txtCoBuyMI.TabIndex = 1;
            // 
            // Label90
            // 
            Label90.BackColor = System.Drawing.Color.Transparent;
            Label90.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label90.ForeColor = System.Drawing.Color.Black;
            Label90.Location = new System.Drawing.Point(6, 107);
            Label90.Name = "Label90";
            Label90.Size = new System.Drawing.Size(96, 16);
            Label90.TabIndex = 62;
            Label90.Text = "Address Cont.";
            // 
            // Label91
            // 
            Label91.BackColor = System.Drawing.Color.Transparent;
            Label91.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label91.ForeColor = System.Drawing.Color.Black;
            Label91.Location = new System.Drawing.Point(6, 219);
            Label91.Name = "Label91";
            Label91.Size = new System.Drawing.Size(96, 16);
            Label91.TabIndex = 59;
            Label91.Text = "Drivers License";
            // 
            // Label92
            // 
            Label92.BackColor = System.Drawing.Color.Transparent;
            Label92.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label92.ForeColor = System.Drawing.Color.Black;
            Label92.Location = new System.Drawing.Point(574, 219);
            Label92.Name = "Label92";
            Label92.Size = new System.Drawing.Size(96, 16);
            Label92.TabIndex = 58;
            Label92.Text = "Email Addr";
            // 
            // Label93
            // 
            Label93.BackColor = System.Drawing.Color.Transparent;
            Label93.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label93.ForeColor = System.Drawing.Color.Black;
            Label93.Location = new System.Drawing.Point(230, 147);
            Label93.Name = "Label93";
            Label93.Size = new System.Drawing.Size(96, 16);
            Label93.TabIndex = 54;
            Label93.Text = "Postal";
            // 
            // Label94
            // 
            Label94.BackColor = System.Drawing.Color.Transparent;
            Label94.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label94.ForeColor = System.Drawing.Color.Black;
            Label94.Location = new System.Drawing.Point(166, 147);
            Label94.Name = "Label94";
            Label94.Size = new System.Drawing.Size(40, 16);
            Label94.TabIndex = 53;
            Label94.Text = "State";
            // 
            // Label95
            // 
            Label95.BackColor = System.Drawing.Color.Transparent;
            Label95.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label95.ForeColor = System.Drawing.Color.Black;
            Label95.Location = new System.Drawing.Point(6, 147);
            Label95.Name = "Label95";
            Label95.Size = new System.Drawing.Size(96, 16);
            Label95.TabIndex = 52;
            Label95.Text = "City";
            // 
            // Label96
            // 
            Label96.BackColor = System.Drawing.Color.Transparent;
            Label96.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label96.ForeColor = System.Drawing.Color.Black;
            Label96.Location = new System.Drawing.Point(6, 67);
            Label96.Name = "Label96";
            Label96.Size = new System.Drawing.Size(192, 16);
            Label96.TabIndex = 51;
            Label96.Text = "Current Address";
            // 
            // Label97
            // 
            Label97.BackColor = System.Drawing.Color.Transparent;
            Label97.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label97.ForeColor = System.Drawing.Color.Black;
            Label97.Location = new System.Drawing.Point(214, 19);
            Label97.Name = "Label97";
            Label97.Size = new System.Drawing.Size(144, 16);
            Label97.TabIndex = 49;
            Label97.Text = "Last Name or Company";
            // 
            // Label98
            // 
            Label98.BackColor = System.Drawing.Color.Transparent;
            Label98.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold);
            Label98.ForeColor = System.Drawing.Color.Black;
            Label98.Location = new System.Drawing.Point(6, 19);
            Label98.Name = "Label98";
            Label98.Size = new System.Drawing.Size(96, 16);
            Label98.TabIndex = 48;
            Label98.Text = "First Name";
            // 
            // txtCoBuyDLNo
            // 
            txtCoBuyDLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyDLNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyDLNo.Location = new System.Drawing.Point(6, 235);
            txtCoBuyDLNo.Name = "txtCoBuyDLNo";
            txtCoBuyDLNo.Size = new System.Drawing.Size(120, 23);
            txtCoBuyDLNo.TabIndex = 13;
            // 
            // txtCoBuyEmail
            // 
            txtCoBuyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyEmail.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyEmail.Location = new System.Drawing.Point(574, 235);
            txtCoBuyEmail.Name = "txtCoBuyEmail";
            txtCoBuyEmail.Size = new System.Drawing.Size(167, 23);
            txtCoBuyEmail.TabIndex = 18;
            // 
            // txtCoBuyCurPostal
            // 
            txtCoBuyCurPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyCurPostal.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyCurPostal.Location = new System.Drawing.Point(230, 163);
            txtCoBuyCurPostal.Name = "txtCoBuyCurPostal";
            txtCoBuyCurPostal.Size = new System.Drawing.Size(88, 23);
            txtCoBuyCurPostal.TabIndex = 11;
            // 
            // txtCoBuyCurState
            // 
            txtCoBuyCurState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyCurState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyCurState.Location = new System.Drawing.Point(166, 163);
            txtCoBuyCurState.Name = "txtCoBuyCurState";
            txtCoBuyCurState.Size = new System.Drawing.Size(56, 23);
            txtCoBuyCurState.TabIndex = 10;
            // 
            // txtCoBuyCurCity
            // 
            txtCoBuyCurCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyCurCity.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyCurCity.Location = new System.Drawing.Point(6, 163);
            txtCoBuyCurCity.Name = "txtCoBuyCurCity";
            txtCoBuyCurCity.Size = new System.Drawing.Size(152, 23);
            txtCoBuyCurCity.TabIndex = 9;
            // 
            // txtCoBuyCurAddr2
            // 
            txtCoBuyCurAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyCurAddr2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyCurAddr2.Location = new System.Drawing.Point(6, 123);
            txtCoBuyCurAddr2.Name = "txtCoBuyCurAddr2";
            txtCoBuyCurAddr2.Size = new System.Drawing.Size(312, 23);
            txtCoBuyCurAddr2.TabIndex = 8;
            // 
            // txtCoBuyCurAddr1
            // 
            txtCoBuyCurAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyCurAddr1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyCurAddr1.Location = new System.Drawing.Point(6, 83);
            txtCoBuyCurAddr1.Name = "txtCoBuyCurAddr1";
            txtCoBuyCurAddr1.Size = new System.Drawing.Size(312, 23);
            txtCoBuyCurAddr1.TabIndex = 7;
            // 
            // txtCoBuyLast
            // 
            txtCoBuyLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyLast.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyLast.Location = new System.Drawing.Point(214, 35);
            txtCoBuyLast.Name = "txtCoBuyLast";
            txtCoBuyLast.Size = new System.Drawing.Size(152, 23);
            txtCoBuyLast.TabIndex = 2;
            txtCoBuyLast.LostFocus += new System.EventHandler(FillBlueFields);
            // 
            // txtCoBuyFirst
            // 
            txtCoBuyFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            txtCoBuyFirst.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtCoBuyFirst.Location = new System.Drawing.Point(6, 35);
            txtCoBuyFirst.Name = "txtCoBuyFirst";
            txtCoBuyFirst.Size = new System.Drawing.Size(152, 23);
            txtCoBuyFirst.TabIndex = 0;
            txtCoBuyFirst.LostFocus += new System.EventHandler(FillBlueFields);
            // 
            // Panel19
            // 
            Panel19.Dock = System.Windows.Forms.DockStyle.Top;
            Panel19.Location = new System.Drawing.Point(0, 0);
            Panel19.Name = "Panel19";
            Panel19.Size = new System.Drawing.Size(833, 24);
            Panel19.TabIndex = 0;
            // 
            // ultraTabPageControl1
            // 
            ultraTabPageControl1.Controls.Add(npAcct);
            ultraTabPageControl1.Location = new System.Drawing.Point(-10000, -10000);
            ultraTabPageControl1.Name = "ultraTabPageControl1";
            ultraTabPageControl1.Size = new System.Drawing.Size(847, 513);
            // 
            // npAcct
            // 
            npAcct.BackColor = System.Drawing.Color.Transparent;
            npAcct.CollapseButton = false;
            acctContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight;
            acctContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            acctContainerImage.Image = null;
            acctContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Actual;
            acctContainerImage.Transparency = 50;
            npAcct.ContainerImage = acctContainerImage;
            npAcct.ContextMenuButton = false;
            npAcct.Controls.Add(panel3);
            npAcct.Controls.Add(panel2);
            npAcct.Dock = System.Windows.Forms.DockStyle.Fill;
            acctFooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            acctFooterImage.Image = null;
            npAcct.FooterImage = acctFooterImage;
            npAcct.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
            npAcct.FooterVisible = false;
            npAcct.ForeColor = System.Drawing.Color.Black;
            acctHeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            acctHeaderImage.Image = null;
            npAcct.HeaderImage = acctHeaderImage;
            npAcct.HeaderText = "Account Details";
            npAcct.IsExpanded = true;
            npAcct.Location = new System.Drawing.Point(0, 0);
            npAcct.Name = "npAcct";
            npAcct.OriginalFooterVisible = false;
            npAcct.OriginalHeight = 0;
            npAcct.Resizable = false;
            npAcct.Size = new System.Drawing.Size(847, 513);
            acctContainerStyle.BackColor = System.Drawing.Color.FromArgb(142, 179, 231);
            acctContainerStyle.BaseColor = System.Drawing.Color.Transparent;
            acctContainerStyle.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150);
            acctContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset;
            acctContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
            acctContainerStyle.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252);
            acctContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient;
            acctContainerStyle.FlashItemBackColor = System.Drawing.Color.Red;
            acctContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            acctContainerStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            acctContainerStyle.ForeColor = System.Drawing.Color.Black;
            acctContainerStyle.Shape = PureComponents.NicePanel.Shape.Rectangle;
            acctPanelStyle.ContainerStyle = acctContainerStyle;
            acctFooterStyle.BackColor = System.Drawing.Color.FromArgb(9, 42, 127);
            acctFooterStyle.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
            acctFooterStyle.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215);
            acctFooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.Solid;
            acctFooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
            acctFooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
            acctFooterStyle.FlashForeColor = System.Drawing.Color.White;
            acctFooterStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            acctFooterStyle.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237);
            acctFooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Medium;
            acctPanelStyle.FooterStyle = acctFooterStyle;
            acctHeaderStyle.BackColor = System.Drawing.Color.FromArgb(102, 145, 215);
            acctHeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227);
            acctHeaderStyle.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127);
            acctHeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient;
            acctHeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1);
            acctHeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159);
            acctHeaderStyle.FlashForeColor = System.Drawing.Color.White;
            acctHeaderStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold);
            acctHeaderStyle.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251);
            acctHeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Large;
            acctPanelStyle.HeaderStyle = acctHeaderStyle;
            npAcct.Style = acctPanelStyle;
            npAcct.TabIndex = 0;
            // 
            // panel3
            // 
            panel3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
            panel3.Controls.Add(groupBox3);
            panel3.Controls.Add(groupBox2);
            panel3.Controls.Add(groupBox1);
            panel3.Dock = System.Windows.Forms.DockStyle.Fill;
            panel3.Location = new System.Drawing.Point(0, 26);
            panel3.Name = "panel3";
            panel3.Size = new System.Drawing.Size(847, 487);
            panel3.TabIndex = 1;
            // 
            // groupBox3
            // 
            groupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
            groupBox3.Controls.Add(txtInDays);
            groupBox3.Controls.Add(txtDefAmount);
            groupBox3.Controls.Add(lvDeffered);
            groupBox3.Controls.Add(cmdDeleteDeferred);
            groupBox3.Controls.Add(cmdAddDeferred);
            groupBox3.Controls.Add(txtDateDue);
            groupBox3.Controls.Add(Label31);
            groupBox3.Controls.Add(Label33);
            groupBox3.Controls.Add(Label34);
            groupBox3.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold);
            groupBox3.Location = new System.Drawing.Point(10, 339);
            groupBox3.Name = "groupBox3";
            groupBox3.Size = new System.Drawing.Size(827, 142);
            groupBox3.TabIndex = 2;
            groupBox3.TabStop = false;
            groupBox3.Text = "Deferred Payments";
            // 
            // txtInDays
            // 
            txtInDays.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2000;
            txtInDays.Location = new System.Drawing.Point(484, 41);
            txtInDays.Name = "txtInDays";
            txtInDays.NullText = "0";
            txtInDays.PromptChar = ' ';
            txtInDays.Size = new System.Drawing.Size(114, 24);
            txtInDays.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter;
            txtInDays.TabIndex = 0;
            txtInDays.ValueChanged += new System.EventHandler(txtInDays_ValueChanged);
            // 
            // txtDefAmount
            // 
            txtDefAmount.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            txtDefAmount.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            txtDefAmount.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtDefAmount.Location = new System.Drawing.Point(711, 43);
            txtDefAmount.Margin = new System.Windows.Forms.Padding(0);
            txtDefAmount.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            txtDefAmount.Name = "txtDefAmount";
            txtDefAmount.PromptChar = ' ';
            txtDefAmount.Size = new System.Drawing.Size(93, 22);
            txtDefAmount.TabIndex = 2;
            // 
            // lvDeffered
            // 
            lvDeffered.Cursor = System.Windows.Forms.Cursors.Hand;
            appearance1.BackColor = System.Drawing.Color.White;
            lvDeffered.DisplayLayout.Appearance = appearance1;
            lvDeffered.DisplayLayout.AutoFitColumns = true;
            lvDeffered.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            lvDeffered.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            lvDeffered.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance2.BackColor = System.Drawing.Color.Transparent;
            lvDeffered.DisplayLayout.Override.CardAreaAppearance = appearance2;
            lvDeffered.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            lvDeffered.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance4.BackColor = System.Drawing.Color.FromArgb(89, 135, 214);
            appearance4.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150);
            appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance4.FontData.BoldAsString = "True";
            appearance4.FontData.Name = "Arial";
            appearance4.FontData.SizeInPoints = 10.0f;
            appearance4.ForeColor = System.Drawing.Color.White;
            appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent;
            lvDeffered.DisplayLayout.Override.HeaderAppearance = appearance4;
            lvDeffered.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle;
            appearance5.BackColor = System.Drawing.Color.FromArgb(89, 135, 214);
            appearance5.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150);
            appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            lvDeffered.DisplayLayout.Override.RowSelectorAppearance = appearance5;
            appearance3.BackColor = System.Drawing.Color.FromArgb(251, 230, 148);
            appearance3.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21);
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            lvDeffered.DisplayLayout.Override.SelectedRowAppearance = appearance3;
            lvDeffered.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            lvDeffered.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            lvDeffered.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            lvDeffered.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
            lvDeffered.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            lvDeffered.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            lvDeffered.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            lvDeffered.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            lvDeffered.Location = new System.Drawing.Point(6, 22);
            lvDeffered.Name = "lvDeffered";
            lvDeffered.Size = new System.Drawing.Size(472, 114);
            lvDeffered.TabIndex = 92;
            // 
            // cmdDeleteDeferred
            // 
            cmdDeleteDeferred.Cursor = System.Windows.Forms.Cursors.Hand;
            cmdDeleteDeferred.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            cmdDeleteDeferred.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline);
            cmdDeleteDeferred.ForeColor = System.Drawing.Color.Blue;
            cmdDeleteDeferred.Image = Properties.Resources.drive_net_of;
            cmdDeleteDeferred.Location = new System.Drawing.Point(684, 88);
            cmdDeleteDeferred.Name = "cmdDeleteDeferred";
            cmdDeleteDeferred.Size = new System.Drawing.Size(120, 48);
            cmdDeleteDeferred.TabIndex = 4;
            cmdDeleteDeferred.Text = "Delete Deferred";
            cmdDeleteDeferred.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            cmdDeleteDeferred.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            cmdDeleteDeferred.Click += new System.EventHandler(cmdDeleteDeferred_Click);
            // 
            // cmdAddDeferred
            // 
            cmdAddDeferred.Cursor = System.Windows.Forms.Cursors.Hand;
            cmdAddDeferred.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            cmdAddDeferred.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline);
            cmdAddDeferred.ForeColor = System.Drawing.Color.Blue;
            cmdAddDeferred.Image = Properties.Resources.drive_disk;
            cmdAddDeferred.Location = new System.Drawing.Point(484, 88);
            cmdAddDeferred.Name = "cmdAddDeferred";
            cmdAddDeferred.Size = new System.Drawing.Size(120, 48);
            cmdAddDeferred.TabIndex = 3;
            cmdAddDeferred.Text = "Add Deferred Down";
            cmdAddDeferred.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            cmdAddDeferred.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            cmdAddDeferred.Click += new System.EventHandler(cmdAddDeferred_Click);
            // 
            // txtDateDue
            // 
            txtDateDue.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f);
            txtDateDue.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            txtDateDue.Location = new System.Drawing.Point(604, 43);
            txtDateDue.Name = "txtDateDue";
            txtDateDue.RightToLeft = System.Windows.Forms.RightToLeft.No;
            txtDateDue.Size = new System.Drawing.Size(104, 23);
            txtDateDue.TabIndex = 1;
            // 
            // Label31
            // 
            Label31.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold);
            Label31.Location = new System.Drawing.Point(716, 19);
            Label31.Name = "Label31";
            Label31.Size = new System.Drawing.Size(88, 24);
            Label31.TabIndex = 89;
            Label31.Text = "Amount";
            Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label33
            // 
            Label33.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold);
            Label33.Location = new System.Drawing.Point(596, 19);
            Label33.Name = "Label33";
            Label33.Size = new System.Drawing.Size(104, 24);
            Label33.TabIndex = 88;
            Label33.Text = "Date Due";
            Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label34
            // 
            Label34.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold);
            Label34.Location = new System.Drawing.Point(484, 19);
            Label34.Name = "Label34";
            Label34.Size = new System.Drawing.Size(96, 24);
            Label34.TabIndex = 87;
            Label34.Text = "In Days";
            Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // groupBox2
            // 
            groupBox2.Anchor = System.Windows.Forms.AnchorStyles.Left;
            groupBox2.Controls.Add(ucCalcMethod);
            groupBox2.Controls.Add(label15);
            groupBox2.Controls.Add(cmdCalcLoan);
            groupBox2.Controls.Add(udLoanDate);
            groupBox2.Controls.Add(txtIntRate);
            groupBox2.Controls.Add(txtLoanAmount);
            groupBox2.Controls.Add(ucLoanTerm);
            groupBox2.Controls.Add(ucLoanFrequincy);
            groupBox2.Controls.Add(label13);
            groupBox2.Controls.Add(label19);
            groupBox2.Controls.Add(label17);
            groupBox2.Controls.Add(txtPaymentFinalAmt);
            groupBox2.Controls.Add(txtPaymentAmt);
            groupBox2.Controls.Add(txtFinalDueDate);
            groupBox2.Controls.Add(txtFirstDueDate);
            groupBox2.Controls.Add(label14);
            groupBox2.Controls.Add(label16);
            groupBox2.Controls.Add(label12);
            groupBox2.Controls.Add(label11);
        }
    }
}
