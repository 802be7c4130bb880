''' <summary>
''' Loads buyers into the lvResults grid when the form opens and shows a modal detail dialog when a
''' row is double-clicked. The Load handler calls LoadCustomers, which binds the search result to
''' the grid. InitializeLayout sets single-row selection and hides the first column. The
''' double-click handler reads that hidden first cell as an Integer and passes it to
''' frmCustomerInfo.LoadCustomer before showing the dialog.
''' </summary>
Public Class frmCustomerList

#Region "Loads The Buyer List"
	Public Sub LoadCustomers()
		Dim lclsBuyerSearch As New CalvaLia.csBuyerSearch
		Try
			lclsBuyerSearch.SearchBuyers()
			' An empty ErrorReturn counts as success; any other text is shown and the grid's data
			' source is left unchanged.
			If lclsBuyerSearch.ErrorReturn = "" Then
				lvResults.DataSource = lclsBuyerSearch.DataOut
			Else
				MessageBox.Show(lclsBuyerSearch.ErrorReturn)
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message)
		Finally
			lclsBuyerSearch = Nothing
		End Try
		' Runs after success, a reported error or a caught exception.
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
#End Region

#Region "Close The Customer List Screen"
	Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
		Close()
	End Sub
#End Region

#Region "Control The List Box So No Bubbling Occurs"
	Private Sub lvResults_BeforeRowRegionScroll(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowRegionScrollEventArgs) Handles lvResults.BeforeRowRegionScroll
		Try
			If lvResults.Selected.Rows.Count <> 0 Then
				' A selected row at index 1 or higher is deselected; a selection on row 0 is kept.
				If lvResults.Selected.Rows.Item(0).Index >= 1 Then lvResults.Selected.Rows.Item(0).Selected = False
			End If
		Catch ex As Exception
			MessageBox.Show(Err.Description & " " & Err.Number)
			Err.Clear()
		End Try
	End Sub
#End Region

#Region "Handle Customer Info Being Called"
	Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
		Try
			If lvResults.Selected.Rows.Count <> 0 Then
				Dim lfrmCustomerList As New frmCustomerInfo
				' Non-numeric text makes CType throw; the Catch discards it silently and no dialog
				' opens.
				lfrmCustomerList.LoadCustomer(CType(lvResults.Selected.Rows.Item(0).Cells.Item(0).Text, Integer))
				lfrmCustomerList.ShowDialog()
				lfrmCustomerList = Nothing
			End If
		Catch ex As Exception
			Err.Clear()
		End Try
	End Sub
#End Region

#Region "Sets The Layout For The List View Control"
	Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvResults.InitializeLayout
		Try
			e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
			e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
			e.Layout.AutoFitColumns = True
			' The column is hidden but is still read by the double-click handler.
			e.Layout.Bands(0).Columns(0).Hidden = True
		Catch
			MessageBox.Show(Err.Description & " " & Err.Number)
			Err.Clear()
		End Try
	End Sub
#End Region

#Region "Handle Loading The Customer List"
	Private Sub frmCustomerList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		LoadCustomers()
	End Sub
#End Region

End Class
