<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompanySetupFirst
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
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle4 = New PureComponents.NicePanel.ContainerStyle
        PanelHeaderStyle10 = New PureComponents.NicePanel.PanelHeaderStyle
        PanelHeaderStyle11 = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompanySetupFirst))
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtCompanyEmail = New System.Windows.Forms.TextBox
        Me.txtCompanyPostal = New System.Windows.Forms.TextBox
        Me.pnCompany2 = New System.Windows.Forms.Panel
        Me.txtCompanyState = New System.Windows.Forms.TextBox
        Me.txtCompanyCity = New System.Windows.Forms.TextBox
        Me.txtCompanyAddr1 = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txCompanyID = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCompanyWebSite = New System.Windows.Forms.TextBox
        Me.txtCompanyFax = New System.Windows.Forms.MaskedTextBox
        Me.npCompanyInfo = New PureComponents.NicePanel.NicePanel
        Me.pnCompany1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCompanyOffice = New System.Windows.Forms.MaskedTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.npCompanyInfo.SuspendLayout()
        Me.pnCompany1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(172, 181)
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
        Me.Label39.Location = New System.Drawing.Point(12, 181)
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
        Me.Label40.Location = New System.Drawing.Point(12, 138)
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
        Me.Label42.Location = New System.Drawing.Point(12, 93)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 98
        Me.Label42.Text = "Company Name"
        '
        'txtCompanyEmail
        '
        Me.txtCompanyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyEmail.Location = New System.Drawing.Point(330, 154)
        Me.txtCompanyEmail.Name = "txtCompanyEmail"
        Me.txtCompanyEmail.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyEmail.TabIndex = 9
        '
        'txtCompanyPostal
        '
        Me.txtCompanyPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyPostal.Location = New System.Drawing.Point(234, 197)
        Me.txtCompanyPostal.Name = "txtCompanyPostal"
        Me.txtCompanyPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCompanyPostal.TabIndex = 6
        '
        'pnCompany2
        '
        Me.pnCompany2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCompany2.Location = New System.Drawing.Point(0, 0)
        Me.pnCompany2.Name = "pnCompany2"
        Me.pnCompany2.Size = New System.Drawing.Size(648, 32)
        Me.pnCompany2.TabIndex = 0
        '
        'txtCompanyState
        '
        Me.txtCompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyState.Location = New System.Drawing.Point(172, 197)
        Me.txtCompanyState.Name = "txtCompanyState"
        Me.txtCompanyState.Size = New System.Drawing.Size(56, 23)
        Me.txtCompanyState.TabIndex = 5
        '
        'txtCompanyCity
        '
        Me.txtCompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyCity.Location = New System.Drawing.Point(12, 197)
        Me.txtCompanyCity.Name = "txtCompanyCity"
        Me.txtCompanyCity.Size = New System.Drawing.Size(152, 23)
        Me.txtCompanyCity.TabIndex = 4
        '
        'txtCompanyAddr1
        '
        Me.txtCompanyAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyAddr1.Location = New System.Drawing.Point(12, 154)
        Me.txtCompanyAddr1.Name = "txtCompanyAddr1"
        Me.txtCompanyAddr1.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyAddr1.TabIndex = 3
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 112)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyName.TabIndex = 2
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
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = Global.TorvoDex.My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(514, 226)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 11
        Me.cmdSave.Text = "Save and Continue"
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = Global.TorvoDex.My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(12, 226)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 12
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(330, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "WebSite"
        '
        'txtCompanyWebSite
        '
        Me.txtCompanyWebSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyWebSite.Location = New System.Drawing.Point(330, 197)
        Me.txtCompanyWebSite.Name = "txtCompanyWebSite"
        Me.txtCompanyWebSite.Size = New System.Drawing.Size(312, 23)
        Me.txtCompanyWebSite.TabIndex = 10
        '
        'txtCompanyFax
        '
        Me.txtCompanyFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyFax.Location = New System.Drawing.Point(490, 112)
        Me.txtCompanyFax.Mask = "(999) 000-0000"
        Me.txtCompanyFax.Name = "txtCompanyFax"
        Me.txtCompanyFax.Size = New System.Drawing.Size(152, 23)
        Me.txtCompanyFax.TabIndex = 8
        '
        'npCompanyInfo
        '
        Me.npCompanyInfo.BackColor = System.Drawing.Color.Transparent
        Me.npCompanyInfo.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage4.Transparency = 50
        Me.npCompanyInfo.ContainerImage = ContainerImage4
        Me.npCompanyInfo.ContextMenuButton = False
        Me.npCompanyInfo.Controls.Add(Me.pnCompany1)
        Me.npCompanyInfo.Controls.Add(Me.pnCompany2)
        Me.npCompanyInfo.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.npCompanyInfo.FooterImage = HeaderImage3
        Me.npCompanyInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCompanyInfo.FooterVisible = False
        Me.npCompanyInfo.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = Nothing
        Me.npCompanyInfo.HeaderImage = HeaderImage4
        Me.npCompanyInfo.HeaderText = "Company Information"
        Me.npCompanyInfo.IsExpanded = True
        Me.npCompanyInfo.Location = New System.Drawing.Point(0, 0)
        Me.npCompanyInfo.Name = "npCompanyInfo"
        Me.npCompanyInfo.OriginalFooterVisible = False
        Me.npCompanyInfo.OriginalHeight = 0
        Me.npCompanyInfo.Resizable = False
        Me.npCompanyInfo.Size = New System.Drawing.Size(648, 321)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Curved
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Default
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.RoundedRectangle
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle10
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle11.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle11.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle11.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle11.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle11.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle11.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle4.HeaderStyle = PanelHeaderStyle11
        Me.npCompanyInfo.Style = PanelStyle4
        Me.npCompanyInfo.TabIndex = 6
        '
        'pnCompany1
        '
        Me.pnCompany1.Controls.Add(Me.Label3)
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
        Me.pnCompany1.Size = New System.Drawing.Size(648, 289)
        Me.pnCompany1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(9, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(633, 80)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'txtCompanyOffice
        '
        Me.txtCompanyOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyOffice.Location = New System.Drawing.Point(330, 112)
        Me.txtCompanyOffice.Mask = "(999) 000-0000"
        Me.txtCompanyOffice.Name = "txtCompanyOffice"
        Me.txtCompanyOffice.Size = New System.Drawing.Size(152, 23)
        Me.txtCompanyOffice.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(490, 96)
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
        Me.Label26.Location = New System.Drawing.Point(330, 96)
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
        Me.Label23.Location = New System.Drawing.Point(330, 138)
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
        Me.Label29.Location = New System.Drawing.Point(234, 181)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 102
        Me.Label29.Text = "Postal"
        '
        'frmCompanySetupFirst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 321)
        Me.ControlBox = False
        Me.Controls.Add(Me.npCompanyInfo)
        Me.Name = "frmCompanySetupFirst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Setup"
        Me.npCompanyInfo.ResumeLayout(False)
        Me.pnCompany1.ResumeLayout(False)
        Me.pnCompany1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyPostal As System.Windows.Forms.TextBox
    Friend WithEvents pnCompany2 As System.Windows.Forms.Panel
    Friend WithEvents txtCompanyState As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txCompanyID As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyWebSite As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents npCompanyInfo As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCompany1 As System.Windows.Forms.Panel
    Friend WithEvents txtCompanyOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
