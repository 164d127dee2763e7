<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInpBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInpBox))
        Me.picHelp = New System.Windows.Forms.PictureBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        CType(Me.picHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picHelp
        '
        Me.picHelp.Image = CType(resources.GetObject("picHelp.Image"), System.Drawing.Image)
        Me.picHelp.Location = New System.Drawing.Point(12, 18)
        Me.picHelp.Name = "picHelp"
        Me.picHelp.Size = New System.Drawing.Size(48, 48)
        Me.picHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelp.TabIndex = 0
        Me.picHelp.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(66, 12)
        Me.lblMessage.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(459, 60)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInput
        '
        Me.txtInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInput.BackColor = System.Drawing.Color.DarkGray
        Me.txtInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInput.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.txtInput.ForeColor = System.Drawing.Color.DarkBlue
        Me.txtInput.Location = New System.Drawing.Point(12, 78)
        Me.txtInput.MaxLength = 40
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(513, 26)
        Me.txtInput.TabIndex = 1
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.lblInfo.ForeColor = System.Drawing.Color.DimGray
        Me.lblInfo.Location = New System.Drawing.Point(58, 110)
        Me.lblInfo.Margin = New System.Windows.Forms.Padding(3)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(423, 19)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.Text = "Press ENTER/RETURN to accept or ESC to cancel."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmInpBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(537, 141)
        Me.Controls.Add(Me.picHelp)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.lblInfo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(497, 180)
        Me.Name = "frmInpBox"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.picHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picHelp As PictureBox
    Friend WithEvents lblMessage As Label
    Friend WithEvents txtInput As TextBox
    Friend WithEvents lblInfo As Label
End Class
