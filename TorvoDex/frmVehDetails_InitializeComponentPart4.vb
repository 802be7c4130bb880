Option Explicit On 

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Data.SqlClient

Partial Public Class frmVehDetails
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(248, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 16)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "Title Number"
        '
        'txtvdTitleNumber
        '
        Me.txtvdTitleNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdTitleNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdTitleNumber.Location = New System.Drawing.Point(248, 40)
        Me.txtvdTitleNumber.Name = "txtvdTitleNumber"
        Me.txtvdTitleNumber.Size = New System.Drawing.Size(112, 23)
        Me.txtvdTitleNumber.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(128, 24)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(112, 16)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "Date Title In"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(8, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 16)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "Title In?"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.cbovdHowPaid)
        Me.GroupBox10.Controls.Add(Me.dtvdPaymentDatePaid)
        Me.GroupBox10.Controls.Add(Me.chkvdMileageExceeds)
        Me.GroupBox10.Controls.Add(Me.chkvdNotActMileage)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(8, 344)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(376, 112)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Payment Status"
        '
        'cbovdHowPaid
        '
        Me.cbovdHowPaid.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdHowPaid.Cursor = System.Windows.Forms.Cursors.Default
        Appearance3.BackColor = System.Drawing.Color.White
        Me.cbovdHowPaid.DisplayLayout.Appearance = Appearance3
        Me.cbovdHowPaid.DisplayLayout.AutoFitColumns = True
        Me.cbovdHowPaid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdHowPaid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdHowPaid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Me.cbovdHowPaid.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Me.cbovdHowPaid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdHowPaid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 10.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdHowPaid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.cbovdHowPaid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdHowPaid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdHowPaid.DisplayLayout.Override.SelectedRowAppearance = Appearance15
        Me.cbovdHowPaid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdHowPaid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdHowPaid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdHowPaid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdHowPaid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdHowPaid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdHowPaid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdHowPaid.DisplayMember = ""
        Me.cbovdHowPaid.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdHowPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdHowPaid.Location = New System.Drawing.Point(8, 40)
        Me.cbovdHowPaid.Name = "cbovdHowPaid"
        Me.cbovdHowPaid.Size = New System.Drawing.Size(176, 24)
        Me.cbovdHowPaid.TabIndex = 0
        Me.cbovdHowPaid.ValueMember = ""
        '
        'dtvdPaymentDatePaid
        '
        Me.dtvdPaymentDatePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdPaymentDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdPaymentDatePaid.Location = New System.Drawing.Point(192, 40)
        Me.dtvdPaymentDatePaid.Name = "dtvdPaymentDatePaid"
        Me.dtvdPaymentDatePaid.Size = New System.Drawing.Size(176, 23)
        Me.dtvdPaymentDatePaid.TabIndex = 1
        '
        'chkvdMileageExceeds
        '
        Me.chkvdMileageExceeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkvdMileageExceeds.ForeColor = System.Drawing.Color.Black
        Me.chkvdMileageExceeds.Location = New System.Drawing.Point(8, 85)
        Me.chkvdMileageExceeds.Name = "chkvdMileageExceeds"
        Me.chkvdMileageExceeds.Size = New System.Drawing.Size(288, 24)
        Me.chkvdMileageExceeds.TabIndex = 3
        Me.chkvdMileageExceeds.Text = "Mileage Exceeds Mech. Limit"
        '
        'chkvdNotActMileage
        '
        Me.chkvdNotActMileage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkvdNotActMileage.ForeColor = System.Drawing.Color.Black
        Me.chkvdNotActMileage.Location = New System.Drawing.Point(8, 64)
        Me.chkvdNotActMileage.Name = "chkvdNotActMileage"
        Me.chkvdNotActMileage.Size = New System.Drawing.Size(176, 24)
        Me.chkvdNotActMileage.TabIndex = 2
        Me.chkvdNotActMileage.Text = "Not Actual Mileage"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(192, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(112, 16)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "Date Paid"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(8, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 16)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "How Paid"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.txtvdFloorAmount)
        Me.GroupBox9.Controls.Add(Me.dtvdFloorDatePaid)
        Me.GroupBox9.Controls.Add(Me.dtvdFloorDateDue)
        Me.GroupBox9.Controls.Add(Me.dtvdDateFloored)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.Label39)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(376, 120)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Flooring"
        '
        'txtvdFloorAmount
        '
        Me.txtvdFloorAmount.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdFloorAmount.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdFloorAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdFloorAmount.Location = New System.Drawing.Point(8, 40)
        Me.txtvdFloorAmount.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdFloorAmount.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdFloorAmount.Name = "txtvdFloorAmount"
        Me.txtvdFloorAmount.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtvdFloorAmount.Size = New System.Drawing.Size(176, 22)
        Me.txtvdFloorAmount.TabIndex = 0
        '
        'dtvdFloorDatePaid
        '
        Me.dtvdFloorDatePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdFloorDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdFloorDatePaid.Location = New System.Drawing.Point(192, 89)
        Me.dtvdFloorDatePaid.Name = "dtvdFloorDatePaid"
        Me.dtvdFloorDatePaid.Size = New System.Drawing.Size(176, 23)
        Me.dtvdFloorDatePaid.TabIndex = 3
        '
        'dtvdFloorDateDue
        '
        Me.dtvdFloorDateDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdFloorDateDue.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdFloorDateDue.Location = New System.Drawing.Point(8, 89)
        Me.dtvdFloorDateDue.Name = "dtvdFloorDateDue"
        Me.dtvdFloorDateDue.Size = New System.Drawing.Size(176, 23)
        Me.dtvdFloorDateDue.TabIndex = 2
        '
        'dtvdDateFloored
        '
        Me.dtvdDateFloored.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdDateFloored.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdDateFloored.Location = New System.Drawing.Point(192, 40)
        Me.dtvdDateFloored.Name = "dtvdDateFloored"
        Me.dtvdDateFloored.Size = New System.Drawing.Size(176, 23)
        Me.dtvdDateFloored.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(192, 72)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 16)
        Me.Label52.TabIndex = 18
        Me.Label52.Text = "Date Paid"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(8, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(104, 16)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Date Due"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(192, 24)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(112, 16)
        Me.Label38.TabIndex = 14
        Me.Label38.Text = "Date Floored"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(8, 24)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 16)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "Floor Amount"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.txtvdTireWasteFee)
        Me.GroupBox8.Controls.Add(Me.txtvdWeightFee)
        Me.GroupBox8.Controls.Add(Me.txtvdLicenseFee)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "DMV Fee (s)"
        '
        'txtvdTireWasteFee
        '
        Me.txtvdTireWasteFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdTireWasteFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdTireWasteFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdTireWasteFee.Location = New System.Drawing.Point(248, 41)
        Me.txtvdTireWasteFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdTireWasteFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdTireWasteFee.Name = "txtvdTireWasteFee"
        Me.txtvdTireWasteFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtvdTireWasteFee.Size = New System.Drawing.Size(112, 22)
        Me.txtvdTireWasteFee.TabIndex = 2
        '
        'txtvdWeightFee
        '
        Me.txtvdWeightFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdWeightFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdWeightFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdWeightFee.Location = New System.Drawing.Point(128, 41)
        Me.txtvdWeightFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdWeightFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdWeightFee.Name = "txtvdWeightFee"
        Me.txtvdWeightFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtvdWeightFee.Size = New System.Drawing.Size(112, 22)
        Me.txtvdWeightFee.TabIndex = 1
        '
        'txtvdLicenseFee
        '
        Me.txtvdLicenseFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdLicenseFee.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdLicenseFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdLicenseFee.Location = New System.Drawing.Point(8, 41)
        Me.txtvdLicenseFee.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdLicenseFee.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdLicenseFee.Name = "txtvdLicenseFee"
        Me.txtvdLicenseFee.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtvdLicenseFee.Size = New System.Drawing.Size(112, 22)
        Me.txtvdLicenseFee.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(248, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 16)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Tire Waste Fee"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(128, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 16)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Weight Fee"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(8, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 16)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "License Fee"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Label40)
        Me.GroupBox12.Controls.Add(Me.txtvdIgnitionKeyNumber)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.txtvdTires)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.txtvdLienContactPhone)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.txtvdLienHolder)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(376, 120)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Finance Company / Lender"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(192, 72)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 16)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "Ignition Key Number"
        '
        'txtvdIgnitionKeyNumber
        '
        Me.txtvdIgnitionKeyNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdIgnitionKeyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdIgnitionKeyNumber.Location = New System.Drawing.Point(192, 88)
        Me.txtvdIgnitionKeyNumber.Name = "txtvdIgnitionKeyNumber"
        Me.txtvdIgnitionKeyNumber.Size = New System.Drawing.Size(176, 23)
        Me.txtvdIgnitionKeyNumber.TabIndex = 3
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(8, 72)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 16)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "Tires"
        '
        'txtvdTires
        '
        Me.txtvdTires.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdTires.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdTires.Location = New System.Drawing.Point(8, 88)
        Me.txtvdTires.Name = "txtvdTires"
        Me.txtvdTires.Size = New System.Drawing.Size(176, 23)
        Me.txtvdTires.TabIndex = 2
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(192, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(112, 16)
        Me.Label47.TabIndex = 14
        Me.Label47.Text = "Contact Phone"
        '
        'txtvdLienContactPhone
        '
        Me.txtvdLienContactPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdLienContactPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdLienContactPhone.Location = New System.Drawing.Point(192, 40)
        Me.txtvdLienContactPhone.Name = "txtvdLienContactPhone"
        Me.txtvdLienContactPhone.Size = New System.Drawing.Size(176, 23)
        Me.txtvdLienContactPhone.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(8, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 16)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "Lien Holder"
        '
        'txtvdLienHolder
        '
        Me.txtvdLienHolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdLienHolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdLienHolder.Location = New System.Drawing.Point(8, 40)
        Me.txtvdLienHolder.Name = "txtvdLienHolder"
        Me.txtvdLienHolder.Size = New System.Drawing.Size(176, 23)
        Me.txtvdLienHolder.TabIndex = 0
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Panel3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(810, 617)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(810, 617)
        Me.Panel3.TabIndex = 107
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lvRecon)
        Me.Panel5.Controls.Add(Me.txtReconID)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 168)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(810, 449)
        Me.Panel5.TabIndex = 110
        '
        'lvRecon
        '
        Appearance26.BackColor = System.Drawing.Color.White
        Me.lvRecon.DisplayLayout.Appearance = Appearance26
        Me.lvRecon.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lvRecon.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.lvRecon.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.lvRecon.DisplayLayout.Override.CardAreaAppearance = Appearance1
        Me.lvRecon.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lvRecon.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.ForeColor = System.Drawing.Color.White
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lvRecon.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.lvRecon.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvRecon.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lvRecon.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.lvRecon.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvRecon.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lvRecon.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lvRecon.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.lvRecon.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lvRecon.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lvRecon.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lvRecon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvRecon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvRecon.Location = New System.Drawing.Point(0, 0)
        Me.lvRecon.Name = "lvRecon"
        Me.lvRecon.Size = New System.Drawing.Size(810, 449)
        Me.lvRecon.TabIndex = 0
        '
        'txtReconID
        '
        Me.txtReconID.Location = New System.Drawing.Point(168, 88)
        Me.txtReconID.Name = "txtReconID"
        Me.txtReconID.Size = New System.Drawing.Size(160, 20)
        Me.txtReconID.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtvdReconCost)
        Me.Panel4.Controls.Add(Me.cbovdReconPayMethod)
        Me.Panel4.Controls.Add(Me.cbovdReconSupplier)
        Me.Panel4.Controls.Add(Me.cbovdReconDesc)
        Me.Panel4.Controls.Add(Me.dtvdReconDatePaid)
        Me.Panel4.Controls.Add(Me.cmdReconPrint)
        Me.Panel4.Controls.Add(Me.cmdReconDelete)
        Me.Panel4.Controls.Add(Me.cmdReconAdd)
        Me.Panel4.Controls.Add(Me.cmdReconEdit)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.txtvdReconCheckNumber)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.txtvdReconInvNumber)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Controls.Add(Me.Label54)
        Me.Panel4.Controls.Add(Me.Label53)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(810, 168)
        Me.Panel4.TabIndex = 0
        '
        'txtvdReconCost
        '
        Me.txtvdReconCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtvdReconCost.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtvdReconCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdReconCost.Location = New System.Drawing.Point(552, 27)
        Me.txtvdReconCost.Margin = New System.Windows.Forms.Padding(0)
        Me.txtvdReconCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtvdReconCost.Name = "txtvdReconCost"
        Me.txtvdReconCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtvdReconCost.Size = New System.Drawing.Size(112, 22)
        Me.txtvdReconCost.TabIndex = 2
        '
        'cbovdReconPayMethod
        '
        Me.cbovdReconPayMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdReconPayMethod.Cursor = System.Windows.Forms.Cursors.Default
        Appearance25.BackColor = System.Drawing.Color.White
        Me.cbovdReconPayMethod.DisplayLayout.Appearance = Appearance25
        Me.cbovdReconPayMethod.DisplayLayout.AutoFitColumns = True
        Me.cbovdReconPayMethod.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdReconPayMethod.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdReconPayMethod.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.cbovdReconPayMethod.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Me.cbovdReconPayMethod.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdReconPayMethod.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdReconPayMethod.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cbovdReconPayMethod.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconPayMethod.DisplayLayout.Override.RowSelectorAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectedRowAppearance = Appearance18
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconPayMethod.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdReconPayMethod.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdReconPayMethod.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdReconPayMethod.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdReconPayMethod.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdReconPayMethod.DisplayMember = ""
        Me.cbovdReconPayMethod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdReconPayMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdReconPayMethod.Location = New System.Drawing.Point(168, 72)
        Me.cbovdReconPayMethod.Name = "cbovdReconPayMethod"
        Me.cbovdReconPayMethod.Size = New System.Drawing.Size(264, 24)
        Me.cbovdReconPayMethod.TabIndex = 4
        Me.cbovdReconPayMethod.ValueMember = ""
        '
        'cbovdReconSupplier
        '
        Me.cbovdReconSupplier.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdReconSupplier.Cursor = System.Windows.Forms.Cursors.Default
        Appearance6.BackColor = System.Drawing.Color.White
        Me.cbovdReconSupplier.DisplayLayout.Appearance = Appearance6
        Me.cbovdReconSupplier.DisplayLayout.AutoFitColumns = True
        Me.cbovdReconSupplier.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdReconSupplier.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdReconSupplier.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.cbovdReconSupplier.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.cbovdReconSupplier.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdReconSupplier.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdReconSupplier.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.cbovdReconSupplier.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconSupplier.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectedRowAppearance = Appearance19
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconSupplier.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdReconSupplier.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdReconSupplier.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdReconSupplier.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdReconSupplier.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdReconSupplier.DisplayMember = ""
        Me.cbovdReconSupplier.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdReconSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbovdReconSupplier.Location = New System.Drawing.Point(280, 27)
        Me.cbovdReconSupplier.Name = "cbovdReconSupplier"
        Me.cbovdReconSupplier.Size = New System.Drawing.Size(264, 24)
        Me.cbovdReconSupplier.TabIndex = 1
        Me.cbovdReconSupplier.ValueMember = ""
        '
        'cbovdReconDesc
        '
        Me.cbovdReconDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbovdReconDesc.Cursor = System.Windows.Forms.Cursors.Default
        Appearance20.BackColor = System.Drawing.Color.White
        Me.cbovdReconDesc.DisplayLayout.Appearance = Appearance20
        Me.cbovdReconDesc.DisplayLayout.AutoFitColumns = True
        Me.cbovdReconDesc.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cbovdReconDesc.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cbovdReconDesc.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Me.cbovdReconDesc.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Me.cbovdReconDesc.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cbovdReconDesc.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 10.0!
        Appearance22.ForeColor = System.Drawing.Color.White
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cbovdReconDesc.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.cbovdReconDesc.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconDesc.DisplayLayout.Override.RowSelectorAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cbovdReconDesc.DisplayLayout.Override.SelectedRowAppearance = Appearance24
        Me.cbovdReconDesc.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconDesc.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cbovdReconDesc.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cbovdReconDesc.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cbovdReconDesc.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cbovdReconDesc.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cbovdReconDesc.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cbovdReconDesc.DisplayMember = ""
        Me.cbovdReconDesc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cbovdReconDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
