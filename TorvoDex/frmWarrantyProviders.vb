''' <summary>
''' Keeps a list of warranty providers that the user can add to, edit and delete. A grid shows every
''' provider. Double-clicking a row loads that record into the cWarranty object and then into the
''' edit fields. OK copies the fields back to cWarranty and then inserts or updates the record. The
''' cWarranty field is the state the handlers share: its WarrantyID decides between insert and
''' update, and the txtWarrantyID box decides whether delete goes ahead. A successful save or delete
''' clears the object and the editors, then reloads the grid.
''' </summary>
Public Class frmWarrantyProviders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the record being edited between handlers. It is filled by a double-click and by
    ''' MoveFormToWarranty, and reset by ClearWarrantyObject.
    ''' </summary>
    Dim cWarranty As New CalvaLia.csListWarranty

    ''' <summary>
    ''' Fetches every provider through a new list object and binds its DataOut to the grid. This
    ''' leaves cWarranty untouched, so the current edit survives a reload.
    ''' </summary>
    Public Sub LoadWarranty()
        Try
            Dim MyWarranties As New CalvaLia.csListWarranty
            MyWarranties.SelectAllListWarranty()
            Me.ugEditWarranty.DataSource = MyWarranties.DataOut
            MyWarranties = Nothing
        Catch ex As Exception
            ' Resets any wait cursor before the message box, so the user is not left with a busy
            ' pointer.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only a selected row counts, so a double-click on empty grid space does nothing.
    ''' </summary>
    Private Sub ugEditWarranty_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ugEditWarranty.DoubleClick
        If Me.ugEditWarranty.Selected.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Column 1 holds the provider ID. InitializeLayout hides it, but its cell text can still
        ' be read here, and it also fills txtWarrantyID, which the delete handler checks.
        txtWarrantyID.Text = Me.ugEditWarranty.Selected.Rows(0).Cells(1).Text
        Dim MyPart As Integer = CInt(txtWarrantyID.Text)
        Try
            ' The ID must be set before SelectListWarranty, which loads that record's fields into
            ' cWarranty. MoveWarrantyToForm then copies those fields to the editors.
            cWarranty.WarrantyID = MyPart
            cWarranty.SelectListWarranty()
            MoveWarrantyToForm()
        Catch
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            System.Windows.Forms.MessageBox.Show(Err.Description + " Load Warranty Provider")
            ' Resets the Err object after the message, so a later handler that reads Err does not
            ' see this failure.
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Single-row selection, with a click selecting the whole row, makes Selected.Rows(0) in the
    ''' double-click handler the row the user picked. Only columns 0, 2 and 4 stay visible, so the
    ''' bound data must have at least 24 columns.
    ''' </summary>
    Private Sub ugEditWarranty_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugEditWarranty.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).Columns(0).Header.Caption = "Company Name"
        e.Layout.Bands(0).Columns(2).Header.Caption = "Contact First Name"
        e.Layout.Bands(0).Columns(4).Header.Caption = "Contact Last Name"
        e.Layout.Bands(0).Columns(1).Hidden = True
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

    Private Sub cmdClear_ClickEvent(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClear.Click
        Call ClearWarrantyObject()
    End Sub

    ''' <summary>
    ''' A non-empty txtWarrantyID shows that a record was loaded by double-click, because
    ''' ClearWarrantyObject blanks it. The delete itself acts on whatever cWarranty currently holds.
    ''' </summary>
    Private Sub cmdDelete_ClickEvent(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDelete.Click
        If txtWarrantyID.Text <> "" Then
            Dim msgret As System.Windows.Forms.DialogResult
            msgret = System.Windows.Forms.MessageBox.Show("Are you sure you want to Delete This Warranty Provider?", "Delete Warranty Provider", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Question)
            ' Only Yes deletes; No and Cancel both leave the record and the form as they are.
            If msgret = System.Windows.Forms.DialogResult.Yes Then
                cWarranty.DeleteListWarranty()
                Call ClearWarrantyObject()
                Call LoadWarranty()
            End If
        Else
            System.Windows.Forms.MessageBox.Show("To delete a Warranty Provider you must first select them by Double Clicking on them in the List and then Click Delete.")
        End If
    End Sub

    ''' <summary>
    ''' The form is copied into cWarranty first, so the insert or update sends the edited values.
    ''' </summary>
    Private Sub cmdOK_ClickEvent(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOK.Click
        Try
            Call MoveFormToWarranty()
            ' A WarrantyID of 0 means no stored record is loaded. After ClearWarrantyObject the ID
            ' is Nothing, which compares equal to 0, so the next OK inserts. A record loaded by
            ' double-click keeps its ID and is updated instead.
            If cWarranty.WarrantyID = 0 Then
                cWarranty.InsertListWarranty()
            Else
                cWarranty.UpdateListWarranty()
            End If
            ' The form is cleared and the grid reloaded only after a successful write. If the
            ' write fails, the catch leaves the user's input on screen so it can be corrected.
            Call ClearWarrantyObject()
            Call LoadWarranty()
            System.Windows.Forms.MessageBox.Show("Update Complete")
        Catch
            System.Windows.Forms.MessageBox.Show(Err.Description + " " & Err.Number)
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrint.Click
    End Sub

    ''' <summary>
    ''' WarrantyID is not copied, so the ID loaded by double-click (or cleared by
    ''' ClearWarrantyObject) is what decides between insert and update.
    ''' </summary>
    Private Sub MoveFormToWarranty()
        With Me.cWarranty
            .CompanyName = Me.txtWarrantyCompany.Text
            .FirstName = Me.txtWarrantyFirst.Text
            .MiddleIN = Me.txtWarrantyMI.Text
            .LastName = Me.txtWarrantyLast.Text
            .JrSr = Me.txtWarrantyJrSr.Text
            .Addr1 = Me.txtWarrantyAddr1.Text
            .Addr2 = Me.txtWarrantyAddr2.Text
            .City = Me.ttxtWarrantyCity.Text
            .State = Me.txtWarrantyState.Text
            .Zip = Me.txtWarrantyPostal.Text
            .Phone = Me.txtWarrantyPhone.Text
            .Fax = Me.txtWarrantyFax.Text
            .Email = Me.txtWarrantyEmail.Text
            .Website = Me.txtWarrantyWebsite.Text
            .ContractNumber = Me.txtWarrantyPlanNum.Text
            ' CLng rounds miles and term to whole numbers, with halves going to the even number;
            ' the amounts keep their cents. An empty editor gives Nothing, which converts to 0.
            .ContractMiles = CLng(Me.txtWarrantyMileage.Value)
            .ContractTerm = CLng(Me.txtWarrantyTerm.Value)
            .ContractCost = Convert.ToDouble(Me.txtWarrantyCost.Value)
            .ContractPrice = Convert.ToDouble(Me.txtWarrantyRetail.Value)
            .ContractDeductable = Convert.ToDouble(Me.txtWarrantyDeductible.Value)
            .FedTaxNum = Me.txtWarrantyFederalTaxNum.Text
            .StateTaxNum = Me.txtWarrantyStateTaxNum.Text
            .Notes = Me.txtWarrantyNotes.Text
        End With
    End Sub

    ''' <summary>
    ''' Fills the editors from the record SelectListWarranty just loaded. The ID is not set here,
    ''' because the double-click handler has already put it in txtWarrantyID.
    ''' </summary>
    Private Sub MoveWarrantyToForm()
        With Me.cWarranty
            Me.txtWarrantyCompany.Text = .CompanyName
            Me.txtWarrantyFirst.Text = .FirstName
            Me.txtWarrantyMI.Text = .MiddleIN
            Me.txtWarrantyLast.Text = .LastName
            Me.txtWarrantyJrSr.Text = .JrSr
            Me.txtWarrantyAddr1.Text = .Addr1
            Me.txtWarrantyAddr2.Text = .Addr2
            Me.ttxtWarrantyCity.Text = .City
            Me.txtWarrantyState.Text = .State
            Me.txtWarrantyPostal.Text = .Zip
            Me.txtWarrantyPhone.Text = .Phone
            Me.txtWarrantyFax.Text = .Fax
            Me.txtWarrantyEmail.Text = .Email
            Me.txtWarrantyWebsite.Text = .Website
            Me.txtWarrantyPlanNum.Text = .ContractNumber
            Me.txtWarrantyMileage.Value = .ContractMiles.ToString
            Me.txtWarrantyTerm.Value = .ContractTerm
            ' Stored amounts come back as decimals for the currency editors. For example, 1234.5
            ' shows as 1234.50.
            Me.txtWarrantyCost.Value = CDec(.ContractCost)
            Me.txtWarrantyRetail.Value = CDec(.ContractPrice)
            Me.txtWarrantyDeductible.Value = CDec(.ContractDeductable)
            Me.txtWarrantyFederalTaxNum.Text = .FedTaxNum
            Me.txtWarrantyStateTaxNum.Text = .StateTaxNum
            Me.txtWarrantyNotes.Text = .Notes
        End With
    End Sub
    ''' <summary>
    ''' Resets both the shared object and every editor, returning the form to "new record" mode. The
    ''' next OK inserts, and Delete asks the user to pick a row first.
    ''' </summary>
    Private Sub ClearWarrantyObject()
        With Me.cWarranty
            ' Assigning Nothing gives the property its default value, which is 0 for a numeric ID
            ' and is what cmdOK checks.
            .WarrantyID = Nothing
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
            .ContractNumber = ""
            .ContractMiles = 0
            .ContractTerm = 0
            .ContractCost = 0
            .ContractPrice = 0
            .ContractDeductable = 0
            .FedTaxNum = ""
            .StateTaxNum = ""
            .Notes = ""
        End With
        ' Blanking the ID box is what makes cmdDelete refuse until another row is double-clicked.
        Me.txtWarrantyID.Text = ""
        Me.txtWarrantyCompany.Text = ""
        Me.txtWarrantyFirst.Text = ""
        Me.txtWarrantyMI.Text = ""
        Me.txtWarrantyLast.Text = ""
        Me.txtWarrantyJrSr.Text = ""
        Me.txtWarrantyAddr1.Text = ""
        Me.txtWarrantyAddr2.Text = ""
        Me.ttxtWarrantyCity.Text = ""
        Me.txtWarrantyState.Text = ""
        Me.txtWarrantyPostal.Text = ""
        Me.txtWarrantyPhone.Text = ""
        Me.txtWarrantyFax.Text = ""
        Me.txtWarrantyEmail.Text = ""
        Me.txtWarrantyWebsite.Text = ""
        Me.txtWarrantyPlanNum.Text = ""
        ' The numeric editors are set to 0 rather than left empty, so saving a fresh record stores
        ' zeros for miles, term and amounts.
        Me.txtWarrantyMileage.Value = 0
        Me.txtWarrantyTerm.Value = 0
        Me.txtWarrantyCost.Value = 0
        Me.txtWarrantyRetail.Value = 0
        Me.txtWarrantyDeductible.Value = 0
        Me.txtWarrantyFederalTaxNum.Text = ""
        Me.txtWarrantyStateTaxNum.Text = ""
        Me.txtWarrantyNotes.Text = ""

    End Sub

End Class
