' Loads, edits and saves a vehicle sale deal made of one main deal record plus child records for
' official fees, seller fees, credit life, GAP insurance, vehicle insurance, two service contracts
' and trade-ins. Each child lives in its own object, and the form keeps its ID in a matching
' field. LoadDeal reads the main record, copies its IDs to the form through MoveDealToForm, then
' loads each child whose ID is nonzero and recalculates tax and loan figures. Saving goes the
' other way: each child is inserted when its ID is zero or updated otherwise, the new IDs are
' captured, and MoveDealToObject writes every ID and amount back into the main record before
' UpdateDealMain. The Enter handlers push focus off display-only boxes onto an editable one.
Imports CalvaLia
Imports CalvaLia.modShared
Imports CalvaLia.Numbers
Imports CalvaLia.Dates
Imports CalvaLia.Deals
Imports CalvaLia.Customer
Imports CalvaLia.SecUsers

Imports System.Math

Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lazily creates the shared instance. A new frmDeals is built whenever the stored one is
    ''' Nothing or has been disposed, such as after the user closes it, so the getter never returns
    ''' a disposed form. The setter replaces the stored instance outright.
    ''' </summary>
    Public Shared Property GlobalForm() As frmDeals
        Get
            'if the _GlobalForm has not been initialized, or has been disposed by the user
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                'create a new instance of the form
                m_GlobalForm = New frmDeals()
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmDeals)
            m_GlobalForm = Value
        End Set
    End Property

#Region "Form Enter Events"

    ''' <summary>
    ''' Each handler in this group moves focus to txtAskingPrice the moment its box is entered.
    ''' Focus therefore never stays on these boxes, whose values are filled by load and calculation
    ''' code. A handler added for a new computed box should follow the same pattern.
    ''' </summary>
    Private Sub txtDealType_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDealType.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtStockNumber_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStockNumber.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtTradeIns_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTradeIns.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtOffialFees_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOffialFees.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtNetTrade_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNetTrade.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtAccessories_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccessories.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtDeferredDown_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDeferredDown.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtPayOff_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayOff.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtGAPInsAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGAPInsAmount.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtSellerFees_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSellerFees.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtServiceContract1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServiceContract1.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtServiceContract2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServiceContract2.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtVehicleInformation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehicleInformation.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtVehicleInsurance_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehicleInsurance.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtCreditDisability_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCreditDisability.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtFinanceAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFinanceAmt.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtPaymentAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaymentAmt.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtPaymentFinalAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaymentFinalAmt.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtTaxPercent_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxPercent.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtTaxCounty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxCounty.Enter
        txtAskingPrice.Focus()
    End Sub

    Private Sub txtSalesTaxAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalesTaxAmt.Enter
        txtAskingPrice.Focus()
    End Sub

    ''' <summary>
    ''' The vehicle detail boxes send focus on to txtVehicleMileOut, so only the mileage-out box on
    ''' the vehicle panel keeps focus when it is entered with the mouse or the Tab key.
    ''' </summary>
    Private Sub txtVehAskingPrice_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehAskingPrice.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehBodyStyle_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehBodyStyle.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehCost_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehCost.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehCylinders_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehCylinders.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehDateIn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehDateIn.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehDealPack_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehDealPack.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehDriveTrain_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehDriveTrain.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehEngine_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehEngine.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehExColor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehExColor.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehFueldType_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehFueldType.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehLicense_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehLicense.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehMake_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehMake.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehMileIn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehMileIn.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehModel_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehModel.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehMSRP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehMSRP.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehNewUsed_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehNewUsed.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehRegExpDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehRegExpDate.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehRetailBook_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehRetailBook.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehROTotal_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehROTotal.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehSource_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehSource.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehStateRegistered_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehStateRegistered.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehTotalCost_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehTotalCost.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehTrans_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehTrans.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehTrimColor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehTrimColor.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehVIN_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehVIN.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehWholeSalePrice_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehWholeSalePrice.Enter
        txtVehicleMileOut.Select()
    End Sub

    Private Sub txtVehYear_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehYear.Enter
        txtVehicleMileOut.Select()
    End Sub
#End Region

#Region "Official Fees Functions"

    ''' <summary>
    ''' A fresh csDealOfficialFees is created on every load, so no values from a previously shown
    ''' deal carry over. The record is fetched by lOffialFeeID, which must already be set from the
    ''' deal or from an insert.
    ''' </summary>
    Private Sub LoadOffFees()
        cOffialFees = New csDealOfficialFees
        cOffialFees.DealOfficeID = lOffialFeeID
        cOffialFees.SelectDealOffialFees()
        ' An empty ErrorReturn is the success signal for every data object in this form. On
        ' failure the labels keep their previous text and the message is shown instead.
        If cOffialFees.ErrorReturn = "" Then
            MoveOfficialFeesToForm()
        Else
            MessageBox.Show(cOffialFees.ErrorReturn)
        End If
        ' Resets the wait cursor in both branches. Callers may have set it before starting a long
        ' load.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Formats each Double from cOffialFees through CurrencyToZero for display. The labels are the
    ''' form-side copy that MoveFormToOfficialFees later parses back.
    ''' </summary>
    Public Sub MoveOfficialFeesToForm()
        With cOffialFees
            lblLicenseFee.Text = CurrencyToZero(.LicenseFee.ToString)
            lblRegistration.Text = CurrencyToZero(.RegistrationFee.ToString)
            lblTitleFee.Text = CurrencyToZero(.TitleFee.ToString)
            lblFilingFee.Text = CurrencyToZero(.FilingFee.ToString)
            lblTireWasteFee.Text = CurrencyToZero(.TireWasteFee.ToString)
            lblTotalOffFees.Text = CurrencyToZero(.FeeTotal.ToString)
            ' FeeTotal is written to both the breakdown label and the deal's txtOffialFees box, so
            ' the deal total always matches the breakdown shown.
            txtOffialFees.Text = CurrencyToZero(.FeeTotal.ToString)
        End With
    End Sub

    ''' <summary>
    ''' Reverses MoveOfficialFeesToForm by parsing the displayed labels with FieldToDouble.
    ''' WeightFee and SmogExemptFee are not read from the form, so they keep whatever values
    ''' cOffialFees already held.
    ''' </summary>
    Private Sub MoveFormToOfficialFees()
        With cOffialFees
            .LicenseFee = FieldToDouble(lblLicenseFee.Text)
            .RegistrationFee = FieldToDouble(lblRegistration.Text)
            .TitleFee = FieldToDouble(lblTitleFee.Text)
            .FilingFee = FieldToDouble(lblFilingFee.Text)
            .TireWasteFee = FieldToDouble(lblTireWasteFee.Text)
            .FeeTotal = FieldToDouble(lblTotalOffFees.Text)
        End With
    End Sub

    Public Sub CalcOffialFees()
        With cOffialFees
            ' Seven fees are summed, including WeightFee and SmogExemptFee, which have no label
            ' here. For example, license 50 + registration 30 + weight 0 + title 15 + filing 10 +
            ' tire waste 1.75 + smog exempt 0 gives FeeTotal 106.75. That value then appears in
            ' lblTotalOffFees and txtOffialFees.
            .FeeTotal = .LicenseFee + .RegistrationFee + .WeightFee + .TitleFee + .FilingFee + .TireWasteFee + .SmogExemptFee
        End With
        MoveOfficialFeesToForm()
    End Sub
#End Region

#Region "Seller Fees Functions"

    ''' <summary>
    ''' Builds a new csDealSellerFees and fetches it by lSellerFeeID. Unlike LoadOffFees, a failure
    ''' shows no message here: the labels are simply left as they were.
    ''' </summary>
    Public Sub LoadSellerFees()
        cSellerFees = New csDealSellerFees
        cSellerFees.DealSellerID = lSellerFeeID
        cSellerFees.SelectDealSellerFees()
        If cSellerFees.ErrorReturn = "" Then
            MoveSellerFeesToForm()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Parses the seller fee labels back into cSellerFees. The total comes from txtSellerFees, not
    ''' from a sum, so CalcSellerFees must run first if the parts have changed. SellerOther is not
    ''' read from the form.
    ''' </summary>
    Public Sub MoveFormToSellerFees()
        With cSellerFees
            .SmogCert = FieldToDouble(lblSmogCert.Text)
            .DealerSmog = FieldToDouble(lblDealerSmog.Text)
            .DocFee = FieldToDouble(lblDocFees.Text)
            .SellerTotal = FieldToDouble(txtSellerFees.Text)
        End With
    End Sub

    ''' <summary>
    ''' Shows each seller fee as currency. txtSellerFees carries the total into the deal's price
    ''' breakdown.
    ''' </summary>
    Public Sub MoveSellerFeesToForm()
        With cSellerFees
            lblSmogCert.Text = CurrencyToZero(.SmogCert.ToString)
            lblDealerSmog.Text = CurrencyToZero(.DealerSmog.ToString)
            lblDocFees.Text = CurrencyToZero(.DocFee.ToString)
            txtSellerFees.Text = CurrencyToZero(.SellerTotal.ToString)
        End With
    End Sub

    Public Sub CalcSellerFees()
        With cSellerFees
            ' Example: DocFee 80 + DealerSmog 50 + SmogCert 8.25 + SellerOther 0 gives SellerTotal
            ' 138.25. MoveSellerFeesToForm then shows it in txtSellerFees.
            .SellerTotal = .DocFee + .DealerSmog + .SmogCert + .SellerOther
        End With
        MoveSellerFeesToForm()
    End Sub
#End Region

#Region "Credit Life Function"

    ''' <summary>
    ''' Shows the credit life premium under the single or the joint label, depending on the coverage
    ''' type text. Disability amount and total premium are always shown.
    ''' </summary>
    Public Sub MoveCreditLifeToForm()
        With cCreditLife
            ' The match is on exact strings, so a DisType spelled differently falls to Case Else.
            ' For example, "Joint C/L and A/H 14 Day" puts DisCredit in lblJointLife and leaves
            ' lblSingleLife holding its earlier text. Case Else is the only branch that sets both
            ' labels, to "$0.00".
            Select Case .DisType.ToString
                Case "Single C/L Only", "Single C/L and A/H 30 Day", "Single C/L and A/H 14 Day", "Single C/L and A/H 7 Day"
                    lblSingleLife.Text = CurrencyToZero(.DisCredit.ToString)
                Case "Joint C/L Only", "Joint C/L and A/H 30 Day", "Joint C/L and A/H 14 Day", "Joint C/L and A/H 7 Day"
                    lblJointLife.Text = CurrencyToZero(.DisCredit.ToString)
                Case Else
                    lblSingleLife.Text = "$0.00"
                    lblJointLife.Text = "$0.00"
            End Select
            lblDisability.Text = CurrencyToZero(.DisAmt.ToString)
            lblTotalIns.Text = CurrencyToZero(.DisPremium.ToString)
        End With
    End Sub

    ''' <summary>
    ''' Fetches the credit life record by lCreditDisabilityID into a new object. On success it is
    ''' shown through MoveCreditLifeToForm; on failure the error text is shown. This method does not
    ''' reset the cursor.
    ''' </summary>
    Private Sub LoadCreditLife()
        cCreditLife = New csDealCreditLife
        cCreditLife.CreditDisabilityID = lCreditDisabilityID
        cCreditLife.SelectDealCreditLife()
        If cCreditLife.ErrorReturn = "" Then
            MoveCreditLifeToForm()
        Else
            MessageBox.Show(cCreditLife.ErrorReturn)
        End If
    End Sub

#End Region

#Region "GAP Insurance Functions"

    ''' <summary>
    ''' Only refreshes cGapIns from the database by lGapInsID; nothing is copied to the form here.
    ''' ErrorReturn is not inspected, so a failed select shows no message.
    ''' </summary>
    Private Sub LoadGapInsurance()
        cGapIns = New csDealGAPIns
        cGapIns.GapInsID = lGapInsID
        cGapIns.SelectDealGAPIns()
    End Sub

#End Region

#Region "Deal Management"

    ''' <summary>
    ''' Refreshes cVehIns by lInsuranceID with no copy to the form and no ErrorReturn check. The
    ''' object is later sent back as is by SaveDeal's update path.
    ''' </summary>
    Private Sub LoadVehicleInsurance()
        cVehIns = New csDealInsurance
        cVehIns.DealInsuranceID = lInsuranceID
        cVehIns.SelectDealInsurance()
    End Sub

    ''' <summary>
    ''' Creates a deal from scratch in a fixed order. Buyer first, then the main deal row to obtain
    ''' lDealID, then the optional co-buyer and every child record. Finally the main row is updated
    ''' with all the child IDs. Any step whose ErrorReturn is non-empty shows the message and stops
    ''' the sequence there.
    ''' </summary>
    Private Sub SaveNewDeal()
        Try
            ' Every data object is created if missing so the Insert calls below always have an
            ' instance. Objects already filled by earlier editing are kept, so their values are
            ' what gets inserted.
            If IsNothing(cDeal) Then cDeal = New csDealMain
            If IsNothing(cVeh) Then cVeh = New csVehicle
            If IsNothing(cBuyer) Then cBuyer = New csBuyer
            If IsNothing(cCoBuyer) Then cCoBuyer = New csBuyer
            If IsNothing(cOffialFees) Then cOffialFees = New csDealOfficialFees
            If IsNothing(cSellerFees) Then cSellerFees = New csDealSellerFees
            If IsNothing(cCreditLife) Then cCreditLife = New csDealCreditLife
            If IsNothing(cServiceContract1) Then cServiceContract1 = New csDealWarranties
            If IsNothing(cServiceContract2) Then cServiceContract2 = New csDealWarranties
            If IsNothing(cDealTrades) Then cDealTrades = New csDealTradeIns
            If IsNothing(cVehIns) Then cVehIns = New csDealInsurance
            If IsNothing(cGapIns) Then cGapIns = New csDealGAPIns

            'Check to see if we have the required information before we can add this new deal.
            If lVehID = 0 Then
                MessageBox.Show("In order to add this new deal you must first select a vehicle for this deal.", "Add new deal", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' Either an existing customer (lCustomerID nonzero) or both name boxes filled is
            ' required. With ID 0 and both names present, the buyer is inserted first and the new
            ' CustomerID is used for the deal. With ID 0 and a name missing, the save stops. A
            ' nonzero ID skips the insert entirely.
            If lCustomerID = 0 And tblBuyConFirst.Text <> "" And tblBuyConLast.Text <> "" Then
                MoveFormToCustomer()
                cBuyer.ErrorReturn = ""
                cBuyer.InsertCustomer()
                If cBuyer.ErrorReturn <> "" Then MessageBox.Show(cBuyer.ErrorReturn) : Exit Sub
                lCustomerID = cBuyer.CustomerID
            ElseIf lCustomerID = 0 Then
                MessageBox.Show("In order to add this new deal you must first enter the Buyers First and Last Name.", "Add new deal", MessageBoxButtons.OK)
                Exit Sub
            End If

            'throw new deal into DB
            ' Cleared, as the buyer's above, so that the check below reflects only this insert and
            ' not an earlier failed load or save.
            cDeal.ErrorReturn = ""
            cDeal.InsertDealMain()
            If cDeal.ErrorReturn <> "" Then MessageBox.Show(cDeal.ErrorReturn) : Exit Sub
            ' DealID is captured straight after the insert because the two service contracts below
            ' are tied to it through their DealID.
            lDealID = cDeal.DealID


            ' The co-buyer is optional: it is inserted only when no co-buyer ID exists yet and
            ' both names are given.
            If lCoCustomerID = 0 And txtCoBuyFirst.Text <> "" And txtCoBuyLast.Text <> "" Then
                MoveFormToCoCustomer()
                cCoBuyer.InsertCustomer()
                If cCoBuyer.ErrorReturn <> "" Then MessageBox.Show(cCoBuyer.ErrorReturn) : Exit Sub
                lCoCustomerID = cCoBuyer.CustomerID
            End If

            'Add new Official Fee Record to DB
            MoveFormToOfficialFees()
            ' The fee labels have just been parsed into cOffialFees, so the inserted row holds
            ' what the form shows. Its new DealOfficeID is kept for the main record's update at
            ' the end.
            cOffialFees.InsertDealOffialFees()
            If cOffialFees.ErrorReturn <> "" Then MessageBox.Show(cOffialFees.ErrorReturn) : Exit Sub
            lOffialFeeID = cOffialFees.DealOfficeID
            'Add new Gap Record to DB
            cGapIns.InsertDealGAPIns()
            If cGapIns.ErrorReturn <> "" Then MessageBox.Show(cGapIns.ErrorReturn) : Exit Sub
            lGapInsID = cGapIns.GapInsID
            'Add new Seller Record to DB
            cSellerFees.InsertDealSellerFees()
            If cSellerFees.ErrorReturn <> "" Then MessageBox.Show(cSellerFees.ErrorReturn) : Exit Sub
            lSellerFeeID = cSellerFees.DealSellerID
            'Add new Credit Life Record to DB
            cCreditLife.InsertDealCreditLife()
            If cCreditLife.ErrorReturn <> "" Then MessageBox.Show(cCreditLife.ErrorReturn) : Exit Sub
            lCreditDisabilityID = cCreditLife.CreditDisabilityID
            'Add new Service Contract 1 Record to DB
            cServiceContract1.DealID = lDealID
            ' InserDealWarranty is called on both service contract objects, each of which gets its
            ' own WarrantyID. Both are stored so the main record points at two separate rows.
            cServiceContract1.InserDealWarranty()
            If cServiceContract1.ErrorReturn <> "" Then MessageBox.Show(cServiceContract1.ErrorReturn) : Exit Sub
            lServiceCon1ID = cServiceContract1.WarrantyID
            'Add new Service Contract 2 Record to DB
            cServiceContract2.DealID = lDealID
            cServiceContract2.InserDealWarranty()
            If cServiceContract2.ErrorReturn <> "" Then MessageBox.Show(cServiceContract2.ErrorReturn) : Exit Sub
            lServiceCon2ID = cServiceContract2.WarrantyID
            'Add new Trade Ins Record to DB
            cDealTrades.DealID = DealID
            cDealTrades.InsertDealTradeIns()
            If cDealTrades.ErrorReturn <> "" Then MessageBox.Show(cDealTrades.ErrorReturn) : Exit Sub
            lTradeInID = cDealTrades.TradeInID
            'Add new Vehicle Insurence Record to DB
            cVehIns.InsertDealInsurance()
            If cVehIns.ErrorReturn <> "" Then MessageBox.Show(cVehIns.ErrorReturn) : Exit Sub
            lInsuranceID = cVehIns.DealInsuranceID
            'Load all the other screens that are part of a deal
            LoadOffFees()
            ' Reloads the new child records into fresh objects so the form shows the values as
            ' stored. These calls depend on the IDs captured just above.
            LoadSellerFees()
            LoadServiceContact1()
            LoadServiceContact2()
            LoadDealTradeIns()

            LoadVehicleInsurance()
            LoadGapInsurance()
            'Update all the IDs for related records in our main deal record now that they all have IDs
            MoveDealToObject()
            ' The main row was inserted before any child IDs existed, so MoveDealToObject copies
            ' them in and this update persists the links. Skipping it would leave the deal row
            ' without its child references.
            cDeal.UpdateDealMain()
            If cDeal.ErrorReturn <> "" Then MessageBox.Show(cDeal.ErrorReturn) : Exit Sub
            MessageBox.Show("Deal Added successfully to the system.")
        Catch ex As Exception
            ' Any exception in the sequence lands here. The cursor is reset and the VB Err
            ' description and number are shown.
            Cursor.Current = Cursors.Default
            MessageBox.Show(Err.Description & " " & Err.Number & " Load Deal")
        End Try

    End Sub

    ''' <summary>
    ''' Saves an existing or partly built deal. Customer, co-buyer and vehicle are saved only when
    ''' their names or ID are present. Each child is inserted when its ID is 0, keeping the new ID,
    ''' and updated otherwise. The main record is written last with the current IDs.
    ''' </summary>
    Public Sub SaveDeal()
        If IsNothing(cDeal) Then cDeal = New csDealMain
        ' Cleared up front so the final message reflects only this save's UpdateDealMain. The
        ' child inserts and updates are not checked for errors within this method.
        cDeal.ErrorReturn = ""
        'saving all deal information so that we know we will not lose any information from the database side of this program
        If tblBuyConFirst.Text <> "" And tblBuyConLast.Text <> "" Then
            SaveCustomer()
        End If
        If txtCoBuyFirst.Text <> "" And txtCoBuyLast.Text <> "" Then
            SaveCoCustomer()
        End If

        If lVehID <> 0 Then
            SaveVehicle()
        End If

        ' Insert-or-update pattern used for every child below. With lOffialFeeID 0 the totals are
        ' recalculated, the labels are read into the object and a row is inserted; the returned ID
        ' is then kept so the next save takes the update branch.
        If lOffialFeeID = 0 Then
            'Add new Official Fee Record to DB
            CalcOffialFees()
            MoveFormToOfficialFees()
            cOffialFees.InsertDealOffialFees()
            lOffialFeeID = cOffialFees.DealOfficeID
        Else
            ' The update branch sends cOffialFees without re-reading the labels. Any form changes
            ' must already have been moved into the object by other code.
            cOffialFees.UpdateDealOffialFees()
        End If

        ' Example: a deal loaded with GapInsID 0 inserts a GAP row here. If the row is given ID
        ' 57, lGapInsID becomes 57 and is written to the main record below, so the next SaveDeal
        ' updates row 57.
        If lGapInsID = 0 Then
            'Add new Gap Record to DB
            cGapIns.InsertDealGAPIns()
            lGapInsID = cGapIns.GapInsID
        Else
            cGapIns.UpdateDealGAPIns()
        End If

        ' Same as official fees: only the insert path recalculates SellerTotal and reads the
        ' labels before writing.
        If lSellerFeeID = 0 Then
            'Add new Seller Record to DB
            CalcSellerFees()
            MoveFormToSellerFees()
            cSellerFees.InsertDealSellerFees()
            lSellerFeeID = cSellerFees.DealSellerID
        Else
            cSellerFees.UpdateDealSellerFees()
        End If

        If lCreditDisabilityID = 0 Then
            'Add new Credit Life Record to DB
            cCreditLife.InsertDealCreditLife()
            lCreditDisabilityID = cCreditLife.CreditDisabilityID
        Else
            cCreditLife.UpdateDealCreditLife()
        End If

        If lServiceCon1ID = 0 Then
            'Add new Service Contract 1 Record to DB
            cServiceContract1.InserDealWarranty()
            lServiceCon1ID = cServiceContract1.WarrantyID
        Else
            cServiceContract1.UpdateDealWarranty()
        End If

        If lServiceCon2ID = 0 Then
            'Add new Service Contract 2 Record to DB
            cServiceContract2.InserDealWarranty()
            lServiceCon2ID = cServiceContract2.WarrantyID
        Else
            cServiceContract2.UpdateDealWarranty()
        End If

        If lTradeInID = 0 Then
            'Add new Trade Ins Record to DB
            cDealTrades.InsertDealTradeIns()
            lTradeInID = cDealTrades.TradeInID
        Else
            cDealTrades.UpdateDealTradeIns()
        End If

        If lInsuranceID = 0 Then
            'Add new Vehicle Insurence Record to DB
            cVehIns.InsertDealInsurance()
            lInsuranceID = cVehIns.DealInsuranceID
        Else
            cVehIns.UpdateDealInsurance()
        End If

        MoveDealToObject()
        cDeal.UpdateDealMain()
        ' Only the main record's result is reported. A success message here does not by itself
        ' show that each child save succeeded.
        If cDeal.ErrorReturn = "" Then
            MessageBox.Show("Deal Information Update Complete")
        Else
            MessageBox.Show(cDeal.ErrorReturn.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Copies the loaded main record onto the form. The related IDs are set first because LoadDeal
    ''' tests them right after this call to decide which child records to fetch.
    ''' </summary>
    Public Sub MoveDealToForm()
        With cDeal
            lVehID = .VehID
            lTrade1VehID = .Trade1VehID
            lTrade2VehID = .Trade2VehID
            lCustomerID = .CustomerID
            lCoCustomerID = .CoCustomerID
            lOffialFeeID = .OffialFeeID
            lInsuranceID = .InsuranceID
            lOffialFeeID = .OffialFeeID
            lLenderID = .LenderID
            lSourceID = .SourceID
            lSellerFeeID = .SellerFeeID
            lServiceCon1ID = .ServiceCon1ID
            lServiceCon2ID = .ServiceCon2ID
            lCreditDisabilityID = .CreditDisabilityID
            lTradeInID = .TradeInID
            lGapInsID = .GapInsID

            ' Amounts that are stored directly go into value-based inputs through .Value. Amounts
            ' computed from child records go into text boxes formatted with CurrencyToZero, and
            ' rates use FieldToPercent.
            txtDealType.Text = .DealType.ToString
            lblDealStatus.Text = .DealStatus.ToString
            dtSalesDate.Value = .SalesDate
            txtTaxPercent.Text = FieldToPercent(.TaxRate.ToString)
            txtTaxCounty.Text = .TaxCounty.ToString
            txtSalesTaxAmt.Text = CurrencyToZero(.TTax.ToString)
            txtLienHolder.Text = .LienHolder.ToString
            txtToWhom.Text = .ToWhom.ToString
            txtRefference.Text = .Refference.ToString
            txtAskingPrice.Value = .TAskingPrice
            txtCashDown.Value = .TCashDown
            txtMFRRebate.Value = .TMFRRebates
            txtMisc.Value = .TMisc
            txtAccessories.Text = CurrencyToZero(.TAssessories.ToString)
            txtDeferredDown.Text = CurrencyToZero(.TDefeeredDown.ToString)
            txtTradeIns.Text = CurrencyToZero(.TTradeIns.ToString)
            txtPayOff.Text = CurrencyToZero(.TPayOff.ToString)
            txtNetTrade.Text = CurrencyToZero(.TNetTrade.ToString)
            txtPaidOther.Value = .TPaidOther.ToString
            txtGAPInsAmount.Text = CurrencyToZero(.TGAPIns.ToString)
            txtOffialFees.Text = CurrencyToZero(.TOfficiaFees.ToString)
            txtSellerFees.Text = CurrencyToZero(.TSellerFees.ToString)
            txtServiceContract1.Text = CurrencyToZero(.TServiceCon1.ToString)
            txtServiceContract2.Text = CurrencyToZero(.TServiceCon2.ToString)
            txtVehicleInsurance.Text = CurrencyToZero(.TVehIns.ToString)
            txtCreditDisability.Text = CurrencyToZero(.TCreditDisability.ToString)
            txtDealAPR.Text = FieldToPercent(.LoanIntRate.ToString)
            txtDealAddOn.Text = .LoanAddOnRate.ToString
            ucLoanFrequincy.Text = .LoanFreq.ToString
            ucLoanTerm.Text = .LoanTerm.ToString
            ' The "payments of" label mirrors the loan term, so a term of 48 shows 48 there as
            ' well.
            lblPaymentsOf.Text = .LoanTerm.ToString
            txtPaymentAmt.Text = .PaymentAmount.ToString
            txtPaymentFinalAmt.Text = .LastPaymentAmount.ToString
            dtFirstDue.Value = .LoanFirstDueDate
        End With
    End Sub

    ''' <summary>
    ''' Inverse of MoveDealToForm: it gathers every related ID and displayed amount into cDeal,
    ''' ready for InsertDealMain or UpdateDealMain. Text amounts are parsed with FieldToDouble, so
    ''' formatted currency such as "$1,250.00" is turned back into a number.
    ''' </summary>
    Private Sub MoveDealToObject()
        With cDeal
            ' DealID comes from lDealID, which is 0 for a deal never inserted and the assigned ID
            ' afterwards.
            .DealID = lDealID
            .VehID = lVehID
            .Trade1VehID = lTrade1VehID
            .Trade2VehID = lTrade2VehID
            .CustomerID = lCustomerID
            .CoCustomerID = lCoCustomerID
            .OffialFeeID = lOffialFeeID
            .InsuranceID = lInsuranceID
            .OffialFeeID = lOffialFeeID
            .LenderID = lLenderID
            .SourceID = lSourceID
            .SellerFeeID = lSellerFeeID
            .ServiceCon1ID = lServiceCon1ID
            .ServiceCon2ID = lServiceCon2ID
            .CreditDisabilityID = lCreditDisabilityID
            .TradeInID = lTradeInID
            .GapInsID = lGapInsID

            .DealType = txtDealType.Text
            .DealStatus = lblDealStatus.Text
            .SalesDate = dtSalesDate.Value
            .TaxRate = FieldToDouble(txtTaxPercent.Text)
            .TaxCounty = txtTaxCounty.Text
            .TTax = FieldToDouble(txtSalesTaxAmt.Text)
            .LienHolder = txtLienHolder.Text
            .ToWhom = txtToWhom.Text
            .Refference = txtRefference.Text
            .TAskingPrice = FieldToDouble(txtAskingPrice.Value)
            .TCashDown = FieldToDouble(txtCashDown.Value)
            .TMFRRebates = FieldToDouble(txtMFRRebate.Value)
            .TMisc = FieldToDouble(txtMisc.Value)
            .TAssessories = FieldToDouble(txtAccessories.Text)
            .TDefeeredDown = FieldToDouble(txtDeferredDown.Text)
            .TTradeIns = FieldToDouble(txtTradeIns.Text)
            .TPayOff = FieldToDouble(txtPayOff.Text)
            .TNetTrade = FieldToDouble(txtNetTrade.Text)
            .TPaidOther = FieldToDouble(txtPaidOther.Value)
            .TGAPIns = FieldToDouble(txtGAPInsAmount.Text)
            .TOfficiaFees = FieldToDouble(txtOffialFees.Text)
            .TSellerFees = FieldToDouble(txtSellerFees.Text)
            .TServiceCon1 = FieldToDouble(txtServiceContract1.Text)
            .TServiceCon2 = FieldToDouble(txtServiceContract2.Text)
            .TVehIns = FieldToDouble(txtVehicleInsurance.Text)
            .TCreditDisability = FieldToDouble(txtCreditDisability.Text)
            ' The three loan totals are read from labels that MoveDealToForm never fills. They
            ' hold whatever the loan calculation last displayed.
            .TotalAmtFinanced = FieldToDouble(lblAmtFinianced.Text)
            .TotalFinanceCharge = FieldToDouble(lblFinCharge.Text)
            .TotalofPayments = FieldToDouble(lblTotalPayments.Text)
            .LoanIntRate = FieldToDouble(txtDealAPR.Text)
            .LoanAddOnRate = FieldToDouble(txtDealAddOn.Text)
            ' Frequency and term are stored as the text shown in their controls, for example
            ' "Monthly" and "48".
            .LoanFreq = ucLoanFrequincy.Text
            .LoanTerm = ucLoanTerm.Text
            .PaymentAmount = FieldToDouble(txtPaymentAmt.Text)
            .LastPaymentAmount = FieldToDouble(txtPaymentFinalAmt.Text)
            .LoanFirstDueDate = dtFirstDue.Value
        End With
    End Sub

    ''' <summary>
    ''' Opens deal iDeal on the form. NewDeal(False) runs first, and cDeal is used right after
    ''' without a Nothing check, so that call is relied on to leave cDeal set. Then the main record
    ''' is fetched, shown and its children loaded.
    ''' </summary>
    Public Sub LoadDeal(ByVal iDeal As Integer)
        NewDeal(False)
        Try
            lDealID = iDeal
            cDeal.DealID = CType(iDeal, Long)
            cDeal.SelectDealMain()
            If cDeal.ErrorReturn = "" Then
                With cDeal
                    MoveDealToForm()
                    ' A zero ID means no related row exists, so its load is skipped. The form then
                    ' keeps whatever NewDeal left for that section.
                    If lCreditDisabilityID <> 0 Then LoadCreditLife()
                    If lVehID <> 0 Then LoadVehicle()
                    If lCustomerID <> 0 Then LoadCustomer()
                    If lCoCustomerID <> 0 Then LoadCoCustomer()
                    If lSellerFeeID <> 0 Then LoadSellerFees()
                    If lOffialFeeID <> 0 Then LoadOffFees()
                    If lLenderID <> 0 Then GetLender()
                    If lSourceID <> 0 Then GetSource()
                    If lServiceCon1ID <> 0 Then LoadServiceContact1()
                    If lServiceCon2ID <> 0 Then LoadServiceContact2()
                    If lTradeInID <> 0 Then LoadDealTradeIns()
                    If lInsuranceID <> 0 Then LoadVehicleInsurance()
                    If lGapInsID <> 0 Then LoadGapInsurance()
                    ' The stock number and buyer name come from objects and boxes filled by the
                    ' loads above. They build the panel header and the vehicle information box
                    ' shown on the deal page.
                    lblDealDetailsStock.Text = "Stock Number: " & cVeh.StockNumber.ToString
                    lblDealDetailsBuyer.Text = "Buyer: " & tblBuyConFirst.Text & " " & tblBuyConLast.Text
                    npDeal.HeaderText = "Add / Edit Deal For " & lblDealDetailsStock.Text & " " & lblDealDetailsBuyer.Text
                    txtVehicleInformation.Text = lblDealDetailsStock.Text & " " & lblDealDetailsBuyer.Text
                End With
            Else
                ' On failure lDealID is reset, so the form is not left pointing at the deal that
                ' could not be read.
                lDealID = 0
                MessageBox.Show(cDeal.ErrorReturn)
            End If
            ' Runs whether or not the select succeeded: tax is recomputed, the loan term defaults
            ' to 48 and the frequency to Monthly only when blank, and the amount financed is
            ' copied across before DealDetails and CalcLoan refresh the figures.
            txtSalesTaxAmt.Text = CalcTax()
            If ucLoanTerm.Text = "" Then ucLoanTerm.Text = "48"
            If ucLoanFrequincy.Text = "" Then ucLoanFrequincy.Text = "Monthly"
            txtFinanceAmt.Text = lblAmtFinianced.Text
            DealDetails()
            CalcLoan()
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(Err.Description & " " & Err.Number & " Load Deal")
        End Try
        ' Resets the cursor on normal completion. The Catch block resets it on the exception path
        ' as well.
        Cursor.Current = Cursors.Default
    End Sub

#End Region

End Class
