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

End Class
