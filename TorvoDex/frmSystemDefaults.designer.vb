Partial Class frmSystemDefaults
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboInterestType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboPaymentRoundingType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboDefaultLender As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboDefaultDealType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboPayPeriod As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents gbDMVFees As System.Windows.Forms.GroupBox
    Friend WithEvents gbSellerFees As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Private WithEvents txtFilingFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtTitleFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtSmogCert As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtDealerSmog As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtDocFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtDocStampFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtSmogExemption As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtTireWasteFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtWeightFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtRegFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtLocalTaxCeilingAmt As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtLuxuryTaxFloorAmt As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtDealerPackAmt As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents utcSystemDefaults As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents npSystemDefaults As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnSystemDefaults As System.Windows.Forms.Panel
    Friend WithEvents pnSystemDefaults1 As System.Windows.Forms.Panel
    Friend WithEvents pnSystemDefaults2 As System.Windows.Forms.Panel
    Friend WithEvents pnSystemDefaults3 As System.Windows.Forms.Panel
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtDefOtherTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtLicenseFee As System.Windows.Forms.TextBox
    Friend WithEvents txtLoanTerm As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
