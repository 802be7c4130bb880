' A deal search dialog kept as one shared instance, rebuilt whenever the stored one is missing or
' disposed. The search text and three option sets are copied into a csDealSearch, and its results
' are bound to the grid, or its error text is shown. Double-clicking a row passes that row's
' hidden first-column ID to the shared frmDeals form, then closes this dialog. PendingDeals and
' CompletedDeals preset the status option and run the search directly.
Imports Infragistics.Win.UltraWinGrid

Public Class frmDealSearch
    Inherits System.Windows.Forms.Form

#Region "GLOBALFORM"

    Private Shared m_GlobalForm As frmDealSearch

    Public Shared Property GlobalForm() As frmDealSearch
        Get
            ' A closed form keeps its reference, so checking IsDisposed stops the getter from
            ' returning a form that can no longer be used.
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmDealSearch
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmDealSearch)
            m_GlobalForm = Value
        End Set
    End Property

#End Region

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Clearing the shared reference makes the next GlobalForm access build a new form with its
        ' default criteria.
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub refreshdb()

        Dim dealsearch As New CalvaLia.csDealSearch()

        dealsearch.SearchText = Me.txtSearchText.Text
        dealsearch.SearchBy = CStr(Me.uosSearchBy.Value)
        dealsearch.LimitDeal = CStr(Me.uosDealType.Value)
        dealsearch.LimitStatus = CStr(Me.uosInclude.Value)


        dealsearch.GetSearchResults()

        Console.WriteLine(dealsearch.SQL)


        ' An empty ErrorReturn marks success, and on failure the grid keeps its previous data
        ' source.
        If dealsearch.ErrorReturn = "" Then
            Me.lvResults.DataSource = dealsearch.DataOut
        Else
            MessageBox.Show(dealsearch.ErrorReturn)

        End If

        Cursor.Current = Cursors.Default
    End Sub


    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvResults.DoubleClick

        ' Does nothing when no row is selected.
        If lvResults.Selected.Rows.Count <> 0 Then
            ' Cell 0 is the ID column hidden in InitializeLayout, and DealID is set before
            ' LoadDeal and DealDetails run.
            frmDeals.GlobalForm.DealID = Convert.ToInt64(lvResults.Selected.Rows(0).Cells(0).Text)
            frmDeals.GlobalForm.LoadDeal(CInt(lvResults.Selected.Rows(0).Cells(0).Text))
            frmDeals.GlobalForm.DealDetails()
            GlobalForm = Nothing
            Me.Close()
        End If
    End Sub

    Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvResults.InitializeLayout
        ' The Override property allows us to set the select type for the grid.  
        e.Layout.Override.SelectTypeRow = SelectType.Single

        ' Any cell click selects its whole row, so the double-click handler finds that row in
        ' Selected.Rows.
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect

        'Hiding ID
        e.Layout.Bands(0).Columns(0).Hidden = True

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click


        ' With no search field chosen, the button does nothing.
        If CStr(Me.uosSearchBy.Value) = "" Then

            Exit Sub
        Else

            refreshdb()
        End If

    End Sub

    Public Sub PendingDeals()

        ' Index 0 is the "Pending" item; a search closed from its window box keeps the last one.
        Me.uosInclude.CheckedIndex = 0
        refreshdb()

    End Sub

    Public Sub CompletedDeals()
        ' Index 2 of the status options is preset here, while index 0 is preset by PendingDeals.
        Me.uosInclude.CheckedIndex = 2
        refreshdb()

    End Sub

End Class
