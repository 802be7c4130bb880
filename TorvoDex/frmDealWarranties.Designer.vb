<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDealWarranties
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
        Me.npDealWarranties = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ucProvider = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtPolicyNumber = New System.Windows.Forms.TextBox
        Me.txtContractPrice = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtContractCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtContractDeductable = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtContractMiles = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtContractTerm = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npDealWarranties.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ucProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractDeductable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractMiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npDealWarranties
        '
        Me.npDealWarranties.Controls.Add(Me.Panel2)
        Me.npDealWarranties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npDealWarranties.HeaderText = "Service Contract"
        Me.npDealWarranties.IsExpanded = True
        Me.npDealWarranties.Name = "npDealWarranties"
        Me.npDealWarranties.Size = New System.Drawing.Size(320, 328)
        Me.npDealWarranties.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ucProvider)
        Me.Panel2.Controls.Add(Me.txtPolicyNumber)
        Me.Panel2.Controls.Add(Me.txtContractPrice)
        Me.Panel2.Controls.Add(Me.txtContractCost)
        Me.Panel2.Controls.Add(Me.txtContractDeductable)
        Me.Panel2.Controls.Add(Me.txtContractMiles)
        Me.Panel2.Controls.Add(Me.txtContractTerm)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 288)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 22)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Provider:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 22)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Policy Number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 22)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Price:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 22)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Cost:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 22)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Deductable:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 22)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Miles:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 22)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Term:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucProvider
        '
        Me.ucProvider.DisplayMember = ""
        Me.ucProvider.ValueMember = ""
        Me.ucProvider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucProvider.Location = New System.Drawing.Point(132, 10)
        Me.ucProvider.Name = "ucProvider"
        Me.ucProvider.Size = New System.Drawing.Size(176, 22)
        Me.ucProvider.TabIndex = 0
        '
        'txtPolicyNumber
        '
        Me.txtPolicyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolicyNumber.Location = New System.Drawing.Point(132, 40)
        Me.txtPolicyNumber.Name = "txtPolicyNumber"
        Me.txtPolicyNumber.Size = New System.Drawing.Size(176, 22)
        Me.txtPolicyNumber.TabIndex = 1
        '
        'txtContractPrice
        '
        Me.txtContractPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtContractPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContractPrice.Location = New System.Drawing.Point(132, 70)
        Me.txtContractPrice.Name = "txtContractPrice"
        Me.txtContractPrice.Size = New System.Drawing.Size(112, 22)
        Me.txtContractPrice.TabIndex = 2
        '
        'txtContractCost
        '
        Me.txtContractCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtContractCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContractCost.Location = New System.Drawing.Point(132, 100)
        Me.txtContractCost.Name = "txtContractCost"
        Me.txtContractCost.Size = New System.Drawing.Size(112, 22)
        Me.txtContractCost.TabIndex = 3
        '
        'txtContractDeductable
        '
        Me.txtContractDeductable.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtContractDeductable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContractDeductable.Location = New System.Drawing.Point(132, 130)
        Me.txtContractDeductable.Name = "txtContractDeductable"
        Me.txtContractDeductable.Size = New System.Drawing.Size(112, 22)
        Me.txtContractDeductable.TabIndex = 4
        '
        'txtContractMiles
        '
        Me.txtContractMiles.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtContractMiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContractMiles.Location = New System.Drawing.Point(132, 160)
        Me.txtContractMiles.Name = "txtContractMiles"
        Me.txtContractMiles.Size = New System.Drawing.Size(112, 22)
        Me.txtContractMiles.TabIndex = 5
        '
        'txtContractTerm
        '
        Me.txtContractTerm.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtContractTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContractTerm.Location = New System.Drawing.Point(132, 190)
        Me.txtContractTerm.Name = "txtContractTerm"
        Me.txtContractTerm.Size = New System.Drawing.Size(112, 22)
        Me.txtContractTerm.TabIndex = 6
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(12, 230)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(112, 48)
        Me.cmdOK.TabIndex = 7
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
        Me.cmdCancel.Location = New System.Drawing.Point(132, 230)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmDealWarranties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 328)
        Me.ControlBox = False
        Me.Controls.Add(Me.npDealWarranties)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDealWarranties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Contract"
        Me.npDealWarranties.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ucProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractDeductable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractMiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractTerm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npDealWarranties As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ucProvider As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtPolicyNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtContractPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtContractCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtContractDeductable As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtContractMiles As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtContractTerm As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
