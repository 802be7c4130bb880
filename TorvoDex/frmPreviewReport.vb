Option Explicit On 

Imports System.Drawing.Printing.PrinterSettings


Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Export

Public Class frmPreviewReport

    Private _rpt As DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Use the form as a modeless singleton"

    ' Make the form into a 'singleton'. This implementation allows a form to be easily re-shown after closing.
    ' I like to do it this way, as it doesn't involve inheriting from a base form, everything is self contained.

    ' A form variable that will allow other code to access the singleton instance
    Private Shared m_GlobalForm As frmPreviewReport

    ' A property allowing other execution paths to get access to the form.
    Public Shared Property GlobalForm() As frmPreviewReport
        Get
            ' If the form variable is 'nothing' then create it, else spawn the focus back to the form.
            If (m_GlobalForm Is Nothing) OrElse m_GlobalForm.IsDisposed Then ' IsDisposed implemented in .NET 2.0
                ' A disposed form cannot be shown again, so a fresh one is built here. The new
                ' instance has no report, so callers must set Report again before showing it.
                m_GlobalForm = New frmPreviewReport
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal value As frmPreviewReport)
            m_GlobalForm = Value
        End Set
    End Property

#End Region

#Region " ActiveReports Code "

    '*********************************************************************************************
    '*     This is the core subroutine for displaying the report. It runs the report object      *
    '*     and shows the resulting document in the report viewer.                                *
    '*********************************************************************************************

    Private Sub showReport(ByVal report As ActiveReport)
        Try
            With report
                ' Run must finish before Document is read, or the viewer gets an unfilled
                ' document.
                .Run()
                arvMain.Document = .Document
            End With
        Catch ex As ReportException
            MessageBox.Show("Error:" & vbLf & " " & ex.Message & vbLf & _
                            "Stack:" & vbLf & ex.StackTrace & vbLf & _
                            "Source:" & vbLf & ex.Source)
        End Try
    End Sub



    ' This property provides the public entry point to set the report object that will be
    ' displayed in the report viewer. No error checking is done here, if there's an error,
    ' the showReport() procedure will handle it.

    ' This property is provided so that a new report can be assigned to the viewer form.
    Public Property Report() As ActiveReport
        Get
            Return _rpt
        End Get
        Set(ByVal Value As ActiveReport)
            ' Storing the report does not run or display it. The export handlers use this same
            ' object's Document, so it must already have been run.
            _rpt = Value
        End Set
    End Property

    ' Show the report when the form is loaded.
    Private Sub ViewerForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The report runs only once, at load. A report assigned after the form has loaded is
        ' stored but not displayed until a new instance loads it.
        If (_rpt Is Nothing) = False Then showReport(_rpt)
    End Sub

#Region "Menu Commands"

    ' We need to set the form var to nothing when the form is closed. This ensures that the
    ' report is gone when the form goes away (since the reference count on the report var 
    ' will go to zero, allowing .NET to release the object and free up the resources).
    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuClose.Click
        ' Clearing the shared reference first makes the next GlobalForm access create a new form
        ' rather than return this closing one.
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub mnuPDFExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPDFExport.Click
        Dim proc As New System.Diagnostics.Process
        ' Every PDF export writes to the same fixed path, so each export replaces the file from
        ' the previous one. The other formats follow the same pattern with their own extensions.
        ' A file that cannot be written (no rights there, or still open in its viewer) is
        ' reported, and nothing is opened.
        Try
            PdfExport1.Export(_rpt.Document, "c:\preview.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        'Code to preview
        proc.EnableRaisingEvents = False
        proc.StartInfo.FileName = "c:\preview.pdf"
        ' Starting a process with a document path opens the file in whatever program Windows
        ' associates with that extension.
        proc.Start()
    End Sub

    Private Sub mnuHtmlExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHtmlExport.Click
        Dim proc As New System.Diagnostics.Process
        Try
            HtmlExport1.Export(_rpt.Document, "c:\preview.html")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        'Code to preview
        proc.EnableRaisingEvents = False
        proc.StartInfo.FileName = "c:\preview.html"
        proc.Start()
    End Sub

    Private Sub mnuRTFExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRTFExport.Click
        Dim proc As New System.Diagnostics.Process
        Try
            RtfExport1.Export(_rpt.Document, "c:\preview.rtf")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        'Code to preview
        proc.EnableRaisingEvents = False
        proc.StartInfo.FileName = "c:\preview.rtf"
        proc.Start()
    End Sub

    Private Sub mnuTextExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTextExport.Click
        Dim proc As New System.Diagnostics.Process
        Try
            TextExport1.Export(_rpt.Document, "c:\preview.txt")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        'Code to preview
        proc.EnableRaisingEvents = False
        proc.StartInfo.FileName = "c:\preview.txt"
        proc.Start()
    End Sub

    Private Sub mnuTiffExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTiffExport.Click
        Dim proc As New System.Diagnostics.Process
        Try
            TiffExport1.Export(_rpt.Document, "c:\preview.tiff")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        'Code to preview
        proc.EnableRaisingEvents = False
        proc.StartInfo.FileName = "c:\preview.tiff"
        proc.Start()
    End Sub

    Private Sub mnuXLSExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuXLSExport.Click
        Dim proc As New System.Diagnostics.Process
        Try
            XlsExport1.Export(_rpt.Document, "c:\preview.xls")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        'Code to preview
        proc.EnableRaisingEvents = False
        proc.StartInfo.FileName = "c:\preview.xls"
        proc.Start()
    End Sub


#End Region
#End Region

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub
End Class
