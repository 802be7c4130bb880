Imports System.Data.Sqlclient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Math
Imports TorvoDex.ImageAxClass
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class frmVehDetails
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' After the lists are filled, vdNewVehicle leaves a freshly built form on a blank item with
    ''' the system defaults. A caller that wants an existing vehicle sets its ID and then calls
    ''' vdLoadVehicle.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The pick lists are filled first, so the values of a loaded vehicle find their rows.
        LoadDropDowns()
        vdNewVehicle()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are disposed only on an explicit Dispose. The base form then
        ' releases its own resources in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Declarations "
    ''' <summary>
    ''' Only this class can reach these Private controls. Replacing a control means assigning the
    ''' field so that WithEvents keeps its Handles-clause handlers attached.
    ''' </summary>
    Private WithEvents cbovdNewUsed As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdInventoryType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdVehicleType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdStateRegistered As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtvdWebWholesale As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdWebRetailPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdAskingPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdMSRP As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvbWholeSaleBook As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdRetailBook As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents cbovdFuelType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovbTransmission As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdCylinders As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdTrimColor As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdColor As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdBodyStyle As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdModel As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdMake As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtvdPurchaseAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents cbovdVehicleSource As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdDealersBuyer As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdLocation As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' This combo is bound to the Yes / No list. MoveFormToVehicle turns its text into the TitleIn
    ''' flag by comparing it with "Yes".
    ''' </summary>
    Private WithEvents cbovdTitleIn As Infragistics.Win.UltraWinGrid.UltraCombo

    Private WithEvents cbovdHowPaid As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconPayMethod As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconSupplier As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cbovdReconDesc As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents txtvdFloorAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdTireWasteFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdWeightFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdLicenseFee As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdReconCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtvdTotalCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor

#End Region

    ''' <summary>
    ''' This editor sits outside the Declarations region, but it follows the same Private WithEvents
    ''' rules as the controls declared there.
    ''' </summary>
    Private WithEvents txtvdROTotals As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor

#Region " Load / Move "

    ''' <summary>
    ''' Column 0 of every list holds the value that is shown and saved; column 1, where there is
    ''' one, holds its ID.
    ''' </summary>
    Private Sub LoadDropDowns()
        ' If any list fails to load, the remaining bindings are skipped, the cursor is reset and
        ' the message is shown. Combos bound before the failure keep their lists.
        Dim d As New CalvaLia.csDropDowns
        Dim oEmp As New CalvaLia.csEmployees
        Try
            cbovdMake.DataSource = d.dtMakesOut
            cbovdBodyStyle.DataSource = d.dtBodyStyleOut
            cbovdColor.DataSource = d.dtColorsOut
            cbovdTrimColor.DataSource = d.dtTrimColorsOut
            cbovdCylinders.DataSource = d.dtCylindersOut
            cbovbTransmission.DataSource = d.dtTransmissionsOut
            cbovdFuelType.DataSource = d.dtFuelTypesOut
            cbovdVehicleType.DataSource = d.dtVehTypesOut
            cbovdInventoryType.DataSource = d.dtInvTypeOut
            cbovdNewUsed.DataSource = d.dtNewUsedOut
            cbovdStateRegistered.DataSource = d.dtStatesOut
            cbovdVehicleSource.DataSource = d.dtVehicleSourcesOut
            cbovdLocation.DataSource = d.dtLocationOut
            cbovdTitleIn.DataSource = d.dtYesNoOut
            ' The two payment-method combos each get their own copy of the payment types table, so
            ' they are not bound to one shared DataTable.
            cbovdHowPaid.DataSource = d.dtPaymentTypesOut.Copy
            cbovdReconPayMethod.DataSource = d.dtPaymentTypesOut.Copy
            cbovdReconDesc.DataSource = d.dtReconDescOut
            cbovdReconSupplier.DataSource = d.dtReconSuppliersOut
            ' The dealer's-buyer list is the salesman selection from csEmployees.
            oEmp.SelectSalesman()
            cbovdDealersBuyer.DataSource = oEmp.DataOut
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        d = Nothing
        oEmp = Nothing
    End Sub

    ''' <summary>
    ''' Clears the form for a new inventory item, with the inventory defaults of System Defaults.
    ''' </summary>
    Public Sub vdNewVehicle()
        ' Setting lVehID to 0 makes the next SaveVehicle insert. Setting lVehImgID to 0 keeps the
        ' Delete Image and Edit Image Details buttons from acting on a picture of the previous
        ' vehicle.
        Dim cSys As New CalvaLia.csSystemSettings
        lVehID = 0
        lVehImgID = 0
        cVeh = New CalvaLia.csVehicle
        cSys.SelectSystemSettings()
        With cVeh
            .VehicleType = cSys.VehicleTypeDefault
            .InventoryType = cSys.InventoryTypeDefault
            .NewUsed = cSys.NewUsedDefault
            ' DealerPack is held as text on csVehicle, so the numeric default is converted with
            ' ToString.
            .DealerPack = cSys.DealerPackDefault.ToString
            ' The stock number is pre-filled only when auto numbering is on. SaveVehicle advances
            ' the counter when this same number is saved.
            If cSys.UseAutoStockNumbering Then .StockNumber = cSys.StartingStockNumber.ToString
        End With
        cSys = Nothing
        ' The controls are filled first, then the three lists. With lVehID = 0, LoadAccessories
        ' shows every flag at the object's default without a query, LoadRecon queries with VehID
        ' 0, and LoadImages clears the pictures and stops.
        MoveVehicleToForm()
        LoadAccessories()
        LoadRecon()
        LoadImages()
    End Sub

    ''' <summary>
    ''' Loads the vehicle whose ID is in VehID, with its accessories, recon and pictures.
    ''' </summary>
    Public Sub vdLoadVehicle()
        ' A fresh csVehicle is loaded for lVehID. If it reports an error, the message is shown and
        ' the form keeps whatever it showed before, including its lists.
        cVeh = New CalvaLia.csVehicle
        cVeh.VehicleID = lVehID
        cVeh.LoadVehicle()
        If cVeh.ErrorReturn = "" Then
            MoveVehicleToForm()
            LoadAccessories()
            LoadRecon()
            LoadImages()
        Else
            MessageBox.Show(cVeh.ErrorReturn)
        End If
    End Sub

    ''' <summary>
    ''' Marks a new vehicle as the deal's first or second trade-in ("Trade1" or "Trade2"); saving
    ''' it hands its ID to the deal.
    ''' </summary>
    Public Sub SetTradeNumber(ByVal sTrade As String)
        ' SaveVehicle reads sIncoming only when it inserts a new vehicle, to hand the new ID to
        ' the deal's trade slot. cmdNew clears it again.
        sIncoming = sTrade
        SetCombo(cbovdInventoryType, "Trade")
    End Sub

    ''' <summary>
    ''' Shows the value and selects the list row whose column 0 holds it.
    ''' </summary>
    Private Sub SetCombo(ByVal cbo As UltraCombo, ByVal sValue As String)
        Dim i As Integer
        ' The old selection is cleared first, so a value that is not in the list leaves no stale
        ' row selected. The text is shown either way. An empty value just clears the box and skips
        ' the search.
        cbo.SelectedRow = Nothing
        cbo.Text = sValue
        If sValue = "" Then Exit Sub
        For i = 0 To cbo.Rows.Count - 1
            ' Matching is on column 0 text, and the first match wins. For example, "Red" selects
            ' the first row whose column 0 reads "Red", and a duplicate later row is never picked.
            If cbo.Rows(i).Cells(0).Text = sValue Then
                cbo.SelectedRow = cbo.Rows(i)
                Exit For
            End If
        Next
    End Sub

    Private Sub MoveVehicleToForm()
        With cVeh
            txtvdStockNumber.Text = .StockNumber
            SetCombo(cbovdVehicleType, .VehicleType)
            SetCombo(cbovdInventoryType, .InventoryType)
            SetCombo(cbovdNewUsed, .NewUsed)
            txtvdVIN.Text = .VinNumber
            txtvdYear.Text = .VehicleYear
            ' The make is set before the model, because the model list is filtered by the selected
            ' make (cbovdMake_RowSelected).
            SetCombo(cbovdMake, .Make)
            SetCombo(cbovdModel, .Model)
            SetCombo(cbovdBodyStyle, .BodyStyle)
            SetCombo(cbovdColor, .Color)
            SetCombo(cbovdTrimColor, .TrimColor)
            ' Zero cylinders shows as an empty box with no row selected. Val turns that empty text
            ' back into 0 on save, so 0 round-trips.
            SetCombo(cbovdCylinders, IIf(.Cylinders = 0, "", .Cylinders.ToString))
            SetCombo(cbovbTransmission, .Trans)
            SetCombo(cbovdFuelType, .FuelType)
            txtvdMileageIn.Value = .MileageIn
            ' MileageOut, Age and ROS are shown as text and read back through FieldToDouble and
            ' CInt. Age is also recalculated when the date-in editor loses focus.
            txtvdMileageOut.Text = .MileageOut.ToString
            txtvdEngine.Text = .Engine
            txtvdDriveTrain.Text = .DriveTrain
            txtvdLicPlateNo.Text = .License
            SetCombo(cbovdStateRegistered, .LicState)
            dtvdExpDate.Value = .RegExpDate
            dtvdDateIn.Value = .DateIn
            txtvdAge.Text = .Age.ToString
            txtvdROS.Text = .ROS.ToString
            txtvdRetailBook.Value = .RetailBook
            txtvbWholeSaleBook.Value = .WholesaleBook
            txtvdMSRP.Value = .MSRP
            txtvdAskingPrice.Value = .AskingPrice
            txtvdWebRetailPrice.Value = .WebRetailPrice
            txtvdWebWholesale.Value = .WebWholesalePrice
            SetCombo(cbovdVehicleSource, .VehicleSource)
            txtvdPurchaseAmount.Value = .PurchaseAmount
            dtvdDateDue.Value = .PurchaseDateDue
            dtvdDatePaid.Value = .PurchaseDatePaid
            txtvdVehicleCost.Value = .VehicleCost
            ' The stored RO totals and total cost are shown here. LoadRecon runs after this and,
            ' for a saved vehicle, replaces them with the sum of the recon items.
            txtvdROTotals.Value = .ROTotals
            txtvdTotalCost.Value = .TotalCost
            txtvdLicenseFee.Value = .LicenseFee
            txtvdWeightFee.Value = .WeightFee
            txtvdTireWasteFee.Value = .TireWasteFee
            txtvdLienHolder.Text = .LienHolder
            txtvdLienContactPhone.Text = .ContactPhone
            txtvdTires.Text = .Tires
            txtvdIgnitionKeyNumber.Text = .IgnitionKeyNumber
            txtvdFloorAmount.Value = .FloorAmount
            dtvdDateFloored.Value = .FloorDate
            dtvdFloorDateDue.Value = .FloorDateDue
            dtvdFloorDatePaid.Value = .FloorDatePaid
            SetCombo(cbovdHowPaid, .BuyHowPaid)
            dtvdPaymentDatePaid.Value = .BuyDatePaid
            chkvdNotActMileage.Checked = .NotActMiles
            chkvdMileageExceeds.Checked = .MilesExceeded
            txtvdDealerpack.Text = .DealerPack
            SetCombo(cbovdLocation, .Location)
            SetCombo(cbovdDealersBuyer, .DealerBuyer)
            SetCombo(cbovdTitleIn, IIf(.TitleIn, "Yes", "No"))
            dtvdDateTitleIn.Value = .TitleInDate
            txtvdTitleNumber.Text = .TitleNumber
            ' The buyer guide and options are stored as the option sets' CheckedIndex numbers.
            osWarrantyBuyerGuide1.CheckedIndex = .VehWarrantyPlanBuyerGuide
            ' The service flag is stored as the text "Checked" or "UnChecked". Any other stored
            ' value shows as unchecked.
            chkWarrantyService1.Checked = (.VehWarrantyPlanService = "Checked")
            osWarrantyOptions1.CheckedIndex = .VehWarrantyPlanOptions
            txtWarrantyLabor1.Value = .VehWarrantyPlanLabor
            txtWarrantyParts1.Value = .VehWarrantyPlanParts
            txtWarrantySysCovered1.Text = .VehWarrantyPlanSystems
            txtWarrantyDuration1.Text = .VehWarrantyPlanDuration
        End With
    End Sub

    Private Sub MoveFormToVehicle()
        With cVeh
            .StockNumber = txtvdStockNumber.Text
            .VehicleType = cbovdVehicleType.Text
            .InventoryType = cbovdInventoryType.Text
            .NewUsed = cbovdNewUsed.Text
            .VinNumber = txtvdVIN.Text
            .VehicleYear = txtvdYear.Text
            .Make = cbovdMake.Text
            .Model = cbovdModel.Text
            .BodyStyle = cbovdBodyStyle.Text
            .Color = cbovdColor.Text
            .TrimColor = cbovdTrimColor.Text
            ' Val reads the leading number of the text, so "8" gives 8 and an empty box gives 0.
            .Cylinders = CInt(Val(cbovdCylinders.Text))
            .Trans = cbovbTransmission.Text
            .FuelType = cbovdFuelType.Text
            ' MileageIn is read from the editor's value through Val, so an empty editor saves 0.
            .MileageIn = CInt(Val(txtvdMileageIn.Value))
            .MileageOut = CInt(FieldToDouble(txtvdMileageOut.Text))
            .Engine = txtvdEngine.Text
            .DriveTrain = txtvdDriveTrain.Text
            .License = txtvdLicPlateNo.Text
            .LicState = cbovdStateRegistered.Text
            .RegExpDate = dtvdExpDate.Value
            .DateIn = dtvdDateIn.Value
            .Age = CInt(FieldToDouble(txtvdAge.Text))
            .ROS = CInt(FieldToDouble(txtvdROS.Text))
            .RetailBook = CDbl(txtvdRetailBook.Value)
            .WholesaleBook = CDbl(txtvbWholeSaleBook.Value)
            .MSRP = CDbl(txtvdMSRP.Value)
            .AskingPrice = CDbl(txtvdAskingPrice.Value)
            .WebRetailPrice = CDbl(txtvdWebRetailPrice.Value)
            .WebWholesalePrice = CDbl(txtvdWebWholesale.Value)
            .VehicleSource = cbovdVehicleSource.Text
            .PurchaseAmount = CDbl(txtvdPurchaseAmount.Value)
            .PurchaseDateDue = dtvdDateDue.Value
            .PurchaseDatePaid = dtvdDatePaid.Value
            .VehicleCost = CDbl(txtvdVehicleCost.Value)
            .ROTotals = CDbl(txtvdROTotals.Value)
            .TotalCost = CDbl(txtvdTotalCost.Value)
            .LicenseFee = CDbl(txtvdLicenseFee.Value)
            .WeightFee = CDbl(txtvdWeightFee.Value)
            .TireWasteFee = CDbl(txtvdTireWasteFee.Value)
            .LienHolder = txtvdLienHolder.Text
            .ContactPhone = txtvdLienContactPhone.Text
            .Tires = txtvdTires.Text
            .IgnitionKeyNumber = txtvdIgnitionKeyNumber.Text
            .FloorAmount = CDbl(txtvdFloorAmount.Value)
            .FloorDate = dtvdDateFloored.Value
            .FloorDateDue = dtvdFloorDateDue.Value
            .FloorDatePaid = dtvdFloorDatePaid.Value
            .BuyHowPaid = cbovdHowPaid.Text
            .BuyDatePaid = dtvdPaymentDatePaid.Value
            .NotActMiles = chkvdNotActMileage.Checked
            .MilesExceeded = chkvdMileageExceeds.Checked
            .DealerPack = txtvdDealerpack.Text
            .Location = cbovdLocation.Text
            .DealerBuyer = cbovdDealersBuyer.Text
            .TitleIn = (cbovdTitleIn.Text = "Yes")
            .TitleInDate = dtvdDateTitleIn.Value
            .TitleNumber = txtvdTitleNumber.Text
            .VehWarrantyPlanBuyerGuide = osWarrantyBuyerGuide1.CheckedIndex
            ' The service flag is written back as "Checked" or "UnChecked", the two texts
            ' MoveVehicleToForm compares against.
            .VehWarrantyPlanService = IIf(chkWarrantyService1.Checked, "Checked", "UnChecked")
            .VehWarrantyPlanOptions = osWarrantyOptions1.CheckedIndex
            ' Labor and parts go through Val and CInt, so an empty editor saves 0.
            .VehWarrantyPlanLabor = CInt(Val(txtWarrantyLabor1.Value))
            .VehWarrantyPlanParts = CInt(Val(txtWarrantyParts1.Value))
            .VehWarrantyPlanSystems = txtWarrantySysCovered1.Text
            .VehWarrantyPlanDuration = txtWarrantyDuration1.Text
        End With
    End Sub

#End Region

#Region " Save / Buttons "

    ''' <summary>
    ''' A new vehicle is inserted first to get its ID; the update then writes every field, the
    ''' buyers guide included, which the insert leaves out.
    ''' </summary>
    Private Function SaveVehicle() As Boolean
        Dim cSys As CalvaLia.csSystemSettings
        Try
            ' The controls are copied into cVeh first, so both the insert and the following update
            ' write what is on screen.
            MoveFormToVehicle()
            cVeh.ErrorReturn = ""
            ' lVehID = 0 marks a vehicle that has never been saved. After a successful insert, the
            ' new VehicleID becomes lVehID, and later saves take the update-only path.
            If lVehID = 0 Then
                cVeh.InsertVehicle()
                If cVeh.ErrorReturn = "" Then
                    lVehID = cVeh.VehicleID
                    ' With auto numbering on, the next new vehicle gets the following number.
                    cSys = New CalvaLia.csSystemSettings
                    cSys.SelectSystemSettings()
                    ' The counter advances only when the saved stock number equals it. For
                    ' example, with the counter at 1005, saving "1005" stores 1006. Saving "2000"
                    ' leaves the counter at 1005.
                    If cSys.UseAutoStockNumbering AndAlso cVeh.StockNumber = cSys.StartingStockNumber.ToString Then
                        cSys.StartingStockNumber += 1
                        cSys.UpdateSystemSettings()
                    End If
                    ' The new ID goes to the deal's trade slot only on this first insert. "Trade1"
                    ' fills TrdStock1, "Trade2" fills TrdStock2, and any other value, empty
                    ' included, fills neither.
                    Select Case sIncoming
                        Case "Trade1"
                            frmDeals.GlobalForm.cDealTrades.TrdStock1 = lVehID
                        Case "Trade2"
                            frmDeals.GlobalForm.cDealTrades.TrdStock2 = lVehID
                    End Select
                End If
            End If
            ' The update runs for new and existing vehicles alike, as long as no error has been
            ' reported. VehicleID is set explicitly so the update targets lVehID.
            If cVeh.ErrorReturn = "" Then
                cVeh.VehicleID = lVehID
                cVeh.UpdateVehicle()
            End If
            ' If the vehicle write failed, the accessories are not saved and the caller gets
            ' False.
            If cVeh.ErrorReturn <> "" Then
                MessageBox.Show(cVeh.ErrorReturn)
                Return False
            End If
            ' Accessories are written only after the vehicle row is saved, keyed by lVehID.
            SaveAccessories()
            Return True
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If SaveVehicle() Then MessageBox.Show("Inventory Item Saved")
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' Clearing sIncoming keeps a new blank vehicle from being attached to a deal trade slot
        ' when it is saved.
        sIncoming = ""
        vdNewVehicle()
    End Sub

    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        ' The vehicle picker runs modally. It receives this form and the owner name
        ' "frmVehDetails".
        Dim frm As New frmSDealVehicle
        frm.OwnerFrom = "frmVehDetails"
        frm.fVeh = Me
        frm.ShowDialog()
        frm = Nothing
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim oAcc As New CalvaLia.csVehAccessories
        ' An unsaved vehicle cannot be deleted. Only the Yes button deletes; No and Cancel do
        ' nothing. After deleting the vehicle and its accessories row, the form resets to a new
        ' item.
        If lVehID = 0 Then Exit Sub
        If MessageBox.Show("Are you sure you want to Delete This Inventory Item?", "Delete Inventory Item", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = DialogResult.Yes Then
            cVeh.VehicleID = lVehID
            cVeh.DeleteVehicle()
            oAcc.VehID = lVehID
            oAcc.DeleteVehAccessories()
            vdNewVehicle()
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click, cmdReconPrint.Click
        ' Both print buttons need a saved vehicle. CreateVehicleXML runs for this vehicle before
        ' the report opens. The report reads VehicleInfo.xml under DDReports in the application
        ' path, taking its records from the //Results nodes.
        If lVehID = 0 Then Exit Sub
        Try
            Call CreateVehicleXML(CInt(lVehID))
            Dim oReport As New VehDetails
            oReport.ds.FileURL = AppPath() & "\DDReports\VehicleInfo.xml"
            oReport.ds.RecordsetPattern = "//Results"
            frmPreviewReport.Report = oReport
            frmPreviewReport.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(Err.Number & " " & Err.Description)
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdWarrantyPlanEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWarrantyPlanEditor.Click
        ' The warranty plan editor runs modally. Its changes affect later plan picks through
        ' osWarrantySelect.
        Dim frm As New frmWarrantPlans
        frm.ShowDialog()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Plan 1 to 3 are the first three plans of Warranty Setup; picking one fills the buyers guide.
    ''' </summary>
    Private Sub osWarrantySelect_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles osWarrantySelect.ValueChanged
        Dim cPlans As New CalvaLia.csListWarrantyPlans
        ' The checked index picks the row at that position in the full plan list. For example,
        ' index 1 picks the second row. An index below 0 or past the last row exits and leaves the
        ' buyers guide as it was.
        Dim i As Integer = osWarrantySelect.CheckedIndex
        cPlans.SelectALLListWarrantyPlans()
        If i < 0 OrElse cPlans.DataOut Is Nothing OrElse i >= cPlans.DataOut.Rows.Count Then Exit Sub
        ' The plan ID comes from column 0 of that row, and the full plan record is then read by
        ' ID.
        cPlans.WarrantyPlanID = CLng(cPlans.DataOut.Rows(i)(0))
        cPlans.SelectListWarrantyPlans()
        osWarrantyBuyerGuide1.CheckedIndex = CInt(cPlans.WarrantyPlanBuyerGuide)
        chkWarrantyService1.Checked = (cPlans.WarrantyPlanService = "Checked")
        osWarrantyOptions1.CheckedIndex = CInt(cPlans.WarrantyPlanOptions)
        txtWarrantyLabor1.Value = cPlans.WarrantyPlanLabor
        txtWarrantyParts1.Value = cPlans.WarrantyPlanParts
        txtWarrantySysCovered1.Text = cPlans.WarrantyPlanSystems
        txtWarrantyDuration1.Text = cPlans.WarrantyPlanDuration
    End Sub

    ''' <summary>
    ''' Decodes the VIN through the VIN tables: the first eight characters and the model year
    ''' (from the tenth character) find the record.
    ''' </summary>
    Private Sub cmdVinNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVinNumber.Click
        Dim oVin As New CalvaLia.csVINTable
        Dim oMake As New CalvaLia.csVINMakes
        Dim oFuel As New CalvaLia.csVINFuelTypes
        Dim oTrans As New CalvaLia.csVINTransmissions
        ' The VIN is trimmed and upper-cased before the length check and the lookup, so lower-case
        ' input matches.
        Dim sVin As String = txtvdVIN.Text.Trim.ToUpper
        Dim iYear As Integer
        If sVin.Length <> 17 Then
            MessageBox.Show("Please enter the 17 character VIN Number.")
            Exit Sub
        End If
        ' The model year comes from the position of the tenth character (index 9) in the code
        ' list, counted from 1980. For example, 'A' gives 1980 and 'B' gives 1981. A character not
        ' in the list gives an IndexOf of -1, so the year is 1979.
        iYear = 1980 + "ABCDEFGHJKLMNPRSTVWXY123456789".IndexOf(sVin.Substring(9, 1))
        ' The same code repeats every 30 years, so the later cycle is chosen when that year is not
        ' past next year. For example, 'A' gives 1980 + 30 = 2010 once 2010 is at most the current
        ' year plus one.
        If iYear + 30 <= Today.Year + 1 Then iYear += 30
        oVin.VINRoot = sVin.Substring(0, 8)
        oVin.VINYear = iYear.ToString
        oVin.SelectVINTable()
        ' If no VIN record is found, the form is left unchanged.
        If oVin.DataOut Is Nothing OrElse oVin.DataOut.Rows.Count = 0 Then
            MessageBox.Show("VIN Number not found.")
            Exit Sub
        End If
        ' The year box takes oVin.VINYear.
        txtvdYear.Text = oVin.VINYear
        ' Make, fuel and transmission are each looked up from the codes in the VIN record and
        ' passed to SetCombo. SetCombo shows the text even when no list row matches it.
        oMake.MakeAbrev = oVin.MakeAbrev
        oMake.SelectVINMakes()
        SetCombo(cbovdMake, oMake.Make)
        SetCombo(cbovdModel, oVin.Model)
        SetCombo(cbovdCylinders, oVin.Cylinders)
        oFuel.FuelAbrev = oVin.Fuel
        oFuel.SelectVINFuelTypes()
        SetCombo(cbovdFuelType, oFuel.FuelDescription)
        oTrans.TransCode = oVin.TransCode
        oTrans.SelectVINTransmissions()
        SetCombo(cbovbTransmission, oTrans.LWTrans)
        ' Displacement and drive wheels are copied as plain text into the engine and drive train
        ' boxes.
        txtvdEngine.Text = oVin.Displacement
        txtvdDriveTrain.Text = oVin.DriveWheels
    End Sub

#End Region

#Region " Accessories "

    ''' <summary>
    ''' One grid row per accessory flag of csVehAccessories: its name and whether the vehicle has it.
    ''' </summary>
    Private Sub LoadAccessories()
        ' Each Boolean property of csVehAccessories becomes a row, with the property name as the
        ' accessory and its value as Installed. A new vehicle skips the query, so it shows the
        ' object's default values. dtAccessories is replaced on every call.
        Dim oAcc As New CalvaLia.csVehAccessories
        Dim p As System.Reflection.PropertyInfo
        oAcc.VehID = lVehID
        If lVehID <> 0 Then oAcc.SelectVehAccessories()
        dtAccessories = New DataTable("Accessories")
        dtAccessories.Columns.Add("Accessory")
        dtAccessories.Columns.Add("Installed", GetType(Boolean))
        For Each p In oAcc.GetType.GetProperties
            If p.PropertyType Is GetType(Boolean) Then dtAccessories.Rows.Add(New Object() {p.Name, p.GetValue(oAcc, Nothing)})
        Next
        ugAccessories.DataSource = dtAccessories
    End Sub

    Private Sub SaveAccessories()
        Dim oAcc As New CalvaLia.csVehAccessories
        Dim dr As DataRow
        oAcc.VehID = lVehID
        ' The select here only tells whether the vehicle already has an accessories row. Every
        ' flag is then overwritten from the grid.
        oAcc.SelectVehAccessories()
        Dim bFound As Boolean = oAcc.DataOut IsNot Nothing AndAlso oAcc.DataOut.Rows.Count <> 0
        For Each dr In dtAccessories.Rows
            ' Column 0 holds the property names written by LoadAccessories, so each row maps back
            ' to the same property by name.
            oAcc.GetType.GetProperty(dr(0).ToString).SetValue(oAcc, CBool(dr(1)), Nothing)
        Next
        ' VehID is set again just before the write, so the insert or update is keyed to lVehID.
        oAcc.VehID = lVehID
        ' An existing row is updated; otherwise a new one is inserted.
        If bFound Then oAcc.UpdateVehAccessories() Else oAcc.InsertVehAccessories()
        If oAcc.ErrorReturn <> "" Then MessageBox.Show(oAcc.ErrorReturn)
    End Sub

    ''' <summary>
    ''' A click on an accessory row turns it on or off.
    ''' </summary>
    Private Sub ugAccessories_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugAccessories.Click
        ' A click toggles Installed on the selected row. The grid row's Index is used as the row
        ' number in dtAccessories.
        If ugAccessories.Selected.Rows.Count = 0 Then Exit Sub
        Dim dr As DataRow = dtAccessories.Rows(ugAccessories.Selected.Rows(0).Index)
        dr(1) = Not CBool(dr(1))
    End Sub

    Private Sub ugAccessories_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles ugAccessories.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
    End Sub

#End Region

#Region " Recon / Costs "

    Private Sub LoadRecon()
        Dim cData As New CalvaLia.csVehRecon
        cData.VehID = lVehID
        ' The recon list is queried even for an unsaved vehicle (VehID 0). TotalCost then
        ' refreshes the cost boxes.
        cData.SelectAllVehRecon()
        lvRecon.DataSource = cData.DataOut
        cData = Nothing
        TotalCost()
    End Sub

    ''' <summary>
    ''' RO totals are the summed recon costs; total cost is the vehicle cost plus RO totals.
    ''' </summary>
    Private Sub TotalCost()
        Dim cData As New CalvaLia.csVehRecon
        ' RO totals are re-read only for a saved vehicle. Otherwise the box keeps its value. Total
        ' cost is always vehicle cost plus RO totals, so 8000 + 1250 gives 9250.
        If lVehID <> 0 Then
            cData.VehID = lVehID
            cData.SelectVehReconTotal()
            txtvdROTotals.Value = cData.ReconTotal
        End If
        txtvdTotalCost.Value = CDbl(txtvdVehicleCost.Value) + CDbl(txtvdROTotals.Value)
        cData = Nothing
    End Sub

    Private Sub ClearRecon()
        ' An empty txtReconID makes the next Add insert a new item. The paid date defaults to
        ' today.
        txtReconID.Text = ""
        cbovdReconDesc.Text = ""
        cbovdReconSupplier.Text = ""
        txtvdReconCost.Value = 0.0
        dtvdReconDatePaid.Value = Today()
        txtvdReconInvNumber.Text = ""
        cbovdReconPayMethod.Text = ""
        txtvdReconCheckNumber.Text = ""
    End Sub

    ''' <summary>
    ''' txtReconID holds the ID of the recon item being edited; empty means a new item.
    ''' </summary>
    Private Sub cmdReconAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReconAdd.Click
        Dim cData As New CalvaLia.csVehRecon
        ' Recon items need the vehicle's ID, so an unsaved vehicle cannot get recon.
        If lVehID = 0 Then
            MessageBox.Show("Please save the inventory item before adding recon.")
            Exit Sub
        End If
        cData.VehID = lVehID
        cData.ReconDesc = cbovdReconDesc.Text
        cData.ReconSup = cbovdReconSupplier.Text
        cData.ReconCost = CDbl(txtvdReconCost.Value)
        cData.ReconDate = dtvdReconDatePaid.Value
        cData.ReconInvNum = txtvdReconInvNumber.Text
        cData.ReconHowPaid = cbovdReconPayMethod.Text
        cData.ReconPayCheck = txtvdReconCheckNumber.Text
        If txtReconID.Text = "" Then
            cData.InsertVehRecon()
        Else
            cData.ReconID = CLng(txtReconID.Text)
            cData.UpdateVehRecon()
        End If
        ' Even after an error message, the entry is cleared and the list and totals are reloaded.
        If cData.ErrorReturn <> "" Then MessageBox.Show(cData.ErrorReturn)
        cData = Nothing
        ClearRecon()
        LoadRecon()
        ' The new totals are kept with the vehicle.
        cVeh.ROTotals = CDbl(txtvdROTotals.Value)
        cVeh.TotalCost = CDbl(txtvdTotalCost.Value)
        cVeh.VehicleID = lVehID
        ' Only RO totals and total cost come from the form here. The other fields are written as
        ' cVeh holds them, meaning as last loaded or saved, not as currently on screen.
        cVeh.UpdateVehicle()
    End Sub

    Private Sub cmdReconEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReconEdit.Click, lvRecon.DoubleClick
        If lvRecon.Selected.Rows.Count = 0 Then
            MessageBox.Show("You must first select a Recon item in the list before editing it.")
            Exit Sub
        End If
        With lvRecon.Selected.Rows(0)
            ' The cells are read by position in the recon result: ID, description, supplier, cost,
            ' date, invoice, how paid and check number. Columns 0 and 5 to 7 are hidden but still
            ' readable.
            txtReconID.Text = .Cells(0).Text
            cbovdReconDesc.Text = .Cells(1).Text
            cbovdReconSupplier.Text = .Cells(2).Text
            ' The cost cell carries the "$#,##0.00" format from lvRecon_InitializeLayout, so the
            ' "$" is stripped first. For example, "$1,250.00" becomes "1,250.00".
            txtvdReconCost.Value = Replace(.Cells(3).Text, "$", "")
            dtvdReconDatePaid.Value = CDate(.Cells(4).Text)
            txtvdReconInvNumber.Text = .Cells(5).Text
            cbovdReconPayMethod.Text = .Cells(6).Text
            txtvdReconCheckNumber.Text = .Cells(7).Text
        End With
    End Sub

    Private Sub cmdReconDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReconDelete.Click
        Dim cData As New CalvaLia.csVehRecon
        If lvRecon.Selected.Rows.Count = 0 Then Exit Sub
        ' The item is deleted by the ID in hidden column 0, without a confirmation. LoadRecon then
        ' refreshes the list and the totals shown.
        cData.ReconID = CLng(lvRecon.Selected.Rows(0).Cells(0).Text)
        cData.DeleteVehRecon()
        If cData.ErrorReturn <> "" Then MessageBox.Show(cData.ErrorReturn)
        ClearRecon()
        LoadRecon()
    End Sub

    Private Sub lvRecon_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles lvRecon.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Cost shows as currency. The ID, invoice, payment method and check number columns are
        ' hidden, and cmdReconEdit_Click still reads them by index.
        e.Layout.Bands(0).Columns(3).Format = "$#,##0.00"
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
        e.Layout.Bands(0).Columns(6).Hidden = True
        e.Layout.Bands(0).Columns(7).Hidden = True
    End Sub

    Private Sub txtvdPurchaseAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvdPurchaseAmount.LostFocus
        ' The vehicle cost follows the purchase amount, and total cost is recalculated from it.
        txtvdVehicleCost.Value = txtvdPurchaseAmount.Value
        TotalCost()
    End Sub

    ''' <summary>
    ''' RO totals and total cost are worked out, not typed.
    ''' </summary>
    Private Sub txtvdROTotals_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvdROTotals.Enter, txtvdTotalCost.Enter
        ' Focus is moved to the purchase amount so these two boxes cannot be typed into.
        txtvdPurchaseAmount.Focus()
    End Sub

#End Region

#Region " Pictures "

    Private Sub LoadImages()
        Dim oImg As New CalvaLia.csVehImages
        Dim dr As DataRow
        ' The thumbnails, image list and preview are cleared first, so an unsaved vehicle, or one
        ' without pictures, shows nothing from the previous vehicle.
        lvThumbnails.Items.Clear()
        ilVehicle.Images.Clear()
        pbVehImage.Image = Nothing
        If lVehID = 0 Then Exit Sub
        oImg.VehID = lVehID
        oImg.SelectAllVehicleImages()
        If oImg.DataOut Is Nothing Then Exit Sub
        lvThumbnails.LargeImageList = ilVehicle
        For Each dr In oImg.DataOut.Rows
            Try
                ' Bytes that do not decode as an image get a blank 16×16 placeholder. This keeps
                ' every list item paired with an image at the same index.
                ilVehicle.Images.Add(Image.FromStream(New System.IO.MemoryStream(CType(dr("VehImage"), Byte()))))
            Catch
                ilVehicle.Images.Add(New Bitmap(16, 16))
            End Try
            ' Each item uses the image just added (the last index), and its Tag holds VehImgID for
            ' selection and deletion.
            lvThumbnails.Items.Add(FixNull(dr("VehImgName")), ilVehicle.Images.Count - 1).Tag = dr("VehImgID")
        Next
    End Sub

    Private Sub lvThumbnails_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvThumbnails.SelectedIndexChanged
        If lvThumbnails.SelectedItems.Count = 0 Then Exit Sub
        ' The picked picture's ID is kept in lVehImgID for Edit Image Details and Delete.
        lVehImgID = CLng(lvThumbnails.SelectedItems(0).Tag)
        With New CalvaLia.csVehImages
            .VehImgID = lVehImgID
            .SelectVehImages()
            pbVehImage.SizeMode = PictureBoxSizeMode.Zoom
            ' The preview is replaced only when the record has image bytes. An empty image leaves
            ' the previous picture shown.
            If .VehImage IsNot Nothing AndAlso .VehImage.Length > 0 Then pbVehImage.Image = Image.FromStream(New System.IO.MemoryStream(.VehImage))
        End With
    End Sub

    ''' <summary>
    ''' Add Image opens an empty picture; Edit Image Details opens the picture picked in the list.
    ''' </summary>
    Private Sub cmdAddImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddImage.Click, cmdImageDesc.Click
        If lVehID = 0 Then
            MessageBox.Show("Please save the inventory item before adding pictures.")
            Exit Sub
        End If
        Dim frm As New frmVehImage
        frm.VehID = lVehID
        ' Edit passes the picked picture's ID. Without a pick, lVehImgID is 0 and the dialog opens
        ' like Add. The thumbnails are reloaded after it closes.
        If sender Is cmdImageDesc AndAlso lVehImgID <> 0 Then frm.VehImgID = lVehImgID
        frm.ShowDialog()
        frm = Nothing
        LoadImages()
    End Sub

    Private Sub cmdDeleteImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteImage.Click
        ' Nothing is deleted until a thumbnail has been picked. The picture is removed without a
        ' confirmation, and the selection is reset afterwards.
        If lVehImgID = 0 Then Exit Sub
        With New CalvaLia.csVehImages
            .VehImgID = lVehImgID
            .DeleteVehImages()
        End With
        lVehImgID = 0
        LoadImages()
    End Sub

#End Region

#Region " Drop-down lists "

    Private Sub cbovd_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles cbovbTransmission.InitializeLayout, cbovdBodyStyle.InitializeLayout, cbovdColor.InitializeLayout, cbovdCylinders.InitializeLayout, cbovdDealersBuyer.InitializeLayout, cbovdFuelType.InitializeLayout, cbovdHowPaid.InitializeLayout, cbovdInventoryType.InitializeLayout, cbovdLocation.InitializeLayout, cbovdMake.InitializeLayout, cbovdModel.InitializeLayout, cbovdNewUsed.InitializeLayout, cbovdReconDesc.InitializeLayout, cbovdReconPayMethod.InitializeLayout, cbovdReconSupplier.InitializeLayout, cbovdStateRegistered.InitializeLayout, cbovdTitleIn.InitializeLayout, cbovdTrimColor.InitializeLayout, cbovdVehicleSource.InitializeLayout, cbovdVehicleType.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.Bands(0).ColHeadersVisible = False
        ' Only column 0 is shown; the ID and other columns stay hidden. The Yes / No list has one.
        For i As Integer = 1 To e.Layout.Bands(0).Columns.Count - 1
            e.Layout.Bands(0).Columns(i).Hidden = True
        Next
        e.Layout.AutoFitColumns = True
    End Sub

    ''' <summary>
    ''' The models list holds the models of the chosen make.
    ''' </summary>
    Private Sub cbovdMake_RowSelected(ByVal sender As Object, ByVal e As RowSelectedEventArgs) Handles cbovdMake.RowSelected
        Dim d As New CalvaLia.csDropDowns
        If cbovdMake.SelectedRow Is Nothing Then Exit Sub
        ' Column 1 of the selected make row holds the make ID that filters the model list. Without
        ' a selected row, the model list is left as it was.
        d.FilterMakeID = FixNull(cbovdMake.SelectedRow.GetCellValue(cbovdMake.Rows.Band.Columns(1)))
        cbovdModel.DataSource = d.dtModelsOut
        d = Nothing
    End Sub

    Private Sub cbovdCylinders_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbovdCylinders.KeyPress
        ' Only digits and control keys such as Backspace reach the cylinder box.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The age is the number of days the vehicle has been in stock.
    ''' </summary>
    Private Sub dtvdDateIn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtvdDateIn.LostFocus
        ' The age is the number of whole days between the date-in date and today. For example, a
        ' date-in ten days ago gives "10".
        txtvdAge.Text = DateDiff(DateInterval.Day, dtvdDateIn.Value.Date, Today).ToString
    End Sub

#End Region
End Class
