''' <summary>
''' Customers › Add Customer (frmCustomerInfo), Complete Customer List (frmCustomerList)
''' and Find Customer (frmSDealBuyer), as frmMain opens them.
''' </summary>
<Collection("TorvoDex")>
Public Class CustomerTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for every test, so FreshDatabase runs before each
    ''' test method; the exact row counts asserted below (one customer, then none) depend on
    ''' starting from that database.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>Runs the action while each message box that opens is answered with result.</summary>
    Friend Shared Sub AnswerWith(ByVal result As DialogResult, ByVal action As Action)
        ' This is the Windows Forms Timer, the one with a Tick event. Its ticks arrive through the
        ' message loop, so they still fire while action is blocked inside a modal box's own loop.
        Dim tm As New Timer
        ' Every 100 ms the handler looks for open boxes, so a box stays open for at most about one
        ' interval before it is answered.
        tm.Interval = 100
        AddHandler tm.Tick, Sub()
                                ' ToList copies OpenForms first, because setting DialogResult
                                ' closes a modal form, and that would change the collection while
                                ' it is being enumerated.
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                    ' Boxes are matched by type name, and every match gets the
                                    ' same result. Two boxes raised by one action therefore cannot
                                    ' be answered differently.
                                    If f.GetType.Name.Contains("MessageBox") Then f.DialogResult = result
                                Next
                            End Sub
        tm.Start()
        Try
            action()
        Finally
            ' The timer is disposed in Finally, even when action throws. Otherwise it would go on
            ' answering message boxes raised by later code in the test.
            tm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CustomerAddedIsListedFoundLoadsBackEditsAndDeletes()
        Dim info As New frmCustomerInfo
        info.Show()
        info.tblBuyConFirst.Text = "John"
        info.tblBuyConMI.Text = "Q"
        info.tblBuyConLast.Text = "Smith"
        info.tblBuyConJrSr.Text = "Jr"
        ' The SSN is typed as nine bare digits but reads back as "123-45-6789" after the load, so
        ' either the save or the load adds the dashes.
        info.tblBuyConSSN.Text = "123456789"
        info.tblBuyConBDay.Value = New Date(1970, 1, 2)
        info.tblBuyCurAddr1.Text = "1 Elm St"
        info.tblBuyCurAddr2.Text = "Apt 2"
        info.tblBuyCurCity.Text = "Fresno"
        info.tblBuyCurState.Text = "CA"
        info.tblBuyCurPostal.Text = "93650"
        info.tblBuyCurSince.Value = New Date(2001, 3, 4)
        info.tblBuyPrevAddr1.Text = "9 Oak Rd"
        info.tblBuyPrevAddr2.Text = "Unit 5"
        info.tblBuyPrevCity.Text = "Clovis"
        info.tblBuyPrevState.Text = "NV"
        info.tblBuyPrevPostal.Text = "89501"
        info.tblBuyPrevSince.Value = New Date(1995, 5, 6)
        info.tblBuyConDLNo.Text = "D1234567"
        info.tblBuyConDLState.Text = "CA"
        info.tblBuyConDLExp.Value = New Date(2030, 7, 8)
        info.tblBuyConPhone.Text = "5595551234"
        info.tblBuyConOffice.Text = "5595554321"
        info.tblBuyConEmail.Text = "john@test.example"
        info.tblBuySpouseFirst.Text = "Jane"
        info.tblBuySpouseMI.Text = "R"
        info.tblBuySpouseLast.Text = "Smith"
        info.tblBuySpouseJrSr.Text = "Sr"
        info.tblBuySpouseSSN.Text = "987654321"
        info.tblBuySpouseBDay.Value = New Date(1972, 9, 10)
        info.tblBuySpouseDLNo.Text = "D7654321"
        info.tblBuySpouseDLState.Text = "NV"
        info.tblBuySpouseDLExp.Value = New Date(2031, 11, 12)
        ' The new customer's ID is read from txtCustomerID only after the save, which fills it;
        ' the asserts then compare it with the database row and the list cells.
        AnswerWith(DialogResult.OK, Sub() info.cmdSave.PerformClick())
        Dim lID As Long = CLng(info.txtCustomerID.Text)
        info.Close()

        Dim dt As DataTable = Query("SELECT * FROM tblCustomers")
        Assert.Equal(1, dt.Rows.Count)
        Dim r As DataRow = dt.Rows(0)
        Assert.Equal(lID, CLng(r("CustomerID")))
        Assert.Equal("Smith", r("ContactLastName").ToString)
        Assert.Equal("Apt 2", r("Address2").ToString)
        Assert.Equal("Clovis", r("PrevCity").ToString)
        Assert.Equal("Jane", r("SpouseFirstName").ToString)
        Assert.Equal(New Date(1972, 9, 10), CDate(r("SpouseBDay")))

        ' Complete Customer List shows it; a double-click opens it with every value.
        Dim list As New frmCustomerList
        list.Show()
        Assert.Equal(1, list.lvResults.Rows.Count)
        Assert.Equal(lID.ToString, list.lvResults.Rows(0).Cells(0).Text)
        ' The row is selected before the double-click is raised, because the handler opens the
        ' selected row.
        list.lvResults.Rows(0).Selected = True
        Answer(Of frmCustomerInfo)(
            Sub() Raise(list.lvResults, "OnDoubleClick"),
            Sub(f)
                Assert.Equal("John", f.tblBuyConFirst.Text)
                Assert.Equal("Q", f.tblBuyConMI.Text)
                Assert.Equal("Jr", f.tblBuyConJrSr.Text)
                Assert.Equal("123-45-6789", f.tblBuyConSSN.Text)
                Assert.Equal(New Date(1970, 1, 2), f.tblBuyConBDay.Value.Date)
                Assert.Equal("1 Elm St", f.tblBuyCurAddr1.Text)
                Assert.Equal("93650", f.tblBuyCurPostal.Text)
                Assert.Equal(New Date(2001, 3, 4), f.tblBuyCurSince.Value.Date)
                Assert.Equal("9 Oak Rd", f.tblBuyPrevAddr1.Text)
                Assert.Equal("NV", f.tblBuyPrevState.Text)
                Assert.Equal(New Date(1995, 5, 6), f.tblBuyPrevSince.Value.Date)
                Assert.Equal("D1234567", f.tblBuyConDLNo.Text)
                Assert.Equal(New Date(2030, 7, 8), f.tblBuyConDLExp.Value.Date)
                Assert.Equal("john@test.example", f.tblBuyConEmail.Text)
                Assert.Equal("Sr", f.tblBuySpouseJrSr.Text)
                Assert.Equal("D7654321", f.tblBuySpouseDLNo.Text)
                Assert.Equal(New Date(2031, 11, 12), f.tblBuySpouseDLExp.Value.Date)
            End Sub)
        list.Close()
        ' Takes up what closing the modal form from the timer left in the queue, which would
        ' otherwise end the next message box at once.
        Application.DoEvents()

        ' Find Customer finds it by last name.
        Dim search As New frmSDealBuyer
        search.BuyOwner = "frmMain"
        search.Show()
        search.uosSearchBy.CheckedIndex = 0
        ' "mit" is only part of "Smith", yet exactly one row is expected. Searching with option 0
        ' therefore matches on a substring of the text.
        search.txtSearchText.Text = "mit"
        search.cmdOK.PerformClick()
        Assert.Equal(1, search.lvResults.Rows.Count)
        Assert.Equal(lID.ToString, search.lvResults.Rows(0).Cells(0).Text)
        search.Close()

        ' Edit, then delete.
        Dim edit As New frmCustomerInfo
        edit.LoadCustomer(lID)
        edit.Show()
        edit.tblBuyCurCity.Text = "Oakland"
        AnswerWith(DialogResult.OK, Sub() edit.cmdSave.PerformClick())
        ' One row with the new city and the old first name means Save updated the loaded customer
        ' instead of inserting a second one.
        dt = Query("SELECT City, ContactFirstName FROM tblCustomers")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("Oakland", dt.Rows(0)("City").ToString)
        Assert.Equal("John", dt.Rows(0)("ContactFirstName").ToString)

        AnswerWith(DialogResult.Yes, Sub() edit.cmdDelete.PerformClick())
        Assert.Equal(0, Query("SELECT * FROM tblCustomers").Rows.Count)
        ' The emptied screen takes the next customer: Save adds it, without the old SSN.
        edit.tblBuyConFirst.Text = "Ann" : AnswerWith(DialogResult.OK, Sub() edit.cmdSave.PerformClick())
        ' Rows(0) assumes the save stored a row for Ann. If it did not, this line fails with an
        ' index error rather than an assert.
        Assert.NotEqual("123-45-6789", Query("SELECT ContactSSN FROM tblCustomers WHERE ContactFirstName = 'Ann'").Rows(0)(0).ToString)
        edit.Close()
    End Sub

End Class
