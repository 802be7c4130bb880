namespace TELTETOR
{
    public partial class frmNewAccount : System.Windows.Forms.Form
    {
        private void InitializeComponentPart3()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab5 = new Infragistics.Win.UltraWinTabControl.UltraTab(true);
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab6 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            PureComponents.NicePanel.ContainerImage containerImage5 = new PureComponents.NicePanel.ContainerImage();
            PureComponents.NicePanel.HeaderImage headerImage5 = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.HeaderImage headerImage6 = new PureComponents.NicePanel.HeaderImage();
            PureComponents.NicePanel.PanelStyle panelStyle5 = new PureComponents.NicePanel.PanelStyle();
            PureComponents.NicePanel.ContainerStyle containerStyle5 = new PureComponents.NicePanel.ContainerStyle();
            PureComponents.NicePanel.PanelHeaderStyle panelHeaderStyle5 = new PureComponents.NicePanel.PanelHeaderStyle();
            PureComponents.NicePanel.PanelHeaderStyle panelHeaderStyle6 = new PureComponents.NicePanel.PanelHeaderStyle();
            this.groupBox2.Controls.Add(this.label10);
            this.groupBox2.Controls.Add(this.label9);
            this.groupBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupBox2.Location = new System.Drawing.Point(10, 154);
            this.groupBox2.Name = "groupBox2";
            this.groupBox2.Size = new System.Drawing.Size(827, 179);
            this.groupBox2.TabIndex = 1;
            this.groupBox2.TabStop = false;
            this.groupBox2.Text = "Account Structure";
            // 
            // ucCalcMethod
            // 
            this.ucCalcMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.ucCalcMethod.Cursor = System.Windows.Forms.Cursors.Default;
            appearance1.BackColor = System.Drawing.Color.White;
            this.ucCalcMethod.DisplayLayout.Appearance = appearance1;
            this.ucCalcMethod.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ucCalcMethod.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ucCalcMethod.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance2.BackColor = System.Drawing.Color.Transparent;
            this.ucCalcMethod.DisplayLayout.Override.CardAreaAppearance = appearance2;
            this.ucCalcMethod.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ucCalcMethod.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance3.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance3.FontData.BoldAsString = "True";
            appearance3.FontData.Name = "Arial";
            appearance3.FontData.SizeInPoints = 10F;
            appearance3.ForeColor = System.Drawing.Color.White;
            appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.ucCalcMethod.DisplayLayout.Override.HeaderAppearance = appearance3;
            this.ucCalcMethod.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance4.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ucCalcMethod.DisplayLayout.Override.RowSelectorAppearance = appearance4;
            appearance5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(251)))), ((int)(((byte)(230)))), ((int)(((byte)(148)))));
            appearance5.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(238)))), ((int)(((byte)(149)))), ((int)(((byte)(21)))));
            appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ucCalcMethod.DisplayLayout.Override.SelectedRowAppearance = appearance5;
            this.ucCalcMethod.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ucCalcMethod.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ucCalcMethod.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.ucCalcMethod.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
            this.ucCalcMethod.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ucCalcMethod.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.ucCalcMethod.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.ucCalcMethod.DisplayMember = "";
            this.ucCalcMethod.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ucCalcMethod.Location = new System.Drawing.Point(560, 20);
            this.ucCalcMethod.Name = "ucCalcMethod";
            this.ucCalcMethod.Size = new System.Drawing.Size(136, 24);
            this.ucCalcMethod.TabIndex = 5;
            this.ucCalcMethod.Text = "Rule of 78";
            this.ucCalcMethod.ValueMember = "";
            // 
            // label15
            // 
            this.label15.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label15.Location = new System.Drawing.Point(409, 20);
            this.label15.Name = "label15";
            this.label15.Size = new System.Drawing.Size(126, 24);
            this.label15.TabIndex = 108;
            this.label15.Text = "Calc Method";
            this.label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // cmdCalcLoan
            // 
            this.cmdCalcLoan.Cursor = System.Windows.Forms.Cursors.Hand;
            this.cmdCalcLoan.FlatAppearance.BorderSize = 0;
            this.cmdCalcLoan.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            this.cmdCalcLoan.ForeColor = System.Drawing.Color.Blue;
            this.cmdCalcLoan.Image = global::TELTETOR.Properties.Resources.excel_2003_01;
            this.cmdCalcLoan.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            this.cmdCalcLoan.Location = new System.Drawing.Point(699, 18);
            this.cmdCalcLoan.Margin = new System.Windows.Forms.Padding(0);
            this.cmdCalcLoan.Name = "cmdCalcLoan";
            this.cmdCalcLoan.Size = new System.Drawing.Size(105, 143);
            this.cmdCalcLoan.TabIndex = 6;
            this.cmdCalcLoan.Text = "Calculate Loan";
            this.cmdCalcLoan.Click += new System.EventHandler(this.cmdCalcLoan_Click);
            // 
            // udLoanDate
            // 
            this.udLoanDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.udLoanDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.udLoanDate.Location = new System.Drawing.Point(144, 138);
            this.udLoanDate.Name = "udLoanDate";
            this.udLoanDate.Size = new System.Drawing.Size(136, 23);
            this.udLoanDate.TabIndex = 4;
            // 
            // txtIntRate
            // 
            this.txtIntRate.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP;
            this.txtIntRate.Location = new System.Drawing.Point(144, 48);
            this.txtIntRate.Name = "txtIntRate";
            this.txtIntRate.NullText = "0.00";
            this.txtIntRate.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double;
            this.txtIntRate.PromptChar = ' ';
            this.txtIntRate.Size = new System.Drawing.Size(136, 24);
            this.txtIntRate.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always;
            this.txtIntRate.TabIndex = 1;
            // 
            // txtLoanAmount
            // 
            this.txtLoanAmount.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtLoanAmount.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.txtLoanAmount.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtLoanAmount.Location = new System.Drawing.Point(144, 19);
            this.txtLoanAmount.Margin = new System.Windows.Forms.Padding(0);
            this.txtLoanAmount.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.txtLoanAmount.Name = "txtLoanAmount";
            this.txtLoanAmount.PromptChar = ' ';
            this.txtLoanAmount.Size = new System.Drawing.Size(136, 22);
            this.txtLoanAmount.TabIndex = 0;
            // 
            // ucLoanTerm
            // 
            this.ucLoanTerm.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.ucLoanTerm.Cursor = System.Windows.Forms.Cursors.Default;
            appearance6.BackColor = System.Drawing.Color.White;
            this.ucLoanTerm.DisplayLayout.Appearance = appearance6;
            this.ucLoanTerm.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ucLoanTerm.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ucLoanTerm.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance7.BackColor = System.Drawing.Color.Transparent;
            this.ucLoanTerm.DisplayLayout.Override.CardAreaAppearance = appearance7;
            this.ucLoanTerm.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ucLoanTerm.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance8.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance8.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance8.FontData.BoldAsString = "True";
            appearance8.FontData.Name = "Arial";
            appearance8.FontData.SizeInPoints = 10F;
            appearance8.ForeColor = System.Drawing.Color.White;
            appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.ucLoanTerm.DisplayLayout.Override.HeaderAppearance = appearance8;
            this.ucLoanTerm.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance9.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance9.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ucLoanTerm.DisplayLayout.Override.RowSelectorAppearance = appearance9;
            appearance10.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(251)))), ((int)(((byte)(230)))), ((int)(((byte)(148)))));
            appearance10.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(238)))), ((int)(((byte)(149)))), ((int)(((byte)(21)))));
            appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ucLoanTerm.DisplayLayout.Override.SelectedRowAppearance = appearance10;
            this.ucLoanTerm.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ucLoanTerm.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ucLoanTerm.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.ucLoanTerm.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
            this.ucLoanTerm.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ucLoanTerm.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.ucLoanTerm.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.ucLoanTerm.DisplayMember = "";
            this.ucLoanTerm.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ucLoanTerm.Location = new System.Drawing.Point(144, 108);
            this.ucLoanTerm.Name = "ucLoanTerm";
            this.ucLoanTerm.Size = new System.Drawing.Size(136, 24);
            this.ucLoanTerm.TabIndex = 3;
            this.ucLoanTerm.Text = "12";
            this.ucLoanTerm.ValueMember = "";
            this.ucLoanTerm.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ucLoanTerm_InitializeLayout);
            // 
            // ucLoanFrequincy
            // 
            this.ucLoanFrequincy.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.ucLoanFrequincy.Cursor = System.Windows.Forms.Cursors.Default;
            appearance11.BackColor = System.Drawing.Color.White;
            this.ucLoanFrequincy.DisplayLayout.Appearance = appearance11;
            this.ucLoanFrequincy.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ucLoanFrequincy.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ucLoanFrequincy.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance12.BackColor = System.Drawing.Color.Transparent;
            this.ucLoanFrequincy.DisplayLayout.Override.CardAreaAppearance = appearance12;
            this.ucLoanFrequincy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ucLoanFrequincy.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance13.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance13.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance13.FontData.BoldAsString = "True";
            appearance13.FontData.Name = "Arial";
            appearance13.FontData.SizeInPoints = 10F;
            appearance13.ForeColor = System.Drawing.Color.White;
            appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.ucLoanFrequincy.DisplayLayout.Override.HeaderAppearance = appearance13;
            this.ucLoanFrequincy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance14.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(168)))), ((int)(((byte)(167)))), ((int)(((byte)(191)))));
            appearance14.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(112)))), ((int)(((byte)(111)))), ((int)(((byte)(145)))));
            appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ucLoanFrequincy.DisplayLayout.Override.RowSelectorAppearance = appearance14;
            appearance15.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(251)))), ((int)(((byte)(230)))), ((int)(((byte)(148)))));
            appearance15.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(238)))), ((int)(((byte)(149)))), ((int)(((byte)(21)))));
            appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.ucLoanFrequincy.DisplayLayout.Override.SelectedRowAppearance = appearance15;
            this.ucLoanFrequincy.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ucLoanFrequincy.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.ucLoanFrequincy.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.ucLoanFrequincy.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
            this.ucLoanFrequincy.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ucLoanFrequincy.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.ucLoanFrequincy.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.ucLoanFrequincy.DisplayMember = "";
            this.ucLoanFrequincy.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ucLoanFrequincy.Location = new System.Drawing.Point(144, 78);
            this.ucLoanFrequincy.Name = "ucLoanFrequincy";
            this.ucLoanFrequincy.Size = new System.Drawing.Size(136, 24);
            this.ucLoanFrequincy.TabIndex = 2;
            this.ucLoanFrequincy.Text = "Monthly";
            this.ucLoanFrequincy.ValueMember = "";
            this.ucLoanFrequincy.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.ucLoanFrequincy_InitializeLayout);
            // 
            // label13
            // 
            this.label13.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label13.Location = new System.Drawing.Point(9, 20);
            this.label13.Name = "label13";
            this.label13.Size = new System.Drawing.Size(126, 24);
            this.label13.TabIndex = 101;
            this.label13.Text = "Loan Amount";
            this.label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label19
            // 
            this.label19.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label19.Location = new System.Drawing.Point(409, 137);
            this.label19.Name = "label19";
            this.label19.Size = new System.Drawing.Size(142, 24);
            this.label19.TabIndex = 79;
            this.label19.Text = "Final Payment";
            this.label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label17
            // 
            this.label17.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label17.Location = new System.Drawing.Point(409, 108);
            this.label17.Name = "label17";
            this.label17.Size = new System.Drawing.Size(142, 24);
            this.label17.TabIndex = 78;
            this.label17.Text = "Payment";
            this.label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtPaymentFinalAmt
            // 
            this.txtPaymentFinalAmt.BackColor = System.Drawing.Color.Blue;
            this.txtPaymentFinalAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtPaymentFinalAmt.Cursor = System.Windows.Forms.Cursors.Arrow;
            this.txtPaymentFinalAmt.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPaymentFinalAmt.ForeColor = System.Drawing.Color.White;
            this.txtPaymentFinalAmt.Location = new System.Drawing.Point(560, 138);
            this.txtPaymentFinalAmt.Name = "txtPaymentFinalAmt";
            this.txtPaymentFinalAmt.ReadOnly = true;
            this.txtPaymentFinalAmt.Size = new System.Drawing.Size(136, 23);
            this.txtPaymentFinalAmt.TabIndex = 77;
            this.txtPaymentFinalAmt.TabStop = false;
            this.txtPaymentFinalAmt.Text = "$0.00";
            this.txtPaymentFinalAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.txtPaymentFinalAmt.Enter += new System.EventHandler(this.BounceFieldAccountStructure);
            // 
            // txtPaymentAmt
            // 
            this.txtPaymentAmt.BackColor = System.Drawing.Color.Blue;
            this.txtPaymentAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtPaymentAmt.Cursor = System.Windows.Forms.Cursors.Arrow;
            this.txtPaymentAmt.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPaymentAmt.ForeColor = System.Drawing.Color.White;
            this.txtPaymentAmt.Location = new System.Drawing.Point(560, 109);
            this.txtPaymentAmt.Name = "txtPaymentAmt";
            this.txtPaymentAmt.ReadOnly = true;
            this.txtPaymentAmt.Size = new System.Drawing.Size(136, 23);
            this.txtPaymentAmt.TabIndex = 76;
            this.txtPaymentAmt.TabStop = false;
            this.txtPaymentAmt.Text = "$0.00";
            this.txtPaymentAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.txtPaymentAmt.Enter += new System.EventHandler(this.BounceFieldAccountStructure);
            // 
            // txtFinalDueDate
            // 
            this.txtFinalDueDate.BackColor = System.Drawing.Color.Blue;
            this.txtFinalDueDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtFinalDueDate.Cursor = System.Windows.Forms.Cursors.Arrow;
            this.txtFinalDueDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFinalDueDate.ForeColor = System.Drawing.Color.White;
            this.txtFinalDueDate.Location = new System.Drawing.Point(560, 80);
            this.txtFinalDueDate.Name = "txtFinalDueDate";
            this.txtFinalDueDate.ReadOnly = true;
            this.txtFinalDueDate.Size = new System.Drawing.Size(136, 23);
            this.txtFinalDueDate.TabIndex = 26;
            this.txtFinalDueDate.TabStop = false;
            this.txtFinalDueDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.txtFinalDueDate.Enter += new System.EventHandler(this.BounceFieldAccountStructure);
            // 
            // txtFirstDueDate
            // 
            this.txtFirstDueDate.BackColor = System.Drawing.Color.Blue;
            this.txtFirstDueDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtFirstDueDate.Cursor = System.Windows.Forms.Cursors.Arrow;
            this.txtFirstDueDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFirstDueDate.ForeColor = System.Drawing.Color.White;
            this.txtFirstDueDate.Location = new System.Drawing.Point(560, 51);
            this.txtFirstDueDate.Name = "txtFirstDueDate";
            this.txtFirstDueDate.ReadOnly = true;
            this.txtFirstDueDate.Size = new System.Drawing.Size(136, 23);
            this.txtFirstDueDate.TabIndex = 24;
            this.txtFirstDueDate.TabStop = false;
            this.txtFirstDueDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.txtFirstDueDate.Enter += new System.EventHandler(this.BounceFieldAccountStructure);
            // 
            // label14
            // 
            this.label14.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label14.Location = new System.Drawing.Point(409, 79);
            this.label14.Name = "label14";
            this.label14.Size = new System.Drawing.Size(145, 24);
            this.label14.TabIndex = 17;
            this.label14.Text = "Final Due Date";
            this.label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label16
            // 
            this.label16.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label16.Location = new System.Drawing.Point(409, 48);
            this.label16.Name = "label16";
            this.label16.Size = new System.Drawing.Size(145, 24);
            this.label16.TabIndex = 13;
            this.label16.Text = "First Due Date";
            this.label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label12
            // 
            this.label12.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label12.Location = new System.Drawing.Point(9, 138);
            this.label12.Name = "label12";
            this.label12.Size = new System.Drawing.Size(126, 24);
            this.label12.TabIndex = 11;
            this.label12.Text = "Loan Date";
            this.label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label11
            // 
            this.label11.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label11.Location = new System.Drawing.Point(9, 105);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(126, 24);
            this.label11.TabIndex = 9;
            this.label11.Text = "Loan Term";
            this.label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label10
            // 
            this.label10.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label10.Location = new System.Drawing.Point(9, 76);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(126, 24);
            this.label10.TabIndex = 7;
            this.label10.Text = "Frequincy";
            this.label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // label9
            // 
            this.label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label9.Location = new System.Drawing.Point(9, 47);
            this.label9.Name = "label9";
            this.label9.Size = new System.Drawing.Size(126, 24);
            this.label9.TabIndex = 5;
            this.label9.Text = "APR";
            this.label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // groupBox1
            // 
            this.groupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
            this.groupBox1.Controls.Add(this.txtBuyerEmailAddr);
            this.groupBox1.Controls.Add(this.label5);
            this.groupBox1.Controls.Add(this.txtBuyerWorkPh);
            this.groupBox1.Controls.Add(this.label7);
            this.groupBox1.Controls.Add(this.txtBuyerHomePh);
            this.groupBox1.Controls.Add(this.label8);
            this.groupBox1.Controls.Add(this.txtVehicleYMM);
            this.groupBox1.Controls.Add(this.label4);
            this.groupBox1.Controls.Add(this.txtCoBuyerFullName);
            this.groupBox1.Controls.Add(this.label3);
            this.groupBox1.Controls.Add(this.txtBuyerFullName);
            this.groupBox1.Controls.Add(this.label2);
            this.groupBox1.Controls.Add(this.txtAccountNumber);
            this.groupBox1.Controls.Add(this.Label1);
            this.groupBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupBox1.Location = new System.Drawing.Point(10, 6);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(827, 142);
            this.groupBox1.TabIndex = 0;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Account Information";
            // 
            // txtBuyerEmailAddr
            // 
            this.txtBuyerEmailAddr.BackColor = System.Drawing.Color.Blue;
            this.txtBuyerEmailAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtBuyerEmailAddr.Cursor = System.Windows.Forms.Cursors.Default;
            this.txtBuyerEmailAddr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtBuyerEmailAddr.ForeColor = System.Drawing.SystemColors.Window;
            this.txtBuyerEmailAddr.Location = new System.Drawing.Point(560, 108);
            this.txtBuyerEmailAddr.Name = "txtBuyerEmailAddr";
            this.txtBuyerEmailAddr.ReadOnly = true;
            this.txtBuyerEmailAddr.Size = new System.Drawing.Size(244, 23);
            this.txtBuyerEmailAddr.TabIndex = 14;
            this.txtBuyerEmailAddr.Enter += new System.EventHandler(this.BounceFieldAccountDetails);
            // 
            // label5
            // 
            this.label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label5.Location = new System.Drawing.Point(407, 106);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(147, 24);
            this.label5.TabIndex = 13;
            this.label5.Text = "Buyer E-Mail Addr";
            this.label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtBuyerWorkPh
            // 
            this.txtBuyerWorkPh.BackColor = System.Drawing.Color.Blue;
            this.txtBuyerWorkPh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtBuyerWorkPh.Cursor = System.Windows.Forms.Cursors.Default;
            this.txtBuyerWorkPh.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtBuyerWorkPh.ForeColor = System.Drawing.SystemColors.Window;
            this.txtBuyerWorkPh.Location = new System.Drawing.Point(560, 79);
            this.txtBuyerWorkPh.Name = "txtBuyerWorkPh";
            this.txtBuyerWorkPh.ReadOnly = true;
            this.txtBuyerWorkPh.Size = new System.Drawing.Size(244, 23);
            this.txtBuyerWorkPh.TabIndex = 12;
            this.txtBuyerWorkPh.Enter += new System.EventHandler(this.BounceFieldAccountDetails);
            // 
            // label7
            // 
            this.label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label7.Location = new System.Drawing.Point(406, 77);
            this.label7.Name = "label7";
            this.label7.Size = new System.Drawing.Size(148, 24);
            this.label7.TabIndex = 11;
            this.label7.Text = "Buyer Work Ph #";
            this.label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtBuyerHomePh
            // 
            this.txtBuyerHomePh.BackColor = System.Drawing.Color.Blue;
            this.txtBuyerHomePh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtBuyerHomePh.Cursor = System.Windows.Forms.Cursors.Default;
            this.txtBuyerHomePh.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtBuyerHomePh.ForeColor = System.Drawing.SystemColors.Window;
            this.txtBuyerHomePh.Location = new System.Drawing.Point(560, 50);
            this.txtBuyerHomePh.Name = "txtBuyerHomePh";
            this.txtBuyerHomePh.ReadOnly = true;
            this.txtBuyerHomePh.Size = new System.Drawing.Size(244, 23);
            this.txtBuyerHomePh.TabIndex = 10;
            this.txtBuyerHomePh.Enter += new System.EventHandler(this.BounceFieldAccountDetails);
            // 
            // label8
            // 
            this.label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label8.Location = new System.Drawing.Point(406, 48);
            this.label8.Name = "label8";
            this.label8.Size = new System.Drawing.Size(148, 24);
            this.label8.TabIndex = 9;
            this.label8.Text = "Buyer Home Ph #";
            this.label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtVehicleYMM
            // 
            this.txtVehicleYMM.BackColor = System.Drawing.Color.Blue;
            this.txtVehicleYMM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtVehicleYMM.Cursor = System.Windows.Forms.Cursors.Default;
            this.txtVehicleYMM.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtVehicleYMM.ForeColor = System.Drawing.SystemColors.Window;
            this.txtVehicleYMM.Location = new System.Drawing.Point(144, 108);
            this.txtVehicleYMM.Name = "txtVehicleYMM";
            this.txtVehicleYMM.ReadOnly = true;
            this.txtVehicleYMM.Size = new System.Drawing.Size(257, 23);
            this.txtVehicleYMM.TabIndex = 8;
            this.txtVehicleYMM.Enter += new System.EventHandler(this.BounceFieldAccountDetails);
            // 
            // label4
            // 
            this.label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label4.Location = new System.Drawing.Point(6, 106);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(132, 24);
            this.label4.TabIndex = 7;
            this.label4.Text = "Vehicle YMM";
            this.label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtCoBuyerFullName
            // 
            this.txtCoBuyerFullName.BackColor = System.Drawing.Color.Blue;
            this.txtCoBuyerFullName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtCoBuyerFullName.Cursor = System.Windows.Forms.Cursors.Default;
            this.txtCoBuyerFullName.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCoBuyerFullName.ForeColor = System.Drawing.SystemColors.Window;
            this.txtCoBuyerFullName.Location = new System.Drawing.Point(144, 79);
            this.txtCoBuyerFullName.Name = "txtCoBuyerFullName";
            this.txtCoBuyerFullName.ReadOnly = true;
            this.txtCoBuyerFullName.Size = new System.Drawing.Size(257, 23);
            this.txtCoBuyerFullName.TabIndex = 6;
            this.txtCoBuyerFullName.Enter += new System.EventHandler(this.BounceFieldAccountDetails);
            // 
            // label3
            // 
            this.label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label3.Location = new System.Drawing.Point(6, 77);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(132, 24);
            this.label3.TabIndex = 5;
            this.label3.Text = "Co-Buyer Name";
            this.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtBuyerFullName
            // 
            this.txtBuyerFullName.BackColor = System.Drawing.Color.Blue;
            this.txtBuyerFullName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtBuyerFullName.Cursor = System.Windows.Forms.Cursors.Default;
            this.txtBuyerFullName.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtBuyerFullName.ForeColor = System.Drawing.SystemColors.Window;
            this.txtBuyerFullName.Location = new System.Drawing.Point(144, 50);
            this.txtBuyerFullName.Name = "txtBuyerFullName";
            this.txtBuyerFullName.ReadOnly = true;
            this.txtBuyerFullName.Size = new System.Drawing.Size(257, 23);
            this.txtBuyerFullName.TabIndex = 4;
            this.txtBuyerFullName.Enter += new System.EventHandler(this.BounceFieldAccountDetails);
            // 
            // label2
            // 
            this.label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label2.Location = new System.Drawing.Point(6, 48);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(132, 24);
            this.label2.TabIndex = 3;
            this.label2.Text = "Buyer Name";
            this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // txtAccountNumber
            // 
            this.txtAccountNumber.BackColor = System.Drawing.Color.White;
            this.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtAccountNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtAccountNumber.ForeColor = System.Drawing.Color.Black;
            this.txtAccountNumber.Location = new System.Drawing.Point(144, 21);
            this.txtAccountNumber.Name = "txtAccountNumber";
            this.txtAccountNumber.Size = new System.Drawing.Size(257, 23);
            this.txtAccountNumber.TabIndex = 0;
            // 
            // Label1
            // 
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.Location = new System.Drawing.Point(6, 19);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(132, 24);
            this.Label1.TabIndex = 1;
            this.Label1.Text = "Account Number";
            this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // panel2
            // 
            this.panel2.Dock = System.Windows.Forms.DockStyle.Top;
            this.panel2.Location = new System.Drawing.Point(0, 0);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(847, 26);
            this.panel2.TabIndex = 0;
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.utCustomer);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Padding = new System.Windows.Forms.Padding(5);
            this.ultraTabPageControl2.Size = new System.Drawing.Size(847, 513);
            // 
            // utCustomer
            // 
            this.utCustomer.Controls.Add(this.ultraTabSharedControlsPage3);
            this.utCustomer.Controls.Add(this.ultraTabSharedControlsPage4);
            this.utCustomer.Controls.Add(this.ultraTabSharedControlsPage5);
            this.utCustomer.Controls.Add(this.UltraTabPageControl6);
            this.utCustomer.Controls.Add(this.UltraTabPageControl7);
            this.utCustomer.Dock = System.Windows.Forms.DockStyle.Fill;
            this.utCustomer.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.utCustomer.Location = new System.Drawing.Point(5, 5);
            this.utCustomer.Name = "utCustomer";
            this.utCustomer.SharedControlsPage = this.ultraTabSharedControlsPage3;
            this.utCustomer.Size = new System.Drawing.Size(837, 503);
            this.utCustomer.TabIndex = 1;
            this.utCustomer.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowSizeToFit;
            appearance16.Image = 1;
            appearance16.TextHAlign = Infragistics.Win.HAlign.Left;
            appearance16.TextVAlign = Infragistics.Win.VAlign.Middle;
            ultraTab5.Appearance = appearance16;
            ultraTab5.TabPage = this.UltraTabPageControl6;
            ultraTab5.Text = "Buyer Information";
            appearance17.Image = 1;
            appearance17.TextHAlign = Infragistics.Win.HAlign.Left;
            appearance17.TextVAlign = Infragistics.Win.VAlign.Middle;
            ultraTab6.Appearance = appearance17;
            ultraTab6.TabPage = this.UltraTabPageControl7;
            ultraTab6.Text = "Co-Buyer Information";
            this.utCustomer.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab5,
            ultraTab6});
            this.utCustomer.TabSize = new System.Drawing.Size(175, 0);
            // 
            // ultraTabSharedControlsPage3
            // 
            this.ultraTabSharedControlsPage3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage3.Name = "ultraTabSharedControlsPage3";
            this.ultraTabSharedControlsPage3.Size = new System.Drawing.Size(833, 476);
            // 
            // ultraTabSharedControlsPage4
            // 
            this.ultraTabSharedControlsPage4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage4.Name = "ultraTabSharedControlsPage4";
            this.ultraTabSharedControlsPage4.Size = new System.Drawing.Size(817, 545);
            // 
            // ultraTabSharedControlsPage5
            // 
            this.ultraTabSharedControlsPage5.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage5.Name = "ultraTabSharedControlsPage5";
            this.ultraTabSharedControlsPage5.Size = new System.Drawing.Size(872, 490);
            // 
            // ultraTabPageControl3
            // 
            this.ultraTabPageControl3.Controls.Add(this.npVehicleInfo);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(847, 513);
            // 
            // npVehicleInfo
            // 
            this.npVehicleInfo.BackColor = System.Drawing.Color.Transparent;
            this.npVehicleInfo.CollapseButton = false;
            containerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight;
            containerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            containerImage5.Image = null;
            containerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Normal;
            containerImage5.Transparency = 50;
            this.npVehicleInfo.ContainerImage = containerImage5;
            this.npVehicleInfo.ContextMenuButton = false;
            this.npVehicleInfo.Controls.Add(this.Panel24);
            this.npVehicleInfo.Controls.Add(this.Panel23);
            this.npVehicleInfo.Dock = System.Windows.Forms.DockStyle.Fill;
            headerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            headerImage5.Image = null;
            this.npVehicleInfo.FooterImage = headerImage5;
            this.npVehicleInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
            this.npVehicleInfo.FooterVisible = false;
            this.npVehicleInfo.ForeColor = System.Drawing.Color.Black;
            headerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
            headerImage6.Image = null;
            this.npVehicleInfo.HeaderImage = headerImage6;
            this.npVehicleInfo.HeaderText = "Vehicle Details";
            this.npVehicleInfo.IsExpanded = true;
            this.npVehicleInfo.Location = new System.Drawing.Point(0, 0);
            this.npVehicleInfo.Name = "npVehicleInfo";
            this.npVehicleInfo.OriginalFooterVisible = false;
            this.npVehicleInfo.OriginalHeight = 0;
            this.npVehicleInfo.Resizable = false;
            this.npVehicleInfo.Size = new System.Drawing.Size(847, 513);
            containerStyle5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(224)))), ((int)(((byte)(224)))), ((int)(((byte)(224)))));
            containerStyle5.BaseColor = System.Drawing.Color.Transparent;
            containerStyle5.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(1)))), ((int)(((byte)(45)))), ((int)(((byte)(150)))));
            containerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid;
            containerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
            containerStyle5.FadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(217)))), ((int)(((byte)(232)))), ((int)(((byte)(252)))));
            containerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward;
            containerStyle5.FlashItemBackColor = System.Drawing.Color.Red;
            containerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(128)))));
            containerStyle5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            containerStyle5.ForeColor = System.Drawing.Color.Black;
            containerStyle5.Shape = PureComponents.NicePanel.Shape.SquareCorners;
            panelStyle5.ContainerStyle = containerStyle5;
            panelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(9)))), ((int)(((byte)(42)))), ((int)(((byte)(127)))));
            panelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(((int)(((byte)(172)))), ((int)(((byte)(191)))), ((int)(((byte)(227)))));
            panelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(102)))), ((int)(((byte)(145)))), ((int)(((byte)(215)))));
            panelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient;
            panelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(243)))), ((int)(((byte)(122)))), ((int)(((byte)(1)))));
            panelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(215)))), ((int)(((byte)(159)))));
            panelHeaderStyle5.FlashForeColor = System.Drawing.Color.White;
            panelHeaderStyle5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            panelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(169)))), ((int)(((byte)(198)))), ((int)(((byte)(237)))));
            panelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small;
            panelStyle5.FooterStyle = panelHeaderStyle5;
            panelHeaderStyle6.BackColor = System.Drawing.Color.Silver;
            panelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(((int)(((byte)(172)))), ((int)(((byte)(191)))), ((int)(((byte)(227)))));
            panelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(51)))), ((int)(((byte)(51)))), ((int)(((byte)(51)))));
            panelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient;
            panelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(243)))), ((int)(((byte)(122)))), ((int)(((byte)(1)))));
            panelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(215)))), ((int)(((byte)(159)))));
            panelHeaderStyle6.FlashForeColor = System.Drawing.Color.White;
            panelHeaderStyle6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold);
            panelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            panelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium;
            panelStyle5.HeaderStyle = panelHeaderStyle6;
            this.npVehicleInfo.Style = panelStyle5;
            this.npVehicleInfo.TabIndex = 6;
            // 
            // Panel24
            // 
            this.Panel24.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(224)))), ((int)(((byte)(224)))), ((int)(((byte)(224)))));
            this.Panel24.Controls.Add(this.GroupBox9);
            this.Panel24.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Panel24.Location = new System.Drawing.Point(0, 24);
            this.Panel24.Name = "Panel24";
            this.Panel24.Size = new System.Drawing.Size(847, 489);
            this.Panel24.TabIndex = 1;
            // 
            // GroupBox9
            // 
            this.GroupBox9.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
            this.GroupBox9.Controls.Add(this.cmdVehicleSearch);
            this.GroupBox9.Controls.Add(this.groupBox13);
            this.GroupBox9.Controls.Add(this.GroupBox16);
            this.GroupBox9.Controls.Add(this.groupBox7);
            this.GroupBox9.Controls.Add(this.groupBox10);
            this.GroupBox9.Controls.Add(this.groupBox11);
            this.GroupBox9.Controls.Add(this.groupBox12);
            this.GroupBox9.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.GroupBox9.Location = new System.Drawing.Point(10, 7);
            this.GroupBox9.Name = "GroupBox9";
            this.GroupBox9.Size = new System.Drawing.Size(827, 478);
            this.GroupBox9.TabIndex = 50;
            this.GroupBox9.TabStop = false;
            this.GroupBox9.Text = "Details";
            // 
            // cmdVehicleSearch
            // 
            this.cmdVehicleSearch.Cursor = System.Windows.Forms.Cursors.Hand;
            this.cmdVehicleSearch.FlatAppearance.BorderSize = 0;
            this.cmdVehicleSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            this.cmdVehicleSearch.ForeColor = System.Drawing.Color.Blue;
            this.cmdVehicleSearch.Image = global::TELTETOR.Properties.Resources.find;
            this.cmdVehicleSearch.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            this.cmdVehicleSearch.Location = new System.Drawing.Point(651, 21);
            this.cmdVehicleSearch.Margin = new System.Windows.Forms.Padding(0);
            this.cmdVehicleSearch.Name = "cmdVehicleSearch";
            this.cmdVehicleSearch.Size = new System.Drawing.Size(128, 72);
            this.cmdVehicleSearch.TabIndex = 106;
            this.cmdVehicleSearch.Text = "Search Vehicle Database";
            this.cmdVehicleSearch.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            this.cmdVehicleSearch.Click += new System.EventHandler(this.cmdVehicleSearch_Click);
            // 
            // groupBox13
            // 
            this.groupBox13.Controls.Add(this.txtvdWebWholesale);
            this.groupBox13.Controls.Add(this.txtvdWebRetailPrice);
            this.groupBox13.Controls.Add(this.txtvdAskingPrice);
            this.groupBox13.Controls.Add(this.label112);
            this.groupBox13.Controls.Add(this.label113);
            this.groupBox13.Controls.Add(this.label114);
            this.groupBox13.Location = new System.Drawing.Point(407, 171);
            this.groupBox13.Name = "groupBox13";
            this.groupBox13.Size = new System.Drawing.Size(376, 72);
            this.groupBox13.TabIndex = 13;
            this.groupBox13.TabStop = false;
            // 
            // txtvdWebWholesale
            // 
            this.txtvdWebWholesale.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtvdWebWholesale.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.txtvdWebWholesale.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtvdWebWholesale.Location = new System.Drawing.Point(248, 40);
            this.txtvdWebWholesale.Margin = new System.Windows.Forms.Padding(0);
            this.txtvdWebWholesale.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.txtvdWebWholesale.Name = "txtvdWebWholesale";
            this.txtvdWebWholesale.PromptChar = ' ';
            this.txtvdWebWholesale.Size = new System.Drawing.Size(112, 22);
            this.txtvdWebWholesale.TabIndex = 2;
            // 
            // txtvdWebRetailPrice
            // 
            this.txtvdWebRetailPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtvdWebRetailPrice.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.txtvdWebRetailPrice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtvdWebRetailPrice.Location = new System.Drawing.Point(128, 40);
            this.txtvdWebRetailPrice.Margin = new System.Windows.Forms.Padding(0);
            this.txtvdWebRetailPrice.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.txtvdWebRetailPrice.Name = "txtvdWebRetailPrice";
            this.txtvdWebRetailPrice.PromptChar = ' ';
            this.txtvdWebRetailPrice.Size = new System.Drawing.Size(112, 22);
            this.txtvdWebRetailPrice.TabIndex = 1;
            // 
            // txtvdAskingPrice
            // 
            this.txtvdAskingPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtvdAskingPrice.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button;
            this.txtvdAskingPrice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtvdAskingPrice.Location = new System.Drawing.Point(8, 40);
            this.txtvdAskingPrice.Margin = new System.Windows.Forms.Padding(0);
            this.txtvdAskingPrice.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals;
            this.txtvdAskingPrice.Name = "txtvdAskingPrice";
            this.txtvdAskingPrice.PromptChar = ' ';
            this.txtvdAskingPrice.Size = new System.Drawing.Size(112, 22);
            this.txtvdAskingPrice.TabIndex = 0;
            // 
            // label112
            // 
            this.label112.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label112.Location = new System.Drawing.Point(248, 24);
            this.label112.Name = "label112";
            this.label112.Size = new System.Drawing.Size(120, 16);
            this.label112.TabIndex = 16;
            this.label112.Text = "Web Whole Price";
            // 
            // label113
            // 
            this.label113.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
        }
    }
}
