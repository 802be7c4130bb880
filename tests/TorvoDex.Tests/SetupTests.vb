''' <summary>
''' System Setup screens as frmMain opens them (New, Load..., ShowDialog).
''' </summary>
<Collection("TorvoDex")>
Public Class SetupTests

    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>
    ''' Employees: a record added is saved, listed, and loads back into the fields from the list.
    ''' </summary>
    <Fact>
    Public Sub EmployeeIsSavedListedAndLoadsBack()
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
    End Sub

End Class
