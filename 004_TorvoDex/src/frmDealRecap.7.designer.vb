Partial Class frmDealRecap
    Inherits System.Windows.Forms.Form

End Class
