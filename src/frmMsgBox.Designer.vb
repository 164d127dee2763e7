<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMsgBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMsgBox))
        Me.picInformation = New System.Windows.Forms.PictureBox()
        Me.picQuestion = New System.Windows.Forms.PictureBox()
        Me.picWarning = New System.Windows.Forms.PictureBox()
        Me.btnFalse = New System.Windows.Forms.Button()
        Me.btnTrue = New System.Windows.Forms.Button()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        CType(Me.picInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuestion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picInformation
        '
        Me.picInformation.Image = CType(resources.GetObject("picInformation.Image"), System.Drawing.Image)
        Me.picInformation.Location = New System.Drawing.Point(12, 12)
        Me.picInformation.Name = "picInformation"
        Me.picInformation.Size = New System.Drawing.Size(48, 48)
        Me.picInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picInformation.TabIndex = 0
        Me.picInformation.TabStop = False
        '
        'picQuestion
        '
        Me.picQuestion.Image = CType(resources.GetObject("picQuestion.Image"), System.Drawing.Image)
        Me.picQuestion.Location = New System.Drawing.Point(12, 12)
        Me.picQuestion.Name = "picQuestion"
        Me.picQuestion.Size = New System.Drawing.Size(48, 48)
        Me.picQuestion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuestion.TabIndex = 1
        Me.picQuestion.TabStop = False
        '
        'picWarning
        '
        Me.picWarning.Image = CType(resources.GetObject("picWarning.Image"), System.Drawing.Image)
        Me.picWarning.Location = New System.Drawing.Point(12, 12)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(48, 48)
        Me.picWarning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picWarning.TabIndex = 2
        Me.picWarning.TabStop = False
        '
        'btnFalse
        '
        Me.btnFalse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFalse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFalse.Location = New System.Drawing.Point(364, 154)
        Me.btnFalse.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFalse.Name = "btnFalse"
        Me.btnFalse.Size = New System.Drawing.Size(73, 29)
        Me.btnFalse.TabIndex = 1
        Me.btnFalse.Text = "CANCEL"
        Me.btnFalse.UseVisualStyleBackColor = True
        '
        'btnTrue
        '
        Me.btnTrue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTrue.Location = New System.Drawing.Point(283, 154)
        Me.btnTrue.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTrue.Name = "btnTrue"
        Me.btnTrue.Size = New System.Drawing.Size(73, 29)
        Me.btnTrue.TabIndex = 2
        Me.btnTrue.Text = "OK"
        Me.btnTrue.UseVisualStyleBackColor = True
        '
        'txtMessage
        '
        Me.txtMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.BackColor = System.Drawing.Color.DarkGray
        Me.txtMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMessage.ForeColor = System.Drawing.Color.Black
        Me.txtMessage.Location = New System.Drawing.Point(66, 12)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(371, 135)
        Me.txtMessage.TabIndex = 0
        Me.txtMessage.TabStop = False
        '
        'frmMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(449, 196)
        Me.Controls.Add(Me.picInformation)
        Me.Controls.Add(Me.picQuestion)
        Me.Controls.Add(Me.picWarning)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.btnTrue)
        Me.Controls.Add(Me.btnFalse)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(465, 235)
        Me.Name = "frmMsgBox"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.picInformation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picInformation As PictureBox
    Friend WithEvents picQuestion As PictureBox
    Friend WithEvents picWarning As PictureBox
    Friend WithEvents btnFalse As Button
    Friend WithEvents btnTrue As Button
    Friend WithEvents txtMessage As TextBox
End Class
