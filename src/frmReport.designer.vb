<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.rptViewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'rptViewer
        '
        Me.rptViewer.BackColor = System.Drawing.Color.DarkGray
        Me.rptViewer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rptViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptViewer.Location = New System.Drawing.Point(0, 0)
        Me.rptViewer.Margin = New System.Windows.Forms.Padding(0)
        Me.rptViewer.Name = "rptViewer"
        Me.rptViewer.ServerReport.BearerToken = Nothing
        Me.rptViewer.ShowBackButton = False
        Me.rptViewer.ShowContextMenu = False
        Me.rptViewer.ShowCredentialPrompts = False
        Me.rptViewer.ShowDocumentMapButton = False
        Me.rptViewer.ShowParameterPrompts = False
        Me.rptViewer.ShowPromptAreaButton = False
        Me.rptViewer.ShowStopButton = False
        Me.rptViewer.Size = New System.Drawing.Size(1008, 729)
        Me.rptViewer.TabIndex = 0
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.rptViewer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmReport"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report View"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rptViewer As Microsoft.Reporting.WinForms.ReportViewer
End Class
