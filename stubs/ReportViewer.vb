' Stand-in for the report viewer Microsoft.Reporting.WinForms, which no registry serves here.
' It renders nothing: RefreshReport reads the embedded report definition (.rdlc) named by
' LocalReport.ReportEmbeddedResource, takes the data source named like the definition's dataset
' and shows its rows under the definition's fields in a grid, or says in the viewer why it can't.
Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        FullPage = 0
        PageWidth = 1
        Percent = 2
    End Enum

    Public Class ReportDataSource
        Public Sub New(Name As String, Value As Object)
            Me.Name = Name
            Me.Value = Value
        End Sub
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_lblTitle As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 32, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly m_dgvRows As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AutoGenerateColumns = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}

        Public Sub New()
            Controls.Add(m_dgvRows)
            Controls.Add(m_lblTitle)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        ''' <summary>
        ''' Stored only: zoom and the Show switches change nothing on screen, unlike the real
        ''' control.
        ''' </summary>
        Public Property ZoomMode As ZoomMode
        Public Property ShowBackButton As Boolean
        Public Property ShowContextMenu As Boolean
        Public Property ShowCredentialPrompts As Boolean
        Public Property ShowDocumentMapButton As Boolean
        Public Property ShowParameterPrompts As Boolean
        Public Property ShowPromptAreaButton As Boolean
        Public Property ShowStopButton As Boolean

        ''' <summary>The title shown above the rows, or why no rows are shown.</summary>
        Public ReadOnly Property Message As String
            Get
                Return m_lblTitle.Text
            End Get
        End Property

        ''' <summary>The grid of the report's rows.</summary>
        Public ReadOnly Property Rows As DataGridView
            Get
                Return m_dgvRows
            End Get
        End Property

        ''' <summary>
        ''' Does nothing here, while the real control switches between normal and print-layout
        ''' views.
        ''' </summary>
        Public Sub SetDisplayMode(Mode As DisplayMode)
        End Sub

        ''' <summary>
        ''' Unlike the real control, this renders no layout, pages or expressions; it only lists one
        ''' dataset's rows, titled by the first literal Value.
        ''' </summary>
        Public Sub RefreshReport()
            m_dgvRows.DataSource = Nothing
            m_dgvRows.Columns.Clear()
            Dim strResource As String = LocalReport.ReportEmbeddedResource
            Dim stmReport As IO.Stream = If(strResource Is Nothing, Nothing, Assembly.GetExecutingAssembly().GetManifestResourceStream(strResource))
            If stmReport Is Nothing Then
                m_lblTitle.Text = $"Report definition '{strResource}' not found"
                Return
            End If
            Dim xdoReport As XDocument
            Using stmReport
                xdoReport = XDocument.Load(stmReport)
            End Using
            Dim xnsReport As XNamespace = xdoReport.Root.Name.Namespace
            Dim xelDataSet As XElement = xdoReport.Descendants(xnsReport + "DataSet").FirstOrDefault()
            Dim strDataSet As String = xelDataSet?.Attribute("Name")?.Value
            Dim rdsSource As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = strDataSet)
            If rdsSource Is Nothing Then
                m_lblTitle.Text = $"No data source for the report's dataset '{strDataSet}'"
                Return
            End If
            m_lblTitle.Text = If(xdoReport.Descendants(xnsReport + "Value").FirstOrDefault(Function(v) Not v.Value.StartsWith("="))?.Value, strDataSet)
            For Each xelField As XElement In xelDataSet.Descendants(xnsReport + "Field")
                m_dgvRows.Columns.Add(New DataGridViewTextBoxColumn With {
                    .Name = xelField.Attribute("Name").Value,
                    .HeaderText = xelField.Attribute("Name").Value,
                    .DataPropertyName = xelField.Element(xnsReport + "DataField").Value})
            Next
            m_dgvRows.DataSource = rdsSource.Value
        End Sub

    End Class

End Namespace
