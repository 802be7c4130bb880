<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCustomerList
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Me.Label3 = New System.Windows.Forms.Label
        Me.pnCustomerList2 = New System.Windows.Forms.Panel
        Me.txtVehicle = New System.Windows.Forms.TextBox
        Me.txtCustomerID = New System.Windows.Forms.TextBox
        Me.pnCustomerList1 = New System.Windows.Forms.Panel
        Me.pnCustomerList4 = New System.Windows.Forms.Panel
        Me.lvResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.npsDealCustomerSearch = New PureComponents.NicePanel.NicePanel
        Me.pnCustomerList3 = New System.Windows.Forms.Panel
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.pnCustomerList2.SuspendLayout()
        Me.pnCustomerList4.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npsDealCustomerSearch.SuspendLayout()
        Me.pnCustomerList3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(14, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(571, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Double Click On Any Customer In The List To Select Then"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnCustomerList2
        '
        Me.pnCustomerList2.Controls.Add(Me.txtVehicle)
        Me.pnCustomerList2.Controls.Add(Me.txtCustomerID)
        Me.pnCustomerList2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnCustomerList2.Location = New System.Drawing.Point(0, 568)
        Me.pnCustomerList2.Name = "pnCustomerList2"
        Me.pnCustomerList2.Size = New System.Drawing.Size(797, 24)
        Me.pnCustomerList2.TabIndex = 1
        '
        'txtVehicle
        '
        Me.txtVehicle.Location = New System.Drawing.Point(352, 48)
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.Size = New System.Drawing.Size(168, 20)
        Me.txtVehicle.TabIndex = 1
        Me.txtVehicle.Text = "txtVehicle"
        '
        'txtCustomerID
        '
        Me.txtCustomerID.Location = New System.Drawing.Point(176, 48)
        Me.txtCustomerID.Name = "txtCustomerID"
        Me.txtCustomerID.Size = New System.Drawing.Size(168, 20)
        Me.txtCustomerID.TabIndex = 0
        Me.txtCustomerID.Text = "txtStock"
        '
        'pnCustomerList1
        '
        Me.pnCustomerList1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerList1.Location = New System.Drawing.Point(0, 0)
        Me.pnCustomerList1.Name = "pnCustomerList1"
        Me.pnCustomerList1.Size = New System.Drawing.Size(797, 40)
        Me.pnCustomerList1.TabIndex = 0
        '
        'pnCustomerList4
        '
        Me.pnCustomerList4.Controls.Add(Me.lvResults)
        Me.pnCustomerList4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCustomerList4.Location = New System.Drawing.Point(0, 104)
        Me.pnCustomerList4.Name = "pnCustomerList4"
        Me.pnCustomerList4.Size = New System.Drawing.Size(797, 464)
        Me.pnCustomerList4.TabIndex = 3
        '
        'lvResults
        '
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.lvResults.DisplayLayout.Appearance = Appearance1
        Me.lvResults.DisplayLayout.AutoFitColumns = True
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.lvResults.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lvResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.lvResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lvResults.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.lvResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.lvResults.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.lvResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvResults.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvResults.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.lvResults.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvResults.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvResults.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lvResults.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.lvResults.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lvResults.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lvResults.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lvResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.Location = New System.Drawing.Point(0, 0)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(797, 464)
        Me.lvResults.TabIndex = 0
        '
        'npsDealCustomerSearch
        '
        Me.npsDealCustomerSearch.BackColor = System.Drawing.Color.Transparent
        Me.npsDealCustomerSearch.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.npsDealCustomerSearch.ContainerImage = ContainerImage1
        Me.npsDealCustomerSearch.ContextMenuButton = False
        Me.npsDealCustomerSearch.Controls.Add(Me.pnCustomerList4)
        Me.npsDealCustomerSearch.Controls.Add(Me.pnCustomerList3)
        Me.npsDealCustomerSearch.Controls.Add(Me.pnCustomerList2)
        Me.npsDealCustomerSearch.Controls.Add(Me.pnCustomerList1)
        Me.npsDealCustomerSearch.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.npsDealCustomerSearch.FooterImage = HeaderImage3
        Me.npsDealCustomerSearch.FooterText = ""
        Me.npsDealCustomerSearch.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.ResultBrowser
        HeaderImage4.Image = Nothing
        Me.npsDealCustomerSearch.HeaderImage = HeaderImage4
        Me.npsDealCustomerSearch.HeaderText = "Complete Customer List"
        Me.npsDealCustomerSearch.IsExpanded = True
        Me.npsDealCustomerSearch.Location = New System.Drawing.Point(0, 0)
        Me.npsDealCustomerSearch.Name = "npsDealCustomerSearch"
        Me.npsDealCustomerSearch.OriginalFooterVisible = True
        Me.npsDealCustomerSearch.OriginalHeight = 0
        Me.npsDealCustomerSearch.Resizable = False
        Me.npsDealCustomerSearch.Size = New System.Drawing.Size(797, 592)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Windows2003
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle4
        Me.npsDealCustomerSearch.Style = PanelStyle1
        Me.npsDealCustomerSearch.TabIndex = 3
        '
        'pnCustomerList3
        '
        Me.pnCustomerList3.Controls.Add(Me.Label3)
        Me.pnCustomerList3.Controls.Add(Me.cmdCancel)
        Me.pnCustomerList3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerList3.Location = New System.Drawing.Point(0, 40)
        Me.pnCustomerList3.Name = "pnCustomerList3"
        Me.pnCustomerList3.Size = New System.Drawing.Size(797, 64)
        Me.pnCustomerList3.TabIndex = 2
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(645, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(144, 49)
        Me.cmdCancel.TabIndex = 45
        Me.cmdCancel.Text = "Close Customer List"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmCustomerList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 592)
        Me.Controls.Add(Me.npsDealCustomerSearch)
        Me.Name = "frmCustomerList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complete Customer List"
        Me.pnCustomerList2.ResumeLayout(False)
        Me.pnCustomerList2.PerformLayout()
        Me.pnCustomerList4.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npsDealCustomerSearch.ResumeLayout(False)
        Me.pnCustomerList3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnCustomerList2 As System.Windows.Forms.Panel
    Friend WithEvents txtVehicle As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerID As System.Windows.Forms.TextBox
    Friend WithEvents pnCustomerList1 As System.Windows.Forms.Panel
    Friend WithEvents pnCustomerList4 As System.Windows.Forms.Panel
    Friend WithEvents lvResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents npsDealCustomerSearch As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCustomerList3 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
#End Region
End Class
