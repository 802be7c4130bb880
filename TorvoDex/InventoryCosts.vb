' Defines an inventory-cost report on the ActiveReports engine. It loads its layout from an
' embedded .rpx resource and binds typed fields to the sections and controls that the layout
' creates. The constructor runs InitializeReport, and that method must load the layout before it
' reads any section or control. Besides the page header, the report has a group header and footer
' pair, with vehicle details in the Detail band.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.DataSources

Public Class InventoryCosts
    Inherits DataDynamics.ActiveReports.ActiveReport

    ' Declare report controls
    Public ds As XMLDataSource = Nothing
    ''' <summary>
    ''' Every control field is Nothing until InitializeReport binds it by index, so any later
    ''' handler relies on the constructor having run.
    ''' </summary>
    Private Label1 As Label = Nothing
    Private Label2 As Label = Nothing
    Private TextBox1 As TextBox = Nothing
    Private TextBox2 As TextBox = Nothing
    Private Label3 As Label = Nothing
    Private Label4 As Label = Nothing
    Private TextBox3 As TextBox = Nothing
    Private TextBox4 As TextBox = Nothing
    Private Label5 As Label = Nothing
    Private Label6 As Label = Nothing
    Private Label7 As Label = Nothing
    Private Label8 As Label = Nothing
    Private Label9 As Label = Nothing
    Private Label10 As Label = Nothing
    Private Label11 As Label = Nothing
    Private Label12 As Label = Nothing
    Private txtReportTitle As TextBox = Nothing
    Private txtMake As TextBox = Nothing
    Private txtStockNumber As TextBox = Nothing
    Private txtVehicleYear As TextBox = Nothing
    Private txtModel As TextBox = Nothing
    Private txtVinNumber As TextBox = Nothing
    Private txtTitleIn As TextBox = Nothing
    Private txtDateIn As TextBox = Nothing
    Private txtMileageIn As TextBox = Nothing
    Private txtAskingPrice As TextBox = Nothing
    Private TextBox As TextBox = Nothing
    Private Label13 As Label = Nothing
    ' Declare report sections

    Private WithEvents ReportHeader As ReportHeader = Nothing
    Private WithEvents PageHeader As PageHeader = Nothing
    ''' <summary>
    ''' GroupHeader1 and GroupFooter1 frame each group of detail rows. GroupFooter1 is fetched, but
    ''' none of its controls are bound to fields.
    ''' </summary>
    Private WithEvents GroupHeader1 As GroupHeader = Nothing
    Public WithEvents Detail As Detail = Nothing
    Private WithEvents GroupFooter1 As GroupFooter = Nothing
    Private WithEvents PageFooter As PageFooter = Nothing
    Private WithEvents ReportFooter As ReportFooter = Nothing

    ''' <summary>
    ''' The layout is loaded here at construction, so every instance is ready to run without a
    ''' separate setup call.
    ''' </summary>
    Public Sub New()
        InitializeReport()
    End Sub

    Public Sub InitializeReport()
        ' The resource is found through this class's assembly. Renaming the .rpx file or the root
        ' namespace changes the manifest name and breaks this load.
        LoadLayout(Me.GetType, "TorvoDex.InventoryCosts.rpx")

        ' Assign shortcut references to report controls
        ds = DataSource
        ' Assign shortcut references to report sections
        ReportHeader = Sections("ReportHeader")
        PageHeader = Sections("PageHeader")
        ' Group sections are looked up by name, the same way as the other bands. A section missing
        ' from the layout, or of a different band type, stops initialization here.
        GroupHeader1 = Sections("GroupHeader1")
        Detail = Sections("Detail")
        GroupFooter1 = Sections("GroupFooter1")
        PageFooter = Sections("PageFooter")
        ReportFooter = Sections("ReportFooter")
        ' Assign shortcut references to page header/footer band controls
        Label1 = PageHeader.Controls(0)
        ' The page header holds 17 controls, indices 0 to 16. Their order in the .rpx must match
        ' these indices, or the implicit casts fail or bind the wrong control.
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
        Label10 = PageHeader.Controls(13)
        Label11 = PageHeader.Controls(14)
        Label12 = PageHeader.Controls(15)
        ' txtReportTitle is the last page-header control. It sits at index 16 because the layout
        ' lists it after all the labels and text boxes.
        txtReportTitle = PageHeader.Controls(16)
        ' Assign shortcut references to grouped band controls
        txtMake = GroupHeader1.Controls(0)
        ' Assign shortcut references to Detail section controls
        txtStockNumber = Detail.Controls(0)
        ' Detail controls 0 to 7 show one vehicle per data row. The group header's txtMake is
        ' printed once at the start of each group, not on every row.
        txtVehicleYear = Detail.Controls(1)
        txtModel = Detail.Controls(2)
        txtVinNumber = Detail.Controls(3)
        txtTitleIn = Detail.Controls(4)
        txtDateIn = Detail.Controls(5)
        txtMileageIn = Detail.Controls(6)
        txtAskingPrice = Detail.Controls(7)
        ' TextBox and Label13 are the last two Detail controls, bound by position like the rest.
        TextBox = Detail.Controls(8)
        Label13 = Detail.Controls(9)
    End Sub

End Class
