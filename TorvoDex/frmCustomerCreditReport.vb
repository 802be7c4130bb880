' Declares the controls of a partial form class for a buyer's and co-buyer's credit details: how
' long each has lived at current and earlier addresses, monthly income parts and totals,
' bankruptcy entries and a landlord purchase date. Each control is a Friend WithEvents field, so
' other code in the assembly can reach it and methods can attach to its events with Handles
' clauses. A private field holds a reference to a deals form.
Imports CalvaLia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label147 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each address duration is split into a month box and a year box, with one pair for the
    ''' co-buyer's current address and one for each earlier address.
    ''' </summary>
    Friend WithEvents txtCoBuyPrev2AddrMo As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyPrev1AddrYear As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents txtCoBuyPrev1AddrMo As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyCurAddrYear As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents txtCoBuyCurAddrMo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBuyBankruptcy As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    ''' <summary>
    ''' The buyer's income boxes mirror the co-buyer's set below, with one box per income kind plus
    ''' a total.
    ''' </summary>
    Friend WithEvents txtBuyMonthlyTotalIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtBuyMonthlyOtherIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtBuyMonthlyAlimonyIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtBuyMonthlyGrossIncome As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents txtCoBuyMonthlyTotalIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyMonthlyOtherIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyMonthlyAlimonyIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyMonthlyGrossIncome As System.Windows.Forms.TextBox
    Friend WithEvents txtCoBuyBankruptcy As System.Windows.Forms.TextBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents dtBuyLandLordDtPurchased As System.Windows.Forms.DateTimePicker

#Region "Private Variables"

    ''' <summary>
    ''' Private, so only code in this class, including its other partial parts, can read or set it.
    ''' </summary>
    Private fDeal As frmDeals

#End Region

End Class
