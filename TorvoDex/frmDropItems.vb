' Maintains the lookup lists used elsewhere in the program, such as makes, models, colors,
' transmissions and fuel types. The option set uosDropItems picks a list, and its ValueChanged
' handler calls one Load method that binds a table from the shared cDrops object into the grid
' ugEditDrops. Double-clicking a row copies its hidden ID and its description into txtCurrentID
' and txtDescription. cmdOK then inserts or updates through a per-list csDrop object, cmdDelete
' deletes by that ID, and both reload the same list afterwards. The Models list is filtered by the
' make picked in the cbovdMake combo, so the form load, the combo's RowSelected handler and the
' Models branches of OK and Delete all read that combo.
Imports CalvaLia
Public Class frmDropItems
    ''' <summary>
    ''' One instance serves every Load method and the make combo. LoadModels sets FilterMakeID on
    ''' it, so that filter stays on this object between calls.
    ''' </summary>
    Dim cDrops As New csDropDowns

    ''' <summary>
    ''' Each Load method follows the same pattern: it assigns one of cDrops' tables to the grid, and
    ''' the grid's InitializeLayout handler then hides column 1. Errors are caught and shown here
    ''' rather than passed up. Callers such as cmdOK therefore go on to their completion message
    ''' even if the reload fails.
    ''' </summary>
    Public Sub LoadTransmissions()
        Try

            ugEditDrops.DataSource = cDrops.dtTransmissionsOut
        Catch ex As Exception
            ' Puts the pointer back to the normal cursor before the error box. Every Load method
            ' does this in its Catch block.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadColors()
        Try

            ugEditDrops.DataSource = cDrops.dtColorsOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadTrimColors()
        Try

            ugEditDrops.DataSource = cDrops.dtTrimColorsOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadFuelTypes()
        Try

            ugEditDrops.DataSource = cDrops.dtFuelTypesOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadLotLocations()
        Try

            ' The "LotLocations" option binds the table exposed as dtLocationOut.
            ugEditDrops.DataSource = cDrops.dtLocationOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadMakes()
        Try

            ugEditDrops.DataSource = cDrops.dtMakesOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadBodyStyles()
        Try

            ugEditDrops.DataSource = cDrops.dtBodyStyleOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try


    End Sub
    Public Sub LoadCylinders()
        Try

            ugEditDrops.DataSource = cDrops.dtCylindersOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

    Public Sub LoadInvTypes()
        Try

            ugEditDrops.DataSource = cDrops.dtInvTypeOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub
    Public Sub LoadNewUsed()
        Try

            ugEditDrops.DataSource = cDrops.dtNewUsedOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

    Public Sub LoadVehicleTypes()
        Try

            ugEditDrops.DataSource = cDrops.dtVehTypesOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

    Public Sub LoadStates()
        Try

            ugEditDrops.DataSource = cDrops.dtStatesOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

    Public Sub LoadPaymentTypes()
        Try

            ugEditDrops.DataSource = cDrops.dtPaymentTypesOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
    Public Sub LoadRepairItems()
        Try

            ' The "RepairItems" option is backed by the table exposed as dtReconDescOut, so the
            ' option name and table name differ here.
            ugEditDrops.DataSource = cDrops.dtReconDescOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
    Public Sub LoadAftermarket()
        Try

            ugEditDrops.DataSource = cDrops.dtAftermarketOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Shows only the models for the make currently selected in cbovdMake. If the combo has no
    ''' selected row, SelectedRow is Nothing and the call on it throws. The Catch below reports that
    ''' in a message box and leaves the grid unbound, since the value-changed handler has already
    ''' cleared it.
    ''' </summary>
    Public Sub LoadModels()
        Try
            ' Column 1 of the make combo holds the make ID and is hidden in
            ' cbovdMake_InitializeLayout. FixNull is applied to the cell value before it becomes
            ' the filter string.
            Dim strMakeID As String = FixNull(cbovdMake.SelectedRow.GetCellValue(cbovdMake.Rows.Band.Columns(1)))
            ' The filter must be set before dtModelsOut is read, because the table is taken from
            ' cDrops after this assignment.
            cDrops.FilterMakeID = strMakeID
            ugEditDrops.DataSource = cDrops.dtModelsOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Routes the chosen option to its Load method. The case strings must match the option values
    ''' exactly, including "Colors1" and the space in "Trim Colors". The grid is unbound first, so a
    ''' failed load leaves it empty instead of showing the previous list. txtCurrentID and
    ''' txtDescription are not cleared here. A row double-clicked in the previous list therefore
    ''' still drives OK and Delete until the boxes are cleared.
    ''' </summary>
    Private Sub uosDropItems_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uosDropItems.ValueChanged
        ugEditDrops.DataSource = Nothing
        Select Case uosDropItems.Value.ToString
            Case "Makes"
                LoadMakes()
            Case "Models"
                LoadModels()
            Case "Colors1"
                LoadColors()
            Case "Trim Colors"
                LoadTrimColors()
            Case "BodyStyles"
                LoadBodyStyles()
            Case "Cylinders"
                LoadCylinders()
            Case "RepairItems"
                LoadRepairItems()
            Case "InvType"
                LoadInvTypes()
            Case "Transmissions"
                LoadTransmissions()
            Case "LotLocations"
                LoadLotLocations()
            Case "VehicleTypes"
                LoadVehicleTypes()
            Case "AfterMarket"
                LoadAftermarket()
            Case "FuelTypes"
                LoadFuelTypes()

            ' An option with no matching case just shows its own value text, and the grid stays
            ' unbound.
            Case Else
                MessageBox.Show(uosDropItems.Value.ToString)
        End Select
    End Sub
    ''' <summary>
    ''' Binds the make combo to the same makes table that LoadMakes shows. It also sets a default
    ''' make by its display text, so a make is chosen before the Models option is used.
    ''' </summary>
    Private Sub frmDropItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbovdMake.DataSource = cDrops.dtMakesOut
        cbovdMake.Text = "Acura"
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the selected row into the edit boxes: the hidden ID from cell 1 and the description
    ''' from cell 0. For example, double-clicking a row with ID "7" and text "Red" sets txtCurrentID
    ''' to "7". cmdOK then updates item 7 instead of inserting, and cmdDelete will delete item 7.
    ''' With no row selected, nothing changes.
    ''' </summary>
    Private Sub ugEditDrops_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugEditDrops.DoubleClick
        If ugEditDrops.Selected.Rows.Count <> 0 Then
            txtCurrentID.Text = ugEditDrops.Selected.Rows(0).Cells(1).Text
            txtDescription.Text = ugEditDrops.Selected.Rows(0).Cells(0).Text
        End If
    End Sub

    ''' <summary>
    ''' Single-row selection with row-select on click means Selected.Rows(0) in the DoubleClick
    ''' handler is the row the user clicked. Hiding column 1 assumes every bound table has its ID in
    ''' the second column. A table with only one column would throw on Columns(1).
    ''' </summary>
    Private Sub ugEditDrops_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugEditDrops.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).Columns(1).Hidden = True

    End Sub

    ''' <summary>
    ''' Runs on Enter, which fires when the button gets focus. Tabbing onto the button therefore
    ''' clears the boxes just as clicking does. An empty txtCurrentID switches cmdOK back to
    ''' inserting.
    ''' </summary>
    Private Sub cmdClear_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Enter
        txtCurrentID.Text = ""
        txtDescription.Text = ""
    End Sub

    ''' <summary>
    ''' Saves the description to the list chosen in uosDropItems. An empty txtCurrentID means
    ''' insert, and any other text is taken as the ID of the row to update. Each case builds that
    ''' list's csDrop object, calls Insert or Update, then reloads the grid with the matching Load
    ''' method. Nothing checks the description, so an empty box is inserted or written as it is. For
    ''' example, under "Colors1" with no ID and "Blue" typed, InsertDropColors runs and LoadColors
    ''' rebinds the grid.
    ''' </summary>
    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Select Case uosDropItems.Value.ToString
                Case "Makes"
                    Dim make As New csDropMakes
                    make.Make = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        make.InsertDropMakes()
                    Else
                        make.MakeID = txtCurrentID.Text
                        make.UpdateDropMakes()
                    End If
                    LoadMakes()
                    make = Nothing
                Case "Models"
                    Dim model As New csDropModels
                    model.Model = txtDescription.Text
                    ' The model belongs to the make picked in cbovdMake, the same one LoadModels lists.
                    model.MakeID = FixNull(cbovdMake.SelectedRow.GetCellValue(cbovdMake.Rows.Band.Columns(1)))
                    If txtCurrentID.Text = "" Then
                        model.InsertDropModels()
                    Else
                        model.ModelID = txtCurrentID.Text
                        model.UpdateDropModels()
                    End If
                    ' LoadModels reads the combo's selected make again. The grid therefore shows
                    ' the models of the make the new or updated model was saved under.
                    LoadModels()
                    model = Nothing
                Case "Colors1"
                    Dim color As New csDropColors
                    color.ColorDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        color.InsertDropColors()
                    Else
                        color.ColorID = txtCurrentID.Text
                        color.UpdateDropColors()
                    End If
                    LoadColors()
                    color = Nothing
                Case "Trim Colors"
                    Dim ccolor As New csDropTrimColors
                    ccolor.TrimColorDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        ccolor.InsertDropTrimColors()
                    Else
                        ccolor.TrimColorID = txtCurrentID.Text
                        ccolor.UpdateDropTrimColors()
                    End If
                    LoadTrimColors()
                    ccolor = Nothing
                Case "BodyStyles"
                    Dim bstyle As New csDropBodyStyle
                    bstyle.BodyStyleDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        bstyle.InsertDropBodyStyle()
                    Else
                        bstyle.BodyStyleID = txtCurrentID.Text
                        bstyle.UpdateDropBodyStyle()
                    End If
                    LoadBodyStyles()
                    bstyle = Nothing
                Case "Cylinders"
                    Dim cyl As New csDropCyl
                    cyl.CylDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        cyl.InsertDropCyl()
                    Else
                        cyl.CylID = txtCurrentID.Text
                        cyl.UpdateDropCyl()
                    End If
                    LoadCylinders()
                    cyl = Nothing
                Case "RepairItems"
                    Dim repair As New csDropRepairItems
                    repair.RepairItemDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        repair.InsertDropRepairItems()
                    Else
                        repair.RepairItemID = txtCurrentID.Text
                        repair.UpdateDropRepairItems()
                    End If
                    LoadRepairItems()
                    repair = Nothing
                Case "InvType"
                    Dim IType As New csDropInvType
                    IType.InvTypeDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        IType.InsertDropInvType()
                    Else
                        IType.InvTypeID = txtCurrentID.Text
                        IType.UpdateDropInvType()
                    End If
                    LoadInvTypes()
                    IType = Nothing
                Case "Transmissions"
                    Dim trans As New csDropTransmission
                    trans.TransmissionDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        trans.InsertDropTransmission()
                    Else
                        trans.TransmissionID = txtCurrentID.Text
                        trans.UpdateDropTransmission()
                    End If
                    LoadTransmissions()
                    trans = Nothing
                Case "LotLocations"
                    Dim lotloc As New csDropLotLocations
                    lotloc.LotLocationDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        lotloc.InsertDropLotLocations()
                    Else
                        lotloc.LotLocationID = txtCurrentID.Text
                        lotloc.UpdateDropLotLocations()
                    End If
                    LoadLotLocations()
                    lotloc = Nothing
                Case "VehicleTypes"
                    Dim vehtyp As New csDropVehicleType
                    vehtyp.VehicleTypeDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        vehtyp.InsertDropVehicleType()
                    Else
                        vehtyp.VehicleTypeID = txtCurrentID.Text
                        vehtyp.UpdateDropVehicleType()
                    End If
                    LoadVehicleTypes()
                    vehtyp = Nothing
                Case "AfterMarket"
                    Dim Aftermarket As New csDropAfterMarket
                    Aftermarket.AfterMarketDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        Aftermarket.InsertDropAfterMarket()
                    Else
                        Aftermarket.AfterMarketID = txtCurrentID.Text
                        Aftermarket.UpdateDropAfterMarket()
                    End If
                    LoadAftermarket()
                    Aftermarket = Nothing
                Case "FuelTypes"
                    Dim FuelType As New csDropFuelTypes
                    FuelType.FuelTypeDesc = txtDescription.Text
                    If txtCurrentID.Text = "" Then
                        FuelType.InsertDropFuelTypes()
                    Else
                        FuelType.FuelTypeID = txtCurrentID.Text
                        FuelType.UpdateDropFuelTypes()
                    End If
                    LoadFuelTypes()
                    FuelType = Nothing
                ' An unmatched option shows its value, then still falls through to clearing the
                ' boxes and the "Update Complete" message.
                Case Else
                    MessageBox.Show(uosDropItems.Value.ToString)
            End Select
            ' Clearing the ID after a save makes the next OK an insert, instead of overwriting the
            ' same row again.
            txtCurrentID.Text = ""
            txtDescription.Text = ""

            MessageBox.Show("Update Complete")
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the item whose ID was loaded by double-clicking, using the csDrop class for the
    ''' current option. Only the ID is set on the object before the Delete call. The list is then
    ''' reloaded, the boxes are cleared, and a confirmation is shown.
    ''' </summary>
    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            ' An empty ID means nothing was double-clicked or the boxes were cleared, so the user
            ' gets instructions instead of a delete.
            If txtCurrentID.Text <> "" Then
                Dim r As DialogResult
                r = MessageBox.Show("Are you sure you want to Delete This Item?", "Delete Item", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

                ' The prompt offers Yes, No and Cancel. Only Yes deletes, and No and Cancel both
                ' leave everything unchanged.
                If r = Windows.Forms.DialogResult.Yes Then
                    Select Case uosDropItems.Value.ToString
                        Case "Makes"
                            Dim make As New csDropMakes
                            make.MakeID = txtCurrentID.Text
                            make.DeleteDropMakes()
                            LoadMakes()
                            make = Nothing
                        Case "Models"
                            Dim model As New csDropModels
                            model.ModelID = txtCurrentID.Text
                            model.DeleteDropModels()
                            ' LoadModels filters by the combo's current make. If the user changed
                            ' the make after picking the row, the grid will show a different
                            ' make's models than the one the deleted model was listed under.
                            LoadModels()
                            model = Nothing
                        Case "Colors1"
                            Dim color As New csDropColors
                            color.ColorID = txtCurrentID.Text
                            color.DeleteDropColors()
                            LoadColors()
                            color = Nothing
                        Case "Trim Colors"
                            Dim ccolor As New csDropTrimColors
                            ccolor.TrimColorID = txtCurrentID.Text
                            ccolor.DeleteDropTrimColors()
                            LoadTrimColors()
                            ccolor = Nothing
                        Case "BodyStyles"
                            Dim bstyle As New csDropBodyStyle
                            bstyle.BodyStyleID = txtCurrentID.Text
                            bstyle.DeleteDropBodyStyle()
                            LoadBodyStyles()
                            bstyle = Nothing
                        Case "Cylinders"
                            Dim cyl As New csDropCyl
                            cyl.CylID = txtCurrentID.Text
                            cyl.DeleteDropCyl()
                            LoadCylinders()
                            cyl = Nothing
                        Case "RepairItems"
                            Dim repair As New csDropRepairItems
                            repair.RepairItemID = txtCurrentID.Text
                            repair.DeleteDropRepairItems()
                            LoadRepairItems()
                            repair = Nothing
                        Case "InvType"
                            Dim invtype As New csDropInvType
                            invtype.InvTypeID = txtCurrentID.Text
                            invtype.DeleteDropInvType()
                            LoadInvTypes()
                            invtype = Nothing
                        Case "Transmissions"
                            Dim trans As New csDropTransmission
                            trans.TransmissionID = txtCurrentID.Text
                            trans.DeleteDropTransmission()
                            LoadTransmissions()
                            trans = Nothing
                        Case "LotLocations"
                            Dim lotloc As New csDropLotLocations
                            lotloc.LotLocationID = txtCurrentID.Text
                            lotloc.DeleteDropLotLocations()
                            LoadLotLocations()
                            lotloc = Nothing
                        Case "VehicleTypes"
                            Dim vehtyp As New csDropVehicleType
                            vehtyp.VehicleTypeID = txtCurrentID.Text
                            vehtyp.DeleteDropVehicleType()
                            LoadVehicleTypes()
                            vehtyp = Nothing
                        Case "AfterMarket"
                            Dim Aftermarket As New csDropAfterMarket
                            Aftermarket.AfterMarketID = txtCurrentID.Text
                            Aftermarket.DeleteDropAfterMarket()
                            LoadAftermarket()
                            Aftermarket = Nothing
                        Case "FuelTypes"
                            Dim FuelType As New csDropFuelTypes
                            FuelType.FuelTypeID = txtCurrentID.Text
                            FuelType.DeleteDropFuelTypes()
                            LoadFuelTypes()
                            FuelType = Nothing
                        ' As in cmdOK, an unmatched option still clears the boxes and reports
                        ' "Item Deleted".
                        Case Else
                            MessageBox.Show(uosDropItems.Value.ToString)
                    End Select
                    txtCurrentID.Text = ""
                    txtDescription.Text = ""
                    MessageBox.Show("Item Deleted")
                End If
            Else
                MessageBox.Show("To delete an item you must first select it by Double Clicking on it in the List and then Click Delete.")
            End If
        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Hides the ID column and the column headers, so the dropdown shows only make names. The
    ''' hidden column 1 is what LoadModels and cmdOK read as the make ID.
    ''' </summary>
    Private Sub cbovdMake_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cbovdMake.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' Changing the make refilters the grid only while the Models list is the one shown. For other
    ''' options, a new make takes effect the next time Models is chosen.
    ''' </summary>
    Private Sub cbovdMake_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cbovdMake.RowSelected
        If CStr(uosDropItems.Value) = "Models" Then
            LoadModels()
        End If
    End Sub
End Class
