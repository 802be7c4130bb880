<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ExplorerBarGroup1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim UltraExplorerBarItem2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem5 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ExplorerBarGroup2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem6 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim ExplorerBarGroup3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem7 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem8 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem9 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem10 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem11 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem12 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ExplorerBarGroup4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem13 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem14 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem15 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ExplorerBarGroup5 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem16 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem17 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem18 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem19 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem20 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ExplorerBarGroup6 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem21 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem22 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem23 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim ExplorerBarGroup7 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem24 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem25 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem26 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim ExplorerBarGroup8 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem27 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem28 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem29 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ExplorerBarGroup9 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem30 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem31 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem32 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem33 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem34 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem35 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem36 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem37 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem38 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem39 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem40 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem41 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem42 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem43 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem44 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem45 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ExplorerBarGroup10 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem46 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem47 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem48 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Me.uxNavigation = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitDealershipDirectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewDealToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PendingDealsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompletedDealsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchDealsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickDealToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddInventoryItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WarrantySetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewInquiryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SavedReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetupBureausToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompleteCustomerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendBirthdayCardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendThankYouLettersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomReportDesignerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvailableSystemReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomDesignedReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InterfacesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompanyInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemSecurityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NetworkSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditBureausToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LendersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WarrantyProvidersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DealersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvertisersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReconSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DropDownListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddEditCountiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsuranceCompaniesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarketingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestFormPrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.uxNavigation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxNavigation
        '
        Me.uxNavigation.AcceptsFocus = Infragistics.Win.DefaultableBoolean.[True]
        Me.uxNavigation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxNavigation.Dock = System.Windows.Forms.DockStyle.Left
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        UltraExplorerBarItem1.Settings.AppearancesSmall.Appearance = Appearance1
        UltraExplorerBarItem1.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[True]
        UltraExplorerBarItem1.Text = "New Deal"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        UltraExplorerBarItem2.Settings.AppearancesSmall.Appearance = Appearance2
        UltraExplorerBarItem2.Text = "Pending Deals"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        UltraExplorerBarItem3.Settings.AppearancesSmall.Appearance = Appearance3
        UltraExplorerBarItem3.Text = "Completed Deals"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        UltraExplorerBarItem4.Settings.AppearancesSmall.Appearance = Appearance4
        UltraExplorerBarItem4.Text = "Search Deals"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        UltraExplorerBarItem5.Settings.AppearancesSmall.Appearance = Appearance5
        UltraExplorerBarItem5.Text = "Quick Deal"
        ExplorerBarGroup1.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem1, UltraExplorerBarItem2, UltraExplorerBarItem3, UltraExplorerBarItem4, UltraExplorerBarItem5})
        ExplorerBarGroup1.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup1.Text = "Manage Deals"
        UltraExplorerBarItem6.Text = "Launch BHPH"
        ExplorerBarGroup2.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem6})
        ExplorerBarGroup2.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup2.Text = "BHPH"
        ExplorerBarGroup2.Visible = False
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        UltraExplorerBarItem7.Settings.AppearancesSmall.Appearance = Appearance6
        UltraExplorerBarItem7.Text = "Add Inventory Item"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        UltraExplorerBarItem8.Settings.AppearancesSmall.Appearance = Appearance7
        UltraExplorerBarItem8.Text = "Inventory List"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        UltraExplorerBarItem9.Settings.AppearancesSmall.Appearance = Appearance8
        UltraExplorerBarItem9.Text = "Search Inventory"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        UltraExplorerBarItem10.Settings.AppearancesSmall.Appearance = Appearance9
        UltraExplorerBarItem10.Text = "Inventory Options"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        UltraExplorerBarItem11.Settings.AppearancesSmall.Appearance = Appearance10
        UltraExplorerBarItem11.Text = "Warranty Setup"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        UltraExplorerBarItem12.Settings.AppearancesSmall.Appearance = Appearance11
        UltraExplorerBarItem12.Text = "Buyers Guide"
        UltraExplorerBarItem12.Visible = False
        ExplorerBarGroup3.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem7, UltraExplorerBarItem8, UltraExplorerBarItem9, UltraExplorerBarItem10, UltraExplorerBarItem11, UltraExplorerBarItem12})
        ExplorerBarGroup3.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup3.Text = "Inventory"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        UltraExplorerBarItem13.Settings.AppearancesSmall.Appearance = Appearance12
        UltraExplorerBarItem13.Text = "New Inquiry"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        UltraExplorerBarItem14.Settings.AppearancesSmall.Appearance = Appearance13
        UltraExplorerBarItem14.Text = "Saved Reports"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        UltraExplorerBarItem15.Settings.AppearancesSmall.Appearance = Appearance14
        UltraExplorerBarItem15.Text = "Setup Bureaus"
        ExplorerBarGroup4.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem13, UltraExplorerBarItem14, UltraExplorerBarItem15})
        ExplorerBarGroup4.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup4.Text = "Credit Check"
        ExplorerBarGroup4.Visible = False
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        UltraExplorerBarItem16.Settings.AppearancesSmall.Appearance = Appearance15
        UltraExplorerBarItem16.Text = "Complete Customer List"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        UltraExplorerBarItem17.Settings.AppearancesSmall.Appearance = Appearance16
        UltraExplorerBarItem17.Text = "Find Customer"
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        UltraExplorerBarItem18.Settings.AppearancesSmall.Appearance = Appearance17
        UltraExplorerBarItem18.Text = "Add Customer"
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        UltraExplorerBarItem19.Settings.AppearancesSmall.Appearance = Appearance18
        UltraExplorerBarItem19.Text = "Send Birthday Cards"
        UltraExplorerBarItem19.Visible = False
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        UltraExplorerBarItem20.Settings.AppearancesSmall.Appearance = Appearance19
        UltraExplorerBarItem20.Text = "Send Thank You Letters"
        UltraExplorerBarItem20.Visible = False
        ExplorerBarGroup5.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem16, UltraExplorerBarItem17, UltraExplorerBarItem18, UltraExplorerBarItem19, UltraExplorerBarItem20})
        ExplorerBarGroup5.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup5.Text = "Customers"
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        UltraExplorerBarItem21.Settings.AppearancesSmall.Appearance = Appearance20
        UltraExplorerBarItem21.Text = "Custom Report Designer"
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        UltraExplorerBarItem22.Settings.AppearancesSmall.Appearance = Appearance21
        UltraExplorerBarItem22.Text = "Available System Reports"
        UltraExplorerBarItem23.Text = "Custom Designed Reports"
        ExplorerBarGroup6.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem21, UltraExplorerBarItem22, UltraExplorerBarItem23})
        ExplorerBarGroup6.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup6.Text = "Reporting"
        ExplorerBarGroup7.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem24, UltraExplorerBarItem25, UltraExplorerBarItem26})
        ExplorerBarGroup7.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup7.Text = "Vehicle Booking"
        ExplorerBarGroup7.Visible = False
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        UltraExplorerBarItem27.Settings.AppearancesSmall.Appearance = Appearance22
        UltraExplorerBarItem27.Text = "View Online Inventory"
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        UltraExplorerBarItem28.Settings.AppearancesSmall.Appearance = Appearance23
        UltraExplorerBarItem28.Text = "Upload Inventory"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        UltraExplorerBarItem29.Settings.AppearancesSmall.Appearance = Appearance24
        UltraExplorerBarItem29.Text = "Web Browser"
        ExplorerBarGroup8.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem27, UltraExplorerBarItem28, UltraExplorerBarItem29})
        ExplorerBarGroup8.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup8.Text = "Web Manager"
        ExplorerBarGroup8.Visible = False
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        UltraExplorerBarItem30.Settings.AppearancesSmall.Appearance = Appearance25
        UltraExplorerBarItem30.Text = "Company Info"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        UltraExplorerBarItem31.Settings.AppearancesSmall.Appearance = Appearance26
        UltraExplorerBarItem31.Text = "System Defaults"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        UltraExplorerBarItem32.Settings.AppearancesSmall.Appearance = Appearance27
        UltraExplorerBarItem32.Text = "System Security"
        UltraExplorerBarItem32.Visible = False
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        UltraExplorerBarItem33.Settings.AppearancesSmall.Appearance = Appearance28
        UltraExplorerBarItem33.Text = "Network Setup"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        UltraExplorerBarItem34.Settings.AppearancesSmall.Appearance = Appearance29
        UltraExplorerBarItem34.Text = "Credit Bureaus"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        UltraExplorerBarItem35.Settings.AppearancesSmall.Appearance = Appearance30
        UltraExplorerBarItem35.Text = "Employee's"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        UltraExplorerBarItem36.Settings.AppearancesSmall.Appearance = Appearance31
        UltraExplorerBarItem36.Text = "Lenders"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        UltraExplorerBarItem37.Settings.AppearancesSmall.Appearance = Appearance32
        UltraExplorerBarItem37.Text = "Warranty Providers"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        UltraExplorerBarItem38.Settings.AppearancesSmall.Appearance = Appearance33
        UltraExplorerBarItem38.Text = "Dealers"
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        UltraExplorerBarItem39.Settings.AppearancesSmall.Appearance = Appearance34
        UltraExplorerBarItem39.Text = "Advertisers"
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        UltraExplorerBarItem40.Settings.AppearancesSmall.Appearance = Appearance35
        UltraExplorerBarItem40.Text = "Recon Suppliers"
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        UltraExplorerBarItem41.Settings.AppearancesSmall.Appearance = Appearance36
        UltraExplorerBarItem41.Text = "Vendors"
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        UltraExplorerBarItem42.Settings.AppearancesSmall.Appearance = Appearance37
        UltraExplorerBarItem42.Text = "Other Contacts"
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        UltraExplorerBarItem43.Settings.AppearancesSmall.Appearance = Appearance38
        UltraExplorerBarItem43.Text = "Drop Down Lists"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        UltraExplorerBarItem44.Settings.AppearancesSmall.Appearance = Appearance39
        UltraExplorerBarItem44.Text = "Add / Edit Counties"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        UltraExplorerBarItem45.Settings.AppearancesSmall.Appearance = Appearance40
        UltraExplorerBarItem45.Text = "Insurance Companies"
        ExplorerBarGroup9.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem30, UltraExplorerBarItem31, UltraExplorerBarItem32, UltraExplorerBarItem33, UltraExplorerBarItem34, UltraExplorerBarItem35, UltraExplorerBarItem36, UltraExplorerBarItem37, UltraExplorerBarItem38, UltraExplorerBarItem39, UltraExplorerBarItem40, UltraExplorerBarItem41, UltraExplorerBarItem42, UltraExplorerBarItem43, UltraExplorerBarItem44, UltraExplorerBarItem45})
        ExplorerBarGroup9.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup9.Text = "System Setup / Options"
        UltraExplorerBarItem46.Text = "Send Birthday Cards"
        UltraExplorerBarItem47.Text = "Send Thank You Letters"
        UltraExplorerBarItem48.Text = "Car Anniversary"
        ExplorerBarGroup10.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem46, UltraExplorerBarItem47, UltraExplorerBarItem48})
        ExplorerBarGroup10.Settings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        ExplorerBarGroup10.Text = "Marketing"
        ExplorerBarGroup10.Visible = False
        Me.uxNavigation.Groups.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup() {ExplorerBarGroup1, ExplorerBarGroup2, ExplorerBarGroup3, ExplorerBarGroup4, ExplorerBarGroup5, ExplorerBarGroup6, ExplorerBarGroup7, ExplorerBarGroup8, ExplorerBarGroup9, ExplorerBarGroup10})
        Me.uxNavigation.GroupSettings.AllowDrag = Infragistics.Win.DefaultableBoolean.[False]
        Me.uxNavigation.GroupSettings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        Me.uxNavigation.GroupSettings.AllowItemDrop = Infragistics.Win.DefaultableBoolean.[False]
        Me.uxNavigation.GroupSettings.NavigationAllowHide = Infragistics.Win.DefaultableBoolean.[False]
        Me.uxNavigation.GroupSettings.Style = Infragistics.Win.UltraWinExplorerBar.GroupStyle.Outlook
        Me.uxNavigation.ItemSettings.AllowDragCopy = Infragistics.Win.UltraWinExplorerBar.ItemDragStyle.None
        Me.uxNavigation.ItemSettings.AllowDragMove = Infragistics.Win.UltraWinExplorerBar.ItemDragStyle.None
        Me.uxNavigation.ItemSettings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        Me.uxNavigation.Location = New System.Drawing.Point(0, 0)
        Me.uxNavigation.Name = "uxNavigation"
        Me.uxNavigation.NavigationAllowGroupReorder = False
        Me.uxNavigation.Size = New System.Drawing.Size(144, 573)
        Me.uxNavigation.Style = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarStyle.OutlookNavigationPane
        Me.uxNavigation.TabIndex = 3
        Me.uxNavigation.ViewStyle = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarViewStyle.Office2003
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SalesToolStripMenuItem, Me.InventoryToolStripMenuItem, Me.AccountingToolStripMenuItem, Me.CreditCheckToolStripMenuItem, Me.CustomersToolStripMenuItem, Me.ReportingToolStripMenuItem, Me.InterfacesToolStripMenuItem, Me.WebOptionsToolStripMenuItem, Me.SystemSetupToolStripMenuItem, Me.MarketingToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitDealershipDirectorToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitDealershipDirectorToolStripMenuItem
        '
        Me.ExitDealershipDirectorToolStripMenuItem.Name = "ExitDealershipDirectorToolStripMenuItem"
        Me.ExitDealershipDirectorToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ExitDealershipDirectorToolStripMenuItem.Text = "Exit Dealership Director"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewDealToolStripMenuItem, Me.PendingDealsToolStripMenuItem, Me.CompletedDealsToolStripMenuItem, Me.SearchDealsToolStripMenuItem, Me.QuickDealToolStripMenuItem})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.SalesToolStripMenuItem.Text = "Sales"
        '
        'NewDealToolStripMenuItem
        '
        Me.NewDealToolStripMenuItem.Name = "NewDealToolStripMenuItem"
        Me.NewDealToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.NewDealToolStripMenuItem.Text = "New Deal"
        '
        'PendingDealsToolStripMenuItem
        '
        Me.PendingDealsToolStripMenuItem.Name = "PendingDealsToolStripMenuItem"
        Me.PendingDealsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.PendingDealsToolStripMenuItem.Text = "Pending Deals"
        '
        'CompletedDealsToolStripMenuItem
        '
        Me.CompletedDealsToolStripMenuItem.Name = "CompletedDealsToolStripMenuItem"
        Me.CompletedDealsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CompletedDealsToolStripMenuItem.Text = "Completed Deals"
        '
        'SearchDealsToolStripMenuItem
        '
        Me.SearchDealsToolStripMenuItem.Name = "SearchDealsToolStripMenuItem"
        Me.SearchDealsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SearchDealsToolStripMenuItem.Text = "Search Deals"
        '
        'QuickDealToolStripMenuItem
        '
        Me.QuickDealToolStripMenuItem.Name = "QuickDealToolStripMenuItem"
        Me.QuickDealToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.QuickDealToolStripMenuItem.Text = "Quick Deal"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddInventoryItemToolStripMenuItem, Me.InventoryListToolStripMenuItem, Me.SearchInventoryToolStripMenuItem, Me.InventoryOptionsToolStripMenuItem, Me.WarrantySetupToolStripMenuItem, Me.BuyersGuideToolStripMenuItem})
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.InventoryToolStripMenuItem.Text = "Inventory"
        '
        'AddInventoryItemToolStripMenuItem
        '
        Me.AddInventoryItemToolStripMenuItem.Name = "AddInventoryItemToolStripMenuItem"
        Me.AddInventoryItemToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AddInventoryItemToolStripMenuItem.Text = "Add Inventory Item"
        '
        'InventoryListToolStripMenuItem
        '
        Me.InventoryListToolStripMenuItem.Name = "InventoryListToolStripMenuItem"
        Me.InventoryListToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InventoryListToolStripMenuItem.Text = "Inventory List"
        '
        'SearchInventoryToolStripMenuItem
        '
        Me.SearchInventoryToolStripMenuItem.Name = "SearchInventoryToolStripMenuItem"
        Me.SearchInventoryToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SearchInventoryToolStripMenuItem.Text = "Search Inventory"
        '
        'InventoryOptionsToolStripMenuItem
        '
        Me.InventoryOptionsToolStripMenuItem.Name = "InventoryOptionsToolStripMenuItem"
        Me.InventoryOptionsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InventoryOptionsToolStripMenuItem.Text = "Inventory Options"
        '
        'WarrantySetupToolStripMenuItem
        '
        Me.WarrantySetupToolStripMenuItem.Name = "WarrantySetupToolStripMenuItem"
        Me.WarrantySetupToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WarrantySetupToolStripMenuItem.Text = "Warranty Setup"
        '
        'BuyersGuideToolStripMenuItem
        '
        Me.BuyersGuideToolStripMenuItem.Name = "BuyersGuideToolStripMenuItem"
        Me.BuyersGuideToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BuyersGuideToolStripMenuItem.Text = "Buyers guide"
        Me.BuyersGuideToolStripMenuItem.Visible = False
        '
        'AccountingToolStripMenuItem
        '
        Me.AccountingToolStripMenuItem.Name = "AccountingToolStripMenuItem"
        Me.AccountingToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.AccountingToolStripMenuItem.Text = "Accounting"
        Me.AccountingToolStripMenuItem.Visible = False
        '
        'CreditCheckToolStripMenuItem
        '
        Me.CreditCheckToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewInquiryToolStripMenuItem, Me.SavedReportsToolStripMenuItem, Me.SetupBureausToolStripMenuItem})
        Me.CreditCheckToolStripMenuItem.Name = "CreditCheckToolStripMenuItem"
        Me.CreditCheckToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.CreditCheckToolStripMenuItem.Text = "Credit Check"
        Me.CreditCheckToolStripMenuItem.Visible = False
        '
        'NewInquiryToolStripMenuItem
        '
        Me.NewInquiryToolStripMenuItem.Name = "NewInquiryToolStripMenuItem"
        Me.NewInquiryToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.NewInquiryToolStripMenuItem.Text = "New Inquiry"
        '
        'SavedReportsToolStripMenuItem
        '
        Me.SavedReportsToolStripMenuItem.Name = "SavedReportsToolStripMenuItem"
        Me.SavedReportsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SavedReportsToolStripMenuItem.Text = "Saved Reports"
        '
        'SetupBureausToolStripMenuItem
        '
        Me.SetupBureausToolStripMenuItem.Name = "SetupBureausToolStripMenuItem"
        Me.SetupBureausToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SetupBureausToolStripMenuItem.Text = "Setup Bureaus"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompleteCustomerListToolStripMenuItem, Me.FindCustomerToolStripMenuItem, Me.SendBirthdayCardsToolStripMenuItem, Me.SendThankYouLettersToolStripMenuItem})
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.CustomersToolStripMenuItem.Text = "Customers"
        '
        'CompleteCustomerListToolStripMenuItem
        '
        Me.CompleteCustomerListToolStripMenuItem.Name = "CompleteCustomerListToolStripMenuItem"
        Me.CompleteCustomerListToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CompleteCustomerListToolStripMenuItem.Text = "Complete Customer List"
        '
        'FindCustomerToolStripMenuItem
        '
        Me.FindCustomerToolStripMenuItem.Name = "FindCustomerToolStripMenuItem"
        Me.FindCustomerToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FindCustomerToolStripMenuItem.Text = "Find Customer"
        '
        'SendBirthdayCardsToolStripMenuItem
        '
        Me.SendBirthdayCardsToolStripMenuItem.Name = "SendBirthdayCardsToolStripMenuItem"
        Me.SendBirthdayCardsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SendBirthdayCardsToolStripMenuItem.Text = "Send Birthday Cards"
        Me.SendBirthdayCardsToolStripMenuItem.Visible = False
        '
        'SendThankYouLettersToolStripMenuItem
        '
        Me.SendThankYouLettersToolStripMenuItem.Name = "SendThankYouLettersToolStripMenuItem"
        Me.SendThankYouLettersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SendThankYouLettersToolStripMenuItem.Text = "Send Thank You Letters"
        Me.SendThankYouLettersToolStripMenuItem.Visible = False
        '
        'ReportingToolStripMenuItem
        '
        Me.ReportingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomReportDesignerToolStripMenuItem, Me.AvailableSystemReportsToolStripMenuItem, Me.CustomDesignedReportsToolStripMenuItem})
        Me.ReportingToolStripMenuItem.Name = "ReportingToolStripMenuItem"
        Me.ReportingToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ReportingToolStripMenuItem.Text = "Reporting"
        '
        'CustomReportDesignerToolStripMenuItem
        '
        Me.CustomReportDesignerToolStripMenuItem.Name = "CustomReportDesignerToolStripMenuItem"
        Me.CustomReportDesignerToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CustomReportDesignerToolStripMenuItem.Text = "Custom Report Designer"
        '
        'AvailableSystemReportsToolStripMenuItem
        '
        Me.AvailableSystemReportsToolStripMenuItem.Name = "AvailableSystemReportsToolStripMenuItem"
        Me.AvailableSystemReportsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AvailableSystemReportsToolStripMenuItem.Text = "Available System Reports"
        '
        'CustomDesignedReportsToolStripMenuItem
        '
        Me.CustomDesignedReportsToolStripMenuItem.Name = "CustomDesignedReportsToolStripMenuItem"
        Me.CustomDesignedReportsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CustomDesignedReportsToolStripMenuItem.Text = "Custom Designed Reports"
        Me.CustomDesignedReportsToolStripMenuItem.Visible = False
        '
        'InterfacesToolStripMenuItem
        '
        Me.InterfacesToolStripMenuItem.Name = "InterfacesToolStripMenuItem"
        Me.InterfacesToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.InterfacesToolStripMenuItem.Text = "Interfaces"
        Me.InterfacesToolStripMenuItem.Visible = False
        '
        'WebOptionsToolStripMenuItem
        '
        Me.WebOptionsToolStripMenuItem.Name = "WebOptionsToolStripMenuItem"
        Me.WebOptionsToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.WebOptionsToolStripMenuItem.Text = "Web Options"
        Me.WebOptionsToolStripMenuItem.Visible = False
        '
        'SystemSetupToolStripMenuItem
        '
        Me.SystemSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyInformationToolStripMenuItem, Me.SystemDefaultsToolStripMenuItem, Me.SystemSecurityToolStripMenuItem, Me.NetworkSetupToolStripMenuItem, Me.CreditBureausToolStripMenuItem, Me.EmployeesToolStripMenuItem, Me.LendersToolStripMenuItem, Me.WarrantyProvidersToolStripMenuItem, Me.DealersToolStripMenuItem, Me.AdvertisersToolStripMenuItem, Me.ReconSuppliersToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.OtherContactsToolStripMenuItem, Me.DropDownListsToolStripMenuItem, Me.AddEditCountiesToolStripMenuItem, Me.InsuranceCompaniesToolStripMenuItem})
        Me.SystemSetupToolStripMenuItem.Name = "SystemSetupToolStripMenuItem"
        Me.SystemSetupToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.SystemSetupToolStripMenuItem.Text = "System Setup"
        '
        'CompanyInformationToolStripMenuItem
        '
        Me.CompanyInformationToolStripMenuItem.Name = "CompanyInformationToolStripMenuItem"
        Me.CompanyInformationToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CompanyInformationToolStripMenuItem.Text = "Company Information"
        '
        'SystemDefaultsToolStripMenuItem
        '
        Me.SystemDefaultsToolStripMenuItem.Name = "SystemDefaultsToolStripMenuItem"
        Me.SystemDefaultsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SystemDefaultsToolStripMenuItem.Text = "System Defaults"
        Me.SystemDefaultsToolStripMenuItem.Visible = False
        '
        'SystemSecurityToolStripMenuItem
        '
        Me.SystemSecurityToolStripMenuItem.Name = "SystemSecurityToolStripMenuItem"
        Me.SystemSecurityToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SystemSecurityToolStripMenuItem.Text = "System Security"
        Me.SystemSecurityToolStripMenuItem.Visible = False
        '
        'NetworkSetupToolStripMenuItem
        '
        Me.NetworkSetupToolStripMenuItem.Name = "NetworkSetupToolStripMenuItem"
        Me.NetworkSetupToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.NetworkSetupToolStripMenuItem.Text = "Network Setup"
        Me.NetworkSetupToolStripMenuItem.Visible = False
        '
        'CreditBureausToolStripMenuItem
        '
        Me.CreditBureausToolStripMenuItem.Name = "CreditBureausToolStripMenuItem"
        Me.CreditBureausToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CreditBureausToolStripMenuItem.Text = "Credit Bureaus"
        Me.CreditBureausToolStripMenuItem.Visible = False
        '
        'EmployeesToolStripMenuItem
        '
        Me.EmployeesToolStripMenuItem.Name = "EmployeesToolStripMenuItem"
        Me.EmployeesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.EmployeesToolStripMenuItem.Text = "Employee's"
        '
        'LendersToolStripMenuItem
        '
        Me.LendersToolStripMenuItem.Name = "LendersToolStripMenuItem"
        Me.LendersToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LendersToolStripMenuItem.Text = "Lenders"
        '
        'WarrantyProvidersToolStripMenuItem
        '
        Me.WarrantyProvidersToolStripMenuItem.Name = "WarrantyProvidersToolStripMenuItem"
        Me.WarrantyProvidersToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.WarrantyProvidersToolStripMenuItem.Text = "Warranty Providers"
        '
        'DealersToolStripMenuItem
        '
        Me.DealersToolStripMenuItem.Name = "DealersToolStripMenuItem"
        Me.DealersToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.DealersToolStripMenuItem.Text = "Dealers"
        '
        'AdvertisersToolStripMenuItem
        '
        Me.AdvertisersToolStripMenuItem.Name = "AdvertisersToolStripMenuItem"
        Me.AdvertisersToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AdvertisersToolStripMenuItem.Text = "Advertisers"
        '
        'ReconSuppliersToolStripMenuItem
        '
        Me.ReconSuppliersToolStripMenuItem.Name = "ReconSuppliersToolStripMenuItem"
        Me.ReconSuppliersToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ReconSuppliersToolStripMenuItem.Text = "Recon Suppliers"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.VendorsToolStripMenuItem.Text = "Vendors"
        '
        'OtherContactsToolStripMenuItem
        '
        Me.OtherContactsToolStripMenuItem.Name = "OtherContactsToolStripMenuItem"
        Me.OtherContactsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.OtherContactsToolStripMenuItem.Text = "Other Contacts"
        '
        'DropDownListsToolStripMenuItem
        '
        Me.DropDownListsToolStripMenuItem.Name = "DropDownListsToolStripMenuItem"
        Me.DropDownListsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.DropDownListsToolStripMenuItem.Text = "Drop Down Lists"
        '
        'AddEditCountiesToolStripMenuItem
        '
        Me.AddEditCountiesToolStripMenuItem.Name = "AddEditCountiesToolStripMenuItem"
        Me.AddEditCountiesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddEditCountiesToolStripMenuItem.Text = "Add / Edit Counties"
        '
        'InsuranceCompaniesToolStripMenuItem
        '
        Me.InsuranceCompaniesToolStripMenuItem.Name = "InsuranceCompaniesToolStripMenuItem"
        Me.InsuranceCompaniesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.InsuranceCompaniesToolStripMenuItem.Text = "Insurance Companies"
        '
        'MarketingToolStripMenuItem
        '
        Me.MarketingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestFormPrintingToolStripMenuItem})
        Me.MarketingToolStripMenuItem.Name = "MarketingToolStripMenuItem"
        Me.MarketingToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.MarketingToolStripMenuItem.Text = "Marketing"
        Me.MarketingToolStripMenuItem.Visible = False
        '
        'TestFormPrintingToolStripMenuItem
        '
        Me.TestFormPrintingToolStripMenuItem.Name = "TestFormPrintingToolStripMenuItem"
        Me.TestFormPrintingToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.TestFormPrintingToolStripMenuItem.Text = "Test Form Printing"
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.uxNavigation)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "Dealership Director"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.uxNavigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxNavigation As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitDealershipDirectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewDealToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendingDealsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompletedDealsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchDealsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickDealToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterfacesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarketingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddInventoryItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WarrantySetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyersGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewInquiryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavedReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupBureausToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompleteCustomerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendBirthdayCardsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendThankYouLettersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemSecurityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditBureausToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LendersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WarrantyProvidersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DealersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvertisersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReconSuppliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DropDownListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddEditCountiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsuranceCompaniesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomReportDesignerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvailableSystemReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomDesignedReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestFormPrintingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
