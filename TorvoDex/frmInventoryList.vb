''' <summary>
''' A vehicle inventory list form that runs a vehicle search, shows the results in a grid and opens
''' a details dialog when a row is double-clicked. The search limit and search field come from two
''' option sets and are passed to CalvaLia.csVehicleSearch, and the results are bound to lvResults.
''' Loading the form and changing the limit rerun the search, while changing the search field only
''' moves the ascending sort indicator. Hidden column 0 holds the vehicle ID that the double-click
''' handler reads.
''' </summary>
Public Class frmInventoryList

#Region "Refresh DB"

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reruns the search and rebinds the grid. The limit is read from uosLimitTo inside this
    ''' method, so callers get the same search whatever they pass as sSort.
    ''' </summary>
    Private Sub refreshdb(Optional ByVal sSort As String = "")
        Dim vehSearch As New CalvaLia.csVehicleSearch

        ' Defaults to the first option when none is checked, so CheckedItem is not Nothing when it
        ' is read below.
        If uosSearchBy.CheckedIndex = -1 Then
            Me.uosSearchBy.CheckedIndex = 0
        End If

        vehSearch.SearchLimitBy = Me.uosLimitTo.CheckedItem.DataValue.ToString
        vehSearch.SearchBy = Me.uosSearchBy.CheckedItem.DataValue.ToString
        vehSearch.SearchVehicles()

        ' An empty ErrorReturn means success. On an error the message is shown and the grid keeps
        ' its previous data source.
        If vehSearch.ErrorReturn = "" Then
            Me.lvResults.DataSource = vehSearch.DataOut
        Else
            MessageBox.Show(vehSearch.ErrorReturn)
        End If
        vehSearch = Nothing

        'Hide All sort indicators and set active one
        Try
            ' Clears every sortable column before marking one, so only one indicator shows at a
            ' time.
            Me.lvResults.DisplayLayout.Bands(0).Columns(1).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
            Me.lvResults.DisplayLayout.Bands(0).Columns(6).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
            Me.lvResults.DisplayLayout.Bands(0).Columns(2).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
            Me.lvResults.DisplayLayout.Bands(0).Columns(3).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
            Me.lvResults.DisplayLayout.Bands(0).Columns(4).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
            Me.lvResults.DisplayLayout.Bands(0).Columns(7).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None

            ' Maps the search field to its grid column: StockNumber to 1, VinNumber to 6,
            ' VehicleYear to 2, Make to 3, Model to 4 and License to 7. Any other value leaves
            ' every indicator cleared. uosSearchBy_ValueChanged repeats this mapping, so the two
            ' must be changed together.
            Select Case Me.uosSearchBy.Value.ToString
                Case "StockNumber"
                    Me.lvResults.DisplayLayout.Bands(0).Columns(1).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                Case "VinNumber"
                    Me.lvResults.DisplayLayout.Bands(0).Columns(6).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                Case "VehicleYear"
                    Me.lvResults.DisplayLayout.Bands(0).Columns(2).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                Case "Make"
                    Me.lvResults.DisplayLayout.Bands(0).Columns(3).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                Case "Model"
                    Me.lvResults.DisplayLayout.Bands(0).Columns(4).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                Case "License"
                    Me.lvResults.DisplayLayout.Bands(0).Columns(7).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            End Select
        Catch
            Err.Clear()
        End Try
    End Sub

#End Region

#Region "Vehicle Line Item events and functions"

    ''' <summary>
    ''' Before the grid scrolls, a selected row other than the first (Index of 1 or more) is
    ''' deselected, while a selection on row 0 is kept.
    ''' </summary>
    Private Sub lvResults_BeforeRowRegionScroll(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowRegionScrollEventArgs) Handles lvResults.BeforeRowRegionScroll
        Try
            If Me.lvResults.Selected.Rows.Count <> 0 Then
                If Me.lvResults.Selected.Rows(0).Index >= 1 Then
                    Me.lvResults.Selected.Rows(0).Selected = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Opens the details dialog for the first selected row, using the ID in hidden column 0. The
    ''' dialog is modal, so this list waits until it closes.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            If Me.lvResults.Selected.Rows.Count <> 0 Then
                Dim frmVehDet As New frmVehDetails
                ' CLng throws if the cell text is not numeric. The Catch below then writes the
                ' message to the console and no dialog opens.
                frmVehDet.VehID = CLng(Me.lvResults.Selected.Rows(0).Cells(0).Text)
                frmVehDet.vdLoadVehicle()
                frmVehDet.ShowDialog()
                frmVehDet = Nothing
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message.ToString)
            Err.Clear()
        End Try
    End Sub

    Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvResults.InitializeLayout
        ' Single row selection with whole-row click makes Selected.Rows(0) the one row the scroll
        ' and double-click handlers act on.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ' Column 0 holds the vehicle ID and is hidden from view but still read on double-click.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

#End Region


    Private Sub frmInventoryList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refreshdb()
    End Sub


    Private Sub uosSearchBy_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uosSearchBy.ValueChanged
        ' With no rows there is nothing to mark, so the handler exits. This handler never runs a
        ' new search; only a limit change or form load does.
        If Me.lvResults.Rows.Count = 0 Then Exit Sub

        Me.lvResults.DisplayLayout.Bands(0).Columns(1).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        Me.lvResults.DisplayLayout.Bands(0).Columns(6).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        Me.lvResults.DisplayLayout.Bands(0).Columns(2).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        Me.lvResults.DisplayLayout.Bands(0).Columns(3).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        Me.lvResults.DisplayLayout.Bands(0).Columns(4).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        Me.lvResults.DisplayLayout.Bands(0).Columns(7).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None


        Select Case Me.uosSearchBy.Value.ToString
            Case "StockNumber"
                Me.lvResults.DisplayLayout.Bands(0).Columns(1).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case "VehicleYear"
                Me.lvResults.DisplayLayout.Bands(0).Columns(2).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case "Make"
                Me.lvResults.DisplayLayout.Bands(0).Columns(3).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case "Model"
                Me.lvResults.DisplayLayout.Bands(0).Columns(4).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case "VinNumber"
                Me.lvResults.DisplayLayout.Bands(0).Columns(6).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case "License"
                Me.lvResults.DisplayLayout.Bands(0).Columns(7).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        End Select

    End Sub

    ''' <summary>
    ''' A new limit runs a fresh search, and the sort indicator is then set again from the current
    ''' search field.
    ''' </summary>
    Private Sub uosLimitTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uosLimitTo.ValueChanged
        refreshdb(Me.uosLimitTo.Value.ToString)
    End Sub
End Class
