<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal windows from inside their own message loop: a timer on the test's
''' thread waits for a window of the given type and hands it to the test's step.
''' </summary>
Public Module Ui

    ''' <summary>
    ''' Runs Action on the first open form of type T once it has loaded: it must be seen on two
    ''' ticks running, since a form's Load may let a tick through (Application.DoEvents).
    ''' Returns the waiting timer, which a test that expects no such window disposes.
    ''' </summary>
    Public Function WhenShown(Of T As Form)(Action As Action(Of T), Optional TypeName As String = Nothing) As Timer
        Dim tmrWait As New Timer With {.Interval = 100}
        Dim frmSeen As T = Nothing
        AddHandler tmrWait.Tick, Sub()
                                     Dim frmOpen As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (TypeName Is Nothing OrElse f.GetType().Name = TypeName))
                                     If frmOpen Is Nothing OrElse frmOpen IsNot frmSeen Then
                                         frmSeen = frmOpen
                                         Return
                                     End If
                                     tmrWait.Dispose()
                                     Action(frmOpen)
                                 End Sub
        tmrWait.Start()
        Return tmrWait
    End Function

    ''' <summary>Raises a key press on a control as the keyboard would.</summary>
    Public Sub PressKey(Target As Control, Key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {New KeyEventArgs(Key)})
    End Sub

    ''' <summary>Closes a modal window as its close button does.</summary>
    Public Sub CloseWindow(Target As Form)
        Target.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Hands the text of the next message box to Action, then answers it with the button named
    ''' Answer, or closes it.
    ''' </summary>
    Public Function WhenMessage(Action As Action(Of String), Optional Answer As String = Nothing) As Timer
        Return WhenShown(Of Form)(Sub(f)
                               Action(f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Aggregate(f.Text, Function(a, b) a & " " & b))
                               Dim btnAnswer As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
                               If btnAnswer Is Nothing Then f.Close() Else btnAnswer.PerformClick()
                           End Sub, "MessageBoxForm")
    End Function

End Module
