Partial Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    Private arvMain As DataDynamics.ActiveReports.Viewer.Viewer

    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents txtFileLocation As System.Windows.Forms.TextBox

#Region "Designer Stuff"
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPDFExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHtmlExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRTFExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTextExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTiffExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuXLSExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.MainMenu
    Friend WithEvents HtmlExport1 As DataDynamics.ActiveReports.Export.Html.HtmlExport
    Friend WithEvents PdfExport1 As DataDynamics.ActiveReports.Export.Pdf.PdfExport
    Friend WithEvents RtfExport1 As DataDynamics.ActiveReports.Export.Rtf.RtfExport
    Friend WithEvents TextExport1 As DataDynamics.ActiveReports.Export.Text.TextExport
    Friend WithEvents TiffExport1 As DataDynamics.ActiveReports.Export.Tiff.TiffExport
    Friend WithEvents XlsExport1 As DataDynamics.ActiveReports.Export.Xls.XlsExport
#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    'Do not modify the following code using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreviewReport))
        Me.arvMain = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.mnuPrintPreview = New System.Windows.Forms.MainMenu(components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuPDFExport = New System.Windows.Forms.MenuItem
        Me.mnuHtmlExport = New System.Windows.Forms.MenuItem
        Me.mnuRTFExport = New System.Windows.Forms.MenuItem
        Me.mnuTextExport = New System.Windows.Forms.MenuItem
        Me.mnuTiffExport = New System.Windows.Forms.MenuItem
        Me.mnuXLSExport = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.HtmlExport1 = New DataDynamics.ActiveReports.Export.Html.HtmlExport
        Me.PdfExport1 = New DataDynamics.ActiveReports.Export.Pdf.PdfExport
        Me.RtfExport1 = New DataDynamics.ActiveReports.Export.Rtf.RtfExport
        Me.TextExport1 = New DataDynamics.ActiveReports.Export.Text.TextExport
        Me.TiffExport1 = New DataDynamics.ActiveReports.Export.Tiff.TiffExport
        Me.XlsExport1 = New DataDynamics.ActiveReports.Export.Xls.XlsExport
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.txtFileLocation = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'arvMain
        '
        Me.arvMain.BackColor = System.Drawing.SystemColors.Control
        Me.arvMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.arvMain.Location = New System.Drawing.Point(0, 0)
        Me.arvMain.Name = "arvMain"
        Me.arvMain.ReportViewer.CurrentPage = 0
        Me.arvMain.ReportViewer.MultiplePageCols = 3
        Me.arvMain.ReportViewer.MultiplePageRows = 2
        Me.arvMain.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.arvMain.Size = New System.Drawing.Size(720, 414)
        Me.arvMain.TabIndex = 1
        Me.arvMain.TableOfContents.Text = "Contents"
        Me.arvMain.TableOfContents.Width = 200
        Me.arvMain.Toolbar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.MenuItem1})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPDFExport, Me.mnuHtmlExport, Me.mnuRTFExport, Me.mnuTextExport, Me.mnuTiffExport, Me.mnuXLSExport, Me.MenuItem8, Me.mnuClose})
        Me.mnuFile.Text = "File"
        '
        'mnuPDFExport
        '
        Me.mnuPDFExport.Index = 0
        Me.mnuPDFExport.Text = "Export to PDF"
        '
        'mnuHtmlExport
        '
        Me.mnuHtmlExport.Index = 1
        Me.mnuHtmlExport.Text = "Export to Html"
        '
        'mnuRTFExport
        '
        Me.mnuRTFExport.Index = 2
        Me.mnuRTFExport.Text = "Export to RTF"
        '
        'mnuTextExport
        '
        Me.mnuTextExport.Index = 3
        Me.mnuTextExport.Text = "Export to Text"
        '
        'mnuTiffExport
        '
        Me.mnuTiffExport.Index = 4
        Me.mnuTiffExport.Text = "Export to Tiff"
        '
        'mnuXLSExport
        '
        Me.mnuXLSExport.Index = 5
        Me.mnuXLSExport.Text = "Export to XLS"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 6
        Me.MenuItem8.Text = "-"
        '
        'mnuClose
        '
        Me.mnuClose.Index = 7
        Me.mnuClose.Text = "EXIT Preview"
        '
        'PdfExport1
        '
        Me.PdfExport1.Security.Permissions = CType(1852, DataDynamics.ActiveReports.Export.Pdf.PdfPermissions)
        '
        'TextExport1
        '
        Me.TextExport1.Encoding = CType(resources.GetObject("TextExport1.Encoding"), System.Text.Encoding)
        '
        'TiffExport1
        '
        Me.TiffExport1.Dither = False
        '
        'XlsExport1
        '
        Me.XlsExport1.Tweak = CType(0, Short)
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "Modify Report"
        '
        'txtFileLocation
        '
        Me.txtFileLocation.Location = New System.Drawing.Point(56, 202)
        Me.txtFileLocation.Name = "txtFileLocation"
        Me.txtFileLocation.Size = New System.Drawing.Size(52, 20)
        Me.txtFileLocation.TabIndex = 2
        '
        'frmPreviewReport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(720, 414)
        Me.Controls.Add(Me.arvMain)
        Me.Controls.Add(Me.txtFileLocation)
        Me.Menu = Me.mnuPrintPreview
        Me.Name = "frmPreviewReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dealership Director Report Preview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
