<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSupport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupport))
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.grpPrimary = New System.Windows.Forms.GroupBox()
        Me.tlpPrimary = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPrimary_Name = New System.Windows.Forms.Label()
        Me.lnkPrimary_Email = New System.Windows.Forms.LinkLabel()
        Me.lblPrimary_Phone = New System.Windows.Forms.Label()
        Me.grpChangeLog = New System.Windows.Forms.GroupBox()
        Me.rtfChangeLog = New System.Windows.Forms.RichTextBox()
        Me.grpAcknowledgments = New System.Windows.Forms.GroupBox()
        Me.tlpAcknowledgments = New System.Windows.Forms.TableLayoutPanel()
        Me.lnkLink1 = New System.Windows.Forms.LinkLabel()
        Me.lnkLink2 = New System.Windows.Forms.LinkLabel()
        Me.lnkLink3 = New System.Windows.Forms.LinkLabel()
        Me.lnkLink4 = New System.Windows.Forms.LinkLabel()
        Me.lnkLink5 = New System.Windows.Forms.LinkLabel()
        Me.lnkLink6 = New System.Windows.Forms.LinkLabel()
        Me.grpSecondary = New System.Windows.Forms.GroupBox()
        Me.tlpSecondary = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSecondary_Name = New System.Windows.Forms.Label()
        Me.lnkSecondary_Email = New System.Windows.Forms.LinkLabel()
        Me.lblSecondary_Phone = New System.Windows.Forms.Label()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.grpPrimary.SuspendLayout()
        Me.tlpPrimary.SuspendLayout()
        Me.grpChangeLog.SuspendLayout()
        Me.grpAcknowledgments.SuspendLayout()
        Me.tlpAcknowledgments.SuspendLayout()
        Me.grpSecondary.SuspendLayout()
        Me.tlpSecondary.SuspendLayout()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(12, 12)
        Me.picLogo.Margin = New System.Windows.Forms.Padding(3, 3, 3, 12)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(300, 75)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.LightGray
        Me.pnlMain.Controls.Add(Me.picLogo)
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(639, 99)
        Me.pnlMain.TabIndex = 0
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblInfo.Location = New System.Drawing.Point(323, 11)
        Me.lblInfo.Margin = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(198, 76)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "Application Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reserve" &
    "d" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version Information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'grpPrimary
        '
        Me.grpPrimary.Controls.Add(Me.tlpPrimary)
        Me.grpPrimary.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grpPrimary.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpPrimary.Location = New System.Drawing.Point(12, 105)
        Me.grpPrimary.Name = "grpPrimary"
        Me.grpPrimary.Size = New System.Drawing.Size(300, 100)
        Me.grpPrimary.TabIndex = 1
        Me.grpPrimary.TabStop = False
        Me.grpPrimary.Text = "Primary Support"
        '
        'tlpPrimary
        '
        Me.tlpPrimary.AutoSize = True
        Me.tlpPrimary.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpPrimary.ColumnCount = 1
        Me.tlpPrimary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpPrimary.Controls.Add(Me.lblPrimary_Name, 0, 0)
        Me.tlpPrimary.Controls.Add(Me.lnkPrimary_Email, 0, 1)
        Me.tlpPrimary.Controls.Add(Me.lblPrimary_Phone, 0, 2)
        Me.tlpPrimary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPrimary.Location = New System.Drawing.Point(3, 22)
        Me.tlpPrimary.Name = "tlpPrimary"
        Me.tlpPrimary.RowCount = 3
        Me.tlpPrimary.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPrimary.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPrimary.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPrimary.Size = New System.Drawing.Size(294, 75)
        Me.tlpPrimary.TabIndex = 0
        '
        'lblPrimary_Name
        '
        Me.lblPrimary_Name.AutoSize = True
        Me.lblPrimary_Name.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lblPrimary_Name.ForeColor = System.Drawing.Color.Black
        Me.lblPrimary_Name.Location = New System.Drawing.Point(3, 3)
        Me.lblPrimary_Name.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPrimary_Name.Name = "lblPrimary_Name"
        Me.lblPrimary_Name.Size = New System.Drawing.Size(126, 19)
        Me.lblPrimary_Name.TabIndex = 0
        Me.lblPrimary_Name.Text = "Alex Sample"
        Me.lblPrimary_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkPrimary_Email
        '
        Me.lnkPrimary_Email.AutoSize = True
        Me.lnkPrimary_Email.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkPrimary_Email.ForeColor = System.Drawing.Color.Black
        Me.lnkPrimary_Email.Location = New System.Drawing.Point(3, 28)
        Me.lnkPrimary_Email.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkPrimary_Email.Name = "lnkPrimary_Email"
        Me.lnkPrimary_Email.Size = New System.Drawing.Size(252, 19)
        Me.lnkPrimary_Email.TabIndex = 2
        Me.lnkPrimary_Email.TabStop = True
        Me.lnkPrimary_Email.Text = "alex.sample@mail.example"
        Me.lnkPrimary_Email.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrimary_Phone
        '
        Me.lblPrimary_Phone.AutoSize = True
        Me.lblPrimary_Phone.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lblPrimary_Phone.ForeColor = System.Drawing.Color.Black
        Me.lblPrimary_Phone.Location = New System.Drawing.Point(3, 53)
        Me.lblPrimary_Phone.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPrimary_Phone.Name = "lblPrimary_Phone"
        Me.lblPrimary_Phone.Size = New System.Drawing.Size(234, 19)
        Me.lblPrimary_Phone.TabIndex = 1
        Me.lblPrimary_Phone.Text = "x0100 / +1 (555) 010-0100"
        Me.lblPrimary_Phone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpChangeLog
        '
        Me.grpChangeLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpChangeLog.Controls.Add(Me.rtfChangeLog)
        Me.grpChangeLog.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grpChangeLog.ForeColor = System.Drawing.Color.SaddleBrown
        Me.grpChangeLog.Location = New System.Drawing.Point(327, 105)
        Me.grpChangeLog.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
        Me.grpChangeLog.Name = "grpChangeLog"
        Me.grpChangeLog.Size = New System.Drawing.Size(300, 312)
        Me.grpChangeLog.TabIndex = 4
        Me.grpChangeLog.TabStop = False
        Me.grpChangeLog.Text = "ChangeLog"
        '
        'rtfChangeLog
        '
        Me.rtfChangeLog.BackColor = System.Drawing.Color.DarkGray
        Me.rtfChangeLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfChangeLog.DetectUrls = False
        Me.rtfChangeLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtfChangeLog.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.rtfChangeLog.ForeColor = System.Drawing.Color.Black
        Me.rtfChangeLog.Location = New System.Drawing.Point(3, 22)
        Me.rtfChangeLog.MaxLength = 32767
        Me.rtfChangeLog.Name = "rtfChangeLog"
        Me.rtfChangeLog.ReadOnly = True
        Me.rtfChangeLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtfChangeLog.ShortcutsEnabled = False
        Me.rtfChangeLog.Size = New System.Drawing.Size(294, 287)
        Me.rtfChangeLog.TabIndex = 0
        Me.rtfChangeLog.Text = ""
        '
        'grpAcknowledgments
        '
        Me.grpAcknowledgments.Controls.Add(Me.tlpAcknowledgments)
        Me.grpAcknowledgments.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grpAcknowledgments.ForeColor = System.Drawing.Color.Purple
        Me.grpAcknowledgments.Location = New System.Drawing.Point(12, 317)
        Me.grpAcknowledgments.Name = "grpAcknowledgments"
        Me.grpAcknowledgments.Size = New System.Drawing.Size(300, 100)
        Me.grpAcknowledgments.TabIndex = 3
        Me.grpAcknowledgments.TabStop = False
        Me.grpAcknowledgments.Text = "Acknowledgments"
        '
        'tlpAcknowledgments
        '
        Me.tlpAcknowledgments.AutoSize = True
        Me.tlpAcknowledgments.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpAcknowledgments.ColumnCount = 2
        Me.tlpAcknowledgments.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAcknowledgments.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpAcknowledgments.Controls.Add(Me.lnkLink1, 0, 0)
        Me.tlpAcknowledgments.Controls.Add(Me.lnkLink2, 0, 1)
        Me.tlpAcknowledgments.Controls.Add(Me.lnkLink3, 0, 2)
        Me.tlpAcknowledgments.Controls.Add(Me.lnkLink4, 1, 0)
        Me.tlpAcknowledgments.Controls.Add(Me.lnkLink5, 1, 1)
        Me.tlpAcknowledgments.Controls.Add(Me.lnkLink6, 1, 2)
        Me.tlpAcknowledgments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAcknowledgments.Location = New System.Drawing.Point(3, 22)
        Me.tlpAcknowledgments.Name = "tlpAcknowledgments"
        Me.tlpAcknowledgments.RowCount = 3
        Me.tlpAcknowledgments.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAcknowledgments.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAcknowledgments.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpAcknowledgments.Size = New System.Drawing.Size(294, 75)
        Me.tlpAcknowledgments.TabIndex = 0
        '
        'lnkLink1
        '
        Me.lnkLink1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lnkLink1.AutoSize = True
        Me.lnkLink1.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkLink1.ForeColor = System.Drawing.Color.Black
        Me.lnkLink1.Location = New System.Drawing.Point(3, 3)
        Me.lnkLink1.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkLink1.Name = "lnkLink1"
        Me.lnkLink1.Size = New System.Drawing.Size(81, 19)
        Me.lnkLink1.TabIndex = 0
        Me.lnkLink1.TabStop = True
        Me.lnkLink1.Text = "lnkLink1"
        Me.lnkLink1.Visible = False
        '
        'lnkLink2
        '
        Me.lnkLink2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lnkLink2.AutoSize = True
        Me.lnkLink2.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkLink2.ForeColor = System.Drawing.Color.Black
        Me.lnkLink2.Location = New System.Drawing.Point(3, 28)
        Me.lnkLink2.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkLink2.Name = "lnkLink2"
        Me.lnkLink2.Size = New System.Drawing.Size(81, 19)
        Me.lnkLink2.TabIndex = 1
        Me.lnkLink2.TabStop = True
        Me.lnkLink2.Text = "lnkLink2"
        Me.lnkLink2.Visible = False
        '
        'lnkLink3
        '
        Me.lnkLink3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lnkLink3.AutoSize = True
        Me.lnkLink3.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkLink3.ForeColor = System.Drawing.Color.Black
        Me.lnkLink3.Location = New System.Drawing.Point(3, 53)
        Me.lnkLink3.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkLink3.Name = "lnkLink3"
        Me.lnkLink3.Size = New System.Drawing.Size(81, 19)
        Me.lnkLink3.TabIndex = 2
        Me.lnkLink3.TabStop = True
        Me.lnkLink3.Text = "lnkLink3"
        Me.lnkLink3.Visible = False
        '
        'lnkLink4
        '
        Me.lnkLink4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lnkLink4.AutoSize = True
        Me.lnkLink4.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkLink4.ForeColor = System.Drawing.Color.Black
        Me.lnkLink4.Location = New System.Drawing.Point(90, 3)
        Me.lnkLink4.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkLink4.Name = "lnkLink4"
        Me.lnkLink4.Size = New System.Drawing.Size(81, 19)
        Me.lnkLink4.TabIndex = 3
        Me.lnkLink4.TabStop = True
        Me.lnkLink4.Text = "lnkLink4"
        Me.lnkLink4.Visible = False
        '
        'lnkLink5
        '
        Me.lnkLink5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lnkLink5.AutoSize = True
        Me.lnkLink5.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkLink5.ForeColor = System.Drawing.Color.Black
        Me.lnkLink5.Location = New System.Drawing.Point(90, 28)
        Me.lnkLink5.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkLink5.Name = "lnkLink5"
        Me.lnkLink5.Size = New System.Drawing.Size(81, 19)
        Me.lnkLink5.TabIndex = 4
        Me.lnkLink5.TabStop = True
        Me.lnkLink5.Text = "lnkLink5"
        Me.lnkLink5.Visible = False
        '
        'lnkLink6
        '
        Me.lnkLink6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lnkLink6.AutoSize = True
        Me.lnkLink6.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkLink6.ForeColor = System.Drawing.Color.Black
        Me.lnkLink6.Location = New System.Drawing.Point(90, 53)
        Me.lnkLink6.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkLink6.Name = "lnkLink6"
        Me.lnkLink6.Size = New System.Drawing.Size(81, 19)
        Me.lnkLink6.TabIndex = 5
        Me.lnkLink6.TabStop = True
        Me.lnkLink6.Text = "lnkLink6"
        Me.lnkLink6.Visible = False
        '
        'grpSecondary
        '
        Me.grpSecondary.Controls.Add(Me.tlpSecondary)
        Me.grpSecondary.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grpSecondary.ForeColor = System.Drawing.Color.DarkRed
        Me.grpSecondary.Location = New System.Drawing.Point(12, 211)
        Me.grpSecondary.Name = "grpSecondary"
        Me.grpSecondary.Size = New System.Drawing.Size(300, 100)
        Me.grpSecondary.TabIndex = 2
        Me.grpSecondary.TabStop = False
        Me.grpSecondary.Text = "Secondary Support"
        '
        'tlpSecondary
        '
        Me.tlpSecondary.AutoSize = True
        Me.tlpSecondary.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpSecondary.ColumnCount = 1
        Me.tlpSecondary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpSecondary.Controls.Add(Me.lblSecondary_Name, 0, 0)
        Me.tlpSecondary.Controls.Add(Me.lnkSecondary_Email, 0, 1)
        Me.tlpSecondary.Controls.Add(Me.lblSecondary_Phone, 0, 2)
        Me.tlpSecondary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSecondary.Location = New System.Drawing.Point(3, 22)
        Me.tlpSecondary.Name = "tlpSecondary"
        Me.tlpSecondary.RowCount = 3
        Me.tlpSecondary.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSecondary.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSecondary.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSecondary.Size = New System.Drawing.Size(294, 75)
        Me.tlpSecondary.TabIndex = 1
        '
        'lblSecondary_Name
        '
        Me.lblSecondary_Name.AutoSize = True
        Me.lblSecondary_Name.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lblSecondary_Name.ForeColor = System.Drawing.Color.Black
        Me.lblSecondary_Name.Location = New System.Drawing.Point(3, 3)
        Me.lblSecondary_Name.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSecondary_Name.Name = "lblSecondary_Name"
        Me.lblSecondary_Name.Size = New System.Drawing.Size(117, 19)
        Me.lblSecondary_Name.TabIndex = 0
        Me.lblSecondary_Name.Text = "Jordan Example"
        Me.lblSecondary_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkSecondary_Email
        '
        Me.lnkSecondary_Email.AutoSize = True
        Me.lnkSecondary_Email.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lnkSecondary_Email.ForeColor = System.Drawing.Color.Black
        Me.lnkSecondary_Email.Location = New System.Drawing.Point(3, 28)
        Me.lnkSecondary_Email.Margin = New System.Windows.Forms.Padding(3)
        Me.lnkSecondary_Email.Name = "lnkSecondary_Email"
        Me.lnkSecondary_Email.Size = New System.Drawing.Size(189, 19)
        Me.lnkSecondary_Email.TabIndex = 2
        Me.lnkSecondary_Email.TabStop = True
        Me.lnkSecondary_Email.Text = "jexample@labels.example"
        Me.lnkSecondary_Email.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSecondary_Phone
        '
        Me.lblSecondary_Phone.AutoSize = True
        Me.lblSecondary_Phone.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lblSecondary_Phone.ForeColor = System.Drawing.Color.Black
        Me.lblSecondary_Phone.Location = New System.Drawing.Point(3, 53)
        Me.lblSecondary_Phone.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSecondary_Phone.Name = "lblSecondary_Phone"
        Me.lblSecondary_Phone.Size = New System.Drawing.Size(0, 19)
        Me.lblSecondary_Phone.TabIndex = 1
        Me.lblSecondary_Phone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSupport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(639, 429)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.grpPrimary)
        Me.Controls.Add(Me.grpSecondary)
        Me.Controls.Add(Me.grpAcknowledgments)
        Me.Controls.Add(Me.grpChangeLog)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "frmSupport"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Support Information"
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.grpPrimary.ResumeLayout(False)
        Me.grpPrimary.PerformLayout()
        Me.tlpPrimary.ResumeLayout(False)
        Me.tlpPrimary.PerformLayout()
        Me.grpChangeLog.ResumeLayout(False)
        Me.grpAcknowledgments.ResumeLayout(False)
        Me.grpAcknowledgments.PerformLayout()
        Me.tlpAcknowledgments.ResumeLayout(False)
        Me.tlpAcknowledgments.PerformLayout()
        Me.grpSecondary.ResumeLayout(False)
        Me.grpSecondary.PerformLayout()
        Me.tlpSecondary.ResumeLayout(False)
        Me.tlpSecondary.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents pnlMain As Panel
    Friend WithEvents lblInfo As Label
    Friend WithEvents grpPrimary As GroupBox
    Friend WithEvents grpChangeLog As GroupBox
    Friend WithEvents grpAcknowledgments As GroupBox
    Friend WithEvents grpSecondary As GroupBox
    Friend WithEvents rtfChangeLog As RichTextBox
    Friend WithEvents tlpPrimary As TableLayoutPanel
    Friend WithEvents lblPrimary_Phone As Label
    Friend WithEvents lblPrimary_Name As Label
    Friend WithEvents lnkPrimary_Email As LinkLabel
    Friend WithEvents tlpSecondary As TableLayoutPanel
    Friend WithEvents lblSecondary_Phone As Label
    Friend WithEvents lblSecondary_Name As Label
    Friend WithEvents lnkSecondary_Email As LinkLabel
    Friend WithEvents tlpAcknowledgments As TableLayoutPanel
    Friend WithEvents lnkLink1 As LinkLabel
    Friend WithEvents lnkLink2 As LinkLabel
    Friend WithEvents lnkLink3 As LinkLabel
    Friend WithEvents lnkLink4 As LinkLabel
    Friend WithEvents lnkLink5 As LinkLabel
    Friend WithEvents lnkLink6 As LinkLabel
End Class
