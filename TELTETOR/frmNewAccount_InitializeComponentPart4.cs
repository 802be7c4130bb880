using System;
using System.Drawing;
using System.Windows.Forms;
using DataDynamics.ActiveReports;
using Infragistics.Win.UltraWinGrid;
using System.Linq.Expressions;
using PureComponents.NicePanel;

namespace TELTETOR
{
    public partial class frmNewAccount : System.Windows.Forms.Form
  
    {

        #region Designer generated code
    
        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponentPart4()
        {
            Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance76 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance77 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance78 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance79 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance80 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance81 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance82 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance83 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance84 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance85 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance86 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance87 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance88 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance89 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance90 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance91 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance92 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance93 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance94 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance96 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance97 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance98 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance99 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance100 = new Infragistics.Win.Appearance();
            //
            //label113
            //
            this.label113.Location = new System.Drawing.Point(128, 24);
            this.label113.Name = "label113";
            this.label113.Size = new System.Drawing.Size(120, 16);
            this.label113.TabIndex = 14;
            this.label113.Text = "Web Retail Price";
            //
            //label114
            //
            this.label114.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label114.Location = new System.Drawing.Point(8, 24);
            this.label114.Name = "label114";
            this.label114.Size = new System.Drawing.Size(104, 16);
            this.label114.TabIndex = 12;
            this.label114.Text = "Asking Price";
            //
            //GroupBox16
            //
            this.GroupBox16.Controls.Add(this.cboNewUsed);
            this.GroupBox16.Controls.Add(this.cboInvType);
            this.GroupBox16.Controls.Add(this.cboVehType);
            this.GroupBox16.Controls.Add(this.label64);
            this.GroupBox16.Controls.Add(this.label65);
            this.GroupBox16.Controls.Add(this.label66);
            this.GroupBox16.Controls.Add(this.label67);
            this.GroupBox16.Controls.Add(this.txtvdStockNumber);
            this.GroupBox16.Location = new System.Drawing.Point(6, 21);
            this.GroupBox16.Name = "GroupBox16";
            this.GroupBox16.Size = new System.Drawing.Size(640, 72);
            this.GroupBox16.TabIndex = 12;
            this.GroupBox16.TabStop = false;
            //
            //cboNewUsed
            //
            this.cboNewUsed.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboNewUsed.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance65.BackColor = System.Drawing.Color.White;
            this.cboNewUsed.DisplayLayout.Appearance = appearance65;
            this.cboNewUsed.DisplayLayout.AutoFitColumns = true;
            this.cboNewUsed.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboNewUsed.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboNewUsed.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance66.BackColor = System.Drawing.Color.Transparent;
            this.cboNewUsed.DisplayLayout.Override.CardAreaAppearance = appearance66;
            this.cboNewUsed.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboNewUsed.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance67.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance67.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance67.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance67.FontData.BoldAsString = "True";
            appearance67.FontData.Name = "Arial";
            appearance67.FontData.SizeInPoints = 10F;
            appearance67.ForeColor = System.Drawing.Color.White;
            appearance67.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboNewUsed.DisplayLayout.Override.HeaderAppearance = appearance67;
            this.cboNewUsed.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance68.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance68.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboNewUsed.DisplayLayout.Override.RowSelectorAppearance = appearance68;
            appearance69.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance69.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboNewUsed.DisplayLayout.Override.SelectedRowAppearance = appearance69;
            this.cboNewUsed.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboNewUsed.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboNewUsed.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboNewUsed.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboNewUsed.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboNewUsed.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboNewUsed.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboNewUsed.DisplayMember = "";
            this.cboNewUsed.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboNewUsed.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboNewUsed.Location = new System.Drawing.Point(474, 34);
            this.cboNewUsed.Name = "cboNewUsed";
            this.cboNewUsed.Size = new System.Drawing.Size(148, 24);
            this.cboNewUsed.TabIndex = 3;
            this.cboNewUsed.ValueMember = "";
            this.cboNewUsed.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboNewUsed_InitializeLayout);
            //
            //cboInvType
            //
            this.cboInvType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboInvType.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance70.BackColor = System.Drawing.Color.White;
            this.cboInvType.DisplayLayout.Appearance = appearance70;
            this.cboInvType.DisplayLayout.AutoFitColumns = true;
            this.cboInvType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboInvType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboInvType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance71.BackColor = System.Drawing.Color.Transparent;
            this.cboInvType.DisplayLayout.Override.CardAreaAppearance = appearance71;
            this.cboInvType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboInvType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance72.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance72.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance72.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance72.FontData.BoldAsString = "True";
            appearance72.FontData.Name = "Arial";
            appearance72.FontData.SizeInPoints = 10F;
            appearance72.ForeColor = System.Drawing.Color.White;
            appearance72.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboInvType.DisplayLayout.Override.HeaderAppearance = appearance72;
            this.cboInvType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance73.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance73.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboInvType.DisplayLayout.Override.RowSelectorAppearance = appearance73;
            appearance74.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance74.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboInvType.DisplayLayout.Override.SelectedRowAppearance = appearance74;
            this.cboInvType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboInvType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboInvType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboInvType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboInvType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboInvType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboInvType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboInvType.DisplayMember = "";
            this.cboInvType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboInvType.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboInvType.Location = new System.Drawing.Point(320, 34);
            this.cboInvType.Name = "cboInvType";
            this.cboInvType.Size = new System.Drawing.Size(148, 24);
            this.cboInvType.TabIndex = 2;
            this.cboInvType.ValueMember = "";
            this.cboInvType.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboInvType_InitializeLayout);
            //
            //cboVehType
            //
            this.cboVehType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboVehType.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance75.BackColor = System.Drawing.Color.White;
            this.cboVehType.DisplayLayout.Appearance = appearance75;
            this.cboVehType.DisplayLayout.AutoFitColumns = true;
            this.cboVehType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboVehType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboVehType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance76.BackColor = System.Drawing.Color.Transparent;
            this.cboVehType.DisplayLayout.Override.CardAreaAppearance = appearance76;
            this.cboVehType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboVehType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance77.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance77.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance77.FontData.BoldAsString = "True";
            appearance77.FontData.Name = "Arial";
            appearance77.FontData.SizeInPoints = 10F;
            appearance77.ForeColor = System.Drawing.Color.White;
            appearance77.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboVehType.DisplayLayout.Override.HeaderAppearance = appearance77;
            this.cboVehType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance78.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance78.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboVehType.DisplayLayout.Override.RowSelectorAppearance = appearance78;
            appearance79.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance79.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboVehType.DisplayLayout.Override.SelectedRowAppearance = appearance79;
            this.cboVehType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboVehType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboVehType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboVehType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboVehType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboVehType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboVehType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboVehType.DisplayMember = "";
            this.cboVehType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboVehType.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboVehType.Location = new System.Drawing.Point(166, 35);
            this.cboVehType.Name = "cboVehType";
            this.cboVehType.Size = new System.Drawing.Size(148, 24);
            this.cboVehType.TabIndex = 1;
            this.cboVehType.ValueMember = "";
            this.cboVehType.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboVehType_InitializeLayout);
            //
            //label64
            //
            this.label64.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label64.Location = new System.Drawing.Point(472, 16);
            this.label64.Name = "label64";
            this.label64.Size = new System.Drawing.Size(136, 16);
            this.label64.TabIndex = 76;
            this.label64.Text = "New / Used";
            //
            //label65
            //
            this.label65.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label65.Location = new System.Drawing.Point(320, 16);
            this.label65.Name = "label65";
            this.label65.Size = new System.Drawing.Size(136, 16);
            this.label65.TabIndex = 74;
            this.label65.Text = "Inventory Type";
            //
            //label66
            //
            this.label66.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label66.Location = new System.Drawing.Point(168, 16);
            this.label66.Name = "label66";
            this.label66.Size = new System.Drawing.Size(136, 16);
            this.label66.TabIndex = 72;
            this.label66.Text = "Vehicle Type";
            //
            //label67
            //
            this.label67.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label67.Location = new System.Drawing.Point(8, 16);
            this.label67.Name = "label67";
            this.label67.Size = new System.Drawing.Size(154, 16);
            this.label67.TabIndex = 12;
            this.label67.Text = "Stock Number";
            //
            //txtvdStockNumber
            //
            this.txtvdStockNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.txtvdStockNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtvdStockNumber.Location = new System.Drawing.Point(8, 35);
            this.txtvdStockNumber.Name = "txtvdStockNumber";
            this.txtvdStockNumber.Size = new System.Drawing.Size(152, 23);
            this.txtvdStockNumber.TabIndex = 0;
            //
            //groupBox7
            //
            this.groupBox7.Controls.Add(this.txtvdAge);
            this.groupBox7.Controls.Add(this.cboState);
            this.groupBox7.Controls.Add(this.dtvdExpDate);
            this.groupBox7.Controls.Add(this.dtvdDateIn);
            this.groupBox7.Controls.Add(this.label68);
            this.groupBox7.Controls.Add(this.label69);
            this.groupBox7.Controls.Add(this.label70);
            this.groupBox7.Controls.Add(this.label71);
            this.groupBox7.Location = new System.Drawing.Point(407, 379);
            this.groupBox7.Name = "groupBox7";
            this.groupBox7.Size = new System.Drawing.Size(375, 82);
            this.groupBox7.TabIndex = 10;
            this.groupBox7.TabStop = false;
            //
            //txtvdAge
            //
            this.txtvdAge.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.txtvdAge.Location = new System.Drawing.Point(112, 39);
            this.txtvdAge.Name = "txtvdAge";
            this.txtvdAge.NullText = "0";
            this.txtvdAge.PromptChar = ' ';
            this.txtvdAge.Size = new System.Drawing.Size(65, 24);
            this.txtvdAge.TabIndex = 1;
            //
            //cboState
            //
            this.cboState.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboState.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance80.BackColor = System.Drawing.Color.White;
            this.cboState.DisplayLayout.Appearance = appearance80;
            this.cboState.DisplayLayout.AutoFitColumns = true;
            this.cboState.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboState.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboState.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance81.BackColor = System.Drawing.Color.Transparent;
            this.cboState.DisplayLayout.Override.CardAreaAppearance = appearance81;
            this.cboState.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboState.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance82.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance82.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance82.FontData.BoldAsString = "True";
            appearance82.FontData.Name = "Arial";
            appearance82.FontData.SizeInPoints = 10F;
            appearance82.ForeColor = System.Drawing.Color.White;
            appearance82.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboState.DisplayLayout.Override.HeaderAppearance = appearance82;
            this.cboState.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance83.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance83.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboState.DisplayLayout.Override.RowSelectorAppearance = appearance83;
            appearance84.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance84.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboState.DisplayLayout.Override.SelectedRowAppearance = appearance84;
            this.cboState.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboState.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboState.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboState.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboState.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboState.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboState.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboState.DisplayMember = "";
            this.cboState.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboState.Location = new System.Drawing.Point(183, 39);
            this.cboState.Name = "cboState";
            this.cboState.Size = new System.Drawing.Size(85, 24);
            this.cboState.TabIndex = 2;
            this.cboState.ValueMember = "";
            this.cboState.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboState_InitializeLayout);
            //
            //dtvdExpDate
            //
            this.dtvdExpDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.dtvdExpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dtvdExpDate.Location = new System.Drawing.Point(274, 39);
            this.dtvdExpDate.Name = "dtvdExpDate";
            this.dtvdExpDate.Size = new System.Drawing.Size(93, 23);
            this.dtvdExpDate.TabIndex = 3;
            //
            //dtvdDateIn
            //
            this.dtvdDateIn.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.dtvdDateIn.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dtvdDateIn.Location = new System.Drawing.Point(8, 40);
            this.dtvdDateIn.Name = "dtvdDateIn";
            this.dtvdDateIn.Size = new System.Drawing.Size(98, 23);
            this.dtvdDateIn.TabIndex = 0;
            this.dtvdDateIn.ValueChanged += new System.EventHandler(this.dtvdDateIn_ValueChanged);
            //
            //label68
            //
            this.label68.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label68.Location = new System.Drawing.Point(276, 17);
            this.label68.Name = "label68";
            this.label68.Size = new System.Drawing.Size(88, 16);
            this.label68.TabIndex = 78;
            this.label68.Text = "Exp Date";
            //
            //label69
            //
            this.label69.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label69.Location = new System.Drawing.Point(180, 18);
            this.label69.Name = "label69";
            this.label69.Size = new System.Drawing.Size(88, 16);
            this.label69.TabIndex = 16;
            this.label69.Text = "State Registered";
            //
            //label70
            //
            this.label70.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label70.Location = new System.Drawing.Point(112, 19);
            this.label70.Name = "label70";
            this.label70.Size = new System.Drawing.Size(40, 16);
            this.label70.TabIndex = 14;
            this.label70.Text = "Age";
            //
            //label71
            //
            this.label71.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label71.Location = new System.Drawing.Point(8, 19);
            this.label71.Name = "label71";
            this.label71.Size = new System.Drawing.Size(80, 16);
            this.label71.TabIndex = 12;
            this.label71.Text = "Date In";
            //
            //groupBox10
            //
            this.groupBox10.Controls.Add(this.txtvdMSRP);
            this.groupBox10.Controls.Add(this.txtvbWholeSaleBook);
            this.groupBox10.Controls.Add(this.txtvdRetailBook);
            this.groupBox10.Controls.Add(this.label72);
            this.groupBox10.Controls.Add(this.label73);
            this.groupBox10.Controls.Add(this.label74);
            this.groupBox10.Location = new System.Drawing.Point(406, 93);
            this.groupBox10.Name = "groupBox10";
            this.groupBox10.Size = new System.Drawing.Size(376, 72);
            this.groupBox10.TabIndex = 9;
            this.groupBox10.TabStop = false;
            //
            //txtvdMSRP
            //
            this.txtvdMSRP.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtvdMSRP.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless;
            this.txtvdMSRP.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtvdMSRP.Location = new System.Drawing.Point(248, 40);
            this.txtvdMSRP.Margin = new System.Windows.Forms.Padding(0);
            this.txtvdMSRP.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw;
            this.txtvdMSRP.Name = "txtvdMSRP";
            this.txtvdMSRP.PromptChar = ' ';
            this.txtvdMSRP.Size = new System.Drawing.Size(112, 22);
            this.txtvdMSRP.TabIndex = 2;
            //
            //txtvbWholeSaleBook
            //
            this.txtvbWholeSaleBook.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtvbWholeSaleBook.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless;
            this.txtvbWholeSaleBook.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtvbWholeSaleBook.Location = new System.Drawing.Point(128, 40);
            this.txtvbWholeSaleBook.Margin = new System.Windows.Forms.Padding(0);
            this.txtvbWholeSaleBook.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw;
            this.txtvbWholeSaleBook.Name = "txtvbWholeSaleBook";
            this.txtvbWholeSaleBook.PromptChar = ' ';
            this.txtvbWholeSaleBook.Size = new System.Drawing.Size(112, 22);
            this.txtvbWholeSaleBook.TabIndex = 1;
            //
            //txtvdRetailBook
            //
            this.txtvdRetailBook.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.txtvdRetailBook.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless;
            this.txtvdRetailBook.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtvdRetailBook.Location = new System.Drawing.Point(8, 40);
            this.txtvdRetailBook.Margin = new System.Windows.Forms.Padding(0);
            this.txtvdRetailBook.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw;
            this.txtvdRetailBook.Name = "txtvdRetailBook";
            this.txtvdRetailBook.PromptChar = ' ';
            this.txtvdRetailBook.Size = new System.Drawing.Size(112, 22);
            this.txtvdRetailBook.TabIndex = 0;
            //
            //label72
            //
            this.label72.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label72.Location = new System.Drawing.Point(248, 24);
            this.label72.Name = "label72";
            this.label72.Size = new System.Drawing.Size(104, 16);
            this.label72.TabIndex = 16;
            this.label72.Text = "MSRP / ACV";
            //
            //label73
            //
            this.label73.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label73.Location = new System.Drawing.Point(128, 24);
            this.label73.Name = "label73";
            this.label73.Size = new System.Drawing.Size(112, 16);
            this.label73.TabIndex = 14;
            this.label73.Text = "Wholesale Book";
            //
            //label74
            //
            this.label74.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.label74.Location = new System.Drawing.Point(8, 24);
            this.label74.Name = "label74";
            this.label74.Size = new System.Drawing.Size(104, 16);
            this.label74.TabIndex = 12;
            this.label74.Text = "Retail Book";
            //
            //groupBox11
            //
            this.groupBox11.Controls.Add(this.txtvdMileageIn);
            this.groupBox11.Controls.Add(this.cboFuelType);
            this.groupBox11.Controls.Add(this.cboTransMission);
            this.groupBox11.Controls.Add(this.cboCylinders);
            this.groupBox11.Controls.Add(this.cboTrimColor);
            this.groupBox11.Controls.Add(this.cboColor);
            this.groupBox11.Controls.Add(this.cboBodyStyle);
            this.groupBox11.Controls.Add(this.cboModel);
            this.groupBox11.Controls.Add(this.cboMake);
            this.groupBox11.Controls.Add(this.label80);
            this.groupBox11.Controls.Add(this.label81);
            this.groupBox11.Controls.Add(this.label82);
            this.groupBox11.Controls.Add(this.label83);
            this.groupBox11.Controls.Add(this.label84);
            this.groupBox11.Controls.Add(this.label99);
            this.groupBox11.Controls.Add(this.label100);
            this.groupBox11.Controls.Add(this.label101);
            this.groupBox11.Controls.Add(this.label102);
            this.groupBox11.Controls.Add(this.label103);
            this.groupBox11.Controls.Add(this.label104);
            this.groupBox11.Controls.Add(this.txtvdDriveTrain);
            this.groupBox11.Controls.Add(this.txtvdEngine);
            this.groupBox11.Controls.Add(this.label105);
            this.groupBox11.Controls.Add(this.label106);
            this.groupBox11.Controls.Add(this.txtvdLicPlateNo);
            this.groupBox11.Controls.Add(this.label107);
            this.groupBox11.Controls.Add(this.txtvdYear);
            this.groupBox11.Controls.Add(this.txtvdVIN);
            this.groupBox11.Location = new System.Drawing.Point(6, 93);
            this.groupBox11.Name = "groupBox11";
            this.groupBox11.Size = new System.Drawing.Size(392, 368);
            this.groupBox11.TabIndex = 8;
            this.groupBox11.TabStop = false;
            //
            //txtvdMileageIn
            //
            this.txtvdMileageIn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.txtvdMileageIn.Location = new System.Drawing.Point(200, 40);
            this.txtvdMileageIn.Name = "txtvdMileageIn";
            this.txtvdMileageIn.NullText = "0";
            this.txtvdMileageIn.PromptChar = ' ';
            this.txtvdMileageIn.Size = new System.Drawing.Size(184, 24);
            this.txtvdMileageIn.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter;
            this.txtvdMileageIn.TabIndex = 7;
            //
            //cboFuelType
            //
            this.cboFuelType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboFuelType.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance85.BackColor = System.Drawing.Color.White;
            this.cboFuelType.DisplayLayout.Appearance = appearance85;
            this.cboFuelType.DisplayLayout.AutoFitColumns = true;
            this.cboFuelType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboFuelType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboFuelType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance86.BackColor = System.Drawing.Color.Transparent;
            this.cboFuelType.DisplayLayout.Override.CardAreaAppearance = appearance86;
            this.cboFuelType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboFuelType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance87.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance87.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance87.FontData.BoldAsString = "True";
            appearance87.FontData.Name = "Arial";
            appearance87.FontData.SizeInPoints = 10F;
            appearance87.ForeColor = System.Drawing.Color.White;
            appearance87.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboFuelType.DisplayLayout.Override.HeaderAppearance = appearance87;
            this.cboFuelType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance88.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance88.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboFuelType.DisplayLayout.Override.RowSelectorAppearance = appearance88;
            appearance89.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance89.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboFuelType.DisplayLayout.Override.SelectedRowAppearance = appearance89;
            this.cboFuelType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboFuelType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboFuelType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboFuelType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboFuelType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboFuelType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboFuelType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboFuelType.DisplayMember = "";
            this.cboFuelType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboFuelType.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboFuelType.Location = new System.Drawing.Point(200, 236);
            this.cboFuelType.Name = "cboFuelType";
            this.cboFuelType.Size = new System.Drawing.Size(184, 24);
            this.cboFuelType.TabIndex = 11;
            this.cboFuelType.ValueMember = "";
            this.cboFuelType.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboFuelType_InitializeLayout);
            //
            //cboTransMission
            //
            this.cboTransMission.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboTransMission.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance90.BackColor = System.Drawing.Color.White;
            this.cboTransMission.DisplayLayout.Appearance = appearance90;
            this.cboTransMission.DisplayLayout.AutoFitColumns = true;
            this.cboTransMission.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboTransMission.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboTransMission.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance91.BackColor = System.Drawing.Color.Transparent;
            this.cboTransMission.DisplayLayout.Override.CardAreaAppearance = appearance91;
            this.cboTransMission.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboTransMission.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance92.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance92.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance92.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance92.FontData.BoldAsString = "True";
            appearance92.FontData.Name = "Arial";
            appearance92.FontData.SizeInPoints = 10F;
            appearance92.ForeColor = System.Drawing.Color.White;
            appearance92.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboTransMission.DisplayLayout.Override.HeaderAppearance = appearance92;
            this.cboTransMission.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance93.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance93.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboTransMission.DisplayLayout.Override.RowSelectorAppearance = appearance93;
            appearance94.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance94.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance94.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboTransMission.DisplayLayout.Override.SelectedRowAppearance = appearance94;
            this.cboTransMission.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboTransMission.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboTransMission.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboTransMission.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboTransMission.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboTransMission.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboTransMission.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboTransMission.DisplayMember = "";
            this.cboTransMission.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboTransMission.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboTransMission.Location = new System.Drawing.Point(200, 187);
            this.cboTransMission.Name = "cboTransMission";
            this.cboTransMission.Size = new System.Drawing.Size(184, 24);
            this.cboTransMission.TabIndex = 10;
            this.cboTransMission.ValueMember = "";
            this.cboTransMission.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboTransMission_InitializeLayout);
            //
            //cboCylinders
            //
            this.cboCylinders.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboCylinders.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance95.BackColor = System.Drawing.Color.White;
            this.cboCylinders.DisplayLayout.Appearance = appearance95;
            this.cboCylinders.DisplayLayout.AutoFitColumns = true;
            this.cboCylinders.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboCylinders.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboCylinders.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            appearance96.BackColor = System.Drawing.Color.Transparent;
            this.cboCylinders.DisplayLayout.Override.CardAreaAppearance = appearance96;
            this.cboCylinders.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.cboCylinders.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand;
            appearance97.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance97.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance97.FontData.BoldAsString = "True";
            appearance97.FontData.Name = "Arial";
            appearance97.FontData.SizeInPoints = 10F;
            appearance97.ForeColor = System.Drawing.Color.White;
            appearance97.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque;
            this.cboCylinders.DisplayLayout.Override.HeaderAppearance = appearance97;
            this.cboCylinders.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            appearance98.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(168)), ((System.Byte)(167)), ((System.Byte)(191)));
            appearance98.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(112)), ((System.Byte)(111)), ((System.Byte)(145)));
            appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboCylinders.DisplayLayout.Override.RowSelectorAppearance = appearance98;
            appearance99.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(251)), ((System.Byte)(230)), ((System.Byte)(148)));
            appearance99.BackColor2 = System.Drawing.Color.FromArgb(((System.Byte)(238)), ((System.Byte)(149)), ((System.Byte)(21)));
            appearance99.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            this.cboCylinders.DisplayLayout.Override.SelectedRowAppearance = appearance99;
            this.cboCylinders.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboCylinders.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None;
            this.cboCylinders.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single;
            this.cboCylinders.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.cboCylinders.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.cboCylinders.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl;
            this.cboCylinders.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand;
            this.cboCylinders.DisplayMember = "";
            this.cboCylinders.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System;
            this.cboCylinders.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboCylinders.Location = new System.Drawing.Point(200, 139);
            this.cboCylinders.Name = "cboCylinders";
            this.cboCylinders.Size = new System.Drawing.Size(184, 24);
            this.cboCylinders.TabIndex = 9;
            this.cboCylinders.ValueMember = "";
            this.cboCylinders.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboCylinders_InitializeLayout);
            //
            //cboTrimColor
            //
            this.cboTrimColor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboTrimColor.Cursor = System.Windows.Forms.Cursors.IBeam;
            appearance100.BackColor = System.Drawing.Color.White;
            this.cboTrimColor.DisplayLayout.Appearance = appearance100;
            this.cboTrimColor.DisplayLayout.AutoFitColumns = true;
            this.cboTrimColor.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.cboTrimColor.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.cboTrimColor.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
        }

        #endregion
    }
}
