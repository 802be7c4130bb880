<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDealType
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim Appearance1 As Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance
		Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
		Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle
		Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDealType))
		Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
		Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
		Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
		PanelStyle1 = New PureComponents.NicePanel.PanelStyle
		ContainerStyle1 = New PureComponents.NicePanel.ContainerStyle
		PanelHeaderStyle1 = New PureComponents.NicePanel.PanelHeaderStyle
		PanelHeaderStyle2 = New PureComponents.NicePanel.PanelHeaderStyle
		Appearance1 = New Infragistics.Win.Appearance
		Appearance2 = New Infragistics.Win.Appearance
		Me.npSDealType = New PureComponents.NicePanel.NicePanel
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.cmdOK = New System.Windows.Forms.Button
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.osSDealType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.ilSDealType = New System.Windows.Forms.ImageList(Me.components)
		Me.npSDealType.SuspendLayout()
		Me.Panel2.SuspendLayout()
		CType(Me.osSDealType, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'npSDealType
		'
		Me.npSDealType.BackColor = System.Drawing.Color.Transparent
		Me.npSDealType.CollapseButton = False
		ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
		ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
		ContainerImage1.Image = Nothing
		ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
		ContainerImage1.Transparency = 50
		Me.npSDealType.ContainerImage = ContainerImage1
		Me.npSDealType.ContextMenuButton = False
		Me.npSDealType.Controls.Add(Me.Panel2)
		Me.npSDealType.Controls.Add(Me.Panel1)
		Me.npSDealType.Dock = System.Windows.Forms.DockStyle.Fill
		HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
		HeaderImage1.Image = Nothing
		Me.npSDealType.FooterImage = HeaderImage1
		Me.npSDealType.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
		Me.npSDealType.FooterVisible = False
		Me.npSDealType.ForeColor = System.Drawing.Color.Black
		HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
		HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
		Me.npSDealType.HeaderImage = HeaderImage2
		Me.npSDealType.HeaderText = "Select Deal Type"
		Me.npSDealType.IsExpanded = True
		Me.npSDealType.Location = New System.Drawing.Point(0, 0)
		Me.npSDealType.Name = "npSDealType"
		Me.npSDealType.OriginalFooterVisible = False
		Me.npSDealType.OriginalHeight = 0
		Me.npSDealType.Resizable = False
		Me.npSDealType.Size = New System.Drawing.Size(256, 213)
		ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
		ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
		ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
		ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.ThreeD
		ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Center
		ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
		ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
		ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
		ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ContainerStyle1.ForeColor = System.Drawing.Color.Black
		ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
		PanelStyle1.ContainerStyle = ContainerStyle1
		PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonalLinear
		PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
		PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
		PanelStyle1.FooterStyle = PanelHeaderStyle1
		PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
		PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
		PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
		PanelStyle1.HeaderStyle = PanelHeaderStyle2
		Me.npSDealType.Style = PanelStyle1
		Me.npSDealType.TabIndex = 0
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.cmdOK)
		Me.Panel2.Controls.Add(Me.cmdCancel)
		Me.Panel2.Controls.Add(Me.osSDealType)
		Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel2.Location = New System.Drawing.Point(0, 40)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(256, 173)
		Me.Panel2.TabIndex = 1
		'
		'cmdOK
		'
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.Color.Blue
		Me.cmdOK.Image = My.Resources.Resources.drive_disk
		Me.cmdOK.Location = New System.Drawing.Point(12, 114)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.Size = New System.Drawing.Size(112, 48)
		Me.cmdOK.TabIndex = 7
		Me.cmdOK.Text = "Save"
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
		Me.cmdCancel.Location = New System.Drawing.Point(132, 114)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
		Me.cmdCancel.TabIndex = 6
		Me.cmdCancel.Text = "Close"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		'
		'osSDealType
		'
		Appearance1.FontData.SizeInPoints = 18.0!
		Me.osSDealType.Appearance = Appearance1
		Me.osSDealType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.osSDealType.ItemAppearance = Appearance2
		ValueListItem1.DataValue = "Retail Finance"
		ValueListItem1.DisplayText = "Retail Finance"
		ValueListItem2.DataValue = "Retail Cash"
		ValueListItem2.DisplayText = "Retail Cash"
		ValueListItem3.DataValue = "Wholesale"
		ValueListItem3.DisplayText = "Wholesale"
		Me.osSDealType.Items.Add(ValueListItem1)
		Me.osSDealType.Items.Add(ValueListItem2)
		Me.osSDealType.Items.Add(ValueListItem3)
		Me.osSDealType.Location = New System.Drawing.Point(12, 6)
		Me.osSDealType.Name = "osSDealType"
		Me.osSDealType.Size = New System.Drawing.Size(232, 96)
		Me.osSDealType.TabIndex = 5
		'
		'Panel1
		'
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(256, 40)
		Me.Panel1.TabIndex = 0
		'
		'ilSDealType
		'
		Me.ilSDealType.ImageStream = CType(resources.GetObject("ilSDealType.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ilSDealType.TransparentColor = System.Drawing.Color.Transparent
		Me.ilSDealType.Images.SetKeyName(0, "")
		Me.ilSDealType.Images.SetKeyName(1, "")
		'
		'frmSDealType
		'
		Me.ClientSize = New System.Drawing.Size(256, 213)
		Me.ControlBox = False
		Me.Controls.Add(Me.npSDealType)
		Me.Name = "frmSDealType"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Select Deal Type"
		Me.npSDealType.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		CType(Me.osSDealType, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents npSDealType As PureComponents.NicePanel.NicePanel
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents ilSDealType As System.Windows.Forms.ImageList
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents cmdOK As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents osSDealType As Infragistics.Win.UltraWinEditors.UltraOptionSet
#End Region
End Class
