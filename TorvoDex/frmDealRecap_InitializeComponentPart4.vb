Partial Public Class frmDealRecap
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDealRecap))
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle12 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle12 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle23 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle24 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        '
        'cboSalesRep1
        '
        Me.cboSalesRep1.Name = "cboSalesRep1"
        Me.cboSalesRep1.Size = New System.Drawing.Size(233, 24)
        Me.cboSalesRep1.TabIndex = 0
        Me.cboSalesRep1.ValueMember = ""
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(6, 43)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 24)
        Me.Label47.TabIndex = 177
        Me.Label47.Text = "Sales Rep 1"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCommGAPIns)
        Me.GroupBox1.Controls.Add(Me.txtCommPaidOther)
        Me.GroupBox1.Controls.Add(Me.txtCommServiceContract2)
        Me.GroupBox1.Controls.Add(Me.txtCommServiceContract1)
        Me.GroupBox1.Controls.Add(Me.txtCommVehIns)
        Me.GroupBox1.Controls.Add(Me.txtCommAHDisability)
        Me.GroupBox1.Controls.Add(Me.txtCommCreditLife)
        Me.GroupBox1.Controls.Add(Me.txtCommFinChrg)
        Me.GroupBox1.Controls.Add(Me.cboFIManager)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.txtCommTotalFIComm)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.txtBackEndCreditLife)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.txtBackEndAHDisability)
        Me.GroupBox1.Controls.Add(Me.txtAmountPaidOther)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtBackEndVehIns)
        Me.GroupBox1.Controls.Add(Me.txtBackEndPaidOther)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.txtBackEndServiceContract1)
        Me.GroupBox1.Controls.Add(Me.txtAmountFinChrg)
        Me.GroupBox1.Controls.Add(Me.txtBackEndServiceContract2)
        Me.GroupBox1.Controls.Add(Me.txtAmountGAPIns)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtAmountServiceContract2)
        Me.GroupBox1.Controls.Add(Me.txtBackEndGapInsurance)
        Me.GroupBox1.Controls.Add(Me.txtAmountServiceContract1)
        Me.GroupBox1.Controls.Add(Me.txtAmountVehIns)
        Me.GroupBox1.Controls.Add(Me.txtAmountAHDisability)
        Me.GroupBox1.Controls.Add(Me.txtAmountCreditLife)
        Me.GroupBox1.Controls.Add(Me.txtBackEndFinChrg)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(759, 316)
        Me.GroupBox1.TabIndex = 99
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Back End Commission"
        '
        'txtCommGAPIns
        '
        Me.txtCommGAPIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommGAPIns.FormatString = ""
        Me.txtCommGAPIns.Location = New System.Drawing.Point(245, 282)
        Me.txtCommGAPIns.MaskInput = "nnn.nnn%"
        Me.txtCommGAPIns.Name = "txtCommGAPIns"
        Me.txtCommGAPIns.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommGAPIns.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommGAPIns.Size = New System.Drawing.Size(104, 24)
        Me.txtCommGAPIns.TabIndex = 8
        '
        'txtCommPaidOther
        '
        Me.txtCommPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommPaidOther.FormatString = ""
        Me.txtCommPaidOther.Location = New System.Drawing.Point(245, 253)
        Me.txtCommPaidOther.MaskInput = "nnn.nnn%"
        Me.txtCommPaidOther.Name = "txtCommPaidOther"
        Me.txtCommPaidOther.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommPaidOther.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommPaidOther.Size = New System.Drawing.Size(104, 24)
        Me.txtCommPaidOther.TabIndex = 7
        '
        'txtCommServiceContract2
        '
        Me.txtCommServiceContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommServiceContract2.FormatString = ""
        Me.txtCommServiceContract2.Location = New System.Drawing.Point(245, 225)
        Me.txtCommServiceContract2.MaskInput = "nnn.nnn%"
        Me.txtCommServiceContract2.Name = "txtCommServiceContract2"
        Me.txtCommServiceContract2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommServiceContract2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommServiceContract2.Size = New System.Drawing.Size(104, 24)
        Me.txtCommServiceContract2.TabIndex = 6
        '
        'txtCommServiceContract1
        '
        Me.txtCommServiceContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommServiceContract1.FormatString = ""
        Me.txtCommServiceContract1.Location = New System.Drawing.Point(245, 196)
        Me.txtCommServiceContract1.MaskInput = "nnn.nnn%"
        Me.txtCommServiceContract1.Name = "txtCommServiceContract1"
        Me.txtCommServiceContract1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommServiceContract1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommServiceContract1.Size = New System.Drawing.Size(104, 24)
        Me.txtCommServiceContract1.TabIndex = 5
        '
        'txtCommVehIns
        '
        Me.txtCommVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommVehIns.FormatString = ""
        Me.txtCommVehIns.Location = New System.Drawing.Point(245, 168)
        Me.txtCommVehIns.MaskInput = "nnn.nnn%"
        Me.txtCommVehIns.Name = "txtCommVehIns"
        Me.txtCommVehIns.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommVehIns.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommVehIns.Size = New System.Drawing.Size(104, 24)
        Me.txtCommVehIns.TabIndex = 4
        '
        'txtCommAHDisability
        '
        Me.txtCommAHDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommAHDisability.FormatString = ""
        Me.txtCommAHDisability.Location = New System.Drawing.Point(245, 138)
        Me.txtCommAHDisability.MaskInput = "nnn.nnn%"
        Me.txtCommAHDisability.Name = "txtCommAHDisability"
        Me.txtCommAHDisability.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommAHDisability.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommAHDisability.Size = New System.Drawing.Size(104, 24)
        Me.txtCommAHDisability.TabIndex = 3
        '
        'txtCommCreditLife
        '
        Me.txtCommCreditLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommCreditLife.FormatString = ""
        Me.txtCommCreditLife.Location = New System.Drawing.Point(245, 108)
        Me.txtCommCreditLife.MaskInput = "nnn.nnn%"
        Me.txtCommCreditLife.Name = "txtCommCreditLife"
        Me.txtCommCreditLife.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommCreditLife.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommCreditLife.Size = New System.Drawing.Size(104, 24)
        Me.txtCommCreditLife.TabIndex = 2
        '
        'txtCommFinChrg
        '
        Me.txtCommFinChrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommFinChrg.FormatString = ""
        Me.txtCommFinChrg.Location = New System.Drawing.Point(245, 79)
        Me.txtCommFinChrg.MaskInput = "nnn.nnn%"
        Me.txtCommFinChrg.Name = "txtCommFinChrg"
        Me.txtCommFinChrg.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCommFinChrg.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCommFinChrg.Size = New System.Drawing.Size(104, 24)
        Me.txtCommFinChrg.TabIndex = 1
        '
        'cboFIManager
        '
        Me.cboFIManager.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance43.BackColor = System.Drawing.Color.White
        Me.cboFIManager.DisplayLayout.Appearance = Appearance43
        Me.cboFIManager.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboFIManager.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboFIManager.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Me.cboFIManager.DisplayLayout.Override.CardAreaAppearance = Appearance44
        Me.cboFIManager.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboFIManager.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.FontData.BoldAsString = "True"
        Appearance45.FontData.Name = "Arial"
        Appearance45.FontData.SizeInPoints = 10.0!
        Appearance45.ForeColor = System.Drawing.Color.White
        Appearance45.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboFIManager.DisplayLayout.Override.HeaderAppearance = Appearance45
        Me.cboFIManager.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboFIManager.DisplayLayout.Override.RowSelectorAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance47.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboFIManager.DisplayLayout.Override.SelectedRowAppearance = Appearance47
        Me.cboFIManager.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboFIManager.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboFIManager.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboFIManager.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboFIManager.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboFIManager.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboFIManager.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboFIManager.DisplayMember = ""
        Me.cboFIManager.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboFIManager.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFIManager.Location = New System.Drawing.Point(135, 19)
        Me.cboFIManager.Name = "cboFIManager"
        Me.cboFIManager.Size = New System.Drawing.Size(321, 24)
        Me.cboFIManager.TabIndex = 0
        Me.cboFIManager.ValueMember = ""
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(6, 19)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(121, 24)
        Me.Label46.TabIndex = 175
        Me.Label46.Text = "F / I Manager"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCommTotalFIComm
        '
        Me.txtCommTotalFIComm.BackColor = System.Drawing.Color.Blue
        Me.txtCommTotalFIComm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommTotalFIComm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCommTotalFIComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommTotalFIComm.ForeColor = System.Drawing.Color.White
        Me.txtCommTotalFIComm.Location = New System.Drawing.Point(465, 283)
        Me.txtCommTotalFIComm.Name = "txtCommTotalFIComm"
        Me.txtCommTotalFIComm.ReadOnly = True
        Me.txtCommTotalFIComm.Size = New System.Drawing.Size(126, 23)
        Me.txtCommTotalFIComm.TabIndex = 174
        Me.txtCommTotalFIComm.TabStop = False
        Me.txtCommTotalFIComm.Text = "$0.00"
        Me.txtCommTotalFIComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(465, 252)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(126, 24)
        Me.Label45.TabIndex = 173
        Me.Label45.Text = "Total F / I Comm"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 281)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 24)
        Me.Label18.TabIndex = 145
        Me.Label18.Text = "GAP Insurance"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(7, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(120, 24)
        Me.Label44.TabIndex = 172
        Me.Label44.Text = "F / I Titles"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(7, 138)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 24)
        Me.Label22.TabIndex = 137
        Me.Label22.Text = "A/H Disability"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(352, 53)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 24)
        Me.Label41.TabIndex = 171
        Me.Label41.Text = "Amount"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBackEndCreditLife
        '
        Me.txtBackEndCreditLife.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndCreditLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndCreditLife.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndCreditLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndCreditLife.ForeColor = System.Drawing.Color.White
        Me.txtBackEndCreditLife.Location = New System.Drawing.Point(135, 109)
        Me.txtBackEndCreditLife.Name = "txtBackEndCreditLife"
        Me.txtBackEndCreditLife.ReadOnly = True
        Me.txtBackEndCreditLife.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndCreditLife.TabIndex = 138
        Me.txtBackEndCreditLife.TabStop = False
        Me.txtBackEndCreditLife.Text = "$0.00"
        Me.txtBackEndCreditLife.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(260, 53)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(73, 24)
        Me.Label42.TabIndex = 170
        Me.Label42.Text = "Comm %"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 24)
        Me.Label21.TabIndex = 139
        Me.Label21.Text = "Vehicle Ins."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(128, 53)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(126, 24)
        Me.Label43.TabIndex = 169
        Me.Label43.Text = "Back End Profit"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBackEndAHDisability
        '
        Me.txtBackEndAHDisability.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndAHDisability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndAHDisability.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndAHDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndAHDisability.ForeColor = System.Drawing.Color.White
        Me.txtBackEndAHDisability.Location = New System.Drawing.Point(135, 138)
        Me.txtBackEndAHDisability.Name = "txtBackEndAHDisability"
        Me.txtBackEndAHDisability.ReadOnly = True
        Me.txtBackEndAHDisability.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndAHDisability.TabIndex = 140
        Me.txtBackEndAHDisability.TabStop = False
        Me.txtBackEndAHDisability.Text = "$0.00"
        Me.txtBackEndAHDisability.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountPaidOther
        '
        Me.txtAmountPaidOther.BackColor = System.Drawing.Color.Blue
        Me.txtAmountPaidOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountPaidOther.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaidOther.ForeColor = System.Drawing.Color.White
        Me.txtAmountPaidOther.Location = New System.Drawing.Point(355, 254)
        Me.txtAmountPaidOther.Name = "txtAmountPaidOther"
        Me.txtAmountPaidOther.ReadOnly = True
        Me.txtAmountPaidOther.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountPaidOther.TabIndex = 168
        Me.txtAmountPaidOther.TabStop = False
        Me.txtAmountPaidOther.Text = "$0.00"
        Me.txtAmountPaidOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(7, 194)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 24)
        Me.Label20.TabIndex = 141
        Me.Label20.Text = "Srv Contract 1"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBackEndVehIns
        '
        Me.txtBackEndVehIns.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndVehIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndVehIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndVehIns.ForeColor = System.Drawing.Color.White
        Me.txtBackEndVehIns.Location = New System.Drawing.Point(135, 167)
        Me.txtBackEndVehIns.Name = "txtBackEndVehIns"
        Me.txtBackEndVehIns.ReadOnly = True
        Me.txtBackEndVehIns.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndVehIns.TabIndex = 142
        Me.txtBackEndVehIns.TabStop = False
        Me.txtBackEndVehIns.Text = "$0.00"
        Me.txtBackEndVehIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBackEndPaidOther
        '
        Me.txtBackEndPaidOther.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndPaidOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndPaidOther.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndPaidOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndPaidOther.ForeColor = System.Drawing.Color.White
        Me.txtBackEndPaidOther.Location = New System.Drawing.Point(135, 254)
        Me.txtBackEndPaidOther.Name = "txtBackEndPaidOther"
        Me.txtBackEndPaidOther.ReadOnly = True
        Me.txtBackEndPaidOther.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndPaidOther.TabIndex = 166
        Me.txtBackEndPaidOther.TabStop = False
        Me.txtBackEndPaidOther.Text = "$0.00"
        Me.txtBackEndPaidOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 223)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 24)
        Me.Label19.TabIndex = 143
        Me.Label19.Text = "Srv Contract 2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(7, 252)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 24)
        Me.Label40.TabIndex = 165
        Me.Label40.Text = "Paid to Other's"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBackEndServiceContract1
        '
        Me.txtBackEndServiceContract1.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndServiceContract1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndServiceContract1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndServiceContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndServiceContract1.ForeColor = System.Drawing.Color.White
        Me.txtBackEndServiceContract1.Location = New System.Drawing.Point(135, 196)
        Me.txtBackEndServiceContract1.Name = "txtBackEndServiceContract1"
        Me.txtBackEndServiceContract1.ReadOnly = True
        Me.txtBackEndServiceContract1.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndServiceContract1.TabIndex = 144
        Me.txtBackEndServiceContract1.TabStop = False
        Me.txtBackEndServiceContract1.Text = "$0.00"
        Me.txtBackEndServiceContract1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountFinChrg
        '
        Me.txtAmountFinChrg.BackColor = System.Drawing.Color.Blue
        Me.txtAmountFinChrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountFinChrg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountFinChrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountFinChrg.ForeColor = System.Drawing.Color.White
        Me.txtAmountFinChrg.Location = New System.Drawing.Point(356, 81)
        Me.txtAmountFinChrg.Name = "txtAmountFinChrg"
        Me.txtAmountFinChrg.ReadOnly = True
        Me.txtAmountFinChrg.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountFinChrg.TabIndex = 164
        Me.txtAmountFinChrg.TabStop = False
        Me.txtAmountFinChrg.Text = "$0.00"
        Me.txtAmountFinChrg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBackEndServiceContract2
        '
        Me.txtBackEndServiceContract2.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndServiceContract2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndServiceContract2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndServiceContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndServiceContract2.ForeColor = System.Drawing.Color.White
        Me.txtBackEndServiceContract2.Location = New System.Drawing.Point(135, 225)
        Me.txtBackEndServiceContract2.Name = "txtBackEndServiceContract2"
        Me.txtBackEndServiceContract2.ReadOnly = True
        Me.txtBackEndServiceContract2.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndServiceContract2.TabIndex = 146
        Me.txtBackEndServiceContract2.TabStop = False
        Me.txtBackEndServiceContract2.Text = "$0.00"
        Me.txtBackEndServiceContract2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountGAPIns
        '
        Me.txtAmountGAPIns.BackColor = System.Drawing.Color.Blue
        Me.txtAmountGAPIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountGAPIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountGAPIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountGAPIns.ForeColor = System.Drawing.Color.White
        Me.txtAmountGAPIns.Location = New System.Drawing.Point(355, 283)
        Me.txtAmountGAPIns.Name = "txtAmountGAPIns"
        Me.txtAmountGAPIns.ReadOnly = True
        Me.txtAmountGAPIns.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountGAPIns.TabIndex = 163
        Me.txtAmountGAPIns.TabStop = False
        Me.txtAmountGAPIns.Text = "$0.00"
        Me.txtAmountGAPIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 24)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "Finance Chrg"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAmountServiceContract2
        '
        Me.txtAmountServiceContract2.BackColor = System.Drawing.Color.Blue
        Me.txtAmountServiceContract2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountServiceContract2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountServiceContract2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountServiceContract2.ForeColor = System.Drawing.Color.White
        Me.txtAmountServiceContract2.Location = New System.Drawing.Point(355, 225)
        Me.txtAmountServiceContract2.Name = "txtAmountServiceContract2"
        Me.txtAmountServiceContract2.ReadOnly = True
        Me.txtAmountServiceContract2.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountServiceContract2.TabIndex = 162
        Me.txtAmountServiceContract2.TabStop = False
        Me.txtAmountServiceContract2.Text = "$0.00"
        Me.txtAmountServiceContract2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBackEndGapInsurance
        '
        Me.txtBackEndGapInsurance.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndGapInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndGapInsurance.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndGapInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndGapInsurance.ForeColor = System.Drawing.Color.White
        Me.txtBackEndGapInsurance.Location = New System.Drawing.Point(135, 283)
        Me.txtBackEndGapInsurance.Name = "txtBackEndGapInsurance"
        Me.txtBackEndGapInsurance.ReadOnly = True
        Me.txtBackEndGapInsurance.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndGapInsurance.TabIndex = 148
        Me.txtBackEndGapInsurance.TabStop = False
        Me.txtBackEndGapInsurance.Text = "$0.00"
        Me.txtBackEndGapInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountServiceContract1
        '
        Me.txtAmountServiceContract1.BackColor = System.Drawing.Color.Blue
        Me.txtAmountServiceContract1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountServiceContract1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountServiceContract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountServiceContract1.ForeColor = System.Drawing.Color.White
        Me.txtAmountServiceContract1.Location = New System.Drawing.Point(355, 196)
        Me.txtAmountServiceContract1.Name = "txtAmountServiceContract1"
        Me.txtAmountServiceContract1.ReadOnly = True
        Me.txtAmountServiceContract1.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountServiceContract1.TabIndex = 161
        Me.txtAmountServiceContract1.TabStop = False
        Me.txtAmountServiceContract1.Text = "$0.00"
        Me.txtAmountServiceContract1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountVehIns
        '
        Me.txtAmountVehIns.BackColor = System.Drawing.Color.Blue
        Me.txtAmountVehIns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountVehIns.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountVehIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountVehIns.ForeColor = System.Drawing.Color.White
        Me.txtAmountVehIns.Location = New System.Drawing.Point(356, 168)
        Me.txtAmountVehIns.Name = "txtAmountVehIns"
        Me.txtAmountVehIns.ReadOnly = True
        Me.txtAmountVehIns.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountVehIns.TabIndex = 160
        Me.txtAmountVehIns.TabStop = False
        Me.txtAmountVehIns.Text = "$0.00"
        Me.txtAmountVehIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountAHDisability
        '
        Me.txtAmountAHDisability.BackColor = System.Drawing.Color.Blue
        Me.txtAmountAHDisability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountAHDisability.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountAHDisability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountAHDisability.ForeColor = System.Drawing.Color.White
        Me.txtAmountAHDisability.Location = New System.Drawing.Point(356, 139)
        Me.txtAmountAHDisability.Name = "txtAmountAHDisability"
        Me.txtAmountAHDisability.ReadOnly = True
        Me.txtAmountAHDisability.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountAHDisability.TabIndex = 159
        Me.txtAmountAHDisability.TabStop = False
        Me.txtAmountAHDisability.Text = "$0.00"
        Me.txtAmountAHDisability.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountCreditLife
        '
        Me.txtAmountCreditLife.BackColor = System.Drawing.Color.Blue
        Me.txtAmountCreditLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountCreditLife.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAmountCreditLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountCreditLife.ForeColor = System.Drawing.Color.White
        Me.txtAmountCreditLife.Location = New System.Drawing.Point(356, 110)
        Me.txtAmountCreditLife.Name = "txtAmountCreditLife"
        Me.txtAmountCreditLife.ReadOnly = True
        Me.txtAmountCreditLife.Size = New System.Drawing.Size(104, 23)
        Me.txtAmountCreditLife.TabIndex = 158
        Me.txtAmountCreditLife.TabStop = False
        Me.txtAmountCreditLife.Text = "$0.00"
        Me.txtAmountCreditLife.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBackEndFinChrg
        '
        Me.txtBackEndFinChrg.BackColor = System.Drawing.Color.Blue
        Me.txtBackEndFinChrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackEndFinChrg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBackEndFinChrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackEndFinChrg.ForeColor = System.Drawing.Color.White
        Me.txtBackEndFinChrg.Location = New System.Drawing.Point(135, 80)
        Me.txtBackEndFinChrg.Name = "txtBackEndFinChrg"
        Me.txtBackEndFinChrg.ReadOnly = True
        Me.txtBackEndFinChrg.Size = New System.Drawing.Size(104, 23)
        Me.txtBackEndFinChrg.TabIndex = 157
        Me.txtBackEndFinChrg.TabStop = False
        Me.txtBackEndFinChrg.Text = "$0.00"
        Me.txtBackEndFinChrg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 24)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "Credit Life"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(768, 26)
        Me.Panel19.TabIndex = 0
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.npDealClosing)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(768, 567)
        '
        'npDealClosing
        '
        Me.npDealClosing.BackColor = System.Drawing.Color.Transparent
        Me.npDealClosing.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage8.Transparency = 50
        Me.npDealClosing.ContainerImage = ContainerImage8
        Me.npDealClosing.ContextMenuButton = False
        Me.npDealClosing.Controls.Add(Me.Panel22)
        Me.npDealClosing.Controls.Add(Me.Panel21)
        Me.npDealClosing.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage15.Image = Nothing
        Me.npDealClosing.FooterImage = HeaderImage15
        Me.npDealClosing.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npDealClosing.FooterVisible = False
        Me.npDealClosing.ForeColor = System.Drawing.Color.Black
        HeaderImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage16.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.npDealClosing.HeaderImage = HeaderImage16
        Me.npDealClosing.HeaderText = "Closing / Summary"
        Me.npDealClosing.IsExpanded = True
        Me.npDealClosing.Location = New System.Drawing.Point(0, 0)
        Me.npDealClosing.Name = "npDealClosing"
        Me.npDealClosing.OriginalFooterVisible = False
        Me.npDealClosing.OriginalHeight = 0
        Me.npDealClosing.Resizable = False
        Me.npDealClosing.Size = New System.Drawing.Size(768, 567)
        ContainerStyle12.BackColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle12.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle12.BorderColor = System.Drawing.Color.Gray
        ContainerStyle12.BorderStyle = PureComponents.NicePanel.BorderStyle.FlatThin
        ContainerStyle12.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle12.FadeColor = System.Drawing.SystemColors.ActiveBorder
        ContainerStyle12.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_BackwardDiagonal
        ContainerStyle12.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle12.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ContainerStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle12.ForeColor = System.Drawing.Color.Black
        ContainerStyle12.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle12.ContainerStyle = ContainerStyle12
        PanelHeaderStyle23.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle23.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle23.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle23.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_Vertical
        PanelHeaderStyle23.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle23.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle23.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle23.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle23.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle12.FooterStyle = PanelHeaderStyle23
        PanelHeaderStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle24.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle24.FadeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        PanelHeaderStyle24.FillStyle = PureComponents.NicePanel.FillStyle.Gradient_Diagnol
        PanelHeaderStyle24.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle24.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle24.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle24.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle24.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle12.HeaderStyle = PanelHeaderStyle24
        Me.npDealClosing.Style = PanelStyle12
        Me.npDealClosing.TabIndex = 6
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.Controls.Add(Me.Label70)
        Me.Panel22.Controls.Add(Me.txtSummaryNetProfit)
        Me.Panel22.Controls.Add(Me.Label67)
        Me.Panel22.Controls.Add(Me.Label68)
        Me.Panel22.Controls.Add(Me.txtSummaryTotalGross)
        Me.Panel22.Controls.Add(Me.Label69)
        Me.Panel22.Controls.Add(Me.txtSummaryTotalComm)
        Me.Panel22.Controls.Add(Me.txtSummaryBankDiscount)
        Me.Panel22.Controls.Add(Me.Label61)
        Me.Panel22.Controls.Add(Me.txtSummarySalesComm)
        Me.Panel22.Controls.Add(Me.Label62)
        Me.Panel22.Controls.Add(Me.txtSummarySalesProfit)
        Me.Panel22.Controls.Add(Me.Label63)
        Me.Panel22.Controls.Add(Me.txtSummaryFIGross)
        Me.Panel22.Controls.Add(Me.Label64)
        Me.Panel22.Controls.Add(Me.txtSummaryFIComm)
        Me.Panel22.Controls.Add(Me.txtSummaryFIProfit)
        Me.Panel22.Controls.Add(Me.Label65)
        Me.Panel22.Controls.Add(Me.txtSummarySalesGross)
        Me.Panel22.Controls.Add(Me.Label66)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(0, 26)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(768, 541)
        Me.Panel22.TabIndex = 1
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label70.Location = New System.Drawing.Point(82, 417)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(120, 24)
        Me.Label70.TabIndex = 176
        Me.Label70.Text = "Net Profit"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummaryNetProfit
        '
        Me.txtSummaryNetProfit.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryNetProfit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryNetProfit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryNetProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryNetProfit.ForeColor = System.Drawing.Color.White
        Me.txtSummaryNetProfit.Location = New System.Drawing.Point(210, 419)
        Me.txtSummaryNetProfit.Name = "txtSummaryNetProfit"
        Me.txtSummaryNetProfit.ReadOnly = True
        Me.txtSummaryNetProfit.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryNetProfit.TabIndex = 177
        Me.txtSummaryNetProfit.TabStop = False
        Me.txtSummaryNetProfit.Text = "$0.00"
        Me.txtSummaryNetProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label67.Location = New System.Drawing.Point(82, 302)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(120, 24)
        Me.Label67.TabIndex = 170
        Me.Label67.Text = "Total Gross"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label68.Location = New System.Drawing.Point(82, 329)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 24)
        Me.Label68.TabIndex = 171
        Me.Label68.Text = "Total Comm's"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSummaryTotalGross
        '
        Me.txtSummaryTotalGross.BackColor = System.Drawing.Color.Blue
        Me.txtSummaryTotalGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSummaryTotalGross.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSummaryTotalGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSummaryTotalGross.ForeColor = System.Drawing.Color.White
        Me.txtSummaryTotalGross.Location = New System.Drawing.Point(210, 302)
        Me.txtSummaryTotalGross.Name = "txtSummaryTotalGross"
        Me.txtSummaryTotalGross.ReadOnly = True
        Me.txtSummaryTotalGross.Size = New System.Drawing.Size(145, 23)
        Me.txtSummaryTotalGross.TabIndex = 172
        Me.txtSummaryTotalGross.TabStop = False
        Me.txtSummaryTotalGross.Text = "$0.00"
        Me.txtSummaryTotalGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label69.Location = New System.Drawing.Point(82, 358)
    End Sub

#End Region

End Class
