<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSGapInsurance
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
        Me.npSGapInsurance = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ucGAPCompany = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtGAPAmount = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtGAPTerms = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npSGapInsurance.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ucGAPCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGAPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGAPTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npSGapInsurance
        '
        Me.npSGapInsurance.Controls.Add(Me.Panel2)
        Me.npSGapInsurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npSGapInsurance.HeaderText = "GAP Insurance"
        Me.npSGapInsurance.IsExpanded = True
        Me.npSGapInsurance.Name = "npSGapInsurance"
        Me.npSGapInsurance.Size = New System.Drawing.Size(300, 208)
        Me.npSGapInsurance.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ucGAPCompany)
        Me.Panel2.Controls.Add(Me.txtGAPAmount)
        Me.Panel2.Controls.Add(Me.txtGAPTerms)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 168)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 22)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Company:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 22)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "GAP Amount:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 22)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Terms:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucGAPCompany
        '
        Me.ucGAPCompany.DisplayMember = ""
        Me.ucGAPCompany.ValueMember = ""
        Me.ucGAPCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucGAPCompany.Location = New System.Drawing.Point(132, 10)
        Me.ucGAPCompany.Name = "ucGAPCompany"
        Me.ucGAPCompany.Size = New System.Drawing.Size(156, 22)
        Me.ucGAPCompany.TabIndex = 0
        '
        'txtGAPAmount
        '
        Me.txtGAPAmount.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtGAPAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGAPAmount.Location = New System.Drawing.Point(132, 40)
        Me.txtGAPAmount.Name = "txtGAPAmount"
        Me.txtGAPAmount.Size = New System.Drawing.Size(112, 22)
        Me.txtGAPAmount.TabIndex = 1
        '
        'txtGAPTerms
        '
        Me.txtGAPTerms.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtGAPTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGAPTerms.Location = New System.Drawing.Point(132, 70)
        Me.txtGAPTerms.Name = "txtGAPTerms"
        Me.txtGAPTerms.Size = New System.Drawing.Size(112, 22)
        Me.txtGAPTerms.TabIndex = 2
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(12, 110)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(112, 48)
        Me.cmdOK.TabIndex = 3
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
        Me.cmdCancel.Location = New System.Drawing.Point(132, 110)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmSGapInsurance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSGapInsurance)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSGapInsurance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GAP Insurance"
        Me.npSGapInsurance.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ucGAPCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGAPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGAPTerms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npSGapInsurance As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ucGAPCompany As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtGAPAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtGAPTerms As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
