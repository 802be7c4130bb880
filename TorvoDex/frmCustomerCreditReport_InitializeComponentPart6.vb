Partial Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance55.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.FontData.BoldAsString = "True"
        Appearance55.FontData.Name = "Arial"
        Appearance55.FontData.SizeInPoints = 10.0!
        Appearance55.ForeColor = System.Drawing.Color.White
        Appearance55.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraCombo2.DisplayLayout.Override.HeaderAppearance = Appearance55
        Me.UltraCombo2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance56.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo2.DisplayLayout.Override.RowSelectorAppearance = Appearance56
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance57.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo2.DisplayLayout.Override.SelectedRowAppearance = Appearance57
        Me.UltraCombo2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraCombo2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraCombo2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraCombo2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraCombo2.DisplayMember = ""
        Me.UltraCombo2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.UltraCombo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraCombo2.Location = New System.Drawing.Point(232, 76)
        Me.UltraCombo2.Name = "UltraCombo2"
        Me.UltraCombo2.Size = New System.Drawing.Size(96, 24)
        Me.UltraCombo2.TabIndex = 8
        Me.UltraCombo2.ValueMember = ""
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(723, 59)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(81, 16)
        Me.Label124.TabIndex = 143
        Me.Label124.Text = "Mo Payment"
        '
        'txtBuyOtherCreditPmt2
        '
        Me.txtBuyOtherCreditPmt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditPmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditPmt2.Location = New System.Drawing.Point(723, 75)
        Me.txtBuyOtherCreditPmt2.Name = "txtBuyOtherCreditPmt2"
        Me.txtBuyOtherCreditPmt2.Size = New System.Drawing.Size(81, 23)
        Me.txtBuyOtherCreditPmt2.TabIndex = 12
        Me.txtBuyOtherCreditPmt2.Text = "$0.00"
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(98, 61)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(128, 16)
        Me.Label125.TabIndex = 141
        Me.Label125.Text = "Creditor Name"
        '
        'txtBuyOtherCreditName2
        '
        Me.txtBuyOtherCreditName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditName2.Location = New System.Drawing.Point(98, 77)
        Me.txtBuyOtherCreditName2.Name = "txtBuyOtherCreditName2"
        Me.txtBuyOtherCreditName2.Size = New System.Drawing.Size(128, 23)
        Me.txtBuyOtherCreditName2.TabIndex = 7
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(633, 59)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(84, 16)
        Me.Label126.TabIndex = 139
        Me.Label126.Text = "Balance"
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(514, 60)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(116, 16)
        Me.Label127.TabIndex = 138
        Me.Label127.Text = "Account #"
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(334, 60)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(171, 16)
        Me.Label128.TabIndex = 137
        Me.Label128.Text = "Address"
        '
        'txtBuyOtherCreditBalance2
        '
        Me.txtBuyOtherCreditBalance2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditBalance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditBalance2.Location = New System.Drawing.Point(636, 76)
        Me.txtBuyOtherCreditBalance2.Name = "txtBuyOtherCreditBalance2"
        Me.txtBuyOtherCreditBalance2.Size = New System.Drawing.Size(81, 23)
        Me.txtBuyOtherCreditBalance2.TabIndex = 11
        Me.txtBuyOtherCreditBalance2.Text = "$0.00"
        '
        'txtBuyOtherCreditAcct2
        '
        Me.txtBuyOtherCreditAcct2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditAcct2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditAcct2.Location = New System.Drawing.Point(514, 76)
        Me.txtBuyOtherCreditAcct2.Name = "txtBuyOtherCreditAcct2"
        Me.txtBuyOtherCreditAcct2.Size = New System.Drawing.Size(116, 23)
        Me.txtBuyOtherCreditAcct2.TabIndex = 10
        '
        'txtBuyOtherCreditAddr2
        '
        Me.txtBuyOtherCreditAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditAddr2.Location = New System.Drawing.Point(334, 76)
        Me.txtBuyOtherCreditAddr2.Name = "txtBuyOtherCreditAddr2"
        Me.txtBuyOtherCreditAddr2.Size = New System.Drawing.Size(174, 23)
        Me.txtBuyOtherCreditAddr2.TabIndex = 9
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(3, 21)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(90, 16)
        Me.Label111.TabIndex = 133
        Me.Label111.Text = "Type of Credit"
        '
        'txtBuyOtherCreditType1
        '
        Me.txtBuyOtherCreditType1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditType1.Location = New System.Drawing.Point(3, 37)
        Me.txtBuyOtherCreditType1.Name = "txtBuyOtherCreditType1"
        Me.txtBuyOtherCreditType1.Size = New System.Drawing.Size(90, 23)
        Me.txtBuyOtherCreditType1.TabIndex = 0
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(232, 21)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(84, 12)
        Me.Label103.TabIndex = 131
        Me.Label103.Text = "Status"
        '
        'UltraCombo1
        '
        Me.UltraCombo1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance58.BackColor = System.Drawing.Color.White
        Me.UltraCombo1.DisplayLayout.Appearance = Appearance58
        Me.UltraCombo1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraCombo1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraCombo1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance59.BackColor = System.Drawing.Color.Transparent
        Me.UltraCombo1.DisplayLayout.Override.CardAreaAppearance = Appearance59
        Me.UltraCombo1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance60.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance60.FontData.BoldAsString = "True"
        Appearance60.FontData.Name = "Arial"
        Appearance60.FontData.SizeInPoints = 10.0!
        Appearance60.ForeColor = System.Drawing.Color.White
        Appearance60.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraCombo1.DisplayLayout.Override.HeaderAppearance = Appearance60
        Me.UltraCombo1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance63.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo1.DisplayLayout.Override.RowSelectorAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo1.DisplayLayout.Override.SelectedRowAppearance = Appearance64
        Me.UltraCombo1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraCombo1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraCombo1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraCombo1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraCombo1.DisplayMember = ""
        Me.UltraCombo1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.UltraCombo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraCombo1.Location = New System.Drawing.Point(232, 36)
        Me.UltraCombo1.Name = "UltraCombo1"
        Me.UltraCombo1.Size = New System.Drawing.Size(96, 24)
        Me.UltraCombo1.TabIndex = 2
        Me.UltraCombo1.ValueMember = ""
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(723, 19)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(81, 16)
        Me.Label106.TabIndex = 129
        Me.Label106.Text = "Mo Payment"
        '
        'txtBuyOtherCreditPmt1
        '
        Me.txtBuyOtherCreditPmt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditPmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditPmt1.Location = New System.Drawing.Point(723, 35)
        Me.txtBuyOtherCreditPmt1.Name = "txtBuyOtherCreditPmt1"
        Me.txtBuyOtherCreditPmt1.Size = New System.Drawing.Size(81, 23)
        Me.txtBuyOtherCreditPmt1.TabIndex = 6
        Me.txtBuyOtherCreditPmt1.Text = "$0.00"
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(98, 21)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(128, 16)
        Me.Label107.TabIndex = 127
        Me.Label107.Text = "Creditor Name"
        '
        'txtBuyOtherCreditName1
        '
        Me.txtBuyOtherCreditName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditName1.Location = New System.Drawing.Point(98, 37)
        Me.txtBuyOtherCreditName1.Name = "txtBuyOtherCreditName1"
        Me.txtBuyOtherCreditName1.Size = New System.Drawing.Size(128, 23)
        Me.txtBuyOtherCreditName1.TabIndex = 1
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(633, 19)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(84, 16)
        Me.Label108.TabIndex = 125
        Me.Label108.Text = "Balance"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(514, 20)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(116, 16)
        Me.Label109.TabIndex = 124
        Me.Label109.Text = "Account #"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(334, 20)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(171, 16)
        Me.Label110.TabIndex = 123
        Me.Label110.Text = "Address"
        '
        'txtBuyOtherCreditBalance1
        '
        Me.txtBuyOtherCreditBalance1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditBalance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditBalance1.Location = New System.Drawing.Point(636, 36)
        Me.txtBuyOtherCreditBalance1.Name = "txtBuyOtherCreditBalance1"
        Me.txtBuyOtherCreditBalance1.Size = New System.Drawing.Size(81, 23)
        Me.txtBuyOtherCreditBalance1.TabIndex = 5
        Me.txtBuyOtherCreditBalance1.Text = "$0.00"
        '
        'txtBuyOtherCreditAcct1
        '
        Me.txtBuyOtherCreditAcct1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditAcct1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditAcct1.Location = New System.Drawing.Point(514, 36)
        Me.txtBuyOtherCreditAcct1.Name = "txtBuyOtherCreditAcct1"
        Me.txtBuyOtherCreditAcct1.Size = New System.Drawing.Size(116, 23)
        Me.txtBuyOtherCreditAcct1.TabIndex = 4
        '
        'txtBuyOtherCreditAddr1
        '
        Me.txtBuyOtherCreditAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyOtherCreditAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyOtherCreditAddr1.Location = New System.Drawing.Point(334, 36)
        Me.txtBuyOtherCreditAddr1.Name = "txtBuyOtherCreditAddr1"
        Me.txtBuyOtherCreditAddr1.Size = New System.Drawing.Size(174, 23)
        Me.txtBuyOtherCreditAddr1.TabIndex = 3
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.dtBuyLandLordDtPurchased)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordName)
        Me.GroupBox7.Controls.Add(Me.Label115)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLord2ndMortPmt)
        Me.GroupBox7.Controls.Add(Me.Label114)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLord2ndMortAmt)
        Me.GroupBox7.Controls.Add(Me.Label112)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordMarket)
        Me.GroupBox7.Controls.Add(Me.Label104)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordPricePaid)
        Me.GroupBox7.Controls.Add(Me.Label105)
        Me.GroupBox7.Controls.Add(Me.cboLender)
        Me.GroupBox7.Controls.Add(Me.Label113)
        Me.GroupBox7.Controls.Add(Me.Label117)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordHmAge)
        Me.GroupBox7.Controls.Add(Me.Label118)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordPmt)
        Me.GroupBox7.Controls.Add(Me.Label119)
        Me.GroupBox7.Controls.Add(Me.Label120)
        Me.GroupBox7.Controls.Add(Me.Label121)
        Me.GroupBox7.Controls.Add(Me.Label123)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordMortBal)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordAcctNum)
        Me.GroupBox7.Controls.Add(Me.txtBuyLandLordAddr)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(863, 100)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Landlord / Mortage Information"
        '
        'dtBuyLandLordDtPurchased
        '
        Me.dtBuyLandLordDtPurchased.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBuyLandLordDtPurchased.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBuyLandLordDtPurchased.Location = New System.Drawing.Point(2, 74)
        Me.dtBuyLandLordDtPurchased.Name = "dtBuyLandLordDtPurchased"
        Me.dtBuyLandLordDtPurchased.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtBuyLandLordDtPurchased.Size = New System.Drawing.Size(174, 23)
        Me.dtBuyLandLordDtPurchased.TabIndex = 6
        Me.dtBuyLandLordDtPurchased.Value = New Date(2005, 8, 22, 3, 50, 7, 125)
        '
        'txtBuyLandLordName
        '
        Me.txtBuyLandLordName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordName.Location = New System.Drawing.Point(3, 33)
        Me.txtBuyLandLordName.Name = "txtBuyLandLordName"
        Me.txtBuyLandLordName.Size = New System.Drawing.Size(174, 23)
        Me.txtBuyLandLordName.TabIndex = 0
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(624, 58)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(130, 16)
        Me.Label115.TabIndex = 127
        Me.Label115.Text = "2nd Payment or Rent"
        '
        'txtBuyLandLord2ndMortPmt
        '
        Me.txtBuyLandLord2ndMortPmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLord2ndMortPmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLord2ndMortPmt.Location = New System.Drawing.Point(624, 74)
        Me.txtBuyLandLord2ndMortPmt.Name = "txtBuyLandLord2ndMortPmt"
        Me.txtBuyLandLord2ndMortPmt.Size = New System.Drawing.Size(107, 23)
        Me.txtBuyLandLord2ndMortPmt.TabIndex = 11
        Me.txtBuyLandLord2ndMortPmt.Text = "$0.00"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(511, 58)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(107, 16)
        Me.Label114.TabIndex = 125
        Me.Label114.Text = "2nd Mortage Amt"
        '
        'txtBuyLandLord2ndMortAmt
        '
        Me.txtBuyLandLord2ndMortAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLord2ndMortAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLord2ndMortAmt.Location = New System.Drawing.Point(511, 74)
        Me.txtBuyLandLord2ndMortAmt.Name = "txtBuyLandLord2ndMortAmt"
        Me.txtBuyLandLord2ndMortAmt.Size = New System.Drawing.Size(107, 23)
        Me.txtBuyLandLord2ndMortAmt.TabIndex = 10
        Me.txtBuyLandLord2ndMortAmt.Text = "$0.00"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(398, 58)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(107, 16)
        Me.Label112.TabIndex = 123
        Me.Label112.Text = "Market Value"
        '
        'txtBuyLandLordMarket
        '
        Me.txtBuyLandLordMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordMarket.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordMarket.Location = New System.Drawing.Point(398, 74)
        Me.txtBuyLandLordMarket.Name = "txtBuyLandLordMarket"
        Me.txtBuyLandLordMarket.Size = New System.Drawing.Size(107, 23)
        Me.txtBuyLandLordMarket.TabIndex = 9
        Me.txtBuyLandLordMarket.Text = "$0.00"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(285, 58)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(107, 16)
        Me.Label104.TabIndex = 121
        Me.Label104.Text = "Price Paid onHome"
        '
        'txtBuyLandLordPricePaid
        '
        Me.txtBuyLandLordPricePaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordPricePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordPricePaid.Location = New System.Drawing.Point(285, 74)
        Me.txtBuyLandLordPricePaid.Name = "txtBuyLandLordPricePaid"
        Me.txtBuyLandLordPricePaid.Size = New System.Drawing.Size(107, 23)
        Me.txtBuyLandLordPricePaid.TabIndex = 8
        Me.txtBuyLandLordPricePaid.Text = "$0.00"
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(183, 18)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(84, 12)
        Me.Label105.TabIndex = 119
        Me.Label105.Text = "Type"
        '
        'cboLender
        '
        Me.cboLender.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance67.BackColor = System.Drawing.Color.White
        Me.cboLender.DisplayLayout.Appearance = Appearance67
        Me.cboLender.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboLender.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboLender.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance82.BackColor = System.Drawing.Color.Transparent
        Me.cboLender.DisplayLayout.Override.CardAreaAppearance = Appearance82
        Me.cboLender.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboLender.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance89.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance89.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance89.FontData.BoldAsString = "True"
        Appearance89.FontData.Name = "Arial"
        Appearance89.FontData.SizeInPoints = 10.0!
        Appearance89.ForeColor = System.Drawing.Color.White
        Appearance89.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboLender.DisplayLayout.Override.HeaderAppearance = Appearance89
        Me.cboLender.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance90.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboLender.DisplayLayout.Override.RowSelectorAppearance = Appearance90
        Appearance91.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance91.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboLender.DisplayLayout.Override.SelectedRowAppearance = Appearance91
        Me.cboLender.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboLender.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboLender.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboLender.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboLender.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboLender.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboLender.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboLender.DisplayMember = ""
        Me.cboLender.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboLender.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLender.Location = New System.Drawing.Point(183, 33)
        Me.cboLender.Name = "cboLender"
        Me.cboLender.Size = New System.Drawing.Size(96, 24)
        Me.cboLender.TabIndex = 1
        Me.cboLender.ValueMember = ""
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(3, 58)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(157, 16)
        Me.Label113.TabIndex = 97
        Me.Label113.Text = "Date Home Purchased"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(183, 58)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(96, 16)
        Me.Label117.TabIndex = 92
        Me.Label117.Text = "Age of Home"
        '
        'txtBuyLandLordHmAge
        '
        Me.txtBuyLandLordHmAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordHmAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordHmAge.Location = New System.Drawing.Point(183, 74)
        Me.txtBuyLandLordHmAge.Name = "txtBuyLandLordHmAge"
        Me.txtBuyLandLordHmAge.Size = New System.Drawing.Size(96, 23)
        Me.txtBuyLandLordHmAge.TabIndex = 7
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(723, 18)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(96, 16)
        Me.Label118.TabIndex = 87
        Me.Label118.Text = "Pmt or Rent"
        '
        'txtBuyLandLordPmt
        '
        Me.txtBuyLandLordPmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordPmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordPmt.Location = New System.Drawing.Point(723, 34)
        Me.txtBuyLandLordPmt.Name = "txtBuyLandLordPmt"
        Me.txtBuyLandLordPmt.Size = New System.Drawing.Size(81, 23)
        Me.txtBuyLandLordPmt.TabIndex = 5
        Me.txtBuyLandLordPmt.Text = "$0.00"
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(3, 18)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(174, 16)
        Me.Label119.TabIndex = 64
        Me.Label119.Text = "Lanlord / Morgage Holder"
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(610, 18)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(107, 16)
        Me.Label120.TabIndex = 54
        Me.Label120.Text = "Mortage Balance"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(486, 18)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(116, 16)
        Me.Label121.TabIndex = 53
        Me.Label121.Text = "Account #"
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(285, 18)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(192, 16)
        Me.Label123.TabIndex = 51
        Me.Label123.Text = "Address"
        '
        'txtBuyLandLordMortBal
        '
        Me.txtBuyLandLordMortBal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordMortBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordMortBal.Location = New System.Drawing.Point(610, 34)
        Me.txtBuyLandLordMortBal.Name = "txtBuyLandLordMortBal"
        Me.txtBuyLandLordMortBal.Size = New System.Drawing.Size(107, 23)
        Me.txtBuyLandLordMortBal.TabIndex = 4
        Me.txtBuyLandLordMortBal.Text = "$0.00"
        '
        'txtBuyLandLordAcctNum
        '
        Me.txtBuyLandLordAcctNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordAcctNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordAcctNum.Location = New System.Drawing.Point(486, 34)
        Me.txtBuyLandLordAcctNum.Name = "txtBuyLandLordAcctNum"
        Me.txtBuyLandLordAcctNum.Size = New System.Drawing.Size(116, 23)
        Me.txtBuyLandLordAcctNum.TabIndex = 3
        '
        'txtBuyLandLordAddr
        '
        Me.txtBuyLandLordAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuyLandLordAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyLandLordAddr.Location = New System.Drawing.Point(285, 34)
        Me.txtBuyLandLordAddr.Name = "txtBuyLandLordAddr"
        Me.txtBuyLandLordAddr.Size = New System.Drawing.Size(195, 23)
        Me.txtBuyLandLordAddr.TabIndex = 2
        '
        'Panel21
        '
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(863, 32)
        Me.Panel21.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel8.Controls.Add(Me.utCustomer)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 47)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(867, 595)
        Me.Panel8.TabIndex = 3
        '
        'utCustomer
        '
        Me.utCustomer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.utCustomer.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utCustomer.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl6)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl7)
        Me.utCustomer.Controls.Add(Me.UltraTabPageControl8)
        Me.utCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utCustomer.Location = New System.Drawing.Point(0, 0)
        Me.utCustomer.Name = "utCustomer"
        Me.utCustomer.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utCustomer.Size = New System.Drawing.Size(867, 595)
        Me.utCustomer.TabIndex = 1
        Me.utCustomer.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowSizeToFit
    End Sub

End Class
