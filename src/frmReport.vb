Imports Microsoft.Reporting.WinForms

Public Class frmReport
    Inherits Form

    ''' <summary>
    ''' Set only by the ReportName constructor; the parameterless constructor leaves it 0, which is
    ''' NoModel, so that form also shows the NoModel report.
    ''' </summary>
    Private ReadOnly m_intReportName As Integer

    Public Enum ReportName
        NoModel = 0
    End Enum

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Public Sub New(ReportName As ReportName)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_intReportName = ReportName

    End Sub

    Private Sub frmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        With rptViewer
            .SetDisplayMode(DisplayMode.PrintLayout)
            .ZoomMode = ZoomMode.PageWidth
        End With

        'Call the proper report
        Select Case m_intReportName
            ' Any other value matches no Case and leaves the viewer empty.
            Case ReportName.NoModel
                Call Report_NoModel()
        End Select

    End Sub

    Private Sub frmReport_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing here means a closed instance can't be shown again.
        Me.Dispose()
    End Sub

    Private Sub Report_NoModel()
        Using taNoModel As New AppTableAdapters.rptNoModelTableAdapter()
            With rptViewer
                .LocalReport.DataSources.Clear()
                .LocalReport.ReportEmbeddedResource = "WelraLio.rptNoModel.rdlc"

                ' The data source name is the enum name "NoModel" and must match the dataset name
                ' in the report definition; the table is copied before the Using block disposes
                ' the adapter.
                .LocalReport.DataSources.Add(New ReportDataSource(System.Enum.GetName(GetType(ReportName), ReportName.NoModel), taNoModel.GetData().Copy()))

                .RefreshReport()
            End With
        End Using

    End Sub

End Class
