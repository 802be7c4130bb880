Imports System.Data.SqlClient

Partial Public Class frmSystemDefaults
    Inherits System.Windows.Forms.Form


#Region "Local Fields"
    ''' <summary>
    ''' Default Long value 0 until a lender row is picked and parsed.
    ''' </summary>
    Private lLenderID As Long
#End Region


    Private cSystem As CalvaLia.csSystemSettings

    ''' <summary>
    ''' The three yes/no dropdowns share this layout: one row selectable, a click on any cell
    ''' selects the whole row, and headers are hidden.
    ''' </summary>
    Private Sub cboCalculateOddDays_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCalculateOddDays.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboAllowPrePaidFinance_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboAllowPrePaidFinance.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboCrgIntOnPrePaid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCrgIntOnPrePaid.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub frmSystemDefaults_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        cSystem = Nothing
    End Sub

    Private Sub cboDefaultLender_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboDefaultLender.RowSelected
        Try
            ' The lender number is read from the row's second cell (index 1). If no row is
            ' selected or the text is not a whole number, the exception is caught and lLenderID
            ' keeps its previous value.
            lLenderID = Convert.ToInt64(cboDefaultLender.SelectedRow.Cells(1).Text.ToString())
        Catch b As Exception
            Err.Clear()
        End Try
    End Sub


End Class
