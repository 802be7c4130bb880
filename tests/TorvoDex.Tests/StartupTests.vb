''' <summary>
''' Start-up: frmMain_Load runs the registration check (modRegistration.CheckVersion on
''' tblMCI.Reg) before anything else opens.
''' </summary>
<Collection("TorvoDex")>
Public Class StartupTests

    Public Sub New()
        FreshDatabase()
        IsFirst = False : IsDemo = False : IsExpired = False
    End Sub

    ''' <summary>
    ''' A new database has no registration: the main window opens the first-run company setup,
    ''' whose save writes the company and a 30-day demo; then the deals window opens inside the
    ''' main window. The next start finds the demo running and opens no setup.
    ''' </summary>
    <Fact>
    Public Sub NewDatabaseSavesCompanyAndThirtyDayDemo()
        Dim main As New frmMain
        Answer(Of frmCompanySetupFirst)(
            Sub() main.Show(),
            Sub(f)
                f.txtCompanyName.Text = "Test Motors"
                f.txtCompanyAddr1.Text = "1 Main St"
                f.txtCompanyCity.Text = "Springfield"
                f.txtCompanyState.Text = "CA"
                f.txtCompanyPostal.Text = "90001"
                f.txtCompanyOffice.Text = "5551234567"
                f.txtCompanyEmail.Text = "sales@test.example"
                f.cmdSave.PerformClick()
            End Sub)

        Dim dt As DataTable = Query("SELECT CompanyName, City FROM tblMCI WHERE SetupID = 1")
        Assert.Equal("Test Motors", dt.Rows(0)("CompanyName").ToString)
        Assert.Equal("Springfield", dt.Rows(0)("City").ToString)
        Assert.Same(main, frmDeals.GlobalForm.MdiParent)
        Assert.True(frmDeals.GlobalForm.Visible)
        main.Close()

        CheckVersion()
        Assert.False(IsFirst)
        Assert.True(IsDemo)
        Assert.False(IsExpired)
        Assert.Equal(Date.Today.AddDays(30), ExpireDate)
    End Sub

    ''' <summary>
    ''' A demo written 31 days ago has run out: the check marks it expired, which makes
    ''' frmMain_Load show the expiry message and end.
    ''' </summary>
    <Fact>
    Public Sub DemoPastItsDateIsExpired()
        IsFirst = True
        Dim mci As New CalvaLia.csMCI
        mci.SetupID = 1
        mci.SelectMCI()
        mci.Reg = CreateRegNumber(Date.Today.AddDays(-31).ToShortDateString())
        mci.UpdateMCI()

        CheckVersion()
        Assert.False(IsFirst)
        Assert.True(IsDemo)
        Assert.True(IsExpired)
    End Sub

    ''' <summary>A registration the program did not write counts as tampered with: expired.</summary>
    <Fact>
    Public Sub UnreadableRegistrationIsExpired()
        Dim mci As New CalvaLia.csMCI
        mci.SetupID = 1
        mci.SelectMCI()
        mci.Reg = "not a registration"
        mci.UpdateMCI()

        CheckVersion()
        Assert.False(IsFirst)
        Assert.True(IsExpired)
    End Sub

End Class
