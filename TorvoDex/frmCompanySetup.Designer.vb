<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompanySetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents npCompanyInfo As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCompany1 As System.Windows.Forms.Panel
    Friend WithEvents txCompanyID As System.Windows.Forms.TextBox
    Friend WithEvents pnCompany2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyWebSite As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCompanyOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyState As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle3, PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle2 = New PureComponents.NicePanel.ContainerStyle
        PanelHeaderStyle3 = New PureComponents.NicePanel.PanelHeaderStyle
        PanelHeaderStyle4 = New PureComponents.NicePanel.PanelHeaderStyle
        Me.npCompanyInfo = New PureComponents.NicePanel.NicePanel
        Me.pnCompany1 = New System.Windows.Forms.Panel
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCompanyWebSite = New System.Windows.Forms.TextBox
        Me.txtCompanyFax = New System.Windows.Forms.MaskedTextBox
        Me.txtCompanyOffice = New System.Windows.Forms.MaskedTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtCompanyEmail = New System.Windows.Forms.TextBox
        Me.txtCompanyPostal = New System.Windows.Forms.TextBox
        Me.txtCompanyState = New System.Windows.Forms.TextBox
        Me.txtCompanyCity = New System.Windows.Forms.TextBox
        Me.txtCompanyAddr1 = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txCompanyID = New System.Windows.Forms.TextBox
        Me.pnCompany2 = New System.Windows.Forms.Panel
        Me.npCompanyInfo.SuspendLayout()
        Me.pnCompany1.SuspendLayout()
        Me.SuspendLayout()
        '
        'npCompanyInfo
        '
        Me.npCompanyInfo.BackColor = System.Drawing.Color.Transparent
        Me.npCompanyInfo.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.NoneSelected
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Stretch
        ContainerImage6.Transparency = 50
        Me.npCompanyInfo.ContainerImage = ContainerImage6
        Me.npCompanyInfo.ContextMenuButton = False
        Me.npCompanyInfo.Controls.Add(Me.pnCompany1)
        Me.npCompanyInfo.Controls.Add(Me.pnCompany2)
        Me.npCompanyInfo.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.NoneSelected
        HeaderImage4.Image = Nothing
        Me.npCompanyInfo.FooterImage = HeaderImage4
        Me.npCompanyInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCompanyInfo.FooterVisible = False
        Me.npCompanyInfo.ForeColor = System.Drawing.Color.Black
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.NoneSelected
        HeaderImage5.Image = Nothing
        Me.npCompanyInfo.HeaderImage = HeaderImage5
        Me.npCompanyInfo.HeaderText = "Company Information"
        Me.npCompanyInfo.IsExpanded = True
        Me.npCompanyInfo.Location = New System.Drawing.Point(0, 0)
        Me.npCompanyInfo.Name = "npCompanyInfo"
        Me.npCompanyInfo.OriginalFooterVisible = False
        Me.npCompanyInfo.OriginalHeight = 0
        Me.npCompanyInfo.Resizable = False
        Me.npCompanyInfo.Size = New System.Drawing.Size(342, 371)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.n3DHighlight
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.npCompanyInfo.Style = PanelStyle2
        Me.npCompanyInfo.TabIndex = 5
        '
        'pnCompany1
        '
        Me.pnCompany1.Controls.Add(Me.cmdSave)
        Me.pnCompany1.Controls.Add(Me.cmdCancel)
        Me.pnCompany1.Controls.Add(Me.Label1)
        Me.pnCompany1.Controls.Add(Me.txtCompanyWebSite)
        Me.pnCompany1.Controls.Add(Me.txtCompanyFax)
        Me.pnCompany1.Controls.Add(Me.txtCompanyOffice)
        Me.pnCompany1.Controls.Add(Me.Label25)
        Me.pnCompany1.Controls.Add(Me.Label26)
        Me.pnCompany1.Controls.Add(Me.Label23)
        Me.pnCompany1.Controls.Add(Me.Label29)
        Me.pnCompany1.Controls.Add(Me.Label38)
        Me.pnCompany1.Controls.Add(Me.Label39)
        Me.pnCompany1.Controls.Add(Me.Label40)
        Me.pnCompany1.Controls.Add(Me.Label42)
        Me.pnCompany1.Controls.Add(Me.txtCompanyEmail)
        Me.pnCompany1.Controls.Add(Me.txtCompanyPostal)
        Me.pnCompany1.Controls.Add(Me.txtCompanyState)
        Me.pnCompany1.Controls.Add(Me.txtCompanyCity)
        Me.pnCompany1.Controls.Add(Me.txtCompanyAddr1)
        Me.pnCompany1.Controls.Add(Me.txtCompanyName)
        Me.pnCompany1.Controls.Add(Me.txCompanyID)
        Me.pnCompany1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCompany1.Location = New System.Drawing.Point(0, 32)
        Me.pnCompany1.Name = "pnCompany1"
        Me.pnCompany1.Size = New System.Drawing.Size(342, 339)
        Me.pnCompany1.TabIndex = 1
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(12, 276)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 109
        Me.cmdSave.Text = "Save"
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(196, 276)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 110
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 231)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "WebSite"
        '
        'txtCompanyWebSite
        '
        Me.txtCompanyWebSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyWebSite.Location = New System.Drawing.Point(12, 247)
        Me.txtCompanyWebSite.Name = "txtCompanyWebSite"
        Me.txtCompanyWebSite.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyWebSite.TabIndex = 107
        '
        'txtCompanyFax
        '
        Me.txtCompanyFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyFax.Location = New System.Drawing.Point(172, 159)
        Me.txtCompanyFax.Mask = "(999) 000-0000"
        Me.txtCompanyFax.Name = "txtCompanyFax"
        Me.txtCompanyFax.Size = New System.Drawing.Size(152, 23)
        Me.txtCompanyFax.TabIndex = 96
        '
        'txtCompanyOffice
        '
        Me.txtCompanyOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyOffice.Location = New System.Drawing.Point(12, 159)
        Me.txtCompanyOffice.Mask = "(999) 000-0000"
        Me.txtCompanyOffice.Name = "txtCompanyOffice"
        Me.txtCompanyOffice.Size = New System.Drawing.Size(152, 23)
        Me.txtCompanyOffice.TabIndex = 95
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(172, 143)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 106
        Me.Label25.Text = "Fax Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(12, 143)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Office Number"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(12, 187)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 103
        Me.Label23.Text = "Email Addr"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(234, 101)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 102
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(172, 101)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 101
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(12, 101)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 100
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(12, 58)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 99
        Me.Label40.Text = "Current Address"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(12, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 98
        Me.Label42.Text = "Company Name"
        '
        'txtCompanyEmail
        '
        Me.txtCompanyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyEmail.Location = New System.Drawing.Point(12, 203)
        Me.txtCompanyEmail.Name = "txtCompanyEmail"
        Me.txtCompanyEmail.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyEmail.TabIndex = 97
        '
        'txtCompanyPostal
        '
        Me.txtCompanyPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyPostal.Location = New System.Drawing.Point(234, 117)
        Me.txtCompanyPostal.Name = "txtCompanyPostal"
        Me.txtCompanyPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCompanyPostal.TabIndex = 94
        '
        'txtCompanyState
        '
        Me.txtCompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyState.Location = New System.Drawing.Point(172, 117)
        Me.txtCompanyState.Name = "txtCompanyState"
        Me.txtCompanyState.Size = New System.Drawing.Size(56, 23)
        Me.txtCompanyState.TabIndex = 93
        '
        'txtCompanyCity
        '
        Me.txtCompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyCity.Location = New System.Drawing.Point(12, 117)
        Me.txtCompanyCity.Name = "txtCompanyCity"
        Me.txtCompanyCity.Size = New System.Drawing.Size(152, 23)
        Me.txtCompanyCity.TabIndex = 92
        '
        'txtCompanyAddr1
        '
        Me.txtCompanyAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyAddr1.Location = New System.Drawing.Point(12, 74)
        Me.txtCompanyAddr1.Name = "txtCompanyAddr1"
        Me.txtCompanyAddr1.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyAddr1.TabIndex = 90
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 32)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyName.TabIndex = 89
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
        'pnCompany2
        '
        Me.pnCompany2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCompany2.Location = New System.Drawing.Point(0, 0)
        Me.pnCompany2.Name = "pnCompany2"
        Me.pnCompany2.Size = New System.Drawing.Size(342, 32)
        Me.pnCompany2.TabIndex = 0
        '
        'frmCompanySetup
        '
        Me.ClientSize = New System.Drawing.Size(342, 371)
        Me.ControlBox = False
        Me.Controls.Add(Me.npCompanyInfo)
        Me.Name = "frmCompanySetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Information"
        Me.npCompanyInfo.ResumeLayout(False)
        Me.pnCompany1.ResumeLayout(False)
        Me.pnCompany1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
