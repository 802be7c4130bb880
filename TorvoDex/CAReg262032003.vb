''' <summary>
''' Builds a report from a second embedded .rpx layout, following the same construction steps as the
''' other report class in this project. The difference is that 36 Detail-section text boxes are
''' bound here instead of 24. Construction runs the base constructor and then InitializeReport.
''' InitializeReport loads the layout, reads the data source, looks up the five named sections and
''' then takes each text box by its position in the Detail controls. Each step depends on the layout
''' load succeeding, because nothing exists to look up before it.
''' </summary>
Public Class CAReg262032003
	Inherits DataDynamics.ActiveReports.ActiveReport 

#Region " ActiveReports Designer generated code "
Public Sub New()
	' Calling the base constructor first gives InitializeReport a ready report object to load the
	' layout into.
	MyBase.New()
	InitializeReport()
End Sub
Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader
Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
''' <summary>
''' Detail is public and declared WithEvents, so other code can handle its events or reach its
''' controls. The remaining sections are private.
''' </summary>
Public WithEvents Detail As DataDynamics.ActiveReports.Detail
Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter
''' <summary>
''' This field is filled from the DataSource property after the layout loads. It therefore reflects
''' the layout's own data source setting, and a source that is not an XMLDataSource fails the
''' implicit conversion.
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
Private txtField24 As DataDynamics.ActiveReports.TextBox 
Private txtField25 As DataDynamics.ActiveReports.TextBox 
Private txtField26 As DataDynamics.ActiveReports.TextBox 
Private txtField27 As DataDynamics.ActiveReports.TextBox 
Private txtField28 As DataDynamics.ActiveReports.TextBox 
Private txtField29 As DataDynamics.ActiveReports.TextBox 
Private txtField30 As DataDynamics.ActiveReports.TextBox 
Private txtField31 As DataDynamics.ActiveReports.TextBox 
Private txtField32 As DataDynamics.ActiveReports.TextBox 
Private txtField33 As DataDynamics.ActiveReports.TextBox 
Private txtField34 As DataDynamics.ActiveReports.TextBox 
Private txtField35 As DataDynamics.ActiveReports.TextBox 
Public Sub InitializeReport()
  ' The resource name must match the embedded .rpx name exactly, including spaces and the hyphen.
  ' It is resolved against the assembly of this type, and a mismatch makes loading fail at
  ' construction.
  Me.LoadLayout(Me.GetType, "TorvoDex.CA Reg 262 03-2003.rpx") 
Me.ds = Me.DataSource
' These lookups use the section names stored in the layout, so they break if a section is renamed
' in the designer.
Me.ReportHeader = Me.Sections("ReportHeader")
Me.PageHeader = Me.Sections("PageHeader")
Me.Detail = Me.Sections("Detail")
Me.PageFooter = Me.Sections("PageFooter")
Me.ReportFooter = Me.Sections("ReportFooter")
' Each field takes the control at a fixed index. Inserting or deleting a control in the layout
' shifts every later index, for example making the field for index 10 point at what used to be
' index 11.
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
Me.txtField23 = Me.Detail.Controls.Item(23)
Me.txtField24 = Me.Detail.Controls.Item(24)
Me.txtField25 = Me.Detail.Controls.Item(25)
Me.txtField26 = Me.Detail.Controls.Item(26)
Me.txtField27 = Me.Detail.Controls.Item(27)
Me.txtField28 = Me.Detail.Controls.Item(28)
Me.txtField29 = Me.Detail.Controls.Item(29)
Me.txtField30 = Me.Detail.Controls.Item(30)
Me.txtField31 = Me.Detail.Controls.Item(31)
Me.txtField32 = Me.Detail.Controls.Item(32)
Me.txtField33 = Me.Detail.Controls.Item(33)
Me.txtField34 = Me.Detail.Controls.Item(34)
' With 35 as the last index, the layout must supply at least 36 Detail controls, each a TextBox.
' Otherwise Item or the conversion fails and construction stops.
Me.txtField35 = Me.Detail.Controls.Item(35)
End Sub

#End Region 

End Class
