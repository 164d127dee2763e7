<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal windows from inside their own message loop: a timer on the test's
''' thread waits for a window of the given type and hands it to the test's step.
''' </summary>
Public Module Ui

    ''' <summary>Runs Action on the first open form of type T, once it has loaded.</summary>
    Public Sub WhenShown(Of T As Form)(Action As Action(Of T))
        Dim tmrWait As New Timer With {.Interval = 100}
        AddHandler tmrWait.Tick, Sub()
                                     Dim frmOpen As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                     If frmOpen Is Nothing Then Return
                                     tmrWait.Dispose()
                                     Action(frmOpen)
                                 End Sub
        tmrWait.Start()
    End Sub

    ''' <summary>Raises a key press on a control as the keyboard would.</summary>
    Public Sub PressKey(Target As Control, Key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {New KeyEventArgs(Key)})
    End Sub

    ''' <summary>The text of the first open message box, which is then closed.</summary>
    Public Sub WhenMessage(Action As Action(Of String))
        WhenShown(Of Form)(Sub(f)
                               If f.GetType().Name <> "MessageBoxForm" Then Return
                               Action(f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Aggregate(f.Text, Function(a, b) a & " " & b))
                               f.Close()
                           End Sub)
    End Sub

End Module
