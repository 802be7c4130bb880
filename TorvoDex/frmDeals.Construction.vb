' Declares part of a Windows Forms deal form: eight Infragistics editor controls (three numeric,
' five currency) and a block of Long ID fields, all starting at 0. The constructor builds the
' controls, and the Dispose override releases the component container before the base form's own
' cleanup.
Imports CalvaLia.DealInfo
Imports CalvaLia.BuyerInfo
Imports CalvaLia.UserProfiles
Imports CalvaLia.VehicleInfo
Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Because these fields are WithEvents, any handler that names one of them in a Handles clause
    ''' is hooked up when the field is assigned.
    ''' </summary>
    Private WithEvents tblBuyConAge As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents txtCoBuyAge As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents tblBuySpouseAge As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents txtPaidOther As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtMisc As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtMFRRebate As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtCashDown As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtAskingPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
#Region " Global Declarations "
    Private lDealID As Long = 0
    Private lVehID As Long = 0
    Private lTrade1VehID As Long = 0
    Private lTrade2VehID As Long = 0
    Private lCustomerID As Long = 0
    Private lCoCustomerID As Long = 0
    Private lOffialFeeID As Long = 0
    Private lInsuranceID As Long = 0
    Private lSellerFeeID As Long = 0
    Private lDealFinanceID As Long = 0
    Private lLenderID As Long = 0
    Private lSourceID As Long = 0
    Private lGapInsID As Long = 0
    Private lDealFeesID As Long = 0
    Private lServiceCon1ID As Long = 0
    Private lServiceCon2ID As Long = 0
    Private lCreditDisabilityID As Long = 0
    Private lCreditAppID As Long = 0
    Private lTradeInID As Long = 0
#End Region

    ''' <summary>
    ''' Any setup that reads the editor fields has to come after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose (disposing True), not
        ' when the call comes from finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
