''' <summary>
''' What the inventory and system defaults tests share: a fresh database from the shipped schema,
''' the forms' controls by name, their events, and the dialogs they open answered as they show.
''' </summary>
Friend Module InventoryKit

    Public Sub FreshDatabase()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        ' A test starts as the program does: the windows an earlier test left open or hidden are
        ' gone, and the shared ones (GlobalForm) are built again on first use.
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            f.Dispose()
        Next
        frmDeals.GlobalForm = Nothing
        frmDealSearch.GlobalForm = Nothing
        frmPreviewReport.GlobalForm = Nothing
        frmReportCreator.GlobalForm = Nothing
        Application.DoEvents()
        Dim data As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data")
        Directory.CreateDirectory(data)
        For Each name As String In New String() {"PrilaNia", "DDVehImg"}
            Dim db As String = Path.Combine(data, name & ".vdb3")
            If File.Exists(db) Then File.Delete(db)
            If File.Exists(db & "-journal") Then File.Delete(db & "-journal")
            Dim psi As New ProcessStartInfo("sqlite3", """" & db & """ "".read '" & Path.Combine(data, name & ".sql") & "'""")
            psi.UseShellExecute = False
            Process.Start(psi).WaitForExit()
        Next
        ' The program reads its layouts and writes its report data under its own folder,
        ' Application.StartupPath, here the test host's: the layouts are put there as beside it.
        For Each d As String In New String() {"DDReports", "Forms"}
            Directory.CreateDirectory(Path.Combine(Application.StartupPath, d))
            For Each f As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, d), "*.rpx")
                File.Copy(f, Path.Combine(Application.StartupPath, d, Path.GetFileName(f)), True)
            Next
        Next
    End Sub

    Public Function Query(ByVal sql As String) As DataTable
        Dim d As New PrilaNia.csData
        d.ConnVistaDB = New CalvaLia.csGlobal().Conn
        d.SQL = sql
        d.FillDataTableVistaDB()
        Assert.Equal("", d.ErrorReturn)
        Return d.DataOut
    End Function

    Public Function [Get](Of T)(ByVal form As Object, ByVal name As String) As T
        ' A WithEvents control is a property over a hidden field of the same name.
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p As PropertyInfo = form.GetType().GetProperty(name, flags)
        If p IsNot Nothing Then Return CType(p.GetValue(form, Nothing), T)
        Return CType(form.GetType().GetField(name, flags).GetValue(form), T)
    End Function

    Public Sub Click(ByVal form As Object, ByVal button As String)
        [Get](Of Button)(form, button).PerformClick()
    End Sub

    ''' <summary>Raises a control event the way the user's action does (OnClick, OnLostFocus ...).</summary>
    Public Sub Raise(ByVal c As Control, ByVal method As String)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Public Sub PickRow(ByVal cbo As UltraCombo, ByVal text As String)
        For i As Integer = 0 To cbo.Rows.Count - 1
            If cbo.Rows(i).Cells(0).Text = text Then
                cbo.SelectedRow = cbo.Rows(i)
                Exit Sub
            End If
        Next
        Throw New Exception(text & " is not in " & cbo.Name)
    End Sub

    ''' <summary>
    ''' Runs the action while message boxes are answered as they open; a form of type T opened
    ''' modally meanwhile is handed to onShown, then closed.
    ''' </summary>
    Public Function Answer(Of T As Form)(ByVal action As Action, Optional ByVal onShown As Action(Of T) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim failure As Exception = Nothing
        Dim pending As Action(Of T) = onShown
        Dim tm As New System.Windows.Forms.Timer
        tm.Interval = 100
        AddHandler tm.Tick, Sub()
                                For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                    If f.GetType().Name.Contains("MessageBox") Then
                                        texts.Add(TextOf(f))
                                        f.DialogResult = DialogResult.OK
                                        f.Hide()
                                    ElseIf pending IsNot Nothing AndAlso TypeOf f Is T AndAlso f.Visible AndAlso f.Modal Then
                                        Dim run As Action(Of T) = pending
                                        Dim shown As Form = f
                                        pending = Nothing
                                        ' Run from the dialog's own loop, so this timer goes on answering
                                        ' the message boxes the run opens.
                                        shown.BeginInvoke(New MethodInvoker(Sub()
                                                                                Try
                                                                                    run(CType(shown, T))
                                                                                Catch ex As Exception
                                                                                    failure = ex
                                                                                End Try
                                                                                shown.Close()
                                                                            End Sub))
                                    End If
                                Next
                            End Sub
        tm.Start()
        Try
            action()
        Finally
            tm.Stop()
            tm.Dispose()
            ' Takes up what closing a modal form from the timer left in the queue, which would
            ' otherwise end the next modal form or message box at once.
            Application.DoEvents()
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.Null(pending)
        Return texts
    End Function

    Public Function Answer(ByVal action As Action) As List(Of String)
        Return Answer(Of Form)(action)
    End Function

    Private Function TextOf(ByVal c As Control) As String
        Dim s As String = c.Text
        For Each k As Control In c.Controls
            s &= " " & TextOf(k)
        Next
        For Each fi As FieldInfo In c.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) Then s &= " " & CStr(fi.GetValue(c))
        Next
        Return s
    End Function
End Module

<Collection("TorvoDex")>
Public Class InventoryTests

    Private lMakeID As Long

    Public Sub New()
        FreshDatabase()
        Dim mk As New CalvaLia.csDropMakes
        mk.Make = "Honda"
        mk.InsertDropMakes()
        lMakeID = mk.MakeID
        Dim md As New CalvaLia.csDropModels
        md.MakeID = lMakeID
        md.Model = "Civic"
        md.InsertDropModels()
        Dim cl As New CalvaLia.csDropColors
        cl.ColorDesc = "Red"
        cl.InsertDropColors()
    End Sub

    ''' <summary>
    ''' Add Inventory Item saves a vehicle with its drop-downs, prices, accessories and
    ''' recon; the inventory list shows it, a double-click opens it with every value, and a change
    ''' is saved.
    ''' </summary>
    <Fact>
    Public Sub AddedVehicleIsListedOpensAgainAndChanges()
        ' Opened as frmMain's Inventory > Add Inventory Item opens it.
        Answer(Of frmVehDetails)(
            Sub()
                Dim frm As New frmVehDetails
                frm.ShowDialog()
            End Sub,
            Sub(f)
                [Get](Of TextBox)(f, "txtvdStockNumber").Text = "A100"
                [Get](Of TextBox)(f, "txtvdVIN").Text = "1HGCM82633A004352"
                [Get](Of TextBox)(f, "txtvdYear").Text = "2003"
                PickRow([Get](Of UltraCombo)(f, "cbovdMake"), "Honda")
                PickRow([Get](Of UltraCombo)(f, "cbovdModel"), "Civic")
                PickRow([Get](Of UltraCombo)(f, "cbovdColor"), "Red")
                [Get](Of UltraCurrencyEditor)(f, "txtvdAskingPrice").Value = 12500
                Dim purchase As UltraCurrencyEditor = [Get](Of UltraCurrencyEditor)(f, "txtvdPurchaseAmount")
                purchase.Value = 8000
                Raise(purchase, "OnLostFocus")
                [Get](Of Infragistics.Win.UltraWinTabControl.UltraTabControl)(f, "utVehicle").Tabs(1).Selected = True
                Dim acc As UltraGrid = [Get](Of UltraGrid)(f, "ugAccessories")
                For i As Integer = 0 To acc.Rows.Count - 1
                    If acc.Rows(i).Cells(0).Text = "AirConditioning" Then acc.Rows(i).Selected = True
                Next
                Raise(acc, "OnClick")
                Click(f, "cmdSave")

                Dim dt As DataTable = Query("SELECT VehicleID, Make, Model, Color, AskingPrice, VehicleCost FROM tblVehicles WHERE StockNumber = 'A100'")
                Assert.Equal(1, dt.Rows.Count)
                Assert.Equal("Civic", dt.Rows(0)("Model").ToString)
                Assert.Equal(12500.0, CDbl(dt.Rows(0)("AskingPrice")))
                Assert.Equal(8000.0, CDbl(dt.Rows(0)("VehicleCost")))

                [Get](Of Infragistics.Win.UltraWinTabControl.UltraTabControl)(f, "utVehicle").Tabs(2).Selected = True
                [Get](Of UltraCombo)(f, "cbovdReconDesc").Text = "Brakes"
                [Get](Of UltraCurrencyEditor)(f, "txtvdReconCost").Value = 350
                Click(f, "cmdReconAdd")
                Assert.Equal(350.0, CDbl(Query("SELECT ReconCost FROM tblVehRecon").Rows(0)(0)))
                Assert.Equal(8350.0, CDbl(Query("SELECT TotalCost FROM tblVehicles").Rows(0)(0)))
            End Sub)

        Dim list As New frmInventoryList
        Answer(Of frmVehDetails)(
            Sub()
                list.Show()
                Dim grid As UltraGrid = [Get](Of UltraGrid)(list, "lvResults")
                ' Limited to Sold (none), then back to ALL, the list reloads.
                [Get](Of UltraOptionSet)(list, "uosLimitTo").CheckedIndex = 1 : [Get](Of UltraOptionSet)(list, "uosLimitTo").CheckedIndex = 2
                Assert.Equal(1, grid.Rows.Count)
                Assert.Equal("A100", grid.Rows(0).Cells(1).Text)
                grid.Rows(0).Selected = True
                Raise(grid, "OnDoubleClick")
            End Sub,
            Sub(v)
                Assert.Equal("A100", [Get](Of TextBox)(v, "txtvdStockNumber").Text)
                Assert.Equal("1HGCM82633A004352", [Get](Of TextBox)(v, "txtvdVIN").Text)
                Assert.Equal("Honda", [Get](Of UltraCombo)(v, "cbovdMake").Text)
                Assert.Equal("Civic", [Get](Of UltraCombo)(v, "cbovdModel").Text)
                Assert.Equal("Red", [Get](Of UltraCombo)(v, "cbovdColor").Text)
                Assert.Equal(12500.0, CDbl([Get](Of UltraCurrencyEditor)(v, "txtvdAskingPrice").Value))
                Assert.Equal(350.0, CDbl([Get](Of UltraCurrencyEditor)(v, "txtvdROTotals").Value))
                Assert.Equal(1, [Get](Of UltraGrid)(v, "lvRecon").Rows.Count)
                Dim acc As UltraGrid = [Get](Of UltraGrid)(v, "ugAccessories")
                For i As Integer = 0 To acc.Rows.Count - 1
                    Assert.Equal(acc.Rows(i).Cells(0).Text = "AirConditioning", CBool(acc.Rows(i).Cells(1).Value))
                Next
                [Get](Of TextBox)(v, "txtvdEngine").Text = "V6"
                [Get](Of UltraCurrencyEditor)(v, "txtvdAskingPrice").Value = 11900
                Click(v, "cmdSave")
            End Sub)

        Dim dt2 As DataTable = Query("SELECT Engine, AskingPrice, Make FROM tblVehicles")
        Assert.Equal(1, dt2.Rows.Count)
        Assert.Equal("V6", dt2.Rows(0)("Engine").ToString)
        Assert.Equal(11900.0, CDbl(dt2.Rows(0)("AskingPrice")))
        Assert.Equal("Honda", dt2.Rows(0)("Make").ToString)
        Assert.True(CBool(Query("SELECT AirConditioning FROM tblVehAccessories").Rows(0)(0)))
    End Sub

    ''' <summary>
    ''' Search Inventory finds a vehicle by its stock number and a pick opens it.
    ''' </summary>
    <Fact>
    Public Sub SearchInventoryOpensPickedVehicle()
        Dim v As New CalvaLia.csVehicle
        v.StockNumber = "S200"
        v.Make = "Honda"
        v.InsertVehicle()
        Dim search As New frmSDealVehicle
        search.OwnerFrom = "frmMain"
        Dim shownStock As String = ""
        Answer(Of frmVehDetails)(
            Sub()
                search.Show()
                [Get](Of TextBox)(search, "txtSearchText").Text = "S2"
                Click(search, "cmdOK")
                Dim grid As UltraGrid = [Get](Of UltraGrid)(search, "lvResults")
                Assert.Equal(1, grid.Rows.Count)
                grid.Rows(0).Selected = True
                Raise(grid, "OnDoubleClick")
            End Sub,
            Sub(f) shownStock = [Get](Of TextBox)(f, "txtvdStockNumber").Text)
        Assert.Equal("S200", shownStock)
    End Sub

    ''' <summary>
    ''' Drop Down Lists adds a model under the make picked in the make list.
    ''' </summary>
    <Fact>
    Public Sub DropDownListAddsModelToPickedMake()
        Dim models As Integer = 0
        Answer(Of frmDropItems)(
            Sub()
                Dim frm As New frmDropItems
                frm.ShowDialog()
            End Sub,
            Sub(f)
                PickRow([Get](Of UltraCombo)(f, "cbovdMake"), "Honda")
                [Get](Of UltraOptionSet)(f, "uosDropItems").Value = "Models"
                [Get](Of TextBox)(f, "txtDescription").Text = "Accord"
                Click(f, "cmdOK")
                models = [Get](Of UltraGrid)(f, "ugEditDrops").Rows.Count
            End Sub)
        Assert.Equal(lMakeID, CLng(Query("SELECT MakeID FROM tblDropModels WHERE Model = 'Accord'").Rows(0)(0)))
        Assert.Equal(2, models)
    End Sub

    ''' <summary>
    ''' Warranty Setup saves a plan and lists it.
    ''' </summary>
    <Fact>
    Public Sub WarrantySetupSavesPlan()
        Dim plans As Integer = 0
        Answer(Of frmWarrantPlans)(
            Sub()
                Dim frm As New frmWarrantPlans
                frm.ShowDialog()
            End Sub,
            Sub(f)
                [Get](Of CheckBox)(f, "chkWarrantyService1").Checked = True
                [Get](Of UltraOptionSet)(f, "osWarrantyOptions1").CheckedIndex = 1
                [Get](Of UltraNumericEditor)(f, "txtWarrantyLabor1").Value = 50
                [Get](Of TextBox)(f, "txtWarrantySysCovered1").Text = "Engine, transmission"
                Click(f, "cmdSave")
                plans = [Get](Of UltraGrid)(f, "ugWarrantyPlans").Rows.Count
            End Sub)
        Dim dt As DataTable = Query("SELECT WarrantyPlanService, WarrantyPlanOptions, WarrantyPlanLabor, WarrantyPlanSystems FROM tblListWarrantyPlans")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("Checked", dt.Rows(0)(0).ToString)
        Assert.Equal(1, CInt(dt.Rows(0)(1)))
        Assert.Equal(50.0, CDbl(dt.Rows(0)(2)))
        Assert.Equal("Engine, transmission", dt.Rows(0)(3).ToString)
        Assert.Equal(1, plans)
    End Sub
End Class
