Option Strict Off
Option Explicit On
Imports Infragistics.Win.UltraWinGrid
Partial Public Class frmQuickDeal
    Inherits System.Windows.Forms.Form
End Class
