''' <summary>
''' Builds a report whose layout is loaded from an embedded .rpx resource when the object is
''' constructed. Its sections and the 24 text boxes in the Detail section are then bound to fields
''' so that code can reach them by name. The constructor calls InitializeReport, and
''' InitializeReport loads the layout before anything else, because every later lookup reads
''' sections and controls that the layout creates. The text boxes are picked by position, so their
''' order in the layout decides which field holds which box.
''' </summary>
Public Class CADMVTradeform
	Inherits DataDynamics.ActiveReports.ActiveReport 

#Region " ActiveReports Designer generated code "
Public Sub New()
	' The base constructor must run first so that LoadLayout has an initialized report to fill in
	' InitializeReport.
	MyBase.New()
	InitializeReport()
End Sub
Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader
Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
''' <summary>
''' Detail is the only public section field, so code outside the class can reach the detail band and
''' its events. The other sections stay private.
''' </summary>
Public WithEvents Detail As DataDynamics.ActiveReports.Detail
Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter
''' <summary>
''' This field holds whatever data source the loaded layout sets. An implicit conversion assigns it,
''' so a source of another type raises an invalid cast error, and a missing source leaves it
''' Nothing.
''' </summary>
Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource 
Private txtField0 As DataDynamics.ActiveReports.TextBox 
Private txtField1 As DataDynamics.ActiveReports.TextBox 
Private txtField2 As DataDynamics.ActiveReports.TextBox 
Private txtField3 As DataDynamics.ActiveReports.TextBox 
Private txtField4 As DataDynamics.ActiveReports.TextBox 
Private txtField5 As DataDynamics.ActiveReports.TextBox 
Private txtField6 As DataDynamics.ActiveReports.TextBox 
Private txtField7 As DataDynamics.ActiveReports.TextBox 
Private txtField8 As DataDynamics.ActiveReports.TextBox 
Private txtField9 As DataDynamics.ActiveReports.TextBox 
Private txtField10 As DataDynamics.ActiveReports.TextBox 
Private txtField11 As DataDynamics.ActiveReports.TextBox 
Private txtField12 As DataDynamics.ActiveReports.TextBox 
Private txtField13 As DataDynamics.ActiveReports.TextBox 
Private txtField14 As DataDynamics.ActiveReports.TextBox 
Private txtField15 As DataDynamics.ActiveReports.TextBox 
Private txtField16 As DataDynamics.ActiveReports.TextBox 
Private txtField17 As DataDynamics.ActiveReports.TextBox 
Private txtField18 As DataDynamics.ActiveReports.TextBox 
Private txtField19 As DataDynamics.ActiveReports.TextBox 
Private txtField20 As DataDynamics.ActiveReports.TextBox 
Private txtField21 As DataDynamics.ActiveReports.TextBox 
Private txtField22 As DataDynamics.ActiveReports.TextBox 
Private txtField23 As DataDynamics.ActiveReports.TextBox 
Public Sub InitializeReport()
  ' Me.GetType ties the resource lookup to this type's assembly. The string must match the
  ' embedded resource name exactly, spaces included, or loading fails.
  Me.LoadLayout(Me.GetType, "TorvoDex.CA DMV Trade form.rpx") 
Me.ds = Me.DataSource
' Sections are found by name, so renaming a section in the layout breaks these lookups.
Me.ReportHeader = Me.Sections("ReportHeader")
Me.PageHeader = Me.Sections("PageHeader")
Me.Detail = Me.Sections("Detail")
Me.PageFooter = Me.Sections("PageFooter")
Me.ReportFooter = Me.Sections("ReportFooter")
' Binding is by index. Reordering controls in the layout silently moves each field to a different
' box, and a non-TextBox control at an index fails the conversion.
Me.txtField0 = Me.Detail.Controls.Item(0)
Me.txtField1 = Me.Detail.Controls.Item(1)
Me.txtField2 = Me.Detail.Controls.Item(2)
Me.txtField3 = Me.Detail.Controls.Item(3)
Me.txtField4 = Me.Detail.Controls.Item(4)
Me.txtField5 = Me.Detail.Controls.Item(5)
Me.txtField6 = Me.Detail.Controls.Item(6)
Me.txtField7 = Me.Detail.Controls.Item(7)
Me.txtField8 = Me.Detail.Controls.Item(8)
Me.txtField9 = Me.Detail.Controls.Item(9)
Me.txtField10 = Me.Detail.Controls.Item(10)
Me.txtField11 = Me.Detail.Controls.Item(11)
Me.txtField12 = Me.Detail.Controls.Item(12)
Me.txtField13 = Me.Detail.Controls.Item(13)
Me.txtField14 = Me.Detail.Controls.Item(14)
Me.txtField15 = Me.Detail.Controls.Item(15)
Me.txtField16 = Me.Detail.Controls.Item(16)
Me.txtField17 = Me.Detail.Controls.Item(17)
Me.txtField18 = Me.Detail.Controls.Item(18)
Me.txtField19 = Me.Detail.Controls.Item(19)
Me.txtField20 = Me.Detail.Controls.Item(20)
Me.txtField21 = Me.Detail.Controls.Item(21)
Me.txtField22 = Me.Detail.Controls.Item(22)
' Index 23 is the highest used, so the Detail section needs at least 24 controls, or Item fails
' here. Any controls beyond that stay unbound.
Me.txtField23 = Me.Detail.Controls.Item(23)
End Sub

#End Region 

End Class
