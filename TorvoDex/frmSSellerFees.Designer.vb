<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSSellerFees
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
        Me.npSSellerFees = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDocFee = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtDealerSmog = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtSmogCert = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtSellerOther = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtSellerTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.npSSellerFees.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.txtDocFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDealerSmog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmogCert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSellerOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSellerTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npSSellerFees
        '
        Me.npSSellerFees.Controls.Add(Me.Panel2)
        Me.npSSellerFees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npSSellerFees.HeaderText = "Seller Fees"
        Me.npSSellerFees.IsExpanded = True
        Me.npSSellerFees.Name = "npSSellerFees"
        Me.npSSellerFees.Size = New System.Drawing.Size(257, 268)
        Me.npSSellerFees.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtDocFee)
        Me.Panel2.Controls.Add(Me.txtDealerSmog)
        Me.Panel2.Controls.Add(Me.txtSmogCert)
        Me.Panel2.Controls.Add(Me.txtSellerOther)
        Me.Panel2.Controls.Add(Me.txtSellerTotal)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(257, 228)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 22)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Doc Fee:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 22)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Dealer Smog:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 22)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Smog Cert:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 22)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Other:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 22)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Total Fees:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDocFee
        '
        Me.txtDocFee.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDocFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocFee.Location = New System.Drawing.Point(132, 10)
        Me.txtDocFee.Name = "txtDocFee"
        Me.txtDocFee.Size = New System.Drawing.Size(112, 22)
        Me.txtDocFee.TabIndex = 0
        '
        'txtDealerSmog
        '
        Me.txtDealerSmog.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtDealerSmog.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealerSmog.Location = New System.Drawing.Point(132, 40)
        Me.txtDealerSmog.Name = "txtDealerSmog"
        Me.txtDealerSmog.Size = New System.Drawing.Size(112, 22)
        Me.txtDealerSmog.TabIndex = 1
        '
        'txtSmogCert
        '
        Me.txtSmogCert.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtSmogCert.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmogCert.Location = New System.Drawing.Point(132, 70)
        Me.txtSmogCert.Name = "txtSmogCert"
        Me.txtSmogCert.Size = New System.Drawing.Size(112, 22)
        Me.txtSmogCert.TabIndex = 2
        '
        'txtSellerOther
        '
        Me.txtSellerOther.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtSellerOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSellerOther.Location = New System.Drawing.Point(132, 100)
        Me.txtSellerOther.Name = "txtSellerOther"
        Me.txtSellerOther.Size = New System.Drawing.Size(112, 22)
        Me.txtSellerOther.TabIndex = 3
        '
        'txtSellerTotal
        '
        Me.txtSellerTotal.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtSellerTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSellerTotal.Location = New System.Drawing.Point(132, 130)
        Me.txtSellerTotal.Name = "txtSellerTotal"
        Me.txtSellerTotal.Size = New System.Drawing.Size(112, 22)
        Me.txtSellerTotal.TabIndex = 4
        '
        'cmdOK
        '
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Blue
        Me.cmdOK.Image = My.Resources.Resources.drive_disk
        Me.cmdOK.Location = New System.Drawing.Point(12, 170)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(112, 48)
        Me.cmdOK.TabIndex = 5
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
        Me.cmdCancel.Location = New System.Drawing.Point(132, 170)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 48)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmSSellerFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(257, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSSellerFees)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSSellerFees"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seller Fees"
        Me.npSSellerFees.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.txtDocFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDealerSmog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmogCert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSellerOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSellerTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npSSellerFees As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDocFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtDealerSmog As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtSmogCert As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtSellerOther As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtSellerTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
