Partial Class frmVehDetails
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance


        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.Gray
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FixedSingle
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VisualStudio2003
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.SolidColor
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.ExtraSmall
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Silver
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.VeryLarge
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npVehDetails.Style = PanelStyle1
        Me.npVehDetails.TabIndex = 0
        Me.Panel2.AutoScrollMargin = New System.Drawing.Size(5, 5)
        Me.Panel2.Controls.Add(Me.utVehicle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(824, 653)
        Me.Panel2.TabIndex = 1
        '
        'utVehicle
        '
        Me.utVehicle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.utVehicle.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utVehicle.Controls.Add(Me.UltraTabPageControl1)
        Me.utVehicle.Controls.Add(Me.UltraTabPageControl2)
        Me.utVehicle.Controls.Add(Me.UltraTabPageControl3)
        Me.utVehicle.Controls.Add(Me.utpPictures)
        Me.utVehicle.Controls.Add(Me.UltraTabPageControl5)
        Me.utVehicle.Controls.Add(Me.UltraTabPageControl6)
        Me.utVehicle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utVehicle.Location = New System.Drawing.Point(5, 5)
        Me.utVehicle.Name = "utVehicle"
        Me.utVehicle.NavigationStyle = CType(1, Infragistics.Win.UltraWinTabControl.NavigationStyle)
        Me.utVehicle.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox15})
        Me.utVehicle.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utVehicle.Size = New System.Drawing.Size(814, 643)
        Me.utVehicle.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Wizard
        Me.utVehicle.TabButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.utVehicle.TabIndex = 0
        Me.utVehicle.TabLayoutStyle = CType(2, Infragistics.Win.UltraWinTabs.TabLayoutStyle)
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.SizeInPoints = 10.0!
        UltraTab1.Appearance = Appearance5
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Vehicle Info"
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 10.0!
        UltraTab2.Appearance = Appearance6
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Vehicle Info Cont."
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.SizeInPoints = 10.0!
        UltraTab3.Appearance = Appearance7
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Recon / Costs"
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.SizeInPoints = 10.0!
        UltraTab4.Appearance = Appearance8
        UltraTab4.TabPage = Me.utpPictures
        UltraTab4.Text = "Pictures"
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.SizeInPoints = 10.0!
        UltraTab5.Appearance = Appearance9
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Buyers Guide"
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.SizeInPoints = 10.0!
        UltraTab6.Appearance = Appearance10
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Notes / Comments"
        UltraTab6.Visible = False
        Me.utVehicle.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.utVehicle.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox15)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(810, 617)
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 40)
        Me.Panel1.TabIndex = 0
        '
        'ilVehicle
        '
        Me.ilVehicle.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ilVehicle.ImageSize = New System.Drawing.Size(16, 16)
        Me.ilVehicle.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmVehDetails
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(824, 693)
        Me.ControlBox = False
        Me.Controls.Add(Me.npVehDetails)
        Me.Name = "frmVehDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle Details"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.cbovdNewUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdInventoryType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdVehicleType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.cbovdStateRegistered, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.txtvdTotalCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdROTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdVehicleCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.txtvdWebWholesale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdWebRetailPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdAskingPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.txtvdMSRP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvbWholeSaleBook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdRetailBook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtvdMileageIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdFuelType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovbTransmission, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdCylinders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdTrimColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdBodyStyle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdModel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdMake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.txtvdPurchaseAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdVehicleSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.ugAccessories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.cbovdDealersBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.cbovdTitleIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.cbovdHowPaid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.txtvdFloorAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.txtvdTireWasteFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdWeightFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvdLicenseFee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.lvRecon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.txtvdReconCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdReconPayMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdReconSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbovdReconDesc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utpPictures.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.pbVehImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.txtWarrantyParts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyLabor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osWarrantyOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osWarrantyBuyerGuide1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.osWarrantySelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npVehDetails.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.utVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utVehicle.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class 'frmVehDetails
