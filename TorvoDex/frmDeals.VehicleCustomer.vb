' Runs the vehicle and customer side of the deal form: it resets the form to a new deal, copies a
' vehicle or buyer record into the form's controls, and rebuilds the on-screen deal summary.
' NewDeal replaces every deal business object, sets the linked-record ID fields to zero, blanks
' the controls and, when asked, seeds fees and loan terms from system settings before running
' CalcLoan and DealDetails. LoadVehicle and LoadCustomer each build a fresh record object from an
' ID field, load it, and pass it to the matching Move routine, which copies its properties into
' controls. DealDetails keeps its running totals in the formatted label texts, reading each total
' back from a label an earlier step just wrote, so the order of its steps matters.
Option Strict Off
Option Explicit On

Partial Public Class frmDeals
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form to an empty deal. With bProcessDefaults False, the fee objects are left as
    ''' newly created, so the fee boxes show those objects' totals and the fee calculations are
    ''' skipped. With True, fee, pay period, first due, term and rate defaults are copied from
    ''' system settings.
    ''' </summary>
    Sub NewDeal(ByVal bProcessDefaults As Boolean)
        Dim cSystemSettings As CalvaLia.csSystemSettings
        cSystemSettings = New CalvaLia.csSystemSettings

        cDeal = New CalvaLia.csDealMain
        cBuyer = New CalvaLia.csBuyer
        cCoBuyer = New CalvaLia.csBuyer
        cCreditLife = New CalvaLia.csDealCreditLife
        cDeal = New CalvaLia.csDealMain
        cDealTrades = New CalvaLia.csDealTradeIns
        cSellerFees = New CalvaLia.csDealSellerFees
        cOffialFees = New CalvaLia.csDealOfficialFees
        cServiceContract1 = New CalvaLia.csDealWarranties
        cServiceContract2 = New CalvaLia.csDealWarranties
        cVeh = New CalvaLia.csVehicle
        cVehIns = New CalvaLia.csDealInsurance
        cGapIns = New CalvaLia.csDealGAPIns

        ' System Settings
        cSystemSettings.SelectSystemSettings()
        ' All linked-record IDs go back to zero, and other routines read zero as "no record linked
        ' yet"; MoveVehicleToForm, for example, only replaces the official fees while lOffialFeeID
        ' is 0.
        lTrade1VehID = 0
        lTrade2VehID = 0
        lCustomerID = 0
        lCoCustomerID = 0
        lOffialFeeID = 0
        lInsuranceID = 0
        lVehID = 0
        lLenderID = 0
        lSourceID = 0
        lSellerFeeID = 0
        lServiceCon1ID = 0
        lServiceCon2ID = 0
        lCreditDisabilityID = 0

        txtStockNumber.Text = ""
        txtDealType.Text = cSystemSettings.DealTypeDefault
        lblDealStatus.Text = "Pending"
        dtSalesDate.Value = Date.Today
        txtLienHolder.Text = ""
        txtToWhom.Text = ""
        txtRefference.Text = ""

        txtAskingPrice.Value = 0
        lblVehiclePrice.Text = "$0.00"
        txtCashDown.Value = 0
        lblCashDown.Text = "$0.00"
        txtMFRRebate.Value = 0
        txtMisc.Value = 0
        txtAccessories.Text = "$0.00"
        lblVehicleAccossories.Text = "$0.00"
        txtDeferredDown.Text = "$0.00"
        lblTotDeffered.Text = "$0.00"
        txtTradeIns.Text = "$0.00"
        lblTradeIns.Text = "$0.00"
        txtPayOff.Text = "$0.00"
        lblPayOff.Text = "$0.00"
        txtNetTrade.Text = "$0.00"
        lblNetTrades.Text = "$0.00"
        txtPaidOther.Value = 0
        lblPaidOther.Text = "$0.00"
        txtGAPInsAmount.Text = "$0.00"
        lblGapInsurance.Text = "$0.00"

        ' Offial Fees
        If bProcessDefaults Then
            cOffialFees.RegistrationFee = cSystemSettings.RegistrationFee
            cOffialFees.WeightFee = cSystemSettings.WeightFee
            cOffialFees.TitleFee = cSystemSettings.VehicleTitleFee
            cOffialFees.FilingFee = cSystemSettings.DocumentFilingFee
            cOffialFees.TireWasteFee = cSystemSettings.TireWasteFee
            cOffialFees.SmogExemptFee = cSystemSettings.SmogExemptionFee
            ' The total is summed from the settings values rather than from the object's
            ' properties. Fees of 50, 20, 15, 10, 5 and 8 give a FeeTotal of 108.
            cOffialFees.FeeTotal = cSystemSettings.RegistrationFee + cSystemSettings.WeightFee + cSystemSettings.VehicleTitleFee + cSystemSettings.DocumentFilingFee + cSystemSettings.TireWasteFee + cSystemSettings.SmogExemptionFee
        End If
        ' This runs whether or not defaults were processed, so the fee box always shows the
        ' object's current FeeTotal.
        txtOffialFees.Text = CurrencyToZero(cOffialFees.FeeTotal)
        lblOffiialFees.Text = CurrencyToZero(cOffialFees.FeeTotal)

        ' Seller Fees
        If bProcessDefaults Then
            cSellerFees.DocFee = cSystemSettings.DocumentFee
            cSellerFees.DealerSmog = cSystemSettings.DealerSmogFee
            cSellerFees.SmogCert = cSystemSettings.SmogCertFee
            ' The seller total is the sum of the three seller fee defaults; for example, 75 + 30 +
            ' 20 gives 125.
            cSellerFees.SellerTotal = cSystemSettings.DocumentFee + cSystemSettings.DealerSmogFee + cSystemSettings.SmogCertFee
        End If
        txtSellerFees.Text = CurrencyToZero(cSellerFees.SellerTotal)

        ' Service Contracts
        txtServiceContract1.Text = "$0.00"
        txtServiceContract2.Text = "$0.00"

        ' Vehicle Insurance
        txtVehicleInsurance.Text = "$0.00"
        lblVehIns.Text = "$0.00"
        txtCreditDisability.Text = "$0.00"

        ' These headers mark an unsaved deal. MoveCustomerToForm later replaces the buyer header
        ' with the loaded buyer's name.
        lblDealDetailsStock.Text = "Stock Number: New Deal"
        lblDealDetailsBuyer.Text = "Buyer: New Customer"

        txtTaxCounty.Text = ""
        txtTaxPercent.Text = "0.00%"
        txtStockNumber.Text = ""
        cboLender.Text = ""
        cboCustomerSource.Text = ""

        ' Co-Buyer
        txtCoBuyFirst.Text = ""
        txtCoBuyMI.Text = ""
        txtCoBuyLast.Text = ""
        txtCoBuyJrSr.Text = ""
        txtCoBuySSN.Text = ""
        txtCoBuyAge.Value = 0
        txtCoBuyCurAddr1.Text = ""
        txtCoBuyCurAddr2.Text = ""
        txtCoBuyCurCity.Text = ""
        txtCoBuyCurState.Text = ""
        txtCoBuyCurPostal.Text = ""
        txtCoBuyPrevAddr1.Text = ""
        txtCoBuyPrevAddr2.Text = ""
        txtCoBuyPrevCity.Text = ""
        txtCoBuyPrevState.Text = ""
        txtCoBuyPrevPostal.Text = ""
        txtCoBuyDLNo.Text = ""
        txtCoBuyDLState.Text = ""
        txtCoBuyPhone.Text = ""
        txtCoBuyOffice.Text = ""
        txtCoBuyEmail.Text = ""

        ' Buyer Contact
        tblBuyConFirst.Text = ""
        tblBuyConMI.Text = ""
        tblBuyConLast.Text = ""
        tblBuyConJrSr.Text = ""
        tblBuyConSSN.Text = ""
        tblBuyConAge.Value = 0
        tblBuyCurAddr1.Text = ""
        tblBuyCurAddr2.Text = ""
        tblBuyCurCity.Text = ""
        tblBuyCurState.Text = ""
        tblBuyCurPostal.Text = ""
        tblBuyPrevAddr1.Text = ""
        tblBuyPrevAddr2.Text = ""
        tblBuyPrevCity.Text = ""
        tblBuyPrevState.Text = ""
        tblBuyPrevPostal.Text = ""
        tblBuyConDLNo.Text = ""
        tblBuyConDLState.Text = ""
        tblBuyConPhone.Text = ""
        tblBuyConOffice.Text = ""
        tblBuyConEmail.Text = ""

        ' Spouse
        tblBuySpouseFirst.Text = ""
        tblBuySpouseMI.Text = ""
        tblBuySpouseLast.Text = ""
        tblBuySpouseJrSr.Text = ""
        tblBuySpouseSSN.Text = ""
        tblBuySpouseAge.Value = 0
        tblBuySpouseDLNo.Text = ""
        tblBuySpouseDLState.Text = ""

        txtVehicleInformation.Text = ""
        txtVehVIN.Text = ""
        txtVehYear.Text = ""
        txtVehMake.Text = ""
        txtVehModel.Text = ""
        txtVehBodyStyle.Text = ""
        txtVehExColor.Text = ""
        txtVehTrimColor.Text = ""
        txtVehMileIn.Text = ""
        txtVehLicense.Text = ""
        txtVehCylinders.Text = ""
        txtVehTrans.Text = ""
        txtVehFueldType.Text = ""
        txtVehEngine.Text = ""
        txtVehDriveTrain.Text = ""

        lblSmogCert.Text = "$0.00"
        lblDealerSmog.Text = "$0.00"
        lblDocFees.Text = "$0.00"

        lblLicenseFee.Text = "$0.00"
        lblRegistration.Text = "$0.00"
        lblTitleFee.Text = "$0.00"
        lblFilingFee.Text = "$0.00"
        lblTireWasteFee.Text = "$0.00"
        lblTotalOffFees.Text = "$0.00"

        lblSingleLife.Text = "$0.00"
        lblJointLife.Text = "$0.00"
        lblDisability.Text = "$0.00"
        lblTotalIns.Text = "$0.00"

        npDeal.HeaderText = "Add / Edit Deal"

        txtSalesTaxAmt.Text = "$0.00"
        ' The tax percent box was already set to "0.00%" above; this later three-decimal value is
        ' the one that stays.
        txtTaxPercent.Text = "0.000%"
        lblSalesTax.Text = "$0.00"

        txtFinanceAmt.Text = "$0.00"
        lblAmtFinianced.Text = "$0.00"

        ' Lone
        If bProcessDefaults Then
            ucLoanFrequincy.Text = cSystemSettings.PayPeriodDefault
            ' The first due date counts FirstDueInDefault days from today. A default of 30 taken
            ' on January 1 gives January 31.
            dtFirstDue.Value = Date.Today.AddDays(cSystemSettings.FirstDueInDefault)
            ucLoanTerm.Text = cSystemSettings.LoanTermDefault.ToString
            lblPaymentsOf.Text = cSystemSettings.LoanTermDefault.ToString
            ' The rate goes to FieldToPercent as text, and DealDetails later copies the APR box
            ' text unchanged to lblAPR.
            txtDealAPR.Text = FieldToPercent(cSystemSettings.InterestRateDefault.ToString)
        End If

        'Calculations
        If bProcessDefaults Then
            ' Both fee calculations run only when defaults were loaded, so a deal without defaults
            ' keeps its fee boxes exactly as set above.
            CalcOffialFees()
            CalcSellerFees()
        End If

        ' CalcLoan runs here, and DealDetails calls CalcTax and then CalcLoan again, so the
        ' summary is built from loan values recalculated after the fields were cleared.
        CalcLoan()
        DealDetails()

    End Sub
    ''' <summary>
    ''' Rebuilds every summary label from the input controls. Each amount goes through String.Format
    ''' with the control's text as the pattern, so text without braces passes through unchanged and
    ''' "C" is never inserted; CType then converts that text to a Double. If any text will not
    ''' convert, such as an empty box, control jumps to the Catch, and the labels after that point
    ''' keep their old values.
    ''' </summary>
    Sub DealDetails()
        Dim dAmount As Double
        Dim dAmount1 As Double
        Dim dAmount2 As Double
        Dim dAmount3 As Double
        Dim dAmount4 As Double
        Dim dAmount5 As Double
        Dim dAmount6 As Double
        Dim i As Double
        Try

            ' Sale Price
            ' Base Price
            dAmount = System.Convert.ToDouble(txtAskingPrice.Value)
            lblVehiclePrice.Text = Format(dAmount, "Currency")

            ' Accessories
            dAmount = CType(String.Format(txtAccessories.Text, "C"), Double)
            lblVehicleAccossories.Text = Format(dAmount, "Currency")

            ' Service Contracts
            dAmount = CType(String.Format((txtServiceContract1.Text), "C"), Double)
            dAmount1 = CType(String.Format((txtServiceContract2.Text), "C"), Double)
            lblServiceContracts.Text = Format(dAmount + dAmount1, "Currency")

            ' Paid Other
            dAmount = CType(String.Format((txtPaidOther.Text), "C"), Double)
            lblPaidOther.Text = Format(dAmount, "Currency")

            ' Total sale price
            dAmount = CType(String.Format(lblVehiclePrice.Text, "C"), Double)
            dAmount1 = CType(String.Format(lblVehicleAccossories.Text, "C"), Double)
            dAmount2 = CType(String.Format(lblDocFees.Text, "C"), Double)
            dAmount3 = CType(String.Format(lblDealerSmog.Text, "C"), Double)
            dAmount4 = CType(String.Format(lblLuxuryTax.Text, "C"), Double)
            dAmount5 = CType(String.Format(lblServiceContracts.Text, "C"), Double)
            dAmount6 = CType(String.Format(lblPaidOther.Text, "C"), Double)
            ' lblSalesTax is read here before it is refreshed from txtSalesTaxAmt and before
            ' CalcTax runs further down, so the cash price uses the sales tax that was showing
            ' before this pass.
            i = CType(String.Format(lblSalesTax.Text, "C"), Double)
            ' With a price of 15000, accessories 1000, doc fee 80, dealer smog 50, luxury tax 0,
            ' service contracts 1200, paid other 0 and tax 1100, the total cash price is 18430.
            lblTotalCashPrice.Text = Format(dAmount + dAmount1 + dAmount2 + dAmount3 + dAmount4 + dAmount5 + dAmount6 + i, "Currency")

            ' Insurance
            dAmount = CType(String.Format((txtVehicleInsurance.Text), "C"), Double)
            lblVehIns.Text = Format(dAmount, "Currency")

            ' Total Insurance
            dAmount = CType(String.Format((txtVehicleInsurance.Text), "C"), Double)
            dAmount1 = CType(String.Format((txtCreditDisability.Text), "C"), Double)
            lblTotalIns.Text = Format(dAmount + dAmount1, "Currency")

            ' Trades
            dAmount = CType(String.Format(txtTradeIns.Text, "C"), Double)
            lblTradeIns.Text = Format(dAmount, "Currency")

            dAmount = CType(String.Format(txtPayOff.Text, "C"), Double)
            lblPayOff.Text = Format(dAmount, "Currency")

            dAmount = CType(String.Format(txtNetTrade.Text, "C"), Double)
            lblNetTrades.Text = Format(dAmount, "Currency")


            ' Deffered.
            dAmount = CType(String.Format(txtDeferredDown.Text, "C"), Double)
            lblTotDeffered.Text = Format(dAmount, "Currency")

            dAmount = CType(String.Format(txtMFRRebate.Text, "C"), Double)
            lblMFRRebates.Text = Format(dAmount, "Currency")

            ' Cash Down
            dAmount = CType(String.Format(txtCashDown.Text, "C"), Double)
            lblCashDown.Text = Format(dAmount, "Currency")

            ' Total Down.
            dAmount = CType(String.Format(lblNetTrades.Text, "C"), Double)
            dAmount1 = CType(String.Format(lblTotDeffered.Text, "C"), Double)
            dAmount2 = CType(String.Format(lblMFRRebates.Text, "C"), Double)
            dAmount3 = CType(String.Format(lblCashDown.Text, "C"), Double)

            lblTotalDown.Text = Format(dAmount + dAmount1 + dAmount2 + dAmount3, "Currency")

            ' Official Fees
            dAmount = CType(String.Format(txtOffialFees.Text, "C"), Double)
            lblTotalOffFees.Text = Format(dAmount, "Currency")

            ' Cash Price
            dAmount = CType(String.Format(lblTotalCashPrice.Text, "C"), Double)
            lblCashPrice.Text = Format(dAmount, "Currency")

            dAmount = CType(String.Format(lblTotalOffFees.Text, "C"), Double)
            lblOffiialFees.Text = Format(dAmount, "Currency")

            ' Insurance.
            dAmount = CType(String.Format(lblTotalIns.Text, "C"), Double)
            lblInsurance.Text = Format(dAmount, "Currency")

            ' GAP
            dAmount = CType(String.Format(txtGAPInsAmount.Text, "C"), Double)
            lblGapInsurance.Text = Format(dAmount, "Currency")

            ' Misc
            dAmount = CType(String.Format(txtMisc.Text, "C"), Double)
            lblMisc.Text = Format(dAmount, "Currency")


            ' Total Cash Cost.

            dAmount = CType(String.Format(lblCashPrice.Text, "C"), Double)
            dAmount1 = CType(String.Format(lblOffiialFees.Text, "C"), Double)
            dAmount2 = CType(String.Format(lblInsurance.Text, "C"), Double)
            dAmount3 = CType(String.Format(lblGapInsurance.Text, "C"), Double)
            dAmount4 = CType(String.Format(lblSmogCert.Text, "C"), Double)
            dAmount5 = CType(String.Format(lblMisc.Text, "C"), Double)

            ' The total cost adds the cash price, official fees, insurance, GAP, smog cert and
            ' misc. Using 18430, 108, 500, 0, 20 and 0 gives 19058.
            lblTotalCost.Text = Format(dAmount + dAmount1 + dAmount2 + dAmount3 + dAmount4 + dAmount5, "Currency")

            dAmount = CType(String.Format(lblTotalDown.Text, "C"), Double)
            lblTotalCostDown.Text = Format(dAmount, "Currency")

            ' Amount Financed.
            dAmount = CType(String.Format(lblTotalCost.Text, "C"), Double)
            dAmount1 = CType(String.Format(lblTotalCostDown.Text, "C"), Double)
            ' The amount financed is the total cost minus the total down. Using 19058 − 3500 gives
            ' 15558.
            lblAmtFinianced.Text = Format(dAmount - dAmount1, "Currency")

            ' AddOn
            lblAddOn.Text = txtDealAddOn.Text

            ' APR
            lblAPR.Text = txtDealAPR.Text

            ' Calculate Sales Tax
            dAmount = CType(String.Format(txtSalesTaxAmt.Text, "C"), Double)
            lblSalesTax.Text = Format(dAmount, "Currency")
            txtSalesTaxAmt.Text = Format(dAmount, "Currency")

            ' CalcTax and CalcLoan run only after the amount financed is on screen. The payment
            ' amount read below is therefore taken after both have run.
            CalcTax()
            CalcLoan()

            ' Total Payments based on the payment amount and the loan term.
            dAmount = CType(String.Format(txtPaymentAmt.Text, "C"), Double)
            ' An empty term counts as zero, which makes the total payments zero and the finance
            ' charge negative.
            If ucLoanTerm.Text <> "" Then
                dAmount1 = CType(String.Format(ucLoanTerm.Text, "C"), Double)
            Else
                dAmount1 = 0
            End If
            ' The total of payments is the payment amount times the term. For example, 350 × 60
            ' gives 21000.
            lblTotalPayments.Text = Format(dAmount * dAmount1, "Currency")

            'Finance  Charge
            dAmount = CType(String.Format(lblTotalPayments.Text, "C"), Double)
            dAmount1 = CType(String.Format(lblAmtFinianced.Text, "C"), Double)
            ' The finance charge is the total of payments minus the amount financed. Using 21000 −
            ' 15558 gives 5442.
            lblFinCharge.Text = Format(dAmount - dAmount1, "Currency")

            'Total Sale Price.
            dAmount = CType(String.Format(lblTotalCost.Text, "C"), Double)
            dAmount1 = CType(String.Format(lblFinCharge.Text, "C"), Double)
            ' The total sale price is the total cost plus the finance charge. Using 19058 + 5442
            ' gives 24500, which also equals the payments of 21000 plus the 3500 down.
            lblTotalSalePrice.Text = Format(dAmount + dAmount1, "Currency")

            ' Penciling.
            lblPaymentAmount.Text = txtPaymentAmt.Text
            lblPaymentAmountFinal.Text = txtPaymentFinalAmt.Text
            lblFirstPaymentDue.Text = dtFirstDue.Value.ToString            'First Payment Due

        Catch
            ' This is an unstructured Catch, so the message comes from the Err object and Err is
            ' cleared after it is shown.
            MessageBox.Show(Err.Description & " " & Err.Number & " DealDetails")
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Copies the loaded cVeh into the vehicle tab. It fills the deal's asking price only while
    ''' that price is still zero, and it seeds official fees from the vehicle only when no official
    ''' fee record is linked. The cursor is reset to default on both the success and the error path.
    ''' </summary>
    Sub MoveVehicleToForm()
        Try

            With cVeh
                txtStockNumber.Text = .StockNumber.ToString
                ' The summary line is the year, make and model joined by single spaces.
                txtVehicleInformation.Text = .VehicleYear.ToString & " " & .Make.ToString & " " & .Model.ToString

                txtVehVIN.Text = .VinNumber.ToString
                txtVehYear.Text = .VehicleYear.ToString
                txtVehMake.Text = .Make.ToString
                txtVehModel.Text = .Model.ToString
                txtVehBodyStyle.Text = .BodyStyle.ToString
                txtVehExColor.Text = .Color.ToString
                txtVehTrimColor.Text = .TrimColor.ToString
                txtVehMileIn.Text = .MileageIn.ToString
                txtVehLicense.Text = .License.ToString
                txtVehCylinders.Text = .Cylinders.ToString
                txtVehTrans.Text = .Trans.ToString
                txtVehFueldType.Text = .FuelType.ToString
                txtVehEngine.Text = .Engine.ToString
                txtVehDriveTrain.Text = .DriveTrain.ToString
                txtVehDateIn.Text = Format(.DateIn.ToString, "Short Date")
                txtVehStateRegistered.Text = .LicState.ToString
                txtVehRegExpDate.Text = Format(.RegExpDate.ToString, "Short Date")
                txtVehicleMileOut.Text = .MileageOut.ToString
                txtVehCost.Text = CurrencyToZero(.VehicleCost.ToString)
                txtVehROTotal.Text = CurrencyToZero(.ROTotals.ToString)
                txtVehTotalCost.Text = CurrencyToZero(.TotalCost.ToString)
                txtVehRetailBook.Text = CurrencyToZero(.RetailBook.ToString)
                txtVehWholeSalePrice.Text = CurrencyToZero(.WholesaleBook.ToString)
                txtVehMSRP.Text = CurrencyToZero(.MSRP.ToString)
                txtVehAskingPrice.Text = CurrencyToZero(.AskingPrice.ToString)

                txtVehSource.Text = .VehicleSource.ToString
                txtVehNewUsed.Text = .NewUsed.ToString
                txtVehDealPack.Text = .DealerPack.ToString
                txtVehROS.Text = .ROS.ToString

                'If no asking price is set yet, use the vehicle's asking price.
                If txtAskingPrice.Value = 0 Then txtAskingPrice.Value = .AskingPrice

                ' Set the Official Fees Only if they are not already set.
                If lOffialFeeID = 0 Then
                    ' FeeTotal becomes the sum of these three vehicle fees alone; for example, 60
                    ' + 20 + 5 gives 85. Registration, title and other amounts that NewDeal set
                    ' stay on the object but are left out of this total, and cDeal.TOfficiaFees
                    ' takes the same figure.
                    cOffialFees.LicenseFee = cVeh.LicenseFee
                    cOffialFees.WeightFee = cVeh.WeightFee
                    cOffialFees.TireWasteFee = cVeh.TireWasteFee
                    cOffialFees.FeeTotal = cVeh.LicenseFee + cVeh.WeightFee + cVeh.TireWasteFee
                    cDeal.TOfficiaFees = cOffialFees.FeeTotal
                    txtOffialFees.Text = CurrencyToZero(cOffialFees.FeeTotal)

                    ' This is called after the fee object and the fee box are updated, so it works
                    ' from the vehicle-based values.
                    MoveOfficialFeesToForm()
                End If

                ' The loan is recalculated because the asking price and the official fees may have
                ' just changed.
                CalcLoan()


            End With

        Catch excep As Exception
            MessageBox.Show(Err.Number & " " & Err.Description & " Load Vehicle")
            Err.Clear()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Replaces cVeh with a new object keyed by lVehID, so lVehID must be set before this is
    ''' called. If LoadVehicle throws, the move is skipped and the form keeps its previous vehicle
    ''' fields. Errors raised inside MoveVehicleToForm are reported by that routine's own handler.
    ''' </summary>
    Sub LoadVehicle()
        cVeh = New CalvaLia.csVehicle
        cVeh.VehicleID = lVehID

        Try

            cVeh.LoadVehicle()
            MoveVehicleToForm()

        Catch excep As Exception
            MessageBox.Show(Err.Number & " " & Err.Description & " Load Vehicle")
            Err.Clear()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Writes back only the delivery fields, mileage out and ROS, onto the current cVeh. There is
    ''' no handler here, so a box that fails the Integer conversion, such as an empty one, sends the
    ''' exception to the caller before UpdateVehicle runs.
    ''' </summary>
    Private Sub SaveVehicle()
        ' Delivery items
        cVeh.MileageOut = CType(txtVehicleMileOut.Text, Integer)
        cVeh.ROS = CType(txtVehROS.Text, Integer)
        cVeh.UpdateVehicle()
    End Sub
    ''' <summary>
    ''' Marks any keystroke as handled, which drops it, unless it is a digit, a control key such as
    ''' Backspace, or a period.
    ''' </summary>
    Private Sub txtVehicleMileOut_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtVehicleMileOut.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies the same keystroke filter to ROS, which SaveVehicle converts to an Integer.
    ''' </summary>
    Private Sub txtVehROS_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtVehROS.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Replaces cBuyer with a new object for lCustomerID and loads it. The form is filled only when
    ''' ErrorReturn comes back empty; otherwise the previous buyer fields stay on screen with no
    ''' message, since only exceptions produce one.
    ''' </summary>
    Sub LoadCustomer()

        Try
            ' Create and select a customer.
            cBuyer = New CalvaLia.csBuyer
            cBuyer.CustomerID = lCustomerID
            cBuyer.LoadCustomer()

            ' If no error was encountered 
            If cBuyer.ErrorReturn = "" Then
                ' Move the custome information to the form.
                MoveCustomerToForm()
            End If
        Catch exp As Exception
            Cursor.Current = System.Windows.Forms.Cursors.Default
            MessageBox.Show(exp.Message & " Load Customer")
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    ''' <summary>
    ''' Copies the loaded cBuyer into the buyer contact and spouse controls and sets the buyer
    ''' header; the co-buyer controls are not filled here. Ages are assigned as strings, which
    ''' Option Strict Off allows to convert implicitly.
    ''' </summary>
    Private Sub MoveCustomerToForm()
        Try

            With cBuyer
                ' General Contact.
                tblBuyConFirst.Text = .ContactFirstName.ToString
                tblBuyConMI.Text = .CustomerMI.ToString
                tblBuyConLast.Text = .ContactLastName.ToString
                tblBuyConJrSr.Text = .ContactJrSr.ToString
                tblBuyConSSN.Text = .ContactSSN.ToString
                tblBuyConBDay.Value = .ContactBDay
                tblBuyConAge.Value = .ContactAge.ToString
                tblBuyCurAddr1.Text = .Address1.ToString
                tblBuyCurAddr2.Text = .Address2.ToString
                tblBuyCurCity.Text = .City.ToString
                tblBuyCurState.Text = .State.ToString
                tblBuyCurPostal.Text = .PostalCode.ToString
                tblBuyCurSince.Value = .AddrSince
                tblBuyPrevAddr1.Text = .PrevAddress1.ToString
                tblBuyPrevAddr2.Text = .PrevAddress2.ToString
                tblBuyPrevCity.Text = .PrevCity.ToString
                tblBuyPrevState.Text = .PrevState.ToString
                tblBuyPrevPostal.Text = .PrevPostalCode.ToString
                tblBuyPrevSince.Value = .PrevAddrSince
                tblBuyConDLNo.Text = .ContactDLNo.ToString
                tblBuyConDLState.Text = .ContactDLNoSt.ToString
                tblBuyConDLExp.Value = .ContactDLExp
                tblBuyConPhone.Text = .PhoneNumber.ToString
                tblBuyConOffice.Text = .WorkPhone.ToString
                tblBuyConEmail.Text = .EmailAddr.ToString

                ' Spouse
                tblBuySpouseFirst.Text = .SpouseFirstName.ToString
                tblBuySpouseMI.Text = .SpouseMI.ToString
                tblBuySpouseLast.Text = .SpouseLastName.ToString
                tblBuySpouseJrSr.Text = .SpouseJrSr.ToString
                tblBuySpouseSSN.Text = .SpouseSSN.ToString
                tblBuySpouseBDay.Value = .SpouseBDay
                tblBuySpouseAge.Text = .SpouseAge.ToString
                tblBuySpouseDLNo.Text = .SpouseDLNo.ToString
                tblBuySpouseDLState.Text = .SpouseDLNoSt.ToString
                tblBuySpouseDLExp.Value = .SpouseDLExp

                ' Customer.
                lblDealDetailsBuyer.Text = "Buyer: " & .ContactFirstName.ToString & " " & .ContactLastName.ToString


            End With

        Catch exp As Exception
            ' The cursor is reset before the message box appears, so it is not left busy while the
            ' message is showing.
            Cursor.Current = System.Windows.Forms.Cursors.Default
            MessageBox.Show(exp.Message & " Move Customer To Form")
        End Try
    End Sub
End Class
