''' <summary>
''' The System Setup screens frmMain opens as dialogs (New, Load..., ShowDialog), read back
''' from the database.
''' </summary>
<Collection("TorvoDex")>
Public Class SystemSetupTests

    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>Opens the screen modally, as frmMain does, and hands it to onShown.</summary>
    Private Function Dialog(Of T As Form)(ByVal frm As T, ByVal onShown As Action(Of T)) As String
        Return String.Join("|", Answer(Of T)(Sub() frm.ShowDialog(), onShown))
    End Function

    ''' <summary>
    ''' Company Info saves the company into record 1 of tblMCI and shows it again; the registration
    ''' kept in that record stays as it was.
    ''' </summary>
    <Fact>
    Public Sub CompanyInfoIsSavedAndLoadsBack()
        Dim mci As New CalvaLia.csMCI
        mci.SetupID = 1
        mci.SelectMCI()
        mci.CompanyName = "Old Motors"
        mci.Reg = "REG-1"
        mci.UpdateMCI()

        Assert.Contains("Update Complete", Dialog(New frmCompanySetup,
            Sub(f)
                Assert.Equal("Old Motors", f.txtCompanyName.Text)
                f.txtCompanyName.Text = "Main Street Motors"
                f.txtCompanyCity.Text = "Reno"
                f.txtCompanyEmail.Text = "sales@example.com"
                f.cmdSave.PerformClick()
            End Sub))

        Dim dt As DataTable = Query("SELECT CompanyName, City, EmailAddr, Reg FROM tblMCI WHERE SetupID = 1")
        Assert.Equal("Main Street Motors", dt.Rows(0)("CompanyName").ToString)
        Assert.Equal("Reno", dt.Rows(0)("City").ToString)
        Assert.Equal("REG-1", dt.Rows(0)("Reg").ToString)
        Dialog(New frmCompanySetup,
            Sub(f)
                Assert.Equal("Main Street Motors", f.txtCompanyName.Text)
                Assert.Equal("sales@example.com", f.txtCompanyEmail.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Dealers, Advertisers, Recon Suppliers, Vendors and Other Contacts (frmEditContacts, each with
    ''' its own list class and table): a contact added is saved, listed and loads back.
    ''' </summary>
    <Fact>
    Public Sub ContactOfEachKindIsSavedListedAndLoadsBack()
        Dim kinds As String(,) = {{"LoadDealers", "tblListDealers"}, {"LoadAdvertisers", "tblListAdvertisers"},
                                  {"LoadReconSuppliers", "tblListReconSupplier"}, {"LoadVendors", "tblListVendors"},
                                  {"LoadOther", "tblListOthers"}}
        For k As Integer = 0 To kinds.GetUpperBound(0)
            Dim name As String = "Acme " & k
            Dim frm As New frmEditContacts
            CallByName(frm, kinds(k, 0), CallType.Method)
            Assert.Contains("Update Complete", Dialog(frm,
                Sub(f)
                    f.txtCompanyName.Text = name
                    f.txtCity.Text = "Fresno"
                    f.cmdOK.PerformClick()
                    Assert.Equal(1, f.ugEditContacts.Rows.Count)
                    f.ugEditContacts.Rows(0).Selected = True
                    Raise(f.ugEditContacts, "OnDoubleClick")
                    Assert.Equal(name, f.txtCompanyName.Text)
                    Assert.Equal("Fresno", f.txtCity.Text)
                    ' Saved again, the emptied fields take a new contact, which is added beside it.
                    f.cmdOK.PerformClick() : f.txtCompanyName.Text = name & "B" : f.cmdOK.PerformClick()
                    Assert.Equal(2, f.ugEditContacts.Rows.Count)
                End Sub))
            Assert.Equal("Fresno", Query("SELECT City FROM " & kinds(k, 1) & " WHERE CompanyName = '" & name & "'").Rows(0)(0).ToString)
        Next
    End Sub

    ''' <summary>
    ''' Other Contacts: a delete with no row left to act on, or a save or delete the database
    ''' refuses, is not reported as done and leaves the contact on the screen; tabbing onto Close
    ''' does not close the screen, a click does.
    ''' </summary>
    <Fact>
    Public Sub ContactNotSavedOrDeletedStaysOnScreen()
        Dim f As New frmEditContacts
        f.LoadOther()
        f.Show()
        f.txtCompanyName.Text = "Acme"
        Answer(Sub() f.cmdOK.PerformClick())
        f.ugEditContacts.Rows(0).Selected = True
        Raise(f.ugEditContacts, "OnDoubleClick")
        f.ugEditContacts.Rows(0).Selected = False
        CustomerTests.AnswerWith(DialogResult.Yes, Sub() f.cmdDelete.PerformClick())
        Assert.Equal("Acme", f.txtCompanyName.Text)
        Query("DROP TABLE tblListOthers")
        f.txtCity.Text = "Fresno"
        Assert.DoesNotContain("Update Complete", String.Join("|", Answer(Sub() f.cmdOK.PerformClick())))
        Assert.Equal("Fresno", f.txtCity.Text)
        f.ugEditContacts.Rows(0).Selected = True
        CustomerTests.AnswerWith(DialogResult.Yes, Sub() f.cmdDelete.PerformClick())
        Assert.Equal("Acme", f.txtCompanyName.Text)
        Raise(f.cmdCancel, "OnEnter")
        Assert.False(f.IsDisposed)
        f.cmdCancel.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Warranty Providers: a provider added is saved, cents and all, listed and loads back.</summary>
    <Fact>
    Public Sub WarrantyProviderIsSavedListedAndLoadsBack()
        Dim frm As New frmWarrantyProviders
        frm.LoadWarranty()
        Assert.Contains("Update Complete", Dialog(frm,
            Sub(f)
                f.txtWarrantyCompany.Text = "SafeDrive"
                f.ttxtWarrantyCity.Text = "Fresno"
                f.txtWarrantyTerm.Value = 24
                [Get](Of UltraCurrencyEditor)(f, "txtWarrantyCost").Value = 400.25
                f.cmdOK.PerformClick()
                Assert.Equal(1, f.ugEditWarranty.Rows.Count)
                f.ugEditWarranty.Rows(0).Selected = True
                Raise(f.ugEditWarranty, "OnDoubleClick")
                Assert.Equal("SafeDrive", f.txtWarrantyCompany.Text)
                Assert.Equal(400.25, CDbl([Get](Of UltraCurrencyEditor)(f, "txtWarrantyCost").Value))
            End Sub))
        Dim dt As DataTable = Query("SELECT City, ContractTerm, ContractCost FROM tblListWarranty WHERE CompanyName = 'SafeDrive'")
        Assert.Equal("Fresno", dt.Rows(0)("City").ToString)
        Assert.Equal(24.0, CDbl(dt.Rows(0)("ContractTerm")))
        Assert.Equal(400.25, CDbl(dt.Rows(0)("ContractCost")))
    End Sub

    ''' <summary>Counties: a county added is saved with its rate, listed, and a change is saved.</summary>
    <Fact>
    Public Sub CountyIsSavedListedAndChanged()
        Dim frm As New frmListCounties
        frm.LoadCounties()
        Assert.Contains("Update Complete", Dialog(frm,
            Sub(f)
                f.txtCounty.Text = "Washoe"
                f.txtTaxRate.Text = "7.5"
                f.cmdEdit.PerformClick()
                Assert.Equal(1, f.lvCounties.Rows.Count)
                f.lvCounties.Rows(0).Selected = True
                Raise(f.lvCounties, "OnDoubleClick")
                Assert.Equal("Washoe", f.txtCounty.Text)
                f.txtTaxRate.Text = "8"
                f.cmdEdit.PerformClick()
            End Sub))
        Dim dt As DataTable = Query("SELECT CountyName, CountyTaxRate FROM tblDropCounties")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("Washoe", dt.Rows(0)("CountyName").ToString)
        Assert.Equal("8", dt.Rows(0)("CountyTaxRate").ToString)
    End Sub

    ''' <summary>Insurance Companies: a company added is saved, listed and loads back.</summary>
    <Fact>
    Public Sub InsuranceCompanyIsSavedListedAndLoadsBack()
        Dim frm As New frmInsCompanies
        frm.LoadInsCompany()
        Assert.Contains("Update Complete", Dialog(frm,
            Sub(f)
                f.txtInsCompany.Text = "Shield Mutual"
                f.ttxtInsCompanyCity.Text = "Fresno"
                f.cmdOK.PerformClick()
                Assert.Equal(1, f.ugEditInsCompany.Rows.Count)
                f.ugEditInsCompany.Rows(0).Selected = True
                Raise(f.ugEditInsCompany, "OnDoubleClick")
                Assert.Equal("Shield Mutual", f.txtInsCompany.Text)
                Assert.Equal("Fresno", f.ttxtInsCompanyCity.Text)
            End Sub))
        Assert.Equal("Fresno", Query("SELECT City FROM tblListInsCompanies WHERE CompanyName = 'Shield Mutual'").Rows(0)(0).ToString)
    End Sub

End Class
