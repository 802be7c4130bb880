''' <summary>
''' Deals › New Deal (frmDeals.GlobalForm, NewDeal) and Pending / Completed Deals (frmDealSearch):
''' the dialogs answered as they show, and the deal read back from the database.
''' </summary>
<Collection("TorvoDex")>
Public Class DealTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the ID of the vehicle inserted in the constructor. It is set per test instance and
    ''' used wherever a deal loads its vehicle by ID.
    ''' </summary>
    Private lVehID As Long

    Public Sub New()
        FreshDatabase()
        ' System Setup › System Defaults, which a new deal takes its defaults from.
        Dim sys As New CalvaLia.csSystemSettings
        ' These fee defaults feed later expected numbers: registration 50 and title 15 in the
        ' official fees test, and document 75 plus dealer smog 20 (a seller total of 95) in the
        ' seller fees test. The taxed base is 9,000 + 75 + 20 = 9,095.
        sys.LicenseFeePercent = 1
        sys.RegistrationFee = 50
        sys.VehicleTitleFee = 15
        sys.DocumentFee = 75
        sys.DealerSmogFee = 20
        sys.PayPeriodDefault = "Monthly"
        sys.LoanTermDefault = 48
        sys.FirstDueInDefault = 30
        sys.DealTypeDefault = "Retail Finance"
        sys.InterestRateDefault = 12
        ' The settings are written before any deal is created, since a new deal takes its defaults
        ' from them.
        sys.UpdateSystemSettings()
        Dim v As New CalvaLia.csVehicle
        v.StockNumber = "S100"
        v.VinNumber = "1FAFP34N55W100001"
        v.VehicleYear = "2005"
        v.Make = "Ford"
        v.Model = "Focus"
        ' The asking price of 9,000 is what TAskingPrice is expected to hold, and it is the
        ' vehicle part of the 9,095 tax base.
        v.AskingPrice = 9000
        v.InsertVehicle()
        ' VehicleID is read only after InsertVehicle, so the value kept is the one the insert left
        ' on v.
        lVehID = v.VehicleID
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' frmDeals.GlobalForm is shared by every test, so each test instance closes it on the way
        ' out.
        frmDeals.GlobalForm.Close()
    End Sub

    ''' <summary>Deals › New Deal, as frmMain opens it.</summary>
    Private Function NewDeal() As frmDeals
        Dim f As frmDeals = frmDeals.GlobalForm
        f.Show()
        ' DealID is cleared before NewDeal, so the first save reports "Deal Added successfully"; a
        ' later save of the same deal reports "Deal Information Update Complete" instead.
        f.DealID = 0
        f.NewDeal(True)
        Return f
    End Function

    ''' <summary>
    ''' A saved deal for buyer Ann Lee and the test vehicle, picked in the vehicle search or as the
    ''' search's pick does it.
    ''' </summary>
    Private Function SavedDeal(Optional ByVal search As Boolean = False) As frmDeals
        ' f is declared outside the lambda so that the action run by Answer can assign it and the
        ' rest of the method can use it.
        Dim f As frmDeals = Nothing
        Answer(Sub()
                   f = NewDeal()
                   f.tblBuyConFirst.Text = "Ann"
                   f.tblBuyConLast.Text = "Lee"
                   f.tblBuyCurCity.Text = "Fresno"
                   ' Without search, the vehicle is set by ID and loaded directly. That gives the
                   ' same screen the search's pick gives, and both paths are checked by the
                   ' stock-number assert below.
                   If Not search Then
                       f.VehID = lVehID
                       f.LoadVehicle()
                   End If
               End Sub)
        If search Then
            Answer(Of frmSDealVehicle)(Sub() Click(f, "cmdSelectVehicle"),
                Sub(s)
                    ' The search is by stock number "S100", and cmdOK runs it. Rows(0) assumes the
                    ' search found the one vehicle inserted in the constructor.
                    s.uosSearchBy.Value = "StockNumber"
                    s.txtSearchText.Text = "S100"
                    Click(s, "cmdOK")
                    s.lvResults.Rows(0).Selected = True
                    Raise(s.lvResults, "OnDoubleClick")
                End Sub)
        End If
        Assert.Equal("S100", f.txtStockNumber.Text)
        ' The save's message texts, as Answer returns them, are joined with "|" so one Contains
        ' can check for the added message.
        Assert.Contains("Deal Added successfully to the system.", String.Join("|", Answer(Sub() Click(f, "cmdSave"))))
        ' The Payment button works the deal figures out again.
        Answer(Sub() Click(f, "cmdPayment"))
        Return f
    End Function

    ''' <summary>Opens a dialog from its deal button and hands it to onShown.</summary>
    Private Sub Dialog(Of T As Form)(ByVal f As frmDeals, ByVal button As String, ByVal onShown As Action(Of T))
        ' Answer(Of T) opens the dialog by clicking the named deal button and passes the shown
        ' form to onShown.
        Answer(Of T)(Sub() Click(f, button), onShown)
    End Sub

    ''' <summary>Saves the deal, then opens it again the way the deal search does.</summary>
    Private Sub SaveAndReopen(ByVal f As frmDeals)
        ' The update message is required here, so this helper is only for deals that were saved
        ' before, as SavedDeal's are.
        Assert.Contains("Deal Information Update Complete", String.Join("|", Answer(Sub() Click(f, "cmdSave"))))
        ' LoadDeal reads the deal back, so the asserts after this call check what returned from
        ' the database, not what the screen still held.
        Answer(Sub() f.LoadDeal(CInt(f.DealID)))
    End Sub

    Private Function Cur(ByVal form As Object, ByVal name As String) As UltraCurrencyEditor
        Return [Get](Of UltraCurrencyEditor)(form, name)
    End Function

    Private Function Deal(ByVal column As String) As Double
        ' Rows(0) with no WHERE clause is correct only while tblDealMain holds one deal. The
        ' column name is concatenated into the SQL, so callers pass fixed names.
        Return CDbl(Query("SELECT " & column & " FROM tblDealMain").Rows(0)(0))
    End Function

    <Fact>
    Public Sub NewDealIsSavedWithBuyerAndVehicleAndOpensFromSearch()
        Dim f As frmDeals = SavedDeal(True)
        Dim dt As DataTable = Query("SELECT DealID, VehID, CustomerID, DealStatus, TAskingPrice FROM tblDealMain")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(lVehID, CLng(dt.Rows(0)("VehID")))
        Assert.Equal("Pending", dt.Rows(0)("DealStatus").ToString)
        Assert.Equal(9000.0, CDbl(dt.Rows(0)("TAskingPrice")))
        Assert.Equal("Lee", Query("SELECT ContactLastName FROM tblCustomers WHERE CustomerID = " & CLng(dt.Rows(0)("CustomerID"))).Rows(0)(0).ToString)
        f.Close()

        ' Deals › Completed Deals does not list it; the search is closed from its window box.
        Dim d As frmDeals = frmDeals.GlobalForm
        ' f also came from frmDeals.GlobalForm and was just closed, so the global form is fetched
        ' again and shown.
        d.Show()
        Answer(Of frmDealSearch)(
            Sub()
                ' The list is filled before ShowDialog starts the modal loop, so the callback sees
                ' the rows as soon as the search shows.
                frmDealSearch.GlobalForm.CompletedDeals()
                frmDealSearch.GlobalForm.ShowDialog()
            End Sub,
            Sub(s) Assert.Equal(0, s.lvResults.Rows.Count))

        ' Deals › Pending Deals lists it; a double-click opens it in the deals window.
        Answer(Of frmDealSearch)(
            Sub()
                frmDealSearch.GlobalForm.PendingDeals()
                frmDealSearch.GlobalForm.ShowDialog()
            End Sub,
            Sub(s)
                Assert.Equal(1, s.lvResults.Rows.Count)
                ' Cell 2 holds the buyer's first and last names joined by a space.
                Assert.Equal("Ann Lee", s.lvResults.Rows(0).Cells(2).Text)
                s.lvResults.Rows(0).Selected = True
                Raise(s.lvResults, "OnDoubleClick")
            End Sub)
        Assert.Equal(CLng(dt.Rows(0)("DealID")), d.DealID)
        Assert.Equal("Ann", d.tblBuyConFirst.Text)
        Assert.Equal("Fresno", d.tblBuyCurCity.Text)
        Assert.Equal("S100", d.txtStockNumber.Text)
        Assert.Equal("Ford", d.txtVehMake.Text)

        ' Delete Deal empties the screen; the next deal's Save adds it anew.
        CustomerTests.AnswerWith(DialogResult.Yes, Sub() Click(d, "cmdDelete"))
        ' Once Delete has emptied the screen, a new buyer and the same vehicle are entered. The
        ' save then reports "Added", not "Update", since the cleared screen no longer holds a deal
        ' ID.
        d.tblBuyConFirst.Text = "Bo" : d.tblBuyConLast.Text = "Ray" : d.VehID = lVehID : Answer(Sub() d.LoadVehicle())
        Assert.Contains("Deal Added successfully to the system.", String.Join("|", Answer(Sub() Click(d, "cmdSave"))))
    End Sub

    <Fact>
    Public Sub OfficialFeesDialogChangesFeesAndTotals()
        Dim f As frmDeals = SavedDeal()
        ' The total cost is captured before the dialog, so the checks below compare only the
        ' change the dialog makes.
        Dim cost As Double = FieldToDouble(f.lblTotalCost.Text)
        Dialog(Of frmSOffialFees)(f, "cmdOffialFees",
            Sub(d)
                Assert.Equal(50.0, CDbl(d.txtRegistrationFee.Value))
                Assert.Equal(15.0, CDbl(d.txtTitleFee.Value))
                d.txtFilingFee.Value = 25
                Click(d, "cmdOK")
            End Sub)
        ' Registration 50 + title 15 + filing 25, in place of the vehicle's fees alone.
        Assert.Equal("$90.00", f.txtOffialFees.Text)
        Assert.Equal(cost + 90, FieldToDouble(f.lblTotalCost.Text))
        SaveAndReopen(f)
        ' The fee tables are read without a filter; each holds the single row that this test's
        ' deal wrote.
        Assert.Equal(25.0, CDbl(Query("SELECT FilingFee FROM tblDealOffialFees").Rows(0)(0)))
        Assert.Equal(90.0, Deal("TOfficiaFees"))
        Assert.Equal("$90.00", f.txtOffialFees.Text)
    End Sub

    <Fact>
    Public Sub SellerFeesDialogChangesFeesAndTotals()
        Dim f As frmDeals = SavedDeal()
        Dim cost As Double = FieldToDouble(f.lblTotalCost.Text)
        Dialog(Of frmSSellerFees)(f, "cmdSellerFees",
            Sub(d)
                Assert.Equal(75.0, CDbl(d.txtDocFee.Value))
                ' 95 is the document fee 75 plus the dealer smog fee 20 taken from the defaults.
                Assert.Equal(95.0, CDbl(d.txtSellerTotal.Value))
                ' Adding a smog certificate of 10 makes the seller total 105, yet the total cost
                ' rises by only 10, because the earlier 95 was already counted.
                d.txtSmogCert.Value = 10
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal("$105.00", f.txtSellerFees.Text)
        Assert.Equal(cost + 10, FieldToDouble(f.lblTotalCost.Text))
        SaveAndReopen(f)
        Assert.Equal(105.0, CDbl(Query("SELECT SellerTotal FROM tblDealSellerFees").Rows(0)(0)))
        Assert.Equal(105.0, Deal("TSellerFees"))
        Assert.Equal("$10.00", f.lblSmogCert.Text)
    End Sub

    <Fact>
    Public Sub VehicleInsuranceDialogChangesPremiumAndTotals()
        Dim f As frmDeals = SavedDeal()
        Dim cost As Double = FieldToDouble(f.lblTotalCost.Text)
        Dialog(Of frmSVehicleInsurance)(f, "cmdVehicleInsurance",
            Sub(d)
                d.txtTermCollision.Value = 6
                d.txtPremiumCollision.Value = 300
                ' Premiums of 300 for collision and 50 for medical give the 350 total that is
                ' expected on the deal.
                d.txtPremiumMedical.Value = 50
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal("$350.00", f.txtVehicleInsurance.Text)
        Assert.Equal(cost + 350, FieldToDouble(f.lblTotalCost.Text))
        SaveAndReopen(f)
        Assert.Equal(350.0, CDbl(Query("SELECT PremiumTotal FROM tblDealInsurance").Rows(0)(0)))
        Assert.Equal(350.0, Deal("TVehIns"))
        ' The dialog is opened again after the reload to see the term and premium read back.
        ' Cancel closes it without changing the deal.
        Dialog(Of frmSVehicleInsurance)(f, "cmdVehicleInsurance",
            Sub(d)
                Assert.Equal(6, CInt(d.txtTermCollision.Value))
                Assert.Equal(300.0, CDbl(d.txtPremiumCollision.Value))
                Click(d, "cmdCancel")
            End Sub)
    End Sub

    <Fact>
    Public Sub GapInsuranceDialogChangesAmountAndTotals()
        ' The company is inserted before the deal is built, so the GAP company list contains "Safe
        ' Co" for PickRow.
        Dim ins As New CalvaLia.csListInsCompanies
        ins.CompanyName = "Safe Co"
        ins.InsertListInsCompanies()
        Dim f As frmDeals = SavedDeal()
        Dim cost As Double = FieldToDouble(f.lblTotalCost.Text)
        Dialog(Of frmSGapInsurance)(f, "cmdGapInsurance",
            Sub(d)
                PickRow(d.ucGAPCompany, "Safe Co")
                d.txtGAPAmount.Value = 400
                d.txtGAPTerms.Value = 36
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal("$400.00", f.txtGAPInsAmount.Text)
        Assert.Equal(cost + 400, FieldToDouble(f.lblTotalCost.Text))
        SaveAndReopen(f)
        Assert.Equal("Safe Co", Query("SELECT DealGAPCompany FROM tblDealGAPIns").Rows(0)(0).ToString)
        Assert.Equal(400.0, Deal("TGAPIns"))
        Dialog(Of frmSGapInsurance)(f, "cmdGapInsurance",
            Sub(d)
                Assert.Equal("Safe Co", d.ucGAPCompany.Text)
                Assert.Equal(36, CInt(d.txtGAPTerms.Value))
                Click(d, "cmdCancel")
            End Sub)
    End Sub

    <Fact>
    Public Sub ServiceContractDialogTakesProviderTermsAndTotals()
        Dim w As New CalvaLia.csListWarranty
        w.CompanyName = "Drive Safe"
        w.ContractNumber = "DS-1"
        w.ContractTerm = 24
        w.ContractMiles = 24000
        w.ContractCost = 600
        w.ContractPrice = 1200
        w.InsertListWarranty()
        Dim f As frmDeals = SavedDeal()
        Dialog(Of frmDealWarranties)(f, "cmdServiceContract2",
            Sub(d)
                PickRow(d.ucProvider, "Drive Safe")
                ' Picking the provider fills the price from the listed ContractPrice of 1,200, not
                ' from ContractCost.
                Assert.Equal(1200.0, CDbl(d.txtContractPrice.Value))
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal("$1,200.00", f.txtServiceContract2.Text)
        Assert.Equal("$1,200.00", f.lblServiceContracts.Text)
        SaveAndReopen(f)
        ' The row is found through ServiceCon2ID. WarrantyNum is expected to be 2 for the contract
        ' entered through cmdServiceContract2.
        Dim r As DataRow = Query("SELECT Provider, ContractTerm, WarrantyNum FROM tblDealWarranties WHERE WarrantyID = " & f.ServiceCon2ID).Rows(0)
        Assert.Equal("Drive Safe", r(0).ToString)
        Assert.Equal(24, CInt(r(1)))
        Assert.Equal(2, CInt(r(2)))
        Assert.Equal(1200.0, Deal("TServiceCon2"))
        Dialog(Of frmDealWarranties)(f, "cmdServiceContract2",
            Sub(d)
                ' The policy number and miles come back as the listed contract's "DS-1" and
                ' 24,000.
                Assert.Equal("DS-1", d.txtPolicyNumber.Text)
                Assert.Equal(24000, CInt(d.txtContractMiles.Value))
                Click(d, "cmdCancel")
            End Sub)
    End Sub
    <Fact>
    Public Sub TradeInsDialogSetsNetTrade()
        Dim f As frmDeals = SavedDeal()
        Dialog(Of frmSDealTradeIns)(f, "cmdTransIns",
            Sub(d)
                Cur(d, "txtTradeAllow1").Value = 5000
                ' An allowance of 5,000 minus a payoff of 2,000 gives the net trade of 3,000 that
                ' is expected on both labels and in TNetTrade.
                Cur(d, "txtPayOff1").Value = 2000
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal("$3,000.00", f.txtNetTrade.Text)
        Assert.Equal("$3,000.00", f.lblNetTrades.Text)
        SaveAndReopen(f)
        Assert.Equal(5000.0, CDbl(Query("SELECT TrdAllowance1 FROM tblDealTradeIns").Rows(0)(0)))
        Assert.Equal(3000.0, Deal("TNetTrade"))
    End Sub

    <Fact>
    Public Sub DealTypeWholesaleDropsTaxRate()
        Dim f As frmDeals = SavedDeal()
        ' A non-zero rate is set first, so the "0.000%" afterwards shows that choosing Wholesale
        ' cleared it.
        f.txtTaxPercent.Text = "7.25%"
        Dialog(Of frmSDealType)(f, "cmdDealType",
            Sub(d)
                d.osSDealType.Value = "Wholesale"
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal("Wholesale", f.txtDealType.Text)
        Assert.Equal("0.000%", f.txtTaxPercent.Text)
        SaveAndReopen(f)
        Assert.Equal("Wholesale", Query("SELECT DealType FROM tblDealMain").Rows(0)(0).ToString)
    End Sub

    <Fact>
    Public Sub TaxDialogPicksCountyRate()
        Dim c As New CalvaLia.csDropCounties
        c.CountyName = "Fresno"
        ' The county rate is stored as the text "7.5", and the deal shows it as "7.5%".
        c.CountyTaxRate = "7.5"
        c.InsertDropCounties()
        Dim f As frmDeals = SavedDeal()
        Dialog(Of frmSDealTax)(f, "cmdTaxRates",
            Sub(d)
                ' Row 0 is Fresno, the only county inserted.
                d.lvResults.Rows(0).Selected = True
                Raise(d.lvResults, "OnDoubleClick")
            End Sub)
        Assert.Equal("Fresno", f.txtTaxCounty.Text)
        Assert.Equal("7.5%", f.txtTaxPercent.Text)
        ' Taxed at the picked rate at once: vehicle 9,000 + doc fee 75 + dealer smog 20.
        Assert.Equal(Format(9095 * 0.075, "Currency"), f.txtSalesTaxAmt.Text)
        SaveAndReopen(f)
        Assert.Equal(7.5, Deal("TaxRate"))
        ' 9,095 × 0.075 = 682.125, which Format renders in the current culture's currency style,
        ' the same way the form's text is expected to be written.
        Assert.Equal(Format(9095 * 0.075, "Currency"), f.txtSalesTaxAmt.Text)
    End Sub

    <Fact>
    Public Sub CreditLifeDialogSetsPremium()
        Dim f As frmDeals = SavedDeal()
        Dialog(Of frmSDealLifeDisability)(f, "cmdCeditDisability",
            Sub(d)
                ' With "Single C/L Only", a credit of 200 plus an amount of 100 gives the 300
                ' premium, while lblSingleLife shows only the 200.
                d.ucSelectType.Text = "Single C/L Only"
                Cur(d, "txtDisCredit").Value = 200
                Dim amount As UltraCurrencyEditor = Cur(d, "txtDisAmount")
                amount.Value = 100
                ' LostFocus is raised after the amount is set, so whatever the control runs on
                ' leaving it runs before OK is clicked.
                Raise(amount, "OnLostFocus")
                Click(d, "cmdOK")
            End Sub)
        Assert.Equal(300.0, FieldToDouble(f.txtCreditDisability.Text))
        Assert.Equal("$200.00", f.lblSingleLife.Text)
        SaveAndReopen(f)
        Assert.Equal(300.0, CDbl(Query("SELECT DisPremium FROM tblDealCreditLife").Rows(0)(0)))
        Assert.Equal(300.0, Deal("TCreditDisability"))
    End Sub

    <Fact>
    Public Sub AccessoriesDialogAddsTaxedItem()
        Dim f As frmDeals = SavedDeal()
        Dialog(Of frmSDealAccessories)(f, "cmdAccessories",
            Sub(d)
                d.cboDescription.Text = "Tint"
                Cur(d, "txtItemCost").Value = 100
                Cur(d, "txtItemRetail").Value = 250
                d.cboItemTaxable.Text = "Yes"
                ' OK adds the item to the dialog's list and keeps the dialog open. Cancel then
                ' closes it, and the retail price of 250, not the cost of 100, reaches the deal.
                Click(d, "cmdOK")
                Assert.Equal(1, d.lvAccessories.Rows.Count)
                Click(d, "cmdCancel")
            End Sub)
        Assert.Equal("$250.00", f.txtAccessories.Text)
        Assert.Equal("$250.00", f.lblVehicleAccossories.Text)
        SaveAndReopen(f)
        Assert.Equal(250.0, Deal("TAssessories"))
    End Sub

    <Fact>
    Public Sub DeferredDownDialogAddsPayment()
        Dim f As frmDeals = SavedDeal()
        Dialog(Of frmSDealDefferedDown)(f, "cmdDeferredDown",
            Sub(d)
                d.txtInDays.Value = 30
                Cur(d, "txtDefAmt").Value = 500
                ' As with accessories, OK adds the 500 payment to the list and Cancel closes the
                ' dialog, which keeps the added payment.
                Click(d, "cmdOK")
                Assert.Equal(1, d.lvDeffered.Rows.Count)
                Click(d, "cmdCancel")
            End Sub)
        Assert.Equal("$500.00", f.txtDeferredDown.Text)
        Assert.Equal("$500.00", f.lblTotDeffered.Text)
        SaveAndReopen(f)
        Assert.Equal(500.0, Deal("TDefeeredDown"))
    End Sub

    ''' <summary>
    ''' A deal that cannot be read, or a buyer that cannot be stored, is told as an error: the
    ''' screen does not keep the unread deal's ID, no deal is said to be added, and the save
    ''' goes through once the fault is gone.
    ''' </summary>
    <Fact>
    Public Sub DealReadAndSaveErrorsAreTold()
        Dim f As frmDeals = SavedDeal()
        Dim id As Long = f.DealID
        ' Renaming the table makes LoadDeal's read fail; a non-empty result from Answer means an
        ' error was shown. The table is renamed back before the asserts that follow.
        Query("ALTER TABLE tblDealMain RENAME TO tblDealMainGone")
        Assert.NotEmpty(Answer(Sub() f.LoadDeal(CInt(id))))
        Query("ALTER TABLE tblDealMainGone RENAME TO tblDealMain")
        Assert.Equal(0L, f.DealID)

        ' This SQLite trigger aborts every insert into tblCustomers with the text "Customer not
        ' stored", so the buyer cannot be stored while it exists.
        Query("CREATE TRIGGER tblCustomersStop BEFORE INSERT ON tblCustomers BEGIN SELECT RAISE(ABORT, 'Customer not stored'); END")
        f.tblBuyConFirst.Text = "Bo" : f.tblBuyConLast.Text = "Ray" : f.VehID = lVehID : Answer(Sub() f.LoadVehicle())
        Dim texts As String = String.Join("|", Answer(Sub() Click(f, "cmdSave")))
        Assert.Contains("Customer not stored", texts)
        Assert.DoesNotContain("Deal Added successfully", texts)
        ' Still one deal: the save whose customer insert failed added no deal row.
        Assert.Equal(1, Query("SELECT DealID FROM tblDealMain").Rows.Count)
        Query("DROP TRIGGER tblCustomersStop")
        ' Once the trigger is dropped, the same screen saves as a new deal, which gives two rows.
        Assert.Contains("Deal Added successfully to the system.", String.Join("|", Answer(Sub() Click(f, "cmdSave"))))
        Assert.Equal(2, Query("SELECT DealID FROM tblDealMain").Rows.Count)
    End Sub
End Class
