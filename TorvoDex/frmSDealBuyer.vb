''' <summary>
''' Searches buyers and hands the chosen one to whichever form opened this dialog. cmdOK runs
''' refreshdb, which passes the search text and the selected option's DataValue to csBuyerSearch and
''' either binds its DataOut to the grid or shows its ErrorReturn. On double-click, the row's hidden
''' first cell is read as the customer ID and routed according to BuyOwner, which the caller sets
''' beforehand.
''' </summary>
Public Class frmSDealBuyer

    Inherits System.Windows.Forms.Form


#Region "Local Variables"

    ''' <summary>
    ''' While this stays empty, a double-click matches no case and does nothing.
    ''' </summary>
    Private sBuyOwner As String = ("")

#End Region

#Region "Properties"

    Property BuyOwner() As String

        Get
            Return sBuyOwner
        End Get

        Set(ByVal c As String)
            sBuyOwner = c
        End Set

    End Property

#End Region

    Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()

    End Sub

    Private Sub refreshdb()

        Dim cBuyerDB As New CalvaLia.csBuyerSearch

        Try

            cBuyerDB.SearchText = txtSearchText.Text

            ' refreshdb is only called from cmdOK after uosSearchBy has a non-empty Value.
            cBuyerDB.SearchBy = uosSearchBy.CheckedItem.DataValue.ToString

            cBuyerDB.SearchBuyers()

            ' An empty ErrorReturn is treated as success.
            If cBuyerDB.ErrorReturn = "" Then

                lvResults.DataSource = cBuyerDB.DataOut

            Else

                MessageBox.Show(cBuyerDB.ErrorReturn)

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        Finally

            ' Runs on success, on a reported error and after an exception.
            System.Windows.Forms.Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles lvResults.DoubleClick

        ' Cell 0 holds the ID even though InitializeLayout hides that column.
        If lvResults.Selected.Rows.Count <> 0 Then

            Select Case sBuyOwner

                Case "frmDeals"

                    ' The header text chooses buyer or co-buyer; any other text leaves the dialog
                    ' open with nothing loaded.
                    Select Case npsDealBuyerSearch.HeaderText

                        Case "Search Buyer Database"

                            frmDeals.GlobalForm.CustomerID = Convert.ToInt64 _
                                (lvResults.Selected.Rows(0).Cells(0).Text)

                            frmDeals.GlobalForm.LoadCustomer()

                            Me.Close()

                        Case "Search Co-Buyer Database"

                            frmDeals.GlobalForm.CoCustomerID = Convert.ToInt64 _
                                (lvResults.Selected.Rows(0).Cells(0).Text)

                            frmDeals.GlobalForm.LoadCoCustomer()

                            Me.Close()

                    End Select

                Case "frmMain"

                    Dim MyForm As New frmCustomerInfo

                    MyForm.LoadCustomer _
                        (CInt(lvResults.Selected.Rows(0).Cells(0).Text))

                    ' Unlike the frmCustomer case, this dialog stays open after the customer form
                    ' closes.
                    MyForm.ShowDialog()
                    MyForm.Dispose()
                    MyForm = Nothing

                Case "frmCustomer"

                    Dim MyForm As New frmCustomerInfo

                    MyForm.LoadCustomer _
                        (CInt(lvResults.Selected.Rows(0).Cells(0).Text))

                    MyForm.ShowDialog()

                    MyForm.Dispose()
                    MyForm = Nothing

                    Me.Close()

            End Select

        End If

    End Sub

    Private Sub lvResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) _
    Handles lvResults.InitializeLayout

        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

        ' Hides the ID column that the double-click handler reads.
        e.Layout.Bands(0).Columns(0).Hidden = True

    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' With no search option chosen, OK does nothing.
        If CType(uosSearchBy.Value, String) = "" Then

        Else

            Call refreshdb()

        End If

    End Sub

End Class
