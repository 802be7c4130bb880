<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSOffialFees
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
        Me.npSOffialFees = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtLicenseFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtRegistrationFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtWeightFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTitleFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtFilingFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtTireWasteFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtSmogExemptFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtFeeTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npSOffialFees.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.txtLicenseFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistrationFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeightFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitleFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilingFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTireWasteFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmogExemptFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npSOffialFees
        '
        Me.npSOffialFees.Controls.Add(Me.Panel2)
        Me.npSOffialFees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npSOffialFees.HeaderText = "Official Fees"
        Me.npSOffialFees.IsExpanded = True
        Me.npSOffialFees.Name = "npSOffialFees"
        Me.npSOffialFees.Size = New System.Drawing.Size(257, 358)
        Me.npSOffialFees.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtLicenseFee)
        Me.Panel2.Controls.Add(Me.txtRegistrationFee)
        Me.Panel2.Controls.Add(Me.txtWeightFee)
        Me.Panel2.Controls.Add(Me.txtTitleFee)
        Me.Panel2.Controls.Add(Me.txtFilingFee)
        Me.Panel2.Controls.Add(Me.txtTireWasteFee)
        Me.Panel2.Controls.Add(Me.txtSmogExemptFee)
        Me.Panel2.Controls.Add(Me.txtFeeTotal)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(257, 318)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 22)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "License Fee:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 22)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Registration:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 22)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Weight Fee:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 22)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Title Fee:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 22)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Filing Fee:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 22)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Tire Waste Fee:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 22)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Smog Exemption:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 22)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Total Fees:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLicenseFee
        '
        Me.txtLicenseFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtLicenseFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicenseFee.Location = New System.Drawing.Point(132, 10)
        Me.txtLicenseFee.Name = "txtLicenseFee"
        Me.txtLicenseFee.Size = New System.Drawing.Size(112, 22)
        Me.txtLicenseFee.TabIndex = 0
        '
        'txtRegistrationFee
        '
        Me.txtRegistrationFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtRegistrationFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegistrationFee.Location = New System.Drawing.Point(132, 40)
        Me.txtRegistrationFee.Name = "txtRegistrationFee"
        Me.txtRegistrationFee.Size = New System.Drawing.Size(112, 22)
        Me.txtRegistrationFee.TabIndex = 1
        '
        'txtWeightFee
        '
        Me.txtWeightFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtWeightFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeightFee.Location = New System.Drawing.Point(132, 70)
        Me.txtWeightFee.Name = "txtWeightFee"
        Me.txtWeightFee.Size = New System.Drawing.Size(112, 22)
        Me.txtWeightFee.TabIndex = 2
        '
        'txtTitleFee
        '
        Me.txtTitleFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTitleFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleFee.Location = New System.Drawing.Point(132, 100)
        Me.txtTitleFee.Name = "txtTitleFee"
        Me.txtTitleFee.Size = New System.Drawing.Size(112, 22)
        Me.txtTitleFee.TabIndex = 3
        '
        'txtFilingFee
        '
        Me.txtFilingFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtFilingFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilingFee.Location = New System.Drawing.Point(132, 130)
        Me.txtFilingFee.Name = "txtFilingFee"
        Me.txtFilingFee.Size = New System.Drawing.Size(112, 22)
        Me.txtFilingFee.TabIndex = 4
        '
        'txtTireWasteFee
        '
        Me.txtTireWasteFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTireWasteFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTireWasteFee.Location = New System.Drawing.Point(132, 160)
        Me.txtTireWasteFee.Name = "txtTireWasteFee"
        Me.txtTireWasteFee.Size = New System.Drawing.Size(112, 22)
        Me.txtTireWasteFee.TabIndex = 5
        '
        'txtSmogExemptFee
        '
        Me.txtSmogExemptFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtSmogExemptFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmogExemptFee.Location = New System.Drawing.Point(132, 190)
        Me.txtSmogExemptFee.Name = "txtSmogExemptFee"
        Me.txtSmogExemptFee.Size = New System.Drawing.Size(112, 22)
        Me.txtSmogExemptFee.TabIndex = 6
        '
        'txtFeeTotal
        '
        Me.txtFeeTotal.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtFeeTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeTotal.Location = New System.Drawing.Point(132, 220)
        Me.txtFeeTotal.Name = "txtFeeTotal"
        Me.txtFeeTotal.Size = New System.Drawing.Size(112, 22)
        Me.txtFeeTotal.TabIndex = 7
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(12, 260)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(112, 48)
        Me.cmdOK.TabIndex = 8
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
        Me.cmdCancel.Location = New System.Drawing.Point(132, 260)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmSOffialFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(257, 358)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSOffialFees)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSOffialFees"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Official Fees"
        Me.npSOffialFees.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.txtLicenseFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistrationFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeightFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitleFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilingFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTireWasteFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmogExemptFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npSOffialFees As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLicenseFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtRegistrationFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtWeightFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTitleFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtFilingFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtTireWasteFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtSmogExemptFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtFeeTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
