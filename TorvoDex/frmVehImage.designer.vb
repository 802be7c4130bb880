<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehImage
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle1 = New PureComponents.NicePanel.ContainerStyle
        PanelHeaderStyle1 = New PureComponents.NicePanel.PanelHeaderStyle
        PanelHeaderStyle2 = New PureComponents.NicePanel.PanelHeaderStyle
        Me.npAddEditVehImage = New PureComponents.NicePanel.NicePanel
        Me.pnEditEmployees2 = New System.Windows.Forms.Panel
        Me.pnEditImages = New System.Windows.Forms.Panel
        Me.pnCommands = New System.Windows.Forms.Panel
        Me.pnImage = New System.Windows.Forms.Panel
        Me.pbVehImage = New System.Windows.Forms.PictureBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdUpdateImage = New System.Windows.Forms.Button
        Me.cmdSelectImage = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtImageName = New System.Windows.Forms.TextBox
        Me.txtImageDescription = New System.Windows.Forms.TextBox
        Me.FileOpenDlg = New System.Windows.Forms.OpenFileDialog
        Me.npAddEditVehImage.SuspendLayout()
        Me.pnCommands.SuspendLayout()
        Me.pnImage.SuspendLayout()
        CType(Me.pbVehImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npAddEditVehImage
        '
        Me.npAddEditVehImage.BackColor = System.Drawing.Color.Transparent
        Me.npAddEditVehImage.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Stretched
        ContainerImage1.Transparency = 50
        Me.npAddEditVehImage.ContainerImage = ContainerImage1
        Me.npAddEditVehImage.ContextMenuButton = False
        Me.npAddEditVehImage.Controls.Add(Me.pnImage)
        Me.npAddEditVehImage.Controls.Add(Me.pnCommands)
        Me.npAddEditVehImage.Controls.Add(Me.pnEditEmployees2)
        Me.npAddEditVehImage.Controls.Add(Me.pnEditImages)
        Me.npAddEditVehImage.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npAddEditVehImage.FooterImage = HeaderImage1
        Me.npAddEditVehImage.FooterText = ""
        Me.npAddEditVehImage.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.ImageIcon35
        HeaderImage2.Image = Global.TorvoDex.My.Resources.Resources.My_Pictures2
        Me.npAddEditVehImage.HeaderImage = HeaderImage2
        Me.npAddEditVehImage.HeaderText = "Add Edit Vehicle Image"
        Me.npAddEditVehImage.IsExpanded = True
        Me.npAddEditVehImage.Location = New System.Drawing.Point(0, 0)
        Me.npAddEditVehImage.Name = "npAddEditVehImage"
        Me.npAddEditVehImage.OriginalFooterVisible = True
        Me.npAddEditVehImage.OriginalHeight = 0
        Me.npAddEditVehImage.Resizable = False
        Me.npAddEditVehImage.Size = New System.Drawing.Size(677, 582)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FullBorder
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Centre
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RectangleStandard
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Bold
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradiant
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Ex_Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npAddEditVehImage.Style = PanelStyle1
        Me.npAddEditVehImage.TabIndex = 3
        '
        'pnEditEmployees2
        '
        Me.pnEditEmployees2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditEmployees2.Location = New System.Drawing.Point(0, 564)
        Me.pnEditEmployees2.Name = "pnEditEmployees2"
        Me.pnEditEmployees2.Size = New System.Drawing.Size(677, 18)
        Me.pnEditEmployees2.TabIndex = 1
        '
        'pnEditImages
        '
        Me.pnEditImages.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnEditImages.Location = New System.Drawing.Point(0, 0)
        Me.pnEditImages.Name = "pnEditImages"
        Me.pnEditImages.Size = New System.Drawing.Size(677, 40)
        Me.pnEditImages.TabIndex = 0
        '
        'pnCommands
        '
        Me.pnCommands.Controls.Add(Me.txtImageDescription)
        Me.pnCommands.Controls.Add(Me.txtImageName)
        Me.pnCommands.Controls.Add(Me.Label2)
        Me.pnCommands.Controls.Add(Me.Label1)
        Me.pnCommands.Controls.Add(Me.cmdSelectImage)
        Me.pnCommands.Controls.Add(Me.cmdUpdateImage)
        Me.pnCommands.Controls.Add(Me.cmdOK)
        Me.pnCommands.Controls.Add(Me.cmdCancel)
        Me.pnCommands.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnCommands.Location = New System.Drawing.Point(0, 389)
        Me.pnCommands.Name = "pnCommands"
        Me.pnCommands.Size = New System.Drawing.Size(677, 175)
        Me.pnCommands.TabIndex = 2
        '
        'pnImage
        '
        Me.pnImage.Controls.Add(Me.pbVehImage)
        Me.pnImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnImage.Location = New System.Drawing.Point(0, 40)
        Me.pnImage.Name = "pnImage"
        Me.pnImage.Size = New System.Drawing.Size(677, 349)
        Me.pnImage.TabIndex = 3
        '
        'pbVehImage
        '
        Me.pbVehImage.BackColor = System.Drawing.Color.White
        Me.pbVehImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbVehImage.Location = New System.Drawing.Point(0, 0)
        Me.pbVehImage.Name = "pbVehImage"
        Me.pbVehImage.Size = New System.Drawing.Size(677, 349)
        Me.pbVehImage.TabIndex = 0
        Me.pbVehImage.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = Global.TorvoDex.My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(259, -74)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(128, 69)
        Me.cmdOK.TabIndex = 19
        Me.cmdOK.Text = "Add / Update"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = Global.TorvoDex.My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(537, 121)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 48)
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdUpdateImage
        '
        Me.cmdUpdateImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdUpdateImage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdUpdateImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateImage.ForeColor = System.Drawing.Color.Blue
        Me.cmdUpdateImage.Image = Global.TorvoDex.My.Resources.Resources.drive_disk
        Me.cmdUpdateImage.Location = New System.Drawing.Point(12, 121)
        Me.cmdUpdateImage.Name = "cmdUpdateImage"
        Me.cmdUpdateImage.Size = New System.Drawing.Size(128, 48)
        Me.cmdUpdateImage.TabIndex = 21
        Me.cmdUpdateImage.Text = "Add / Update"
        Me.cmdUpdateImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdUpdateImage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdSelectImage
        '
        Me.cmdSelectImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSelectImage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSelectImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectImage.ForeColor = System.Drawing.Color.Blue
        Me.cmdSelectImage.Image = Global.TorvoDex.My.Resources.Resources.My_Pictures2
        Me.cmdSelectImage.Location = New System.Drawing.Point(146, 121)
        Me.cmdSelectImage.Name = "cmdSelectImage"
        Me.cmdSelectImage.Size = New System.Drawing.Size(128, 48)
        Me.cmdSelectImage.TabIndex = 22
        Me.cmdSelectImage.Text = "Select Image"
        Me.cmdSelectImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSelectImage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Image Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Image Description"
        '
        'txtImageName
        '
        Me.txtImageName.Location = New System.Drawing.Point(132, 6)
        Me.txtImageName.Name = "txtImageName"
        Me.txtImageName.Size = New System.Drawing.Size(533, 20)
        Me.txtImageName.TabIndex = 25
        '
        'txtImageDescription
        '
        Me.txtImageDescription.Location = New System.Drawing.Point(132, 33)
        Me.txtImageDescription.Multiline = True
        Me.txtImageDescription.Name = "txtImageDescription"
        Me.txtImageDescription.Size = New System.Drawing.Size(533, 82)
        Me.txtImageDescription.TabIndex = 26
        '
        'frmVehImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 582)
        Me.Controls.Add(Me.npAddEditVehImage)
        Me.Name = "frmVehImage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Edit Vehicle Image"
        Me.npAddEditVehImage.ResumeLayout(False)
        Me.pnCommands.ResumeLayout(False)
        Me.pnCommands.PerformLayout()
        Me.pnImage.ResumeLayout(False)
        CType(Me.pbVehImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npAddEditVehImage As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnCommands As System.Windows.Forms.Panel
    Friend WithEvents pnEditEmployees2 As System.Windows.Forms.Panel
    Friend WithEvents pnEditImages As System.Windows.Forms.Panel
    Friend WithEvents pnImage As System.Windows.Forms.Panel
    Friend WithEvents pbVehImage As System.Windows.Forms.PictureBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtImageDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtImageName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSelectImage As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateImage As System.Windows.Forms.Button
    Friend WithEvents FileOpenDlg As System.Windows.Forms.OpenFileDialog
End Class
