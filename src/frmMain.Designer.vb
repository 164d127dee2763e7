<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReports_NoModel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp_Support = New System.Windows.Forms.ToolStripMenuItem()
        Me.staMain = New System.Windows.Forms.StatusStrip()
        Me.staMain_Info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staMain_Version = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staMain_User = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staMain_Date = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnOrderEditor = New System.Windows.Forms.Button()
        Me.btnImportQFiles = New System.Windows.Forms.Button()
        Me.btnFormScanner = New System.Windows.Forms.Button()
        Me.btnShipLabels = New System.Windows.Forms.Button()
        Me.mnuMain.SuspendLayout()
        Me.staMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.BackColor = System.Drawing.Color.DarkGray
        Me.mnuMain.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.mnuMain.GripMargin = New System.Windows.Forms.Padding(0)
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuReports, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Margin = New System.Windows.Forms.Padding(3, 3, 3, 9)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Padding = New System.Windows.Forms.Padding(0)
        Me.mnuMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuMain.Size = New System.Drawing.Size(842, 29)
        Me.mnuMain.TabIndex = 0
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile_Exit})
        Me.mnuFile.Margin = New System.Windows.Forms.Padding(3)
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Padding = New System.Windows.Forms.Padding(0)
        Me.mnuFile.Size = New System.Drawing.Size(49, 23)
        Me.mnuFile.Text = "&FILE"
        '
        'mnuFile_Exit
        '
        Me.mnuFile_Exit.ForeColor = System.Drawing.Color.Black
        Me.mnuFile_Exit.Image = CType(resources.GetObject("mnuFile_Exit.Image"), System.Drawing.Image)
        Me.mnuFile_Exit.Name = "mnuFile_Exit"
        Me.mnuFile_Exit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuFile_Exit.Size = New System.Drawing.Size(177, 24)
        Me.mnuFile_Exit.Text = "Exit"
        '
        'mnuReports
        '
        Me.mnuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReports_NoModel})
        Me.mnuReports.Margin = New System.Windows.Forms.Padding(3)
        Me.mnuReports.Name = "mnuReports"
        Me.mnuReports.Padding = New System.Windows.Forms.Padding(0)
        Me.mnuReports.Size = New System.Drawing.Size(76, 23)
        Me.mnuReports.Text = "&REPORTS"
        '
        'mnuReports_NoModel
        '
        Me.mnuReports_NoModel.Image = CType(resources.GetObject("mnuReports_NoModel.Image"), System.Drawing.Image)
        Me.mnuReports_NoModel.Name = "mnuReports_NoModel"
        Me.mnuReports_NoModel.Size = New System.Drawing.Size(150, 24)
        Me.mnuReports_NoModel.Text = "No Model"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp_Support})
        Me.mnuHelp.Margin = New System.Windows.Forms.Padding(3)
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Padding = New System.Windows.Forms.Padding(0)
        Me.mnuHelp.Size = New System.Drawing.Size(49, 23)
        Me.mnuHelp.Text = "&HELP"
        '
        'mnuHelp_Support
        '
        Me.mnuHelp_Support.ForeColor = System.Drawing.Color.Black
        Me.mnuHelp_Support.Image = CType(resources.GetObject("mnuHelp_Support.Image"), System.Drawing.Image)
        Me.mnuHelp_Support.Name = "mnuHelp_Support"
        Me.mnuHelp_Support.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnuHelp_Support.Size = New System.Drawing.Size(168, 24)
        Me.mnuHelp_Support.Text = "Support"
        '
        'staMain
        '
        Me.staMain.BackColor = System.Drawing.SystemColors.Control
        Me.staMain.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.staMain.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.staMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staMain_Info, Me.staMain_Version, Me.staMain_User, Me.staMain_Date})
        Me.staMain.Location = New System.Drawing.Point(0, 133)
        Me.staMain.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.staMain.Name = "staMain"
        Me.staMain.Size = New System.Drawing.Size(842, 30)
        Me.staMain.SizingGrip = False
        Me.staMain.TabIndex = 1
        '
        'staMain_Info
        '
        Me.staMain_Info.Image = CType(resources.GetObject("staMain_Info.Image"), System.Drawing.Image)
        Me.staMain_Info.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.staMain_Info.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_Info.Name = "staMain_Info"
        Me.staMain_Info.Size = New System.Drawing.Size(524, 24)
        Me.staMain_Info.Spring = True
        Me.staMain_Info.Text = "Information"
        Me.staMain_Info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staMain_Version
        '
        Me.staMain_Version.Image = CType(resources.GetObject("staMain_Version.Image"), System.Drawing.Image)
        Me.staMain_Version.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.staMain_Version.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_Version.Name = "staMain_Version"
        Me.staMain_Version.Size = New System.Drawing.Size(96, 24)
        Me.staMain_Version.Text = "Version"
        Me.staMain_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'staMain_User
        '
        Me.staMain_User.Image = CType(resources.GetObject("staMain_User.Image"), System.Drawing.Image)
        Me.staMain_User.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.staMain_User.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_User.Name = "staMain_User"
        Me.staMain_User.Size = New System.Drawing.Size(69, 24)
        Me.staMain_User.Text = "User"
        Me.staMain_User.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'staMain_Date
        '
        Me.staMain_Date.Image = CType(resources.GetObject("staMain_Date.Image"), System.Drawing.Image)
        Me.staMain_Date.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.staMain_Date.Margin = New System.Windows.Forms.Padding(3)
        Me.staMain_Date.Name = "staMain_Date"
        Me.staMain_Date.Size = New System.Drawing.Size(114, 24)
        Me.staMain_Date.Text = "Date/Time"
        Me.staMain_Date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOrderEditor
        '
        Me.btnOrderEditor.BackColor = System.Drawing.Color.DarkGray
        Me.btnOrderEditor.FlatAppearance.BorderSize = 0
        Me.btnOrderEditor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnOrderEditor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnOrderEditor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrderEditor.Image = CType(resources.GetObject("btnOrderEditor.Image"), System.Drawing.Image)
        Me.btnOrderEditor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOrderEditor.Location = New System.Drawing.Point(12, 41)
        Me.btnOrderEditor.Name = "btnOrderEditor"
        Me.btnOrderEditor.Size = New System.Drawing.Size(200, 80)
        Me.btnOrderEditor.TabIndex = 2
        Me.btnOrderEditor.Text = "Order Editor"
        Me.btnOrderEditor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOrderEditor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOrderEditor.UseVisualStyleBackColor = False
        '
        'btnImportQFiles
        '
        Me.btnImportQFiles.BackColor = System.Drawing.Color.DarkGray
        Me.btnImportQFiles.FlatAppearance.BorderSize = 0
        Me.btnImportQFiles.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnImportQFiles.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnImportQFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportQFiles.Image = CType(resources.GetObject("btnImportQFiles.Image"), System.Drawing.Image)
        Me.btnImportQFiles.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportQFiles.Location = New System.Drawing.Point(218, 41)
        Me.btnImportQFiles.Name = "btnImportQFiles"
        Me.btnImportQFiles.Size = New System.Drawing.Size(200, 80)
        Me.btnImportQFiles.TabIndex = 3
        Me.btnImportQFiles.Text = "Import QFiles"
        Me.btnImportQFiles.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportQFiles.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImportQFiles.UseVisualStyleBackColor = False
        '
        'btnFormScanner
        '
        Me.btnFormScanner.BackColor = System.Drawing.Color.DarkGray
        Me.btnFormScanner.FlatAppearance.BorderSize = 0
        Me.btnFormScanner.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnFormScanner.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnFormScanner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFormScanner.Image = CType(resources.GetObject("btnFormScanner.Image"), System.Drawing.Image)
        Me.btnFormScanner.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFormScanner.Location = New System.Drawing.Point(424, 41)
        Me.btnFormScanner.Name = "btnFormScanner"
        Me.btnFormScanner.Size = New System.Drawing.Size(200, 80)
        Me.btnFormScanner.TabIndex = 4
        Me.btnFormScanner.Text = "Form Scanner"
        Me.btnFormScanner.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFormScanner.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFormScanner.UseVisualStyleBackColor = False
        '
        'btnShipLabels
        '
        Me.btnShipLabels.BackColor = System.Drawing.Color.DarkGray
        Me.btnShipLabels.FlatAppearance.BorderSize = 0
        Me.btnShipLabels.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnShipLabels.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnShipLabels.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShipLabels.Image = CType(resources.GetObject("btnShipLabels.Image"), System.Drawing.Image)
        Me.btnShipLabels.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShipLabels.Location = New System.Drawing.Point(630, 41)
        Me.btnShipLabels.Name = "btnShipLabels"
        Me.btnShipLabels.Size = New System.Drawing.Size(200, 80)
        Me.btnShipLabels.TabIndex = 5
        Me.btnShipLabels.Text = "Shipping Labels"
        Me.btnShipLabels.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShipLabels.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnShipLabels.UseVisualStyleBackColor = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(842, 163)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.btnOrderEditor)
        Me.Controls.Add(Me.btnImportQFiles)
        Me.Controls.Add(Me.btnFormScanner)
        Me.Controls.Add(Me.btnShipLabels)
        Me.Controls.Add(Me.staMain)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.staMain.ResumeLayout(False)
        Me.staMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents mnuMain As MenuStrip
    Friend WithEvents mnuFile As ToolStripMenuItem
    Friend WithEvents mnuFile_Exit As ToolStripMenuItem
    Friend WithEvents staMain As StatusStrip
    Friend WithEvents staMain_Info As ToolStripStatusLabel
    Friend WithEvents staMain_Version As ToolStripStatusLabel
    Friend WithEvents staMain_User As ToolStripStatusLabel
    Friend WithEvents staMain_Date As ToolStripStatusLabel
    Friend WithEvents mnuHelp As ToolStripMenuItem
    Friend WithEvents mnuHelp_Support As ToolStripMenuItem
    Friend WithEvents mnuReports As ToolStripMenuItem
    Friend WithEvents mnuReports_NoModel As ToolStripMenuItem
    Friend WithEvents btnOrderEditor As Button
    Friend WithEvents btnImportQFiles As Button
    Friend WithEvents btnFormScanner As Button
    Friend WithEvents btnShipLabels As Button
End Class
