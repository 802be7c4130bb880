<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsCompanies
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle
        Dim FooterImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim FooterStyle1 As PureComponents.NicePanel.PanelHeaderStyle
        Dim HeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        ContainerStyle1 = New PureComponents.NicePanel.ContainerStyle
        FooterStyle1 = New PureComponents.NicePanel.PanelHeaderStyle
        HeaderStyle1 = New PureComponents.NicePanel.PanelHeaderStyle
        Me.txtInsCompany = New System.Windows.Forms.TextBox
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtInsCompanyFax = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtInsCompanyMI = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtInsCompanyPhone = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.pnEditInsCompany2 = New System.Windows.Forms.Panel
        Me.txtInsCompanyJrSr = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.pnEditInsCompany1 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtInsCompanyEmail = New System.Windows.Forms.TextBox
        Me.txtInsCompanyPostal = New System.Windows.Forms.TextBox
        Me.txtInsCompanyState = New System.Windows.Forms.TextBox
        Me.ttxtInsCompanyCity = New System.Windows.Forms.TextBox
        Me.txtInsCompanyAddr2 = New System.Windows.Forms.TextBox
        Me.txtInsCompanyAddr1 = New System.Windows.Forms.TextBox
        Me.txtInsCompanyLast = New System.Windows.Forms.TextBox
        Me.txtInsCompanyFirst = New System.Windows.Forms.TextBox
        Me.pnEditInsCompany5 = New System.Windows.Forms.Panel
        Me.ugEditInsCompany = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.txtInsCompanyID = New System.Windows.Forms.TextBox
        Me.pnEditInsCompany3 = New System.Windows.Forms.Panel
        Me.pnEditInsCompany4 = New System.Windows.Forms.Panel
        Me.cmdClear = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtInsCompanyWebsite = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtInsCompanyNotes = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.npAddEditInsCompany = New PureComponents.NicePanel.NicePanel
        Me.txtInsCompanyStateTaxNum = New System.Windows.Forms.TextBox
        Me.txtInsCompanyFederalTaxNum = New System.Windows.Forms.TextBox
        Me.pnEditInsCompany5.SuspendLayout()
        CType(Me.ugEditInsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnEditInsCompany3.SuspendLayout()
        Me.pnEditInsCompany4.SuspendLayout()
        Me.npAddEditInsCompany.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtInsCompany
        '
        Me.txtInsCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompany.Location = New System.Drawing.Point(5, 43)
        Me.txtInsCompany.Name = "txtInsCompany"
        Me.txtInsCompany.Size = New System.Drawing.Size(408, 23)
        Me.txtInsCompany.TabIndex = 0
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(580, 161)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(128, 56)
        Me.cmdDelete.TabIndex = 19
        Me.cmdDelete.Text = "Delete Company"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(580, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(128, 99)
        Me.cmdOK.TabIndex = 17
        Me.cmdOK.Text = "Add / Update Company"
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
        Me.cmdCancel.Location = New System.Drawing.Point(580, 275)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 48)
        Me.cmdCancel.TabIndex = 21
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(141, 259)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 167
        Me.Label25.Text = "Fax Number"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(5, 259)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 166
        Me.Label26.Text = "Office Number"
        '
        'txtInsCompanyFax
        '
        Me.txtInsCompanyFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyFax.Location = New System.Drawing.Point(141, 275)
        Me.txtInsCompanyFax.Name = "txtInsCompanyFax"
        Me.txtInsCompanyFax.Size = New System.Drawing.Size(128, 23)
        Me.txtInsCompanyFax.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(165, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 161
        Me.Label18.Text = "MI"
        '
        'txtInsCompanyMI
        '
        Me.txtInsCompanyMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyMI.Location = New System.Drawing.Point(165, 91)
        Me.txtInsCompanyMI.Name = "txtInsCompanyMI"
        Me.txtInsCompanyMI.Size = New System.Drawing.Size(40, 23)
        Me.txtInsCompanyMI.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = "Address "
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(277, 259)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 158
        Me.Label23.Text = "Email Addr"
        '
        'txtInsCompanyPhone
        '
        Me.txtInsCompanyPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyPhone.Location = New System.Drawing.Point(5, 275)
        Me.txtInsCompanyPhone.Name = "txtInsCompanyPhone"
        Me.txtInsCompanyPhone.Size = New System.Drawing.Size(128, 23)
        Me.txtInsCompanyPhone.TabIndex = 13
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(373, 75)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 163
        Me.Label44.Text = "Jr/Sr"
        '
        'pnEditInsCompany2
        '
        Me.pnEditInsCompany2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditInsCompany2.Location = New System.Drawing.Point(0, 608)
        Me.pnEditInsCompany2.Name = "pnEditInsCompany2"
        Me.pnEditInsCompany2.Size = New System.Drawing.Size(718, 24)
        Me.pnEditInsCompany2.TabIndex = 1
        '
        'txtInsCompanyJrSr
        '
        Me.txtInsCompanyJrSr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyJrSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyJrSr.Location = New System.Drawing.Point(373, 91)
        Me.txtInsCompanyJrSr.Name = "txtInsCompanyJrSr"
        Me.txtInsCompanyJrSr.Size = New System.Drawing.Size(40, 23)
        Me.txtInsCompanyJrSr.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(325, 211)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "Postal"
        '
        'pnEditInsCompany1
        '
        Me.pnEditInsCompany1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnEditInsCompany1.Location = New System.Drawing.Point(0, 0)
        Me.pnEditInsCompany1.Name = "pnEditInsCompany1"
        Me.pnEditInsCompany1.Size = New System.Drawing.Size(718, 40)
        Me.pnEditInsCompany1.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(261, 211)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 156
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(5, 211)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 155
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(5, 123)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 154
        Me.Label40.Text = "Current Address"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(213, 75)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 153
        Me.Label42.Text = "Last Name "
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(5, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 152
        Me.Label43.Text = "First Name"
        '
        'txtInsCompanyEmail
        '
        Me.txtInsCompanyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyEmail.Location = New System.Drawing.Point(277, 275)
        Me.txtInsCompanyEmail.Name = "txtInsCompanyEmail"
        Me.txtInsCompanyEmail.Size = New System.Drawing.Size(136, 23)
        Me.txtInsCompanyEmail.TabIndex = 15
        '
        'txtInsCompanyPostal
        '
        Me.txtInsCompanyPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyPostal.Location = New System.Drawing.Point(325, 227)
        Me.txtInsCompanyPostal.Name = "txtInsCompanyPostal"
        Me.txtInsCompanyPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtInsCompanyPostal.TabIndex = 11
        '
        'txtInsCompanyState
        '
        Me.txtInsCompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyState.Location = New System.Drawing.Point(261, 227)
        Me.txtInsCompanyState.Name = "txtInsCompanyState"
        Me.txtInsCompanyState.Size = New System.Drawing.Size(56, 23)
        Me.txtInsCompanyState.TabIndex = 10
        '
        'ttxtInsCompanyCity
        '
        Me.ttxtInsCompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ttxtInsCompanyCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttxtInsCompanyCity.Location = New System.Drawing.Point(5, 227)
        Me.ttxtInsCompanyCity.Name = "ttxtInsCompanyCity"
        Me.ttxtInsCompanyCity.Size = New System.Drawing.Size(248, 23)
        Me.ttxtInsCompanyCity.TabIndex = 9
        '
        'txtInsCompanyAddr2
        '
        Me.txtInsCompanyAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyAddr2.Location = New System.Drawing.Point(5, 187)
        Me.txtInsCompanyAddr2.Name = "txtInsCompanyAddr2"
        Me.txtInsCompanyAddr2.Size = New System.Drawing.Size(408, 23)
        Me.txtInsCompanyAddr2.TabIndex = 8
        '
        'txtInsCompanyAddr1
        '
        Me.txtInsCompanyAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyAddr1.Location = New System.Drawing.Point(5, 139)
        Me.txtInsCompanyAddr1.Name = "txtInsCompanyAddr1"
        Me.txtInsCompanyAddr1.Size = New System.Drawing.Size(408, 23)
        Me.txtInsCompanyAddr1.TabIndex = 7
        '
        'txtInsCompanyLast
        '
        Me.txtInsCompanyLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyLast.Location = New System.Drawing.Point(213, 91)
        Me.txtInsCompanyLast.Name = "txtInsCompanyLast"
        Me.txtInsCompanyLast.Size = New System.Drawing.Size(152, 23)
        Me.txtInsCompanyLast.TabIndex = 4
        '
        'txtInsCompanyFirst
        '
        Me.txtInsCompanyFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyFirst.Location = New System.Drawing.Point(5, 91)
        Me.txtInsCompanyFirst.Name = "txtInsCompanyFirst"
        Me.txtInsCompanyFirst.Size = New System.Drawing.Size(152, 23)
        Me.txtInsCompanyFirst.TabIndex = 2
        '
        'pnEditInsCompany5
        '
        Me.pnEditInsCompany5.Controls.Add(Me.ugEditInsCompany)
        Me.pnEditInsCompany5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditInsCompany5.Location = New System.Drawing.Point(0, 0)
        Me.pnEditInsCompany5.Name = "pnEditInsCompany5"
        Me.pnEditInsCompany5.Size = New System.Drawing.Size(718, 233)
        Me.pnEditInsCompany5.TabIndex = 1
        '
        'ugEditInsCompany
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ugEditInsCompany.DisplayLayout.Appearance = Appearance1
        Me.ugEditInsCompany.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugEditInsCompany.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugEditInsCompany.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.ugEditInsCompany.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.ugEditInsCompany.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEditInsCompany.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugEditInsCompany.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ugEditInsCompany.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditInsCompany.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEditInsCompany.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.ugEditInsCompany.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditInsCompany.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEditInsCompany.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugEditInsCompany.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugEditInsCompany.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEditInsCompany.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugEditInsCompany.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugEditInsCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugEditInsCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugEditInsCompany.Location = New System.Drawing.Point(0, 0)
        Me.ugEditInsCompany.Name = "ugEditInsCompany"
        Me.ugEditInsCompany.Size = New System.Drawing.Size(718, 233)
        Me.ugEditInsCompany.TabIndex = 3
        '
        'txtInsCompanyID
        '
        Me.txtInsCompanyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyID.Location = New System.Drawing.Point(12, 520)
        Me.txtInsCompanyID.Name = "txtInsCompanyID"
        Me.txtInsCompanyID.Size = New System.Drawing.Size(128, 23)
        Me.txtInsCompanyID.TabIndex = 197
        '
        'pnEditInsCompany3
        '
        Me.pnEditInsCompany3.Controls.Add(Me.pnEditInsCompany5)
        Me.pnEditInsCompany3.Controls.Add(Me.pnEditInsCompany4)
        Me.pnEditInsCompany3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnEditInsCompany3.Location = New System.Drawing.Point(0, 40)
        Me.pnEditInsCompany3.Name = "pnEditInsCompany3"
        Me.pnEditInsCompany3.Size = New System.Drawing.Size(718, 568)
        Me.pnEditInsCompany3.TabIndex = 2
        '
        'pnEditInsCompany4
        '
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyID)
        Me.pnEditInsCompany4.Controls.Add(Me.cmdClear)
        Me.pnEditInsCompany4.Controls.Add(Me.Label8)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyWebsite)
        Me.pnEditInsCompany4.Controls.Add(Me.Label7)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyNotes)
        Me.pnEditInsCompany4.Controls.Add(Me.Label5)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyStateTaxNum)
        Me.pnEditInsCompany4.Controls.Add(Me.Label4)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyFederalTaxNum)
        Me.pnEditInsCompany4.Controls.Add(Me.cmdPrint)
        Me.pnEditInsCompany4.Controls.Add(Me.Label3)
        Me.pnEditInsCompany4.Controls.Add(Me.Label2)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompany)
        Me.pnEditInsCompany4.Controls.Add(Me.cmdDelete)
        Me.pnEditInsCompany4.Controls.Add(Me.cmdOK)
        Me.pnEditInsCompany4.Controls.Add(Me.cmdCancel)
        Me.pnEditInsCompany4.Controls.Add(Me.Label25)
        Me.pnEditInsCompany4.Controls.Add(Me.Label26)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyFax)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyPhone)
        Me.pnEditInsCompany4.Controls.Add(Me.Label44)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyJrSr)
        Me.pnEditInsCompany4.Controls.Add(Me.Label18)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyMI)
        Me.pnEditInsCompany4.Controls.Add(Me.Label6)
        Me.pnEditInsCompany4.Controls.Add(Me.Label23)
        Me.pnEditInsCompany4.Controls.Add(Me.Label29)
        Me.pnEditInsCompany4.Controls.Add(Me.Label38)
        Me.pnEditInsCompany4.Controls.Add(Me.Label39)
        Me.pnEditInsCompany4.Controls.Add(Me.Label40)
        Me.pnEditInsCompany4.Controls.Add(Me.Label42)
        Me.pnEditInsCompany4.Controls.Add(Me.Label43)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyEmail)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyPostal)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyState)
        Me.pnEditInsCompany4.Controls.Add(Me.ttxtInsCompanyCity)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyAddr2)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyAddr1)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyLast)
        Me.pnEditInsCompany4.Controls.Add(Me.txtInsCompanyFirst)
        Me.pnEditInsCompany4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnEditInsCompany4.Location = New System.Drawing.Point(0, 233)
        Me.pnEditInsCompany4.Name = "pnEditInsCompany4"
        Me.pnEditInsCompany4.Size = New System.Drawing.Size(718, 335)
        Me.pnEditInsCompany4.TabIndex = 0
        '
        'cmdClear
        '
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.Blue
        Me.cmdClear.Image = My.Resources.Resources.My_Documents
        Me.cmdClear.Location = New System.Drawing.Point(580, 108)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(128, 52)
        Me.cmdClear.TabIndex = 18
        Me.cmdClear.Text = "Clear Company"
        Me.cmdClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(421, 259)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 183
        Me.Label8.Text = "WebSite"
        '
        'txtInsCompanyWebsite
        '
        Me.txtInsCompanyWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyWebsite.Location = New System.Drawing.Point(421, 275)
        Me.txtInsCompanyWebsite.Name = "txtInsCompanyWebsite"
        Me.txtInsCompanyWebsite.Size = New System.Drawing.Size(152, 23)
        Me.txtInsCompanyWebsite.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(421, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 181
        Me.Label7.Text = "Notes"
        '
        'txtInsCompanyNotes
        '
        Me.txtInsCompanyNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyNotes.Location = New System.Drawing.Point(421, 139)
        Me.txtInsCompanyNotes.Multiline = True
        Me.txtInsCompanyNotes.Name = "txtInsCompanyNotes"
        Me.txtInsCompanyNotes.Size = New System.Drawing.Size(152, 111)
        Me.txtInsCompanyNotes.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(421, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 179
        Me.Label5.Text = "State Tax #"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(421, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Federal Tax # "
        '
        'cmdPrint
        '
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(580, 218)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 20
        Me.cmdPrint.Text = "Print Company"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "Address Cont. "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Company Name"
        '
        'npAddEditInsCompany
        '
        Me.npAddEditInsCompany.BackColor = System.Drawing.Color.Transparent
        Me.npAddEditInsCompany.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npAddEditInsCompany.ContainerImage = ContainerImage1
        Me.npAddEditInsCompany.ContextMenuButton = False
        Me.npAddEditInsCompany.Controls.Add(Me.pnEditInsCompany3)
        Me.npAddEditInsCompany.Controls.Add(Me.pnEditInsCompany2)
        Me.npAddEditInsCompany.Controls.Add(Me.pnEditInsCompany1)
        Me.npAddEditInsCompany.Dock = System.Windows.Forms.DockStyle.Fill
        FooterImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        FooterImage1.Image = Nothing
        Me.npAddEditInsCompany.FooterImage = FooterImage1
        Me.npAddEditInsCompany.FooterText = ""
        Me.npAddEditInsCompany.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.MinimizePaletteGlyph
        HeaderImage1.Image = Nothing
        Me.npAddEditInsCompany.HeaderImage = HeaderImage1
        Me.npAddEditInsCompany.HeaderText = "Add Edit Insurance Companies"
        Me.npAddEditInsCompany.IsExpanded = True
        Me.npAddEditInsCompany.Location = New System.Drawing.Point(0, 0)
        Me.npAddEditInsCompany.Name = "npAddEditInsCompany"
        Me.npAddEditInsCompany.OriginalFooterVisible = True
        Me.npAddEditInsCompany.OriginalHeight = 0
        Me.npAddEditInsCompany.Resizable = False
        Me.npAddEditInsCompany.Size = New System.Drawing.Size(718, 632)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FlatThin
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Round
        PanelStyle1.ContainerStyle = ContainerStyle1
        FooterStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        FooterStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        FooterStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        FooterStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DarkVerticalGradient
        FooterStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        FooterStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        FooterStyle1.FlashForeColor = System.Drawing.Color.White
        FooterStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        FooterStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        FooterStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = FooterStyle1
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        HeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        HeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        HeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.LightVerticalGradient
        HeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        HeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        HeaderStyle1.FlashForeColor = System.Drawing.Color.White
        HeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        HeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = HeaderStyle1
        Me.npAddEditInsCompany.Style = PanelStyle1
        Me.npAddEditInsCompany.TabIndex = 2
        '
        'txtInsCompanyStateTaxNum
        '
        Me.txtInsCompanyStateTaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyStateTaxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyStateTaxNum.Location = New System.Drawing.Point(421, 91)
        Me.txtInsCompanyStateTaxNum.Name = "txtInsCompanyStateTaxNum"
        Me.txtInsCompanyStateTaxNum.Size = New System.Drawing.Size(152, 23)
        Me.txtInsCompanyStateTaxNum.TabIndex = 6
        '
        'txtInsCompanyFederalTaxNum
        '
        Me.txtInsCompanyFederalTaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsCompanyFederalTaxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInsCompanyFederalTaxNum.Location = New System.Drawing.Point(421, 43)
        Me.txtInsCompanyFederalTaxNum.Name = "txtInsCompanyFederalTaxNum"
        Me.txtInsCompanyFederalTaxNum.Size = New System.Drawing.Size(152, 23)
        Me.txtInsCompanyFederalTaxNum.TabIndex = 1
        '
        'frmInsCompanies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 632)
        Me.ControlBox = False
        Me.Controls.Add(Me.npAddEditInsCompany)
        Me.Name = "frmInsCompanies"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Edit Insurance Companies"
        Me.pnEditInsCompany5.ResumeLayout(False)
        CType(Me.ugEditInsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEditInsCompany3.ResumeLayout(False)
        Me.pnEditInsCompany4.ResumeLayout(False)
        Me.pnEditInsCompany4.PerformLayout()
        Me.npAddEditInsCompany.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtInsCompany As System.Windows.Forms.TextBox
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtInsCompanyFax As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtInsCompanyMI As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtInsCompanyPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents pnEditInsCompany2 As System.Windows.Forms.Panel
    Friend WithEvents txtInsCompanyJrSr As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents pnEditInsCompany1 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtInsCompanyEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyState As System.Windows.Forms.TextBox
    Friend WithEvents ttxtInsCompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyLast As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyFirst As System.Windows.Forms.TextBox
    Friend WithEvents pnEditInsCompany5 As System.Windows.Forms.Panel
    Friend WithEvents ugEditInsCompany As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtInsCompanyID As System.Windows.Forms.TextBox
    Friend WithEvents pnEditInsCompany3 As System.Windows.Forms.Panel
    Friend WithEvents pnEditInsCompany4 As System.Windows.Forms.Panel
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtInsCompanyWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtInsCompanyNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents npAddEditInsCompany As PureComponents.NicePanel.NicePanel
    Friend WithEvents txtInsCompanyStateTaxNum As System.Windows.Forms.TextBox
    Friend WithEvents txtInsCompanyFederalTaxNum As System.Windows.Forms.TextBox
End Class
