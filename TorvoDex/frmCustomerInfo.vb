' Edits one customer record through a form tied to a single csBuyer instance held in cBuyer.
' LoadCustomer creates that instance for a given ID, loads the record and its deal history, and
' MoveCustomerToForm copies the properties into the controls. Saving runs the reverse copy in
' MoveFormToCustomer, then updates or inserts depending on whether txtCustomerID holds text.
' ResetForm swaps in a fresh csBuyer and blanks the text fields, so the next save inserts. Changes
' to the birthday pickers drive CalcAges, and after a save the deals form reloads its buyer when
' the saved ID matches its customer or co-customer.
Imports CalvaLia.cUtilities
Imports VB = Microsoft.VisualBasic
Public Class frmCustomerInfo

    ''' <summary>
    ''' Current customer shared by every handler here. It is created in LoadCustomer or ResetForm,
    ''' or on demand in the save handler, and stays Nothing until one of those runs.
    ''' </summary>
    Private cBuyer As CalvaLia.csBuyer

    ''' <summary>
    ''' Needs cBuyer to exist with its CustomerID set, since FillCustomerDeals works from that
    ''' object and leaves its result in DataOut.
    ''' </summary>
    Public Sub LoadCustDeals()

        Dim dt As DataTable = Nothing
        ' open the info place the data in the form
        cBuyer.FillCustomerDeals()
        ' DataOut is read only after FillCustomerDeals runs, so the grid shows the deals for the
        ' customer currently loaded.
        dt = cBuyer.DataOut
        ugPurchaseHistory.DataSource = dt
    End Sub

    ''' <summary>
    ''' Replaces any previous csBuyer, so nothing typed for an earlier customer carries over into
    ''' this one.
    ''' </summary>
    Public Sub LoadCustomer(ByVal lCustomerID As Long)
        cBuyer = New CalvaLia.csBuyer

        cBuyer.CustomerID = lCustomerID

        Me.txtCustomerID.Text = lCustomerID.ToString


        ' The record must be loaded before MoveCustomerToForm runs, or the form would show the
        ' empty properties of a new object.
        cBuyer.LoadCustomer()
        Call LoadCustDeals()
        MoveCustomerToForm()
        utCustomer.Select()

    End Sub
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    Private Sub cmdSave_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' A save is attempted only when the first-name box has text; the last name is not checked
        ' even though the message asks for both.
        If Me.tblBuyConFirst.Text <> "" Then
            Try
                ' Covers a save made before any load or reset created the buyer object.
                If cBuyer Is Nothing Then
                    cBuyer = New CalvaLia.csBuyer
                End If

                ' MoveFormToCustomer has no handler of its own, so a failed conversion there, such
                ' as an age that CInt cannot parse, is caught by the Catch below and nothing is
                ' written.
                MoveFormToCustomer()
                If txtCustomerID.Text <> "" Then
                    cBuyer.UpdateCustomer()
                Else
                    cBuyer.InsertCustomer()
                    ' After an insert, the new ID is shown, so a second click on Save for the same
                    ' customer goes to UpdateCustomer.
                    txtCustomerID.Text = cBuyer.CustomerID
                End If
                ' Compares the text form of the IDs, so the deals form reloads its buyer only when
                ' it points at the customer just saved. The co-customer is checked only when the
                ' main customer does not match.
                If txtCustomerID.Text = frmDeals.GlobalForm.CustomerID.ToString Then
                    frmDeals.GlobalForm.LoadCustomer()
                ElseIf txtCustomerID.Text = frmDeals.GlobalForm.CoCustomerID.ToString Then
                    frmDeals.GlobalForm.CoCustomerID = CInt(txtCustomerID.Text)
                    frmDeals.GlobalForm.LoadCoCustomer()
                End If

                System.Windows.Forms.MessageBox.Show("Customer information update complete.")
            Catch
                ' Reports through the legacy Err object, which the Try/Catch fills with the caught
                ' exception's message and number.
                System.Windows.Forms.MessageBox.Show(Err.Description & " " & Err.Number)
                Err.Clear()
            End Try
        Else
            System.Windows.Forms.MessageBox.Show("In order to save this customer you must First enter the Customers Complete Name IE First and Last")
        End If


    End Sub

    Private Sub cmdNew_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ResetForm()

    End Sub

    Private Sub cmdDelete_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If Me.txtCustomerID.Text <> "" Then
            ' Of the three buttons, only Yes deletes; No and Cancel both leave the customer and
            ' the form as they are.
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to Delete This Customer?", "Delete Customer", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                cBuyer.DeleteCustomer()
                ' Clears the form and installs a new csBuyer, so the deleted record is not edited
                ' again by mistake.
                ResetForm()
            End If
        End If

    End Sub

    Private Sub cmdPrint_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If Me.txtCustomerID.Text <> "" Then
            ' The ID text is converted with CInt before the file is built; nothing runs when the
            ' box is empty.
            Call CreateCustomerXML(CInt(Me.txtCustomerID.Text))
            MessageBox.Show("Customer File Created", "Create Customer XML File", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub frmCustomerInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tblBuyConFirst.Select()
    End Sub


    ''' <summary>
    ''' Both LostFocus and ValueChanged on each picker call CalcAges, so both ages are recomputed
    ''' whenever either birthday is touched.
    ''' </summary>
    Private Sub tblBuyConBDay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuyConBDay.LostFocus
        CalcAges()
    End Sub

    Private Sub tblBuySpouseBDay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuySpouseBDay.LostFocus
        CalcAges()
    End Sub

    ''' <summary>
    ''' Copies only the street, city, state and postal fields; the since-date picker for the
    ''' previous address keeps its own value.
    ''' </summary>
    Private Sub cmdCopyCurAddressBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyCurAddressBuyer.Click
        Me.tblBuyPrevAddr1.Text = Me.tblBuyCurAddr1.Text
        Me.tblBuyPrevAddr2.Text = Me.tblBuyCurAddr2.Text
        Me.tblBuyPrevCity.Text = Me.tblBuyCurCity.Text
        Me.tblBuyPrevState.Text = Me.tblBuyCurState.Text
        Me.tblBuyPrevPostal.Text = Me.tblBuyCurPostal.Text


    End Sub


#Region " I/O Methods "
#Region " Move Dataset to Form"
    ''' <summary>
    ''' Spouse age is not read from cBuyer here. The age editors take their values from CalcAges
    ''' when a birthday picker's value changes.
    ''' </summary>
    Private Sub MoveCustomerToForm()
        Try
            With cBuyer
                Me.tblBuyConFirst.Text = .ContactFirstName.ToString
                Me.tblBuyConMI.Text = .CustomerMI.ToString
                Me.tblBuyConLast.Text = .ContactLastName.ToString
                Me.tblBuyConJrSr.Text = .ContactJrSr.ToString
                Me.tblBuyConSSN.Text = .ContactSSN.ToString
                Me.tblBuyConBDay.Value = .ContactBDay

                Me.tblBuyConAge.Value = .ContactAge.ToString
                Me.tblBuyCurAddr1.Text = .Address1.ToString
                Me.tblBuyCurAddr2.Text = .Address2.ToString
                Me.tblBuyCurCity.Text = .City.ToString
                Me.tblBuyCurState.Text = .State.ToString
                Me.tblBuyCurPostal.Text = .PostalCode.ToString
                Me.tblBuyCurSince.Value = .AddrSince

                Me.tblBuyPrevAddr1.Text = .PrevAddress1.ToString
                Me.tblBuyPrevAddr2.Text = .PrevAddress2.ToString
                Me.tblBuyPrevCity.Text = .PrevCity.ToString
                Me.tblBuyPrevState.Text = .PrevState.ToString
                Me.tblBuyPrevPostal.Text = .PrevPostalCode.ToString
                Me.tblBuyPrevSince.Value = .PrevAddrSince

                Me.tblBuyConDLNo.Text = .ContactDLNo.ToString
                Me.tblBuyConDLState.Text = .ContactDLNoSt.ToString
                Me.tblBuyConDLExp.Value = .ContactDLExp

                Me.tblBuyConPhone.Text = .PhoneNumber.ToString
                Me.tblBuyConOffice.Text = .WorkPhone.ToString
                Me.tblBuyConEmail.Text = .EmailAddr.ToString


                Me.tblBuySpouseFirst.Text = .SpouseFirstName.ToString
                Me.tblBuySpouseMI.Text = .SpouseMI.ToString
                Me.tblBuySpouseLast.Text = .SpouseLastName.ToString
                Me.tblBuySpouseJrSr.Text = .SpouseJrSr.ToString
                Me.tblBuySpouseSSN.Text = .SpouseSSN.ToString
                Me.tblBuySpouseBDay.Value = .SpouseBDay
                Me.tblBuySpouseDLNo.Text = .SpouseDLNo.ToString
                Me.tblBuySpouseDLState.Text = .SpouseDLNoSt.ToString
                Me.tblBuySpouseDLExp.Value = .SpouseDLExp

            End With
        Catch exc As Exception
            ' Resets the wait cursor so the user is not left with a busy pointer while the error
            ' box is shown.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MessageBox.Show(exc.Message & " Move Customer To Form")
        End Try
    End Sub
#End Region
#Region " Move Form to Dataset"
    ''' <summary>
    ''' Has no error handling of its own, so any failed conversion stops the copy partway through
    ''' and goes to the caller. Both ages are converted with CInt from the editors' text.
    ''' </summary>
    Private Sub MoveFormToCustomer()
        With cBuyer
            .ContactFirstName = Me.tblBuyConFirst.Text
            .CustomerMI = Me.tblBuyConMI.Text
            .ContactLastName = Me.tblBuyConLast.Text
            .ContactJrSr = Me.tblBuyConJrSr.Text
            .ContactSSN = Me.tblBuyConSSN.Text
            .ContactBDay = Me.tblBuyConBDay.Value
            .ContactAge = CInt(Me.tblBuyConAge.Value.ToString)
            .Address1 = Me.tblBuyCurAddr1.Text
            .Address2 = Me.tblBuyCurAddr2.Text
            .City = Me.tblBuyCurCity.Text
            .State = Me.tblBuyCurState.Text
            .PostalCode = Me.tblBuyCurPostal.Text
            .AddrSince = Me.tblBuyCurSince.Value
            .PrevAddress1 = Me.tblBuyPrevAddr1.Text
            .PrevAddress2 = Me.tblBuyPrevAddr2.Text
            .PrevCity = Me.tblBuyPrevCity.Text
            .PrevState = Me.tblBuyPrevState.Text
            .PrevPostalCode = Me.tblBuyPrevPostal.Text
            .PrevAddrSince = Me.tblBuyPrevSince.Value
            .ContactDLNo = Me.tblBuyConDLNo.Text
            .ContactDLNoSt = Me.tblBuyConDLState.Text
            .ContactDLExp = Me.tblBuyConDLExp.Value
            .PhoneNumber = Me.tblBuyConPhone.Text
            .WorkPhone = Me.tblBuyConOffice.Text
            .EmailAddr = Me.tblBuyConEmail.Text
            .SpouseFirstName = Me.tblBuySpouseFirst.Text
            .SpouseMI = Me.tblBuySpouseMI.Text
            .SpouseLastName = Me.tblBuySpouseLast.Text
            .SpouseJrSr = Me.tblBuySpouseJrSr.Text
            .SpouseSSN = Me.tblBuySpouseSSN.Text
            .SpouseBDay = Me.tblBuySpouseBDay.Value
            .SpouseAge = CInt(Me.tblBuySpouseAge.Value.ToString)
            .SpouseDLNo = Me.tblBuySpouseDLNo.Text
            .SpouseDLNoSt = Me.tblBuySpouseDLState.Text
            .SpouseDLExp = Me.tblBuySpouseDLExp.Value

        End With


    End Sub
#End Region
    Private Sub ResetForm()

        ' A new buyer object has no CustomerID, and since txtCustomerID is also cleared, the next
        ' save takes the insert path.
        Me.cBuyer = New CalvaLia.csBuyer
        Dim Ctl As Control            ' For Each Looping var.
        Dim sub_ctl As Control        ' For Each Looping var.

        Dim sub_sub_ctl As Control    ' For Each Looping var.

        ' Walks the group boxes on this panel and the controls inside them. Only controls whose
        ' exact type name is TextBox or MaskedTextBox are emptied there; date pickers and age
        ' editors keep their values. txtCustomerID sits on the panel itself.
        Me.txtCustomerID.Text = ""
        For Each Ctl In Me.pnCustTextBoxes.Controls

            ' loop thru the controls on the Outer box/ panel control
            For Each sub_ctl In Ctl.Controls
                ' check to see If that control Is a groupbox
                If sub_ctl.GetType.ToString = "System.Windows.Forms.GroupBox" Then
                    ' loop thru the controls inside a groupbox
                    For Each sub_sub_ctl In sub_ctl.Controls
                        ' check to see if these are the textboxes
                        Select Case sub_sub_ctl.GetType.ToString
                            Case "System.Windows.Forms.TextBox"
                                sub_sub_ctl.Text = ""
                            Case "System.Windows.Forms.MaskedTextBox"
                                sub_sub_ctl.Text = ""
                        End Select
                    Next
                Else
                    ' if the control on the outer panel Is a textbox then emtpy that
                    If sub_ctl.GetType.ToString = "System.Windows.Forms.TextBox" Or sub_ctl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Then
                        sub_ctl.Text = ""

                    End If
                End If
            Next
        Next
    End Sub
#End Region

    Private Sub cmdScanLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScanLicense.Click

        ' The decoder receives the string literal as DataIn, and DecodeLicense splits it into the
        ' name, address and licence properties read below.
        Dim decodeLicense As New CalvaLia.csBuyerDecodeLicense

        decodeLicense.DataIn = "%CASPRINGVALE^SAMPLE$JANE$MARIE$JR^100 EXAMPLE ROAD^?;636014000000000=110519700101?#!!90000      C               M510150BLNBRN            D51020060616  Y_+"

        decodeLicense.DecodeLicense()

        tblBuyConFirst.Text = decodeLicense.ContactFirstName
        tblBuyConMI.Text = decodeLicense.CustomerMI
        tblBuyConLast.Text = decodeLicense.ContactLastName
        tblBuyConJrSr.Text = decodeLicense.ContactJrSr
        ' Age is set to zero because the birthday picker is not filled from the decoded data; the
        ' licence expiry is not filled either.
        tblBuyConAge.Value = 0
        tblBuyCurAddr1.Text = decodeLicense.Address1
        tblBuyCurAddr2.Text = decodeLicense.Address2
        tblBuyCurCity.Text = decodeLicense.City
        tblBuyCurState.Text = decodeLicense.State
        tblBuyCurPostal.Text = decodeLicense.PostalCode

        tblBuyConDLNo.Text = decodeLicense.ContactDLNo
        tblBuyConDLState.Text = decodeLicense.ContactDLNoSt

        ' Releases the decoder reference after its values have been copied into the form.
        decodeLicense = Nothing

    End Sub
    Private Sub tblBuySpouseBDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuySpouseBDay.ValueChanged
        CalcAges()
    End Sub

    Private Sub tblBuyConBDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tblBuyConBDay.ValueChanged
        CalcAges()
    End Sub
    Private Sub CalcAges()
        ' DateDiff with DateInterval.Year counts calendar-year boundaries crossed, not full years
        ' lived, so it can be one too high. The two checks below correct this.
        Me.tblBuyConAge.Value = CStr(VB.DateDiff(VB.DateInterval.Year, Me.tblBuyConBDay.Value, Date.Today))
        Me.tblBuySpouseAge.Value = CStr(VB.DateDiff(VB.DateInterval.Year, Me.tblBuySpouseBDay.Value, Date.Today))
        ' Subtracts one when the birthday has not come yet this year. For someone born in December
        ' when today is in June, DateDiff might give 34; month 12 is greater than 6, so the age
        ' shown becomes 33.
        If Me.tblBuyConBDay.Value.Month > VB.Today.Month OrElse (Me.tblBuyConBDay.Value.Month = VB.Today.Month AndAlso Me.tblBuyConBDay.Value.Day > VB.Today.Day) Then
            Me.tblBuyConAge.Value = CDbl(Me.tblBuyConAge.Value) - 1
        End If
        ' Makes the same correction for the spouse, so each age is tested against its own birthday
        ' picker.
        If Me.tblBuySpouseBDay.Value.Month > VB.Today.Month OrElse (Me.tblBuySpouseBDay.Value.Month = VB.Today.Month AndAlso Me.tblBuySpouseBDay.Value.Day > VB.Today.Day) Then
            Me.tblBuySpouseAge.Value = CDbl(Me.tblBuySpouseAge.Value) - 1
        End If

    End Sub
#Region "Navigation Buttons"
    ''' <summary>
    ''' Opens the buyer deal form as a modal dialog, marking this form as its owner through
    ''' BuyOwner; control returns here only after the dialog closes.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmSDealBuyer()
        frm.BuyOwner = "frmCustomer"
        frm.ShowDialog()
        frm = Nothing
    End Sub
#End Region

End Class
