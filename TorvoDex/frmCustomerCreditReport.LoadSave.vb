' Loads a buyer and an optional co-buyer into a credit-application form, writes edits back, and
' prints a credit report for the current deal. Setting BuyerID or CoBuyerID creates new csBuyer
' and csBuyerExtended objects, runs their selects, and copies the fields into the text boxes when
' ErrorReturn is empty. Save copies the boxes back into those same objects, then updates or
' inserts each record, with the buyer first and the co-buyer second. It stops at the first
' reported error. A deals form passed in through Deal is told to reload its customers only after
' both saves succeed.
Option Strict Off
Option Explicit On
Imports CalvaLia
Imports DataDynamics.ActiveReports
Partial Public Class frmCustomerCreditReport
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

#Region "Public Properties"
    ''' <summary>
    ''' One value serves as the key for both the customer record and its extended record. Unlike the
    ''' co-buyer path, the buyer loaders do not fill the form themselves, so this setter copies each
    ''' half afterwards.
    ''' </summary>
    Public WriteOnly Property BuyerID() As Long
        Set(ByVal Value As Long)
            Dim lStart As Long
            Dim lStop As Long
            ' Now.Ticks counts 100-nanosecond units, so a console value of 10,000,000 means the
            ' two loads took one second.
            lStart = Now.Ticks
            lStop = 0
            lBuyerID = Value
            lBuyerExtID = Value
            LoadBuyer()
            LoadBuyerExt()

            lStop = Now.Ticks
            Console.WriteLine(lStop - lStart)
            ' Each half is checked separately, so if the extended select reports an error, the
            ' customer boxes are still filled and the extended boxes keep their previous contents.
            If cBuyer.ErrorReturn = "" Then MoveBuyertoForm()
            If cBuyerExt.ErrorReturn = "" Then MoveBuyerExttoForm()

        End Set
    End Property
    ''' <summary>
    ''' Both loaders copy their own results into the form. A value of 0 still runs the selects, but
    ''' Save then skips the co-buyer entirely.
    ''' </summary>
    Public WriteOnly Property CoBuyerID() As Long
        Set(ByVal Value As Long)
            lCoBuyerID = Value
            lCoBuyerExtID = Value
            LoadCoBuyer()
            LoadCoBuyerExt()

        End Set
    End Property
    ''' <summary>
    ''' Optional. When it is left unset, Save writes the data without refreshing any deals form.
    ''' </summary>
    Public WriteOnly Property Deal() As frmDeals
        Set(ByVal Value As frmDeals)
            fDeal = Value
        End Set
    End Property
#End Region

#Region "Command Buttons"
    'Cancel Button
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The buyer is written before the co-buyer, so an error on the buyer exits before any co-buyer
    ''' write. The completion message appears only when neither half reported an error.
    ''' </summary>
    Private Sub cmdSave_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        MoveBuyertoObject()
        MoveBuyerExttoObject()
        MoveCoBuyertoObject()
        MoveCoBuyerExttoObject()

        If lBuyerID <> 0 Then
            cBuyer.UpdateCustomer()
            ' A customer with no extended row yet gets one inserted on the first save, and an
            ' existing one is updated. The row count comes from the select run when the ID was
            ' set; after an insert DataOut holds the new key's row, so a second save updates.
            If cBuyerExt.DataOut.Rows.Count <> 0 Then
                cBuyerExt.UpdateCustomersExtended()
            Else
                cBuyerExt.InsertCustomersExtended()
            End If
            ' ErrorReturn is checked only after both calls, so the extended write runs even if the
            ' customer update failed. The message joins the two error texts with a space.
            If cBuyer.ErrorReturn <> "" OrElse cBuyerExt.ErrorReturn <> "" Then
                MessageBox.Show(cBuyer.ErrorReturn & " " & cBuyerExt.ErrorReturn)
                Exit Sub
            End If
        End If

        ' The co-buyer follows the same rule as the buyer: update the extended record when the
        ' earlier select found a row, otherwise insert one.
        If lCoBuyerID <> 0 Then
            cCoBuyer.UpdateCustomer()
            If cCoBuyerExt.DataOut.Rows.Count <> 0 Then
                cCoBuyerExt.UpdateCustomersExtended()
            Else
                cCoBuyerExt.InsertCustomersExtended()
            End If
            If cCoBuyer.ErrorReturn <> "" OrElse cCoBuyerExt.ErrorReturn <> "" Then
                MessageBox.Show(cCoBuyer.ErrorReturn & " " & cCoBuyerExt.ErrorReturn)
                Exit Sub
            End If
        End If

        ' The deal form reloads the co-customer only when a co-buyer was set, which matches the
        ' guard used for saving.
        If Not fDeal Is Nothing Then
            fDeal.LoadCustomer()
            If lCoBuyerID <> 0 Then
                fDeal.LoadCoCustomer()
            End If
        End If
        MessageBox.Show("Buyer Information Update Complete.")

    End Sub
    ''' <summary>
    ''' The deal ID comes from frmDeals.GlobalForm, not from the Deal property. CInt overflows on an
    ''' ID beyond the Int32 range, and that error, like any other here, ends in the message box from
    ''' the Catch.
    ''' </summary>
    Private Sub cmdPrint_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            CreateDealXML(CInt(frmDeals.GlobalForm.DealID))

            Dim rptCust As New ActiveReport
            rptCust.LoadLayout(AppPath() & "\DDReports\CreditReport.rpx")
            ' The layout's data source is cast to an XML source and pointed at DealData.xml in the
            ' application's DDReports folder. The cast fails if the .rpx defines another kind of
            ' source.
            CType(rptCust.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).FileURL = AppPath() & "\DDReports\DealData.xml"
            ' The XPath "//Results" makes each Results element, at any depth in the XML, one
            ' record of the report.
            CType(rptCust.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).RecordsetPattern = "//Results"


            ' The preview form's default instance is used and shown modally, so printing blocks
            ' this form until the preview closes.
            frmPreviewReport.txtFileLocation.Text = AppPath() & "\DDReports\CreditReport.rpx"
            frmPreviewReport.Report = rptCust
            frmPreviewReport.ShowDialog()
        Catch
            MessageBox.Show(Err.Description & " " & CStr(Err.Number))
            Err.Clear()
        End Try

    End Sub
#End Region

#Region "Loaders"
    ''' <summary>
    ''' A new object is created on every call, so nothing from a previously loaded customer carries
    ''' over into the next one.
    ''' </summary>
    Private Sub LoadBuyer()
        cBuyer = New csBuyer
        cBuyer.CustomerID = lBuyerID
        cBuyer.LoadCustomer()
    End Sub
    ''' <summary>
    ''' The select fills DataOut. Its row count decides, at save time, whether the extended record
    ''' is updated or inserted.
    ''' </summary>
    Private Sub LoadBuyerExt()
        cBuyerExt = New CalvaLia.csBuyerExtended
        cBuyerExt.CustomerID = lBuyerExtID
        cBuyerExt.SelectCustomersExtended()
    End Sub

    ''' <summary>
    ''' ErrorReturn from LoadCustomer gates the copy, so a failed load leaves the co-buyer boxes
    ''' untouched.
    ''' </summary>
    Private Sub LoadCoBuyer()
        cCoBuyer = New csBuyer
        cCoBuyer.CustomerID = lCoBuyerID
        cCoBuyer.LoadCustomer()
        If cCoBuyer.ErrorReturn = "" Then MoveCoBuyertoForm()
    End Sub

    Private Sub LoadCoBuyerExt()
        cCoBuyerExt = New CalvaLia.csBuyerExtended
        cCoBuyerExt.CustomerID = lCoBuyerExtID
        cCoBuyerExt.SelectCustomersExtended()
        If cCoBuyerExt.ErrorReturn = "" Then MoveCoBuyerExttoForm()
    End Sub

    ''' <summary>
    ''' Field suffixes do not match the box numbers: the "3" address fields go to the second
    ''' previous-address boxes, PhoneNumber2 goes to previous phone 1, and PhoneNumber3 goes to
    ''' previous phone 2.
    ''' </summary>
    Private Sub MoveBuyertoForm()
        With cBuyer
            txtBuyConFirst.Text = .ContactFirstName
            txtBuyConMI.Text = .CustomerMI
            txtBuyConLast.Text = .ContactLastName
            txtBuyConJrSr.Text = .ContactJrSr
            txtBuyConSSN.Text = .ContactSSN
            txtBuyCurAddr1.Text = .Address1
            txtBuyCurCity.Text = .City
            txtBuyCurState.Text = .State
            txtBuyCurPostal.Text = .PostalCode
            txtBuyPrevAddr1.Text = .PrevAddress1
            txtBuyPrevCity1.Text = .PrevCity
            txtBuyPrevState1.Text = .PrevState
            txtBuyPrevPostal1.Text = .PrevPostalCode
            txtBuyConDLNo.Text = .ContactDLNo
            txtBuyConPhone.Text = .PhoneNumber
            txtBuyPrevAddr2.Text = .PrevAddress3
            txtBuyPrevCity2.Text = .PrevCity3
            txtBuyPrevState2.Text = .PrevState3
            txtBuyPrevPostal2.Text = .PrevPostalCode3
            txtBuyPrevPhone2.Text = .PhoneNumber3
            txtBuyPrevPhone1.Text = .PhoneNumber2
            txtBuyNearName.Text = .PRName
            txtBuyNearAddr.Text = .PRAddress
            txtBuyNearCity.Text = .PRCity
            txtBuyNearState.Text = .PRState
            txtBuyNearZip.Text = .PRPostal
            txtBuyNearPhone.Text = .PRPhone
            txtBuyNearRel.Text = .PRRelationship
            txtBuyCurAddrMo.Text = .CurAddrMo
            txtBuyCurAddrYear.Text = .CurAddrYear
            txtBuyPrev1AddrMo.Text = .Prev1AddrMo
            txtBuyPrev1AddrYear.Text = .Prev1AddrYear
            txtBuyPrev2AddrMo.Text = .Prev2AddrMo
            txtBuyPrev2AddrYear.Text = .Prev2AddrYear
            txtBuyDependents.Text = .Dependents
            txtBuyBankruptcy.Text = .Bankruptcy
            ' The income amounts are turned into text with ToString, so their format follows the
            ' current culture.
            txtBuyMonthlyGrossIncome.Text = .MonthlyGrossIncome.ToString
            txtBuyMonthlyAlimonyIncome.Text = .MonthlyAlimonyIncome.ToString
            txtBuyMonthlyOtherIncome.Text = .MonthlyOtherIncome.ToString
            txtBuyMonthlyTotalIncome.Text = .MonthlyTotalIncome.ToString
        End With
    End Sub
    ''' <summary>
    ''' Groups with no suffix fill the current-employer boxes, and the suffixes 1 and 2 fill the two
    ''' previous-employer groups. The mortgage fields fill the landlord boxes.
    ''' </summary>
    Private Sub MoveBuyerExttoForm()
        With cBuyerExt
            txtBuyOccupation.Text = .Occupation
            txtBuyCurEmployer.Text = .Employer
            txtBuyCurEmployerAddr.Text = .Address
            txtBuyCurEmployerCity.Text = .City
            txtBuyCurEmployerState.Text = .State
            txtBuyCurEmployerZip.Text = .Postal
            txtBuyCurEmployerPhone.Text = .Phone
            txtBuyCurEmployerHLYears.Text = .Years
            txtBuyCurEmployerHLMonths.Text = .Months

            txtBuyPrevEmployer1.Text = .Employer1
            txtBuyPrevEmployerAddr1.Text = .Address1
            txtBuyPrevEmployerCity1.Text = .City1
            txtBuyPrevEmployerState1.Text = .State1
            txtBuyPrevEmployerZip1.Text = .Postal1
            txtBuyPrevEmployerPhone1.Text = .Phone1
            txtBuyPrevEmployerHLYears1.Text = .Years1
            txtBuyPrevEmployerHLMonths1.Text = .Months1

            txtBuyPrevEmployer2.Text = .Employer2
            txtBuyPrevEmployerAddr2.Text = .Address2
            txtBuyPrevEmployerCity2.Text = .City2
            txtBuyPrevEmployerState2.Text = .State2
            txtBuyPrevEmployerZip2.Text = .Postal2
            txtBuyPrevEmployerPhone2.Text = .Phone2
            txtBuyPrevEmployerHLYears2.Text = .Years2
            txtBuyPrevEmployerHLMonths2.Text = .Months2

            txtBuyLandLordName.Text = .MortName
            txtBuyLandLordAddr.Text = .MortAddress
            txtBuyLandLordAcctNum.Text = .MortAcctNum
            txtBuyLandLordMortBal.Text = .MortBalance.ToString
            txtBuyLandLordPmt.Text = .MortPayment.ToString
            ' The date goes in as a value: the picker's Text setter here only takes text in the
            ' picker's own display format. It must lie between MinDate and MaxDate.
            dtBuyLandLordDtPurchased.Value = .MortDtPurchased
            txtBuyLandLordHmAge.Text = .MortHomeAge.ToString
            txtBuyLandLordPricePaid.Text = .MortCost.ToString
            txtBuyLandLordMarket.Text = .MortValue.ToString
            txtBuyLandLord2ndMortAmt.Text = .Mort2ndAmt.ToString
            txtBuyLandLord2ndMortPmt.Text = .Mort2ndPmt.ToString

            ' Other-credit fields are shifted by one: the unsuffixed OCL fields go to box 1, OCL…1
            ' goes to box 2, and OCL…2 goes to box 3.
            txtBuyOtherCreditType1.Text = .OCLType
            txtBuyOtherCreditName1.Text = .OCLName
            txtBuyOtherCreditAddr1.Text = .OCLAddress
            txtBuyOtherCreditAcct1.Text = .OCLAcctNum
            txtBuyOtherCreditBalance1.Text = .OCLBalance.ToString
            txtBuyOtherCreditPmt1.Text = .OCLPmt.ToString

            txtBuyOtherCreditType2.Text = .OCLType1
            txtBuyOtherCreditName2.Text = .OCLName1
            txtBuyOtherCreditAddr2.Text = .OCLAddress1
            txtBuyOtherCreditAcct2.Text = .OCLAcctNum1
            txtBuyOtherCreditBalance2.Text = .OCLBalance1.ToString
            txtBuyOtherCreditPmt2.Text = .OCLPmt1.ToString

            txtBuyOtherCreditType3.Text = .OCLType2
            txtBuyOtherCreditName3.Text = .OCLName2
            txtBuyOtherCreditAddr3.Text = .OCLAddress2
            txtBuyOtherCreditAcct3.Text = .OCLAcctNum2
            txtBuyOtherCreditBalance3.Text = .OCLBalance2.ToString
            txtBuyOtherCreditPmt3.Text = .OCLPmt2.ToString

            ' Current vehicle loans follow the same shift: the unsuffixed CVL fields go to box 1,
            ' and CVL…1 goes to box 2.
            txtBuyCurVehFinName1.Text = .CVLName
            txtBuyCurVehFinAcct1.Text = .CVLAcctNum
            txtBuyCurVehFinAddr1.Text = .CVLAddress
            txtBuyCurVehFinPmt1.Text = .CVLPayment.ToString

            txtBuyCurVehFinName2.Text = .CVLName1
            txtBuyCurVehFinAcct2.Text = .CVLAcctNum1
            txtBuyCurVehFinAddr2.Text = .CVLAddress1
            txtBuyCurVehFinPmt2.Text = .CVLPayment1.ToString

            ' Personal references follow the same shift: the PF fields go to reference 1, and PF…1
            ' goes to reference 2.
            txtBuyPerRefName1.Text = .PFName
            txtBuyPerRefAddr1.Text = .PFAddress
            txtBuyPerRefCity1.Text = .PFCity
            txtBuyPerRefState1.Text = .PFState
            txtBuyPerRefZip1.Text = .PFPostal
            txtBuyPerRefPhone1.Text = .PFPhone
            txtBuyPerRefYrs1.Text = .PFYears
            txtBuyPerRefMo1.Text = .PFMonths

            txtBuyPerRefName2.Text = .PFName1
            txtBuyPerRefAddr2.Text = .PFAddress1
            txtBuyPerRefCity2.Text = .PFCity1
            txtBuyPerRefState2.Text = .PFState1
            txtBuyPerRefZip2.Text = .PFPostal1
            txtBuyPerRefPhone2.Text = .PFPhone1
            txtBuyPerRefYrs2.Text = .PFYears1
            txtBuyPerRefMo2.Text = .PFMonths1

        End With
    End Sub
#End Region
End Class
