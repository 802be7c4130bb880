Partial Class frmDealRecap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer.
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab(True)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        '
        'Label69
        '
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(120, 24)
        Me.Label69.TabIndex = 173
        Me.Label69.Text = "Bank Discount"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummaryTotalComm
        '
        Me.txtSummaryTotalComm.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryTotalComm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryTotalComm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryTotalComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryTotalComm.ForeColor = System.Drawing.Color.White
        Me.txtSummaryTotalComm.Location = New System.Drawing.Point(210, 331)
        Me.txtSummaryTotalComm.Name = "txtSummaryTotalComm"
        Me.txtSummaryTotalComm.ReadOnly = True
        Me.txtSummaryTotalComm.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryTotalComm.TabIndex = 174
        Me.txtSummaryTotalComm.TabStop = False
        Me.txtSummaryTotalComm.Text = "$0.00"
        Me.txtSummaryTotalComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSummaryBankDiscount
        '
        Me.txtSummaryBankDiscount.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryBankDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryBankDiscount.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryBankDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryBankDiscount.ForeColor = System.Drawing.Color.White
        Me.txtSummaryBankDiscount.Location = New System.Drawing.Point(210, 360)
        Me.txtSummaryBankDiscount.Name = "txtSummaryBankDiscount"
        Me.txtSummaryBankDiscount.ReadOnly = True
        Me.txtSummaryBankDiscount.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryBankDiscount.TabIndex = 175
        Me.txtSummaryBankDiscount.TabStop = False
        Me.txtSummaryBankDiscount.Text = "$0.00"
        Me.txtSummaryBankDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(82, 129)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 24)
        Me.Label61.TabIndex = 158
        Me.Label61.Text = "Sales Profit"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummarySalesComm
        '
        Me.txtSummarySalesComm.BackColor = System.Drawing.Color.Blue
        Me.txtSummarySalesComm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummarySalesComm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummarySalesComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummarySalesComm.ForeColor = System.Drawing.Color.White
        Me.txtSummarySalesComm.Location = New System.Drawing.Point(210, 100)
        Me.txtSummarySalesComm.Name = "txtSummarySalesComm"
        Me.txtSummarySalesComm.ReadOnly = True
        Me.txtSummarySalesComm.Size = New System.Drawing.Size(145, 23)
        Me.txtSummarySalesComm.TabIndex = 159
        Me.txtSummarySalesComm.TabStop = False
        Me.txtSummarySalesComm.Text = "$0.00"
        Me.txtSummarySalesComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(82, 184)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 24)
        Me.Label62.TabIndex = 160
        Me.Label62.Text = "F / I Gross"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummarySalesProfit
        '
        Me.txtSummarySalesProfit.BackColor = System.Drawing.Color.Blue
        Me.txtSummarySalesProfit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummarySalesProfit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummarySalesProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummarySalesProfit.ForeColor = System.Drawing.Color.White
        Me.txtSummarySalesProfit.Location = New System.Drawing.Point(210, 129)
        Me.txtSummarySalesProfit.Name = "txtSummarySalesProfit"
        Me.txtSummarySalesProfit.ReadOnly = True
        Me.txtSummarySalesProfit.Size = New System.Drawing.Size(145, 23)
        Me.txtSummarySalesProfit.TabIndex = 161
        Me.txtSummarySalesProfit.TabStop = False
        Me.txtSummarySalesProfit.Text = "$0.00"
        Me.txtSummarySalesProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(82, 211)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(120, 24)
        Me.Label63.TabIndex = 162
        Me.Label63.Text = "F / I Comm's"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummaryFIGross
        '
        Me.txtSummaryFIGross.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryFIGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryFIGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryFIGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryFIGross.ForeColor = System.Drawing.Color.White
        Me.txtSummaryFIGross.Location = New System.Drawing.Point(210, 184)
        Me.txtSummaryFIGross.Name = "txtSummaryFIGross"
        Me.txtSummaryFIGross.ReadOnly = True
        Me.txtSummaryFIGross.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryFIGross.TabIndex = 163
        Me.txtSummaryFIGross.TabStop = False
        Me.txtSummaryFIGross.Text = "$0.00"
        Me.txtSummaryFIGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Red
        Me.Label64.Location = New System.Drawing.Point(82, 240)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(120, 24)
        Me.Label64.TabIndex = 164
        Me.Label64.Text = "F / I Profit"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummaryFIComm
        '
        Me.txtSummaryFIComm.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryFIComm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryFIComm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryFIComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryFIComm.ForeColor = System.Drawing.Color.White
        Me.txtSummaryFIComm.Location = New System.Drawing.Point(210, 213)
        Me.txtSummaryFIComm.Name = "txtSummaryFIComm"
        Me.txtSummaryFIComm.ReadOnly = True
        Me.txtSummaryFIComm.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryFIComm.TabIndex = 165
        Me.txtSummaryFIComm.TabStop = False
        Me.txtSummaryFIComm.Text = "$0.00"
        Me.txtSummaryFIComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSummaryFIProfit
        '
        Me.txtSummaryFIProfit.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryFIProfit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryFIProfit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryFIProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryFIProfit.ForeColor = System.Drawing.Color.White
        Me.txtSummaryFIProfit.Location = New System.Drawing.Point(210, 242)
        Me.txtSummaryFIProfit.Name = "txtSummaryFIProfit"
        Me.txtSummaryFIProfit.ReadOnly = True
        Me.txtSummaryFIProfit.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryFIProfit.TabIndex = 166
        Me.txtSummaryFIProfit.TabStop = False
        Me.txtSummaryFIProfit.Text = "$0.00"
        Me.txtSummaryFIProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(82, 70)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(120, 24)
        Me.Label65.TabIndex = 167
        Me.Label65.Text = "Sales Gross"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummarySalesGross
        '
        Me.txtSummarySalesGross.BackColor = System.Drawing.Color.Blue
        Me.txtSummarySalesGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummarySalesGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummarySalesGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummarySalesGross.ForeColor = System.Drawing.Color.White
        Me.txtSummarySalesGross.Location = New System.Drawing.Point(210, 71)
        Me.txtSummarySalesGross.Name = "txtSummarySalesGross"
        Me.txtSummarySalesGross.ReadOnly = True
        Me.txtSummarySalesGross.Size = New System.Drawing.Size(145, 23)
        Me.txtSummarySalesGross.TabIndex = 169
        Me.txtSummarySalesGross.TabStop = False
        Me.txtSummarySalesGross.Text = "$0.00"
        Me.txtSummarySalesGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(82, 100)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(120, 24)
        Me.Label66.TabIndex = 168
        Me.Label66.Text = "Sales Comm's"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(768, 26)
        Me.Panel21.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel8.Controls.Add(Me.utDealRecap)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 46)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel8.Size = New System.Drawing.Size(782, 604)
        Me.Panel8.TabIndex = 3
        '
        'utDealRecap
        '
        Me.utDealRecap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.utDealRecap.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utDealRecap.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.utDealRecap.Controls.Add(Me.UltraTabPageControl6)
        Me.utDealRecap.Controls.Add(Me.UltraTabPageControl7)
        Me.utDealRecap.Controls.Add(Me.UltraTabPageControl8)
        Me.utDealRecap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utDealRecap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utDealRecap.Location = New System.Drawing.Point(5, 5)
        Me.utDealRecap.Name = "utDealRecap"
        Me.utDealRecap.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utDealRecap.Size = New System.Drawing.Size(772, 594)
        Me.utDealRecap.TabIndex = 1
        Me.utDealRecap.TabLayoutStyle = CType(2, Infragistics.Win.UltraWinTabs.TabLayoutStyle)
        Appearance36.Image = 1
        Appearance36.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance36.TextVAlign = Infragistics.Win.VAlign.Bottom
        UltraTab1.Appearance = Appearance36
        UltraTab1.TabPage = Me.UltraTabPageControl6
        UltraTab1.Text = "Deal Recap"
        Appearance37.Image = 1
        Appearance37.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance37.TextVAlign = Infragistics.Win.VAlign.Bottom
        UltraTab2.Appearance = Appearance37
        UltraTab2.TabPage = Me.UltraTabPageControl7
        UltraTab2.Text = "Commission"
        Appearance79.Image = 2
        Appearance79.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance79.TextVAlign = Infragistics.Win.VAlign.Bottom
        UltraTab3.Appearance = Appearance79
        UltraTab3.TabPage = Me.UltraTabPageControl8
        UltraTab3.Text = "Closing / Summary"
        Me.utDealRecap.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.utDealRecap.TabSize = New System.Drawing.Size(175, 0)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(768, 567)
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(872, 514)
        '
        'pnCustomerInfo3
        '
        Me.pnCustomerInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnCustomerInfo3.Controls.Add(Me.cmdSaveSold)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdSave)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdPrint)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdCancel)
        Me.pnCustomerInfo3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnCustomerInfo3.Location = New System.Drawing.Point(0, 650)
        Me.pnCustomerInfo3.Name = "pnCustomerInfo3"
        Me.pnCustomerInfo3.Size = New System.Drawing.Size(782, 65)
        Me.pnCustomerInfo3.TabIndex = 2
        '
        'cmdSaveSold
        '
        Me.cmdSaveSold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSaveSold.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSaveSold.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveSold.ForeColor = System.Drawing.Color.Blue
        Me.cmdSaveSold.Image = Global.TorvoDex.My.Resources.Resources.folder_lock
        Me.cmdSaveSold.Location = New System.Drawing.Point(7, 6)
        Me.cmdSaveSold.Name = "cmdSaveSold"
        Me.cmdSaveSold.Size = New System.Drawing.Size(174, 56)
        Me.cmdSaveSold.TabIndex = 0
        Me.cmdSaveSold.Text = "Save and Transfer to SOLD"
        Me.cmdSaveSold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSaveSold.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = Global.TorvoDex.My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(373, 6)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "Save Recap"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = Global.TorvoDex.My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(507, 6)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "Print Recap"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = Global.TorvoDex.My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(641, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Close Recap"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'npDealRecapMain
        '
        Me.npDealRecapMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.npDealRecapMain.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npDealRecapMain.ContainerImage = ContainerImage1
        Me.npDealRecapMain.ContextMenuButton = False
        Me.npDealRecapMain.Controls.Add(Me.Panel8)
        Me.npDealRecapMain.Controls.Add(Me.pnCustomerInfo3)
        Me.npDealRecapMain.Controls.Add(Me.pnCustomerInfo1)
        Me.npDealRecapMain.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage18.Image = Nothing
        Me.npDealRecapMain.FooterImage = HeaderImage18
        Me.npDealRecapMain.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealRecapMain.FooterVisible = False
        Me.npDealRecapMain.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = CType(16, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.npDealRecapMain.HeaderImage = HeaderImage1
        Me.npDealRecapMain.HeaderText = "Deal Recap / Summary"
        Me.npDealRecapMain.IsExpanded = True
        Me.npDealRecapMain.Location = New System.Drawing.Point(0, 0)
        Me.npDealRecapMain.Name = "npDealRecapMain"
        Me.npDealRecapMain.OriginalFooterVisible = False
        Me.npDealRecapMain.OriginalHeight = 0
        Me.npDealRecapMain.Resizable = False
        Me.npDealRecapMain.Size = New System.Drawing.Size(782, 715)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle2.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        PanelHeaderStyle3.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        PanelHeaderStyle3.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle3
        Me.npDealRecapMain.Style = PanelStyle3
        Me.npDealRecapMain.TabIndex = 7
        '
        'pnCustomerInfo1
        '
        Me.pnCustomerInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnCustomerInfo1.Controls.Add(Me.txtFIManager)
        Me.pnCustomerInfo1.Controls.Add(Me.txtCloser2)
        Me.pnCustomerInfo1.Controls.Add(Me.txtCloser1)
        Me.pnCustomerInfo1.Controls.Add(Me.txtSalesMan2)
        Me.pnCustomerInfo1.Controls.Add(Me.txtSalesMan1)
        Me.pnCustomerInfo1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerInfo1.Location = New System.Drawing.Point(0, 0)
        Me.pnCustomerInfo1.Name = "pnCustomerInfo1"
        Me.pnCustomerInfo1.Size = New System.Drawing.Size(782, 46)
        Me.pnCustomerInfo1.TabIndex = 1
        '
        'txtFIManager
        '
        Me.txtFIManager.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFIManager.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFIManager.Location = New System.Drawing.Point(439, 169)
        Me.txtFIManager.Name = "txtFIManager"
        Me.txtFIManager.Size = New System.Drawing.Size(104, 23)
        Me.txtFIManager.TabIndex = 5
        Me.txtFIManager.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCloser2
        '
        Me.txtCloser2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCloser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCloser2.Location = New System.Drawing.Point(333, 169)
        Me.txtCloser2.Name = "txtCloser2"
        Me.txtCloser2.Size = New System.Drawing.Size(104, 23)
        Me.txtCloser2.TabIndex = 4
        Me.txtCloser2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCloser1
        '
        Me.txtCloser1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCloser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCloser1.Location = New System.Drawing.Point(223, 169)
        Me.txtCloser1.Name = "txtCloser1"
        Me.txtCloser1.Size = New System.Drawing.Size(104, 23)
        Me.txtCloser1.TabIndex = 3
        Me.txtCloser1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSalesMan2
        '
        Me.txtSalesMan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesMan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesMan2.Location = New System.Drawing.Point(113, 169)
        Me.txtSalesMan2.Name = "txtSalesMan2"
        Me.txtSalesMan2.Size = New System.Drawing.Size(104, 23)
        Me.txtSalesMan2.TabIndex = 2
        Me.txtSalesMan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSalesMan1
        '
        Me.txtSalesMan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesMan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesMan1.Location = New System.Drawing.Point(7, 169)
        Me.txtSalesMan1.Name = "txtSalesMan1"
        Me.txtSalesMan1.Size = New System.Drawing.Size(104, 23)
        Me.txtSalesMan1.TabIndex = 1
        Me.txtSalesMan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmDealRecap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 715)
        Me.ControlBox = False
        Me.Controls.Add(Me.npDealRecapMain)
        Me.Name = "frmDealRecap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deal Recap"
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.npDealRecap.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.txtAllowAHDisability, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowCreditLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowFinChrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDealRecapBankDisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDealRecapDealerPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowGapIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowSvrContract2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowSvrContract1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowVehIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowFlatAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowPaidOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtACVTradeIn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtACVTradeIn1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.npDealCommission.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtCommCloser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommCloser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommSalesRep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommSalesRep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommFlatCloser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommFlatCloser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommFlatSalesRep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommFlatSalesRep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCloser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCloser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSalesRep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSalesRep1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtCommGAPIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommPaidOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommServiceContract2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommServiceContract1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommVehIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommAHDisability, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommCreditLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommFinChrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFIManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.npDealClosing.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        CType(Me.utDealRecap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utDealRecap.ResumeLayout(False)
        Me.pnCustomerInfo3.ResumeLayout(False)
        Me.npDealRecapMain.ResumeLayout(False)
        Me.pnCustomerInfo1.ResumeLayout(False)
        Me.pnCustomerInfo1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
