' Declares the controls of a Windows Forms dialog as Friend WithEvents fields: text boxes for
' rates and numbers, numbered labels, and Infragistics UltraCombo drop-downs for choices. Option
' Strict Off allows implicit narrowing conversions and late binding anywhere in this class's code.
Option Strict Off
Option Explicit On

Partial Public Class frmSystemDefaults
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' WithEvents lets methods of this class handle a control's events through Handles clauses, and
    ''' assigning another control to the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents txtDefStateTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtDefTaxRate As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds only a string, so any rate typed here stays unchecked text until the code
    ''' reading Text converts it to a number.
    ''' </summary>
    Friend WithEvents txtTaxRebateRate As System.Windows.Forms.TextBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtLuxuryTaxRate As System.Windows.Forms.TextBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtLocalTaxRate As System.Windows.Forms.TextBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is free text like the rate boxes, so a starting value that is empty or not a number is
    ''' not rejected at this level.
    ''' </summary>
    Friend WithEvents txtStartStockNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtFirstDueIn As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtDefInterestRate As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	''' <summary>
	''' UltraCombo comes from the Infragistics UltraWinGrid library and is a drop-down that lists
	''' grid rows, so these fields select from bound rows instead of accepting free text.
	''' </summary>
	Friend WithEvents cboTradeTaxable As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboPaidOthersTaxable As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboMiscTaxable As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboWarrantyTaxable As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboAutoStockNumber As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboNewUsed As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboInventoryType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboVehicleType As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' These three drop-downs are declared last.
    ''' </summary>
    Friend WithEvents cboCrgIntOnPrePaid As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboAllowPrePaidFinance As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboCalculateOddDays As Infragistics.Win.UltraWinGrid.UltraCombo
End Class
