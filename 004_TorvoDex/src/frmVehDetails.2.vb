Imports System.Data.Sqlclient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Math
Imports TorvoDex.ImageAxClass
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class frmVehDetails
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

#Region " Declarations "
    ''' <summary>
    ''' Only this class can reach these Private controls. Replacing a control means assigning the
    ''' field so that WithEvents keeps its Handles-clause handlers attached.
    ''' </summary>
    Private WithEvents cbovdNewUsed As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdInventoryType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdVehicleType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdStateRegistered As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtvdWebWholesale As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdWebRetailPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdAskingPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdMSRP As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvbWholeSaleBook As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdRetailBook As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents cbovdFuelType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovbTransmission As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdCylinders As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdTrimColor As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdColor As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdBodyStyle As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdModel As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdMake As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtvdPurchaseAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents cbovdVehicleSource As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdDealersBuyer As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdLocation As Infragistics.Win.UltraWinGrid.UltraCombo

    Private WithEvents cbovdTitleIn As Infragistics.Win.UltraWinGrid.UltraCombo

    Private WithEvents cbovdHowPaid As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconPayMethod As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconSupplier As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconDesc As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtvdFloorAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdTireWasteFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdWeightFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdLicenseFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdReconCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdTotalCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor

#End Region

    ''' <summary>
    ''' This editor sits outside the Declarations region, but it follows the same Private WithEvents
    ''' rules as the controls declared there.
    ''' </summary>
    Private WithEvents txtvdROTotals As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
End Class
