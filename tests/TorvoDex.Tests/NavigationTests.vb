''' <summary>
''' Navigation: after start-up each visible item of the main window's
''' pane opens its screen, dispatched by group and item index.
''' </summary>
<Collection("TorvoDex")>
Public Class NavigationTests

    ''' <summary>
    ''' FreshDatabase gives each test an empty database and disposes any window an earlier test left
    ''' open. The three start-up flags are also cleared before the main window is built.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
        IsFirst = False : IsDemo = False : IsExpired = False
    End Sub

    <Fact>
    Public Sub EachVisiblePaneItemOpensItsScreen()
        ' The first-run company setup is filled in and saved before frmMain is created.
        Dim setup As New frmCompanySetupFirst
        setup.Show()
        setup.txtCompanyName.Text = "Test Motors"
        setup.txtCompanyAddr1.Text = "1 Main St"
        setup.txtCompanyCity.Text = "Springfield"
        setup.txtCompanyState.Text = "CA"
        setup.txtCompanyPostal.Text = "90001"
        setup.txtCompanyOffice.Text = "5551234567"
        setup.txtCompanyEmail.Text = "sales@test.example"
        setup.cmdSave.PerformClick()

        Dim main As New frmMain
        Dim opened As New List(Of String)
        ' Every 100 ms this timer records the type name of each visible modal form and cancels it.
        ' A pane item that opens a dialog therefore returns control to the loop, leaving its
        ' form's name behind.
        Dim tm As New Timer
        tm.Interval = 100
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                    If f.Modal AndAlso f.Visible Then
                                        opened.Add(f.GetType.Name)
                                        f.DialogResult = DialogResult.Cancel
                                    End If
                                Next
                            End Sub
        tm.Start()
        main.Show()
        ' Showing the main window creates the shared deal form as its MDI child.
        Assert.Same(main, frmDeals.GlobalForm.MdiParent)

        Dim seen As New List(Of String)
        For Each g As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup In main.uxNavigation.Groups
            If Not g.Visible Then Continue For
            For Each it As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem In g.Items
                If Not it.Visible Then Continue For
                ' The list is cleared for each item, so each entry names only that item's dialogs.
                ' An exception is kept in the entry instead of ending the loop, so the final
                ' comparison still shows it.
                opened.Clear()
                Dim sErr As String = ""
                Try
                    main.uxNavigation.PerformItemClick(it)
                Catch ex As Exception
                    sErr = " " & ex.GetType.Name & ": " & ex.Message
                End Try
                ' Lets pending ticks and closes run before the entry is written.
                Application.DoEvents()
                seen.Add(it.Text & "=" & String.Join("+", opened) & sErr)
            Next
        Next
        tm.Dispose()
        main.Close()

        ' Each entry reads "item text=dialog names joined by +", in group and item order. An empty
        ' right side, as in "New Deal=", means no modal form was seen.
        Assert.Equal(New String() {
            "New Deal=", "Pending Deals=frmDealSearch", "Completed Deals=frmDealSearch", "Search Deals=frmDealSearch", "Quick Deal=frmQuickDeal",
            "Add Inventory Item=frmVehDetails", "Inventory List=frmInventoryList", "Search Inventory=frmSDealVehicle", "Inventory Options=frmDropItems", "Warranty Setup=frmWarrantPlans",
            "Complete Customer List=frmCustomerList", "Find Customer=frmSDealBuyer", "Add Customer=frmCustomerInfo",
            "Custom Report Designer=frmReportCreator", "Available System Reports=frmReports", "Custom Designed Reports=MessageBoxForm",
            "Company Info=frmCompanySetup", "System Defaults=frmSystemDefaults", "Network Setup=", "Credit Bureaus=", "Employee's=frmEmployees",
            "Lenders=frmEditContacts", "Warranty Providers=frmWarrantyProviders", "Dealers=frmEditContacts", "Advertisers=frmEditContacts",
            "Recon Suppliers=frmEditContacts", "Vendors=frmEditContacts", "Other Contacts=frmEditContacts", "Drop Down Lists=frmDropItems",
            "Add / Edit Counties=frmListCounties", "Insurance Companies=frmInsCompanies"}, seen.ToArray)
    End Sub

End Class
