Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeals))
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab(True)
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab26 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab27 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtStockNumber
        '
        Me.txtStockNumber.Name = "txtStockNumber"
        Me.txtStockNumber.Size = New System.Drawing.Size(160, 23)
        Me.txtStockNumber.TabIndex = 5
        '
        'txtDealType
        '
        Me.txtDealType.BackColor = System.Drawing.Color.Blue
        Me.txtDealType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDealType.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtDealType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealType.ForeColor = System.Drawing.Color.White
        Me.txtDealType.Location = New System.Drawing.Point(144, 16)
        Me.txtDealType.Name = "txtDealType"
        Me.txtDealType.Size = New System.Drawing.Size(160, 23)
        Me.txtDealType.TabIndex = 3
        '
        'cmdSelectVehicle
        '
        Me.cmdSelectVehicle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSelectVehicle.FlatAppearance.BorderSize = 0
        Me.cmdSelectVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSelectVehicle.ForeColor = System.Drawing.Color.Blue
        Me.cmdSelectVehicle.Location = New System.Drawing.Point(8, 48)
        Me.cmdSelectVehicle.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdSelectVehicle.Name = "cmdSelectVehicle"
        Me.cmdSelectVehicle.Size = New System.Drawing.Size(128, 24)
        Me.cmdSelectVehicle.TabIndex = 73
        Me.cmdSelectVehicle.Text = "Select Vehicle"
        Me.cmdSelectVehicle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdDealType
        '
        Me.cmdDealType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDealType.FlatAppearance.BorderSize = 0
        Me.cmdDealType.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDealType.ForeColor = System.Drawing.Color.Blue
        Me.cmdDealType.Location = New System.Drawing.Point(8, 16)
        Me.cmdDealType.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdDealType.Name = "cmdDealType"
        Me.cmdDealType.Size = New System.Drawing.Size(128, 24)
        Me.cmdDealType.TabIndex = 0
        Me.cmdDealType.Text = "Deal Type"
        Me.cmdDealType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(896, 24)
        Me.Panel3.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GroupBox2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 541)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(896, 78)
        Me.Panel6.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdOpen)
        Me.GroupBox2.Controls.Add(Me.cmdNew)
        Me.GroupBox2.Controls.Add(Me.cmdSave)
        Me.GroupBox2.Controls.Add(Me.cmdDelete)
        Me.GroupBox2.Controls.Add(Me.cmdPrintForms)
        Me.GroupBox2.Controls.Add(Me.cmdCancel)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(896, 78)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Deal Options"
        '
        'cmdOpen
        '
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOpen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpen.ForeColor = System.Drawing.Color.Blue
        Me.cmdOpen.Image = CType(resources.GetObject("cmdOpen.Image"), System.Drawing.Image)
        Me.cmdOpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOpen.Location = New System.Drawing.Point(8, 20)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(128, 42)
        Me.cmdOpen.TabIndex = 6
        Me.cmdOpen.Text = "Open Deal"
        Me.cmdOpen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdNew
        '
        Me.cmdNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.Color.Blue
        Me.cmdNew.Image = CType(resources.GetObject("cmdNew.Image"), System.Drawing.Image)
        Me.cmdNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNew.Location = New System.Drawing.Point(136, 20)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(128, 42)
        Me.cmdNew.TabIndex = 7
        Me.cmdNew.Text = "New Deal"
        Me.cmdNew.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.Location = New System.Drawing.Point(264, 20)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 42)
        Me.cmdSave.TabIndex = 8
        Me.cmdSave.Text = "Save Deal"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = CType(resources.GetObject("cmdDelete.Image"), System.Drawing.Image)
        Me.cmdDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.Location = New System.Drawing.Point(392, 20)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(136, 42)
        Me.cmdDelete.TabIndex = 9
        Me.cmdDelete.Text = "Delete Deal"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdPrintForms
        '
        Me.cmdPrintForms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrintForms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrintForms.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrintForms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintForms.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrintForms.Image = CType(resources.GetObject("cmdPrintForms.Image"), System.Drawing.Image)
        Me.cmdPrintForms.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrintForms.Location = New System.Drawing.Point(616, 20)
        Me.cmdPrintForms.Name = "cmdPrintForms"
        Me.cmdPrintForms.Size = New System.Drawing.Size(136, 42)
        Me.cmdPrintForms.TabIndex = 10
        Me.cmdPrintForms.Text = "Print Forms"
        Me.cmdPrintForms.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrintForms.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdPrintForms.Visible = False
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(752, 20)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 42)
        Me.cmdCancel.TabIndex = 11
        Me.cmdCancel.Text = "Close Deal"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Panel8)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(896, 619)
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.utCustomer)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel8.Size = New System.Drawing.Size(896, 619)
        Me.Panel8.TabIndex = 0
        '
        'utCustomer
        '
        Me.utCustomer.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl6)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl7)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl8)
        Me.utCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utCustomer.Location = New System.Drawing.Point(10, 10)
        Me.utCustomer.Name = "utCustomer"
        Me.utCustomer.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.utCustomer.Size = New System.Drawing.Size(876, 599)
        Me.utCustomer.TabIndex = 0
        Me.utCustomer.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed
        Appearance70.Image = 1
        Appearance70.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance70.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab25.Appearance = Appearance70
        UltraTab25.TabPage = Me.UltraTabPageControl6
        UltraTab25.Text = "Buyer Information"
        Appearance71.Image = 1
        Appearance71.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance71.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab26.Appearance = Appearance71
        UltraTab26.TabPage = Me.UltraTabPageControl7
        UltraTab26.Text = "Co-Buyer Information"
        Appearance72.Image = 2
        Appearance72.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance72.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab27.Appearance = Appearance72
        UltraTab27.TabPage = Me.UltraTabPageControl8
        UltraTab27.Text = "Vehicle Insurance"
        UltraTab27.Visible = False
        Me.utCustomer.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab25, UltraTab26, UltraTab27})
        Me.utCustomer.TabSize = New System.Drawing.Size(175, 0)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(872, 572)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.npVehicleInfo)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(896, 619)
        '
        'npVehicleInfo
        '
        Me.npVehicleInfo.BackColor = System.Drawing.Color.Transparent
        Me.npVehicleInfo.CollapseButton = False
        Me.npVehicleInfo.ContextMenuButton = False
        Me.npVehicleInfo.Controls.Add(Me.Panel24)
        Me.npVehicleInfo.Controls.Add(Me.Panel23)
        Me.npVehicleInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npVehicleInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npVehicleInfo.FooterVisible = False
        Me.npVehicleInfo.ForeColor = System.Drawing.Color.Black
        Me.npVehicleInfo.HeaderText = "Vehicle Details"
        Me.npVehicleInfo.IsExpanded = True
        Me.npVehicleInfo.Location = New System.Drawing.Point(0, 0)
        Me.npVehicleInfo.Name = "npVehicleInfo"
        Me.npVehicleInfo.OriginalFooterVisible = False
        Me.npVehicleInfo.OriginalHeight = 0
        Me.npVehicleInfo.Resizable = False
        Me.npVehicleInfo.Size = New System.Drawing.Size(896, 619)
        Me.npVehicleInfo.TabIndex = 5
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.Controls.Add(Me.cmdVehRecon)
        Me.Panel24.Controls.Add(Me.cmdInvDetails)
        Me.Panel24.Controls.Add(Me.cmdViewCostInformation)
        Me.Panel24.Controls.Add(Me.cmdViewPricingBook)
        Me.Panel24.Controls.Add(Me.GroupBox13)
        Me.Panel24.Controls.Add(Me.gbPricing)
        Me.Panel24.Controls.Add(Me.gbCosts)
        Me.Panel24.Controls.Add(Me.Label114)
        Me.Panel24.Controls.Add(Me.Label3)
        Me.Panel24.Controls.Add(Me.txtVehROS)
        Me.Panel24.Controls.Add(Me.txtVehicleMileOut)
        Me.Panel24.Controls.Add(Me.GroupBox10)
        Me.Panel24.Controls.Add(Me.GroupBox9)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(0, 24)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(896, 595)
        Me.Panel24.TabIndex = 1
        '
        'cmdVehRecon
        '
        Me.cmdVehRecon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVehRecon.FlatAppearance.BorderSize = 0
        Me.cmdVehRecon.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdVehRecon.ForeColor = System.Drawing.Color.Blue
        Me.cmdVehRecon.Image = CType(resources.GetObject("cmdVehRecon.Image"), System.Drawing.Image)
        Me.cmdVehRecon.Location = New System.Drawing.Point(682, 16)
        Me.cmdVehRecon.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdVehRecon.Name = "cmdVehRecon"
        Me.cmdVehRecon.Size = New System.Drawing.Size(192, 55)
        Me.cmdVehRecon.TabIndex = 74
        Me.cmdVehRecon.Text = "Vehicle Recon and Costs"
        Me.cmdVehRecon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdVehRecon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdInvDetails
        '
        Me.cmdInvDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdInvDetails.FlatAppearance.BorderSize = 0
        Me.cmdInvDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdInvDetails.ForeColor = System.Drawing.Color.Blue
        Me.cmdInvDetails.Image = CType(resources.GetObject("cmdInvDetails.Image"), System.Drawing.Image)
        Me.cmdInvDetails.Location = New System.Drawing.Point(482, 16)
        Me.cmdInvDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdInvDetails.Name = "cmdInvDetails"
        Me.cmdInvDetails.Size = New System.Drawing.Size(192, 55)
        Me.cmdInvDetails.TabIndex = 73
        Me.cmdInvDetails.Text = "Vehicle Inventory Details"
        Me.cmdInvDetails.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdInvDetails.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdViewCostInformation
        '
        Me.cmdViewCostInformation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdViewCostInformation.FlatAppearance.BorderSize = 0
        Me.cmdViewCostInformation.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdViewCostInformation.ForeColor = System.Drawing.Color.Blue
        Me.cmdViewCostInformation.Location = New System.Drawing.Point(682, 136)
        Me.cmdViewCostInformation.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdViewCostInformation.Name = "cmdViewCostInformation"
        Me.cmdViewCostInformation.Size = New System.Drawing.Size(184, 24)
        Me.cmdViewCostInformation.TabIndex = 73
        Me.cmdViewCostInformation.Text = "Show / Hide Cost Info"
        Me.cmdViewCostInformation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdViewPricingBook
        '
        Me.cmdViewPricingBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdViewPricingBook.FlatAppearance.BorderSize = 0
        Me.cmdViewPricingBook.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdViewPricingBook.ForeColor = System.Drawing.Color.Blue
        Me.cmdViewPricingBook.Location = New System.Drawing.Point(481, 136)
        Me.cmdViewPricingBook.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdViewPricingBook.Name = "cmdViewPricingBook"
        Me.cmdViewPricingBook.Size = New System.Drawing.Size(193, 24)
        Me.cmdViewPricingBook.TabIndex = 73
        Me.cmdViewPricingBook.Text = "Show / Hide Price Book"
        Me.cmdViewPricingBook.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label136)
        Me.GroupBox13.Controls.Add(Me.Label143)
        Me.GroupBox13.Controls.Add(Me.txtVehDealPack)
        Me.GroupBox13.Controls.Add(Me.txtVehNewUsed)
        Me.GroupBox13.Controls.Add(Me.Label144)
        Me.GroupBox13.Controls.Add(Me.txtVehSource)
        Me.GroupBox13.Location = New System.Drawing.Point(482, 432)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(384, 96)
        Me.GroupBox13.TabIndex = 58
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Vehicle Source"
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(264, 32)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(104, 24)
        Me.Label136.TabIndex = 71
        Me.Label136.Text = "Dealer Pack"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(176, 32)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(80, 24)
        Me.Label143.TabIndex = 70
        Me.Label143.Text = "New/Used"
        '
        'txtVehDealPack
        '
        Me.txtVehDealPack.BackColor = System.Drawing.Color.Blue
        Me.txtVehDealPack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehDealPack.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehDealPack.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehDealPack.ForeColor = System.Drawing.Color.White
        Me.txtVehDealPack.Location = New System.Drawing.Point(264, 56)
        Me.txtVehDealPack.Name = "txtVehDealPack"
        Me.txtVehDealPack.ReadOnly = True
        Me.txtVehDealPack.Size = New System.Drawing.Size(112, 23)
        Me.txtVehDealPack.TabIndex = 69
        Me.txtVehDealPack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehNewUsed
        '
        Me.txtVehNewUsed.BackColor = System.Drawing.Color.Blue
        Me.txtVehNewUsed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehNewUsed.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehNewUsed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehNewUsed.ForeColor = System.Drawing.Color.White
        Me.txtVehNewUsed.Location = New System.Drawing.Point(176, 56)
        Me.txtVehNewUsed.Name = "txtVehNewUsed"
        Me.txtVehNewUsed.ReadOnly = True
        Me.txtVehNewUsed.Size = New System.Drawing.Size(80, 23)
        Me.txtVehNewUsed.TabIndex = 68
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(8, 32)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(120, 24)
        Me.Label144.TabIndex = 67
        Me.Label144.Text = "Vehicle Source"
        '
        'txtVehSource
        '
        Me.txtVehSource.BackColor = System.Drawing.Color.Blue
        Me.txtVehSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehSource.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehSource.ForeColor = System.Drawing.Color.White
        Me.txtVehSource.Location = New System.Drawing.Point(8, 56)
        Me.txtVehSource.Name = "txtVehSource"
        Me.txtVehSource.ReadOnly = True
        Me.txtVehSource.Size = New System.Drawing.Size(160, 23)
        Me.txtVehSource.TabIndex = 66
        '
        'gbPricing
        '
        Me.gbPricing.Controls.Add(Me.Label118)
        Me.gbPricing.Controls.Add(Me.Label117)
        Me.gbPricing.Controls.Add(Me.Label116)
        Me.gbPricing.Controls.Add(Me.Label115)
        Me.gbPricing.Controls.Add(Me.txtVehMSRP)
        Me.gbPricing.Controls.Add(Me.txtVehWholeSalePrice)
        Me.gbPricing.Controls.Add(Me.txtVehRetailBook)
        Me.gbPricing.Controls.Add(Me.txtVehAskingPrice)
        Me.gbPricing.Location = New System.Drawing.Point(482, 168)
        Me.gbPricing.Name = "gbPricing"
        Me.gbPricing.Size = New System.Drawing.Size(192, 256)
        Me.gbPricing.TabIndex = 57
        Me.gbPricing.TabStop = False
        Me.gbPricing.Text = "Pricing"
        Me.gbPricing.Visible = False
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(8, 192)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(124, 24)
        Me.Label118.TabIndex = 37
        Me.Label118.Text = "MSRP/ACV"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(8, 136)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(132, 24)
        Me.Label117.TabIndex = 36
        Me.Label117.Text = "Wholesale Book"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(8, 80)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(124, 24)
        Me.Label116.TabIndex = 35
        Me.Label116.Text = "Retail Book"
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(8, 24)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(116, 24)
        Me.Label115.TabIndex = 34
        Me.Label115.Text = "Asking Price"
        '
        'txtVehMSRP
        '
        Me.txtVehMSRP.BackColor = System.Drawing.Color.Blue
        Me.txtVehMSRP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehMSRP.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehMSRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehMSRP.ForeColor = System.Drawing.Color.White
        Me.txtVehMSRP.Location = New System.Drawing.Point(8, 216)
        Me.txtVehMSRP.Name = "txtVehMSRP"
        Me.txtVehMSRP.ReadOnly = True
        Me.txtVehMSRP.Size = New System.Drawing.Size(152, 23)
        Me.txtVehMSRP.TabIndex = 33
        Me.txtVehMSRP.Text = "$0.00"
        Me.txtVehMSRP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehWholeSalePrice
        '
        Me.txtVehWholeSalePrice.BackColor = System.Drawing.Color.Blue
        Me.txtVehWholeSalePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehWholeSalePrice.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehWholeSalePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehWholeSalePrice.ForeColor = System.Drawing.Color.White
        Me.txtVehWholeSalePrice.Location = New System.Drawing.Point(8, 160)
        Me.txtVehWholeSalePrice.Name = "txtVehWholeSalePrice"
        Me.txtVehWholeSalePrice.ReadOnly = True
        Me.txtVehWholeSalePrice.Size = New System.Drawing.Size(152, 23)
        Me.txtVehWholeSalePrice.TabIndex = 32
        Me.txtVehWholeSalePrice.Text = "$0.00"
        Me.txtVehWholeSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehRetailBook
        '
        Me.txtVehRetailBook.BackColor = System.Drawing.Color.Blue
        Me.txtVehRetailBook.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehRetailBook.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehRetailBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehRetailBook.ForeColor = System.Drawing.Color.White
        Me.txtVehRetailBook.Location = New System.Drawing.Point(8, 104)
        Me.txtVehRetailBook.Name = "txtVehRetailBook"
        Me.txtVehRetailBook.ReadOnly = True
        Me.txtVehRetailBook.Size = New System.Drawing.Size(152, 23)
        Me.txtVehRetailBook.TabIndex = 31
        Me.txtVehRetailBook.Text = "$0.00"
        Me.txtVehRetailBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehAskingPrice
        '
        Me.txtVehAskingPrice.BackColor = System.Drawing.Color.Blue
        Me.txtVehAskingPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehAskingPrice.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehAskingPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehAskingPrice.ForeColor = System.Drawing.Color.White
        Me.txtVehAskingPrice.Location = New System.Drawing.Point(8, 48)
        Me.txtVehAskingPrice.Name = "txtVehAskingPrice"
        Me.txtVehAskingPrice.ReadOnly = True
        Me.txtVehAskingPrice.Size = New System.Drawing.Size(152, 23)
        Me.txtVehAskingPrice.TabIndex = 30
        Me.txtVehAskingPrice.Text = "$0.00"
        Me.txtVehAskingPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbCosts
        '
        Me.gbCosts.Controls.Add(Me.Label119)
        Me.gbCosts.Controls.Add(Me.Label120)
        Me.gbCosts.Controls.Add(Me.Label121)
        Me.gbCosts.Controls.Add(Me.txtVehTotalCost)
        Me.gbCosts.Controls.Add(Me.txtVehROTotal)
        Me.gbCosts.Controls.Add(Me.txtVehCost)
        Me.gbCosts.Location = New System.Drawing.Point(682, 168)
        Me.gbCosts.Name = "gbCosts"
        Me.gbCosts.Size = New System.Drawing.Size(184, 256)
        Me.gbCosts.TabIndex = 56
        Me.gbCosts.TabStop = False
        Me.gbCosts.Text = "Costs"
        Me.gbCosts.Visible = False
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(16, 136)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(132, 24)
        Me.Label119.TabIndex = 39
        Me.Label119.Text = "Total Cost"
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(16, 80)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(124, 24)
        Me.Label120.TabIndex = 38
        Me.Label120.Text = "R.O.'s Cost"
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(16, 24)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(116, 24)
        Me.Label121.TabIndex = 37
        Me.Label121.Text = "Vehicle Cost"
        '
        'txtVehTotalCost
        '
        Me.txtVehTotalCost.BackColor = System.Drawing.Color.Blue
        Me.txtVehTotalCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehTotalCost.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehTotalCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehTotalCost.ForeColor = System.Drawing.Color.White
        Me.txtVehTotalCost.Location = New System.Drawing.Point(16, 160)
        Me.txtVehTotalCost.Name = "txtVehTotalCost"
        Me.txtVehTotalCost.ReadOnly = True
        Me.txtVehTotalCost.Size = New System.Drawing.Size(152, 23)
        Me.txtVehTotalCost.TabIndex = 32
        Me.txtVehTotalCost.Text = "$0.00"
        Me.txtVehTotalCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehROTotal
        '
        Me.txtVehROTotal.BackColor = System.Drawing.Color.Blue
        Me.txtVehROTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehROTotal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehROTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehROTotal.ForeColor = System.Drawing.Color.White
        Me.txtVehROTotal.Location = New System.Drawing.Point(16, 104)
        Me.txtVehROTotal.Name = "txtVehROTotal"
        Me.txtVehROTotal.ReadOnly = True
        Me.txtVehROTotal.Size = New System.Drawing.Size(152, 23)
        Me.txtVehROTotal.TabIndex = 31
        Me.txtVehROTotal.Text = "$0.00"
        Me.txtVehROTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVehCost
        '
        Me.txtVehCost.BackColor = System.Drawing.Color.Blue
        Me.txtVehCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehCost.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehCost.ForeColor = System.Drawing.Color.White
        Me.txtVehCost.Location = New System.Drawing.Point(16, 48)
        Me.txtVehCost.Name = "txtVehCost"
        Me.txtVehCost.ReadOnly = True
        Me.txtVehCost.Size = New System.Drawing.Size(152, 23)
        Me.txtVehCost.TabIndex = 30
        Me.txtVehCost.Text = "$0.00"
        Me.txtVehCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(682, 79)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(184, 24)
        Me.Label114.TabIndex = 55
        Me.Label114.Text = "ROS # (Report of Sale)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(482, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 24)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Mileage Out"
        '
        'txtVehROS
        '
        Me.txtVehROS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehROS.Location = New System.Drawing.Point(682, 107)
        Me.txtVehROS.Name = "txtVehROS"
        Me.txtVehROS.Size = New System.Drawing.Size(184, 23)
        Me.txtVehROS.TabIndex = 53
        '
        'txtVehicleMileOut
        '
        Me.txtVehicleMileOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehicleMileOut.Location = New System.Drawing.Point(481, 107)
        Me.txtVehicleMileOut.Name = "txtVehicleMileOut"
        Me.txtVehicleMileOut.Size = New System.Drawing.Size(185, 23)
        Me.txtVehicleMileOut.TabIndex = 52
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label137)
        Me.GroupBox10.Controls.Add(Me.Label138)
        Me.GroupBox10.Controls.Add(Me.txtVehRegExpDate)
        Me.GroupBox10.Controls.Add(Me.txtVehStateRegistered)
        Me.GroupBox10.Controls.Add(Me.Label139)
        Me.GroupBox10.Controls.Add(Me.txtVehDateIn)
        Me.GroupBox10.Location = New System.Drawing.Point(18, 432)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(456, 96)
        Me.GroupBox10.TabIndex = 51
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Registration"
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(296, 32)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(124, 24)
        Me.Label137.TabIndex = 65
        Me.Label137.Text = "Expiration Date"
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(160, 32)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(130, 24)
        Me.Label138.TabIndex = 64
        Me.Label138.Text = "State Registered"
        '
        'txtVehRegExpDate
        '
        Me.txtVehRegExpDate.BackColor = System.Drawing.Color.Blue
        Me.txtVehRegExpDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehRegExpDate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehRegExpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehRegExpDate.ForeColor = System.Drawing.Color.White
        Me.txtVehRegExpDate.Location = New System.Drawing.Point(296, 56)
        Me.txtVehRegExpDate.Name = "txtVehRegExpDate"
        Me.txtVehRegExpDate.ReadOnly = True
        Me.txtVehRegExpDate.Size = New System.Drawing.Size(128, 23)
        Me.txtVehRegExpDate.TabIndex = 62
        '
        'txtVehStateRegistered
        '
        Me.txtVehStateRegistered.BackColor = System.Drawing.Color.Blue
        Me.txtVehStateRegistered.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehStateRegistered.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehStateRegistered.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehStateRegistered.ForeColor = System.Drawing.Color.White
        Me.txtVehStateRegistered.Location = New System.Drawing.Point(160, 56)
        Me.txtVehStateRegistered.Name = "txtVehStateRegistered"
        Me.txtVehStateRegistered.ReadOnly = True
        Me.txtVehStateRegistered.Size = New System.Drawing.Size(128, 23)
        Me.txtVehStateRegistered.TabIndex = 61
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(24, 32)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(124, 24)
        Me.Label139.TabIndex = 60
        Me.Label139.Text = "Vehicle Date In"
        '
        'txtVehDateIn
        '
        Me.txtVehDateIn.BackColor = System.Drawing.Color.Blue
        Me.txtVehDateIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehDateIn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehDateIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehDateIn.ForeColor = System.Drawing.Color.White
        Me.txtVehDateIn.Location = New System.Drawing.Point(24, 56)
        Me.txtVehDateIn.Name = "txtVehDateIn"
        Me.txtVehDateIn.ReadOnly = True
        Me.txtVehDateIn.Size = New System.Drawing.Size(128, 23)
        Me.txtVehDateIn.TabIndex = 56
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label126)
        Me.GroupBox9.Controls.Add(Me.Label130)
        Me.GroupBox9.Controls.Add(Me.Label131)
        Me.GroupBox9.Controls.Add(Me.txtVehDriveTrain)
        Me.GroupBox9.Controls.Add(Me.txtVehEngine)
        Me.GroupBox9.Controls.Add(Me.txtVehFueldType)
        Me.GroupBox9.Controls.Add(Me.Label132)
        Me.GroupBox9.Controls.Add(Me.Label133)
        Me.GroupBox9.Controls.Add(Me.Label134)
        Me.GroupBox9.Controls.Add(Me.Label135)
        Me.GroupBox9.Controls.Add(Me.txtVehTrans)
        Me.GroupBox9.Controls.Add(Me.txtVehCylinders)
        Me.GroupBox9.Controls.Add(Me.txtVehLicense)
        Me.GroupBox9.Controls.Add(Me.txtVehMileIn)
        Me.GroupBox9.Controls.Add(Me.Label127)
        Me.GroupBox9.Controls.Add(Me.Label128)
        Me.GroupBox9.Controls.Add(Me.Label129)
        Me.GroupBox9.Controls.Add(Me.txtVehTrimColor)
        Me.GroupBox9.Controls.Add(Me.txtVehExColor)
        Me.GroupBox9.Controls.Add(Me.txtVehBodyStyle)
        Me.GroupBox9.Controls.Add(Me.Label122)
        Me.GroupBox9.Controls.Add(Me.Label123)
        Me.GroupBox9.Controls.Add(Me.Label124)
        Me.GroupBox9.Controls.Add(Me.Label125)
        Me.GroupBox9.Controls.Add(Me.txtVehModel)
        Me.GroupBox9.Controls.Add(Me.txtVehMake)
        Me.GroupBox9.Controls.Add(Me.txtVehYear)
        Me.GroupBox9.Controls.Add(Me.txtVehVIN)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(18, 7)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(456, 417)
        Me.GroupBox9.TabIndex = 50
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Details"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(288, 312)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(132, 24)
        Me.Label126.TabIndex = 66
        Me.Label126.Text = "Drive Train"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(288, 264)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(124, 24)
        Me.Label130.TabIndex = 65
        Me.Label130.Text = "Engine"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(288, 216)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(116, 24)
        Me.Label131.TabIndex = 64
        Me.Label131.Text = "Fuel Type"
        '
        'txtVehDriveTrain
        '
        Me.txtVehDriveTrain.BackColor = System.Drawing.Color.Blue
        Me.txtVehDriveTrain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehDriveTrain.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehDriveTrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehDriveTrain.ForeColor = System.Drawing.Color.White
        Me.txtVehDriveTrain.Location = New System.Drawing.Point(288, 336)
        Me.txtVehDriveTrain.Name = "txtVehDriveTrain"
        Me.txtVehDriveTrain.ReadOnly = True
        Me.txtVehDriveTrain.Size = New System.Drawing.Size(152, 22)
        Me.txtVehDriveTrain.TabIndex = 63
        '
        'txtVehEngine
        '
        Me.txtVehEngine.BackColor = System.Drawing.Color.Blue
        Me.txtVehEngine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehEngine.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehEngine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehEngine.ForeColor = System.Drawing.Color.White
        Me.txtVehEngine.Location = New System.Drawing.Point(288, 288)
        Me.txtVehEngine.Name = "txtVehEngine"
        Me.txtVehEngine.ReadOnly = True
        Me.txtVehEngine.Size = New System.Drawing.Size(152, 22)
        Me.txtVehEngine.TabIndex = 62
        '
        'txtVehFueldType
        '
        Me.txtVehFueldType.BackColor = System.Drawing.Color.Blue
        Me.txtVehFueldType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehFueldType.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehFueldType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehFueldType.ForeColor = System.Drawing.Color.White
        Me.txtVehFueldType.Location = New System.Drawing.Point(288, 240)
        Me.txtVehFueldType.Name = "txtVehFueldType"
        Me.txtVehFueldType.ReadOnly = True
        Me.txtVehFueldType.Size = New System.Drawing.Size(152, 22)
        Me.txtVehFueldType.TabIndex = 61
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(288, 168)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(124, 24)
        Me.Label132.TabIndex = 60
        Me.Label132.Text = "Transmission"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(288, 120)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(132, 24)
        Me.Label133.TabIndex = 59
        Me.Label133.Text = "Cylinders"
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(288, 72)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(124, 24)
        Me.Label134.TabIndex = 58
        Me.Label134.Text = "License Plate #"
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(288, 24)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(116, 24)
        Me.Label135.TabIndex = 57
        Me.Label135.Text = "Mileage In"
        '
        'txtVehTrans
        '
        Me.txtVehTrans.BackColor = System.Drawing.Color.Blue
        Me.txtVehTrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehTrans.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehTrans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehTrans.ForeColor = System.Drawing.Color.White
        Me.txtVehTrans.Location = New System.Drawing.Point(288, 192)
        Me.txtVehTrans.Name = "txtVehTrans"
        Me.txtVehTrans.ReadOnly = True
        Me.txtVehTrans.Size = New System.Drawing.Size(152, 22)
        Me.txtVehTrans.TabIndex = 56
        '
        'txtVehCylinders
        '
        Me.txtVehCylinders.BackColor = System.Drawing.Color.Blue
        Me.txtVehCylinders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehCylinders.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehCylinders.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehCylinders.ForeColor = System.Drawing.Color.White
        Me.txtVehCylinders.Location = New System.Drawing.Point(288, 144)
        Me.txtVehCylinders.Name = "txtVehCylinders"
        Me.txtVehCylinders.ReadOnly = True
        Me.txtVehCylinders.Size = New System.Drawing.Size(152, 22)
        Me.txtVehCylinders.TabIndex = 55
        '
        'txtVehLicense
        '
        Me.txtVehLicense.BackColor = System.Drawing.Color.Blue
        Me.txtVehLicense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVehLicense.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVehLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehLicense.ForeColor = System.Drawing.Color.White
        Me.txtVehLicense.Location = New System.Drawing.Point(288, 96)
        Me.txtVehLicense.Name = "txtVehLicense"
        Me.txtVehLicense.ReadOnly = True
    End Sub

End Class
