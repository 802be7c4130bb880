''' <summary>
''' Custom report designer: builds a column report over one of the report data files the program
''' writes under DDReports (VehReport.xml, CustReport.xml, DealFinReport.xml and the like),
''' previews it in frmPreviewReport and saves its layout beside the system reports.
''' </summary>
Public Class frmReportCreator

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region " Use the form as a modeless singleton"

    Private Shared m_GlobalForm As frmReportCreator

    Public Shared Property GlobalForm() As frmReportCreator
        Get
            If (m_GlobalForm Is Nothing) OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmReportCreator
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal value As frmReportCreator)
            m_GlobalForm = value
        End Set
    End Property

#End Region

    Private sRecordName As String = ""

    Private Function ReportFolder() As String
        Return modTools.AppPath() & "\DDReports\"
    End Function

    ''' <summary>
    ''' Lists the data files present in DDReports; each is written by a report or print-out run.
    ''' </summary>
    Public Sub LoadDataFiles()
        cboData.Items.Clear()
        clbFields.Items.Clear()
        If Directory.Exists(ReportFolder) Then
            For Each sFile As String In Directory.GetFiles(ReportFolder, "*.xml")
                cboData.Items.Add(Path.GetFileName(sFile))
            Next
        End If
    End Sub

    Private Sub frmReportCreator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDataFiles()
    End Sub

    ''' <summary>
    ''' The records are the elements under the file's root; the fields are the child elements of
    ''' the first record.
    ''' </summary>
    Private Sub cboData_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboData.SelectedIndexChanged
        Dim xDoc As New XmlDocument
        Dim xRecord As XmlNode = Nothing

        clbFields.Items.Clear()
        sRecordName = ""
        Try
            xDoc.Load(ReportFolder() & cboData.Text)
            For Each xNode As XmlNode In xDoc.DocumentElement.ChildNodes
                If xNode.NodeType = XmlNodeType.Element Then
                    xRecord = xNode
                    Exit For
                End If
            Next
            If xRecord Is Nothing Then
                MessageBox.Show("This data file holds no records.")
                Exit Sub
            End If
            sRecordName = xRecord.Name
            For Each xField As XmlNode In xRecord.ChildNodes
                If xField.NodeType = XmlNodeType.Element AndAlso Not clbFields.Items.Contains(xField.Name) Then
                    clbFields.Items.Add(xField.Name)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The layout: title in the report header, one captioned column per checked field. The data
    ''' source is the chosen file.
    ''' </summary>
    Public Function CreateLayout() As XDocument
        Dim iCount As Integer = clbFields.CheckedItems.Count
        Dim sWidth As String = (7.5 / iCount).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        Dim xHeader As New XElement("PageHeader")
        Dim xDetail As New XElement("Detail")

        For Each sField As String In clbFields.CheckedItems
            xHeader.Add(<L w=<%= sWidth %>><%= sField %></L>)
            xDetail.Add(<T w=<%= sWidth %> f=<%= sField %>/>)
        Next

        Return New XDocument( _
            <Report ds="XML" url=<%= ReportFolder() & cboData.Text %> pattern=<%= "//" & sRecordName %>>
                <ReportHeader>
                    <L w="7.5"><%= txtReportTitle.Text %></L>
                    <L r="1"/>
                </ReportHeader>
                <%= xHeader %>
                <%= xDetail %>
                <PageFooter/>
                <ReportFooter/>
            </Report>)
    End Function

    Private Function ReadyToBuild() As Boolean
        If cboData.Text = "" OrElse sRecordName = "" Then
            MessageBox.Show("Please choose the report data.")
            Return False
        End If
        If clbFields.CheckedItems.Count = 0 Then
            MessageBox.Show("Please check the fields to show.")
            Return False
        End If
        If txtReportTitle.Text.Trim = "" Then
            MessageBox.Show("Please enter a report title.")
            Return False
        End If
        Return True
    End Function

    Private Sub cmdPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        If Not ReadyToBuild() Then Exit Sub

        Dim rpt As New DataDynamics.ActiveReports.ActiveReport
        Dim ms As New MemoryStream

        CreateLayout().Save(ms)
        ms.Position = 0
        rpt.LoadLayout(ms)
        CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).FileURL = ReportFolder() & cboData.Text
        CType(rpt.DataSource, DataDynamics.ActiveReports.DataSources.XMLDataSource).RecordsetPattern = "//" & sRecordName

        Dim frm As New frmPreviewReport
        frm.Report = rpt
        frm.ShowDialog()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Saves the layout as DDReports\[title].rpx, loadable with LoadLayout like the system reports.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If Not ReadyToBuild() Then Exit Sub

        Dim sFile As String = txtReportTitle.Text.Trim
        For Each c As Char In Path.GetInvalidFileNameChars
            sFile = sFile.Replace(c, "_"c)
        Next
        sFile = ReportFolder() & sFile & ".rpx"
        Try
            CreateLayout().Save(sFile)
            MessageBox.Show("Report layout saved to " & sFile)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
