''' <summary>
''' A Windows Forms editor for employee records, built around one shared CalvaLia.csEmployees
''' instance, cEmp, that fills the grid and also carries the single record being edited.
''' Double-clicking a grid row puts that row's hidden id into txtEmployeeID, loads the record into
''' cEmp and then copies it into the controls. OK copies the controls back into cEmp and either
''' updates or inserts, depending on whether txtEmployeeID is empty. Delete removes the record by
''' its id. After a successful save or delete, ResetEmployeeObject blanks both cEmp and the
''' controls, and LoadEmployees refreshes the grid. Errors are reported in message boxes and are not
''' rethrown.
''' </summary>
Public Class frmEmployees

    ''' <summary>
    ''' Every handler uses this same instance, so values set by one call stay for the next, and its
    ''' EmployeeId decides which record an update or delete acts on.
    ''' </summary>
    Private cEmp As New CalvaLia.csEmployees

    Public Sub LoadEmployees()

        Try

            ' SelectALLEmployees fills DataOut, which then becomes the grid's source; if it
            ' throws, the grid keeps its previous rows.
            cEmp.SelectALLEmployees()
            ugEditEmployees.DataSource = cEmp.DataOut

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()

    End Sub
    Private Sub ugEditEmployees_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugEditEmployees.DoubleClick

        ' With no selected row, Rows(0) below would throw, so the handler returns quietly instead.
        If Me.ugEditEmployees.Selected.Rows.Count = 0 Then

            Exit Sub

        End If

        Try

            ' Cells(0) is the column hidden in InitializeLayout; its text is taken as the employee
            ' id.
            Me.txtEmployeeID.Text = Me.ugEditEmployees.Selected.Rows(0).Cells(0).Text
            ' Assigning the text to EmployeeId converts it implicitly, so non-numeric text throws
            ' and reaches the Catch below.
            cEmp.EmployeeId = Me.txtEmployeeID.Text
            ' SelectEmployees fills cEmp's properties for this id, and MoveEmployeeToForm then
            ' copies them into the controls.
            cEmp.SelectEmployees()

            MoveEmployeeToForm()

        Catch e2 As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(Err.Description & " Load Customer")
            Err.Clear()
            Exit Sub

        End Try

    End Sub
    Private Sub ugEditEmployees_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugEditEmployees.InitializeLayout

        ' Single row selection, with a click selecting the whole row, keeps Selected.Rows(0) in
        ' the double-click handler on the clicked row.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).Columns(0).Hidden = True

    End Sub
    Private Sub cmdClear_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        ResetEmployeeObject()

    End Sub
    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        Dim dlgr As DialogResult

        Try

            ' An empty id means no existing record is loaded, so there is nothing to delete.
            If Me.txtEmployeeID.Text = "" Then Exit Sub

            ' Only Yes deletes; No and Cancel both leave the record alone.
            dlgr = MessageBox.Show("Are you sure you want to Delete This Employee?", "Delete Employee", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If dlgr = Windows.Forms.DialogResult.Yes Then
                cEmp.EmployeeId = Me.txtEmployeeID.Text
                cEmp.DeleteEmployees()
                ' The reset clears txtEmployeeID before reloading, so a later OK inserts rather
                ' than updating the deleted id.
                ResetEmployeeObject()
                LoadEmployees()
            End If

        Catch
            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
            Exit Sub

        End Try

    End Sub
    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click


        ' The first name is the only required field; when it is empty, OK does nothing and shows
        ' no message.
        If Me.txtEmployeesFirst.Text <> "" Then
            Try

                ' cEmp is created at declaration; this only rebuilds it if it was set to Nothing.
                If cEmp Is Nothing Then

                    cEmp = New CalvaLia.csEmployees

                End If

                ' A failure while copying fields reaches the Catch below, so it stops the insert or
                ' update.
                MoveFormToEmployee()

                ' A non-empty id comes from a double-clicked row or an earlier insert, so it
                ' selects the update path; an empty id means a new record.
                If Me.txtEmployeeID.Text <> "" Then

                    ' CInt throws on non-numeric text, which is caught below before any update
                    ' runs.
                    cEmp.EmployeeId = CInt(Me.txtEmployeeID.Text)
                    cEmp.UpdateEmployees()

                Else

                    cEmp.InsertEmployees()
                    ' If ErrorReturn is then set, the exit below skips the reset, so this id stays
                    ' in the box and a second OK takes the update path.
                    Me.txtEmployeeID.Text = cEmp.EmployeeId

                End If

                ' An error text from the data class is shown, and the reset, reload and completion
                ' message below are skipped.
                If cEmp.ErrorReturn <> "" Then
                    MessageBox.Show(cEmp.ErrorReturn)
                    Exit Sub
                End If

                ResetEmployeeObject()
                LoadEmployees()
                MessageBox.Show("Update Complete")

            Catch
                MessageBox.Show(Err.Description & " " & Err.Number)
                Err.Clear()
                Exit Sub

            End Try

        End If


    End Sub
    Private Sub cboTitle_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboTitle.InitializeLayout

        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        ' Column headers are hidden because the combo's table has only the one Title column.
        e.Layout.Bands(0).ColHeadersVisible = False

    End Sub
    Private Sub frmEmployees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '--------fill title combo box
        Dim dtbTitle As New DataTable("Titles")

        ' The first row is an empty string, so a title can be left blank; this matches the "" that
        ' ResetEmployeeObject writes to cboTitle.Text.
        dtbTitle.Columns.Add("Title")    'Titles
        dtbTitle.Rows.Add(New Object() {""})
        dtbTitle.Rows.Add(New Object() {"Salesman"})
        dtbTitle.Rows.Add(New Object() {"Closer"})
        dtbTitle.Rows.Add(New Object() {"F&I Manager"})

        cboTitle.DataSource = dtbTitle


    End Sub
    ''' <summary>
    ''' This method catches its own errors, so a failure shows its own message while the controls
    ''' filled before the failing property keep their new values.
    ''' </summary>
    Private Sub MoveEmployeeToForm()

        Try

            With cEmp
                Me.txtEmployeesFirst.Text = .Firstname
                Me.txtEmployeesMI.Text = .Middlename
                Me.txtEmployeesLast.Text = .Lastname
                Me.txtEmployeesJrSr.Text = .JrSr
                Me.txtEmployeesAddr1.Text = .Addr1
                Me.txtEmployeesAddr2.Text = .Addr2
                Me.txtEmployeesCity.Text = .City
                Me.txtEmployeesState.Text = .State
                Me.txtEmployeesPostal.Text = .Zip
                Me.txtEmployeesPhone.Text = .HomePhone
                Me.txtEmployeesFax.Text = .FaxPhone
                Me.txtEmployeesEmail.Text = .EmailAddr
                ' Commission is read and written through Value rather than Text, unlike the other
                ' fields.
                Me.txtEmployeesCommission.Value = .CommissionRate
                Me.txtEmployeesSalesLic.Text = .SalesLicense
                Me.txtEmployeesSecLevel.Text = .SecLevel
                Me.txtEmployeesUserName.Text = .EmpUserName
                Me.txtEmployeesPassword.Text = .EmpPassword
                Me.cboTitle.Text = .Title
                Me.txtEmployeesNotes.Text = .Comments

            End With

        Catch

            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
            Exit Sub

        End Try

    End Sub
    ''' <summary>
    ''' Each control is copied into the cEmp property that MoveEmployeeToForm reads it from, so a
    ''' loaded record round-trips field for field.
    ''' </summary>
    Private Sub MoveFormToEmployee()

        With cEmp

            .Firstname = Me.txtEmployeesFirst.Text
            .Middlename = Me.txtEmployeesMI.Text
            .Lastname = Me.txtEmployeesLast.Text
            .JrSr = Me.txtEmployeesJrSr.Text
            .Addr1 = Me.txtEmployeesAddr1.Text
            .Addr2 = Me.txtEmployeesAddr2.Text
            .City = Me.txtEmployeesCity.Text
            .State = Me.txtEmployeesState.Text
            .Zip = Me.txtEmployeesPostal.Text
            .HomePhone = Me.txtEmployeesPhone.Text
            .FaxPhone = Me.txtEmployeesFax.Text
            .EmailAddr = Me.txtEmployeesEmail.Text
            .Comments = Me.txtEmployeesNotes.Text

            .CommissionRate = Me.txtEmployeesCommission.Value
            .SalesLicense = Me.txtEmployeesSalesLic.Text
            .SecLevel = Me.txtEmployeesSecLevel.Text
            .EmpUserName = Me.txtEmployeesUserName.Text
            .EmpPassword = Me.txtEmployeesPassword.Text

            .Title = Me.cboTitle.Text
            .Comments = Me.txtEmployeesNotes.Text

        End With

    End Sub
    Private Sub ResetEmployeeObject()

        Try
            With cEmp

                ' Setting EmployeeId to 0, together with clearing txtEmployeeID below, makes the
                ' next OK insert a new record.
                .EmployeeId = 0
                .Firstname = ""
                .Middlename = ""
                .Lastname = ""
                .JrSr = ""
                .Addr1 = ""
                .Addr2 = ""
                .City = ""
                .State = ""
                .Zip = ""
                .HomePhone = ""
                .FaxPhone = ""
                .EmailAddr = ""
                .Comments = ""


                .CommissionRate = 0
                .SalesLicense = ""
                .SecLevel = ""
                .EmpUserName = ""
                .EmpPassword = ""

                .Title = ""
                .Comments = ""

            End With

            'now reset form

            Me.txtEmployeeID.Text = ""
            Me.txtEmployeesFirst.Text = ""
            Me.txtEmployeesMI.Text = ""
            Me.txtEmployeesLast.Text = ""
            Me.txtEmployeesJrSr.Text = ""
            Me.txtEmployeesAddr1.Text = ""
            Me.txtEmployeesAddr2.Text = ""
            Me.txtEmployeesCity.Text = ""
            Me.txtEmployeesState.Text = ""
            Me.txtEmployeesPostal.Text = ""
            Me.txtEmployeesPhone.Text = ""
            Me.txtEmployeesFax.Text = ""
            Me.txtEmployeesEmail.Text = ""
            ' The commission control is reset through Value to 0, matching how MoveFormToEmployee
            ' reads it.
            Me.txtEmployeesCommission.Value = 0
            Me.txtEmployeesSalesLic.Text = ""
            Me.txtEmployeesSecLevel.Text = ""
            Me.txtEmployeesUserName.Text = ""
            Me.txtEmployeesPassword.Text = ""
            Me.cboTitle.Text = ""
            Me.txtEmployeesNotes.Text = ""

            Exit Sub

        Catch

            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()
            Exit Sub

        End Try

    End Sub

End Class
