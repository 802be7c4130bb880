Partial Class frmDeals
    Inherits System.Windows.Forms.Form

    Public Property DealID() As Long
        Get
            Return lDealID
        End Get
        Set(ByVal value As Long)
            lDealID = value
        End Set
    End Property

    Public Property VehID() As Long
        Get
            Return lVehID
        End Get
        Set(ByVal value As Long)
            lVehID = value
        End Set
    End Property

    Public Property Trade1VehID() As Long
        Get
            Return lTrade1VehID
        End Get
        Set(ByVal value As Long)
            lTrade1VehID = value
        End Set
    End Property

    Public Property Trade2VehID() As Long
        Get
            Return lTrade2VehID
        End Get
        Set(ByVal value As Long)
            lTrade2VehID = value
        End Set
    End Property

    Public Property CustomerID() As Long
        Get
            Return lCustomerID
        End Get
        Set(ByVal value As Long)
            lCustomerID = value
        End Set
    End Property

    Public Property CoCustomerID() As Long
        Get
            Return lCoCustomerID
        End Get
        Set(ByVal value As Long)
            lCoCustomerID = value
        End Set
    End Property

    Public Property OffialFeeID() As Long
        Get
            Return lOffialFeeID
        End Get
        Set(ByVal value As Long)
            lOffialFeeID = value
        End Set
    End Property

    Public Property InsuranceID() As Long
        Get
            Return lInsuranceID
        End Get
        Set(ByVal value As Long)
            lInsuranceID = value
        End Set
    End Property

    Public Property DealFeesID() As Long
        Get
            Return lDealFeesID
        End Get
        Set(ByVal value As Long)
            lDealFeesID = value
        End Set
    End Property

    Public Property DealFinanceID() As Long
        Get
            Return lDealFinanceID
        End Get
        Set(ByVal value As Long)
            lDealFinanceID = value
        End Set
    End Property

    Public Property LenderID() As Long
        Get
            Return lLenderID
        End Get
        Set(ByVal value As Long)
            lLenderID = value
        End Set
    End Property

    Public Property SourceID() As Long
        Get
            Return lSourceID
        End Get
        Set(ByVal value As Long)
            lSourceID = value
        End Set
    End Property

    Public Property GapInsID() As Long
        Get
            Return lGapInsID
        End Get
        Set(ByVal value As Long)
            lGapInsID = value
        End Set
    End Property

    Public Property SellerFeeID() As Long
        Get
            Return lSellerFeeID
        End Get
        Set(ByVal value As Long)
            lSellerFeeID = value
        End Set
    End Property

    Public Property ServiceCon1ID() As Long
        Get
            Return lServiceCon1ID
        End Get
        Set(ByVal value As Long)
            lServiceCon1ID = value
        End Set
    End Property

    Public Property ServiceCon2ID() As Long
        Get
            Return lServiceCon2ID
        End Get
        Set(ByVal value As Long)
            lServiceCon2ID = value
        End Set
    End Property

    Public Property CreditDisabilityID() As Long
        Get
            Return lCreditDisabilityID
        End Get
        Set(ByVal value As Long)
            lCreditDisabilityID = value
        End Set
    End Property

    Public Property CreditAppID() As Long
        Get
            Return lCreditAppID
        End Get
        Set(ByVal value As Long)
            lCreditAppID = value
        End Set
    End Property

    Public Property TradeInID() As Long
        Get
            Return lTradeInID
        End Get
        Set(ByVal value As Long)
            lTradeInID = value
        End Set
    End Property

    Friend WithEvents cmdCustomerDetails1 As System.Windows.Forms.Button
    Friend WithEvents cmdBuyerSearch As System.Windows.Forms.Button
    Friend WithEvents cmdCopyCurAddressBuyer As System.Windows.Forms.Button
    Friend WithEvents cmdCoCustomerDetails As System.Windows.Forms.Button
    Friend WithEvents cmdCoBuyerSearch As System.Windows.Forms.Button
    Friend WithEvents cmdCopyCurAddressCoBuyer As System.Windows.Forms.Button
    Friend WithEvents cmdTaxRates As System.Windows.Forms.Button
    Friend WithEvents cmdCashDown As System.Windows.Forms.Button
    Friend WithEvents cmdGapInsurance As System.Windows.Forms.Button
    Friend WithEvents cmdTransIns As System.Windows.Forms.Button
    Friend WithEvents cmdDeferredDown As System.Windows.Forms.Button
    Friend WithEvents cmdAccessories As System.Windows.Forms.Button
    Friend WithEvents cmdCeditDisability As System.Windows.Forms.Button
    Friend WithEvents cmdVehicleInsurance As System.Windows.Forms.Button
    Friend WithEvents cmdServiceContract2 As System.Windows.Forms.Button
    Friend WithEvents cmdServiceContract1 As System.Windows.Forms.Button
    Friend WithEvents cmdSellerFees As System.Windows.Forms.Button
    Friend WithEvents cmdRollBackPayment As System.Windows.Forms.Button
    Friend WithEvents cmdPayment As System.Windows.Forms.Button
    Friend WithEvents cmdDealRecap As System.Windows.Forms.Button
    Friend WithEvents cmdSelectVehicle As System.Windows.Forms.Button
    Friend WithEvents cmdDealType As System.Windows.Forms.Button
    Friend WithEvents cmdInvDetails As System.Windows.Forms.Button
    Friend WithEvents cmdViewCostInformation As System.Windows.Forms.Button
    Friend WithEvents cmdViewPricingBook As System.Windows.Forms.Button
    Friend WithEvents cmdPrintPurchaseOrder As System.Windows.Forms.Button
    Friend WithEvents cmdPrintSummary As System.Windows.Forms.Button
    Friend WithEvents cmdOffialFees As System.Windows.Forms.Button
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdPrintForms As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cboLender As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboCustomerSource As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ucLoanTerm As Infragistics.Win.UltraWinGrid.UltraCombo

End Class
