Partial Class frmVehDetails
    Inherits System.Windows.Forms.Form

    Friend WithEvents osWarrantyOptions1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents osWarrantySelect As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents chkWarrantyService1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents cmdWarrantyPlanEditor As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtWarrantySysCovered1 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtWarrantyDuration1 As System.Windows.Forms.TextBox
    Friend WithEvents txtReconID As System.Windows.Forms.TextBox
    Friend WithEvents cmdVinNumber As System.Windows.Forms.Button
End Class
