<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegister))
        Dim containerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim headerImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim headerImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim panelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim containerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim panelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim panelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.pnCompany2 = New System.Windows.Forms.Panel
        Me.txCompanyID = New System.Windows.Forms.TextBox
        Me.pnCompany1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtCompanyEmail = New System.Windows.Forms.TextBox
        Me.cmdRunReport = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npReports = New PureComponents.NicePanel.NicePanel
        Me.WebClient1 = New System.Net.WebClient
        Me.pnCompany1.SuspendLayout()
        Me.npReports.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnCompany2
        '
        Me.pnCompany2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCompany2.Location = New System.Drawing.Point(0, 0)
        Me.pnCompany2.Name = "pnCompany2"
        Me.pnCompany2.Size = New System.Drawing.Size(472, 32)
        Me.pnCompany2.TabIndex = 0
        '
        'txCompanyID
        '
        Me.txCompanyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txCompanyID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCompanyID.Location = New System.Drawing.Point(319, 384)
        Me.txCompanyID.Name = "txCompanyID"
        Me.txCompanyID.Size = New System.Drawing.Size(120, 23)
        Me.txCompanyID.TabIndex = 47
        '
        'pnCompany1
        '
        Me.pnCompany1.Controls.Add(Me.Label1)
        Me.pnCompany1.Controls.Add(Me.RadioButton2)
        Me.pnCompany1.Controls.Add(Me.RadioButton1)
        Me.pnCompany1.Controls.Add(Me.Label23)
        Me.pnCompany1.Controls.Add(Me.txtCompanyEmail)
        Me.pnCompany1.Controls.Add(Me.cmdRunReport)
        Me.pnCompany1.Controls.Add(Me.cmdCancel)
        Me.pnCompany1.Controls.Add(Me.txCompanyID)
        Me.pnCompany1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCompany1.Location = New System.Drawing.Point(0, 32)
        Me.pnCompany1.Name = "pnCompany1"
        Me.pnCompany1.Size = New System.Drawing.Size(472, 354)
        Me.pnCompany1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(450, 130)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'RadioButton2
        '
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(238, 147)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(224, 91)
        Me.RadioButton2.TabIndex = 130
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "I am NOT currently a customer and would like to activate my FREE 30-Day demo of D" & _
            "ealership Director"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(12, 147)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(211, 91)
        Me.RadioButton1.TabIndex = 129
        Me.RadioButton1.Text = "I am currently a customer and would like to activate / upgrade my version of Deal" & _
            "ership Director"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(12, 241)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 124
        Me.Label23.Text = "Email Address or if you downloaded from"
        '
        'txtCompanyEmail
        '
        Me.txtCompanyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyEmail.Location = New System.Drawing.Point(12, 257)
        Me.txtCompanyEmail.Name = "txtCompanyEmail"
        Me.txtCompanyEmail.Size = New System.Drawing.Size(450, 23)
        Me.txtCompanyEmail.TabIndex = 118
        '
        'cmdRunReport
        '
        Me.cmdRunReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRunReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRunReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRunReport.ForeColor = System.Drawing.Color.Blue
        Me.cmdRunReport.Image = My.Resources.Resources.web_down
        Me.cmdRunReport.Location = New System.Drawing.Point(12, 286)
        Me.cmdRunReport.Name = "cmdRunReport"
        Me.cmdRunReport.Size = New System.Drawing.Size(198, 56)
        Me.cmdRunReport.TabIndex = 109
        Me.cmdRunReport.Text = "Activate / Uprade Dealership Director"
        Me.cmdRunReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(264, 286)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(198, 56)
        Me.cmdCancel.TabIndex = 110
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'npReports
        '
        Me.npReports.BackColor = System.Drawing.Color.Transparent
        Me.npReports.CollapseButton = False
        containerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        containerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        containerImage1.Image = Nothing
        containerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        containerImage1.Transparency = 50
        Me.npReports.ContainerImage = containerImage1
        Me.npReports.ContextMenuButton = False
        Me.npReports.Controls.Add(Me.pnCompany1)
        Me.npReports.Controls.Add(Me.pnCompany2)
        Me.npReports.Dock = System.Windows.Forms.DockStyle.Fill
        headerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        headerImage1.Image = Nothing
        Me.npReports.FooterImage = headerImage1
        Me.npReports.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npReports.FooterVisible = False
        Me.npReports.ForeColor = System.Drawing.Color.Black
        headerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        headerImage2.Image = Nothing
        Me.npReports.HeaderImage = headerImage2
        Me.npReports.HeaderText = "Dealership Director Activation / Upgrading"
        Me.npReports.IsExpanded = True
        Me.npReports.Location = New System.Drawing.Point(0, 0)
        Me.npReports.Name = "npReports"
        Me.npReports.OriginalFooterVisible = False
        Me.npReports.OriginalHeight = 0
        Me.npReports.Resizable = False
        Me.npReports.Size = New System.Drawing.Size(472, 386)
        containerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        containerStyle1.BaseColor = System.Drawing.Color.Transparent
        containerStyle1.BorderColor = System.Drawing.Color.DarkRed
        containerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded
        containerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        containerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        containerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        containerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        containerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        containerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        containerStyle1.ForeColor = System.Drawing.Color.Black
        containerStyle1.Shape = PureComponents.NicePanel.Shape.Azure
        panelStyle1.ContainerStyle = containerStyle1
        panelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        panelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        panelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        panelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        panelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        panelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        panelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        panelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        panelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        panelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        panelStyle1.FooterStyle = panelHeaderStyle1
        panelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        panelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        panelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        panelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        panelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        panelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        panelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        panelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        panelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        panelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        panelStyle1.HeaderStyle = panelHeaderStyle2
        Me.npReports.Style = panelStyle1
        Me.npReports.TabIndex = 7
        '
        'WebClient1
        '
        Me.WebClient1.BaseAddress = ""
        Me.WebClient1.CachePolicy = Nothing
        Me.WebClient1.Credentials = Nothing
        Me.WebClient1.Encoding = CType(resources.GetObject("WebClient1.Encoding"), System.Text.Encoding)
        Me.WebClient1.Headers = CType(resources.GetObject("WebClient1.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient1.QueryString = CType(resources.GetObject("WebClient1.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient1.UseDefaultCredentials = False
        '
        'frmRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 386)
        Me.ControlBox = False
        Me.Controls.Add(Me.npReports)
        Me.Name = "frmRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dealership Director Activation / Upgrading"
        Me.pnCompany1.ResumeLayout(False)
        Me.pnCompany1.PerformLayout()
        Me.npReports.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnCompany2 As System.Windows.Forms.Panel
    Friend WithEvents cmdRunReport As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txCompanyID As System.Windows.Forms.TextBox
    Friend WithEvents pnCompany1 As System.Windows.Forms.Panel
    Friend WithEvents npReports As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyEmail As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents WebClient1 As System.Net.WebClient
End Class
