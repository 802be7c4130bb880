''' <summary>
''' Edits the two trade-ins of the deal open in frmDeals.GlobalForm: allowance, payoff and actual
''' cash value for each. LoadTradeIns copies the shared cDealTrades record into the six input boxes.
''' OK copies the boxes back, recomputes the deal's trade totals on cDeal and refreshes the deal
''' form. The two trade buttons open a vehicle details dialog for their slot.
''' </summary>
Public Class frmSDealTradeIns

#Region "Save Trade Ins"

    ''' <summary>
    ''' The six values are written to the trade record before Total runs, so the record and the deal
    ''' totals come from the same entries. If any step throws, the message is shown and the form
    ''' stays open.
    ''' </summary>
    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            With frmDeals.GlobalForm.cDealTrades
                .TrdAllowance1 = CType(txtTradeAllow1.Value, Double)
                .TrdPayOff1 = CType(txtPayOff1.Value, Double)
                .TrdACV1 = CType(txtACV1.Value, Double)
                .TrdAllowance2 = CType(txtTradeAllow2.Value, Double)
                .TrdPayOff2 = CType(txtPayOff2.Value, Double)
                .TrdACV2 = CType(txtACV2.Value, Double)
            End With
            Total()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Callers run this before showing the form, so editing starts from the stored trade values
    ''' rather than empty boxes.
    ''' </summary>
    Public Sub LoadTradeIns()
        txtTradeAllow1.Focus()
        With frmDeals.GlobalForm.cDealTrades
            txtTradeAllow1.Value = .TrdAllowance1
            txtPayOff1.Value = .TrdPayOff1
            txtACV1.Value = .TrdACV1
            txtTradeAllow2.Value = .TrdAllowance2
            txtPayOff2.Value = .TrdPayOff2
            txtACV2.Value = .TrdACV2
        End With
    End Sub

    Private Sub frmSDealTradeIns_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTradeAllow1.Select()
    End Sub

    ''' <summary>
    ''' Example: allowances 5000 and 3000 with payoffs 2000 and 0 give TTradeIns 8000, TPayOff 2000
    ''' and TNetTrade 6000.
    ''' </summary>
    Private Function Total() As Double
        Dim dTradeAll1 As Decimal = txtTradeAllow1.Value
        Dim dPayOff1 As Decimal = txtPayOff1.Value
        Dim dACV1 As Decimal = txtACV1.Value
        Dim dTradeAll2 As Decimal = txtTradeAllow2.Value
        Dim dPayOff2 As Decimal = txtPayOff2.Value
        Dim dACV2 As Decimal = txtACV2.Value
        frmDeals.GlobalForm.cDeal.TTradeIns = dTradeAll1 + dTradeAll2
        frmDeals.GlobalForm.cDeal.TPayOff = dPayOff1 + dPayOff2
        frmDeals.GlobalForm.cDeal.TNetTrade = (dTradeAll1 + dTradeAll2) - (dPayOff1 + dPayOff2)
        ' The refresh comes after the three totals are set, so the deal form shows the new
        ' figures.
        frmDeals.GlobalForm.MoveDealToForm()
        frmDeals.GlobalForm.DealDetails()
    End Function

#End Region

    Private Sub cmdTrade1_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrade1.Click
        Dim frmVeh As New frmVehDetails

        ' Load Vehicle If..
        If frmDeals.GlobalForm.cDealTrades.TrdStock1 <> 0 Then
            frmVeh.VehID = frmDeals.GlobalForm.cDealTrades.TrdStock1
            frmVeh.vdLoadVehicle()
        Else
            frmVeh.SetTradeNumber("Trade1")
        End If
        frmVeh.ShowDialog()
        frmVeh = Nothing
    End Sub

    ''' <summary>
    ''' Closes without copying anything into the trade record or the deal.
    ''' </summary>
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdTrade2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrade2.Click
        Dim frmVeh As New frmVehDetails

        ' Load Vehicle If..
        If frmDeals.GlobalForm.cDealTrades.TrdStock2 <> 0 Then
            frmVeh.VehID = frmDeals.GlobalForm.cDealTrades.TrdStock2
            frmVeh.vdLoadVehicle()
        Else
            frmVeh.SetTradeNumber("Trade2")
        End If
        frmVeh.ShowDialog()
        frmVeh = Nothing
    End Sub

End Class
