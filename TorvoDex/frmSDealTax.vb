' Lets the user pick a county tax rate from a grid and pushes it into the deal form. On load the
' grid is filled with county rows. A double-click copies the selected row's rate and county into
' frmDeals.GlobalForm, recalculates the sales tax and closes this form. The edit button opens a
' county list dialog that holds a reference back to this form.
Option Explicit On 
Option Strict On

Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Public Class frmSDealTax
    Public Sub LoadCounties()
        Try

            Dim mDropDown As New CalvaLia.csDropDowns

            lvResults.DataSource = mDropDown.dtCountiesOut
            mDropDown = Nothing

        Catch ex As Exception

            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        ' A double-click with no selected row changes nothing.
        If Me.lvResults.Selected.Rows.Count() = 0 Then Return
        frmDeals.GlobalForm.txtTaxPercent.Text = Replace(frmDeals.GlobalForm.txtTaxPercent.Text, "%", "")
        ' The "%" is stripped and then appended once, so a cell of "6.5%" or "6.5" both become
        ' "6.5%".
        frmDeals.GlobalForm.txtTaxPercent.Text = Replace(Me.lvResults.Selected.Rows(0).Cells(2).Text, "%", "") & "%"
        frmDeals.GlobalForm.txtTaxCounty.Text = Me.lvResults.Selected.Rows(0).Cells(1).Text
        frmDeals.GlobalForm.txtSalesTaxAmt.Text = frmDeals.GlobalForm.CalcTax
        frmDeals.GlobalForm.DealDetails()
        Me.Close()
    End Sub

    Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvResults.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect

        e.Layout.AutoFitColumns = True
        ' Column 0 is hidden; double-click reads cells 1 and 2.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub frmSDealTax_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadCounties()
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        Dim newCounties As New frmListCounties

        newCounties.fDealTax = Me
        newCounties.LoadCounties()
        newCounties.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        newCounties.Dispose()

        newCounties = Nothing

    End Sub
End Class
