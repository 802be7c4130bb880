' Moves buyer and co-buyer credit-application data between the form's text boxes and the cBuyer,
' cBuyerExt, cCoBuyer and cCoBuyerExt objects, and keeps each applicant's monthly total income in
' step with its parts. The routines ending in toObject read the boxes into these objects, passing
' money fields through FieldToDouble and copying everything else as text. The routines ending in
' toForm write co-buyer values back into the boxes. Each income box's LostFocus handler restyles
' its text as currency and then calls CalcIncome, which recomputes both the buyer total and the
' co-buyer total. The four objects, plus fDeal, are form-level state shared by all these routines
' and are set to Nothing when the form closes, so every Move routine has to run before that.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports CalvaLia
Imports System.Data
Imports Infragistics.Win.UltraWinGrid
Partial Public Class frmCustomerCreditReport
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies every buyer box into cBuyer. Box and property suffixes do not line up one to one: the
    ''' second previous address fills the Prev...3 properties, the first previous phone fills
    ''' PhoneNumber2 and the second fills PhoneNumber3. MoveCoBuyertoObject uses the same pairing,
    ''' so any change has to be made in both routines.
    ''' </summary>
    Private Sub MoveBuyertoObject()
        With cBuyer
            .ContactFirstName = txtBuyConFirst.Text
            .CustomerMI = txtBuyConMI.Text
            .ContactLastName = txtBuyConLast.Text
            .ContactJrSr = txtBuyConJrSr.Text
            .ContactSSN = txtBuyConSSN.Text
            .Address1 = txtBuyCurAddr1.Text
            .City = txtBuyCurCity.Text
            .State = txtBuyCurState.Text
            .PostalCode = txtBuyCurPostal.Text
            .PrevAddress1 = txtBuyPrevAddr1.Text
            .PrevCity = txtBuyPrevCity1.Text
            .PrevState = txtBuyPrevState1.Text
            .PrevPostalCode = txtBuyPrevPostal1.Text
            .ContactDLNo = txtBuyConDLNo.Text
            .PhoneNumber = txtBuyConPhone.Text
            .PrevAddress3 = txtBuyPrevAddr2.Text
            .PrevCity3 = txtBuyPrevCity2.Text
            .PrevState3 = txtBuyPrevState2.Text
            .PrevPostalCode3 = txtBuyPrevPostal2.Text
            .PhoneNumber3 = txtBuyPrevPhone2.Text
            .PhoneNumber2 = txtBuyPrevPhone1.Text
            .PRName = txtBuyNearName.Text
            .PRAddress = txtBuyNearAddr.Text
            .PRCity = txtBuyNearCity.Text
            .PRState = txtBuyNearState.Text
            .PRPostal = txtBuyNearZip.Text
            .PRPhone = txtBuyNearPhone.Text
            .PRRelationship = txtBuyNearRel.Text
            .CurAddrMo = txtBuyCurAddrMo.Text
            .CurAddrYear = txtBuyCurAddrYear.Text
            .Prev1AddrMo = txtBuyPrev1AddrMo.Text
            .Prev1AddrYear = txtBuyPrev1AddrYear.Text
            .Prev2AddrMo = txtBuyPrev2AddrMo.Text
            .Prev2AddrYear = txtBuyPrev2AddrYear.Text
            .Dependents = txtBuyDependents.Text
            .Bankruptcy = txtBuyBankruptcy.Text
            ' The four income figures are the only values here converted with FieldToDouble.
            ' CalcIncome parses these same boxes with CDbl instead.
            .MonthlyGrossIncome = FieldToDouble(txtBuyMonthlyGrossIncome.Text)
            .MonthlyAlimonyIncome = FieldToDouble(txtBuyMonthlyAlimonyIncome.Text)
            .MonthlyOtherIncome = FieldToDouble(txtBuyMonthlyOtherIncome.Text)
            ' The total is read from its own box rather than summed here, so it is only as current
            ' as the last CalcIncome run.
            .MonthlyTotalIncome = FieldToDouble(txtBuyMonthlyTotalIncome.Text)
        End With

    End Sub
    ''' <summary>
    ''' Copies the buyer's employment, housing, other-credit, vehicle-finance and reference boxes
    ''' into cBuyerExt. Box numbering starts at 1 where property numbering starts with no suffix.
    ''' For example, the first other-credit box feeds OCLType, the second feeds OCLType1 and the
    ''' third feeds OCLType2. The vehicle-finance and personal-reference pairs follow the same
    ''' shift.
    ''' </summary>
    Private Sub MoveBuyerExttoObject()
        With cBuyerExt
            .Occupation = txtBuyOccupation.Text
            .Employer = txtBuyCurEmployer.Text
            .Address = txtBuyCurEmployerAddr.Text
            .City = txtBuyCurEmployerCity.Text
            .State = txtBuyCurEmployerState.Text
            .Postal = txtBuyCurEmployerZip.Text
            .Phone = txtBuyCurEmployerPhone.Text
            ' Time at each job stays as raw text, unlike the money fields further down.
            .Years = txtBuyCurEmployerHLYears.Text
            .Months = txtBuyCurEmployerHLMonths.Text
            .Employer1 = txtBuyPrevEmployer1.Text
            .Address1 = txtBuyPrevEmployerAddr1.Text
            .City1 = txtBuyPrevEmployerCity1.Text
            .State1 = txtBuyPrevEmployerState1.Text
            .Postal1 = txtBuyPrevEmployerZip1.Text
            .Phone1 = txtBuyPrevEmployerPhone1.Text
            .Years1 = txtBuyPrevEmployerHLYears1.Text
            .Months1 = txtBuyPrevEmployerHLMonths1.Text
            .Employer2 = txtBuyPrevEmployer2.Text
            .Address2 = txtBuyPrevEmployerAddr2.Text
            .City2 = txtBuyPrevEmployerCity2.Text
            .State2 = txtBuyPrevEmployerState2.Text
            .Postal2 = txtBuyPrevEmployerZip2.Text
            .Phone2 = txtBuyPrevEmployerPhone2.Text
            .Years2 = txtBuyPrevEmployerHLYears2.Text
            .Months2 = txtBuyPrevEmployerHLMonths2.Text
            .MortName = txtBuyLandLordName.Text
            .MortAddress = txtBuyLandLordAddr.Text
            .MortAcctNum = txtBuyLandLordAcctNum.Text
            ' Mortgage amounts are converted to numbers, while the landlord's name, address and
            ' account number stay text.
            .MortBalance = FieldToDouble(txtBuyLandLordMortBal.Text)
            .MortPayment = FieldToDouble(txtBuyLandLordPmt.Text)
            ' Taken from the date picker's Value, so a date is stored even when the picker was
            ' never touched.
            .MortDtPurchased = dtBuyLandLordDtPurchased.Value
            ' Home age is stored as a whole number; an empty box, as a renter leaves it, is 0.
            .MortHomeAge = CLng(FieldToDouble(txtBuyLandLordHmAge.Text))
            .MortCost = FieldToDouble(txtBuyLandLordPricePaid.Text)
            .MortValue = FieldToDouble(txtBuyLandLordMarket.Text)
            .Mort2ndAmt = FieldToDouble(txtBuyLandLord2ndMortAmt.Text)
            .Mort2ndPmt = FieldToDouble(txtBuyLandLord2ndMortPmt.Text)
            .OCLType = txtBuyOtherCreditType1.Text
            .OCLName = txtBuyOtherCreditName1.Text
            .OCLAddress = txtBuyOtherCreditAddr1.Text
            .OCLAcctNum = txtBuyOtherCreditAcct1.Text
            .OCLBalance = FieldToDouble(txtBuyOtherCreditBalance1.Text)
            .OCLPmt = FieldToDouble(txtBuyOtherCreditPmt1.Text)
            .OCLType1 = txtBuyOtherCreditType2.Text
            .OCLName1 = txtBuyOtherCreditName2.Text
            .OCLAddress1 = txtBuyOtherCreditAddr2.Text
            .OCLAcctNum1 = txtBuyOtherCreditAcct2.Text
            .OCLBalance1 = FieldToDouble(txtBuyOtherCreditBalance2.Text)
            .OCLPmt1 = FieldToDouble(txtBuyOtherCreditPmt2.Text)
            .OCLType2 = txtBuyOtherCreditType3.Text
            .OCLName2 = txtBuyOtherCreditName3.Text
            .OCLAddress2 = txtBuyOtherCreditAddr3.Text
            .OCLAcctNum2 = txtBuyOtherCreditAcct3.Text
            .OCLBalance2 = FieldToDouble(txtBuyOtherCreditBalance3.Text)
            .OCLPmt2 = FieldToDouble(txtBuyOtherCreditPmt3.Text)
            .CVLName = txtBuyCurVehFinName1.Text
            .CVLAcctNum = txtBuyCurVehFinAcct1.Text
            .CVLAddress = txtBuyCurVehFinAddr1.Text
            .CVLPayment = FieldToDouble(txtBuyCurVehFinPmt1.Text)
            .CVLName1 = txtBuyCurVehFinName2.Text
            .CVLAcctNum1 = txtBuyCurVehFinAcct2.Text
            .CVLAddress1 = txtBuyCurVehFinAddr2.Text
            .CVLPayment1 = FieldToDouble(txtBuyCurVehFinPmt2.Text)
            .PFName = txtBuyPerRefName1.Text
            .PFAddress = txtBuyPerRefAddr1.Text
            .PFCity = txtBuyPerRefCity1.Text
            .PFState = txtBuyPerRefState1.Text
            .PFPostal = txtBuyPerRefZip1.Text
            .PFPhone = txtBuyPerRefPhone1.Text
            .PFYears = txtBuyPerRefYrs1.Text
            .PFMonths = txtBuyPerRefMo1.Text
            .PFName1 = txtBuyPerRefName2.Text
            .PFAddress1 = txtBuyPerRefAddr2.Text
            .PFCity1 = txtBuyPerRefCity2.Text
            .PFState1 = txtBuyPerRefState2.Text
            .PFPostal1 = txtBuyPerRefZip2.Text
            .PFPhone1 = txtBuyPerRefPhone2.Text
            .PFYears1 = txtBuyPerRefYrs2.Text
            .PFMonths1 = txtBuyPerRefMo2.Text
        End With
    End Sub
    ''' <summary>
    ''' Fills the co-buyer boxes from cCoBuyer, the reverse of MoveCoBuyertoObject with the same
    ''' pairing of previous addresses and phones.
    ''' </summary>
    Private Sub MoveCoBuyertoForm()
        With cCoBuyer
            txtCoBuyConFirst.Text = .ContactFirstName
            txtCoBuyConMI.Text = .CustomerMI
            txtCoBuyConLast.Text = .ContactLastName
            txtCoBuyConJrSr.Text = .ContactJrSr
            txtCoBuyConSSN.Text = .ContactSSN
            txtCoBuyCurAddr.Text = .Address1
            txtCoBuyCurCity.Text = .City
            txtCoBuyCurState.Text = .State
            txtCoBuyCurPostal.Text = .PostalCode
            txtCoBuyPrevAddr1.Text = .PrevAddress1
            txtCoBuyPrevCity1.Text = .PrevCity
            txtCoBuyPrevState1.Text = .PrevState
            txtCoBuyPrevPostal1.Text = .PrevPostalCode
            txtCoBuyConDLNo.Text = .ContactDLNo
            txtCoBuyConPhone.Text = .PhoneNumber
            txtCoBuyPrevAddr2.Text = .PrevAddress3
            txtCoBuyPrevCity2.Text = .PrevCity3
            txtCoBuyPrevState2.Text = .PrevState3
            txtCoBuyPrevPostal2.Text = .PrevPostalCode3
            txtCoBuyPrevPhone2.Text = .PhoneNumber3
            txtCoBuyPrevPhone1.Text = .PhoneNumber2
            txtCoBuyNearName.Text = .PRName
            txtCoBuyNearAddr.Text = .PRAddress
            txtCoBuyNearCity.Text = .PRCity
            txtCoBuyNearState.Text = .PRState
            txtCoBuyNearZip.Text = .PRPostal
            txtCoBuyNearPhone.Text = .PRPhone
            txtCoBuyNearRel.Text = .PRRelationship
            txtCoBuyCurAddrMo.Text = .CurAddrMo
            txtCoBuyCurAddrYear.Text = .CurAddrYear
            txtCoBuyPrev1AddrMo.Text = .Prev1AddrMo
            txtCoBuyPrev1AddrYear.Text = .Prev1AddrYear
            txtCoBuyPrev2AddrMo.Text = .Prev2AddrMo
            txtCoBuyPrev2AddrYear.Text = .Prev2AddrYear
            txtCoBuyDependents.Text = .Dependents
            txtCoBuyBankruptcy.Text = .Bankruptcy
            ' Income values are written with Double.ToString, so 1500 appears as "1500" rather
            ' than currency text until the box loses focus and its LostFocus handler restyles it.
            txtCoBuyMonthlyGrossIncome.Text = .MonthlyGrossIncome.ToString
            txtCoBuyMonthlyAlimonyIncome.Text = .MonthlyAlimonyIncome.ToString
            txtCoBuyMonthlyOtherIncome.Text = .MonthlyOtherIncome.ToString
            txtCoBuyMonthlyTotalIncome.Text = .MonthlyTotalIncome.ToString
        End With
    End Sub
    ''' <summary>
    ''' Restores only occupation and the current and two previous employers. MoveCoBuyerExttoObject
    ''' writes back exactly this set, so the round trip covers the same fields.
    ''' </summary>
    Private Sub MoveCoBuyerExttoForm()
        With cCoBuyerExt
            txtCoBuyOccupation.Text = .Occupation
            txtCoBuyCurEmployer.Text = .Employer
            txtCoBuyCurEmployerAddr.Text = .Address
            txtCoBuyCurEmployerCity.Text = .City
            txtCoBuyCurEmployerState.Text = .State
            txtCoBuyCurEmployerZip.Text = .Postal
            txtCoBuyCurEmployerPhone.Text = .Phone
            txtCoBuyCurEmployerHLYears.Text = .Years
            txtCoBuyCurEmployerHLMonths.Text = .Months
            txtCoBuyPrevEmployer1.Text = .Employer1
            txtCoBuyPrevEmployerAddr1.Text = .Address1
            txtCoBuyPrevEmployerCity1.Text = .City1
            txtCoBuyPrevEmployerState1.Text = .State1
            txtCoBuyPrevEmployerZip1.Text = .Postal1
            txtCoBuyPrevEmployerPhone1.Text = .Phone1
            txtCoBuyPrevEmployerHLYears1.Text = .Years1
            txtCoBuyPrevEmployerHLMonths1.Text = .Months1
            txtCoBuyPrevEmployer2.Text = .Employer2
            txtCoBuyPrevEmployerAddr2.Text = .Address2
            txtCoBuyPrevEmployerCity2.Text = .City2
            txtCoBuyPrevEmployerState2.Text = .State2
            txtCoBuyPrevEmployerZip2.Text = .Postal2
            txtCoBuyPrevEmployerPhone2.Text = .Phone2
            txtCoBuyPrevEmployerHLYears2.Text = .Years2
            txtCoBuyPrevEmployerHLMonths2.Text = .Months2
        End With
    End Sub
    ''' <summary>
    ''' Mirrors MoveBuyertoObject for the co-buyer boxes, keeping the same suffix pairing for
    ''' previous addresses and phones and the same FieldToDouble conversion for income.
    ''' </summary>
    Private Sub MoveCoBuyertoObject()
        With cCoBuyer
            .ContactFirstName = txtCoBuyConFirst.Text
            .CustomerMI = txtCoBuyConMI.Text
            .ContactLastName = txtCoBuyConLast.Text
            .ContactJrSr = txtCoBuyConJrSr.Text
            .ContactSSN = txtCoBuyConSSN.Text
            .Address1 = txtCoBuyCurAddr.Text
            .City = txtCoBuyCurCity.Text
            .State = txtCoBuyCurState.Text
            .PostalCode = txtCoBuyCurPostal.Text
            .PrevAddress1 = txtCoBuyPrevAddr1.Text
            .PrevCity = txtCoBuyPrevCity1.Text
            .PrevState = txtCoBuyPrevState1.Text
            .PrevPostalCode = txtCoBuyPrevPostal1.Text
            .ContactDLNo = txtCoBuyConDLNo.Text
            .PhoneNumber = txtCoBuyConPhone.Text
            .PrevAddress3 = txtCoBuyPrevAddr2.Text
            .PrevCity3 = txtCoBuyPrevCity2.Text
            .PrevState3 = txtCoBuyPrevState2.Text
            .PrevPostalCode3 = txtCoBuyPrevPostal2.Text
            .PhoneNumber3 = txtCoBuyPrevPhone2.Text
            .PhoneNumber2 = txtCoBuyPrevPhone1.Text
            .PRName = txtCoBuyNearName.Text
            .PRAddress = txtCoBuyNearAddr.Text
            .PRCity = txtCoBuyNearCity.Text
            .PRState = txtCoBuyNearState.Text
            .PRPostal = txtCoBuyNearZip.Text
            .PRPhone = txtCoBuyNearPhone.Text
            .PRRelationship = txtCoBuyNearRel.Text
            .CurAddrMo = txtCoBuyCurAddrMo.Text
            .CurAddrYear = txtCoBuyCurAddrYear.Text
            .Prev1AddrMo = txtCoBuyPrev1AddrMo.Text
            .Prev1AddrYear = txtCoBuyPrev1AddrYear.Text
            .Prev2AddrMo = txtCoBuyPrev2AddrMo.Text
            .Prev2AddrYear = txtCoBuyPrev2AddrYear.Text
            .Dependents = txtCoBuyDependents.Text
            .Bankruptcy = txtCoBuyBankruptcy.Text
            .MonthlyGrossIncome = FieldToDouble(txtCoBuyMonthlyGrossIncome.Text)
            .MonthlyAlimonyIncome = FieldToDouble(txtCoBuyMonthlyAlimonyIncome.Text)
            .MonthlyOtherIncome = FieldToDouble(txtCoBuyMonthlyOtherIncome.Text)
            .MonthlyTotalIncome = FieldToDouble(txtCoBuyMonthlyTotalIncome.Text)
        End With
    End Sub
    ''' <summary>
    ''' Saves the same occupation and employer fields that MoveCoBuyerExttoForm loads, all as text.
    ''' </summary>
    Private Sub MoveCoBuyerExttoObject()
        With cCoBuyerExt
            .Occupation = txtCoBuyOccupation.Text
            .Employer = txtCoBuyCurEmployer.Text
            .Address = txtCoBuyCurEmployerAddr.Text
            .City = txtCoBuyCurEmployerCity.Text
            .State = txtCoBuyCurEmployerState.Text
            .Postal = txtCoBuyCurEmployerZip.Text
            .Phone = txtCoBuyCurEmployerPhone.Text
            .Years = txtCoBuyCurEmployerHLYears.Text
            .Months = txtCoBuyCurEmployerHLMonths.Text
            .Employer1 = txtCoBuyPrevEmployer1.Text
            .Address1 = txtCoBuyPrevEmployerAddr1.Text
            .City1 = txtCoBuyPrevEmployerCity1.Text
            .State1 = txtCoBuyPrevEmployerState1.Text
            .Postal1 = txtCoBuyPrevEmployerZip1.Text
            .Phone1 = txtCoBuyPrevEmployerPhone1.Text
            .Years1 = txtCoBuyPrevEmployerHLYears1.Text
            .Months1 = txtCoBuyPrevEmployerHLMonths1.Text
            .Employer2 = txtCoBuyPrevEmployer2.Text
            .Address2 = txtCoBuyPrevEmployerAddr2.Text
            .City2 = txtCoBuyPrevEmployerCity2.Text
            .State2 = txtCoBuyPrevEmployerState2.Text
            .Postal2 = txtCoBuyPrevEmployerZip2.Text
            .Phone2 = txtCoBuyPrevEmployerPhone2.Text
            .Years2 = txtCoBuyPrevEmployerHLYears2.Text
            .Months2 = txtCoBuyPrevEmployerHLMonths2.Text
        End With
    End Sub
	''' <summary>
	''' Recomputes both applicants' monthly totals on every call, whichever box changed. Each part
	''' starts at 0 and is read only when its box is non-empty, so a blank part adds nothing. For
	''' example, gross "$2,500.00", a blank alimony box and other "$300.00" give 2500 + 0 + 300 =
	''' 2800, written back as "$2,800.00" under a US currency culture.
	''' </summary>
	Private Sub CalcIncome()
		Dim dGrossIncome As Double
		Dim dOtherIncome As Double
		Dim dAlimonyIncome As Double
		dGrossIncome = 0
		dOtherIncome = 0
		dAlimonyIncome = 0
		If txtBuyMonthlyGrossIncome.Text <> "" Then
			' The box text is passed as the format string, so text without placeholders comes back
			' as it was and CDbl does the parsing. CDbl accepts the current culture's currency
			' symbol and group separators, and it throws on text that is not a number.
			dGrossIncome = CDbl(String.Format(txtBuyMonthlyGrossIncome.Text, "C"))
		End If
		If txtBuyMonthlyAlimonyIncome.Text <> "" Then
			dAlimonyIncome = CDbl(String.Format(txtBuyMonthlyAlimonyIncome.Text, "C"))
        End If
		If txtBuyMonthlyOtherIncome.Text <> "" Then
			dOtherIncome = CDbl(String.Format(txtBuyMonthlyOtherIncome.Text, "C"))
		End If
		' Format with the "Currency" style applies the current culture's symbol, separators and
		' two decimal places.
		txtBuyMonthlyTotalIncome.Text = Format(dGrossIncome + dAlimonyIncome + dOtherIncome, "Currency")
		' The three parts are reset here so buyer values cannot carry over into the co-buyer
		' total.
		dGrossIncome = 0
		dOtherIncome = 0
		dAlimonyIncome = 0
		If txtCoBuyMonthlyGrossIncome.Text <> "" Then
			dGrossIncome = CDbl(String.Format(txtCoBuyMonthlyGrossIncome.Text, "C"))
		End If
		If txtCoBuyMonthlyAlimonyIncome.Text <> "" Then
			dAlimonyIncome = CDbl(String.Format(txtCoBuyMonthlyAlimonyIncome.Text, "C"))
		End If
		If txtCoBuyMonthlyOtherIncome.Text <> "" Then
			dOtherIncome = CDbl(String.Format(txtCoBuyMonthlyOtherIncome.Text, "C"))
		End If
		' The co-buyer total is rewritten on every call, even when only a buyer box changed.
		txtCoBuyMonthlyTotalIncome.Text = Format(dGrossIncome + dAlimonyIncome + dOtherIncome, "Currency")
	End Sub
	''' <summary>
	''' Runs when the buyer's gross income box loses focus. A blank box becomes "$0.00" so that it
	''' shows an explicit zero. The text is then restyled as Currency, and finally CalcIncome
	''' refreshes both totals. The other five income handlers repeat this sequence for their own
	''' box.
	''' </summary>
	Private Sub txtBuyMonthlyGrossIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuyMonthlyGrossIncome.LostFocus
		If txtBuyMonthlyGrossIncome.Text = "" Then
			txtBuyMonthlyGrossIncome.Text = "$0.00"
		End If
		txtBuyMonthlyGrossIncome.Text = Format(txtBuyMonthlyGrossIncome.Text, "Currency")
		CalcIncome()
	End Sub
	''' <summary>
	''' Handles the buyer's other income with the same blank-to-zero, restyle and recalculate
	''' sequence as the gross income handler.
	''' </summary>
	Private Sub txtBuyMonthlyOtherIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuyMonthlyOtherIncome.LostFocus
		If txtBuyMonthlyOtherIncome.Text = "" Then
			txtBuyMonthlyOtherIncome.Text = "$0.00"
		End If
		txtBuyMonthlyOtherIncome.Text = Format(txtBuyMonthlyOtherIncome.Text, "Currency")
		CalcIncome()
	End Sub
	''' <summary>
	''' Handles the buyer's alimony income with the same sequence, so the buyer total reflects it as
	''' soon as focus leaves the box.
	''' </summary>
	Private Sub txtBuyMonthlyAlimonyIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuyMonthlyAlimonyIncome.LostFocus
		If txtBuyMonthlyAlimonyIncome.Text = "" Then
			txtBuyMonthlyAlimonyIncome.Text = "$0.00"
		End If
		txtBuyMonthlyAlimonyIncome.Text = Format(txtBuyMonthlyAlimonyIncome.Text, "Currency")
		CalcIncome()
	End Sub
	''' <summary>
	''' Handles co-buyer gross income. A change here alters only the co-buyer total, although
	''' CalcIncome recomputes both totals.
	''' </summary>
	Private Sub txtCoBuyMonthlyGrossIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoBuyMonthlyGrossIncome.LostFocus
		If txtCoBuyMonthlyGrossIncome.Text = "" Then
			txtCoBuyMonthlyGrossIncome.Text = "$0.00"
		End If
		txtCoBuyMonthlyGrossIncome.Text = Format(txtCoBuyMonthlyGrossIncome.Text, "Currency")
		CalcIncome()
	End Sub
	''' <summary>
	''' Handles co-buyer other income with the same sequence as the other income handlers.
	''' </summary>
	Private Sub txtCoBuyMonthlyOtherIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoBuyMonthlyOtherIncome.LostFocus
		If txtCoBuyMonthlyOtherIncome.Text = "" Then
			txtCoBuyMonthlyOtherIncome.Text = "$0.00"
		End If
		txtCoBuyMonthlyOtherIncome.Text = Format(txtCoBuyMonthlyOtherIncome.Text, "Currency")
		CalcIncome()
	End Sub
	''' <summary>
	''' Handles co-buyer alimony income with the same sequence, so the co-buyer total reflects it
	''' when focus leaves the box.
	''' </summary>
	Private Sub txtCoBuyMonthlyAlimonyIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoBuyMonthlyAlimonyIncome.LostFocus
		If txtCoBuyMonthlyAlimonyIncome.Text = "" Then
			txtCoBuyMonthlyAlimonyIncome.Text = "$0.00"
		End If
		txtCoBuyMonthlyAlimonyIncome.Text = Format(txtCoBuyMonthlyAlimonyIncome.Text, "Currency")
		CalcIncome()
	End Sub
	''' <summary>
	''' Entering the buyer's computed total box sends focus straight on to the bankruptcy box, so
	''' the user cannot type over the figure CalcIncome writes there.
	''' </summary>
	Private Sub txtBuyMonthlyTotalIncome_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuyMonthlyTotalIncome.Enter
		txtBuyBankruptcy.Select()
	End Sub
	Private Sub txtCoBuyBankruptcy_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoBuyBankruptcy.Enter
		txtCoBuyBankruptcy.Select()
	End Sub
    ''' <summary>
    ''' Drops the form's references to the deal and to the four applicant objects. Any Move routine
    ''' run after this would fail with a null reference at its With block, so all copying between
    ''' boxes and objects has to happen before the form finishes closing.
    ''' </summary>
    Private Sub frmCustomerCreditReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        fDeal = Nothing
        cBuyer = Nothing
        cBuyerExt = Nothing
        cCoBuyer = Nothing
        cCoBuyerExt = Nothing
    End Sub
End Class
