''' <summary>
''' Produces a grouped report built from a layout resource, with code only binding fields to what
''' that layout creates. Construction calls InitializeReport, which loads the named layout, casts
''' its data source to an XML source, then finds sections by name and controls by index within the
''' page header, the group header and the detail section. Fields are Nothing before that call, and
''' the remaining headers and footers are held as sections without any controls picked out. The
''' group header's one control is kept in txtMake.
''' </summary>
Public Class SoldInventorybyModel
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The base constructor has to finish before InitializeReport can load a layout and query its
    ''' sections.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' WithEvents allows section event handlers in this class to use Handles clauses; each section
    ''' field is set only when InitializeReport runs.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    ''' <summary>
    ''' Detail and ds are public, giving callers access to the detail section and the data source
    ''' after construction.
    ''' </summary>
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' Receives the layout's DataSource as an XML source; another source type makes the cast throw,
    ''' and no source leaves this Nothing.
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
    ''' <summary>
    ''' Ties every field to an object made by the loaded layout, so field meaning rests on the
    ''' layout's section names and control order.
    ''' </summary>
    Public Sub InitializeReport()
        ' The resource is looked up through this type, so the layout must be embedded in the same
        ' assembly under exactly this name.
        Me.LoadLayout(Me.GetType, "TorvoDex.ActiveInventorybyModel.rpx")
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Each lookup uses the section name stored in the layout; a section renamed in the
        ' designer needs its string changed here too.
        Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
        ' The seventeen page header controls are bound by index 0 to 16; reordering them in the
        ' layout either raises a cast error or attaches a field to a different control with no
        ' error.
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
        ' Only the first control of the group header is bound.
        Me.txtMake = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.TextBox)
        ' The detail section supplies nine text boxes at indexes 0 to 8 and a label at index 9,
        ' bound positionally like the header.
        Me.txtStockNumber = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtVehicleYear = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtModel = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtVinNumber = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtTitleIn = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtDateIn = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.txtMileageIn = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.txtAskingPrice = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.TextBox = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.Label13 = CType(Me.Detail.Controls(9), DataDynamics.ActiveReports.Label)
    End Sub

#End Region

End Class
