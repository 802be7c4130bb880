Partial Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim UltraTab78 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab79 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab80 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage27 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage53 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage54 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle53 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle54 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Appearance47.Image = 1
        Appearance47.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance47.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab78.Appearance = Appearance47
        UltraTab78.TabPage = Me.UltraTabPageControl6
        UltraTab78.Text = "Buyer Information"
        Appearance48.Image = 1
        Appearance48.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance48.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab79.Appearance = Appearance48
        UltraTab79.TabPage = Me.UltraTabPageControl7
        UltraTab79.Text = "Co-Buyer Information"
        Appearance49.Image = 2
        Appearance49.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance49.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraTab80.Appearance = Appearance49
        UltraTab80.TabPage = Me.UltraTabPageControl8
        UltraTab80.Text = "Assets / Debts"
        Me.utCustomer.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab78, UltraTab79, UltraTab80})
        Me.utCustomer.TabSize = New System.Drawing.Size(175, 0)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(863, 568)
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(872, 514)
        Me.pnCustomerInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnCustomerInfo3.Controls.Add(Me.cmdSave)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdPrint)
        Me.pnCustomerInfo3.Controls.Add(Me.cmdCancel)
        Me.pnCustomerInfo3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnCustomerInfo3.Location = New System.Drawing.Point(0, 642)
        Me.pnCustomerInfo3.Name = "pnCustomerInfo3"
        Me.pnCustomerInfo3.Size = New System.Drawing.Size(867, 63)
        Me.pnCustomerInfo3.TabIndex = 2
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(12, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "Save"
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(146, 4)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 1
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(727, 4)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.npCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.npCustomer.CollapseButton = False
        ContainerImage27.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage27.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage27.Image = Nothing
        ContainerImage27.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage27.Transparency = 50
        Me.npCustomer.ContainerImage = ContainerImage27
        Me.npCustomer.ContextMenuButton = False
        Me.npCustomer.Controls.Add(Me.Panel8)
        Me.npCustomer.Controls.Add(Me.pnCustomerInfo3)
        Me.npCustomer.Controls.Add(Me.pnCustomerInfo1)
        Me.npCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage53.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage53.Image = Nothing
        Me.npCustomer.FooterImage = HeaderImage53
        Me.npCustomer.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npCustomer.FooterVisible = False
        Me.npCustomer.ForeColor = System.Drawing.Color.Black
        HeaderImage54.ClipArt = PureComponents.NicePanel.ImageClipArt.Whiteboard
        HeaderImage54.Image = Nothing
        Me.npCustomer.HeaderImage = HeaderImage54
        Me.npCustomer.HeaderText = "Credit Application"
        Me.npCustomer.IsExpanded = True
        Me.npCustomer.Location = New System.Drawing.Point(0, 0)
        Me.npCustomer.Name = "npCustomer"
        Me.npCustomer.OriginalFooterVisible = False
        Me.npCustomer.OriginalHeight = 0
        Me.npCustomer.Resizable = False
        Me.npCustomer.Size = New System.Drawing.Size(867, 705)
        ContainerStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle7.BaseColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.None
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle53.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle53.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle53.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle53.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle53.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle53.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle53.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle7.FooterStyle = PanelHeaderStyle53
        PanelHeaderStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle54.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle54.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle54.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle54.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle54.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle54.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle54.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle54.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle7.HeaderStyle = PanelHeaderStyle54
        Me.npCustomer.Style = PanelStyle7
        Me.npCustomer.TabIndex = 6
        Me.pnCustomerInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnCustomerInfo1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerInfo1.Location = New System.Drawing.Point(0, 0)
        Me.pnCustomerInfo1.Name = "pnCustomerInfo1"
        Me.pnCustomerInfo1.Size = New System.Drawing.Size(867, 47)
        Me.pnCustomerInfo1.TabIndex = 1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 705)
        Me.ControlBox = False
        Me.Controls.Add(Me.npCustomer)
        Me.Name = "frmCustomerCreditReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credit Application"
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.npBuyerInfo.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.npCoBuyer.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.npAssetsDebts.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.cboLender, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.utCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utCustomer.ResumeLayout(False)
        Me.pnCustomerInfo3.ResumeLayout(False)
        Me.npCustomer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
