' Declares the controls that make up a quick deal form: text boxes for cash price, fees, tax,
' trade-in, rates, down payment and financing totals, a row of labels named for the numbers 6 to
' 90, two grid-style drop-downs, a first-payment date picker and several buttons. The constructor
' builds the base form and then calls InitializeComponent before any other setup. Dispose releases
' the components container before handing off to the base form. Option Strict Off permits late
' binding and implicit narrowing conversions in this class, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmQuickDeal
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form must be constructed first, so that InitializeComponent can create and
        ' place child controls on a fully built window.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call passes True; on the finalizer path managed objects may
        ' already be collected, so the container is left alone.
        If disposing Then
            ' The container stays Nothing unless some component was added to it, so the check
            ' prevents a null reference during disposal.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both the True and False paths, so the form's own handle and resources are
        ' released even when there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The outer panel that hosts the two inner panels and the group boxes, as the naming suggests;
    ''' where each control sits is set when the layout is built.
    ''' </summary>
    Friend WithEvents npQuickDeal As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnQuickDeal1 As System.Windows.Forms.Panel
    Friend WithEvents pnQuickDeal2 As System.Windows.Forms.Panel
    Friend WithEvents gbQuickDeal1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The plain numbered labels are declared out of numeric order and have gaps in the sequence,
    ''' so code must refer to each by its exact name rather than assume a continuous range.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every entry field is declared WithEvents, so any method with a Handles clause naming one of
    ''' these fields is attached to that control's events automatically.
    ''' </summary>
    Friend WithEvents txtQDStockNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtQDTotalSale As System.Windows.Forms.TextBox
    Friend WithEvents txtQDTotalPayments As System.Windows.Forms.TextBox
    Friend WithEvents txtQDFinanceCharge As System.Windows.Forms.TextBox
    Friend WithEvents txtQDAmountFinanced As System.Windows.Forms.TextBox
    Friend WithEvents txtQDTotalDown As System.Windows.Forms.TextBox
    Friend WithEvents txtQDLastPayment As System.Windows.Forms.TextBox
    Friend WithEvents txtQDMonthlyPayment As System.Windows.Forms.TextBox
    Friend WithEvents txtQDSalesTax As System.Windows.Forms.TextBox
    Friend WithEvents txtQDTaxableSales As System.Windows.Forms.TextBox
    Friend WithEvents txtQDServiceContact As System.Windows.Forms.TextBox
    Friend WithEvents txtQDGAPInsurance As System.Windows.Forms.TextBox
    Friend WithEvents txtQDInsuranceTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtQDPayoff As System.Windows.Forms.TextBox
    Friend WithEvents txtQDTradeInAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtQDAPRRate As System.Windows.Forms.TextBox
    Friend WithEvents txtQDAddOnRate As System.Windows.Forms.TextBox
    Friend WithEvents txtQDCashDown As System.Windows.Forms.TextBox
    Friend WithEvents txtQDSmogCert As System.Windows.Forms.TextBox
    Friend WithEvents txtQDRegistrationFee As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The field name is spelled exactly as shown here, and any handler or reference to it must use
    ''' the same spelling.
    ''' </summary>
    Friend WithEvents txtQDLicesnseFee As System.Windows.Forms.TextBox
    Friend WithEvents txtQDTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtQDSmogFees As System.Windows.Forms.TextBox
    Friend WithEvents txtQDDocPrep As System.Windows.Forms.TextBox
    Friend WithEvents txtQDAccessories As System.Windows.Forms.TextBox
    Friend WithEvents txtQDCashPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblQDVehicle As System.Windows.Forms.Label
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdInvSearch As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    ''' <summary>
    ''' These labels are named for the numbers 6 through 90 in steps of 6, fifteen in all, and are
    ''' declared three at a time in descending order within each group.
    ''' </summary>
    Friend WithEvents lblQD90 As System.Windows.Forms.Label
    Friend WithEvents lblQD60 As System.Windows.Forms.Label
    Friend WithEvents lblQD30 As System.Windows.Forms.Label
    Friend WithEvents lblQD84 As System.Windows.Forms.Label
    Friend WithEvents lblQD54 As System.Windows.Forms.Label
    Friend WithEvents lblQD24 As System.Windows.Forms.Label
    Friend WithEvents lblQD78 As System.Windows.Forms.Label
    Friend WithEvents lblQD48 As System.Windows.Forms.Label
    Friend WithEvents lblQD18 As System.Windows.Forms.Label
    Friend WithEvents lblQD72 As System.Windows.Forms.Label
    Friend WithEvents lblQD42 As System.Windows.Forms.Label
    Friend WithEvents lblQD12 As System.Windows.Forms.Label
    Friend WithEvents lblQD66 As System.Windows.Forms.Label
    Friend WithEvents lblQD36 As System.Windows.Forms.Label
    Friend WithEvents lblQD6 As System.Windows.Forms.Label
    Friend WithEvents gbQuickDeal13 As System.Windows.Forms.GroupBox
    Friend WithEvents gbQuickDeal2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Both drop-downs use a grid combo control rather than a standard ComboBox, so their items and
    ''' selected value are reached through that control's own row and value members.
    ''' </summary>
    Friend WithEvents cboQDNumPayments As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboQDCounty As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' Holds the first payment date as a DateTime value rather than text, so no parsing is needed
    ''' when it is read.
    ''' </summary>
    Friend WithEvents dvQDFirstPay As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Unlike the other buttons, this one has a generic designer name, so its purpose is known only
    ''' from the handler attached to it.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
#End Region

End Class
