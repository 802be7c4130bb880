''' <summary>
''' Defines a report whose layout comes from an embedded layout resource rather than from code. The
''' constructor runs InitializeReport, which loads that layout and then binds the fields below to
''' the data source, sections and controls the layout created. Every field is looked up by section
''' name or by control position, so each one stays Nothing until InitializeReport has run. Seventeen
''' page header controls, one group header text box and ten detail controls are bound this way.
''' </summary>
Public Class SoldInventoryROS
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The base constructor must run first, so the ActiveReport machinery exists before
    ''' InitializeReport loads a layout into it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the ActiveReports Designer.
        InitializeReport()
        'Add any initialization after the InitializeReport() call
    End Sub

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' The section fields are WithEvents, so any handler declared with a Handles clause on them is
    ''' attached when InitializeReport assigns the section. A later reassignment moves those
    ''' handlers to the new object.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    ''' <summary>
    ''' Detail is Public, so code outside the class can reach the detail band once the report has
    ''' been constructed.
    ''' </summary>
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' After initialization, ds refers to the report's own DataSource, already cast to
    ''' XMLDataSource, so callers can work with the XML source without casting it themselves.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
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
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private txtReportTitle As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtMake As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtStockNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVehicleYear As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtModel As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVinNumber As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTitleIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDateIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtMileageIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtAskingPrice As DataDynamics.ActiveReports.TextBox = Nothing
    Private TextBox As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing

    'This method is required by the ActiveReports Designer
    'Do not modify it using the code editor
    Public Sub InitializeReport()
        ' LoadLayout has to come first because it fills Sections, each section's Controls
        ' collection and DataSource from the named resource. The resource is resolved through this
        ' type's assembly, and every following line reads objects that this call created.
        Me.LoadLayout(Me.GetType, "TorvoDex.ActiveInventory.rpx")
        ' If the layout defines a data source of another type, CType throws InvalidCastException
        ' here. If the layout defines no data source, ds is left as Nothing.
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Sections are fetched by name, so these strings must match the section names stored in
        ' the layout resource exactly.
        Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
        ' Page header controls are bound by position, indices 0 through 16. If the layout's
        ' control order changes, a field can end up holding a different control. If a Label and a
        ' TextBox trade places, CType throws InvalidCastException instead.
        Me.Label1 = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.TextBox1 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.TextBox2 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.Label3 = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.Label)
        Me.TextBox3 = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.TextBox4 = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.Label5 = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label6 = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
        Me.Label12 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
        Me.txtReportTitle = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.TextBox)
        ' The group header contributes only its first control, index 0.
        Me.txtMake = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.TextBox)
        ' The detail band is bound by position in the same way, indices 0 through 9.
        Me.txtStockNumber = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtVehicleYear = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtModel = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtVinNumber = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtTitleIn = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtDateIn = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.txtMileageIn = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.txtAskingPrice = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        ' Index 9 is the one Label in the detail band, while indices 0 to 8 are TextBoxes. Moving
        ' it in the layout makes one of these casts fail.
        Me.Label13 = CType(Me.Detail.Controls(9), DataDynamics.ActiveReports.Label)
    End Sub
#End Region

End Class
