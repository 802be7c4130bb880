' Shows all warranty plans in a grid and edits one plan at a time through the shared business
' object in cWPlans. Loading copies each row of a fresh object's DataOut into a display table and
' turns stored codes into Yes/No and Full/Limited text. Double-clicking a row stores its ID in
' lPlanID, selects that plan into cWPlans and copies its properties to the controls. Saving copies
' the controls back and inserts when lPlanID is 0, otherwise updates. Save, delete and clear reset
' the form and zero lPlanID, and save and delete then reload the grid.
Option Explicit On

Public Class frmWarrantPlans
    ''' <summary>
    ''' Holds the plan being edited; ResetForm, MoveFormToWarranty and the double-click handler all
    ''' write to this one instance.
    ''' </summary>
    Dim cWPlans As New CalvaLia.csListWarrantyPlans
    ''' <summary>
    ''' ID of the plan loaded by double-click; 0 means none, so Save inserts and Delete refuses.
    ''' </summary>
    Dim lPlanID As Long = 0

    'forms controls
    Private Sub cmdCancel_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdSave_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Call SaveWarrantyPlans()
    End Sub

    Private Sub frmWarrantPlans_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadAllPlans()

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Call ResetForm()
    End Sub

    ' Sub & Functions
    Private Sub SaveWarrantyPlans()
        Try
            If cWPlans Is Nothing Then cWPlans = New CalvaLia.csListWarrantyPlans

            Call MoveFormToWarranty()
            ' With an ID, it is assigned before updating so the update targets the double-clicked
            ' plan.
            If lPlanID = 0 Then
                cWPlans.InsertListWarrantyPlans()
            Else
                cWPlans.WarrantyPlanID = lPlanID
                cWPlans.UpdateListWarrantyPlans()
            End If
            ' Resetting zeroes lPlanID, so a second Save straight after this one inserts rather
            ' than updating the same plan.
            Call ResetForm()
            Call LoadAllPlans()
            MessageBox.Show("Warranty Plans has been updated.")


        Catch
            ' Uses the legacy Err object and shows its description, its number and the form name.
            MessageBox.Show(Err.Description & " " & Err.Number & " " & Me.Name.ToString)
            Err.Clear()

        End Try
    End Sub

    Private Sub LoadAllPlans()
        ' A separate instance runs the list query, so it goes through an object other than
        ' cWPlans.
        Dim cLoadPlans As New CalvaLia.csListWarrantyPlans
        Dim dtLoadPlans As New DataTable("WPlans")
        Dim dr As DataRow = Nothing
        Dim dr1 As DataRow = Nothing
        Dim iCount As Integer = 0


        ' Add Field For grid
        cLoadPlans.SelectALLListWarrantyPlans()

        ' PlanID must stay the first column, because InitializeLayout hides column 0 and the
        ' double-click handler reads cell 0 as the ID.
        dtLoadPlans.Columns.Add("PlanID")
        dtLoadPlans.Columns.Add("Service Contract")
        dtLoadPlans.Columns.Add("Service Plan")
        dtLoadPlans.Columns.Add("Warranty Type")


        ' Walks DataOut by index; an empty result leaves the grid with headers only.
        While iCount < cLoadPlans.DataOut.Rows.Count
            dr = cLoadPlans.DataOut.Rows(iCount)
            dr1 = dtLoadPlans.NewRow
            dr1(0) = dr(0)    'ID
            ' Service is stored as text, so any value other than "Checked", including "UnChecked",
            ' shows No.
            If dr("WarrantyPlanService").ToString = "Checked" Then
                dr1(1) = "Yes"
            Else
                dr1(1) = "No"

            End If
            ' BuyerGuide and Options hold option-set indexes: BuyerGuide 1 shows Yes, while
            ' Options 0 shows Full and any other index shows Limited.
            If dr("WarrantyPlanBuyerGuide") = 1 Then
                dr1(2) = "Yes"
            Else
                dr1(2) = "No"

            End If

            If dr("WarrantyPlanOptions") = 0 Then
                dr1(3) = "Full"
            Else
                dr1(3) = "Limited"
            End If

            dtLoadPlans.Rows.Add(dr1)

            iCount += 1
        End While

        Me.ugWarrantyPlans.DataSource = dtLoadPlans
        cLoadPlans = Nothing
    End Sub

    Private Sub ResetForm()

        Dim wPlan As CalvaLia.csListWarrantyPlans

        ' Zeroing the ID makes the next Save an insert.
        lPlanID = 0
        wPlan = cWPlans
        wPlan.WarrantyPlanBuyerGuide = 0
        wPlan.WarrantyPlanService = "Checked"
        wPlan.WarrantyPlanOptions = 0
        wPlan.WarrantyPlanLabor = 0
        wPlan.WarrantyPlanParts = 0
        wPlan.WarrantyPlanSystems = ""
        wPlan.WarrantyPlanDuration = ""

        ' Only the local reference is released; cWPlans still points to the same object.
        wPlan = Nothing

        Me.osWarrantyBuyerGuide1.CheckedIndex = 0
        Me.chkWarrantyService1.CheckState = CheckState.Unchecked
        Me.osWarrantyOptions1.CheckedIndex = 0
        Me.txtWarrantyLabor1.Value = 0
        Me.txtWarrantyParts1.Value = 0
        Me.txtWarrantySysCovered1.Text = ""
        Me.txtWarrantyDuration1.Text = ""

    End Sub

    Private Sub MoveWarrantyToForm()

        Dim wPlan As CalvaLia.csListWarrantyPlans

        wPlan = cWPlans

        ' Stored codes are used directly as option-set indexes, so they must fall within each
        ' control's range.
        osWarrantyBuyerGuide1.CheckedIndex = CInt(wPlan.WarrantyPlanBuyerGuide)
        If wPlan.WarrantyPlanService.ToString = "Checked" Then
            Me.chkWarrantyService1.CheckState = CheckState.Checked
        Else
            Me.chkWarrantyService1.CheckState = CheckState.Unchecked
        End If
        osWarrantyOptions1.CheckedIndex = CInt(wPlan.WarrantyPlanOptions)
        Me.txtWarrantyLabor1.Value = CDec(wPlan.WarrantyPlanLabor)
        Me.txtWarrantyParts1.Value = CDec(wPlan.WarrantyPlanParts)
        Me.txtWarrantySysCovered1.Text = wPlan.WarrantyPlanSystems
        Me.txtWarrantyDuration1.Text = wPlan.WarrantyPlanDuration

        wPlan = Nothing


    End Sub

    Private Sub MoveFormToWarranty()

        Dim wPlan As CalvaLia.csListWarrantyPlans

        wPlan = cWPlans

        ' Mirror of MoveWarrantyToForm: option-set indexes and the checkbox state are stored as
        ' the codes LoadAllPlans translates.
        wPlan.WarrantyPlanBuyerGuide = Me.osWarrantyBuyerGuide1.CheckedIndex
        If chkWarrantyService1.CheckState = CheckState.Checked Then
            wPlan.WarrantyPlanService = "Checked"
        Else
            wPlan.WarrantyPlanService = "UnChecked"
        End If

        wPlan.WarrantyPlanOptions = Me.osWarrantyOptions1.CheckedIndex
        ' Editor values are converted to Double for the object's labor and parts properties.
        wPlan.WarrantyPlanLabor = CDbl(Me.txtWarrantyLabor1.Value)
        wPlan.WarrantyPlanParts = CDbl(Me.txtWarrantyParts1.Value)
        wPlan.WarrantyPlanSystems = Me.txtWarrantySysCovered1.Text
        wPlan.WarrantyPlanDuration = Me.txtWarrantyDuration1.Text

        wPlan = Nothing


    End Sub


    ' Getting Warranty Plan from ugWarrantyPlans
    Private Sub ugWarrantyPlans_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugWarrantyPlans.DoubleClick

        ' The empty branch ignores a double-click when no row is selected.
        If ugWarrantyPlans.Selected.Rows.Count = 0 Then
        Else
            ' Cell 0 is the hidden PlanID column; its text is converted to Long before the Try
            ' block.
            lPlanID = CLng(ugWarrantyPlans.Selected.Rows(0).Cells(0).Text)
            Try

                cWPlans.WarrantyPlanID = lPlanID
                cWPlans.SelectListWarrantyPlans()
                MoveWarrantyToForm()

            Catch
                ' Restores the default cursor before showing the error.
                Windows.Forms.Cursor.Current = Cursors.Default
                MessageBox.Show(Err.Description & " Load Contact Information")
                Err.Clear()

            End Try
        End If
    End Sub

    Private Sub ugWarrantyPlans_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugWarrantyPlans.InitializeLayout
        '---------------------------------------------------------------------
        ' Control grid. use single row and hide primary key column from user
        '---------------------------------------------------------------------
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        ' Row-click selection combined with single selection means Selected.Rows(0) is the only
        ' selected row.
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitColumns = True

        '------------------------------------------------
        ' Using a SQL For PK So it's not in Bands(0)
        ' skip this if PK is retrievered With a Stored
        ' Procedure
        '------------------------------------------------
        e.Layout.Bands(0).Columns(0).Hidden = True

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim ResultDel As DialogResult

        ' lPlanID is the gate, but the delete itself uses the WarrantyPlanID already set in
        ' cWPlans by the double-click.
        If lPlanID <> 0 Then
            ResultDel = MessageBox.Show("Are you sure you want to Delete This Warranty Plan?", "Delete Warranty Plan", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            ' Only Yes deletes; No and Cancel leave the plan and the form unchanged.
            If ResultDel = DialogResult.Yes Then
                cWPlans.DeleteListWarrantyPlans()
                Call ResetForm()
                Call LoadAllPlans()
                MessageBox.Show("Warranty Plan Deleted")
            End If
        Else
            MessageBox.Show("To delete a Warranty Plan must first select them by Double Clicking on them in the List and then Click Delete.")
        End If
    End Sub
End Class
