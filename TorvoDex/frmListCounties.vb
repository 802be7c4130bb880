''' <summary>
''' Maintains a list of counties and their tax rates in a grid bound to a table from csDropDowns.
''' Double-clicking a row copies its ID, name and rate into text boxes. Edit inserts a county when
''' the ID box is empty and updates it otherwise, and Delete removes it after confirmation. Both
''' then clear the text boxes, reset the shared cCounties object and rebind the grid. Cancel asks
''' the deal-tax form given through fDealTax to reload its counties, then closes.
''' </summary>
Public Class frmListCounties
    ''' <summary>
    ''' Set only through fDealTax; when it is left as Nothing, Cancel simply closes this form.
    ''' </summary>
    Private fmDealTax As frmSDealTax = Nothing
    ''' <summary>
    ''' Shared by Edit and Delete, and reset by ResetCountiesObject after each successful operation
    ''' and after Undo.
    ''' </summary>
    Private cCounties As New CalvaLia.csDropCounties

    Public WriteOnly Property fDealTax() As frmSDealTax
        Set(ByVal Value As frmSDealTax)
            fmDealTax = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds a new csDropDowns on every call and binds the grid to its dtCountiesOut table, so the
    ''' grid shows the stored data after an insert, update or delete.
    ''' </summary>
    Public Sub LoadCounties()

        Try

            Dim cDD As New CalvaLia.csDropDowns
            lvCounties.DataSource = cDD.dtCountiesOut
            cDD = Nothing

        Catch ex As Exception

            ' Puts the cursor back to the default before the error message is shown.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MessageBox.Show(ex.Message)

        End Try

    End Sub


    Private Sub cmdCancel_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        If fmDealTax IsNot Nothing Then

            fmDealTax.LoadCounties()

        End If

        Me.Close()

    End Sub

    Private Sub lvCounties_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCounties.DoubleClick

        ' A double-click with no selected row leaves the text boxes as they are.
        If lvCounties.Selected.Rows.Count <> 0 Then

            ' Cell 0 is the ID, which InitializeLayout hides but which can still be read here.
            ' Cell 1 is the name and cell 2 is the rate.
            txtCountiesID.Text = lvCounties.Selected.Rows(0).Cells(0).Text
            txtCounty.Text = lvCounties.Selected.Rows(0).Cells(1).Text
            txtTaxRate.Text = lvCounties.Selected.Rows(0).Cells(2).Text

        End If

    End Sub

    Private Sub lvCounties_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lvCounties.InitializeLayout

        ' Single selection, with a click selecting the whole row, makes Selected.Rows(0) in the
        ' double-click handler the row that was clicked.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True
        e.Layout.Bands(0).Columns(0).Hidden = True

    End Sub

    Private Sub cmdDelete_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        Dim ctl As Control
        Dim ctlPanel As Control
        Dim ctlIndiv As Control

        Dim resp As System.Windows.Forms.DialogResult

        ' An empty ID box means no row has been loaded, so Delete does nothing.
        If txtCountiesID.Text <> "" Then

            ' Only Yes goes ahead; No and Cancel both leave the data unchanged.
            resp = MessageBox.Show("Are you sure you want to Delete This County?", _
            "Delete County", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If resp = Windows.Forms.DialogResult.Yes Then

                Try

                    ' CLng throws if the box holds non-numeric text. The Catch then shows the Err
                    ' description and number, and nothing is deleted.
                    cCounties.CountyID = CLng(txtCountiesID.Text)
                    cCounties.DeleteDropCounties()

                    ' Goes two levels below the form. It clears text boxes inside panels that are
                    ' children of the form's controls, and text boxes that are direct children of
                    ' those controls. Types are matched by their exact full type name.
                    For Each ctl In Me.Controls

                        For Each ctlPanel In ctl.Controls

                            If ctlPanel.GetType.ToString = "System.Windows.Forms.Panel" Then

                                For Each ctlIndiv In ctlPanel.Controls

                                    Select Case ctlIndiv.GetType.ToString

                                        Case "System.Windows.Forms.TextBox"
                                            ctlIndiv.Text = ""

                                        Case "system.Windows.Forms.MaskedTextBox"
                                            ctlIndiv.Text = ""

                                    End Select

                                Next

                            Else

                                If ctlPanel.GetType.ToString = "System.Windows.Forms.TextBox" Then

                                    ctlPanel.Text = ""

                                End If

                            End If

                        Next

                    Next ctl

                    ' Resets before reloading, so a later insert does not reuse the ID of the
                    ' deleted county.
                    ResetCountiesObject()
                    LoadCounties()

                Catch

                    MessageBox.Show([Err].Description & " " & CStr([Err].Number))
                    [Err].Clear()

                End Try

            End If

        End If


    End Sub

    Private Sub cmdEdit_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        Dim ctl As Control
        Dim ctlPanel As Control
        Dim ctlIndiv As Control

        Try

            With cCounties

                ' The rate is stored as the text shown, after the formatting applied when the box
                ' loses focus.
                .CountyName = txtCounty.Text
                .CountyTaxRate = txtTaxRate.Text

            End With

            ' For example, after double-clicking the row with ID 7, Edit updates county 7. After
            ' Undo has cleared the boxes, Edit inserts a new county.
            If txtCountiesID.Text = "" Then

                cCounties.InsertDropCounties()

            Else

                cCounties.CountyID = CLng(txtCountiesID.Text)
                cCounties.UpdateDropCounties()

            End If

            For Each ctl In Me.Controls

                For Each ctlPanel In ctl.Controls

                    If ctlPanel.GetType.ToString = "System.Windows.Forms.Panel" Then

                        For Each ctlIndiv In ctlPanel.Controls

                            Select Case ctlIndiv.GetType.ToString

                                Case "System.Windows.Forms.TextBox"
                                    ctlIndiv.Text = ""

                                Case "system.Windows.Forms.MaskedTextBox"
                                    ctlIndiv.Text = ""

                            End Select

                        Next

                    Else

                        If ctlPanel.GetType.ToString = "System.Windows.Forms.TextBox" Then

                            ctlPanel.Text = ""

                        End If

                    End If

                Next

            Next ctl

            ResetCountiesObject()
            LoadCounties()
            ' Shown only when the save and the reload both complete without throwing.
            System.Windows.Forms.MessageBox.Show("Update Complete")

        Catch

            MessageBox.Show([Err].Description & " " & CStr([Err].Number))
            [Err].Clear()

        End Try

    End Sub

    ''' <summary>
    ''' Discards what was typed without touching stored data or reloading the grid; the next Edit
    ''' will insert.
    ''' </summary>
    Private Sub cmdUndo_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUndo.Click

        Dim ctl As Control
        Dim ctlPanel As Control
        Dim ctlIndiv As Control

        For Each ctl In Me.Controls

            For Each ctlPanel In ctl.Controls

                If ctlPanel.GetType.ToString = "System.Windows.Forms.Panel" Then

                    For Each ctlIndiv In ctlPanel.Controls

                        Select Case ctlIndiv.GetType.ToString

                            Case "System.Windows.Forms.TextBox"
                                ctlIndiv.Text = ""

                            Case "system.Windows.Forms.MaskedTextBox"
                                ctlIndiv.Text = ""

                        End Select

                    Next

                Else

                    If ctlPanel.GetType.ToString = "System.Windows.Forms.TextBox" Then

                        ctlPanel.Text = ""

                    End If

                End If

            Next

        Next ctl

        ResetCountiesObject()

    End Sub

    Private Sub txtTaxRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxRate.KeyPress

        ' Lets through digits, control keys such as Backspace, and '.'; every other key press is
        ' dropped.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False And e.KeyChar <> "." Then

            e.Handled = True

        End If

    End Sub

    Private Sub txtTaxRate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxRate.LostFocus

        ' Reformats the typed rate through FieldToPercent each time the box loses focus.
        txtTaxRate.Text = FieldToPercent(txtTaxRate.Text)

    End Sub

    ''' <summary>
    ''' Clears the three fields used by insert, update and delete.
    ''' </summary>
    Private Sub ResetCountiesObject()

        With cCounties

            .CountyID = 0
            .CountyName = ""
            .CountyTaxRate = ""

        End With

    End Sub

End Class
