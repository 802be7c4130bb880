' Builds a report whose layout, data source and sections come from an embedded .rpx layout
' resource, loaded when the object is constructed. It then keeps typed references to the five
' sections and to each control of the Detail section. The constructor calls InitializeReport,
' which must load the layout before anything else, because the data source, the sections and the
' controls exist only after the layout is read. Each control field is filled by position alone:
' the number at the end of a field's name equals its index in Detail.Controls, so this class and
' the layout file must keep the same control order and the same control types.
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' Rendering, paging and data iteration come from the ActiveReport base class. This class adds no
''' per-record logic and only wires up fields after the layout loads. Each field below starts as
''' Nothing and stays Nothing until InitializeReport has run, and the constructor runs it for any
''' instance built through New.
''' </summary>
Public Class mary
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The section fields are WithEvents, so any method in this class declared with a Handles
    ''' clause on one of them is attached when InitializeReport assigns the field. The header and
    ''' footer fields are private, so only code inside this class reaches them through these fields.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    ''' <summary>
    ''' Detail is the only section exposed publicly, so outside code can reach its controls or
    ''' events directly. Its Controls collection also supplies every control field below, so it must
    ''' be set before any of them.
    ''' </summary>
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' Holds the report's DataSource already cast to the XML data source type, so code outside the
    ''' class can work with the XML source without casting DataSource itself.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.XMLDataSource = Nothing
    ''' <summary>
    ''' From here on, each txtField and lblLabel field mirrors one slot of Detail.Controls, with the
    ''' trailing number as the slot index: txtField0 is slot 0 and lblLabel6 is slot 6. TextBox is
    ''' the control type that can carry a data field binding, while Label shows fixed caption text.
    ''' Which text boxes are actually bound is set in the layout file, not here.
    ''' </summary>
    Private txtField0 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField5 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Slots 6 through 9 are four consecutive labels, right after the six text boxes in slots 0
    ''' through 5. If a field's declared type here changes without the layout's control at that slot
    ''' changing too, the matching CType in InitializeReport throws.
    ''' </summary>
    Private lblLabel6 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel7 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel8 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel9 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField10 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel11 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel12 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField13 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel14 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel15 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField16 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Slots 17 through 25 form a run of nine labels with no text box between them. Inserting a
    ''' control into the layout anywhere in this run shifts every later slot by one.
    ''' </summary>
    Private lblLabel17 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel18 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel19 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel20 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel21 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel22 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel23 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel24 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel25 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField26 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel27 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel28 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' Slots 29 through 32 are four text boxes in a row. They are followed by a label at 33 and
    ''' then a mix of single text boxes and labels through 39.
    ''' </summary>
    Private txtField29 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField30 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField31 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField32 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel33 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField34 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel35 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField36 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel37 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel38 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel39 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' Slots 40 through 42 are another run of three text boxes. From 43 to 63, labels and text
    ''' boxes come in short groups of one to four.
    ''' </summary>
    Private txtField40 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField41 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField42 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel43 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel44 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField45 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField46 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel47 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel48 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel49 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel50 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField51 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField52 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel53 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel54 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField55 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel56 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel57 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel58 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField59 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField60 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel61 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel62 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField63 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Slots 64 through 101 are the longest run among these slots: thirty-eight labels in a row,
    ''' since 101 minus 64 plus 1 is 38. A layout that adds or drops a label inside this run moves
    ''' the control meant for txtField102 off its slot.
    ''' </summary>
    Private lblLabel64 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel65 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel66 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel67 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel68 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel69 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel70 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel71 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel72 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel73 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel74 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel75 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel76 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel77 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel78 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel79 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel80 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel81 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel82 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel83 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel84 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel85 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel86 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel87 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel88 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel89 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel90 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel91 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel92 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel93 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel94 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel95 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel96 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel97 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel98 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel99 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel100 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel101 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' Slot 102 is the first text box after that run. From here to 126, text boxes appear singly or
    ''' in pairs, separated by one or two labels.
    ''' </summary>
    Private txtField102 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel103 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel104 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField105 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel106 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField107 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel108 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel109 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField110 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel111 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel112 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField113 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel114 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField115 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel116 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField117 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel118 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel119 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField120 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel121 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField122 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel123 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel124 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField125 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField126 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Slots 127 through 132 are six labels in a row. After them, single text boxes separated by
    ''' one or two labels resume up to 150.
    ''' </summary>
    Private lblLabel127 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel128 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel129 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel130 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel131 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel132 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField133 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel134 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField135 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel136 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel137 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField138 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel139 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField140 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel141 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel142 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField143 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel144 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField145 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel146 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel147 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField148 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel149 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField150 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Slots 151 through 155 are five labels. They are followed by three text boxes at 156 through
    ''' 158 and two labels at 159 and 160.
    ''' </summary>
    Private lblLabel151 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel152 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel153 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel154 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel155 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField156 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField157 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField158 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel159 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel160 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' Slots 161 through 170 are ten text boxes in a row, the longest text box run among these
    ''' slots. One label at 171 separates them from four more text boxes at 172 through 175.
    ''' </summary>
    Private txtField161 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField162 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField163 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField164 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField165 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField166 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField167 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField168 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField169 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField170 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel171 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField172 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField173 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField174 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtField175 As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' Slots 176 through 208 are thirty-three consecutive labels, the second long run that holds
    ''' only labels.
    ''' </summary>
    Private lblLabel176 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel177 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel178 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel179 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel180 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel181 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel182 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel183 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel184 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel185 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel186 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel187 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel188 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel189 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel190 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel191 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel192 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel193 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel194 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel195 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel196 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel197 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel198 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel199 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel200 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel201 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel202 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel203 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel204 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel205 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel206 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel207 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel208 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' From slot 209 the layout repeats a text box followed by two labels, four times over slots
    ''' 209 to 220. It then ends with a text box, a label and a text box at 221 to 223.
    ''' </summary>
    Private txtField209 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel210 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel211 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField212 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel213 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel214 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField215 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel216 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel217 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField218 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel219 As DataDynamics.ActiveReports.Label = Nothing
    Private lblLabel220 As DataDynamics.ActiveReports.Label = Nothing
    Private txtField221 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblLabel222 As DataDynamics.ActiveReports.Label = Nothing
    ''' <summary>
    ''' txtField223 is the last field and matches slot 223, so the Detail section must hold at least
    ''' 224 controls. With fewer, the highest index lookups fail. Any extra controls after slot 223
    ''' get no field.
    ''' </summary>
    Private txtField223 As DataDynamics.ActiveReports.TextBox = Nothing

    ''' <summary>
    ''' Each instance is fully wired by the time New returns, so callers can use Detail and ds right
    ''' after construction without calling InitializeReport themselves.
    ''' </summary>
    Public Sub New()
        ' The base report is constructed first, so InitializeReport loads its layout into an
        ' object that already exists.
        MyBase.New()
        ' Any exception from a resource that cannot be found, a changed control order or a type
        ' mismatch surfaces here and stops construction. A layout that no longer matches this
        ' class therefore shows up as soon as the report is created.
        InitializeReport()
    End Sub

    ''' <summary>
    ''' Works in three phases that must stay in this order: load the layout, take the data source
    ''' and sections by name, then take the Detail controls by index. Because the method is Public,
    ''' it can also be called after construction, which runs all three phases again and reassigns
    ''' every field.
    ''' </summary>
    Public Sub InitializeReport()
        ' LoadLayout reads the layout from a resource in the assembly that contains the given
        ' type, under the exact name in the string. Embedded resource names carry the project's
        ' root namespace as a prefix, so renaming the .rpx file or the namespace requires this
        ' string to change to match. Every later step reads objects that this call creates.
        Me.LoadLayout(Me.GetType(), "TorvoDex.test.rpx")
        ' CType on a DataSource of Nothing leaves ds as Nothing. A data source of any type other
        ' than XMLDataSource throws InvalidCastException here.
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource)
        ' Sections are looked up by name, so the layout's section names must match these five
        ' strings exactly. Each CType then checks that the section found is of the expected kind
        ' and throws if it is of another kind.
        Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        ' This assignment has to come before the control lookups below, because they all go
        ' through Me.Detail. If it stayed Nothing, the first Controls access would throw
        ' NullReferenceException.
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
        ' Controls are taken by position rather than by name, so correctness rests entirely on the
        ' layout's control order. For example, the layout's first six Detail controls must be text
        ' boxes, since slots 0 through 5 are cast to TextBox. If a label were moved to slot 0,
        ' this first cast would throw InvalidCastException and construction would stop.
        Me.txtField0 = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtField1 = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtField2 = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtField3 = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtField4 = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtField5 = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        ' The first labels start at slot 6. Each CType to Label throws InvalidCastException if the
        ' control at that slot is a TextBox, so the layout order and the field types declared
        ' above must change together.
        Me.lblLabel6 = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.Label)
        Me.lblLabel7 = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.Label)
        Me.lblLabel8 = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.Label)
        Me.lblLabel9 = CType(Me.Detail.Controls(9), DataDynamics.ActiveReports.Label)
        ' A single text box at slot 10 sits between labels. The same pattern of one text box
        ' followed by two labels repeats at 13 and 16.
        Me.txtField10 = CType(Me.Detail.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel11 = CType(Me.Detail.Controls(11), DataDynamics.ActiveReports.Label)
        Me.lblLabel12 = CType(Me.Detail.Controls(12), DataDynamics.ActiveReports.Label)
        Me.txtField13 = CType(Me.Detail.Controls(13), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel14 = CType(Me.Detail.Controls(14), DataDynamics.ActiveReports.Label)
        Me.lblLabel15 = CType(Me.Detail.Controls(15), DataDynamics.ActiveReports.Label)
        Me.txtField16 = CType(Me.Detail.Controls(16), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel17 = CType(Me.Detail.Controls(17), DataDynamics.ActiveReports.Label)
        Me.lblLabel18 = CType(Me.Detail.Controls(18), DataDynamics.ActiveReports.Label)
        Me.lblLabel19 = CType(Me.Detail.Controls(19), DataDynamics.ActiveReports.Label)
        Me.lblLabel20 = CType(Me.Detail.Controls(20), DataDynamics.ActiveReports.Label)
        Me.lblLabel21 = CType(Me.Detail.Controls(21), DataDynamics.ActiveReports.Label)
        Me.lblLabel22 = CType(Me.Detail.Controls(22), DataDynamics.ActiveReports.Label)
        Me.lblLabel23 = CType(Me.Detail.Controls(23), DataDynamics.ActiveReports.Label)
        Me.lblLabel24 = CType(Me.Detail.Controls(24), DataDynamics.ActiveReports.Label)
        Me.lblLabel25 = CType(Me.Detail.Controls(25), DataDynamics.ActiveReports.Label)
        ' Slot 26 is the only text box between the nine-label run ending at 25 and the labels at
        ' 27 and 28.
        Me.txtField26 = CType(Me.Detail.Controls(26), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel27 = CType(Me.Detail.Controls(27), DataDynamics.ActiveReports.Label)
        Me.lblLabel28 = CType(Me.Detail.Controls(28), DataDynamics.ActiveReports.Label)
        Me.txtField29 = CType(Me.Detail.Controls(29), DataDynamics.ActiveReports.TextBox)
        Me.txtField30 = CType(Me.Detail.Controls(30), DataDynamics.ActiveReports.TextBox)
        Me.txtField31 = CType(Me.Detail.Controls(31), DataDynamics.ActiveReports.TextBox)
        Me.txtField32 = CType(Me.Detail.Controls(32), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel33 = CType(Me.Detail.Controls(33), DataDynamics.ActiveReports.Label)
        Me.txtField34 = CType(Me.Detail.Controls(34), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel35 = CType(Me.Detail.Controls(35), DataDynamics.ActiveReports.Label)
        Me.txtField36 = CType(Me.Detail.Controls(36), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel37 = CType(Me.Detail.Controls(37), DataDynamics.ActiveReports.Label)
        Me.lblLabel38 = CType(Me.Detail.Controls(38), DataDynamics.ActiveReports.Label)
        Me.lblLabel39 = CType(Me.Detail.Controls(39), DataDynamics.ActiveReports.Label)
        Me.txtField40 = CType(Me.Detail.Controls(40), DataDynamics.ActiveReports.TextBox)
        Me.txtField41 = CType(Me.Detail.Controls(41), DataDynamics.ActiveReports.TextBox)
        Me.txtField42 = CType(Me.Detail.Controls(42), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel43 = CType(Me.Detail.Controls(43), DataDynamics.ActiveReports.Label)
        Me.lblLabel44 = CType(Me.Detail.Controls(44), DataDynamics.ActiveReports.Label)
        Me.txtField45 = CType(Me.Detail.Controls(45), DataDynamics.ActiveReports.TextBox)
        Me.txtField46 = CType(Me.Detail.Controls(46), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel47 = CType(Me.Detail.Controls(47), DataDynamics.ActiveReports.Label)
        Me.lblLabel48 = CType(Me.Detail.Controls(48), DataDynamics.ActiveReports.Label)
        Me.lblLabel49 = CType(Me.Detail.Controls(49), DataDynamics.ActiveReports.Label)
        Me.lblLabel50 = CType(Me.Detail.Controls(50), DataDynamics.ActiveReports.Label)
        Me.txtField51 = CType(Me.Detail.Controls(51), DataDynamics.ActiveReports.TextBox)
        Me.txtField52 = CType(Me.Detail.Controls(52), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel53 = CType(Me.Detail.Controls(53), DataDynamics.ActiveReports.Label)
        Me.lblLabel54 = CType(Me.Detail.Controls(54), DataDynamics.ActiveReports.Label)
        Me.txtField55 = CType(Me.Detail.Controls(55), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel56 = CType(Me.Detail.Controls(56), DataDynamics.ActiveReports.Label)
        Me.lblLabel57 = CType(Me.Detail.Controls(57), DataDynamics.ActiveReports.Label)
        Me.lblLabel58 = CType(Me.Detail.Controls(58), DataDynamics.ActiveReports.Label)
        Me.txtField59 = CType(Me.Detail.Controls(59), DataDynamics.ActiveReports.TextBox)
        Me.txtField60 = CType(Me.Detail.Controls(60), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel61 = CType(Me.Detail.Controls(61), DataDynamics.ActiveReports.Label)
        Me.lblLabel62 = CType(Me.Detail.Controls(62), DataDynamics.ActiveReports.Label)
        ' Slot 63 is the last text box before the long label run, and every slot from 64 to 101
        ' below is cast to Label.
        Me.txtField63 = CType(Me.Detail.Controls(63), DataDynamics.ActiveReports.TextBox)
        ' These thirty-eight casts all expect Label. If the layout turned one of them into a text
        ' box, the cast at that slot would throw and the method would stop there, leaving every
        ' later field unassigned.
        Me.lblLabel64 = CType(Me.Detail.Controls(64), DataDynamics.ActiveReports.Label)
        Me.lblLabel65 = CType(Me.Detail.Controls(65), DataDynamics.ActiveReports.Label)
        Me.lblLabel66 = CType(Me.Detail.Controls(66), DataDynamics.ActiveReports.Label)
        Me.lblLabel67 = CType(Me.Detail.Controls(67), DataDynamics.ActiveReports.Label)
        Me.lblLabel68 = CType(Me.Detail.Controls(68), DataDynamics.ActiveReports.Label)
        Me.lblLabel69 = CType(Me.Detail.Controls(69), DataDynamics.ActiveReports.Label)
        Me.lblLabel70 = CType(Me.Detail.Controls(70), DataDynamics.ActiveReports.Label)
        Me.lblLabel71 = CType(Me.Detail.Controls(71), DataDynamics.ActiveReports.Label)
        Me.lblLabel72 = CType(Me.Detail.Controls(72), DataDynamics.ActiveReports.Label)
        Me.lblLabel73 = CType(Me.Detail.Controls(73), DataDynamics.ActiveReports.Label)
        Me.lblLabel74 = CType(Me.Detail.Controls(74), DataDynamics.ActiveReports.Label)
        Me.lblLabel75 = CType(Me.Detail.Controls(75), DataDynamics.ActiveReports.Label)
        Me.lblLabel76 = CType(Me.Detail.Controls(76), DataDynamics.ActiveReports.Label)
        Me.lblLabel77 = CType(Me.Detail.Controls(77), DataDynamics.ActiveReports.Label)
        Me.lblLabel78 = CType(Me.Detail.Controls(78), DataDynamics.ActiveReports.Label)
        Me.lblLabel79 = CType(Me.Detail.Controls(79), DataDynamics.ActiveReports.Label)
        Me.lblLabel80 = CType(Me.Detail.Controls(80), DataDynamics.ActiveReports.Label)
        Me.lblLabel81 = CType(Me.Detail.Controls(81), DataDynamics.ActiveReports.Label)
        Me.lblLabel82 = CType(Me.Detail.Controls(82), DataDynamics.ActiveReports.Label)
        Me.lblLabel83 = CType(Me.Detail.Controls(83), DataDynamics.ActiveReports.Label)
        Me.lblLabel84 = CType(Me.Detail.Controls(84), DataDynamics.ActiveReports.Label)
        Me.lblLabel85 = CType(Me.Detail.Controls(85), DataDynamics.ActiveReports.Label)
        Me.lblLabel86 = CType(Me.Detail.Controls(86), DataDynamics.ActiveReports.Label)
        Me.lblLabel87 = CType(Me.Detail.Controls(87), DataDynamics.ActiveReports.Label)
        Me.lblLabel88 = CType(Me.Detail.Controls(88), DataDynamics.ActiveReports.Label)
        Me.lblLabel89 = CType(Me.Detail.Controls(89), DataDynamics.ActiveReports.Label)
        Me.lblLabel90 = CType(Me.Detail.Controls(90), DataDynamics.ActiveReports.Label)
        Me.lblLabel91 = CType(Me.Detail.Controls(91), DataDynamics.ActiveReports.Label)
        Me.lblLabel92 = CType(Me.Detail.Controls(92), DataDynamics.ActiveReports.Label)
        Me.lblLabel93 = CType(Me.Detail.Controls(93), DataDynamics.ActiveReports.Label)
        Me.lblLabel94 = CType(Me.Detail.Controls(94), DataDynamics.ActiveReports.Label)
        Me.lblLabel95 = CType(Me.Detail.Controls(95), DataDynamics.ActiveReports.Label)
        Me.lblLabel96 = CType(Me.Detail.Controls(96), DataDynamics.ActiveReports.Label)
        Me.lblLabel97 = CType(Me.Detail.Controls(97), DataDynamics.ActiveReports.Label)
        Me.lblLabel98 = CType(Me.Detail.Controls(98), DataDynamics.ActiveReports.Label)
        Me.lblLabel99 = CType(Me.Detail.Controls(99), DataDynamics.ActiveReports.Label)
        Me.lblLabel100 = CType(Me.Detail.Controls(100), DataDynamics.ActiveReports.Label)
        Me.lblLabel101 = CType(Me.Detail.Controls(101), DataDynamics.ActiveReports.Label)
        ' As an example of the index rule, txtField102 reads Controls(102), which is the 103rd
        ' control because indexing starts at 0.
        Me.txtField102 = CType(Me.Detail.Controls(102), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel103 = CType(Me.Detail.Controls(103), DataDynamics.ActiveReports.Label)
        Me.lblLabel104 = CType(Me.Detail.Controls(104), DataDynamics.ActiveReports.Label)
        Me.txtField105 = CType(Me.Detail.Controls(105), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel106 = CType(Me.Detail.Controls(106), DataDynamics.ActiveReports.Label)
        Me.txtField107 = CType(Me.Detail.Controls(107), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel108 = CType(Me.Detail.Controls(108), DataDynamics.ActiveReports.Label)
        Me.lblLabel109 = CType(Me.Detail.Controls(109), DataDynamics.ActiveReports.Label)
        Me.txtField110 = CType(Me.Detail.Controls(110), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel111 = CType(Me.Detail.Controls(111), DataDynamics.ActiveReports.Label)
        Me.lblLabel112 = CType(Me.Detail.Controls(112), DataDynamics.ActiveReports.Label)
        Me.txtField113 = CType(Me.Detail.Controls(113), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel114 = CType(Me.Detail.Controls(114), DataDynamics.ActiveReports.Label)
        Me.txtField115 = CType(Me.Detail.Controls(115), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel116 = CType(Me.Detail.Controls(116), DataDynamics.ActiveReports.Label)
        Me.txtField117 = CType(Me.Detail.Controls(117), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel118 = CType(Me.Detail.Controls(118), DataDynamics.ActiveReports.Label)
        Me.lblLabel119 = CType(Me.Detail.Controls(119), DataDynamics.ActiveReports.Label)
        Me.txtField120 = CType(Me.Detail.Controls(120), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel121 = CType(Me.Detail.Controls(121), DataDynamics.ActiveReports.Label)
        Me.txtField122 = CType(Me.Detail.Controls(122), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel123 = CType(Me.Detail.Controls(123), DataDynamics.ActiveReports.Label)
        Me.lblLabel124 = CType(Me.Detail.Controls(124), DataDynamics.ActiveReports.Label)
        Me.txtField125 = CType(Me.Detail.Controls(125), DataDynamics.ActiveReports.TextBox)
        Me.txtField126 = CType(Me.Detail.Controls(126), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel127 = CType(Me.Detail.Controls(127), DataDynamics.ActiveReports.Label)
        Me.lblLabel128 = CType(Me.Detail.Controls(128), DataDynamics.ActiveReports.Label)
        Me.lblLabel129 = CType(Me.Detail.Controls(129), DataDynamics.ActiveReports.Label)
        Me.lblLabel130 = CType(Me.Detail.Controls(130), DataDynamics.ActiveReports.Label)
        Me.lblLabel131 = CType(Me.Detail.Controls(131), DataDynamics.ActiveReports.Label)
        Me.lblLabel132 = CType(Me.Detail.Controls(132), DataDynamics.ActiveReports.Label)
        Me.txtField133 = CType(Me.Detail.Controls(133), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel134 = CType(Me.Detail.Controls(134), DataDynamics.ActiveReports.Label)
        Me.txtField135 = CType(Me.Detail.Controls(135), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel136 = CType(Me.Detail.Controls(136), DataDynamics.ActiveReports.Label)
        Me.lblLabel137 = CType(Me.Detail.Controls(137), DataDynamics.ActiveReports.Label)
        Me.txtField138 = CType(Me.Detail.Controls(138), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel139 = CType(Me.Detail.Controls(139), DataDynamics.ActiveReports.Label)
        Me.txtField140 = CType(Me.Detail.Controls(140), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel141 = CType(Me.Detail.Controls(141), DataDynamics.ActiveReports.Label)
        Me.lblLabel142 = CType(Me.Detail.Controls(142), DataDynamics.ActiveReports.Label)
        Me.txtField143 = CType(Me.Detail.Controls(143), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel144 = CType(Me.Detail.Controls(144), DataDynamics.ActiveReports.Label)
        Me.txtField145 = CType(Me.Detail.Controls(145), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel146 = CType(Me.Detail.Controls(146), DataDynamics.ActiveReports.Label)
        Me.lblLabel147 = CType(Me.Detail.Controls(147), DataDynamics.ActiveReports.Label)
        Me.txtField148 = CType(Me.Detail.Controls(148), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel149 = CType(Me.Detail.Controls(149), DataDynamics.ActiveReports.Label)
        Me.txtField150 = CType(Me.Detail.Controls(150), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel151 = CType(Me.Detail.Controls(151), DataDynamics.ActiveReports.Label)
        Me.lblLabel152 = CType(Me.Detail.Controls(152), DataDynamics.ActiveReports.Label)
        Me.lblLabel153 = CType(Me.Detail.Controls(153), DataDynamics.ActiveReports.Label)
        Me.lblLabel154 = CType(Me.Detail.Controls(154), DataDynamics.ActiveReports.Label)
        Me.lblLabel155 = CType(Me.Detail.Controls(155), DataDynamics.ActiveReports.Label)
        ' Slots 156 through 158 are read as three consecutive text boxes, matching the three
        ' txtField declarations in the same order.
        Me.txtField156 = CType(Me.Detail.Controls(156), DataDynamics.ActiveReports.TextBox)
        Me.txtField157 = CType(Me.Detail.Controls(157), DataDynamics.ActiveReports.TextBox)
        Me.txtField158 = CType(Me.Detail.Controls(158), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel159 = CType(Me.Detail.Controls(159), DataDynamics.ActiveReports.Label)
        Me.lblLabel160 = CType(Me.Detail.Controls(160), DataDynamics.ActiveReports.Label)
        ' The ten text box casts from 161 to 170 run without a label between them. A label added
        ' to the layout inside this block would shift txtField170 and every later field, and the
        ' first mismatch would throw.
        Me.txtField161 = CType(Me.Detail.Controls(161), DataDynamics.ActiveReports.TextBox)
        Me.txtField162 = CType(Me.Detail.Controls(162), DataDynamics.ActiveReports.TextBox)
        Me.txtField163 = CType(Me.Detail.Controls(163), DataDynamics.ActiveReports.TextBox)
        Me.txtField164 = CType(Me.Detail.Controls(164), DataDynamics.ActiveReports.TextBox)
        Me.txtField165 = CType(Me.Detail.Controls(165), DataDynamics.ActiveReports.TextBox)
        Me.txtField166 = CType(Me.Detail.Controls(166), DataDynamics.ActiveReports.TextBox)
        Me.txtField167 = CType(Me.Detail.Controls(167), DataDynamics.ActiveReports.TextBox)
        Me.txtField168 = CType(Me.Detail.Controls(168), DataDynamics.ActiveReports.TextBox)
        Me.txtField169 = CType(Me.Detail.Controls(169), DataDynamics.ActiveReports.TextBox)
        Me.txtField170 = CType(Me.Detail.Controls(170), DataDynamics.ActiveReports.TextBox)
        ' As an example of a shifted layout, suppose one extra text box were inserted at slot 165.
        ' The text box formerly at 170 would move to 171, the casts from 165 to 170 would still
        ' succeed, and this cast to Label would be the first to throw InvalidCastException.
        Me.lblLabel171 = CType(Me.Detail.Controls(171), DataDynamics.ActiveReports.Label)
        Me.txtField172 = CType(Me.Detail.Controls(172), DataDynamics.ActiveReports.TextBox)
        Me.txtField173 = CType(Me.Detail.Controls(173), DataDynamics.ActiveReports.TextBox)
        Me.txtField174 = CType(Me.Detail.Controls(174), DataDynamics.ActiveReports.TextBox)
        Me.txtField175 = CType(Me.Detail.Controls(175), DataDynamics.ActiveReports.TextBox)
        ' The thirty-three label casts from 176 through 208 mirror the run declared above, and
        ' each expects a Label at its slot.
        Me.lblLabel176 = CType(Me.Detail.Controls(176), DataDynamics.ActiveReports.Label)
        Me.lblLabel177 = CType(Me.Detail.Controls(177), DataDynamics.ActiveReports.Label)
        Me.lblLabel178 = CType(Me.Detail.Controls(178), DataDynamics.ActiveReports.Label)
        Me.lblLabel179 = CType(Me.Detail.Controls(179), DataDynamics.ActiveReports.Label)
        Me.lblLabel180 = CType(Me.Detail.Controls(180), DataDynamics.ActiveReports.Label)
        Me.lblLabel181 = CType(Me.Detail.Controls(181), DataDynamics.ActiveReports.Label)
        Me.lblLabel182 = CType(Me.Detail.Controls(182), DataDynamics.ActiveReports.Label)
        Me.lblLabel183 = CType(Me.Detail.Controls(183), DataDynamics.ActiveReports.Label)
        Me.lblLabel184 = CType(Me.Detail.Controls(184), DataDynamics.ActiveReports.Label)
        Me.lblLabel185 = CType(Me.Detail.Controls(185), DataDynamics.ActiveReports.Label)
        Me.lblLabel186 = CType(Me.Detail.Controls(186), DataDynamics.ActiveReports.Label)
        Me.lblLabel187 = CType(Me.Detail.Controls(187), DataDynamics.ActiveReports.Label)
        Me.lblLabel188 = CType(Me.Detail.Controls(188), DataDynamics.ActiveReports.Label)
        Me.lblLabel189 = CType(Me.Detail.Controls(189), DataDynamics.ActiveReports.Label)
        Me.lblLabel190 = CType(Me.Detail.Controls(190), DataDynamics.ActiveReports.Label)
        Me.lblLabel191 = CType(Me.Detail.Controls(191), DataDynamics.ActiveReports.Label)
        Me.lblLabel192 = CType(Me.Detail.Controls(192), DataDynamics.ActiveReports.Label)
        Me.lblLabel193 = CType(Me.Detail.Controls(193), DataDynamics.ActiveReports.Label)
        Me.lblLabel194 = CType(Me.Detail.Controls(194), DataDynamics.ActiveReports.Label)
        Me.lblLabel195 = CType(Me.Detail.Controls(195), DataDynamics.ActiveReports.Label)
        Me.lblLabel196 = CType(Me.Detail.Controls(196), DataDynamics.ActiveReports.Label)
        Me.lblLabel197 = CType(Me.Detail.Controls(197), DataDynamics.ActiveReports.Label)
        Me.lblLabel198 = CType(Me.Detail.Controls(198), DataDynamics.ActiveReports.Label)
        Me.lblLabel199 = CType(Me.Detail.Controls(199), DataDynamics.ActiveReports.Label)
        Me.lblLabel200 = CType(Me.Detail.Controls(200), DataDynamics.ActiveReports.Label)
        Me.lblLabel201 = CType(Me.Detail.Controls(201), DataDynamics.ActiveReports.Label)
        Me.lblLabel202 = CType(Me.Detail.Controls(202), DataDynamics.ActiveReports.Label)
        Me.lblLabel203 = CType(Me.Detail.Controls(203), DataDynamics.ActiveReports.Label)
        Me.lblLabel204 = CType(Me.Detail.Controls(204), DataDynamics.ActiveReports.Label)
        Me.lblLabel205 = CType(Me.Detail.Controls(205), DataDynamics.ActiveReports.Label)
        Me.lblLabel206 = CType(Me.Detail.Controls(206), DataDynamics.ActiveReports.Label)
        Me.lblLabel207 = CType(Me.Detail.Controls(207), DataDynamics.ActiveReports.Label)
        Me.lblLabel208 = CType(Me.Detail.Controls(208), DataDynamics.ActiveReports.Label)
        ' The closing casts follow the pattern of one text box and two labels declared for slots
        ' 209 to 220.
        Me.txtField209 = CType(Me.Detail.Controls(209), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel210 = CType(Me.Detail.Controls(210), DataDynamics.ActiveReports.Label)
        Me.lblLabel211 = CType(Me.Detail.Controls(211), DataDynamics.ActiveReports.Label)
        Me.txtField212 = CType(Me.Detail.Controls(212), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel213 = CType(Me.Detail.Controls(213), DataDynamics.ActiveReports.Label)
        Me.lblLabel214 = CType(Me.Detail.Controls(214), DataDynamics.ActiveReports.Label)
        Me.txtField215 = CType(Me.Detail.Controls(215), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel216 = CType(Me.Detail.Controls(216), DataDynamics.ActiveReports.Label)
        Me.lblLabel217 = CType(Me.Detail.Controls(217), DataDynamics.ActiveReports.Label)
        Me.txtField218 = CType(Me.Detail.Controls(218), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel219 = CType(Me.Detail.Controls(219), DataDynamics.ActiveReports.Label)
        Me.lblLabel220 = CType(Me.Detail.Controls(220), DataDynamics.ActiveReports.Label)
        Me.txtField221 = CType(Me.Detail.Controls(221), DataDynamics.ActiveReports.TextBox)
        Me.lblLabel222 = CType(Me.Detail.Controls(222), DataDynamics.ActiveReports.Label)
        ' Controls(223) is the highest index read, so the method never touches a Detail control
        ' after the 224th. No control of the header, footer or page sections is captured in a
        ' field.
        Me.txtField223 = CType(Me.Detail.Controls(223), DataDynamics.ActiveReports.TextBox)
    End Sub
End Class
