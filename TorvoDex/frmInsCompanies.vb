''' <summary>
''' Maintains the insurance company list through a grid and a set of text boxes, all tied by hand to
''' the single shared cInsCompanies object. Double-clicking a grid row reads that record's ID,
''' fetches the record and copies its fields into the text boxes. OK copies the text boxes back to
''' the object, then updates when an ID is shown and inserts otherwise. Delete removes the record
''' whose ID is shown. After each save or delete, the object and the text boxes are blanked and the
''' grid is reloaded, so an empty txtInsCompanyID is what marks new-record mode. The grid is filled
''' only through the public LoadInsCompany.
''' </summary>
Public Class frmInsCompanies

    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared record object: it carries the fields and the ID between the form and the data calls,
    ''' and after SelectAllListInsCompanies its DataOut feeds the grid.
    ''' </summary>
    Dim cInsCompanies As New CalvaLia.csListInsCompanies

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fetches every company and binds the result to the grid. On failure it resets the cursor and
    ''' shows the message, leaving the grid's previous contents in place.
    ''' </summary>
    Public Sub LoadInsCompany()

        Try

            cInsCompanies.SelectAllListInsCompanies()
            ugEditInsCompany.DataSource = cInsCompanies.DataOut

        Catch ex As Exception

            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub ugEditInsCompany_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ugEditInsCompany.DoubleClick

        ' With no row selected, the double-click does nothing.
        If ugEditInsCompany.Selected.Rows.Count = 0 Then

        Else

            Try

                ' Column 0 holds the ID; it is hidden in the layout but still readable here. CLng
                ' raises an error if the cell text is not numeric, and that error lands in the
                ' Catch below.
                txtInsCompanyID.Text = CStr(ugEditInsCompany.Selected.Rows(0).Cells(0).Text)

                cInsCompanies.InsCompanyID = CLng(txtInsCompanyID.Text)
                ' The object's ID must be set before SelectListInsCompanies so that the fetch
                ' targets the chosen row.
                cInsCompanies.SelectListInsCompanies()

                MoveInsCompaniesToForm()

            Catch

                Cursor.Current = Cursors.Default
                MessageBox.Show(Err.Description & " Load Insurance Companies")
                Err.Clear()

            End Try

        End If

    End Sub

    Private Sub cmdClear_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ResetInsCompaniesObject()
    End Sub

    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        ' An empty ID box means no record was loaded by double-click, so there is nothing to
        ' delete.
        If Not (txtInsCompanyID.Text = "") Then

            Dim strDelete As New DialogResult
            ' Only Yes deletes; No and Cancel both leave the record as it is.
            strDelete = MessageBox.Show("Are you sure you want to Delete This Insurance Company?", "Delete Insurance Company", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If strDelete = DialogResult.Yes Then

                cInsCompanies.InsCompanyID = CLng(txtInsCompanyID.Text)
                cInsCompanies.DeleteListInsCompanies()
                ' Clearing first drops the deleted ID, so a later OK inserts rather than updates;
                ' reloading then refreshes the grid.
                ResetInsCompaniesObject()
                LoadInsCompany()

            End If

        Else

            MessageBox.Show("To delete a Insurance Company you must first select them by Double Clicking on them in the List and then Click Delete.")

        End If

    End Sub

    Private Sub cmdOK_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Try

            ' A blank company name makes OK do nothing, and no message is shown.
            If txtInsCompany.Text <> "" Then

                ' Copies the text boxes to the object but not the ID, so the update relies on the
                ' ID the object kept from the double-click load.
                MoveFormToInsCompanies()

                'Perform Update if a company is already selected
                If txtInsCompanyID.Text <> "" Then

                    cInsCompanies.UpdateListInsCompanies()

                Else

                    cInsCompanies.InsertListInsCompanies()
                    txtInsCompanyID.Text = cInsCompanies.InsCompanyID.ToString

                End If

                ' Blanking the object and the ID box here means the next OK starts a new record;
                ' the grid is then reloaded to show the saved change.
                ResetInsCompaniesObject()
                LoadInsCompany()
                MessageBox.Show("Update Complete")

            End If

        Catch

            MessageBox.Show(Err.Description & " " & Err.Number)
            Err.Clear()

        End Try

    End Sub

    Private Sub ugEditInsCompany_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugEditInsCompany.InitializeLayout

        ' Single-row selection, with a click selecting the whole row, so Selected.Rows(0) in the
        ' double-click handler is the clicked row.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

        e.Layout.AutoFitColumns = True

        ' Columns are addressed by position, so this layout assumes DataOut returns at least 24
        ' columns in this order. Only columns 1, 2 and 4 stay visible.
        e.Layout.Bands(0).Columns(1).Header.Caption = "Company Name"
        e.Layout.Bands(0).Columns(2).Header.Caption = "Contact First Name"
        e.Layout.Bands(0).Columns(4).Header.Caption = "Contact Last Name"

        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
        e.Layout.Bands(0).Columns(6).Hidden = True
        e.Layout.Bands(0).Columns(7).Hidden = True
        e.Layout.Bands(0).Columns(8).Hidden = True
        e.Layout.Bands(0).Columns(9).Hidden = True
        e.Layout.Bands(0).Columns(10).Hidden = True
        e.Layout.Bands(0).Columns(11).Hidden = True
        e.Layout.Bands(0).Columns(12).Hidden = True
        e.Layout.Bands(0).Columns(13).Hidden = True
        e.Layout.Bands(0).Columns(14).Hidden = True
        e.Layout.Bands(0).Columns(15).Hidden = True
        e.Layout.Bands(0).Columns(16).Hidden = True
        e.Layout.Bands(0).Columns(17).Hidden = True
        e.Layout.Bands(0).Columns(18).Hidden = True
        e.Layout.Bands(0).Columns(19).Hidden = True
        e.Layout.Bands(0).Columns(20).Hidden = True
        e.Layout.Bands(0).Columns(21).Hidden = True
        e.Layout.Bands(0).Columns(22).Hidden = True
        e.Layout.Bands(0).Columns(23).Hidden = True

    End Sub

    ''' <summary>
    ''' Copies each text box into the matching property and leaves the ID untouched.
    ''' MoveInsCompaniesToForm below is its mirror for display.
    ''' </summary>
    Private Sub MoveFormToInsCompanies()

        With cInsCompanies

            .CompanyName = txtInsCompany.Text
            .FirstName = txtInsCompanyFirst.Text
            .MiddleIN = txtInsCompanyMI.Text
            .LastName = txtInsCompanyLast.Text
            .JrSr = txtInsCompanyJrSr.Text
            .Addr1 = txtInsCompanyAddr1.Text
            .Addr2 = txtInsCompanyAddr2.Text
            .City = ttxtInsCompanyCity.Text
            .State = txtInsCompanyState.Text
            .Zip = txtInsCompanyPostal.Text
            .Phone = txtInsCompanyPhone.Text
            .Fax = txtInsCompanyFax.Text
            .Email = txtInsCompanyEmail.Text
            .Website = txtInsCompanyWebsite.Text
            .FedTaxNum = txtInsCompanyFederalTaxNum.Text
            .StateTaxNum = txtInsCompanyStateTaxNum.Text
            .Notes = txtInsCompanyNotes.Text

        End With

    End Sub

    Private Sub MoveInsCompaniesToForm()

        With cInsCompanies

            txtInsCompany.Text = .CompanyName
            txtInsCompanyFirst.Text = .FirstName
            txtInsCompanyMI.Text = .MiddleIN
            txtInsCompanyLast.Text = .LastName
            txtInsCompanyJrSr.Text = .JrSr
            txtInsCompanyAddr1.Text = .Addr1
            txtInsCompanyAddr2.Text = .Addr2
            ttxtInsCompanyCity.Text = .City
            txtInsCompanyState.Text = .State
            txtInsCompanyPostal.Text = .Zip
            txtInsCompanyPhone.Text = .Phone
            txtInsCompanyFax.Text = .Fax
            txtInsCompanyEmail.Text = .Email
            txtInsCompanyWebsite.Text = .Website
            txtInsCompanyFederalTaxNum.Text = .FedTaxNum
            txtInsCompanyStateTaxNum.Text = .StateTaxNum
            txtInsCompanyNotes.Text = .Notes

        End With

    End Sub

    ''' <summary>
    ''' Sets the ID to 0 and every text field to empty on both the object and the form, so the next
    ''' OK takes the insert path.
    ''' </summary>
    Private Sub ResetInsCompaniesObject()

        With cInsCompanies

            .InsCompanyID = 0
            .CompanyName = ""
            .FirstName = ""
            .MiddleIN = ""
            .LastName = ""
            .JrSr = ""
            .Addr1 = ""
            .Addr2 = ""
            .City = ""
            .State = ""
            .Zip = ""
            .Phone = ""
            .Fax = ""
            .Email = ""
            .Website = ""
            .FedTaxNum = ""
            .StateTaxNum = ""
            .Notes = ""

        End With

        txtInsCompanyID.Text = ""
        txtInsCompany.Text = ""
        txtInsCompanyFirst.Text = ""
        txtInsCompanyMI.Text = ""
        txtInsCompanyLast.Text = ""
        txtInsCompanyJrSr.Text = ""
        txtInsCompanyAddr1.Text = ""
        txtInsCompanyAddr2.Text = ""
        ttxtInsCompanyCity.Text = ""
        txtInsCompanyState.Text = ""
        txtInsCompanyPostal.Text = ""
        txtInsCompanyPhone.Text = ""
        txtInsCompanyFax.Text = ""
        txtInsCompanyEmail.Text = ""
        txtInsCompanyWebsite.Text = ""
        txtInsCompanyFederalTaxNum.Text = ""
        txtInsCompanyStateTaxNum.Text = ""
        txtInsCompanyNotes.Text = ""

    End Sub

End Class
