Option Explicit On
Option Strict On
Option Infer On

''' <summary>
''' Modal text prompt. Show returns the trimmed text on Enter, or Nothing on Escape.
''' </summary>
Public Class frmInpBox

#Region "Private Declarations"

    Private m_strInput As String = Nothing

#End Region

#Region "Methods"

    'Ensure the form is centered at its parent
    Private Sub frmInpBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CenterToParent()

    End Sub

    'Clean up the form
    Private Sub frmInpBox_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Me.Dispose()

    End Sub

    'Opens the input box and returns the user inputted string
    Public Function Show(ByVal Message As String, Optional ByVal CharacterLimit As Integer = 50) As String

        'Replace occurrences of "\n" with a carriage return
        lblMessage.Text = Message.Replace("\n", Environment.NewLine)

        'If CharacterLimit is set then update the txtInput field.
        If CharacterLimit < 50 Or CharacterLimit > 0 Then txtInput.MaxLength = CharacterLimit

        'Show the form
        Me.ShowDialog()

        'Return the users input
        Return m_strInput

    End Function

    'Check the users keypresses and give/cancel a result
    Private Sub txtInput_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput.KeyDown

        ' Setting DialogResult closes the modal form. If it is closed any other way, Show returns
        ' Nothing because m_strInput starts as Nothing.
        Select Case e.KeyValue
            Case Keys.Return
                m_strInput = txtInput.Text.Trim
                Me.DialogResult = DialogResult.OK
            Case Keys.Escape
                m_strInput = Nothing
                Me.DialogResult = DialogResult.Cancel
        End Select

    End Sub

#End Region

End Class
