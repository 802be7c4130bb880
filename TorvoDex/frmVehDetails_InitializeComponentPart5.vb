Partial Class frmVehDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim valueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim valueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim valueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        '
        'cbovdReconDesc
        '
        Me.cbovdReconDesc.Location = New System.Drawing.Point(8, 27)
        Me.cbovdReconDesc.Name = "cbovdReconDesc"
        Me.cbovdReconDesc.Size = New System.Drawing.Size(264, 24)
        Me.cbovdReconDesc.TabIndex = 0
        Me.cbovdReconDesc.ValueMember = ""
        '
        'dtvdReconDatePaid
        '
        Me.dtvdReconDatePaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvdReconDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvdReconDatePaid.Location = New System.Drawing.Point(552, 71)
        Me.dtvdReconDatePaid.Name = "dtvdReconDatePaid"
        Me.dtvdReconDatePaid.Size = New System.Drawing.Size(112, 23)
        Me.dtvdReconDatePaid.TabIndex = 6
        '
        'cmdReconPrint
        '
        Me.cmdReconPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconPrint.Image = My.Resources.Resources.Printer
        Me.cmdReconPrint.Location = New System.Drawing.Point(672, 8)
        Me.cmdReconPrint.Name = "cmdReconPrint"
        Me.cmdReconPrint.Size = New System.Drawing.Size(120, 88)
        Me.cmdReconPrint.TabIndex = 10
        Me.cmdReconPrint.Text = "Print Recon"
        Me.cmdReconPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdReconDelete
        '
        Me.cmdReconDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdReconDelete.Location = New System.Drawing.Point(472, 104)
        Me.cmdReconDelete.Name = "cmdReconDelete"
        Me.cmdReconDelete.Size = New System.Drawing.Size(192, 56)
        Me.cmdReconDelete.TabIndex = 9
        Me.cmdReconDelete.Text = "Delete Recon"
        Me.cmdReconDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdReconAdd
        '
        Me.cmdReconAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconAdd.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconAdd.Image = My.Resources.Resources.drive_disk
        Me.cmdReconAdd.Location = New System.Drawing.Point(8, 104)
        Me.cmdReconAdd.Name = "cmdReconAdd"
        Me.cmdReconAdd.Size = New System.Drawing.Size(224, 56)
        Me.cmdReconAdd.TabIndex = 7
        Me.cmdReconAdd.Text = "Add / Update Recon"
        Me.cmdReconAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdReconEdit
        '
        Me.cmdReconEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdReconEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReconEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReconEdit.ForeColor = System.Drawing.Color.Blue
        Me.cmdReconEdit.Image = My.Resources.Resources.folder_edit
        Me.cmdReconEdit.Location = New System.Drawing.Point(240, 104)
        Me.cmdReconEdit.Name = "cmdReconEdit"
        Me.cmdReconEdit.Size = New System.Drawing.Size(224, 56)
        Me.cmdReconEdit.TabIndex = 8
        Me.cmdReconEdit.Text = "Edit Recon"
        Me.cmdReconEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReconEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(552, 56)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(112, 16)
        Me.Label55.TabIndex = 119
        Me.Label55.Text = "Date Performed"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(168, 56)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 16)
        Me.Label58.TabIndex = 118
        Me.Label58.Text = "Payment Method"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(440, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(104, 16)
        Me.Label57.TabIndex = 116
        Me.Label57.Text = "Check Number"
        '
        'txtvdReconCheckNumber
        '
        Me.txtvdReconCheckNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdReconCheckNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdReconCheckNumber.Location = New System.Drawing.Point(440, 72)
        Me.txtvdReconCheckNumber.Name = "txtvdReconCheckNumber"
        Me.txtvdReconCheckNumber.Size = New System.Drawing.Size(104, 23)
        Me.txtvdReconCheckNumber.TabIndex = 5
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 56)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(144, 16)
        Me.Label61.TabIndex = 114
        Me.Label61.Text = "Invoice Number"
        '
        'txtvdReconInvNumber
        '
        Me.txtvdReconInvNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvdReconInvNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvdReconInvNumber.Location = New System.Drawing.Point(8, 72)
        Me.txtvdReconInvNumber.Name = "txtvdReconInvNumber"
        Me.txtvdReconInvNumber.Size = New System.Drawing.Size(152, 23)
        Me.txtvdReconInvNumber.TabIndex = 3
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(552, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(112, 16)
        Me.Label56.TabIndex = 112
        Me.Label56.Text = "Cost"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(136, 16)
        Me.Label54.TabIndex = 110
        Me.Label54.Text = "Description"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(280, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 16)
        Me.Label53.TabIndex = 108
        Me.Label53.Text = "Supplier"
        '
        'utpPictures
        '
        Me.utpPictures.Controls.Add(Me.Panel8)
        Me.utpPictures.Controls.Add(Me.Panel7)
        Me.utpPictures.Controls.Add(Me.Panel6)
        Me.utpPictures.Controls.Add(Me.GroupBox15)
        Me.utpPictures.Location = New System.Drawing.Point(1, 23)
        Me.utpPictures.Name = "utpPictures"
        Me.utpPictures.Size = New System.Drawing.Size(810, 617)
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.pbVehImage)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(136, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(674, 465)
        Me.Panel8.TabIndex = 3
        '
        'pbVehImage
        '
        Me.pbVehImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbVehImage.Location = New System.Drawing.Point(0, 0)
        Me.pbVehImage.Name = "pbVehImage"
        Me.pbVehImage.Size = New System.Drawing.Size(674, 465)
        Me.pbVehImage.TabIndex = 0
        Me.pbVehImage.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.cmdImageDesc)
        Me.Panel7.Controls.Add(Me.cmdDeleteImage)
        Me.Panel7.Controls.Add(Me.cmdAddImage)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(136, 465)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(674, 72)
        Me.Panel7.TabIndex = 2
        '
        'cmdImageDesc
        '
        Me.cmdImageDesc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdImageDesc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdImageDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImageDesc.ForeColor = System.Drawing.Color.Blue
        Me.cmdImageDesc.Image = My.Resources.Resources.My_Documents
        Me.cmdImageDesc.Location = New System.Drawing.Point(153, 6)
        Me.cmdImageDesc.Name = "cmdImageDesc"
        Me.cmdImageDesc.Size = New System.Drawing.Size(141, 56)
        Me.cmdImageDesc.TabIndex = 14
        Me.cmdImageDesc.Text = "Edit Image Details"
        Me.cmdImageDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdImageDesc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdDeleteImage
        '
        Me.cmdDeleteImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDeleteImage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDeleteImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeleteImage.ForeColor = System.Drawing.Color.Blue
        Me.cmdDeleteImage.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDeleteImage.Location = New System.Drawing.Point(6, 6)
        Me.cmdDeleteImage.Name = "cmdDeleteImage"
        Me.cmdDeleteImage.Size = New System.Drawing.Size(141, 56)
        Me.cmdDeleteImage.TabIndex = 13
        Me.cmdDeleteImage.Text = "Delete Image"
        Me.cmdDeleteImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDeleteImage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdAddImage
        '
        Me.cmdAddImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAddImage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAddImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddImage.ForeColor = System.Drawing.Color.Blue
        Me.cmdAddImage.Image = My.Resources.Resources.My_Pictures2
        Me.cmdAddImage.Location = New System.Drawing.Point(528, 6)
        Me.cmdAddImage.Name = "cmdAddImage"
        Me.cmdAddImage.Size = New System.Drawing.Size(128, 56)
        Me.cmdAddImage.TabIndex = 12
        Me.cmdAddImage.Text = "Add Image"
        Me.cmdAddImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAddImage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.lvThumbnails)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(136, 537)
        Me.Panel6.TabIndex = 1
        '
        'lvThumbnails
        '
        Me.lvThumbnails.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvThumbnails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvThumbnails.Location = New System.Drawing.Point(0, 0)
        Me.lvThumbnails.Name = "lvThumbnails"
        Me.lvThumbnails.Size = New System.Drawing.Size(136, 537)
        Me.lvThumbnails.TabIndex = 0
        Me.lvThumbnails.UseCompatibleStateImageBehavior = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.cmdOpen)
        Me.GroupBox15.Controls.Add(Me.cmdNew)
        Me.GroupBox15.Controls.Add(Me.cmdSave)
        Me.GroupBox15.Controls.Add(Me.cmdDelete)
        Me.GroupBox15.Controls.Add(Me.cmdPrint)
        Me.GroupBox15.Controls.Add(Me.cmdCancel)
        Me.GroupBox15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox15.Location = New System.Drawing.Point(0, 537)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(810, 80)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        '
        'cmdOpen
        '
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOpen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpen.ForeColor = System.Drawing.Color.Blue
        Me.cmdOpen.Image = My.Resources.Resources.folder_edit
        Me.cmdOpen.Location = New System.Drawing.Point(8, 16)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(128, 56)
        Me.cmdOpen.TabIndex = 14
        Me.cmdOpen.Text = "Open Inv Item"
        Me.cmdOpen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdNew
        '
        Me.cmdNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.Color.Blue
        Me.cmdNew.Image = My.Resources.Resources.My_Documents
        Me.cmdNew.Location = New System.Drawing.Point(136, 16)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(128, 56)
        Me.cmdNew.TabIndex = 15
        Me.cmdNew.Text = "New Inv Item"
        Me.cmdNew.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdSave
        '
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Blue
        Me.cmdSave.Image = My.Resources.Resources.drive_disk
        Me.cmdSave.Location = New System.Drawing.Point(264, 16)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(128, 56)
        Me.cmdSave.TabIndex = 12
        Me.cmdSave.Text = "Save Inv Item"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdDelete
        '
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.Blue
        Me.cmdDelete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.cmdDelete.Location = New System.Drawing.Point(392, 16)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(128, 56)
        Me.cmdDelete.TabIndex = 13
        Me.cmdDelete.Text = "Delete Inv Item"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdPrint
        '
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Blue
        Me.cmdPrint.Image = My.Resources.Resources.Printer
        Me.cmdPrint.Location = New System.Drawing.Point(536, 16)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(128, 56)
        Me.cmdPrint.TabIndex = 10
        Me.cmdPrint.Text = "Print Inv Item"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cmdCancel
        '
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Blue
        Me.cmdCancel.Image = My.Resources.Resources.Log_Off
        Me.cmdCancel.Location = New System.Drawing.Point(664, 16)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(128, 56)
        Me.cmdCancel.TabIndex = 11
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.txtWarrantyParts1)
        Me.UltraTabPageControl5.Controls.Add(Me.txtWarrantyLabor1)
        Me.UltraTabPageControl5.Controls.Add(Me.Label67)
        Me.UltraTabPageControl5.Controls.Add(Me.txtWarrantyDuration1)
        Me.UltraTabPageControl5.Controls.Add(Me.Label66)
        Me.UltraTabPageControl5.Controls.Add(Me.txtWarrantySysCovered1)
        Me.UltraTabPageControl5.Controls.Add(Me.cmdWarrantyPlanEditor)
        Me.UltraTabPageControl5.Controls.Add(Me.Label65)
        Me.UltraTabPageControl5.Controls.Add(Me.Label64)
        Me.UltraTabPageControl5.Controls.Add(Me.chkWarrantyService1)
        Me.UltraTabPageControl5.Controls.Add(Me.osWarrantyOptions1)
        Me.UltraTabPageControl5.Controls.Add(Me.osWarrantyBuyerGuide1)
        Me.UltraTabPageControl5.Controls.Add(Me.osWarrantySelect)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(810, 617)
        '
        'txtWarrantyParts1
        '
        Me.txtWarrantyParts1.Location = New System.Drawing.Point(392, 46)
        Me.txtWarrantyParts1.MaxValue = 100
        Me.txtWarrantyParts1.MinValue = 0
        Me.txtWarrantyParts1.Name = "txtWarrantyParts1"
        Me.txtWarrantyParts1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtWarrantyParts1.Size = New System.Drawing.Size(64, 21)
        Me.txtWarrantyParts1.TabIndex = 51
        '
        'txtWarrantyLabor1
        '
        Me.txtWarrantyLabor1.Location = New System.Drawing.Point(392, 19)
        Me.txtWarrantyLabor1.MaxValue = 100
        Me.txtWarrantyLabor1.MinValue = 0
        Me.txtWarrantyLabor1.Name = "txtWarrantyLabor1"
        Me.txtWarrantyLabor1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtWarrantyLabor1.Size = New System.Drawing.Size(64, 21)
        Me.txtWarrantyLabor1.TabIndex = 50
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 320)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(464, 16)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Duration"
        '
        'txtWarrantyDuration1
        '
        Me.txtWarrantyDuration1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantyDuration1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyDuration1.Location = New System.Drawing.Point(8, 336)
        Me.txtWarrantyDuration1.Multiline = True
        Me.txtWarrantyDuration1.Name = "txtWarrantyDuration1"
        Me.txtWarrantyDuration1.Size = New System.Drawing.Size(792, 200)
        Me.txtWarrantyDuration1.TabIndex = 7
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 96)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(464, 16)
        Me.Label66.TabIndex = 18
        Me.Label66.Text = "Systems Covered"
        '
        'txtWarrantySysCovered1
        '
        Me.txtWarrantySysCovered1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWarrantySysCovered1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantySysCovered1.Location = New System.Drawing.Point(8, 112)
        Me.txtWarrantySysCovered1.Multiline = True
        Me.txtWarrantySysCovered1.Name = "txtWarrantySysCovered1"
        Me.txtWarrantySysCovered1.Size = New System.Drawing.Size(792, 192)
        Me.txtWarrantySysCovered1.TabIndex = 6
        '
        'cmdWarrantyPlanEditor
        '
        Me.cmdWarrantyPlanEditor.BackColor = System.Drawing.Color.Transparent
        Me.cmdWarrantyPlanEditor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdWarrantyPlanEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWarrantyPlanEditor.ForeColor = System.Drawing.Color.Blue
        Me.cmdWarrantyPlanEditor.Image = My.Resources.Resources.Control_Panel3
        Me.cmdWarrantyPlanEditor.Location = New System.Drawing.Point(584, 8)
        Me.cmdWarrantyPlanEditor.Name = "cmdWarrantyPlanEditor"
        Me.cmdWarrantyPlanEditor.Size = New System.Drawing.Size(216, 80)
        Me.cmdWarrantyPlanEditor.TabIndex = 10
        Me.cmdWarrantyPlanEditor.Text = "Warranty Plan Editor"
        Me.cmdWarrantyPlanEditor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdWarrantyPlanEditor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdWarrantyPlanEditor.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(320, 48)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(56, 16)
        Me.Label65.TabIndex = 13
        Me.Label65.Text = "Parts %"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(320, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 16)
        Me.Label64.TabIndex = 12
        Me.Label64.Text = "Labor %"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkWarrantyService1
        '
        Me.chkWarrantyService1.BackColor = System.Drawing.Color.Transparent
        Me.chkWarrantyService1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWarrantyService1.Location = New System.Drawing.Point(20, 58)
        Me.chkWarrantyService1.Name = "chkWarrantyService1"
        Me.chkWarrantyService1.Size = New System.Drawing.Size(208, 26)
        Me.chkWarrantyService1.TabIndex = 1
        Me.chkWarrantyService1.Text = "There is a Service Contract"
        Me.chkWarrantyService1.UseVisualStyleBackColor = False
        '
        'osWarrantyOptions1
        '
        appearance59.FontData.SizeInPoints = 18.0!
        Me.osWarrantyOptions1.Appearance = appearance59
        Me.osWarrantyOptions1.BackColor = System.Drawing.Color.Transparent
        Me.osWarrantyOptions1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance60.FontData.SizeInPoints = 10.0!
        Me.osWarrantyOptions1.ItemAppearance = appearance60
        Me.osWarrantyOptions1.ItemOrigin = New System.Drawing.Point(10, 10)
        valueListItem5.DataValue = "Full"
        valueListItem5.DisplayText = "FULL"
        valueListItem6.DataValue = "Limited"
        valueListItem6.DisplayText = "Limited"
        Me.osWarrantyOptions1.Items.Add(valueListItem5)
        Me.osWarrantyOptions1.Items.Add(valueListItem6)
        Me.osWarrantyOptions1.ItemSpacingHorizontal = 2
        Me.osWarrantyOptions1.ItemSpacingVertical = 2
        Me.osWarrantyOptions1.Location = New System.Drawing.Point(248, 8)
        Me.osWarrantyOptions1.Name = "osWarrantyOptions1"
        Me.osWarrantyOptions1.Size = New System.Drawing.Size(224, 80)
        Me.osWarrantyOptions1.TabIndex = 2
        '
        'osWarrantyBuyerGuide1
        '
        appearance61.FontData.SizeInPoints = 18.0!
        Me.osWarrantyBuyerGuide1.Appearance = appearance61
        Me.osWarrantyBuyerGuide1.BackColor = System.Drawing.Color.Transparent
        Me.osWarrantyBuyerGuide1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance62.FontData.SizeInPoints = 10.0!
        Me.osWarrantyBuyerGuide1.ItemAppearance = appearance62
        Me.osWarrantyBuyerGuide1.ItemOrigin = New System.Drawing.Point(10, 10)
        valueListItem7.DataValue = "ASIS"
        valueListItem7.DisplayText = "AS-IS No Warranty"
        valueListItem8.DataValue = "Retail Cash"
        valueListItem8.DisplayText = "Warranty"
        Me.osWarrantyBuyerGuide1.Items.Add(valueListItem7)
        Me.osWarrantyBuyerGuide1.Items.Add(valueListItem8)
        Me.osWarrantyBuyerGuide1.ItemSpacingHorizontal = 2
        Me.osWarrantyBuyerGuide1.ItemSpacingVertical = 2
        Me.osWarrantyBuyerGuide1.Location = New System.Drawing.Point(8, 8)
        Me.osWarrantyBuyerGuide1.Name = "osWarrantyBuyerGuide1"
        Me.osWarrantyBuyerGuide1.Size = New System.Drawing.Size(232, 80)
        Me.osWarrantyBuyerGuide1.TabIndex = 0
        '
        'osWarrantySelect
        '
        appearance63.FontData.SizeInPoints = 18.0!
        Me.osWarrantySelect.Appearance = appearance63
        Me.osWarrantySelect.BackColor = System.Drawing.Color.Transparent
        Me.osWarrantySelect.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance64.FontData.SizeInPoints = 10.0!
        Me.osWarrantySelect.ItemAppearance = appearance64
        Me.osWarrantySelect.ItemOrigin = New System.Drawing.Point(10, 10)
        valueListItem9.DataValue = "Plan1"
        valueListItem9.DisplayText = "Plan 1"
        valueListItem10.DataValue = "Plan2"
        valueListItem10.DisplayText = "Plan 2"
        valueListItem11.DataValue = "Plan3"
        valueListItem11.DisplayText = "Plan 3"
        Me.osWarrantySelect.Items.Add(valueListItem9)
        Me.osWarrantySelect.Items.Add(valueListItem10)
        Me.osWarrantySelect.Items.Add(valueListItem11)
        Me.osWarrantySelect.ItemSpacingHorizontal = 2
        Me.osWarrantySelect.ItemSpacingVertical = 2
        Me.osWarrantySelect.Location = New System.Drawing.Point(480, 8)
        Me.osWarrantySelect.Name = "osWarrantySelect"
        Me.osWarrantySelect.Size = New System.Drawing.Size(96, 80)
        Me.osWarrantySelect.TabIndex = 5
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(810, 617)
        '
        'npVehDetails
        '
        Me.npVehDetails.BackColor = System.Drawing.Color.Transparent
        Me.npVehDetails.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npVehDetails.ContainerImage = ContainerImage1
        Me.npVehDetails.ContextMenuButton = False
        Me.npVehDetails.Controls.Add(Me.Panel2)
        Me.npVehDetails.Controls.Add(Me.Panel1)
        Me.npVehDetails.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.npVehDetails.FooterImage = HeaderImage3
        Me.npVehDetails.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.npVehDetails.FooterVisible = False
        Me.npVehDetails.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Truck
        HeaderImage4.Image = My.Resources.Resources.mc2_viper
        Me.npVehDetails.HeaderImage = HeaderImage4
        Me.npVehDetails.HeaderText = "Vehicle Details"
        Me.npVehDetails.IsExpanded = True
        Me.npVehDetails.Location = New System.Drawing.Point(0, 0)
        Me.npVehDetails.Name = "npVehDetails"
        Me.npVehDetails.OriginalFooterVisible = False
        Me.npVehDetails.OriginalHeight = 0
        Me.npVehDetails.Resizable = False
        Me.npVehDetails.Size = New System.Drawing.Size(824, 693)
    End Sub

End Class
