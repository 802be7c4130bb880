using System.Windows.Forms;

namespace TELTETOR
{
	partial class frmVehicle
	{
		internal System.Windows.Forms.GroupBox GroupBox8;
		internal System.Windows.Forms.Label Label34;
		internal System.Windows.Forms.Label Label35;
		internal System.Windows.Forms.Label Label36;
		internal System.Windows.Forms.Label Label37;
		internal System.Windows.Forms.Label Label38;
		internal System.Windows.Forms.Label Label39;
		internal System.Windows.Forms.Label Label40;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboTitleIn;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboHowPaid;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboOtherLocation;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboOtherDealer;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboReconDesc;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboReconSupplier;
		private Infragistics.Win.UltraWinGrid.UltraCombo cboReconPayMethod;

		#region Windows Form Designer generated code
		/// <summary>
		/// Builds the vehicle panel: pick lists and fields in group boxes, with the Save, Print and
		/// Close buttons along the bottom.
		/// </summary>
		private void InitializeComponent()
		{
			this.npVehDetails = new PureComponents.NicePanel.NicePanel();
			this.Panel1 = new Panel();
			this.Panel2 = new Panel();
			this.GroupBox16 = new GroupBox();
			this.GroupBox1 = new GroupBox();
			this.GroupBox2 = new GroupBox();
			this.GroupBox3 = new GroupBox();
			this.GroupBox5 = new GroupBox();
			this.GroupBox4 = new GroupBox();
			this.GroupBox6 = new GroupBox();
			this.GroupBox7 = new GroupBox();
			this.GroupBox8 = new GroupBox();
			this.Label62 = new Label();
			this.txtvdStockNumber = new TextBox();
			this.Label60 = new Label();
			this.cboVehType = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label59 = new Label();
			this.cboInvType = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label63 = new Label();
			this.cboNewUsed = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.label1 = new Label();
			this.txtvdVIN = new TextBox();
			this.Label4 = new Label();
			this.txtvdMileageIn = new TextBox();
			this.Label2 = new Label();
			this.txtvdYear = new TextBox();
			this.Label3 = new Label();
			this.txtvdLicPlateNo = new TextBox();
			this.Label7 = new Label();
			this.cboMake = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label13 = new Label();
			this.cboCylinders = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label8 = new Label();
			this.cboModel = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label12 = new Label();
			this.cboTransMission = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label10 = new Label();
			this.cboBodyStyle = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label11 = new Label();
			this.cboFuelType = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label9 = new Label();
			this.cboColor = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label6 = new Label();
			this.txtvdEngine = new TextBox();
			this.Label14 = new Label();
			this.cboTrimColor = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label5 = new Label();
			this.txtvdDriveTrain = new TextBox();
			this.Label16 = new Label();
			this.txtvdRetailBook = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label15 = new Label();
			this.txtvbWholeSaleBook = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label17 = new Label();
			this.txtvdMSRP = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label20 = new Label();
			this.txtvdAskingPrice = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label19 = new Label();
			this.txtvdWebRetailPrice = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label18 = new Label();
			this.txtvdWebWholesale = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label33 = new Label();
			this.cboVehSource = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label26 = new Label();
			this.txtvdPurchaseAmount = new Infragistics.Win.UltraWinEditors.UltraCurrencyEditor();
			this.Label25 = new Label();
			this.dtvdDateDue = new DateTimePicker();
			this.Label24 = new Label();
			this.dtvdDatePaid = new DateTimePicker();
			this.Label23 = new Label();
			this.txtvdVehicleCost = new TextBox();
			this.Label22 = new Label();
			this.txtvdROTotals = new TextBox();
			this.Label21 = new Label();
			this.txtvdTotalCost = new TextBox();
			this.Label29 = new Label();
			this.dtvdDateIn = new DateTimePicker();
			this.Label28 = new Label();
			this.txtvdAge = new TextBox();
			this.Label27 = new Label();
			this.cboState = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label31 = new Label();
			this.dtvdExpDate = new DateTimePicker();
			this.Label32 = new Label();
			this.txtvdMileageOut = new TextBox();
			this.Label30 = new Label();
			this.txtvdROS = new TextBox();
			this.Label34 = new Label();
			this.cboTitleIn = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label35 = new Label();
			this.cboHowPaid = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label36 = new Label();
			this.cboOtherLocation = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label37 = new Label();
			this.cboOtherDealer = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label38 = new Label();
			this.cboReconDesc = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label39 = new Label();
			this.cboReconSupplier = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.Label40 = new Label();
			this.cboReconPayMethod = new Infragistics.Win.UltraWinGrid.UltraCombo();
			this.cmdSave = new Button();
			this.cmdPrint = new Button();
			this.cmdCancel = new Button();
			((System.ComponentModel.ISupportInitialize)(this.cboVehType)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboInvType)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboNewUsed)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboMake)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboCylinders)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboModel)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboTransMission)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboBodyStyle)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboFuelType)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboColor)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboTrimColor)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdRetailBook)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvbWholeSaleBook)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdMSRP)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdAskingPrice)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdWebRetailPrice)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdWebWholesale)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboVehSource)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdPurchaseAmount)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboState)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboTitleIn)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboHowPaid)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboOtherLocation)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboOtherDealer)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboReconDesc)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboReconSupplier)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboReconPayMethod)).BeginInit();
			this.npVehDetails.SuspendLayout();
			this.Panel1.SuspendLayout();
			this.Panel2.SuspendLayout();
			this.GroupBox16.SuspendLayout();
			this.GroupBox1.SuspendLayout();
			this.GroupBox2.SuspendLayout();
			this.GroupBox3.SuspendLayout();
			this.GroupBox5.SuspendLayout();
			this.GroupBox4.SuspendLayout();
			this.GroupBox6.SuspendLayout();
			this.GroupBox7.SuspendLayout();
			this.GroupBox8.SuspendLayout();
			this.SuspendLayout();
			// 
			// npVehDetails
			// 
			this.npVehDetails.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.npVehDetails.Controls.Add(this.Panel2);
			this.npVehDetails.Controls.Add(this.Panel1);
			this.npVehDetails.Dock = DockStyle.Fill;
			this.npVehDetails.FooterVisible = false;
			this.npVehDetails.HeaderText = "Vehicle Details";
			this.npVehDetails.IsExpanded = true;
			this.npVehDetails.Location = new System.Drawing.Point(0, 0);
			this.npVehDetails.Name = "npVehDetails";
			this.npVehDetails.Size = new System.Drawing.Size(800, 760);
			this.npVehDetails.TabIndex = 0;
			// 
			// Panel2
			// 
			this.Panel2.AutoScroll = true;
			this.Panel2.Controls.Add(this.GroupBox16);
			this.Panel2.Controls.Add(this.GroupBox1);
			this.Panel2.Controls.Add(this.GroupBox2);
			this.Panel2.Controls.Add(this.GroupBox3);
			this.Panel2.Controls.Add(this.GroupBox5);
			this.Panel2.Controls.Add(this.GroupBox4);
			this.Panel2.Controls.Add(this.GroupBox6);
			this.Panel2.Controls.Add(this.GroupBox7);
			this.Panel2.Controls.Add(this.GroupBox8);
			this.Panel2.Dock = DockStyle.Fill;
			this.Panel2.Name = "Panel2";
			this.Panel2.TabIndex = 0;
			// 
			// Panel1
			// 
			this.Panel1.Controls.Add(this.cmdSave);
			this.Panel1.Controls.Add(this.cmdPrint);
			this.Panel1.Controls.Add(this.cmdCancel);
			this.Panel1.Dock = DockStyle.Bottom;
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(800, 72);
			this.Panel1.TabIndex = 1;
			// 
			// GroupBox16
			// 
			this.GroupBox16.Controls.Add(this.Label62);
			this.GroupBox16.Controls.Add(this.txtvdStockNumber);
			this.GroupBox16.Controls.Add(this.Label60);
			this.GroupBox16.Controls.Add(this.cboVehType);
			this.GroupBox16.Controls.Add(this.Label59);
			this.GroupBox16.Controls.Add(this.cboInvType);
			this.GroupBox16.Controls.Add(this.Label63);
			this.GroupBox16.Controls.Add(this.cboNewUsed);
			this.GroupBox16.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox16.Location = new System.Drawing.Point(8, 8);
			this.GroupBox16.Name = "GroupBox16";
			this.GroupBox16.Size = new System.Drawing.Size(776, 72);
			this.GroupBox16.TabIndex = 0;
			this.GroupBox16.TabStop = false;
			// 
			// GroupBox1
			// 
			this.GroupBox1.Controls.Add(this.label1);
			this.GroupBox1.Controls.Add(this.txtvdVIN);
			this.GroupBox1.Controls.Add(this.Label4);
			this.GroupBox1.Controls.Add(this.txtvdMileageIn);
			this.GroupBox1.Controls.Add(this.Label2);
			this.GroupBox1.Controls.Add(this.txtvdYear);
			this.GroupBox1.Controls.Add(this.Label3);
			this.GroupBox1.Controls.Add(this.txtvdLicPlateNo);
			this.GroupBox1.Controls.Add(this.Label7);
			this.GroupBox1.Controls.Add(this.cboMake);
			this.GroupBox1.Controls.Add(this.Label13);
			this.GroupBox1.Controls.Add(this.cboCylinders);
			this.GroupBox1.Controls.Add(this.Label8);
			this.GroupBox1.Controls.Add(this.cboModel);
			this.GroupBox1.Controls.Add(this.Label12);
			this.GroupBox1.Controls.Add(this.cboTransMission);
			this.GroupBox1.Controls.Add(this.Label10);
			this.GroupBox1.Controls.Add(this.cboBodyStyle);
			this.GroupBox1.Controls.Add(this.Label11);
			this.GroupBox1.Controls.Add(this.cboFuelType);
			this.GroupBox1.Controls.Add(this.Label9);
			this.GroupBox1.Controls.Add(this.cboColor);
			this.GroupBox1.Controls.Add(this.Label6);
			this.GroupBox1.Controls.Add(this.txtvdEngine);
			this.GroupBox1.Controls.Add(this.Label14);
			this.GroupBox1.Controls.Add(this.cboTrimColor);
			this.GroupBox1.Controls.Add(this.Label5);
			this.GroupBox1.Controls.Add(this.txtvdDriveTrain);
			this.GroupBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox1.Location = new System.Drawing.Point(8, 88);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new System.Drawing.Size(392, 368);
			this.GroupBox1.TabIndex = 1;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "Vehicle Information";
			// 
			// GroupBox2
			// 
			this.GroupBox2.Controls.Add(this.Label16);
			this.GroupBox2.Controls.Add(this.txtvdRetailBook);
			this.GroupBox2.Controls.Add(this.Label15);
			this.GroupBox2.Controls.Add(this.txtvbWholeSaleBook);
			this.GroupBox2.Controls.Add(this.Label17);
			this.GroupBox2.Controls.Add(this.txtvdMSRP);
			this.GroupBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox2.Location = new System.Drawing.Point(408, 88);
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Size = new System.Drawing.Size(376, 72);
			this.GroupBox2.TabIndex = 2;
			this.GroupBox2.TabStop = false;
			this.GroupBox2.Text = "Book Values";
			// 
			// GroupBox3
			// 
			this.GroupBox3.Controls.Add(this.Label20);
			this.GroupBox3.Controls.Add(this.txtvdAskingPrice);
			this.GroupBox3.Controls.Add(this.Label19);
			this.GroupBox3.Controls.Add(this.txtvdWebRetailPrice);
			this.GroupBox3.Controls.Add(this.Label18);
			this.GroupBox3.Controls.Add(this.txtvdWebWholesale);
			this.GroupBox3.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox3.Location = new System.Drawing.Point(408, 168);
			this.GroupBox3.Name = "GroupBox3";
			this.GroupBox3.Size = new System.Drawing.Size(376, 72);
			this.GroupBox3.TabIndex = 3;
			this.GroupBox3.TabStop = false;
			this.GroupBox3.Text = "Asking / Web Prices";
			// 
			// GroupBox5
			// 
			this.GroupBox5.Controls.Add(this.Label33);
			this.GroupBox5.Controls.Add(this.cboVehSource);
			this.GroupBox5.Controls.Add(this.Label26);
			this.GroupBox5.Controls.Add(this.txtvdPurchaseAmount);
			this.GroupBox5.Controls.Add(this.Label25);
			this.GroupBox5.Controls.Add(this.dtvdDateDue);
			this.GroupBox5.Controls.Add(this.Label24);
			this.GroupBox5.Controls.Add(this.dtvdDatePaid);
			this.GroupBox5.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox5.Location = new System.Drawing.Point(408, 248);
			this.GroupBox5.Name = "GroupBox5";
			this.GroupBox5.Size = new System.Drawing.Size(376, 112);
			this.GroupBox5.TabIndex = 4;
			this.GroupBox5.TabStop = false;
			this.GroupBox5.Text = "Purchase";
			// 
			// GroupBox4
			// 
			this.GroupBox4.Controls.Add(this.Label23);
			this.GroupBox4.Controls.Add(this.txtvdVehicleCost);
			this.GroupBox4.Controls.Add(this.Label22);
			this.GroupBox4.Controls.Add(this.txtvdROTotals);
			this.GroupBox4.Controls.Add(this.Label21);
			this.GroupBox4.Controls.Add(this.txtvdTotalCost);
			this.GroupBox4.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox4.Location = new System.Drawing.Point(408, 368);
			this.GroupBox4.Name = "GroupBox4";
			this.GroupBox4.Size = new System.Drawing.Size(376, 80);
			this.GroupBox4.TabIndex = 5;
			this.GroupBox4.TabStop = false;
			this.GroupBox4.Text = "Costs";
			// 
			// GroupBox6
			// 
			this.GroupBox6.Controls.Add(this.Label29);
			this.GroupBox6.Controls.Add(this.dtvdDateIn);
			this.GroupBox6.Controls.Add(this.Label28);
			this.GroupBox6.Controls.Add(this.txtvdAge);
			this.GroupBox6.Controls.Add(this.Label27);
			this.GroupBox6.Controls.Add(this.cboState);
			this.GroupBox6.Controls.Add(this.Label31);
			this.GroupBox6.Controls.Add(this.dtvdExpDate);
			this.GroupBox6.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox6.Location = new System.Drawing.Point(8, 464);
			this.GroupBox6.Name = "GroupBox6";
			this.GroupBox6.Size = new System.Drawing.Size(392, 72);
			this.GroupBox6.TabIndex = 6;
			this.GroupBox6.TabStop = false;
			// 
			// GroupBox7
			// 
			this.GroupBox7.Controls.Add(this.Label32);
			this.GroupBox7.Controls.Add(this.txtvdMileageOut);
			this.GroupBox7.Controls.Add(this.Label30);
			this.GroupBox7.Controls.Add(this.txtvdROS);
			this.GroupBox7.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox7.Location = new System.Drawing.Point(408, 456);
			this.GroupBox7.Name = "GroupBox7";
			this.GroupBox7.Size = new System.Drawing.Size(376, 80);
			this.GroupBox7.TabIndex = 7;
			this.GroupBox7.TabStop = false;
			// 
			// GroupBox8
			// 
			this.GroupBox8.Controls.Add(this.Label34);
			this.GroupBox8.Controls.Add(this.cboTitleIn);
			this.GroupBox8.Controls.Add(this.Label35);
			this.GroupBox8.Controls.Add(this.cboHowPaid);
			this.GroupBox8.Controls.Add(this.Label36);
			this.GroupBox8.Controls.Add(this.cboOtherLocation);
			this.GroupBox8.Controls.Add(this.Label37);
			this.GroupBox8.Controls.Add(this.cboOtherDealer);
			this.GroupBox8.Controls.Add(this.Label38);
			this.GroupBox8.Controls.Add(this.cboReconDesc);
			this.GroupBox8.Controls.Add(this.Label39);
			this.GroupBox8.Controls.Add(this.cboReconSupplier);
			this.GroupBox8.Controls.Add(this.Label40);
			this.GroupBox8.Controls.Add(this.cboReconPayMethod);
			this.GroupBox8.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Bold);
			this.GroupBox8.Location = new System.Drawing.Point(8, 544);
			this.GroupBox8.Name = "GroupBox8";
			this.GroupBox8.Size = new System.Drawing.Size(776, 112);
			this.GroupBox8.TabIndex = 8;
			this.GroupBox8.TabStop = false;
			this.GroupBox8.Text = "Title / Payment / Recon";
			// 
			// Label62
			// 
			this.Label62.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label62.Location = new System.Drawing.Point(8, 16);
			this.Label62.Name = "Label62";
			this.Label62.Size = new System.Drawing.Size(104, 16);
			this.Label62.Text = "Stock Number";
			// 
			// txtvdStockNumber
			// 
			this.txtvdStockNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdStockNumber.Location = new System.Drawing.Point(8, 36);
			this.txtvdStockNumber.Name = "txtvdStockNumber";
			this.txtvdStockNumber.Size = new System.Drawing.Size(152, 23);
			this.txtvdStockNumber.TabIndex = 0;
			// 
			// Label60
			// 
			this.Label60.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label60.Location = new System.Drawing.Point(168, 16);
			this.Label60.Name = "Label60";
			this.Label60.Size = new System.Drawing.Size(136, 16);
			this.Label60.Text = "Vehicle Type";
			// 
			// cboVehType
			// 
			this.cboVehType.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboVehType.Location = new System.Drawing.Point(164, 36);
			this.cboVehType.Name = "cboVehType";
			this.cboVehType.Size = new System.Drawing.Size(148, 24);
			this.cboVehType.TabIndex = 1;
			this.cboVehType.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboVehType_InitializeLayout);
			// 
			// Label59
			// 
			this.Label59.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label59.Location = new System.Drawing.Point(320, 16);
			this.Label59.Name = "Label59";
			this.Label59.Size = new System.Drawing.Size(136, 16);
			this.Label59.Text = "Inventory Type";
			// 
			// cboInvType
			// 
			this.cboInvType.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboInvType.Location = new System.Drawing.Point(318, 36);
			this.cboInvType.Name = "cboInvType";
			this.cboInvType.Size = new System.Drawing.Size(148, 24);
			this.cboInvType.TabIndex = 2;
			this.cboInvType.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboInvType_InitializeLayout);
			// 
			// Label63
			// 
			this.Label63.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label63.Location = new System.Drawing.Point(472, 16);
			this.Label63.Name = "Label63";
			this.Label63.Size = new System.Drawing.Size(136, 16);
			this.Label63.Text = "New / Used";
			// 
			// cboNewUsed
			// 
			this.cboNewUsed.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboNewUsed.Location = new System.Drawing.Point(472, 36);
			this.cboNewUsed.Name = "cboNewUsed";
			this.cboNewUsed.Size = new System.Drawing.Size(148, 24);
			this.cboNewUsed.TabIndex = 3;
			this.cboNewUsed.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboNewUsed_InitializeLayout);
			// 
			// label1
			// 
			this.label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.label1.Location = new System.Drawing.Point(8, 21);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(136, 16);
			this.label1.Text = "VIN Number";
			// 
			// txtvdVIN
			// 
			this.txtvdVIN.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdVIN.Location = new System.Drawing.Point(8, 40);
			this.txtvdVIN.Name = "txtvdVIN";
			this.txtvdVIN.Size = new System.Drawing.Size(184, 23);
			this.txtvdVIN.TabIndex = 0;
			// 
			// Label4
			// 
			this.Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label4.Location = new System.Drawing.Point(200, 21);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(136, 16);
			this.Label4.Text = "Mileage In";
			// 
			// txtvdMileageIn
			// 
			this.txtvdMileageIn.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdMileageIn.Location = new System.Drawing.Point(200, 40);
			this.txtvdMileageIn.Name = "txtvdMileageIn";
			this.txtvdMileageIn.Size = new System.Drawing.Size(184, 23);
			this.txtvdMileageIn.TabIndex = 1;
			this.txtvdMileageIn.Text = "0";
			// 
			// Label2
			// 
			this.Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label2.Location = new System.Drawing.Point(8, 72);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(136, 16);
			this.Label2.Text = "Year";
			// 
			// txtvdYear
			// 
			this.txtvdYear.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdYear.Location = new System.Drawing.Point(8, 88);
			this.txtvdYear.Name = "txtvdYear";
			this.txtvdYear.Size = new System.Drawing.Size(184, 23);
			this.txtvdYear.TabIndex = 2;
			// 
			// Label3
			// 
			this.Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label3.Location = new System.Drawing.Point(200, 72);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(136, 16);
			this.Label3.Text = "License Plate #";
			// 
			// txtvdLicPlateNo
			// 
			this.txtvdLicPlateNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdLicPlateNo.Location = new System.Drawing.Point(200, 88);
			this.txtvdLicPlateNo.Name = "txtvdLicPlateNo";
			this.txtvdLicPlateNo.Size = new System.Drawing.Size(184, 23);
			this.txtvdLicPlateNo.TabIndex = 3;
			// 
			// Label7
			// 
			this.Label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label7.Location = new System.Drawing.Point(8, 120);
			this.Label7.Name = "Label7";
			this.Label7.Size = new System.Drawing.Size(136, 16);
			this.Label7.Text = "Make";
			// 
			// cboMake
			// 
			this.cboMake.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboMake.Location = new System.Drawing.Point(8, 139);
			this.cboMake.Name = "cboMake";
			this.cboMake.Size = new System.Drawing.Size(184, 24);
			this.cboMake.TabIndex = 4;
			this.cboMake.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboMake_InitializeLayout);
			this.cboMake.RowSelected += new Infragistics.Win.UltraWinGrid.RowSelectedEventHandler(this.LoadSelectModels);
			// 
			// Label13
			// 
			this.Label13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label13.Location = new System.Drawing.Point(200, 120);
			this.Label13.Name = "Label13";
			this.Label13.Size = new System.Drawing.Size(136, 16);
			this.Label13.Text = "Cylinders";
			// 
			// cboCylinders
			// 
			this.cboCylinders.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboCylinders.Location = new System.Drawing.Point(200, 139);
			this.cboCylinders.Name = "cboCylinders";
			this.cboCylinders.Size = new System.Drawing.Size(184, 24);
			this.cboCylinders.TabIndex = 5;
			this.cboCylinders.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboCylinders_InitializeLayout);
			// 
			// Label8
			// 
			this.Label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label8.Location = new System.Drawing.Point(8, 168);
			this.Label8.Name = "Label8";
			this.Label8.Size = new System.Drawing.Size(136, 16);
			this.Label8.Text = "Model";
			// 
			// cboModel
			// 
			this.cboModel.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboModel.Location = new System.Drawing.Point(8, 187);
			this.cboModel.Name = "cboModel";
			this.cboModel.Size = new System.Drawing.Size(184, 24);
			this.cboModel.TabIndex = 6;
			this.cboModel.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboModel_InitializeLayout);
			// 
			// Label12
			// 
			this.Label12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label12.Location = new System.Drawing.Point(200, 168);
			this.Label12.Name = "Label12";
			this.Label12.Size = new System.Drawing.Size(136, 16);
			this.Label12.Text = "Transmission";
			// 
			// cboTransMission
			// 
			this.cboTransMission.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboTransMission.Location = new System.Drawing.Point(200, 187);
			this.cboTransMission.Name = "cboTransMission";
			this.cboTransMission.Size = new System.Drawing.Size(184, 24);
			this.cboTransMission.TabIndex = 7;
			this.cboTransMission.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboTransMission_InitializeLayout);
			// 
			// Label10
			// 
			this.Label10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label10.Location = new System.Drawing.Point(8, 216);
			this.Label10.Name = "Label10";
			this.Label10.Size = new System.Drawing.Size(136, 16);
			this.Label10.Text = "Body Style";
			// 
			// cboBodyStyle
			// 
			this.cboBodyStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboBodyStyle.Location = new System.Drawing.Point(8, 236);
			this.cboBodyStyle.Name = "cboBodyStyle";
			this.cboBodyStyle.Size = new System.Drawing.Size(184, 24);
			this.cboBodyStyle.TabIndex = 8;
			this.cboBodyStyle.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboBodyStyle_InitializeLayout);
			// 
			// Label11
			// 
			this.Label11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label11.Location = new System.Drawing.Point(200, 216);
			this.Label11.Name = "Label11";
			this.Label11.Size = new System.Drawing.Size(136, 16);
			this.Label11.Text = "Fuel Type";
			// 
			// cboFuelType
			// 
			this.cboFuelType.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboFuelType.Location = new System.Drawing.Point(200, 236);
			this.cboFuelType.Name = "cboFuelType";
			this.cboFuelType.Size = new System.Drawing.Size(184, 24);
			this.cboFuelType.TabIndex = 9;
			this.cboFuelType.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboFuelType_InitializeLayout);
			// 
			// Label9
			// 
			this.Label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label9.Location = new System.Drawing.Point(8, 264);
			this.Label9.Name = "Label9";
			this.Label9.Size = new System.Drawing.Size(136, 16);
			this.Label9.Text = "Color";
			// 
			// cboColor
			// 
			this.cboColor.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboColor.Location = new System.Drawing.Point(8, 280);
			this.cboColor.Name = "cboColor";
			this.cboColor.Size = new System.Drawing.Size(184, 24);
			this.cboColor.TabIndex = 10;
			this.cboColor.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboColor_InitializeLayout);
			// 
			// Label6
			// 
			this.Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label6.Location = new System.Drawing.Point(200, 264);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(136, 16);
			this.Label6.Text = "Engine";
			// 
			// txtvdEngine
			// 
			this.txtvdEngine.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdEngine.Location = new System.Drawing.Point(200, 280);
			this.txtvdEngine.Name = "txtvdEngine";
			this.txtvdEngine.Size = new System.Drawing.Size(184, 23);
			this.txtvdEngine.TabIndex = 11;
			// 
			// Label14
			// 
			this.Label14.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label14.Location = new System.Drawing.Point(8, 312);
			this.Label14.Name = "Label14";
			this.Label14.Size = new System.Drawing.Size(136, 16);
			this.Label14.Text = "Trim Color";
			// 
			// cboTrimColor
			// 
			this.cboTrimColor.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboTrimColor.Location = new System.Drawing.Point(8, 328);
			this.cboTrimColor.Name = "cboTrimColor";
			this.cboTrimColor.Size = new System.Drawing.Size(184, 24);
			this.cboTrimColor.TabIndex = 12;
			this.cboTrimColor.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboTrimColor_InitializeLayout);
			// 
			// Label5
			// 
			this.Label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label5.Location = new System.Drawing.Point(200, 312);
			this.Label5.Name = "Label5";
			this.Label5.Size = new System.Drawing.Size(136, 16);
			this.Label5.Text = "Drive Train";
			// 
			// txtvdDriveTrain
			// 
			this.txtvdDriveTrain.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdDriveTrain.Location = new System.Drawing.Point(200, 328);
			this.txtvdDriveTrain.Name = "txtvdDriveTrain";
			this.txtvdDriveTrain.Size = new System.Drawing.Size(184, 23);
			this.txtvdDriveTrain.TabIndex = 13;
			// 
			// Label16
			// 
			this.Label16.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label16.Location = new System.Drawing.Point(8, 24);
			this.Label16.Name = "Label16";
			this.Label16.Size = new System.Drawing.Size(104, 16);
			this.Label16.Text = "Retail Book";
			// 
			// txtvdRetailBook
			// 
			this.txtvdRetailBook.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdRetailBook.Location = new System.Drawing.Point(8, 40);
			this.txtvdRetailBook.Name = "txtvdRetailBook";
			this.txtvdRetailBook.Size = new System.Drawing.Size(112, 22);
			this.txtvdRetailBook.TabIndex = 0;
			// 
			// Label15
			// 
			this.Label15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label15.Location = new System.Drawing.Point(128, 24);
			this.Label15.Name = "Label15";
			this.Label15.Size = new System.Drawing.Size(112, 16);
			this.Label15.Text = "Wholesale Book";
			// 
			// txtvbWholeSaleBook
			// 
			this.txtvbWholeSaleBook.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvbWholeSaleBook.Location = new System.Drawing.Point(128, 40);
			this.txtvbWholeSaleBook.Name = "txtvbWholeSaleBook";
			this.txtvbWholeSaleBook.Size = new System.Drawing.Size(112, 22);
			this.txtvbWholeSaleBook.TabIndex = 1;
			// 
			// Label17
			// 
			this.Label17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label17.Location = new System.Drawing.Point(248, 24);
			this.Label17.Name = "Label17";
			this.Label17.Size = new System.Drawing.Size(104, 16);
			this.Label17.Text = "MSRP / ACV";
			// 
			// txtvdMSRP
			// 
			this.txtvdMSRP.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdMSRP.Location = new System.Drawing.Point(248, 40);
			this.txtvdMSRP.Name = "txtvdMSRP";
			this.txtvdMSRP.Size = new System.Drawing.Size(112, 22);
			this.txtvdMSRP.TabIndex = 2;
			// 
			// Label20
			// 
			this.Label20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label20.Location = new System.Drawing.Point(8, 24);
			this.Label20.Name = "Label20";
			this.Label20.Size = new System.Drawing.Size(104, 16);
			this.Label20.Text = "Asking Price";
			// 
			// txtvdAskingPrice
			// 
			this.txtvdAskingPrice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdAskingPrice.Location = new System.Drawing.Point(8, 40);
			this.txtvdAskingPrice.Name = "txtvdAskingPrice";
			this.txtvdAskingPrice.Size = new System.Drawing.Size(112, 22);
			this.txtvdAskingPrice.TabIndex = 0;
			// 
			// Label19
			// 
			this.Label19.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label19.Location = new System.Drawing.Point(128, 24);
			this.Label19.Name = "Label19";
			this.Label19.Size = new System.Drawing.Size(112, 16);
			this.Label19.Text = "Web Retail Price";
			// 
			// txtvdWebRetailPrice
			// 
			this.txtvdWebRetailPrice.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdWebRetailPrice.Location = new System.Drawing.Point(128, 40);
			this.txtvdWebRetailPrice.Name = "txtvdWebRetailPrice";
			this.txtvdWebRetailPrice.Size = new System.Drawing.Size(112, 22);
			this.txtvdWebRetailPrice.TabIndex = 1;
			// 
			// Label18
			// 
			this.Label18.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label18.Location = new System.Drawing.Point(248, 24);
			this.Label18.Name = "Label18";
			this.Label18.Size = new System.Drawing.Size(112, 16);
			this.Label18.Text = "Web Wholesale";
			// 
			// txtvdWebWholesale
			// 
			this.txtvdWebWholesale.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdWebWholesale.Location = new System.Drawing.Point(248, 40);
			this.txtvdWebWholesale.Name = "txtvdWebWholesale";
			this.txtvdWebWholesale.Size = new System.Drawing.Size(112, 22);
			this.txtvdWebWholesale.TabIndex = 2;
			// 
			// Label33
			// 
			this.Label33.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label33.Location = new System.Drawing.Point(8, 16);
			this.Label33.Name = "Label33";
			this.Label33.Size = new System.Drawing.Size(136, 16);
			this.Label33.Text = "Vehicle Source";
			// 
			// cboVehSource
			// 
			this.cboVehSource.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboVehSource.Location = new System.Drawing.Point(8, 36);
			this.cboVehSource.Name = "cboVehSource";
			this.cboVehSource.Size = new System.Drawing.Size(360, 24);
			this.cboVehSource.TabIndex = 0;
			this.cboVehSource.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboVehSource_InitializeLayout);
			// 
			// Label26
			// 
			this.Label26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label26.Location = new System.Drawing.Point(8, 64);
			this.Label26.Name = "Label26";
			this.Label26.Size = new System.Drawing.Size(104, 16);
			this.Label26.Text = "Purchase Amt.";
			// 
			// txtvdPurchaseAmount
			// 
			this.txtvdPurchaseAmount.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdPurchaseAmount.Location = new System.Drawing.Point(8, 80);
			this.txtvdPurchaseAmount.Name = "txtvdPurchaseAmount";
			this.txtvdPurchaseAmount.Size = new System.Drawing.Size(112, 22);
			this.txtvdPurchaseAmount.TabIndex = 1;
			// 
			// Label25
			// 
			this.Label25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label25.Location = new System.Drawing.Point(128, 64);
			this.Label25.Name = "Label25";
			this.Label25.Size = new System.Drawing.Size(104, 16);
			this.Label25.Text = "Date Due";
			// 
			// dtvdDateDue
			// 
			this.dtvdDateDue.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.dtvdDateDue.Location = new System.Drawing.Point(128, 80);
			this.dtvdDateDue.Name = "dtvdDateDue";
			this.dtvdDateDue.Size = new System.Drawing.Size(114, 23);
			this.dtvdDateDue.TabIndex = 2;
			this.dtvdDateDue.Format = DateTimePickerFormat.Short;
			// 
			// Label24
			// 
			this.Label24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label24.Location = new System.Drawing.Point(248, 64);
			this.Label24.Name = "Label24";
			this.Label24.Size = new System.Drawing.Size(104, 16);
			this.Label24.Text = "Date Paid";
			// 
			// dtvdDatePaid
			// 
			this.dtvdDatePaid.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.dtvdDatePaid.Location = new System.Drawing.Point(248, 80);
			this.dtvdDatePaid.Name = "dtvdDatePaid";
			this.dtvdDatePaid.Size = new System.Drawing.Size(120, 23);
			this.dtvdDatePaid.TabIndex = 3;
			this.dtvdDatePaid.Format = DateTimePickerFormat.Short;
			// 
			// Label23
			// 
			this.Label23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label23.Location = new System.Drawing.Point(8, 24);
			this.Label23.Name = "Label23";
			this.Label23.Size = new System.Drawing.Size(104, 16);
			this.Label23.Text = "Vehicle Cost";
			// 
			// txtvdVehicleCost
			// 
			this.txtvdVehicleCost.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdVehicleCost.Location = new System.Drawing.Point(8, 44);
			this.txtvdVehicleCost.Name = "txtvdVehicleCost";
			this.txtvdVehicleCost.Size = new System.Drawing.Size(112, 22);
			this.txtvdVehicleCost.TabIndex = 0;
			this.txtvdVehicleCost.ReadOnly = true;
			// 
			// Label22
			// 
			this.Label22.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label22.Location = new System.Drawing.Point(128, 24);
			this.Label22.Name = "Label22";
			this.Label22.Size = new System.Drawing.Size(104, 16);
			this.Label22.Text = "RO Totals";
			// 
			// txtvdROTotals
			// 
			this.txtvdROTotals.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdROTotals.Location = new System.Drawing.Point(128, 44);
			this.txtvdROTotals.Name = "txtvdROTotals";
			this.txtvdROTotals.Size = new System.Drawing.Size(112, 22);
			this.txtvdROTotals.TabIndex = 1;
			this.txtvdROTotals.ReadOnly = true;
			// 
			// Label21
			// 
			this.Label21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label21.Location = new System.Drawing.Point(248, 24);
			this.Label21.Name = "Label21";
			this.Label21.Size = new System.Drawing.Size(104, 16);
			this.Label21.Text = "Total Cost";
			// 
			// txtvdTotalCost
			// 
			this.txtvdTotalCost.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdTotalCost.Location = new System.Drawing.Point(248, 44);
			this.txtvdTotalCost.Name = "txtvdTotalCost";
			this.txtvdTotalCost.Size = new System.Drawing.Size(112, 22);
			this.txtvdTotalCost.TabIndex = 2;
			this.txtvdTotalCost.ReadOnly = true;
			// 
			// Label29
			// 
			this.Label29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label29.Location = new System.Drawing.Point(8, 24);
			this.Label29.Name = "Label29";
			this.Label29.Size = new System.Drawing.Size(80, 16);
			this.Label29.Text = "Date In";
			// 
			// dtvdDateIn
			// 
			this.dtvdDateIn.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.dtvdDateIn.Location = new System.Drawing.Point(8, 40);
			this.dtvdDateIn.Name = "dtvdDateIn";
			this.dtvdDateIn.Size = new System.Drawing.Size(98, 23);
			this.dtvdDateIn.TabIndex = 0;
			this.dtvdDateIn.Format = DateTimePickerFormat.Short;
			// 
			// Label28
			// 
			this.Label28.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label28.Location = new System.Drawing.Point(112, 24);
			this.Label28.Name = "Label28";
			this.Label28.Size = new System.Drawing.Size(40, 16);
			this.Label28.Text = "Age";
			// 
			// txtvdAge
			// 
			this.txtvdAge.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdAge.Location = new System.Drawing.Point(112, 40);
			this.txtvdAge.Name = "txtvdAge";
			this.txtvdAge.Size = new System.Drawing.Size(40, 23);
			this.txtvdAge.TabIndex = 1;
			this.txtvdAge.Text = "0";
			// 
			// Label27
			// 
			this.Label27.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label27.Location = new System.Drawing.Point(160, 24);
			this.Label27.Name = "Label27";
			this.Label27.Size = new System.Drawing.Size(120, 16);
			this.Label27.Text = "State Registered";
			// 
			// cboState
			// 
			this.cboState.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboState.Location = new System.Drawing.Point(158, 40);
			this.cboState.Name = "cboState";
			this.cboState.Size = new System.Drawing.Size(122, 24);
			this.cboState.TabIndex = 2;
			this.cboState.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboState_InitializeLayout);
			// 
			// Label31
			// 
			this.Label31.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label31.Location = new System.Drawing.Point(288, 24);
			this.Label31.Name = "Label31";
			this.Label31.Size = new System.Drawing.Size(88, 16);
			this.Label31.Text = "Exp Date";
			// 
			// dtvdExpDate
			// 
			this.dtvdExpDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.dtvdExpDate.Location = new System.Drawing.Point(286, 40);
			this.dtvdExpDate.Name = "dtvdExpDate";
			this.dtvdExpDate.Size = new System.Drawing.Size(98, 23);
			this.dtvdExpDate.TabIndex = 3;
			this.dtvdExpDate.Format = DateTimePickerFormat.Short;
			// 
			// Label32
			// 
			this.Label32.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label32.Location = new System.Drawing.Point(8, 24);
			this.Label32.Name = "Label32";
			this.Label32.Size = new System.Drawing.Size(104, 16);
			this.Label32.Text = "Mileage Out";
			// 
			// txtvdMileageOut
			// 
			this.txtvdMileageOut.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdMileageOut.Location = new System.Drawing.Point(8, 40);
			this.txtvdMileageOut.Name = "txtvdMileageOut";
			this.txtvdMileageOut.Size = new System.Drawing.Size(112, 23);
			this.txtvdMileageOut.TabIndex = 0;
			this.txtvdMileageOut.Text = "0";
			// 
			// Label30
			// 
			this.Label30.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label30.Location = new System.Drawing.Point(248, 24);
			this.Label30.Name = "Label30";
			this.Label30.Size = new System.Drawing.Size(104, 16);
			this.Label30.Text = "ROS #";
			// 
			// txtvdROS
			// 
			this.txtvdROS.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.txtvdROS.Location = new System.Drawing.Point(248, 40);
			this.txtvdROS.Name = "txtvdROS";
			this.txtvdROS.Size = new System.Drawing.Size(112, 23);
			this.txtvdROS.TabIndex = 1;
			this.txtvdROS.Text = "0";
			// 
			// Label34
			// 
			this.Label34.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label34.Location = new System.Drawing.Point(8, 16);
			this.Label34.Name = "Label34";
			this.Label34.Size = new System.Drawing.Size(136, 16);
			this.Label34.Text = "Title In?";
			// 
			// cboTitleIn
			// 
			this.cboTitleIn.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboTitleIn.Location = new System.Drawing.Point(8, 32);
			this.cboTitleIn.Name = "cboTitleIn";
			this.cboTitleIn.Size = new System.Drawing.Size(184, 24);
			this.cboTitleIn.TabIndex = 0;
			this.cboTitleIn.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboTitleIn_InitializeLayout);
			// 
			// Label35
			// 
			this.Label35.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label35.Location = new System.Drawing.Point(200, 16);
			this.Label35.Name = "Label35";
			this.Label35.Size = new System.Drawing.Size(136, 16);
			this.Label35.Text = "How Paid";
			// 
			// cboHowPaid
			// 
			this.cboHowPaid.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboHowPaid.Location = new System.Drawing.Point(200, 32);
			this.cboHowPaid.Name = "cboHowPaid";
			this.cboHowPaid.Size = new System.Drawing.Size(184, 24);
			this.cboHowPaid.TabIndex = 1;
			this.cboHowPaid.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboHowPaid_InitializeLayout);
			// 
			// Label36
			// 
			this.Label36.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label36.Location = new System.Drawing.Point(392, 16);
			this.Label36.Name = "Label36";
			this.Label36.Size = new System.Drawing.Size(136, 16);
			this.Label36.Text = "Other Location";
			// 
			// cboOtherLocation
			// 
			this.cboOtherLocation.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboOtherLocation.Location = new System.Drawing.Point(392, 32);
			this.cboOtherLocation.Name = "cboOtherLocation";
			this.cboOtherLocation.Size = new System.Drawing.Size(184, 24);
			this.cboOtherLocation.TabIndex = 2;
			this.cboOtherLocation.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboOtherLocation_InitializeLayout);
			// 
			// Label37
			// 
			this.Label37.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label37.Location = new System.Drawing.Point(584, 16);
			this.Label37.Name = "Label37";
			this.Label37.Size = new System.Drawing.Size(136, 16);
			this.Label37.Text = "Other Dealer";
			// 
			// cboOtherDealer
			// 
			this.cboOtherDealer.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboOtherDealer.Location = new System.Drawing.Point(584, 32);
			this.cboOtherDealer.Name = "cboOtherDealer";
			this.cboOtherDealer.Size = new System.Drawing.Size(184, 24);
			this.cboOtherDealer.TabIndex = 3;
			this.cboOtherDealer.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboOtherDealer_InitializeLayout);
			// 
			// Label38
			// 
			this.Label38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label38.Location = new System.Drawing.Point(8, 60);
			this.Label38.Name = "Label38";
			this.Label38.Size = new System.Drawing.Size(136, 16);
			this.Label38.Text = "Recon Description";
			// 
			// cboReconDesc
			// 
			this.cboReconDesc.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboReconDesc.Location = new System.Drawing.Point(8, 76);
			this.cboReconDesc.Name = "cboReconDesc";
			this.cboReconDesc.Size = new System.Drawing.Size(184, 24);
			this.cboReconDesc.TabIndex = 4;
			this.cboReconDesc.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboReconDesc_InitializeLayout);
			// 
			// Label39
			// 
			this.Label39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label39.Location = new System.Drawing.Point(200, 60);
			this.Label39.Name = "Label39";
			this.Label39.Size = new System.Drawing.Size(136, 16);
			this.Label39.Text = "Recon Supplier";
			// 
			// cboReconSupplier
			// 
			this.cboReconSupplier.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboReconSupplier.Location = new System.Drawing.Point(200, 76);
			this.cboReconSupplier.Name = "cboReconSupplier";
			this.cboReconSupplier.Size = new System.Drawing.Size(184, 24);
			this.cboReconSupplier.TabIndex = 5;
			this.cboReconSupplier.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboReconSupplier_InitializeLayout);
			// 
			// Label40
			// 
			this.Label40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
			this.Label40.Location = new System.Drawing.Point(392, 60);
			this.Label40.Name = "Label40";
			this.Label40.Size = new System.Drawing.Size(136, 16);
			this.Label40.Text = "Recon Payment Method";
			// 
			// cboReconPayMethod
			// 
			this.cboReconPayMethod.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F);
			this.cboReconPayMethod.Location = new System.Drawing.Point(392, 76);
			this.cboReconPayMethod.Name = "cboReconPayMethod";
			this.cboReconPayMethod.Size = new System.Drawing.Size(184, 24);
			this.cboReconPayMethod.TabIndex = 6;
			this.cboReconPayMethod.InitializeLayout += new Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(this.cboReconPayMethod_InitializeLayout);
			// 
			// cmdSave
			// 
			this.cmdSave.Cursor = Cursors.Hand;
			this.cmdSave.FlatStyle = FlatStyle.Popup;
			this.cmdSave.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline);
			this.cmdSave.ForeColor = System.Drawing.Color.Blue;
			this.cmdSave.Image = global::TELTETOR.Properties.Resources.folder_edit;
			this.cmdSave.Location = new System.Drawing.Point(8, 8);
			this.cmdSave.Name = "cmdSave";
			this.cmdSave.Size = new System.Drawing.Size(184, 56);
			this.cmdSave.TabIndex = 0;
			this.cmdSave.Text = "Save Vehicle";
			this.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdSave.TextImageRelation = TextImageRelation.ImageBeforeText;
			this.cmdSave.Click += new System.EventHandler(this.cmdSave_Click);
			// 
			// cmdPrint
			// 
			this.cmdPrint.Cursor = Cursors.Hand;
			this.cmdPrint.FlatStyle = FlatStyle.Popup;
			this.cmdPrint.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline);
			this.cmdPrint.ForeColor = System.Drawing.Color.Blue;
			this.cmdPrint.Image = global::TELTETOR.Properties.Resources.Printer;
			this.cmdPrint.Location = new System.Drawing.Point(216, 8);
			this.cmdPrint.Name = "cmdPrint";
			this.cmdPrint.Size = new System.Drawing.Size(184, 56);
			this.cmdPrint.TabIndex = 1;
			this.cmdPrint.Text = "Print Vehicle";
			this.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdPrint.TextImageRelation = TextImageRelation.ImageBeforeText;
			this.cmdPrint.Click += new System.EventHandler(this.cmdPrint_Click);
			// 
			// cmdCancel
			// 
			this.cmdCancel.Cursor = Cursors.Hand;
			this.cmdCancel.FlatStyle = FlatStyle.Popup;
			this.cmdCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline);
			this.cmdCancel.ForeColor = System.Drawing.Color.Blue;
			this.cmdCancel.Image = global::TELTETOR.Properties.Resources.Log_Off;
			this.cmdCancel.Location = new System.Drawing.Point(600, 8);
			this.cmdCancel.Name = "cmdCancel";
			this.cmdCancel.Size = new System.Drawing.Size(184, 56);
			this.cmdCancel.TabIndex = 2;
			this.cmdCancel.Text = "Close Vehicle";
			this.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdCancel.TextImageRelation = TextImageRelation.ImageBeforeText;
			this.cmdCancel.Click += new System.EventHandler(this.cmdCancel_Click);
			// 
			// frmVehicle
			// 
			this.ClientSize = new System.Drawing.Size(800, 760);
			this.Controls.Add(this.npVehDetails);
			this.Name = "frmVehicle";
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "Vehicle Details";
			((System.ComponentModel.ISupportInitialize)(this.cboVehType)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboInvType)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboNewUsed)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboMake)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboCylinders)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboModel)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboTransMission)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboBodyStyle)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboFuelType)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboColor)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboTrimColor)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdRetailBook)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvbWholeSaleBook)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdMSRP)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdAskingPrice)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdWebRetailPrice)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdWebWholesale)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboVehSource)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.txtvdPurchaseAmount)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboState)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboTitleIn)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboHowPaid)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboOtherLocation)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboOtherDealer)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboReconDesc)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboReconSupplier)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboReconPayMethod)).EndInit();
			this.GroupBox16.ResumeLayout(false);
			this.GroupBox16.PerformLayout();
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			this.GroupBox2.ResumeLayout(false);
			this.GroupBox2.PerformLayout();
			this.GroupBox3.ResumeLayout(false);
			this.GroupBox3.PerformLayout();
			this.GroupBox5.ResumeLayout(false);
			this.GroupBox5.PerformLayout();
			this.GroupBox4.ResumeLayout(false);
			this.GroupBox4.PerformLayout();
			this.GroupBox6.ResumeLayout(false);
			this.GroupBox6.PerformLayout();
			this.GroupBox7.ResumeLayout(false);
			this.GroupBox7.PerformLayout();
			this.GroupBox8.ResumeLayout(false);
			this.GroupBox8.PerformLayout();
			this.Panel2.ResumeLayout(false);
			this.Panel1.ResumeLayout(false);
			this.npVehDetails.ResumeLayout(false);
			this.ResumeLayout(false);
		}
		#endregion
	}
}
