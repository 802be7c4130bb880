' Edits six kinds of contact in one form: the option set picks the kind, the grid lists every
' record of that kind, and the edit fields hold one record. Double-clicking a grid row copies the
' row's ID into txtCurrentID and loads that record into the fields. OK writes the fields back,
' inserting when txtCurrentID is empty and updating otherwise, and Delete removes the record whose
' ID is in txtCurrentID. After each save or delete the list of that kind is loaded again and the
' form is cleared. txtCurrentID and the option value are the shared state, so a record must be
' double-clicked before it can be deleted.
Imports System.drawing.printing
Imports System.Data.SqlClient
Imports CalvaLia

''' <summary>
''' Add/edit screen for six kinds of contact. The chosen option's DataValue ("Advertisers",
''' "Dealers", "Recon", "Vendors", "Other", "Lenders") picks the CalvaLia list class used to load,
''' save and delete. Every Select Case below matches these exact strings, so renaming an option's
''' DataValue in the designer means changing each Select Case too.
''' </summary>
Public Class frmEditContacts
#Region "Class Level Declarations"
    ''' <summary>
    ''' One field per list class. Each is created inside GetContact, SaveContact or DeleteContact
    ''' for a single operation and set back to Nothing at the end of it. The Move methods read these
    ''' fields through With, so the matching field must be assigned before any Move method is
    ''' called.
    ''' </summary>
    Private cAdvert As csListAdvertisers
    Private cDealers As CalvaLia.csListDealers
    Private cRecon As CalvaLia.csListReconSupplier
    Private cVendors As CalvaLia.csListVendors
    Private cOther As CalvaLia.csListOthers
    Private cLenders As CalvaLia.csListLenders
#End Region

    ''' <summary>
    ''' Builds a fresh advertiser list, asks it for every record and binds its DataOut to the grid,
    ''' so the grid columns come from that result. The local list is then dropped, and the other
    ''' five Load methods repeat this with their own class.
    ''' </summary>
    Public Sub LoadAdvertisers()
        Try
            Dim cList As New CalvaLia.csListAdvertisers
            cList.SelectAllListAdvertisers()
            ugEditContacts.DataSource = cList.DataOut
            cList = Nothing
        Catch ex As Exception
            ' A failed load leaves the grid on its previous data source and shows only the
            ' exception text, after putting the cursor back to the default.
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        ' This runs after the Try, so the option is set even when the load failed. It keeps the
        ' option set matching the kind just requested, and the Select Case blocks in the click
        ' handlers rely on that value.
        uosEditContacts.Value = "Advertisers"
    End Sub
    ''' <summary>
    ''' Same steps as LoadAdvertisers, using the dealer list class and the option "Dealers".
    ''' </summary>
    Public Sub LoadDealers()
        Try
            Dim cList As New CalvaLia.csListDealers
            cList.SelectAllListDealers()
            ugEditContacts.DataSource = cList.DataOut
            cList = Nothing
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        uosEditContacts.Value = "Dealers"
    End Sub
    Public Sub LoadReconSuppliers()
        Try
            Dim cList As New CalvaLia.csListReconSupplier
            cList.SelectAllListReconSupplier()
            ugEditContacts.DataSource = cList.DataOut
            cList = Nothing
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        uosEditContacts.Value = "Recon"
    End Sub
    Public Sub LoadVendors()
        Try
            Dim cList As New CalvaLia.csListVendors
            cList.SelectAllListVendors()
            ugEditContacts.DataSource = cList.DataOut
            cList = Nothing
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        uosEditContacts.Value = "Vendors"
    End Sub
    Public Sub LoadOther()
        Try
            Dim cList As New CalvaLia.csListOthers
            cList.SelectAllListOthers()
            ugEditContacts.DataSource = cList.DataOut
            cList = Nothing
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        uosEditContacts.Value = "Other"
    End Sub
    Public Sub LoadLenders()
        Try
            Dim cList As New CalvaLia.csListLenders
            cList.SelectAllListLenders()
            ugEditContacts.DataSource = cList.DataOut
            cList = Nothing
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
        uosEditContacts.Value = "Lenders"
    End Sub

    ''' <summary>
    ''' The form is cleared before the new kind loads. Otherwise an ID left in txtCurrentID from one
    ''' kind, say dealer 17, would be used by the next save as an update of vendor 17 once the
    ''' option reads "Vendors".
    ''' </summary>
    Private Sub uosEditContacts_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uosEditContacts.ValueChanged
        Call ClearForm()
        Select Case uosEditContacts.Value.ToString()
            Case "Advertisers"
                LoadAdvertisers()
            Case "Dealers"
                LoadDealers()
            Case "Recon"
                LoadReconSuppliers()
            Case "Vendors"
                LoadVendors()
            Case "Other"
                LoadOther()
            Case "Lenders"
                LoadLenders()
            ' An option value matching none of the six strings is only shown in a message box, and
            ' the grid keeps its previous rows.
            Case Else
                MessageBox.Show(uosEditContacts.Value.ToString())

        End Select
    End Sub
    Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    Private Sub cmdOK_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' The current option value is passed on to GetContact, which uses the same strings to choose
    ''' the list class.
    ''' </summary>
    Private Sub ugEditContacts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugEditContacts.DoubleClick
        Select Case uosEditContacts.Value.ToString()
            Case "Advertisers"
                Call GetContact("Advertisers")
            Case "Dealers"
                Call GetContact("Dealers")
            Case "Recon"
                Call GetContact("Recon")
            Case "Vendors"
                Call GetContact("Vendors")
            Case "Other"
                Call GetContact("Other")
            Case "Lenders"
                Call GetContact("Lenders")
            Case Else
                MessageBox.Show(uosEditContacts.Value.ToString())

        End Select
    End Sub
    ''' <summary>
    ''' Single row selection, with a click on any cell selecting the whole row, means
    ''' Selected.Rows(0) in GetContact, SaveContact and DeleteContact is the row the user picked.
    ''' </summary>
    Private Sub ugEditContacts_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugEditContacts.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True

        ' Columns are hidden by position, so the layout depends on the column order of each list's
        ' DataOut. Only columns 4, 5 and 6 stay visible, plus any after column 23. A result with
        ' fewer than 24 columns makes one of these indexes fail. Column 0 is hidden but still
        ' holds the ID that GetContact reads.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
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
    ''' Loads the selected grid row's full record into the edit fields. With no row selected it
    ''' returns at once and leaves txtCurrentID and the fields as they were.
    ''' </summary>
    Private Sub GetContact(ByVal sWhat As String)
        If ugEditContacts.Selected.Rows.Count = 0 Then Exit Sub
        ' The ID is copied before the Try, so it stays in txtCurrentID even when the record then
        ' fails to load. Cmd Delete treats a non-empty txtCurrentID as a chosen contact.
        txtCurrentID.Text = ugEditContacts.Selected.Rows(0).Cells(0).Text

        Try
            Select Case sWhat
                Case "Advertisers"
                    cAdvert = New CalvaLia.csListAdvertisers
                    ' CLng turns the cell text into the key. Non-numeric text throws here, so the
                    ' Catch below shows the message and the fields keep their old values.
                    cAdvert.AdvertiserID = CLng(txtCurrentID.Text)
                    cAdvert.SelectListAdvertisers()
                    MoveAdvertiserToForm()
                    ' The field is released once the values are on the form. Nothing later in this
                    ' file uses the object after the Move call.
                    cAdvert = Nothing
                Case "Dealers"
                    cDealers = New CalvaLia.csListDealers
                    cDealers.DealerID = CLng(txtCurrentID.Text)
                    cDealers.SelectListDealers()
                    Call MoveDealersToForm()
                    cDealers = Nothing
                Case "Recon"
                    cRecon = New CalvaLia.csListReconSupplier
                    cRecon.ReconSupID = CLng(txtCurrentID.Text)
                    cRecon.SelectListReconSupplier()
                    Call MoveReconToForm()
                    cRecon = Nothing
                Case "Vendors"
                    cVendors = New CalvaLia.csListVendors
                    cVendors.VendorID = CLng(txtCurrentID.Text)
                    cVendors.SelectListVendors()
                    Call MoveVendorsToForm()
                    cVendors = Nothing
                Case "Other"
                    cOther = New CalvaLia.csListOthers
                    cOther.OtherID = CLng(txtCurrentID.Text)
                    cOther.SelectListOthers()
                    Call MoveOtherToForm()
                    cOther = Nothing
                Case "Lenders"
                    cLenders = New CalvaLia.csListLenders
                    cLenders.LenderID = CLng(txtCurrentID.Text)
                    cLenders.SelectListLenders()
                    Call MoveLendersToForm()
                    cLenders = Nothing
                Case Else
                    MessageBox.Show(sWhat)
            End Select
        Catch
            Cursor.Current = Cursors.Default
            MessageBox.Show(Err.Description & " Load Contact Information")
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the edit fields to the list class chosen by sWhat. When a grid row is selected, its
    ''' column 0 text replaces txtCurrentID first, so that row's ID decides between insert and
    ''' update. With no row selected, the ID kept from GetContact is used, or the empty text left by
    ''' ClearForm.
    ''' </summary>
    Private Sub SaveContact(ByVal sWhat As String)
        If ugEditContacts.Selected.Rows.Count = 0 Then
        Else
            txtCurrentID.Text = ugEditContacts.Selected.Rows(0).Cells(0).Text
        End If
        Try
            Select Case sWhat
                Case "Advertisers"
                    cAdvert = New CalvaLia.csListAdvertisers
                    Call MoveFormToAdvertiser()
                    ' An empty ID means a new record, so no key is set before the insert. Any
                    ' other text must convert with CLng, or the update path throws and the Catch
                    ' passes the error up to cmdOK.
                    If txtCurrentID.Text = "" Then
                        cAdvert.InsertListAdvertisers()
                    Else
                        ' The key is set after MoveFormToAdvertiser. The Move methods copy only
                        ' the contact fields and never the ID.
                        cAdvert.AdvertiserID = CLng(txtCurrentID.Text)
                        cAdvert.UpdateListAdvertisers()
                    End If
                    ' Failures from the list class come back in ErrorReturn rather than as
                    ' exceptions. An empty string means success; any other is raised for cmdOK.
                    If cAdvert.ErrorReturn <> "" Then Throw New Exception(cAdvert.ErrorReturn)
                    cAdvert = Nothing
                Case "Dealers"
                    cDealers = New CalvaLia.csListDealers
                    Call MoveFormToDealers()
                    If txtCurrentID.Text = "" Then
                        cDealers.InsertListDealers()
                    Else
                        cDealers.DealerID = CLng(txtCurrentID.Text)
                        cDealers.UpdateListDealers()
                    End If
                    If cDealers.ErrorReturn <> "" Then Throw New Exception(cDealers.ErrorReturn)
                    cDealers = Nothing
                Case "Recon"
                    cRecon = New CalvaLia.csListReconSupplier
                    Call MoveFormToRecon()
                    If txtCurrentID.Text = "" Then
                        cRecon.InsertListReconSupplier()
                    Else
                        cRecon.ReconSupID = CLng(txtCurrentID.Text)
                        cRecon.UpdateListReconSupplier()
                    End If
                    If cRecon.ErrorReturn <> "" Then Throw New Exception(cRecon.ErrorReturn)
                    cRecon = Nothing
                Case "Vendors"
                    cVendors = New CalvaLia.csListVendors
                    Call MoveFormToVendors()
                    If txtCurrentID.Text = "" Then
                        cVendors.InsertListVendors()
                    Else
                        cVendors.VendorID = CLng(txtCurrentID.Text)
                        cVendors.UpdateListVendors()
                    End If
                    If cVendors.ErrorReturn <> "" Then Throw New Exception(cVendors.ErrorReturn)
                    cVendors = Nothing
                Case "Other"
                    cOther = New CalvaLia.csListOthers
                    Call MoveFormToOther()
                    If txtCurrentID.Text = "" Then
                        cOther.InsertListOthers()
                    Else
                        cOther.OtherID = CLng(txtCurrentID.Text)
                        cOther.UpdateListOthers()
                    End If
                    If cOther.ErrorReturn <> "" Then Throw New Exception(cOther.ErrorReturn)
                    cOther = Nothing
                Case "Lenders"
                    cLenders = New CalvaLia.csListLenders
                    Call MoveFormToLenders()
                    If txtCurrentID.Text = "" Then
                        cLenders.InsertListLenders()
                    Else
                        cLenders.LenderID = CLng(txtCurrentID.Text)
                        cLenders.UpdateListLenders()
                    End If
                    If cLenders.ErrorReturn <> "" Then Throw New Exception(cLenders.ErrorReturn)
                    cLenders = Nothing
                ' An unknown kind shows a message but throws nothing, so cmdOK goes on to its
                ' reload and completion message.
                Case Else
                    MessageBox.Show(sWhat)
            End Select
        Catch
            Cursor.Current = Cursors.Default
            ' cmdOK reports the failure and keeps the contact on the form.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the contact whose ID is in txtCurrentID, which GetContact filled. A grid row must
    ''' still be selected, but its ID is not read here. txtCurrentID is emptied only when the
    ''' contact was deleted.
    ''' </summary>
    Private Sub DeleteContact(ByVal sWhat As String)
        If ugEditContacts.Selected.Rows.Count = 0 Then Exit Sub
        Try
            Select Case sWhat
                Case "Advertisers"
                    cAdvert = New CalvaLia.csListAdvertisers
                    ' The key comes only from txtCurrentID. Empty or non-numeric text makes CLng
                    ' throw, so the Catch below reports the error and ClearForm is skipped.
                    cAdvert.AdvertiserID = CLng(txtCurrentID.Text)
                    cAdvert.DeleteListAdvertisers()
                    If cAdvert.ErrorReturn <> "" Then Throw New Exception(cAdvert.ErrorReturn)
                    cAdvert = Nothing
                Case "Dealers"
                    cDealers = New CalvaLia.csListDealers
                    cDealers.DealerID = CLng(txtCurrentID.Text)
                    cDealers.DeleteListDealers()
                    If cDealers.ErrorReturn <> "" Then Throw New Exception(cDealers.ErrorReturn)
                    cDealers = Nothing
                Case "Recon"
                    cRecon = New CalvaLia.csListReconSupplier
                    cRecon.ReconSupID = CLng(txtCurrentID.Text)
                    cRecon.DeleteListReconSupplier()
                    If cRecon.ErrorReturn <> "" Then Throw New Exception(cRecon.ErrorReturn)
                    cRecon = Nothing
                Case "Vendors"
                    cVendors = New CalvaLia.csListVendors
                    cVendors.VendorID = CLng(txtCurrentID.Text)
                    cVendors.DeleteListVendors()
                    If cVendors.ErrorReturn <> "" Then Throw New Exception(cVendors.ErrorReturn)
                    cVendors = Nothing
                Case "Other"
                    cOther = New CalvaLia.csListOthers
                    cOther.OtherID = CLng(txtCurrentID.Text)
                    cOther.DeleteListOthers()
                    If cOther.ErrorReturn <> "" Then Throw New Exception(cOther.ErrorReturn)
                    cOther = Nothing
                Case "Lenders"
                    cLenders = New CalvaLia.csListLenders
                    cLenders.LenderID = CLng(txtCurrentID.Text)
                    cLenders.DeleteListLenders()
                    If cLenders.ErrorReturn <> "" Then Throw New Exception(cLenders.ErrorReturn)
                    cLenders = Nothing
                Case Else
                    MessageBox.Show(sWhat)
            End Select
            ' Reached after the Select Case, including the Case Else path, but not after any
            ' exception. Because txtCurrentID is blanked only here, cmdDelete can tell whether the
            ' delete went through.
            Call ClearForm()
        Catch
            Cursor.Current = Cursors.Default
            MessageBox.Show(Err.Description & " Load Contact Information")
            Err.Clear()
        End Try


    End Sub
    Private Sub cmdClear_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Call ClearForm()
    End Sub
    ''' <summary>
    ''' Saves only when a company name was typed; with an empty name the click does nothing and
    ''' shows no message. The order is save, reload the list of the same kind, clear the form, then
    ''' confirm. An exception from SaveContact skips the last three steps.
    ''' </summary>
    Private Sub cmdOK_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If txtCompanyName.Text <> "" Then
            Try
                Select Case uosEditContacts.Value.ToString()
                    Case "Advertisers"
                        Call SaveContact("Advertisers")
                    Case "Dealers"
                        Call SaveContact("Dealers")
                    Case "Recon"
                        Call SaveContact("Recon")
                    Case "Vendors"
                        Call SaveContact("Vendors")
                    Case "Other"
                        Call SaveContact("Other")
                    Case "Lenders"
                        Call SaveContact("Lenders")
                    Case Else
                        MessageBox.Show(uosEditContacts.Value.ToString())

                End Select
                ' Reloading rebinds the grid, so the saved or inserted record shows in the list,
                ' and it sets the option to the same kind again.
                Select Case uosEditContacts.Value.ToString()
                    Case "Advertisers"
                        Call LoadAdvertisers()
                    Case "Dealers"
                        Call LoadDealers()
                    Case "Recon"
                        Call LoadReconSuppliers()
                    Case "Vendors"
                        Call LoadVendors()
                    Case "Other"
                        Call LoadOther()
                    Case "Lenders"
                        Call LoadLenders()
                    Case Else
                        MessageBox.Show(uosEditContacts.Value.ToString())

                End Select
                ' Clearing after the reload empties txtCurrentID, so the next save with no row
                ' selected inserts.
                Call ClearForm()
                MessageBox.Show("Update Complete")
            Catch
                MessageBox.Show(Err.Description & " " & Err.Number)
                Err.Clear()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Needs an ID in txtCurrentID, which only GetContact fills, so a contact must be
    ''' double-clicked before it can be deleted.
    ''' </summary>
    Private Sub cmdDelete_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        If txtCurrentID.Text <> "" Then
            ' Only Yes goes ahead; No and Cancel both leave everything unchanged.
            Dim out As DialogResult = MessageBox.Show("Are you sure you want to Delete This Contact?", "Delete Contact", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If out = DialogResult.Yes Then
                Select Case uosEditContacts.Value.ToString()
                    Case "Advertisers"
                        Call DeleteContact("Advertisers")
                    Case "Dealers"
                        Call DeleteContact("Dealers")
                    Case "Recon"
                        Call DeleteContact("Recon")
                    Case "Vendors"
                        Call DeleteContact("Vendors")
                    Case "Other"
                        Call DeleteContact("Other")
                    Case "Lenders"
                        Call DeleteContact("Lenders")
                    Case Else
                        MessageBox.Show(uosEditContacts.Value.ToString())

                End Select
                ' An ID still there means nothing was deleted, so the contact stays on the form.
                If txtCurrentID.Text <> "" Then Exit Sub
                ' Runs only after a successful delete, since DeleteContact blanks txtCurrentID
                ' only then. The list of the same kind is reloaded so the deleted row disappears.
                Select Case uosEditContacts.Value.ToString()
                    Case "Advertisers"
                        Call LoadAdvertisers()
                    Case "Dealers"
                        Call LoadDealers()
                    Case "Recon"
                        Call LoadReconSuppliers()
                    Case "Vendors"
                        Call LoadVendors()
                    Case "Other"
                        Call LoadOther()
                    Case "Lenders"
                        Call LoadLenders()
                    Case Else
                        MessageBox.Show(uosEditContacts.Value.ToString())

                End Select
                ' DeleteContact has already cleared the form on success; this second call repeats
                ' it before the confirmation.
                Call ClearForm()
                MessageBox.Show("Contact Deleted")
            End If
        Else
            MessageBox.Show("To delete a contact must first select them by Double Clicking on them in the List and then Click Delete.")
        End If
    End Sub
    ''' <summary>
    ''' Copies the loaded advertiser into the edit fields. The two tax numbers go into the controls'
    ''' Value rather than Text, and the address fills only txtAddr1. Each other kind has a matching
    ''' method with the same field mapping.
    ''' </summary>
    Private Sub MoveAdvertiserToForm()
        With cAdvert
            txtCompanyName.Text = .CompanyName
            txtFirst.Text = .FirstName
            txtLast.Text = .LastName
            txtAddr1.Text = .Address
            txtCity.Text = .City
            txtState.Text = .State
            txtPostal.Text = .Zip
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtEmail.Text = .email
            txtWebSite.Text = .WebSite
            txtFedTaxNum.Value = .FedTaxNo
            txtStateTaxNum.Value = .StateTaxNo
            txtNotes.Text = .Comments
        End With


    End Sub
    ''' <summary>
    ''' The reverse of MoveAdvertiserToForm, filling cAdvert from the fields. cAdvert must already
    ''' hold a new object, which SaveContact creates just before calling this.
    ''' </summary>
    Private Sub MoveFormToAdvertiser()
        With cAdvert
            .CompanyName = txtCompanyName.Text
            .FirstName = txtFirst.Text
            .LastName = txtLast.Text
            .Address = txtAddr1.Text
            .City = txtCity.Text
            .State = txtState.Text
            .Zip = txtPostal.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .email = txtEmail.Text
            .WebSite = txtWebSite.Text
            ' CLng on the control value gives 0 for Nothing and rounds half to even, so 12.5
            ' becomes 12 and 13.5 becomes 14. Non-numeric text throws, and the error reaches cmdOK
            ' through SaveContact.
            .FedTaxNo = CLng(txtFedTaxNum.Value)
            .StateTaxNo = CLng(txtStateTaxNum.Value)
            .Comments = txtNotes.Text

        End With


    End Sub
    ''' <summary>
    ''' Same mapping as MoveFormToAdvertiser, into the dealer list object created by SaveContact.
    ''' </summary>
    Private Sub MoveFormToDealers()

        With cDealers
            .CompanyName = txtCompanyName.Text
            .FirstName = txtFirst.Text
            .LastName = txtLast.Text
            .Address = txtAddr1.Text
            .City = txtCity.Text
            .State = txtState.Text
            .Zip = txtPostal.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .email = txtEmail.Text
            ' VB matches member names without regard to case, so Website, WebSite and website in
            ' these methods resolve to each class's own property.
            .Website = txtWebSite.Text
            .FedTaxNo = CLng(txtFedTaxNum.Value)
            .StateTaxNo = CLng(txtStateTaxNum.Value)
            .Comments = txtNotes.Text
        End With

    End Sub
    ''' <summary>
    ''' Fills the fields from cDealers, which GetContact set just before the call.
    ''' </summary>
    Private Sub MoveDealersToForm()

        With cDealers
            txtCompanyName.Text = .CompanyName
            txtFirst.Text = .FirstName
            txtLast.Text = .LastName
            txtAddr1.Text = .Address
            txtCity.Text = .City
            txtState.Text = .State
            txtPostal.Text = .Zip
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtEmail.Text = .email
            txtWebSite.Text = .Website
            txtFedTaxNum.Value = .FedTaxNo
            txtStateTaxNum.Value = .StateTaxNo
            txtNotes.Text = .Comments
        End With

    End Sub
    Private Sub MoveFormToRecon()

        With cRecon
            .CompanyName = txtCompanyName.Text
            .FirstName = txtFirst.Text
            .LastName = txtLast.Text
            .Address = txtAddr1.Text
            .City = txtCity.Text
            .State = txtState.Text
            .Zip = txtPostal.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .email = txtEmail.Text
            .WebSite = txtWebSite.Text
            .FedTaxNo = CLng(txtFedTaxNum.Value)
            .StateTaxNo = CLng(txtStateTaxNum.Value)
            .Comments = txtNotes.Text
        End With

    End Sub
    ''' <summary>
    ''' Fills the fields from cRecon, which GetContact set just before the call.
    ''' </summary>
    Private Sub MoveReconToForm()

        With cRecon
            txtCompanyName.Text = .CompanyName
            txtFirst.Text = .FirstName
            txtLast.Text = .LastName
            txtAddr1.Text = .Address
            txtCity.Text = .City
            txtState.Text = .State
            txtPostal.Text = .Zip
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtEmail.Text = .email
            txtWebSite.Text = .WebSite
            txtFedTaxNum.Value = .FedTaxNo
            txtStateTaxNum.Value = .StateTaxNo
            txtNotes.Text = .Comments
        End With

    End Sub
    Private Sub MoveFormToVendors()

        With cVendors
            .CompanyName = txtCompanyName.Text
            .FirstName = txtFirst.Text
            .LastName = txtLast.Text
            .Address = txtAddr1.Text
            .City = txtCity.Text
            .State = txtState.Text
            .Zip = txtPostal.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .email = txtEmail.Text
            .website = txtWebSite.Text
            .FedTaxNo = CLng(txtFedTaxNum.Value)
            .StateTaxNo = CLng(txtStateTaxNum.Value)
            .Comments = txtNotes.Text
        End With

    End Sub
    Private Sub MoveVendorsToForm()

        With cVendors
            txtCompanyName.Text = .CompanyName
            txtFirst.Text = .FirstName
            txtLast.Text = .LastName
            txtAddr1.Text = .Address
            txtCity.Text = .City
            txtState.Text = .State
            txtPostal.Text = .Zip
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtEmail.Text = .email
            txtWebSite.Text = .website
            txtFedTaxNum.Value = .FedTaxNo
            txtStateTaxNum.Value = .StateTaxNo
            txtNotes.Text = .Comments
        End With

    End Sub
    Private Sub MoveFormToOther()

        With cOther
            .CompanyName = txtCompanyName.Text
            .FirstName = txtFirst.Text
            .LastName = txtLast.Text
            .Address = txtAddr1.Text
            .City = txtCity.Text
            .State = txtState.Text
            .Zip = txtPostal.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .email = txtEmail.Text
            .WebSite = txtWebSite.Text
            .FedTaxNo = CLng(txtFedTaxNum.Value)
            .StateTaxNo = CLng(txtStateTaxNum.Value)
            .Comments = txtNotes.Text
        End With

    End Sub
    Private Sub MoveOtherToForm()

        With cOther
            txtCompanyName.Text = .CompanyName
            txtFirst.Text = .FirstName
            txtLast.Text = .LastName
            txtAddr1.Text = .Address
            txtCity.Text = .City
            txtState.Text = .State
            txtPostal.Text = .Zip
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtEmail.Text = .email
            txtWebSite.Text = .WebSite
            txtFedTaxNum.Value = .FedTaxNo
            txtStateTaxNum.Value = .StateTaxNo
            txtNotes.Text = .Comments
        End With

    End Sub
    Private Sub MoveFormToLenders()

        With cLenders
            .CompanyName = txtCompanyName.Text
            .FirstName = txtFirst.Text
            .LastName = txtLast.Text
            .Address = txtAddr1.Text
            .City = txtCity.Text
            .State = txtState.Text
            .Zip = txtPostal.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .email = txtEmail.Text
            .WebSite = txtWebSite.Text
            .FedTaxNo = CLng(txtFedTaxNum.Value)
            .StateTaxNo = CLng(txtStateTaxNum.Value)
            .Comments = txtNotes.Text
        End With

    End Sub
    Private Sub MoveLendersToForm()

        With cLenders
            txtCompanyName.Text = .CompanyName
            txtFirst.Text = .FirstName
            txtLast.Text = .LastName
            txtAddr1.Text = .Address
            txtCity.Text = .City
            txtState.Text = .State
            txtPostal.Text = .Zip
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtEmail.Text = .email
            txtWebSite.Text = .WebSite
            txtFedTaxNum.Value = .FedTaxNo
            txtStateTaxNum.Value = .StateTaxNo
            txtNotes.Text = .Comments
        End With

    End Sub
    ''' <summary>
    ''' Blanks the edit fields and txtCurrentID, so the next save adds a new contact. It leaves the
    ''' grid selection as it is.
    ''' </summary>
    Private Sub ClearForm()
        ' txtCurrentID is emptied first. The insert and update choice in SaveContact and the
        ' deleted check in cmdDelete both rest on it being empty.
        txtCurrentID.Text = ""
        txtCompanyName.Text = ""
        txtFirst.Text = ""
        txtLast.Text = ""
        txtAddr1.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtPostal.Text = ""
        txtPhone.Text = ""
        txtFax.Text = ""
        txtEmail.Text = ""
        txtWebSite.Text = ""
        ' The tax number controls are set to 0 instead of blank text. A save straight after
        ' clearing therefore stores 0 for both tax numbers.
        txtFedTaxNum.Value = 0
        txtStateTaxNum.Value = 0
        txtNotes.Text = ""
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
    End Sub
End Class
