' A vehicle search dialog. The user picks a limit and a search field and types text, and OK runs
' the search and binds the results to the grid. Double-clicking a row passes that row's hidden
' first-column vehicle ID to the caller named in OwnerFrom. Before that, callers must set
' OwnerFrom. For the frmVehDetails and frmQuickDeal cases they must also set the matching
' write-only property.
Imports CalvaLia
Public Class frmSDealVehicle

#Region "Private Variables"
    Private fmVeh As frmVehDetails
#End Region

#Region "Public Variables"
    Public WriteOnly Property fVeh() As frmVehDetails
        Set(ByVal Value As frmVehDetails)
            fmVeh = Value
        End Set
    End Property

    Public WriteOnly Property fQuickDeal() As frmQuickDeal
        Set(ByVal Value As frmQuickDeal)
            fmQuickDeal = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to empty. With an empty or unrecognised value, a double-click matches no Case and
    ''' does nothing.
    ''' </summary>
    Private sOwner As String = ""
    Private fmQuickDeal As frmQuickDeal

    Public Property OwnerFrom() As String
        Get
            Return sOwner
        End Get
        Set(ByVal Value As String)
            sOwner = Value
        End Set
    End Property
#End Region

    Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the checked limit and search-by values and the text into a csVehicleSearch. It binds
    ''' DataOut to the grid only when ErrorReturn is empty and otherwise shows the error text. Any
    ''' exception is reported with its description and number.
    ''' </summary>
    Private Sub refreshdb(Optional ByVal sSort As String = "")
        Dim oVehSearch As New csVehicleSearch

        Try
            oVehSearch.SearchLimitBy = uosLimitTo.CheckedItem.DataValue.ToString
            oVehSearch.SearchBy = uosSearchBy.CheckedItem.DataValue.ToString
            oVehSearch.SearchText = txtSearchText.Text

            oVehSearch.SearchVehicles()

            If oVehSearch.ErrorReturn = "" Then
                lvResults.DataSource = oVehSearch.DataOut
            Else
                MessageBox.Show(oVehSearch.ErrorReturn)
            End If

        Catch ex As Exception
            MsgBox(Err.Description & " " & Err.Number)
            Err.Clear()
        Finally
            oVehSearch = Nothing
        End Try

        ' Sits after the Try block, so the cursor is reset whether the search succeeded or failed.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        If lvResults.Selected.Rows.Count <> 0 Then
            Select Case sOwner
                Case "frmMain"
                    fmVeh = New frmVehDetails
                    fmVeh.VehID = lvResults.Selected.Rows(0).Cells(0).Text
                    fmVeh.vdLoadVehicle()
                    fmVeh.ShowDialog()
                    fmVeh = Nothing
                Case "frmDeals"
                    ' This caller receives the ID as Int64, while the other callers get the cell
                    ' text unchanged.
                    frmDeals.GlobalForm.VehID = Convert.ToInt64(lvResults.Selected.Rows(0).Cells(0).Text)
                    frmDeals.GlobalForm.LoadVehicle()
                    Me.Close()
                Case "frmVehDetails"
                    ' Reloads the form passed in through fVeh instead of opening a new one.
                    fmVeh.VehID = lvResults.Selected.Rows(0).Cells(0).Text
                    fmVeh.vdLoadVehicle()
                    fmVeh = Nothing
                    Me.Close()
                Case "frmQuickDeal"
                    fmQuickDeal.GetVehInfo(lvResults.Selected.Rows(0).Cells(0).Text)
                    fmQuickDeal = Nothing
                    Me.Close()
            End Select
        End If
    End Sub

    Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvResults.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ' Hides the ID column while double-click can still read it from Cells(0).
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub uosLimitTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uosLimitTo.ValueChanged
        ' Re-runs the search only when results are already shown, so an empty grid stays empty
        ' until OK is clicked.
        If lvResults.Rows.Count <> 0 Then
            refreshdb(uosLimitTo.Value.ToString)
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If CStr(uosSearchBy.Value) <> "" Then refreshdb()
    End Sub
End Class
