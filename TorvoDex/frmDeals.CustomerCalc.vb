' Handles the buyer and co-buyer part of the deal screen and its money math. Buyer and co-buyer
' records are copied between form fields and their customer objects, then inserted or updated
' depending on the stored ID. Sales tax is worked out from form labels plus taxable accessories,
' and the loan payment and add-on rate come from the amount financed, APR and term. Form-level IDs
' for the deal, customers, vehicle and child records decide whether a save inserts or updates and
' whether a button may open its dialog. CalcLoan writes the payment and amount financed that
' GetAddonRate then reads, so it runs first.
Partial Public Class frmDeals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every buyer and spouse field from the form into cBuyer so the object matches what the
    ''' user typed before an insert or update; nothing is validated here.
    ''' </summary>
    Private Sub MoveFormToCustomer()
        With cBuyer
            .ContactFirstName = tblBuyConFirst.Text
            .CustomerMI = tblBuyConMI.Text
            .ContactLastName = tblBuyConLast.Text
            .ContactJrSr = tblBuyConJrSr.Text
            .ContactSSN = tblBuyConSSN.Text
            .ContactBDay = tblBuyConBDay.Value
            .ContactAge = tblBuyConAge.Value
            .Address1 = tblBuyCurAddr1.Text
            .Address2 = tblBuyCurAddr2.Text
            .City = tblBuyCurCity.Text
            .State = tblBuyCurState.Text
            .PostalCode = tblBuyCurPostal.Text
            .AddrSince = tblBuyCurSince.Value
            .PrevAddress1 = tblBuyPrevAddr1.Text
            .PrevAddress2 = tblBuyPrevAddr2.Text
            .PrevCity = tblBuyPrevCity.Text
            .PrevState = tblBuyPrevState.Text
            .PrevPostalCode = tblBuyPrevPostal.Text
            .PrevAddrSince = tblBuyPrevSince.Value
            .ContactDLNo = tblBuyConDLNo.Text
            .ContactDLNoSt = tblBuyConDLState.Text
            .ContactDLExp = tblBuyConDLExp.Value
            .PhoneNumber = tblBuyConPhone.Text
            .WorkPhone = tblBuyConOffice.Text
            .EmailAddr = tblBuyConEmail.Text

            ' Spouse fields exist only for the buyer; the co-buyer copy routines have no spouse
            ' section.
            .SpouseFirstName = tblBuySpouseFirst.Text
            .SpouseMI = tblBuySpouseMI.Text
            .SpouseLastName = tblBuySpouseLast.Text
            .SpouseJrSr = tblBuySpouseJrSr.Text
            .SpouseSSN = tblBuySpouseSSN.Text
            .SpouseBDay = tblBuySpouseBDay.Value
            ' SpouseAge is given the control value as text, while ContactAge above gets the value
            ' itself.
            .SpouseAge = tblBuySpouseAge.Value.ToString
            .SpouseDLNo = tblBuySpouseDLNo.Text
            .SpouseDLNoSt = tblBuySpouseDLState.Text
            .SpouseDLExp = tblBuySpouseDLExp.Value
        End With
    End Sub
    ''' <summary>
    ''' Saves the buyer by first refreshing cBuyer from the form, then choosing insert or update by
    ''' lCustomerID.
    ''' </summary>
    Public Sub SaveCustomer()
        Try
            Call MoveFormToCustomer()
            ' A zero ID means the buyer was never stored, so it is inserted and the new ID is
            ' kept; every later save then takes the update branch instead of inserting a
            ' duplicate.
            If lCustomerID = 0 Then
                cBuyer.InsertCustomer()
                lCustomerID = cBuyer.CustomerID
            Else
                cBuyer.UpdateCustomer()
            End If
        Catch
            ' Failures are shown and cleared rather than rethrown, so callers such as the customer
            ' details button carry on even when the save did not happen.
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the buyer caption in the deal details in step with the name; both name fields share
    ''' the same update, so leaving either one refreshes it.
    ''' </summary>
    Private Sub tblBuyConFirst_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuyConFirst.LostFocus
        lblDealDetailsBuyer.Text = "Buyer: " & tblBuyConFirst.Text & " " & tblBuyConLast.Text
    End Sub
    Private Sub tblBuyConLast_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuyConLast.LostFocus
        lblDealDetailsBuyer.Text = "Buyer: " & tblBuyConFirst.Text & " " & tblBuyConLast.Text
    End Sub

    ''' <summary>
    ''' A fresh co-buyer object is built for lCoCustomerID each time, so nothing from an earlier
    ''' co-buyer remains in cCoBuyer.
    ''' </summary>
    Public Sub LoadCoCustomer()
        cCoBuyer = New CalvaLia.csBuyer()
        cCoBuyer.CustomerID = lCoCustomerID
        Try
            cCoBuyer.LoadCustomer()
            ' Form fields are filled only when the load reports no error text; otherwise the
            ' co-buyer fields keep what they already showed.
            If cCoBuyer.ErrorReturn = "" Then
                Call MoveCoCustomerToForm()
            End If
        Catch ex As Exception
            Cursor.Current = System.Windows.Forms.Cursors.Default()
            MessageBox.Show(ex.Message)
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default()
    End Sub

    ''' <summary>
    ''' Fills the co-buyer fields from cCoBuyer, turning each text property into a string;
    ''' LoadCoCustomer is the only caller shown here.
    ''' </summary>
    Private Sub MoveCoCustomerToForm()
        With cCoBuyer
            txtCoBuyFirst.Text = .ContactFirstName.ToString
            txtCoBuyMI.Text = .CustomerMI.ToString
            txtCoBuyLast.Text = .ContactLastName.ToString
            txtCoBuyJrSr.Text = .ContactJrSr.ToString
            txtCoBuySSN.Text = .ContactSSN.ToString
            txtCoBuyBDay.Value = .ContactBDay
            txtCoBuyAge.Value = .ContactAge.ToString()
            txtCoBuyCurAddr1.Text = .Address1.ToString
            txtCoBuyCurAddr2.Text = .Address2.ToString
            txtCoBuyCurCity.Text = .City.ToString
            txtCoBuyCurState.Text = .State.ToString
            txtCoBuyCurPostal.Text = .PostalCode.ToString
            txtCoBuyCurSince.Value = .AddrSince
            txtCoBuyPrevAddr1.Text = .PrevAddress1.ToString
            txtCoBuyPrevAddr2.Text = .PrevAddress2.ToString
            txtCoBuyPrevCity.Text = .PrevCity.ToString
            txtCoBuyPrevState.Text = .PrevState.ToString
            txtCoBuyPrevPostal.Text = .PrevPostalCode.ToString
            txtCoBuyPrevSince.Value = .PrevAddrSince
            txtCoBuyDLNo.Text = .ContactDLNo.ToString
            txtCoBuyDLState.Text = .ContactDLNoSt.ToString
            txtCoBuyDLExp.Value = .ContactDLExp
            txtCoBuyPhone.Text = .PhoneNumber.ToString
            txtCoBuyOffice.Text = .WorkPhone.ToString
            txtCoBuyEmail.Text = .EmailAddr.ToString
        End With
    End Sub
    ''' <summary>
    ''' Mirror of MoveCoCustomerToForm, used by SaveCoCustomer so the object holds the current form
    ''' values before it is written.
    ''' </summary>
    Private Sub MoveFormToCoCustomer()
        With cCoBuyer
            .ContactFirstName = txtCoBuyFirst.Text
            .CustomerMI = txtCoBuyMI.Text
            .ContactLastName = txtCoBuyLast.Text
            .ContactJrSr = txtCoBuyJrSr.Text
            .ContactSSN = txtCoBuySSN.Text
            .ContactBDay = txtCoBuyBDay.Value
            .ContactAge = txtCoBuyAge.Value
            .Address1 = txtCoBuyCurAddr1.Text
            .Address2 = txtCoBuyCurAddr2.Text
            .City = txtCoBuyCurCity.Text
            .State = txtCoBuyCurState.Text
            .PostalCode = txtCoBuyCurPostal.Text
            .AddrSince = txtCoBuyCurSince.Value
            .PrevAddress1 = txtCoBuyPrevAddr1.Text
            .PrevAddress2 = txtCoBuyPrevAddr2.Text
            .PrevCity = txtCoBuyPrevCity.Text
            .PrevState = txtCoBuyPrevState.Text
            .PrevPostalCode = txtCoBuyPrevPostal.Text
            .PrevAddrSince = txtCoBuyPrevSince.Value

            .ContactDLNo = txtCoBuyDLNo.Text
            .ContactDLNoSt = txtCoBuyDLState.Text
            .ContactDLExp = txtCoBuyDLExp.Value
            .PhoneNumber = txtCoBuyPhone.Text
            .WorkPhone = txtCoBuyOffice.Text
            .EmailAddr = txtCoBuyEmail.Text
        End With
    End Sub
    ''' <summary>
    ''' Works like SaveCustomer for the co-buyer: it inserts while lCoCustomerID is zero and stores
    ''' the new ID so later saves update.
    ''' </summary>
    Public Sub SaveCoCustomer()
        Try
            Call MoveFormToCoCustomer()
            If lCoCustomerID = 0 Then
                cCoBuyer.InsertCustomer()
                lCoCustomerID = cCoBuyer.CustomerID
            Else
                cCoBuyer.UpdateCustomer()
            End If
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' CalcAges counts full years lived, taking one year off when the birthday has not yet come
    ''' this year.
    ''' </summary>
    Private Sub txtCoBuyBDay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoBuyBDay.LostFocus
        'Tired something else not sure if I like it or not
        Call CalcAges()
    End Sub

    ''' <summary>
    ''' Shows the lender name for lLenderID in the lender box; a blank name leaves the box
    ''' unchanged, and any error is silently cleared.
    ''' </summary>
    Public Sub GetLender()
        Dim LenderHold As New CalvaLia.csListLenders
        LenderHold.LenderID = lLenderID
        Try
            LenderHold.SelectListLenders()
            If LenderHold.CompanyName <> "" Then
                cboLender.Text = LenderHold.CompanyName
            End If
        Catch
            Err.Clear()
        Finally
            LenderHold = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Shows the source name for lSourceID, but only when the lookup reports no error text;
    ''' exceptions are swallowed, so a failed lookup just leaves the box as it was.
    ''' </summary>
    Public Sub GetSource()
        Dim SourceHold As New CalvaLia.csCustomerSource
        Try
            SourceHold.SourceID = lSourceID
            SourceHold.SelectCustomerSource()
            If SourceHold.ErrorReturn = "" Then
                cboCustomerSource.Text = SourceHold.SourceOfCustomer.ToString
            End If
        Catch
            Err.Clear()
        Finally
            SourceHold = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Binds the customer-source drop-down to its table and then blanks the text, so no source
    ''' appears chosen until GetSource sets one.
    ''' </summary>
    Private Sub LoadCustSources()
        'Load DropDown Boxes
        Dim dd As New CalvaLia.csDropDowns
        Try
            cboCustomerSource.DataSource = dd.dtCustomerSourceOut
            Me.cboCustomerSource.Text = ""
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current() = System.Windows.Forms.Cursors.Default()
            MessageBox.Show(ex.Message)
        Finally
            dd = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Binds the lender drop-down and blanks it, the same way LoadCustSources does, leaving
    ''' GetLender to show the stored lender.
    ''' </summary>
    Private Sub LoadLenders()
        'Load DropDown Boxes
        Dim dd As New CalvaLia.csDropDowns
        Try
            cboLender.DataSource = dd.dtLendersOut
            Me.cboLender.Text = ""
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current() = System.Windows.Forms.Cursors.Default
            MessageBox.Show(ex.Message)
        Finally
            dd = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Adds up the Item Retail of the deal's accessories whose Taxable column reads exactly "Yes";
    ''' a deal with no accessories returns 0.
    ''' </summary>
    Private Function GetAccesoryTax() As Double

        Dim dblSumAccesTax As Double = 0
        Dim d As System.Data.DataRow = Nothing
        Dim i As Integer = 0
        Dim Acc As New CalvaLia.csDealAccessories
        ' Accessories are looked up by GlobalForm.DealID, not by lDealID.
        Acc.DealID = GlobalForm.DealID
        Acc.SelectAllDealAccessoriesDealID()
        For i = 0 To Acc.DataOut.Rows.Count - 1
            d = Acc.DataOut.Rows(i)   'this is a row from the datatable
            If d("Taxable").ToString = "Yes" Then
                dblSumAccesTax = dblSumAccesTax + CDbl(d("Item Retail").ToString)
            End If
        Next
        Acc = Nothing

        Return dblSumAccesTax
    End Function
    ''' <summary>
    ''' Tax is the rate times the sum of the three form amounts and the taxable accessories. For
    ''' example, 20000 + 85 + 50 + 1000 = 21135 at 7.25% gives 1532.2875, shown as about $1,532.29.
    ''' The result is written to both tax fields and also returned as a currency string.
    ''' </summary>
    Public Function CalcTax() As String
        Dim sTax, sDestiAmt, sSmog As String
        ' The rate on the form is a percent, so 7.25 becomes 0.0725; the tax dialogs change the form
        ' before this runs, and cDeal takes it only when the deal is saved.
        Dim dblSalesTaxRate As Double = (FieldToDouble(txtTaxPercent.Text) / 100)
        Dim dblSalesTaxAmt, dblDestiAmt, dblSmogAmt As Double
        Dim dblAccTaxAmt As Double = GetAccesoryTax()
        'Destimation amount should come from the official fees vaiable may not be correct
        sDestiAmt = FieldToCurrency(lblVehiclePrice.Text)
        sSmog = FieldToCurrency(lblDocFees.Text)
        sTax = FieldToCurrency(lblDealerSmog.Text)
        dblDestiAmt = CDbl(sDestiAmt)
        dblSmogAmt = CDbl(sSmog)
        dblSalesTaxAmt = CDbl(sTax)
        ' Each label is passed through FieldToCurrency and CDbl first, so the sum works on plain
        ' numbers rather than formatted text.
        lblSalesTax.Text = CurrencyToZero((dblDestiAmt + dblSmogAmt + dblSalesTaxAmt + dblAccTaxAmt) * dblSalesTaxRate)
        txtSalesTaxAmt.Text = lblSalesTax.Text
        CalcTax = String.Format("{0:C}", (dblDestiAmt + dblSmogAmt + dblSalesTaxAmt + dblAccTaxAmt) * dblSalesTaxRate)
    End Function


    ''' <summary>
    ''' Works out the level payment for the amount financed and then refreshes the add-on rate,
    ''' which depends on the payment written here.
    ''' </summary>
    Private Sub CalcLoan()
        'each time we set this up make sure we have something for frequincy and term.
        'Standard to monthly and 48 months
        If ucLoanTerm.Text = "" Then
            ucLoanTerm.Text = "48"
        End If
        If ucLoanFrequincy.Text = "" Then
            ucLoanFrequincy.Text = "Monthly"
        End If
        ' The amount financed is copied from the label into the text box, and both the payment
        ' here and GetAddonRate read it from the text box.
        txtFinanceAmt.Text = lblAmtFinianced.Text
        Dim FinAmt, sApr, sLoanTerm, sPayment As String
        Dim dblPrinciple, dblRate, dblTerm, dblPayment As Double
        FinAmt = FieldToCurrency(txtFinanceAmt.Text)
        sApr = Replace(FieldToPercent(txtDealAPR.Text), "%", "")
        sLoanTerm = FixNullInt(ucLoanTerm.Text)
        dblPrinciple = CType(FinAmt, Double)
        ' Dividing the annual percent by 1200 gives a monthly fraction, so 6 becomes 0.005.
        dblRate = CDbl(sApr) / 1200
        dblTerm = CDbl(sLoanTerm)
        ' Pmt returns the payment as a negative cash flow for a positive principal, so Abs makes
        ' it positive. For example, 10000 at 6% over 48 periods gives about 234.85.
        dblPayment = Math.Abs(Pmt(dblRate, dblTerm, dblPrinciple))
        sPayment = dblPayment.ToString
        txtPaymentAmt.Text = FieldToCurrency(sPayment)
        txtPaymentFinalAmt.Text = FieldToCurrency(sPayment)
        Call GetAddonRate()
    End Sub
    ''' <summary>
    ''' The add-on rate is the finance charge per year as a percent of the amount financed: (payment
    ''' × term − financed) ÷ financed ÷ years × 100. For example, 250 × 48 = 12000 against 10000
    ''' financed gives 2000 ÷ 10000 ÷ 4 × 100 = 5.
    ''' </summary>
    Private Sub GetAddonRate()
        Dim dblLoanPayment, dblLoanFinaced, dblTotalPayments, dblAddon As Double
        Dim sLoanPayment, sLoanFinanced As String
        sLoanPayment = FieldToCurrency(txtPaymentAmt.Text)
        sLoanFinanced = FieldToCurrency(txtFinanceAmt.Text)
        dblTotalPayments = CDbl(sLoanPayment) * CInt(ucLoanTerm.Text)
        dblLoanFinaced = CDbl(sLoanFinanced)
        ' Nothing financed has no add-on rate.
        If dblLoanFinaced = 0 Then
            txtDealAddOn.Text = FieldToPercent(0)
            lblAddOn.Text = txtDealAddOn.Text
            Exit Sub
        End If
        dblAddon = dblTotalPayments - dblLoanFinaced
        'need to div the correct year out
        Select Case ucLoanTerm.Text
            Case 12
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 1) * 100)
            Case 18
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 1.5) * 100)
            Case 24
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 2) * 100)
            Case 36
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 3) * 100)
            Case 48
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 4) * 100)
            Case 60
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 5) * 100)
            Case 72
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 6) * 100)
            Case 84
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / 7) * 100)
            Case Else
                txtDealAddOn.Text = FieldToPercent((dblAddon / dblLoanFinaced / (CDbl(ucLoanTerm.Text) / 12)) * 100)
        End Select
        lblAddOn.Text = txtDealAddOn.Text
    End Sub

    Private Sub cmdDealType_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDealType.Click
        'open this form to see commision type for this deal
        Dim objform As New frmSDealType
        objform.ShowDialog()
        objform = Nothing
    End Sub

    ''' <summary>
    ''' MoveDealToObject runs before the dialog opens so it sees the deal as currently shown on the
    ''' form.
    ''' </summary>
    Private Sub cmdCeditDisability_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCeditDisability.Click
        'Credit/Disability insurance select sources
        Dim objform As New frmSDealLifeDisability
        MoveDealToObject()
        objform.ShowDialog()
        objform = Nothing
    End Sub

    Private Sub cmdServiceContract1_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServiceContract1.Click
        Dim NewForm As New frmDealWarranties
        ' Service contracts hang off a stored deal, so an unsaved deal (ID 0) is stopped here
        ' before any dialog is built.
        If lDealID = 0 Then
            MessageBox.Show("Please save this deal before adding options and other fees. Simply click on the save button below and then come back here.")
            Exit Sub
        Else
            Call MoveDealToObject()
        End If
        ' A zero contract ID tells the warranty form to start a new contract; WhichContract
        ' selects the first or second contract slot.
        If lServiceCon1ID = 0 Then
            NewForm.ServiceContactID = 0
            NewForm.WhichContract = 1
            NewForm.LoadDealWarranty()
        Else
            NewForm.ServiceContactID = lServiceCon1ID
            NewForm.WhichContract = 1
            NewForm.LoadDealWarranty()
        End If
        NewForm.ShowDialog()
        NewForm = Nothing
    End Sub

    Private Sub cmdServiceContract2_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServiceContract2.Click
        Dim NewForm As New frmDealWarranties
        If lDealID = 0 Then
            MessageBox.Show("Please save this deal before adding options and other fees. Simply click on the save button below and then come back here.")
            Exit Sub
        Else
            Call MoveDealToObject()
        End If
        ' Same as the first contract button, but for the second slot and lServiceCon2ID.
        If lServiceCon2ID = 0 Then
            NewForm.ServiceContactID = 0
            NewForm.WhichContract = 2
            NewForm.LoadDealWarranty()
        Else
            NewForm.ServiceContactID = lServiceCon2ID
            NewForm.WhichContract = 2
            NewForm.LoadDealWarranty()
        End If
        NewForm.ShowDialog()
        NewForm = Nothing
    End Sub

    ''' <summary>
    ''' A stored deal is saved before the form is reset; a deal that was never saved (ID 0) is
    ''' simply replaced by the new one.
    ''' </summary>
    Private Sub cmdNew_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        'Create a new Deal
        If lDealID <> 0 Then
            Call SaveDeal()
        End If

        lDealID = 0
        Call NewDeal(True)
    End Sub

    ''' <summary>
    ''' The deal ID decides between first-time save and update, as with the customer saves.
    ''' </summary>
    Private Sub cmdSave_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If lDealID = 0 Then
            Call SaveNewDeal()
        Else
            Call SaveDeal()
        End If
    End Sub

    Private Sub cmdPrintForms_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintForms.Click
        Try
        Catch
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' GlobalForm is cleared before closing, and GetAccesoryTax reads the deal ID through it, so
    ''' that lookup must not run after this.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            GlobalForm = Nothing
            Me.Close()
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdTransIns_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTransIns.Click
        Try
            If lDealID = 0 Then
                MessageBox.Show("Please save this deal before adding options and other fees. Simply click on the save button below and then come back here.")
                Exit Sub
            End If
            ' The trade-in list is loaded before ShowDialog so the dialog opens with the deal's
            ' existing trade-ins.
            Dim objform As New frmSDealTradeIns
            MoveDealToObject()
            objform.LoadTradeIns()

            objform.ShowDialog()
            objform = Nothing
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdDeferredDown_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeferredDown.Click
        If lDealID = 0 Then
            MessageBox.Show("Please save this deal before adding options and other fees. Simply click on the save button below and then come back here.")
            Exit Sub
        End If
        Dim objform As New frmSDealDefferedDown
        MoveDealToObject()
        objform.ShowDialog()
        objform = Nothing
    End Sub

    Private Sub cmdVehicleInsurance_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVehicleInsurance.Click
        Dim objform As New frmSVehicleInsurance
        MoveDealToObject()
        objform.ShowDialog()
        objform = Nothing
    End Sub

    Private Sub cmdSellerFees_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSellerFees.Click
        Dim objform As New frmSSellerFees
        MoveDealToObject()
        objform.ShowDialog()
        objform = Nothing
    End Sub

    Private Sub cmdGapInsurance_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGapInsurance.Click
        Try
            Dim objform As New frmSGapInsurance
            MoveDealToObject()
            objform.ShowDialog()
            objform = Nothing
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdSelectVehicle_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectVehicle.Click
        Try
            Dim objform As New frmSDealVehicle
            ' When a vehicle is already assigned, the user is told so, but the search dialog still
            ' opens in both branches; OwnerFrom tells the dialog which form called it.
            If lVehID = 0 Then
                objform.OwnerFrom = "frmDeals"
                objform.ShowDialog()
            Else
                MessageBox.Show("you already have a vehicle assigned to this Deal")
                objform.OwnerFrom = "frmDeals"
                objform.ShowDialog()
            End If
            objform = Nothing
        Catch
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The buyer and co-buyer searches open the same dialog; only the caption and header text
    ''' differ.
    ''' </summary>
    Private Sub cmdBuyerSearch_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuyerSearch.Click
        Dim ObjForm As New frmSDealBuyer
        ObjForm.npsDealBuyerSearch.HeaderText = "Search Buyer Database"
        ObjForm.Text = "Search Buyer Database"
        ObjForm.BuyOwner = "frmDeals"
        ObjForm.ShowDialog()
        ObjForm = Nothing
    End Sub

    Private Sub cmdCoBuyerSearch_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCoBuyerSearch.Click
        Dim ObjForm As New frmSDealBuyer
        ObjForm.npsDealBuyerSearch.HeaderText = "Search Co-Buyer Database"
        ObjForm.Text = "Search Co-Buyer Database"
        ObjForm.BuyOwner = "frmDeals"
        ObjForm.ShowDialog()
        ObjForm = Nothing
    End Sub

    Private Sub cmdAccessories_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccessories.Click
        Try
            If lDealID = 0 Then
                MessageBox.Show("Please save this deal before adding options and other fees. Simply click on the save button below and then come back here.")
                Exit Sub
            End If
            Dim ObjForm As New frmSDealAccessories
            MoveDealToObject()
            ObjForm.ShowDialog()
            ObjForm = Nothing
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdCashDown_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCashDown.Click
        MessageBox.Show("This needs to print a receipt")
    End Sub

    Private Sub cmdOpen_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        ' The shared search form is filled with pending deals first, then shown modally over this
        ' form.
        frmDealSearch.GlobalForm.PendingDeals()
        frmDealSearch.GlobalForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletion goes ahead only on an explicit Yes; No and Cancel both leave the deal alone.
    ''' </summary>
    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If lDealID <> 0 Then
            Dim rc As DialogResult = MessageBox.Show("Are you sure you want to Delete This Deal", "Delete Current Deal", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If rc = DialogResult.Yes Then
                'first check all the child tables
                If lCreditDisabilityID <> 0 Then
                    cCreditLife.DeleteDealCreditLife()
                End If
                If lSellerFeeID <> 0 Then
                    cSellerFees.DeleteDealSellerFees()
                End If
                If lOffialFeeID <> 0 Then
                    cOffialFees.DeleteDealOffialFees()
                End If
                If lServiceCon1ID <> 0 Then
                    cServiceContract1.DeleteDealWarranty()
                End If
                If lServiceCon2ID <> 0 Then
                    cServiceContract2.DeleteDealWarranty()
                End If
                If lInsuranceID <> 0 Then
                    cVehIns.DeleteDealInsurance()
                End If
                If lGapInsID <> 0 Then
                    cGapIns.DeleteDealGAPIns()
                End If
                cDeal.DeleteDealMain()
                ' With the ID reset, NewDeal gives a blank deal and the next save inserts a new
                ' record.
                lDealID = 0
                Call NewDeal(True)
            End If
        End If
    End Sub

    Private Sub cmdTaxRates_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTaxRates.Click
        If lDealID = 0 Then
            MessageBox.Show("Please save this deal before adding options and other fees. Simply click on the save button below and then come back here.")
            Exit Sub
        End If
        Dim objform As New frmSDealTax
        objform.ShowDialog()
        objform = Nothing
    End Sub

    Private Sub cmdInvDetails_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInvDetails.Click
        If lVehID <> 0 Then
            Dim ObjForm As New frmVehDetails
            ObjForm.VehID = lVehID
            ObjForm.vdLoadVehicle()
            ObjForm.ShowDialog()
            ObjForm = Nothing
        Else
            ' With no vehicle assigned, the details view has nothing to load, so the user is
            ' offered the vehicle search instead.
            Dim rc As DialogResult = MessageBox.Show("There is currently no vehicle assigned to this deal would you like to search the vehicle database now?", "Search Vehicle Database", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If rc = DialogResult.Yes Then
                Dim ObjForm As New frmSDealVehicle
                ObjForm.OwnerFrom = "frmDeals"
                ObjForm.ShowDialog()
                ObjForm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the buyer detail form only for a stored buyer. The current entries are saved first
    ''' when both names are filled in, so the detail form loads what is on screen.
    ''' </summary>
    Private Sub cmdCustomerDetails_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerDetails1.Click
        If lCustomerID <> 0 Then
            Dim frmForm As New frmCustomerInfo
            If tblBuyConFirst.Text <> "" And tblBuyConLast.Text <> "" Then
                Call SaveCustomer()
            End If
            frmForm.LoadCustomer(lCustomerID)
            frmForm.ShowDialog()
            frmForm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the buyer details button, but for the co-buyer and lCoCustomerID.
    ''' </summary>
    Private Sub cmdCoCustomerDetails_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCoCustomerDetails.Click
        If lCoCustomerID <> 0 Then
            Dim frmForm As New frmCustomerInfo
            If txtCoBuyFirst.Text <> "" And txtCoBuyLast.Text <> "" Then
                Call SaveCoCustomer()
            End If
            frmForm.LoadCustomer(lCoCustomerID)
            frmForm.ShowDialog()
            frmForm = Nothing
        End If
    End Sub

    Private Sub cmdOffialFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffialFees.Click
        Dim ObjForm As New frmSOffialFees
        ' The deal is pushed to its object before the fees dialog opens, matching the other fee
        ' buttons.
        MoveDealToObject()
        ObjForm.ShowDialog()
    End Sub

    Private Sub cmdViewPricingBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewPricingBook.Click
        ' Each click shows or hides the pricing group box.
        If gbPricing.Visible = True Then
            gbPricing.Visible = False
        Else
            gbPricing.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each click shows or hides the cost group box, the same way as the pricing button.
    ''' </summary>
    Private Sub cmdViewCostInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewCostInformation.Click
        If gbCosts.Visible = True Then
            gbCosts.Visible = False
        Else
            gbCosts.Visible = True
        End If
    End Sub

    Private Sub cmdCopyCurAddressBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyCurAddressBuyer.Click
        'copying the current address to the previous address
        tblBuyPrevAddr1.Text = tblBuyCurAddr1.Text
        tblBuyPrevAddr2.Text = tblBuyCurAddr2.Text
        tblBuyPrevCity.Text = tblBuyCurCity.Text
        tblBuyPrevState.Text = tblBuyCurState.Text
        tblBuyPrevPostal.Text = tblBuyCurPostal.Text
    End Sub


End Class
