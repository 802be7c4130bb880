Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Microsoft.Win32
Imports Infragistics.Shared
Imports Infragistics.Win
Partial Public Class frmVehDetails
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.cbovdNewUsed = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdInventoryType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdVehicleType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtvdStockNumber = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtvdROS = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtvdMileageOut = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cbovdStateRegistered = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dtvdExpDate = New System.Windows.Forms.DateTimePicker
        Me.dtvdDateIn = New System.Windows.Forms.DateTimePicker
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtvdAge = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtvdTotalCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdROTotals = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdVehicleCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtvdWebWholesale = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdWebRetailPrice = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdAskingPrice = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtvdMSRP = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvbWholeSaleBook = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdRetailBook = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtvdMileageIn = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cbovdFuelType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovbTransmission = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdCylinders = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdTrimColor = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdColor = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdBodyStyle = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdModel = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdMake = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmdVinNumber = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtvdDriveTrain = New System.Windows.Forms.TextBox
        Me.txtvdEngine = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtvdLicPlateNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtvdYear = New System.Windows.Forms.TextBox
        Me.txtvdVIN = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtvdPurchaseAmount = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cbovdVehicleSource = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dtvdDatePaid = New System.Windows.Forms.DateTimePicker
        Me.dtvdDateDue = New System.Windows.Forms.DateTimePicker
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ugAccessories = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtvdDealerpack = New System.Windows.Forms.TextBox
        Me.cbovdDealersBuyer = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdLocation = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.cbovdTitleIn = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dtvdDateTitleIn = New System.Windows.Forms.DateTimePicker
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtvdTitleNumber = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.cbovdHowPaid = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dtvdPaymentDatePaid = New System.Windows.Forms.DateTimePicker
        Me.chkvdMileageExceeds = New System.Windows.Forms.CheckBox
        Me.chkvdNotActMileage = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtvdFloorAmount = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.dtvdFloorDatePaid = New System.Windows.Forms.DateTimePicker
        Me.dtvdFloorDateDue = New System.Windows.Forms.DateTimePicker
        Me.dtvdDateFloored = New System.Windows.Forms.DateTimePicker
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtvdTireWasteFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdWeightFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtvdLicenseFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtvdIgnitionKeyNumber = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtvdTires = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtvdLienContactPhone = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtvdLienHolder = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lvRecon = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.txtReconID = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtvdReconCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cbovdReconPayMethod = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdReconSupplier = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cbovdReconDesc = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dtvdReconDatePaid = New System.Windows.Forms.DateTimePicker
        Me.cmdReconPrint = New System.Windows.Forms.Button
        Me.cmdReconDelete = New System.Windows.Forms.Button
        Me.cmdReconAdd = New System.Windows.Forms.Button
        Me.cmdReconEdit = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtvdReconCheckNumber = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtvdReconInvNumber = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.utpPictures = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.pbVehImage = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmdImageDesc = New System.Windows.Forms.Button
        Me.cmdDeleteImage = New System.Windows.Forms.Button
        Me.cmdAddImage = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lvThumbnails = New System.Windows.Forms.ListView
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtWarrantyParts1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtWarrantyLabor1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtWarrantyDuration1 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtWarrantySysCovered1 = New System.Windows.Forms.TextBox
        Me.cmdWarrantyPlanEditor = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.chkWarrantyService1 = New System.Windows.Forms.CheckBox
        Me.osWarrantyOptions1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.osWarrantyBuyerGuide1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.osWarrantySelect = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.npVehDetails = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.utVehicle = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ofdPicture = New System.Windows.Forms.OpenFileDialog
        Me.ilVehicle = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.cbovdNewUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdInventoryType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdVehicleType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.cbovdStateRegistered, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.txtvdTotalCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdROTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdVehicleCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtvdWebWholesale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdWebRetailPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdAskingPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtvdMSRP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvbWholeSaleBook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdRetailBook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtvdMileageIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdFuelType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovbTransmission, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdCylinders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdTrimColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdBodyStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdModel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdMake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.txtvdPurchaseAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdVehicleSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.ugAccessories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.cbovdDealersBuyer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.cbovdTitleIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.cbovdHowPaid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.txtvdFloorAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.txtvdTireWasteFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdWeightFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvdLicenseFee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.lvRecon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.txtvdReconCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdReconPayMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdReconSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbovdReconDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utpPictures.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.pbVehImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.txtWarrantyParts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarrantyLabor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osWarrantyOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osWarrantyBuyerGuide1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osWarrantySelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npVehDetails.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.utVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utVehicle.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.SuspendLayout()
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox16)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(810, 617)
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.cbovdNewUsed)
        Me.GroupBox16.Controls.Add(Me.cbovdInventoryType)
        Me.GroupBox16.Controls.Add(Me.cbovdVehicleType)
        Me.GroupBox16.Controls.Add(Me.Label63)
        Me.GroupBox16.Controls.Add(Me.Label59)
        Me.GroupBox16.Controls.Add(Me.Label60)
        Me.GroupBox16.Controls.Add(Me.Label62)
        Me.GroupBox16.Controls.Add(Me.txtvdStockNumber)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(776, 72)
        Me.GroupBox16.TabIndex = 7
        Me.GroupBox16.TabStop = False
        Me.cbovdNewUsed.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cbovdNewUsed.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdNewUsed.Cursor = System.Windows.Forms.Cursors.Default
        Appearance34.BackColor = System.Drawing.Color.White
        Me.cbovdNewUsed.DisplayLayout.Appearance = Appearance34
        Me.cbovdNewUsed.DisplayLayout.AutoFitColumns = True
        Me.cbovdNewUsed.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdNewUsed.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdNewUsed.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.cbovdNewUsed.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.cbovdNewUsed.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdNewUsed.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance1.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdNewUsed.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.cbovdNewUsed.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdNewUsed.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance3.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdNewUsed.DisplayLayout.Override.SelectedRowAppearance = Appearance3
        Me.cbovdNewUsed.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdNewUsed.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdNewUsed.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdNewUsed.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdNewUsed.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdNewUsed.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdNewUsed.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdNewUsed.DisplayMember = ""
        Me.cbovdNewUsed.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdNewUsed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdNewUsed.Location = New System.Drawing.Point(472, 36)
        Me.cbovdNewUsed.Name = "cbovdNewUsed"
        Me.cbovdNewUsed.Size = New System.Drawing.Size(148, 22)
        Me.cbovdNewUsed.TabIndex = 3
        Me.cbovdNewUsed.ValueMember = ""
        Me.cbovdInventoryType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cbovdInventoryType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdInventoryType.Cursor = System.Windows.Forms.Cursors.Default
        Appearance6.BackColor = System.Drawing.Color.White
        Me.cbovdInventoryType.DisplayLayout.Appearance = Appearance6
        Me.cbovdInventoryType.DisplayLayout.AutoFitColumns = True
        Me.cbovdInventoryType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdInventoryType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdInventoryType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.cbovdInventoryType.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Me.cbovdInventoryType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdInventoryType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance36.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance36.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 10.0!
        Appearance36.ForeColor = System.Drawing.Color.White
        Appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdInventoryType.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.cbovdInventoryType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance35.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance35.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdInventoryType.DisplayLayout.Override.RowSelectorAppearance = Appearance35
        Appearance38.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance38.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdInventoryType.DisplayLayout.Override.SelectedRowAppearance = Appearance38
        Me.cbovdInventoryType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdInventoryType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdInventoryType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdInventoryType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdInventoryType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdInventoryType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdInventoryType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdInventoryType.DisplayMember = ""
        Me.cbovdInventoryType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdInventoryType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdInventoryType.Location = New System.Drawing.Point(318, 36)
        Me.cbovdInventoryType.Name = "cbovdInventoryType"
        Me.cbovdInventoryType.Size = New System.Drawing.Size(148, 22)
        Me.cbovdInventoryType.TabIndex = 2
        Me.cbovdInventoryType.ValueMember = ""
        Me.cbovdVehicleType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cbovdVehicleType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdVehicleType.Cursor = System.Windows.Forms.Cursors.Default
        Appearance37.BackColor = System.Drawing.Color.White
        Me.cbovdVehicleType.DisplayLayout.Appearance = Appearance37
        Me.cbovdVehicleType.DisplayLayout.AutoFitColumns = True
        Me.cbovdVehicleType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdVehicleType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdVehicleType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Me.cbovdVehicleType.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Me.cbovdVehicleType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdVehicleType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance11.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdVehicleType.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cbovdVehicleType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance14.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdVehicleType.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance13.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdVehicleType.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.cbovdVehicleType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdVehicleType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdVehicleType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdVehicleType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdVehicleType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdVehicleType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdVehicleType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdVehicleType.DisplayMember = ""
        Me.cbovdVehicleType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdVehicleType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdVehicleType.Location = New System.Drawing.Point(164, 37)
        Me.cbovdVehicleType.Name = "cbovdVehicleType"
        Me.cbovdVehicleType.Size = New System.Drawing.Size(148, 22)
        Me.cbovdVehicleType.TabIndex = 1
        Me.cbovdVehicleType.ValueMember = ""
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(472, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(136, 16)
        Me.Label63.TabIndex = 76
        Me.Label63.Text = "New / Used"
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(320, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(136, 16)
        Me.Label59.TabIndex = 74
        Me.Label59.Text = "Inventory Type"
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(168, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(136, 16)
        Me.Label60.TabIndex = 72
        Me.Label60.Text = "Vehicle Type"
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 16)
        Me.Label62.TabIndex = 12
        Me.Label62.Text = "Stock Number"
        Me.txtvdStockNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdStockNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdStockNumber.Location = New System.Drawing.Point(8, 36)
        Me.txtvdStockNumber.Name = "txtvdStockNumber"
        Me.txtvdStockNumber.Size = New System.Drawing.Size(152, 23)
        Me.txtvdStockNumber.TabIndex = 0
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.txtvdROS)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.txtvdMileageOut)
        Me.GroupBox7.Location = New System.Drawing.Point(408, 456)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(248, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 16)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "ROS #"
        Me.txtvdROS.BackColor = System.Drawing.Color.Blue
        Me.txtvdROS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdROS.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtvdROS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdROS.ForeColor = System.Drawing.Color.White
        Me.txtvdROS.Location = New System.Drawing.Point(248, 40)
        Me.txtvdROS.Name = "txtvdROS"
        Me.txtvdROS.Size = New System.Drawing.Size(112, 23)
        Me.txtvdROS.TabIndex = 15
        Me.txtvdROS.Text = "0"
        Me.txtvdROS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 16)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "Mileage Out"
        Me.txtvdMileageOut.BackColor = System.Drawing.Color.Blue
        Me.txtvdMileageOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdMileageOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtvdMileageOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdMileageOut.ForeColor = System.Drawing.Color.White
        Me.txtvdMileageOut.Location = New System.Drawing.Point(8, 40)
        Me.txtvdMileageOut.Name = "txtvdMileageOut"
        Me.txtvdMileageOut.Size = New System.Drawing.Size(112, 23)
        Me.txtvdMileageOut.TabIndex = 11
        Me.txtvdMileageOut.Text = "0"
        Me.txtvdMileageOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.cbovdStateRegistered)
        Me.GroupBox6.Controls.Add(Me.dtvdExpDate)
        Me.GroupBox6.Controls.Add(Me.dtvdDateIn)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.txtvdAge)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 456)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(392, 72)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.cbovdStateRegistered.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdStateRegistered.Cursor = System.Windows.Forms.Cursors.Default
        Appearance18.BackColor = System.Drawing.Color.White
        Me.cbovdStateRegistered.DisplayLayout.Appearance = Appearance18
        Me.cbovdStateRegistered.DisplayLayout.AutoFitColumns = True
        Me.cbovdStateRegistered.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdStateRegistered.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdStateRegistered.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.cbovdStateRegistered.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Me.cbovdStateRegistered.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdStateRegistered.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance20.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 10.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdStateRegistered.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.cbovdStateRegistered.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance19.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdStateRegistered.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance58.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance58.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdStateRegistered.DisplayLayout.Override.SelectedRowAppearance = Appearance58
        Me.cbovdStateRegistered.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdStateRegistered.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdStateRegistered.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdStateRegistered.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdStateRegistered.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdStateRegistered.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdStateRegistered.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdStateRegistered.DisplayMember = ""
        Me.cbovdStateRegistered.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdStateRegistered.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdStateRegistered.Location = New System.Drawing.Point(158, 40)
        Me.cbovdStateRegistered.Name = "cbovdStateRegistered"
        Me.cbovdStateRegistered.Size = New System.Drawing.Size(122, 24)
        Me.cbovdStateRegistered.TabIndex = 2
        Me.cbovdStateRegistered.ValueMember = ""
        Me.dtvdExpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdExpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtvdExpDate.Location = New System.Drawing.Point(286, 41)
        Me.dtvdExpDate.Name = "dtvdExpDate"
        Me.dtvdExpDate.Size = New System.Drawing.Size(93, 23)
        Me.dtvdExpDate.TabIndex = 3
        Me.dtvdDateIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdDateIn.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtvdDateIn.Location = New System.Drawing.Point(8, 40)
        Me.dtvdDateIn.Name = "dtvdDateIn"
        Me.dtvdDateIn.Size = New System.Drawing.Size(98, 23)
        Me.dtvdDateIn.TabIndex = 0
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(288, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 16)
        Me.Label31.TabIndex = 78
        Me.Label31.Text = "Exp Date"
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(160, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 16)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "State Registered"
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(112, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Age"
        Me.txtvdAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdAge.Location = New System.Drawing.Point(112, 40)
        Me.txtvdAge.Name = "txtvdAge"
        Me.txtvdAge.Size = New System.Drawing.Size(40, 23)
        Me.txtvdAge.TabIndex = 1
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 16)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Date In"
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.txtvdTotalCost)
        Me.GroupBox4.Controls.Add(Me.txtvdROTotals)
        Me.GroupBox4.Controls.Add(Me.txtvdVehicleCost)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Location = New System.Drawing.Point(408, 368)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(376, 80)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Appearance46.BackColor = System.Drawing.Color.Blue
        Appearance46.ForeColor = System.Drawing.Color.White
        Me.txtvdTotalCost.Appearance = Appearance46
        Me.txtvdTotalCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdTotalCost.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdTotalCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdTotalCost.Location = New System.Drawing.Point(248, 44)
        Me.txtvdTotalCost.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdTotalCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdTotalCost.Name = "txtvdTotalCost"
        Me.txtvdTotalCost.PromptChar = " "c
        Me.txtvdTotalCost.ReadOnly = True
        Me.txtvdTotalCost.Size = New System.Drawing.Size(112, 22)
        Me.txtvdTotalCost.TabIndex = 20
        Appearance47.BackColor = System.Drawing.Color.Blue
        Appearance47.ForeColor = System.Drawing.Color.White
        Me.txtvdROTotals.Appearance = Appearance47
        Me.txtvdROTotals.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdROTotals.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdROTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdROTotals.Location = New System.Drawing.Point(128, 44)
        Me.txtvdROTotals.Margin = New System.Windows.Forms.Padding(0)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region
End Class
