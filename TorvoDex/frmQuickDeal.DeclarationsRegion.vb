Partial Public Class frmQuickDeal
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

End Class
