' Builds an ActiveReports report whose design is not written in code but read at runtime from an
' embedded layout resource. The constructor runs the base constructor, then InitializeReport loads
' that layout and wires the class fields to what it created. Sections are looked up by name and
' their controls by position, so the fields only point at the right objects while the layout keeps
' the same section names and control order. The data source comes from the layout as well.
Imports DataDynamics.ActiveReports

Public Class ActiveInventory
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' InitializeReport runs after MyBase.New because LoadLayout fills in the sections and data
    ''' source of this report instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

    ''' <summary>
    ''' Holds the data source defined in the layout, set in InitializeReport, and stays Nothing
    ''' until then.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing

    ''' <summary>
    ''' The sections are declared WithEvents so their events can be handled with Handles clauses in
    ''' this class.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' These label and text box fields are only assigned in InitializeReport, taken by index from
    ''' the loaded layout's controls.
    ''' </summary>
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private txtReportTitle As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private txtStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtModel As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtROTotals As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVehicleCost As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTotalCost As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtWholesaleBook As DataDynamics.ActiveReports.TextBox = Nothing
    Public Sub InitializeReport()
        ' The layout is read as a manifest resource from the assembly of this type, so the string
        ' must match the embedded resource name exactly, root namespace included.
        Me.LoadLayout(Me.GetType, "TorvoDex.ActiveInventoryAgingRecon.rpx")
        ' With an implicit conversion, a layout data source that is not an XMLDataSource fails
        ' here at runtime with an InvalidCastException.
        ds = Me.DataSource
        ReportHeader = Me.Sections("ReportHeader")
        PageHeader = Me.Sections("PageHeader")
        Detail = Me.Sections("Detail")
        PageFooter = Me.Sections("PageFooter")
        ReportFooter = Me.Sections("ReportFooter")
        ' Indices 0 to 19 follow the control order stored in the page header layout, so reordering
        ' or inserting controls in the designer shifts every later field.
        Label1 = PageHeader.Controls(0)
        Label2 = PageHeader.Controls(1)
        TextBox1 = PageHeader.Controls(2)
        TextBox2 = PageHeader.Controls(3)
        Label3 = PageHeader.Controls(4)
        Label4 = PageHeader.Controls(5)
        TextBox3 = PageHeader.Controls(6)
        TextBox4 = PageHeader.Controls(7)
        Label5 = PageHeader.Controls(8)
        Label6 = PageHeader.Controls(9)
        Label7 = PageHeader.Controls(10)
        Label8 = PageHeader.Controls(11)
        Label9 = PageHeader.Controls(12)
        txtReportTitle = PageHeader.Controls(13)
        Label = PageHeader.Controls(14)
        TextBox5 = PageHeader.Controls(15)
        Label10 = PageHeader.Controls(16)
        Label11 = PageHeader.Controls(17)
        Label12 = PageHeader.Controls(18)
        Label14 = PageHeader.Controls(19)
        ' The nine detail controls, indices 0 to 8, are bound the same way by position, so their
        ' order in the layout must stay fixed.
        txtStockNumber = Detail.Controls(0)
        txtVehicleYear = Detail.Controls(1)
        txtModel = Detail.Controls(2)
        txtVinNumber = Detail.Controls(3)
        TextBox = Detail.Controls(4)
        txtROTotals = Detail.Controls(5)
        txtVehicleCost = Detail.Controls(6)
        txtTotalCost = Detail.Controls(7)
        txtWholesaleBook = Detail.Controls(8)
    End Sub

End Class
