''' -----------------------------------------------------------------------------
''' <summary>
''' Form to Add, remove, edit Deal Acessories for a particular deal.
''' </summary>
''' -----------------------------------------------------------------------------
Public Class frmSDealAccessories
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Zero means no saved item is loaded. Double-click or Edit sets it to the selected row's ID,
    ''' so Add/Update updates that row and Delete removes it. Saving, deleting and Clear Information
    ''' reset it to zero.
    ''' </summary>
    Dim lAccId As Long = 0
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' When this button was clicked it would insert a Deal Accessory For this
    ''' deal and update the lvAccessories list to reflect the new changes.
    ''' It would call FillAccessories routine to update the List.  If the lAccId
    ''' variable had a value then the routine would call UpdateDealAccessories
    ''' to update the transaction.  Otherwise it would call InsertDealAccessories
    ''' to insert a new Accessory for the deal.  The Add/Update button would also
    ''' Clear the values for the text boxes to start a new Accessory.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' All fields come straight from the controls. The taxable flag is stored as the combo's
        ' text, such as "Yes".
        Dim aObj As New CalvaLia.csDealAccessories
        Try
            With aObj
                .DealID = frmDeals.GlobalForm.DealID
                .AccDesc = cboDescription.Text
                .AccCost = txtItemCost.Value
                .AccRetail = txtItemRetail.Value
                .AccTaxable = cboItemTaxable.Text
            End With
            ' A nonzero ID means an existing row was loaded, so it is updated rather than inserted
            ' as a duplicate.
            If lAccId <> 0 Then
                aObj.AccessoryID = lAccId
                aObj.UpdateDealAccessories()
            Else
                aObj.InsertDealAccessories()
            End If
            ' The grid is reloaded before the fields are cleared. If the save throws, the catch
            ' skips the clearing, so the entry and lAccId stay in place for another try.
            Call FillAccessories()
            'If the update/insert was completed clear the forms and get ready for the next item
            cboDescription.Text = ""
            txtItemCost.Value = 0
            txtItemRetail.Value = 0
            ' After a save the taxable combo is left blank, not set back to the "Yes" default it
            ' gets on load.
            cboItemTaxable.Text = ""
            'Set the acc ID back to zero
            lAccId = 0
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' When the cmdCancel Button is clicked the form would close.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closing is where the deal total is written. It sums whatever rows the grid holds, and
        ' each add, update or delete reloads the grid first. An empty grid gives a total of 0.
        Dim nTotal As Double, x As Integer, nValue As Double
        'loop through the records and set the total value for the records

        For x = 0 To lvAccessories.Rows.Count - 1

            ' Cells(3) must stay the retail column, the same one InitializeLayout formats as
            ' currency.
            Dim lvValue As String = lvAccessories.Rows(x).Cells(3).Text
            nValue = CDbl(String.Format(lvValue, "C"))
            ' For example, rows with retail values of 100.00 and 250.50 give a total of 350.50.
            nTotal = nTotal + nValue

        Next

        'update the value in DEALS

        frmDeals.GlobalForm.cDeal.TAssessories = (nTotal)
        'calculate the tax

        frmDeals.GlobalForm.CalcTax()
        ' CalcTax runs after the new total is set and before the deal is moved to the form, so the
        ' form shows the recalculated tax.
        frmDeals.GlobalForm.MoveDealToForm()

        frmDeals.GlobalForm.DealDetails()
        Me.Close()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Function to call to FillAccessories in the lvGrid
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub FillAccessories()
        Dim aObj As New CalvaLia.csDealAccessories
        Try
            aObj.DealID = frmDeals.GlobalForm.DealID
            aObj.SelectAllDealAccessoriesDealID()
            If aObj.ErrorReturn = "" Then
                lvAccessories.DataSource = aObj.DataOut
            Else
                MessageBox.Show(aObj.ErrorReturn)
            End If
        Catch ex As Exception
            ' The wait cursor is put back before the message box, so the message is not shown
            ' under a busy cursor.
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        Finally
            aObj = Nothing
        End Try

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' on Form load run the FillAccessories routine to populate the values of the 
    ''' listview lvAccessories
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub frmSDealDefferedDown_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Array list of After Market Items
        Dim oDropDowns As New CalvaLia.csDropDowns
        cboDescription.DataSource = oDropDowns.dtAftermarketOut
        cboItemTaxable.DataSource = oDropDowns.dtYesNoOut
        oDropDowns = Nothing
        ' The combo sources are set before the grid is filled. The default taxable text is applied
        ' after its list exists.
        Call FillAccessories()
        cboDescription.Select()
        cboItemTaxable.Text = "Yes"
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Initalize the layout of the grid
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub lvAccessories_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvAccessories.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            ' Column 0 holds the accessory ID. It is hidden from view, but Edit and double-click
            ' read it from Cells(0).
            .Bands(0).Columns(0).Hidden = True
            ' Columns 2 and 3 are cost and retail. Edit strips only the "$" from these formatted
            ' values before CDec, so "$1,250.00" becomes 1250. A format with other symbols would
            ' need matching parsing.
            .Bands(0).Columns(2).Format = "$#,##0.00"
            .Bands(0).Columns(3).Format = "$#,##0.00"
        End With
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Clear the information fields.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cmdUndo_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUndo.Click
        cboDescription.Text = ""
        txtItemCost.Value = 0
        txtItemRetail.Value = 0
        cboItemTaxable.Text = ""
        lAccId = 0
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' When this button is clicked it will get the information from the lvAcessories
    ''' grid and fill up the information items in the form.  If the information is
    ''' changed and the Add /Update button is clicked it will update the item 
    ''' information in the transaction.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cmdEdit_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        If Not lvAccessories.Selected.Rows.Count = 0 Then
            ' The cell text is converted to the Long field implicitly.
            lAccId = lvAccessories.Selected.Rows(0).Cells(0).Text
            cboDescription.Text = lvAccessories.Selected.Rows(0).Cells(1).Text
            txtItemCost.Value = CDec(Replace(lvAccessories.Selected.Rows(0).Cells(2).Text, "$", ""))
            txtItemRetail.Value = CDec(Replace(lvAccessories.Selected.Rows(0).Cells(3).Text, "$", ""))
            cboItemTaxable.Text = lvAccessories.Selected.Rows(0).Cells(4).Text
        End If

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' When the cmdDelete is clicked it will ask if the user wants to delete the 
    ''' item and then Call DeleteDealAccessories to delete the information.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Selecting a row in the grid is not enough to delete it. The item must first be loaded
        ' into the fields so that lAccId is set.
        If Not lAccId = 0 Then
            ' Only Yes deletes. No and Cancel both leave the item and the fields as they are.
            Dim daResult As DialogResult = MessageBox.Show("Are you sure you want to Delete This Accessory item?", "Delete Accessory Item", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If daResult = DialogResult.Yes Then
                'delete the record
                Dim aObj As New CalvaLia.csDealAccessories
                aObj.AccessoryID = lAccId
                aObj.DeleteDealAccessories()
                aObj = Nothing
                Call FillAccessories()
                cboDescription.Text = ""
                txtItemCost.Value = 0
                txtItemRetail.Value = 0
                cboItemTaxable.Text = ""
                lAccId = 0
            End If
        Else
            MessageBox.Show("To delete an accessory you must first select the item by Double Clicking on it in the List and then Click Delete.")
            Exit Sub
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' When this event is double clicked it will get the information from the lvAcessories
    ''' grid and fill up the information items in the form.  If the information is
    ''' changed and the Add /Update button is clicked it will update the item 
    ''' information in the transaction.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub lvAccessories_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvAccessories.DoubleClick

        ' This is the same load as cmdEdit, and the two must read the same cell order.
        If Not lvAccessories.Selected.Rows.Count = 0 Then
            lAccId = lvAccessories.Selected.Rows(0).Cells(0).Text
            cboDescription.Text = lvAccessories.Selected.Rows(0).Cells(1).Text
            txtItemCost.Value = CDec(Replace(lvAccessories.Selected.Rows(0).Cells(2).Text, "$", ""))
            txtItemRetail.Value = CDec(Replace(lvAccessories.Selected.Rows(0).Cells(3).Text, "$", ""))
            cboItemTaxable.Text = lvAccessories.Selected.Rows(0).Cells(4).Text
        End If

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Initialize the Layout of the Combo box control
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cboDescription_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDescription.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitColumns = True
            ' Column 1 is hidden, so the dropdown shows only the first column.
            .Bands(0).Columns(1).Hidden = True
            .Bands(0).ColHeadersVisible = False
        End With
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Initialize the Layout of the Taxable Combo box control
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub cboItemTaxable_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboItemTaxable.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitColumns = True
            .Bands(0).ColHeadersVisible = False
        End With
    End Sub

End Class
