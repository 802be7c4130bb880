''' <summary>
''' Tests that System Defaults writes its fields into tblSystemSettings, shows them again and that a
''' new deal takes them up. WithDefaults opens the dialog the way frmMain does, and Answer runs the
''' test's steps while ShowDialog blocks. The one test must run its steps in order: the second
''' opening checks what the first saved and then changes the loan term, and the new deal then has to
''' show the changed value.
''' </summary>
<Collection("TorvoDex")>
Public Class SystemDefaultsTests

    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>Opens System Defaults the way frmMain does and hands it to the steps.</summary>
    Private Sub WithDefaults(ByVal steps As Action(Of frmSystemDefaults))
        Answer(Of frmSystemDefaults)(
            Sub()
                Dim frm As New frmSystemDefaults
                ' The lists are filled and the stored settings moved into the fields before
                ' ShowDialog, so the steps see the saved values.
                Call frm.LoadDropsDowns()
                Call frm.MoveObjectToForm()
                frm.ShowDialog()
            End Sub, steps)
    End Sub

    ''' <summary>
    ''' System Defaults saves its fields, shows them again, saves a change over the same
    ''' row, and a new deal takes the saved loan defaults.
    ''' </summary>
    <Fact>
    Public Sub DefaultsSaveLoadAndReachNewDeal()
        WithDefaults(Sub(f)
                         [Get](Of UltraCurrencyEditor)(f, "txtDocFee").Value = 85
                         ' The license fee is stored as the number typed, in LicenseFeePercent.
                         [Get](Of TextBox)(f, "txtLicenseFee").Text = "1.5"
                         [Get](Of TextBox)(f, "txtDefInterestRate").Text = "12.5"
                         [Get](Of TextBox)(f, "txtLoanTerm").Text = "36"
                         [Get](Of TextBox)(f, "txtFirstDueIn").Text = "30"
                         PickRow([Get](Of UltraCombo)(f, "cboPayPeriod"), "Monthly")
                         PickRow([Get](Of UltraCombo)(f, "cboDefaultDealType"), "Retail Finance")
                         PickRow([Get](Of UltraCombo)(f, "cboWarrantyTaxable"), "Yes")
                         Click(f, "cmdSave")
                     End Sub)
        Dim dt As DataTable = Query("SELECT DocumentFee, LicenseFeePercent, InterestRateDefault, LoanTermDefault, DealTypeDefault, WarrantyTaxable FROM tblSystemSettings")
        ' A single row after the first save means the save wrote one row.
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(85.0, CDbl(dt.Rows(0)(0)))
        Assert.Equal(1.5, CDbl(dt.Rows(0)(1)))
        Assert.Equal(12.5, CDbl(dt.Rows(0)(2)))
        Assert.Equal(36, CInt(dt.Rows(0)(3)))
        Assert.Equal("Retail Finance", dt.Rows(0)(4).ToString)
        Assert.True(CBool(dt.Rows(0)(5)))

        WithDefaults(Sub(f)
                         ' The 12.5 typed earlier comes back formatted as "12.500%".
                         Assert.Equal("12.500%", [Get](Of TextBox)(f, "txtDefInterestRate").Text)
                         Assert.Equal("36", [Get](Of TextBox)(f, "txtLoanTerm").Text)
                         Assert.Equal("Yes", [Get](Of UltraCombo)(f, "cboWarrantyTaxable").Text)
                         Assert.Equal(85.0, CDbl([Get](Of UltraCurrencyEditor)(f, "txtDocFee").Value))
                         [Get](Of TextBox)(f, "txtLoanTerm").Text = "48"
                         Click(f, "cmdSave")
                     End Sub)
        dt = Query("SELECT LoanTermDefault FROM tblSystemSettings")
        ' Still one row after the second save, so the new term replaced the old one in place.
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(48, CInt(dt.Rows(0)(0)))

        Answer(Sub()
                   frmDeals.GlobalForm.Show()
                   frmDeals.GlobalForm.NewDeal(True)
                   ' 48 rather than the first save's 36 shows that the new deal reads the latest
                   ' settings.
                   Assert.Equal("48", [Get](Of Control)(frmDeals.GlobalForm, "ucLoanTerm").Text)
                   Assert.Equal("12.500%", [Get](Of Control)(frmDeals.GlobalForm, "txtDealAPR").Text)
                   Assert.Equal("Retail Finance", [Get](Of Control)(frmDeals.GlobalForm, "txtDealType").Text)
               End Sub)
    End Sub
End Class
