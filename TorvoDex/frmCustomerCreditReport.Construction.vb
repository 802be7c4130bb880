' Sets up a credit-report form: each instance gets its own buyer and co-buyer objects and zeroed
' ID fields, builds its designer controls when constructed, and frees the designer's component
' container when disposed.
Option Strict Off
Option Explicit On

Partial Public Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

    Private cBuyer As New CalvaLia.csBuyer
    Private cBuyerExt As New CalvaLia.csBuyerExtended

    Private cCoBuyer As New CalvaLia.csBuyer
    Private cCoBuyerExt As New CalvaLia.csBuyerExtended

    Private lBuyerID As Long = 0
    Private lBuyerExtID As Long = 0

    Private lCoBuyerID As Long = 0
    Private lCoBuyerExtID As Long = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is only released on an explicit Dispose, and is checked for
        ' Nothing before it is used.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
