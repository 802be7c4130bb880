''' <summary>
''' Service contract 1 or 2 of the deal. Works on frmDeals.GlobalForm.cServiceContract1 or
''' cServiceContract2, picked by WhichContract; the deal writes the record when it is saved.
''' </summary>
Public Class frmDealWarranties
    ''' <summary>
    ''' The contract record's ID, 0 for a contract not yet stored.
    ''' </summary>
    Private lServiceContactID As Long = 0
    ''' <summary>
    ''' Only 2 selects the second contract; any other value, 0 included, falls to contract 1 in
    ''' Contract(), yet still appears in the header and is stored as WarrantyNum.
    ''' </summary>
    Private iWhichContract As Integer = 1

    ''' <summary>
    ''' Set this before LoadDealWarranty, which copies it into the contract's WarrantyID.
    ''' </summary>
    Public Property ServiceContactID() As Long
        Get
            Return lServiceContactID
        End Get
        Set(ByVal value As Long)
            lServiceContactID = value
        End Set
    End Property

    ''' <summary>
    ''' Set this before LoadDealWarranty, since it picks both the header text and the contract that
    ''' is read and written.
    ''' </summary>
    Public Property WhichContract() As Integer
        Get
            Return iWhichContract
        End Get
        Set(ByVal value As Integer)
            iWhichContract = value
        End Set
    End Property

    ''' <summary>
    ''' LoadDealWarranty and cmdOK both go through this, so they work on the contract held by
    ''' frmDeals.GlobalForm.
    ''' </summary>
    Private Function Contract() As CalvaLia.csDealWarranties
        If iWhichContract = 2 Then Return frmDeals.GlobalForm.cServiceContract2
        Return frmDeals.GlobalForm.cServiceContract1
    End Function

    ''' <summary>
    ''' The provider list is bound before any contract value is shown.
    ''' </summary>
    Public Sub LoadDealWarranty()
        Dim objWarranty As New CalvaLia.csListWarranty
        Try
            ' The providers set up under Warranty Providers fill the list.
            objWarranty.SelectAllListWarranty()
            ucProvider.DataSource = objWarranty.DataOut
            npDealWarranties.HeaderText = "Service Contract " & iWhichContract
            Me.Text = npDealWarranties.HeaderText
            With Contract()
                ' Only the ID is assigned here, and nothing is reloaded; the fields below show
                ' whatever the contract already holds.
                .WarrantyID = lServiceContactID
                ucProvider.Text = .Provider
                txtPolicyNumber.Text = .PolicyNumber
                txtContractPrice.Value = .ContractPrice
                txtContractCost.Value = .ContractCost
                txtContractDeductable.Value = .ContractDeductable
                txtContractMiles.Value = .ContractMiles
                txtContractTerm.Value = .ContractTerm
            End With
        Catch
            ' A failure leaves the remaining fields at their earlier values, and objWarranty is
            ' still released after the Try.
            MessageBox.Show(Err.Number & " " & Err.Description)
        End Try
        objWarranty = Nothing
    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            With Contract()
                .DealID = frmDeals.GlobalForm.DealID
                .WarrantyNum = iWhichContract
                .Provider = ucProvider.Text
                .PolicyNumber = txtPolicyNumber.Text
                ' If a conversion throws, the fields assigned before it are already changed on the
                ' contract, the deal is not recalculated and the form stays open.
                .ContractPrice = CType(txtContractPrice.Value, Double)
                .ContractCost = CType(txtContractCost.Value, Double)
                .ContractDeductable = CType(txtContractDeductable.Value, Double)
                .ContractMiles = CType(txtContractMiles.Value, Long)
                .ContractTerm = CType(txtContractTerm.Value, Long)
                ' The deal takes the contract's price as its service contract amount.
                If iWhichContract = 2 Then
                    frmDeals.GlobalForm.txtServiceContract2.Text = CurrencyToZero(.ContractPrice)
                Else
                    frmDeals.GlobalForm.txtServiceContract1.Text = CurrencyToZero(.ContractPrice)
                End If
            End With
            ' This runs after the service contract amount is written, so the recalculation uses
            ' the new price.
            frmDeals.GlobalForm.DealDetails()
            ' The form closes only when every step above has succeeded.
            Me.Close()
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picking a provider brings in its contract terms; columns follow SelectAllListWarranty.
    ''' </summary>
    Private Sub ucProvider_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles ucProvider.RowSelected
        ' With no row selected, the fields keep what they hold.
        If ucProvider.SelectedRow Is Nothing Then Exit Sub
        With ucProvider.SelectedRow
            ' Cells 15 to 20 are fixed positions in the provider list, so a change to its column
            ' order must be matched here.
            txtPolicyNumber.Text = .Cells(15).Text
            txtContractMiles.Value = FieldToDouble(.Cells(16).Text)
            txtContractTerm.Value = FieldToDouble(.Cells(17).Text)
            txtContractCost.Value = FieldToDouble(.Cells(18).Text)
            txtContractPrice.Value = FieldToDouble(.Cells(19).Text)
            txtContractDeductable.Value = FieldToDouble(.Cells(20).Text)
        End With
    End Sub

    Private Sub ucProvider_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucProvider.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Only the company name shows; the other columns are read when a row is picked.
        For i As Integer = 1 To e.Layout.Bands(0).Columns.Count - 1
            e.Layout.Bands(0).Columns(i).Hidden = True
        Next
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
End Class
