''' <summary>
''' Job 14: System Setup screens as frmMain opens them (New, Load..., ShowDialog).
''' </summary>
<Collection("TorvoDex")>
Public Class SetupTests

    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>
    ''' Employees and Lenders (frmEditContacts): a record added is saved, listed, and loads back
    ''' into the fields from the list.
    ''' </summary>
    <Fact>
    Public Sub EmployeeAndLenderAreSavedListedAndLoadBack()
        Dim emp As New frmEmployees
        emp.LoadEmployees()
        emp.Show()
        emp.txtEmployeesFirst.Text = "Sam"
        emp.txtEmployeesLast.Text = "Seller"
        emp.txtEmployeesCity.Text = "Reno"
        CustomerTests.AnswerWith(DialogResult.OK, Sub() emp.cmdOK.PerformClick())
        Assert.Equal("Seller", Query("SELECT Lastname FROM tblEmployees WHERE Firstname = 'Sam'").Rows(0)(0).ToString)
        Assert.Equal(1, emp.ugEditEmployees.Rows.Count)
        emp.ugEditEmployees.Rows(0).Selected = True
        Raise(emp.ugEditEmployees, "OnDoubleClick")
        Assert.Equal("Reno", emp.txtEmployeesCity.Text)
        emp.Close()

        Dim con As New frmEditContacts
        con.LoadLenders()
        con.Show()
        con.txtCompanyName.Text = "First Bank"
        CustomerTests.AnswerWith(DialogResult.OK, Sub() con.cmdOK.PerformClick())
        Assert.Equal(1, Query("SELECT * FROM tblListLenders WHERE CompanyName = 'First Bank'").Rows.Count)
        Assert.Equal(1, con.ugEditContacts.Rows.Count)
        con.ugEditContacts.Rows(0).Selected = True
        Raise(con.ugEditContacts, "OnDoubleClick")
        Assert.Equal("First Bank", con.txtCompanyName.Text)
        con.Close()
    End Sub

End Class
