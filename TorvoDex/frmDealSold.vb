''' <summary>
''' Records a deal as sold. The save button first builds an amortization schedule and loads the
''' deal's deferred-down rows from the shared deal form. For the two in-house options it then
''' creates a financing account with that schedule and attaches the deferred rows to the new
''' account's ID. Unless that account save fails, it marks the deal completed and the vehicle sold,
''' and calls the deal form's save routines. Both tables must be filled before SaveAccount runs, and
''' lAccountID carries the new account's ID from SaveAccount to the deferred-down update.
''' </summary>
Public Class frmDealSold
    ''' <summary>
    ''' Stays zero until SaveAccount stores the ID of the inserted account.
    ''' </summary>
    Private lAccountID As Long = 0
    Private dtAmort As DataTable = New DataTable("Amort Schedule")
    Private dtDeffered As DataTable = New DataTable("Deffered")
    Private Sub frmDealSold_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The closing date later becomes the account's sales date in SaveAccount.
        udClosingdate.Value = Date.Today
        udFundingDate.Value = Date.Today
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    Private Function SaveAccount() As Boolean
        ' dtAmort is Nothing only when FillAmortSchedule caught an exception.
        If dtAmort Is Nothing Then
            MessageBox.Show("The amortization schedule could not be calculated for this deal.")
            Return False
        End If
        Dim clsAcct As CalvaLia.csAccount = New CalvaLia.csAccount()

        clsAcct.DealID = frmDeals.GlobalForm.DealID
        clsAcct.AcctNumber = txtAccountNumber.Text
        clsAcct.VehicleID = frmDeals.GlobalForm.VehID
        clsAcct.CustomerID = frmDeals.GlobalForm.CustomerID
        clsAcct.CoCustomerID = frmDeals.GlobalForm.CoCustomerID
        clsAcct.AcctStatus = 1
        clsAcct.SalesDate = Convert.ToDateTime(udClosingdate.Value)
        clsAcct.TotalAmtFinanced = frmDeals.GlobalForm.cDeal.TotalAmtFinanced
        clsAcct.TotalFinanceCharge = frmDeals.GlobalForm.cDeal.TotalFinanceCharge
        clsAcct.TotalofPayments = frmDeals.GlobalForm.cDeal.TotalofPayments
        clsAcct.TDefeeredDown = frmDeals.GlobalForm.cDeal.TDefeeredDown
        clsAcct.LoanFreq = frmDeals.GlobalForm.cDeal.LoanFreq
        clsAcct.LoanTerm = CInt(frmDeals.GlobalForm.cDeal.LoanTerm)
        clsAcct.LoanIntRate = frmDeals.GlobalForm.cDeal.LoanIntRate
        clsAcct.LoanAddOnRate = 0.0
        clsAcct.PaymentAmount = frmDeals.GlobalForm.cDeal.PaymentAmount
        clsAcct.InsertAccount()
        ' An AcctID of zero is taken to mean the insert failed.
        lAccountID = clsAcct.AcctID

        clsAcct.InsertAmortSchedule(dtAmort)
        ' Errors from the inserts are shown but do not stop the method, because success depends
        ' only on the account ID.
        If clsAcct.ErrorReturn <> "" Then MessageBox.Show(clsAcct.ErrorReturn)
        clsAcct = Nothing
        ' With a zero ID the function reaches its end without a Return, so it yields the Boolean
        ' default, False.
        If lAccountID <> 0 Then
            Return True
        End If
    End Function
    Private Sub cmdSaveSold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveSold.Click
        Dim clsAccount As CalvaLia.csAccount = New CalvaLia.csAccount

        FillAmortSchedule()
        FillDefferedDown()
        ' The Select has no Case Else, so any value other than the two in-house options skips
        ' account creation, "OutSide" included.
        Select Case uosLimitTo.CheckedItem.DataValue.ToString
            Case "OutSide"
                'DO not do anything
            Case "InhouseDeferred", "InHouseALL"
                If SaveAccount() = True Then
                    ' Deferred rows are written only after the account exists, because the update
                    ' needs its ID.
                    If dtDeffered.Rows.Count <> 0 Then
                        clsAccount.UpdateDefferedDown(dtDeffered, lAccountID)
                        If clsAccount.ErrorReturn <> "" Then MessageBox.Show(clsAccount.ErrorReturn)
                    End If
                Else
                    MessageBox.Show("The financing account could not be saved. The deal was not saved.")
                    ' Leaving here keeps the deal and vehicle unchanged and the form open.
                    Exit Sub
                End If
        End Select
        ' Status and the sold flag are set on the shared objects before the deal form's routines
        ' below run.
        UpdateDealandVehicle()
        ' These saves run for every option, including outside financing. SaveDeal saves a named
        ' co-buyer, so a deal without one adds no customer.
        frmDeals.GlobalForm.MoveDealToForm()
        frmDeals.GlobalForm.DealDetails()
        frmDeals.GlobalForm.SaveDeal()
        frmDeals.GlobalForm.SaveCustomer()
        Me.Close()
    End Sub
    Private Sub FillAmortSchedule()
        Dim clsFinance As CalvaLia.csFinance = New CalvaLia.csFinance
        ' Any exception clears dtAmort, so SaveAccount will not create an account without a
        ' schedule.
        Try
            clsFinance.Payments = CInt(frmDeals.GlobalForm.cDeal.LoanTerm)
            clsFinance.IntRate = frmDeals.GlobalForm.cDeal.LoanIntRate
            clsFinance.Principal = frmDeals.GlobalForm.cDeal.TotalAmtFinanced
            clsFinance.StartDate = frmDeals.GlobalForm.cDeal.LoanFirstDueDate
            clsFinance.ReturnPaymentAmt()
            ' The payment amount is computed first, and then the schedule is built and read back
            ' from AmortSch.
            clsFinance.Return78AmortSchedule()
            dtAmort = clsFinance.AmortSch
        Catch
            dtAmort = Nothing
        Finally
            clsFinance = Nothing
        End Try
    End Sub
    Private Sub FillDefferedDown()
        Dim clsDeferred As CalvaLia.csDeferred = New CalvaLia.csDeferred
        clsDeferred.DealID = frmDeals.GlobalForm.DealID
        ' The rows selected for the current deal ID replace the table. If no rows are selected,
        ' the save skips the deferred update.
        clsDeferred.SelectAllDeferredDownDealID()
        dtDeffered = clsDeferred.DataOut
        clsDeferred = Nothing
    End Sub
    Private Sub UpdateDealandVehicle()
        frmDeals.GlobalForm.cDeal.DealStatus = "Completed"
        frmDeals.GlobalForm.cVeh.Sold = "Yes"
    End Sub
End Class
