''' <summary>
''' Acts as the application's main MDI window and routes every navigation-bar click and top-menu
''' click to the screen it opens. uxNavigation_ItemClick picks an action by the clicked item's group
''' position, then by its position within that group. The menu handlers repeat many of the same
''' actions, one handler per menu item. The deal screen and the deal search dialog are reached
''' through frmDeals.GlobalForm and frmDealSearch.GlobalForm, so every path that uses them works on
''' what those shared members return. Most other screens are created per click, shown modally and
''' disposed. On load, registration flags decide whether a first-run setup dialog appears or the
''' program quits, and then the deal screen is docked inside this window.
''' </summary>
Public Class frmMain

    Private Sub uxNavigation_ItemClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinExplorerBar.ItemEventArgs) Handles uxNavigation.ItemClick
        ' Dispatch is purely positional. Group.Index and Item.Index are the zero-based positions
        ' set in the explorer bar's designer, so inserting, removing or reordering a group or an
        ' item there changes which branch runs without any error. A group or item index with no
        ' matching Case, or a Case with an empty body, does nothing.
        Select Case e.Item.Group.Index
            Case 0
                Select Case e.Item.Index
                    Case 0
                        '
                        ' New Deal
                        '
                        frmDeals.GlobalForm.MdiParent = Me
                        ' Setting MdiParent before Show makes the deal screen open inside this
                        ' window rather than as a separate top-level window. It is made visible
                        ' before the save check below.
                        frmDeals.GlobalForm.Show()

                        ' A nonzero DealID is treated as a deal already on the screen, so it is
                        ' saved before the ID is reset below. For example, with DealID 57 the deal
                        ' is saved, then DealID becomes 0 and a blank deal starts. With DealID 0
                        ' the save is skipped.
                        If frmDeals.GlobalForm.DealID <> 0 Then frmDeals.GlobalForm.SaveDeal()

                        frmDeals.GlobalForm.DealID = 0

                        ' NewDeal runs only after DealID has been set to 0, so the new deal starts
                        ' with no ID carried over from the previous one.
                        frmDeals.GlobalForm.NewDeal(True)

                    Case 1
                        '
                        ' Pending Deals
                        '
                        frmDeals.GlobalForm.MdiParent = Me
                        frmDeals.GlobalForm.Show()
                        ' The search form is given its pending filter before ShowDialog.
                        ' ShowDialog then blocks here until the dialog closes, with the deal
                        ' screen shown just above staying open behind it.
                        frmDealSearch.GlobalForm.PendingDeals()
                        frmDealSearch.GlobalForm.ShowDialog()

                        '
                        ': End Pending Deals
                        '
                    Case 2
                        '
                        ' Completed Deals
                        '
                        frmDeals.GlobalForm.MdiParent = Me
                        frmDeals.GlobalForm.Show()
                        ' This follows the same order as Pending Deals, but the dialog is
                        ' configured for completed deals before it opens.
                        frmDealSearch.GlobalForm.CompletedDeals()
                        frmDealSearch.GlobalForm.ShowDialog()


                        '
                        ' End Completed Deals
                        '
                    Case 3

                        '
                        ' Search Deals
                        '
                        frmDeals.GlobalForm.MdiParent = Me
                        frmDeals.GlobalForm.Show()
                        ' No filter method runs before this ShowDialog, unlike the pending and
                        ' completed items that precede it.
                        frmDealSearch.GlobalForm.ShowDialog()

                    Case 4

                        '
                        'Quick Deals
                        '
                        Dim frm As New frmQuickDeal
                        ' A form shown with ShowDialog is not disposed when it closes, so it is
                        ' disposed here before the reference is dropped.
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 5

                End Select


            Case 1
                Select Case e.Item.Index

                    Case 0
                        '
                        ' Launch BHPH
                        '

                        System.Diagnostics.Process.Start(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "\TELTETOR.exe")


                    Case 1
                        MessageBox.Show("Somthing")
                    Case 2
                        MessageBox.Show("Somthing")
                    Case 3

                End Select
            Case 2
                Select Case e.Item.Index
                    Case 0
                        '
                        '  Add Inventory Item
                        '
                        Dim frm As New frmVehDetails
                        ' ShowDialog blocks until the editor closes, so Dispose runs only after
                        ' the user has finished with it. The same create, show, dispose and clear
                        ' sequence repeats for most screens below.
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 1
                        Dim frm As New frmInventoryList
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 2
                        '
                        'Search Dealer Side
                        '
                        Dim frm As New frmSDealVehicle

                        ' OwnerFrom is set before ShowDialog because the dialog's own code runs
                        ' during that call. The top-menu handler for the same screen passes the
                        ' same string, so both paths identify this form the same way.
                        frm.OwnerFrom = "frmMain"

                        frm.ShowDialog()

                        frm.Dispose()
                        frm = Nothing


                    Case 3
                        '
                        'Inventory Options
                        '
                        Dim frm As New frmDropItems
                        frmDropItems.ShowDialog()
                        ' The dialog here is the form's default instance. Assigning Nothing to a
                        ' default instance disposes it, so the next use of frmDropItems builds a
                        ' fresh form with no state left from this showing.
                        frmDropItems = Nothing
                    Case 4
                        Dim frm As New frmWarrantPlans
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing
                    Case 5

                        MessageBox.Show("Buyers Guide")

                End Select
            Case 3
                Select Case e.Item.Index
                    Case 0
                        MessageBox.Show("New Inquiry")
                    Case 1
                        MessageBox.Show("Saved Reports")
                    Case 2
                        MessageBox.Show("Setup Buraeus")
                End Select
            Case 4
                Select Case e.Item.Index
                    Case 0
                        ' Complete Customer List '
                        Dim frm As New frmCustomerList
                        ' The customer list also uses its default instance. Resetting it to
                        ' Nothing afterwards disposes that instance, so the next click creates a
                        ' new list.
                        frmCustomerList.ShowDialog()
                        frmCustomerList = Nothing
                    Case 1
                        ' Find - Seacrh Customer '
                        Dim frm As New frmSDealBuyer
                        ' BuyOwner is set before the modal loop starts, for the same reason as
                        ' OwnerFrom on the vehicle search.
                        frm.BuyOwner = "frmMain"
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing
                    Case 2
                        '' Add Customer
                        Dim frm As New frmCustomerInfo

                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                End Select
            Case 5
                Select Case e.Item.Index
                    Case 0

                        ' The report designer is shown modally through the shared GlobalForm
                        ' member, so this branch neither creates nor disposes that form.
                        frmReportCreator.GlobalForm.ShowDialog()

                    Case 1
                        ' The reports screen follows the per-click modal pattern and is disposed
                        ' once it closes.
                        Dim frm As New frmReports
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing
                    Case 2
                        MsgBox("Custom Designed Reports")
                End Select
            Case 6

            Case 7
                Select Case e.Item.Index
                    Case 0


                    Case 1

                    Case 2

                        Dim frm As New frmWebBrowser
                        ' Unlike most screens here, the browser opens modeless as an MDI child.
                        ' Show returns at once, so the form stays open after the handler ends, and
                        ' clearing frm only drops the local reference without closing the window.
                        frm.MdiParent = Me
                        frm.Show()
                        frm = Nothing



                End Select
            Case 8
                Select Case e.Item.Index
                    Case 0
                        '' Company INFO
                        Dim frm As New frmCompanySetup
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing
                    Case 1
                        ' System Defaults
                        Dim frm As New frmSystemDefaults
                        ' The form is filled before it appears. LoadDropsDowns runs ahead of
                        ' MoveObjectToForm, and both finish before ShowDialog blocks.
                        Call frm.LoadDropsDowns()
                        Call frm.MoveObjectToForm()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 2
                        'System Security

                    Case 3
                        ' Network Setup

                    Case 4
                        ' Credit Bureaus


                    Case 5
                        ' Employee's
                        Dim frm As New frmEmployees
                        ' Employees are loaded into the form before ShowDialog, so the dialog
                        ' opens already populated.
                        Call frm.LoadEmployees()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 6
                        ' Lenders
                        Dim frm As New frmEditContacts
                        ' frmEditContacts serves the lender, dealer, advertiser, recon supplier,
                        ' vendor and other-contact items. Across those branches, only the loader
                        ' called before ShowDialog differs, so the loader chosen is what
                        ' distinguishes one item from another.
                        Call frm.LoadLenders()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 7
                        ' Warrenty Providrts
                        Dim frm As New frmWarrantyProviders
                        ' The warranty provider list is loaded before the modal dialog is shown.
                        frm.LoadWarranty()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing


                    Case 8
                        '"Dealers
                        Dim frm As New frmEditContacts
                        Call frm.LoadDealers()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing
                    Case 9
                        '"Advertisers
                        Dim frm As New frmEditContacts
                        Call frm.LoadAdvertisers()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 10
                        '"Recon Suppliers
                        Dim frm As New frmEditContacts
                        Call frm.LoadReconSuppliers()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 11
                        '"Vendors
                        Dim frm As New frmEditContacts
                        'load vendors 
                        '
                        Call frm.LoadVendors()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 12
                        '"Other contacts
                        Dim frm As New frmEditContacts
                        Call frm.LoadOther()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 13
                        '"Drop Down List's
                        '
                        'Inventory Options
                        '
                        Dim frm As New frmDropItems
                        ' This repeats the inventory-options branch of the inventory group, using
                        ' the default instance that is reset to Nothing after it closes.
                        frmDropItems.ShowDialog()
                        frmDropItems = Nothing
                    Case 14
                        '"Add / Edit Counties
                        Dim frm As New frmListCounties
                        ' Counties are loaded before the dialog appears, and the form is disposed
                        ' after it closes.
                        Call frm.LoadCounties()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                    Case 15
                        '"Insurance Companies
                        Dim frm As New frmInsCompanies
                        ' Insurance companies are loaded first, then the dialog is shown modally
                        ' and disposed.
                        Call frm.LoadInsCompany()
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing

                End Select

            Case 9

            Case 10


        End Select
    End Sub


    ''' <summary>
    ''' End stops the whole process at once. Open forms receive no FormClosing or FormClosed events,
    ''' so any save logic in those events does not run when the user exits this way.
    ''' </summary>
    Private Sub ExitDealershipDirectorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitDealershipDirectorToolStripMenuItem.Click


        End
    End Sub

    ' Top Menu Bar
    Private Sub NewDealToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewDealToolStripMenuItem.Click
        '
        ' New Deal
        '

        frmDeals.GlobalForm.MdiParent = Me
        ' Unlike the navigation bar's New Deal item, this only brings the deal screen up inside
        ' this window. It does not save the current deal, reset DealID or call NewDeal.
        frmDeals.GlobalForm.Show()

    End Sub

    Private Sub PendingDealsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendingDealsToolStripMenuItem.Click

        frmDeals.GlobalForm.MdiParent = Me
        frmDeals.GlobalForm.Show()
        ' The order matches the navigation bar's Pending Deals item: the deal screen is docked
        ' first, then the search dialog is filtered and shown modally.
        frmDealSearch.GlobalForm.PendingDeals()
        frmDealSearch.GlobalForm.ShowDialog()

    End Sub

    Private Sub CompletedDealsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompletedDealsToolStripMenuItem.Click
        '
        ' Completed Deals
        '
        frmDeals.GlobalForm.MdiParent = Me
        frmDeals.GlobalForm.Show()
        ' The completed filter is applied before the modal dialog opens, as in the navigation bar
        ' branch.
        frmDealSearch.GlobalForm.CompletedDeals()
        frmDealSearch.GlobalForm.ShowDialog()

    End Sub

    Private Sub SearchDealsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchDealsToolStripMenuItem.Click
        '
        ' Search Deals
        '

        frmDeals.GlobalForm.MdiParent = Me
        frmDeals.GlobalForm.Show()

        ' The search dialog opens here without a filter call, matching the navigation bar's Search
        ' Deals item.
        frmDealSearch.GlobalForm.ShowDialog()

    End Sub

    Private Sub QuickDealToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickDealToolStripMenuItem.Click
        '
        'Quick Deals
        '

        Dim frm As New frmQuickDeal
        ' This follows the same modal pattern as the Quick Deals item on the navigation bar.
        frm.ShowDialog()
        ' The closed modal form is disposed, then the reference is released.
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub AddInventoryItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddInventoryItemToolStripMenuItem.Click
        '
        '  Add Inventory Item
        '

        Dim frm As New frmVehDetails
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing


    End Sub

    Private Sub InventoryListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryListToolStripMenuItem.Click

        Dim frm As New frmInventoryList
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub SearchInventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchInventoryToolStripMenuItem.Click
        '
        'Search Dealer Side
        '
        Dim frm As New frmSDealVehicle
        ' The same caller string is passed as in the navigation bar branch, so the vehicle search
        ' sees the same owner from either entry point.
        frm.OwnerFrom = "frmMain"

        frm.ShowDialog()

        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub InventoryOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryOptionsToolStripMenuItem.Click
        '
        'Inventory Options
        '
        Dim frm As New frmDropItems
        ' The default instance is shown and then cleared, which disposes it as in the navigation
        ' bar branch.
        frmDropItems.ShowDialog()
        frmDropItems = Nothing

    End Sub

    Private Sub CompleteCustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompleteCustomerListToolStripMenuItem.Click

        ' Complete Customer List '
        Dim frm As New frmCustomerList
        ' The default customer list instance is shown modally, then reset to Nothing so it is
        ' disposed and recreated on next use.
        frmCustomerList.ShowDialog()
        frmCustomerList = Nothing

    End Sub

    Private Sub FindCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindCustomerToolStripMenuItem.Click

        ' Find - Seacrh Customer '
        Dim frm As New frmSDealBuyer
        ' BuyOwner is set before ShowDialog, as in the navigation bar's Find Customer branch.
        frm.BuyOwner = "frmMain"
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub SystemDefaultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemDefaultsToolStripMenuItem.Click
        ' System Defaults
        Dim frm As New frmSystemDefaults
        ' The calls run in the same order as the navigation bar's System Defaults item: dropdowns,
        ' then MoveObjectToForm, then the modal dialog.
        frm.LoadDropsDowns()
        frm.MoveObjectToForm()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing


    End Sub

    Private Sub EmployeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeesToolStripMenuItem.Click

        ' Employee's
        Dim frm As New frmEmployees
        ' Employees are loaded before the dialog opens, matching the navigation bar path.
        frm.LoadEmployees()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub LendersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LendersToolStripMenuItem.Click


        ' Lenders
        Dim frm As New frmEditContacts
        ' The shared contacts editor is loaded for this menu item before it is shown.
        frm.LoadLenders()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub WarrantyProvidersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarrantyProvidersToolStripMenuItem.Click


        ' Warrenty Providrts
        Dim frm As New frmWarrantyProviders
        frm.LoadWarranty()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub DealersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealersToolStripMenuItem.Click


        ' This is the same contacts editor as the other contact items, distinguished only by the
        ' dealer loader called before ShowDialog.
        Dim frm As New frmEditContacts
        frm.LoadDealers()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub AdvertisersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvertisersToolStripMenuItem.Click
        '"Advertisers
        Dim frm As New frmEditContacts
        frm.LoadAdvertisers()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing


    End Sub

    Private Sub ReconSuppliersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReconSuppliersToolStripMenuItem.Click
        '"Recon Suppliers
        Dim frm As New frmEditContacts
        frm.LoadReconSuppliers()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click
        '"Vendors
        Dim frm As New frmEditContacts
        frm.LoadVendors()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub OtherContactsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherContactsToolStripMenuItem.Click

        '"Other contacts
        Dim frm As New frmEditContacts
        frm.LoadOther()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub DropDownListsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownListsToolStripMenuItem.Click


        '"Drop Down List's
        '
        'Inventory Options
        '
        Dim frm As New frmDropItems
        frmDropItems.ShowDialog()
        frmDropItems = Nothing

    End Sub

    Private Sub AddEditCountiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEditCountiesToolStripMenuItem.Click
        '"Add / Edit Counties
        Dim frm As New frmListCounties
        frm.LoadCounties()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub InsuranceCompaniesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceCompaniesToolStripMenuItem.Click
        '"Insurance Companies
        Dim frm As New frmInsCompanies
        frm.LoadInsCompany()
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub WarrantySetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarrantySetupToolStripMenuItem.Click
        ' This is the same warranty plan screen as the inventory group's item in the navigation
        ' bar.
        Dim frm As New frmWarrantPlans
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Checking registration info

        Call CheckVersion()

        ' CheckVersion runs first, and IsFirst, IsExpired and IsDemo are read right after it. On a
        ' first run, the setup dialog is shown modally and the expiry test in the Else branch is
        ' skipped entirely.
        If IsFirst = True Then
            Dim frm As New frmCompanySetupFirst
            frm.ShowDialog()
            frm = Nothing
        Else
            ' When expired, the handler shows a message, opens a web page with the system's
            ' default handler, and then End terminates the process. The deal screen below is
            ' therefore never shown.
            If IsExpired = True Then
                MessageBox.Show("You demo has expired please contact Daltetra Enterprises Inc.")
                System.Diagnostics.Process.Start("http://www.bridevan.example")
                End
            End If

            If IsDemo = True Then
            End If
        End If


        ' This point is reached after a first run or a registration that is not expired. The deal
        ' screen opens as an MDI child here, so it is present as soon as the main window loads.
        frmDeals.GlobalForm.MdiParent = Me
        frmDeals.GlobalForm.Show()


    End Sub

    Private Sub CompanyInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyInformationToolStripMenuItem.Click

        ' Company INFO
        Dim frm As New frmCompanySetup
        ' Company information uses the per-click modal pattern and is disposed after it closes.
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

    End Sub

    Private Sub CustomReportDesignerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomReportDesignerToolStripMenuItem.Click

        ' This shows the same shared report designer form as the navigation bar's report group,
        ' modally and without disposing it.
        frmReportCreator.GlobalForm.ShowDialog()

    End Sub

    Private Sub TestFormPrintingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestFormPrintingToolStripMenuItem.Click

    End Sub
End Class
