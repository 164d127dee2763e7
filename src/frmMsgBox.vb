''' <summary>
''' A modal message box. Show sets the title, turns literal "\n" sequences into line breaks, brings
''' one of three stacked icon pictures to the front, and sets the two buttons' captions and results
''' for the reply mode. It then blocks in ShowDialog and returns the form's result. On load, long
''' text enlarges the form and adds a scrollbar. Closing disposes the form, so an instance serves
''' one call.
''' </summary>
Public Class frmMsgBox

    Public Enum MsgReply As Integer
        Ok = 0
        OkCancel = 1
        YesNo = 2
    End Enum

    Public Enum MsgIcon As Integer
        Information = 0
        Question = 1
        Warning = 2
    End Enum

    Private Sub frmMsgBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Either 8 short lines or 201 characters is enough to switch to the larger 640x480 layout.
        If txtMessage.Lines.Length > 7 Or txtMessage.TextLength > 200 Then
            Me.Size = New Size(640, 480)
            Me.MinimumSize = Me.Size
            txtMessage.ScrollBars = ScrollBars.Vertical
        End If
        Me.CenterToScreen()
    End Sub

    Private Sub frmMsgBox_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmMsgBox_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
        CenterToScreen()
    End Sub

    Public Shadows Function Show(ByVal Title As String, ByVal Message As String, Optional Icon As MsgIcon = MsgIcon.Information, Optional Reply As MsgReply = MsgReply.Ok) As DialogResult
        Me.Text = Title
        ' Matches the two characters backslash and n, since VB string literals have no escapes.
        Me.txtMessage.Text = Message.Replace("\n", Environment.NewLine)
        Select Case Icon
            Case MsgIcon.Information
                picInformation.BringToFront()
            Case MsgIcon.Question
                picQuestion.BringToFront()
            Case MsgIcon.Warning
                picWarning.BringToFront()
        End Select
        Select Case Reply
            Case MsgReply.Ok
                With Me.btnTrue
                    ' Moves OK into Cancel's slot so the single button sits where Cancel would.
                    .Left = btnFalse.Left
                    .DialogResult = Windows.Forms.DialogResult.OK
                End With
                ' Cancel, under OK, leaves the focus and Enter to OK.
                btnFalse.Visible = False
            Case MsgReply.OkCancel
                Me.btnTrue.DialogResult = Windows.Forms.DialogResult.OK
                Me.btnFalse.DialogResult = Windows.Forms.DialogResult.Cancel
            Case MsgReply.YesNo
                With Me.btnTrue
                    .Text = "YES"
                    .DialogResult = Windows.Forms.DialogResult.Yes
                End With
                With Me.btnFalse
                    .Text = "NO"
                    .DialogResult = Windows.Forms.DialogResult.No
                End With
        End Select
        ' Load fires here, after the text is set, so the size check sees the message.
        Me.ShowDialog()
        Return Me.DialogResult
    End Function

End Class
