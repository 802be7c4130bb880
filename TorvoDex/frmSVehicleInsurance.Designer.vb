<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSVehicleInsurance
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.npSVehicleInsurance = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTermComFireTheft = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPremiumComFireTheft = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtDeductComFireTheft = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTermCollision = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPremiumCollision = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtDeductCollision = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTermBodilyInjry = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPremiumBodilyInjry = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtLimitBodilyInjry = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTermProperty = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPremiumProperty = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtLimitProperty = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTermMedical = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPremiumMedical = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtLimitMedical = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTermOther = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPremiumOther = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtLimitOther = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtPremiumTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npSVehicleInsurance.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.txtTermComFireTheft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumComFireTheft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeductComFireTheft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermCollision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumCollision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeductCollision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermBodilyInjry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumBodilyInjry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLimitBodilyInjry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLimitProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermMedical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumMedical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLimitMedical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLimitOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiumTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npSVehicleInsurance
        '
        Me.npSVehicleInsurance.Controls.Add(Me.Panel2)
        Me.npSVehicleInsurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npSVehicleInsurance.HeaderText = "Vehicle Insurance"
        Me.npSVehicleInsurance.IsExpanded = True
        Me.npSVehicleInsurance.Name = "npSVehicleInsurance"
        Me.npSVehicleInsurance.Size = New System.Drawing.Size(520, 354)
        Me.npSVehicleInsurance.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtTermComFireTheft)
        Me.Panel2.Controls.Add(Me.txtPremiumComFireTheft)
        Me.Panel2.Controls.Add(Me.txtDeductComFireTheft)
        Me.Panel2.Controls.Add(Me.txtTermCollision)
        Me.Panel2.Controls.Add(Me.txtPremiumCollision)
        Me.Panel2.Controls.Add(Me.txtDeductCollision)
        Me.Panel2.Controls.Add(Me.txtTermBodilyInjry)
        Me.Panel2.Controls.Add(Me.txtPremiumBodilyInjry)
        Me.Panel2.Controls.Add(Me.txtLimitBodilyInjry)
        Me.Panel2.Controls.Add(Me.txtTermProperty)
        Me.Panel2.Controls.Add(Me.txtPremiumProperty)
        Me.Panel2.Controls.Add(Me.txtLimitProperty)
        Me.Panel2.Controls.Add(Me.txtTermMedical)
        Me.Panel2.Controls.Add(Me.txtPremiumMedical)
        Me.Panel2.Controls.Add(Me.txtLimitMedical)
        Me.Panel2.Controls.Add(Me.txtTermOther)
        Me.Panel2.Controls.Add(Me.txtPremiumOther)
        Me.Panel2.Controls.Add(Me.txtLimitOther)
        Me.Panel2.Controls.Add(Me.txtPremiumTotal)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(520, 314)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(150, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 22)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Term"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(270, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 22)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Premium"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(390, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 22)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Deduct/Limit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 22)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Comp/Fire/Theft:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 22)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Collision:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 22)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Bodily Injury:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 22)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Property:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 156)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 22)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Medical:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 22)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "Other:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 22)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "Total Premium:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTermComFireTheft
        '
        Me.txtTermComFireTheft.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTermComFireTheft.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTermComFireTheft.Location = New System.Drawing.Point(150, 36)
        Me.txtTermComFireTheft.Name = "txtTermComFireTheft"
        Me.txtTermComFireTheft.Size = New System.Drawing.Size(112, 22)
        Me.txtTermComFireTheft.TabIndex = 0
        '
        'txtPremiumComFireTheft
        '
        Me.txtPremiumComFireTheft.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumComFireTheft.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumComFireTheft.Location = New System.Drawing.Point(270, 36)
        Me.txtPremiumComFireTheft.Name = "txtPremiumComFireTheft"
        Me.txtPremiumComFireTheft.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumComFireTheft.TabIndex = 1
        '
        'txtDeductComFireTheft
        '
        Me.txtDeductComFireTheft.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDeductComFireTheft.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeductComFireTheft.Location = New System.Drawing.Point(390, 36)
        Me.txtDeductComFireTheft.Name = "txtDeductComFireTheft"
        Me.txtDeductComFireTheft.Size = New System.Drawing.Size(112, 22)
        Me.txtDeductComFireTheft.TabIndex = 2
        '
        'txtTermCollision
        '
        Me.txtTermCollision.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTermCollision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTermCollision.Location = New System.Drawing.Point(150, 66)
        Me.txtTermCollision.Name = "txtTermCollision"
        Me.txtTermCollision.Size = New System.Drawing.Size(112, 22)
        Me.txtTermCollision.TabIndex = 3
        '
        'txtPremiumCollision
        '
        Me.txtPremiumCollision.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumCollision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumCollision.Location = New System.Drawing.Point(270, 66)
        Me.txtPremiumCollision.Name = "txtPremiumCollision"
        Me.txtPremiumCollision.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumCollision.TabIndex = 4
        '
        'txtDeductCollision
        '
        Me.txtDeductCollision.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDeductCollision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeductCollision.Location = New System.Drawing.Point(390, 66)
        Me.txtDeductCollision.Name = "txtDeductCollision"
        Me.txtDeductCollision.Size = New System.Drawing.Size(112, 22)
        Me.txtDeductCollision.TabIndex = 5
        '
        'txtTermBodilyInjry
        '
        Me.txtTermBodilyInjry.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTermBodilyInjry.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTermBodilyInjry.Location = New System.Drawing.Point(150, 96)
        Me.txtTermBodilyInjry.Name = "txtTermBodilyInjry"
        Me.txtTermBodilyInjry.Size = New System.Drawing.Size(112, 22)
        Me.txtTermBodilyInjry.TabIndex = 6
        '
        'txtPremiumBodilyInjry
        '
        Me.txtPremiumBodilyInjry.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumBodilyInjry.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumBodilyInjry.Location = New System.Drawing.Point(270, 96)
        Me.txtPremiumBodilyInjry.Name = "txtPremiumBodilyInjry"
        Me.txtPremiumBodilyInjry.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumBodilyInjry.TabIndex = 7
        '
        'txtLimitBodilyInjry
        '
        Me.txtLimitBodilyInjry.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLimitBodilyInjry.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimitBodilyInjry.Location = New System.Drawing.Point(390, 96)
        Me.txtLimitBodilyInjry.Name = "txtLimitBodilyInjry"
        Me.txtLimitBodilyInjry.Size = New System.Drawing.Size(112, 22)
        Me.txtLimitBodilyInjry.TabIndex = 8
        '
        'txtTermProperty
        '
        Me.txtTermProperty.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTermProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTermProperty.Location = New System.Drawing.Point(150, 126)
        Me.txtTermProperty.Name = "txtTermProperty"
        Me.txtTermProperty.Size = New System.Drawing.Size(112, 22)
        Me.txtTermProperty.TabIndex = 9
        '
        'txtPremiumProperty
        '
        Me.txtPremiumProperty.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumProperty.Location = New System.Drawing.Point(270, 126)
        Me.txtPremiumProperty.Name = "txtPremiumProperty"
        Me.txtPremiumProperty.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumProperty.TabIndex = 10
        '
        'txtLimitProperty
        '
        Me.txtLimitProperty.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLimitProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimitProperty.Location = New System.Drawing.Point(390, 126)
        Me.txtLimitProperty.Name = "txtLimitProperty"
        Me.txtLimitProperty.Size = New System.Drawing.Size(112, 22)
        Me.txtLimitProperty.TabIndex = 11
        '
        'txtTermMedical
        '
        Me.txtTermMedical.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTermMedical.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTermMedical.Location = New System.Drawing.Point(150, 156)
        Me.txtTermMedical.Name = "txtTermMedical"
        Me.txtTermMedical.Size = New System.Drawing.Size(112, 22)
        Me.txtTermMedical.TabIndex = 12
        '
        'txtPremiumMedical
        '
        Me.txtPremiumMedical.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumMedical.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumMedical.Location = New System.Drawing.Point(270, 156)
        Me.txtPremiumMedical.Name = "txtPremiumMedical"
        Me.txtPremiumMedical.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumMedical.TabIndex = 13
        '
        'txtLimitMedical
        '
        Me.txtLimitMedical.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLimitMedical.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimitMedical.Location = New System.Drawing.Point(390, 156)
        Me.txtLimitMedical.Name = "txtLimitMedical"
        Me.txtLimitMedical.Size = New System.Drawing.Size(112, 22)
        Me.txtLimitMedical.TabIndex = 14
        '
        'txtTermOther
        '
        Me.txtTermOther.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTermOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTermOther.Location = New System.Drawing.Point(150, 186)
        Me.txtTermOther.Name = "txtTermOther"
        Me.txtTermOther.Size = New System.Drawing.Size(112, 22)
        Me.txtTermOther.TabIndex = 15
        '
        'txtPremiumOther
        '
        Me.txtPremiumOther.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumOther.Location = New System.Drawing.Point(270, 186)
        Me.txtPremiumOther.Name = "txtPremiumOther"
        Me.txtPremiumOther.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumOther.TabIndex = 16
        '
        'txtLimitOther
        '
        Me.txtLimitOther.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLimitOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimitOther.Location = New System.Drawing.Point(390, 186)
        Me.txtLimitOther.Name = "txtLimitOther"
        Me.txtLimitOther.Size = New System.Drawing.Size(112, 22)
        Me.txtLimitOther.TabIndex = 17
        '
        'txtPremiumTotal
        '
        Me.txtPremiumTotal.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtPremiumTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremiumTotal.Location = New System.Drawing.Point(270, 216)
        Me.txtPremiumTotal.Name = "txtPremiumTotal"
        Me.txtPremiumTotal.Size = New System.Drawing.Size(112, 22)
        Me.txtPremiumTotal.TabIndex = 18
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(12, 256)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(112, 48)
        Me.cmdOK.TabIndex = 19
        Me.cmdOK.Text = "Save Info"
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
        Me.cmdCancel.Location = New System.Drawing.Point(132, 256)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmSVehicleInsurance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 354)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSVehicleInsurance)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSVehicleInsurance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle Insurance"
        Me.npSVehicleInsurance.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.txtTermComFireTheft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumComFireTheft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeductComFireTheft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermCollision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumCollision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeductCollision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermBodilyInjry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumBodilyInjry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLimitBodilyInjry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLimitProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermMedical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumMedical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLimitMedical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLimitOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiumTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npSVehicleInsurance As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTermComFireTheft As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPremiumComFireTheft As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtDeductComFireTheft As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTermCollision As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPremiumCollision As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtDeductCollision As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTermBodilyInjry As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPremiumBodilyInjry As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtLimitBodilyInjry As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTermProperty As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPremiumProperty As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtLimitProperty As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTermMedical As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPremiumMedical As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtLimitMedical As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTermOther As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPremiumOther As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtLimitOther As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtPremiumTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
