<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDealRollBack
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.npDealSold = New PureComponents.NicePanel.NicePanel
        Me.pnNewDeal2 = New System.Windows.Forms.Panel
        Me.txtCurrentAmt = New System.Windows.Forms.TextBox
        Me.txtNewAmt = New System.Windows.Forms.TextBox
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtDesiredPmt = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.uosLimitTo = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.pnNewDeal1 = New System.Windows.Forms.Panel
        Me.npDealSold.SuspendLayout()
        Me.pnNewDeal2.SuspendLayout()
        CType(Me.txtDesiredPmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npDealSold
        '
        Me.npDealSold.BackColor = System.Drawing.Color.Transparent
        Me.npDealSold.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.npDealSold.ContainerImage = ContainerImage2
        Me.npDealSold.ContextMenuButton = False
        Me.npDealSold.Controls.Add(Me.pnNewDeal2)
        Me.npDealSold.Controls.Add(Me.pnNewDeal1)
        Me.npDealSold.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.npDealSold.FooterImage = HeaderImage2
        Me.npDealSold.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealSold.FooterVisible = False
        Me.npDealSold.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.FunnelOut
        HeaderImage3.Image = Nothing
        Me.npDealSold.HeaderImage = HeaderImage3
        Me.npDealSold.HeaderText = "Roll Back Payment Information"
        Me.npDealSold.IsExpanded = True
        Me.npDealSold.Location = New System.Drawing.Point(0, 0)
        Me.npDealSold.Name = "npDealSold"
        Me.npDealSold.OriginalFooterVisible = False
        Me.npDealSold.OriginalHeight = 0
        Me.npDealSold.Resizable = False
        Me.npDealSold.Size = New System.Drawing.Size(340, 303)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Bevel
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle3
        Me.npDealSold.Style = PanelStyle2
        Me.npDealSold.TabIndex = 3
        '
        'pnNewDeal2
        '
        Me.pnNewDeal2.Controls.Add(Me.txtCurrentAmt)
        Me.pnNewDeal2.Controls.Add(Me.txtNewAmt)
        Me.pnNewDeal2.Controls.Add(Me.cmdCalculate)
        Me.pnNewDeal2.Controls.Add(Me.cmdOK)
        Me.pnNewDeal2.Controls.Add(Me.cmdCancel)
        Me.pnNewDeal2.Controls.Add(Me.txtDesiredPmt)
        Me.pnNewDeal2.Controls.Add(Me.Label8)
        Me.pnNewDeal2.Controls.Add(Me.Label7)
        Me.pnNewDeal2.Controls.Add(Me.Label1)
        Me.pnNewDeal2.Controls.Add(Me.Label4)
        Me.pnNewDeal2.Controls.Add(Me.uosLimitTo)
        Me.pnNewDeal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnNewDeal2.Location = New System.Drawing.Point(0, 48)
        Me.pnNewDeal2.Name = "pnNewDeal2"
        Me.pnNewDeal2.Size = New System.Drawing.Size(340, 255)
        Me.pnNewDeal2.TabIndex = 1
        '
        'txtCurrentAmt
        '
        Me.txtCurrentAmt.BackColor = System.Drawing.Color.Blue
        Me.txtCurrentAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCurrentAmt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCurrentAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentAmt.ForeColor = System.Drawing.Color.White
        Me.txtCurrentAmt.Location = New System.Drawing.Point(176, 165)
        Me.txtCurrentAmt.Name = "txtCurrentAmt"
        Me.txtCurrentAmt.Size = New System.Drawing.Size(151, 23)
        Me.txtCurrentAmt.TabIndex = 139
        Me.txtCurrentAmt.TabStop = False
        Me.txtCurrentAmt.Text = "$0.00"
        Me.txtCurrentAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewAmt
        '
        Me.txtNewAmt.BackColor = System.Drawing.Color.Blue
        Me.txtNewAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewAmt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNewAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewAmt.ForeColor = System.Drawing.Color.White
        Me.txtNewAmt.Location = New System.Drawing.Point(176, 120)
        Me.txtNewAmt.Name = "txtNewAmt"
        Me.txtNewAmt.Size = New System.Drawing.Size(151, 23)
        Me.txtNewAmt.TabIndex = 138
        Me.txtNewAmt.TabStop = False
        Me.txtNewAmt.Text = "$0.00"
        Me.txtNewAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCalculate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculate.Location = New System.Drawing.Point(176, 59)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(151, 23)
        Me.cmdCalculate.TabIndex = 137
        Me.cmdCalculate.Text = "Calculate"
        Me.cmdCalculate.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(12, 194)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(155, 45)
        Me.cmdOK.TabIndex = 136
        Me.cmdOK.Text = "Except Change"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(176, 194)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(151, 45)
        Me.cmdCancel.TabIndex = 134
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtDesiredPmt
        '
        Me.txtDesiredPmt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDesiredPmt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtDesiredPmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesiredPmt.Location = New System.Drawing.Point(176, 33)
        Me.txtDesiredPmt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDesiredPmt.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtDesiredPmt.Name = "txtDesiredPmt"
        Me.txtDesiredPmt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDesiredPmt.Size = New System.Drawing.Size(151, 22)
        Me.txtDesiredPmt.TabIndex = 128
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(173, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 20)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "Current Payment"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(176, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 20)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "New Amount"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 20)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Desired Payment"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 23)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "Roll Back Options"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uosLimitTo
        '
        Me.uosLimitTo.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.SizeInPoints = 10.0!
        Me.uosLimitTo.Appearance = Appearance11
        Me.uosLimitTo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.uosLimitTo.CheckedIndex = 0
        Me.uosLimitTo.ItemAppearance = Appearance10
        Me.uosLimitTo.ItemOrigin = New System.Drawing.Point(3, 3)
        ValueListItem1.DataValue = "Price"
        ValueListItem1.DisplayText = "Vehicle Price"
        ValueListItem1.Tag = "Price"
        ValueListItem2.DataValue = "Down"
        ValueListItem2.DisplayText = "Down Payment"
        ValueListItem2.Tag = "Down"
        ValueListItem3.DataValue = "TradeIn"
        ValueListItem3.DisplayText = "Net Trade Ins"
        ValueListItem3.Tag = "TradeIn"
        ValueListItem4.DataValue = "Interest"
        ValueListItem4.DisplayText = "Interest Rate"
        ValueListItem4.Tag = "Interest"
        ValueListItem5.DataValue = "Term"
        ValueListItem5.DisplayText = "Loan Term"
        ValueListItem5.Tag = "Term"
        Me.uosLimitTo.Items.Add(ValueListItem1)
        Me.uosLimitTo.Items.Add(ValueListItem2)
        Me.uosLimitTo.Items.Add(ValueListItem3)
        Me.uosLimitTo.Items.Add(ValueListItem4)
        Me.uosLimitTo.Items.Add(ValueListItem5)
        Me.uosLimitTo.ItemSpacingHorizontal = 5
        Me.uosLimitTo.ItemSpacingVertical = 5
        Me.uosLimitTo.Location = New System.Drawing.Point(12, 33)
        Me.uosLimitTo.Name = "uosLimitTo"
        Me.uosLimitTo.Size = New System.Drawing.Size(155, 155)
        Me.uosLimitTo.TabIndex = 42
        Me.uosLimitTo.Text = "Vehicle Price"
        '
        'pnNewDeal1
        '
        Me.pnNewDeal1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnNewDeal1.Location = New System.Drawing.Point(0, 0)
        Me.pnNewDeal1.Name = "pnNewDeal1"
        Me.pnNewDeal1.Size = New System.Drawing.Size(340, 48)
        Me.pnNewDeal1.TabIndex = 0
        '
        'frmDealRollBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.npDealSold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDealRollBack"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roll Back Payment Information"
        Me.npDealSold.ResumeLayout(False)
        Me.pnNewDeal2.ResumeLayout(False)
        Me.pnNewDeal2.PerformLayout()
        CType(Me.txtDesiredPmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uosLimitTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npDealSold As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnNewDeal2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uosLimitTo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents pnNewDeal1 As System.Windows.Forms.Panel
    Private WithEvents txtDesiredPmt As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdCalculate As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtCurrentAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtNewAmt As System.Windows.Forms.TextBox
End Class
