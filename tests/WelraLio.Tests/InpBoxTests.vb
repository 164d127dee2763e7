''' <summary>
''' Checks that the input box's Show gives back the typed text trimmed when Return is pressed, and
''' Nothing when Escape is pressed even with text typed; each keystroke is registered through
''' WhenShown before Show, which returns only once the box closes.
''' </summary>
Public Class InpBoxTests

    <Fact>
    Public Sub ShowReturnsTrimmedTextOnEnterAndNothingOnEscape()
        WhenShown(Of frmInpBox)(Sub(f)
                                    f.txtInput.Text = "  70001 "
                                    PressKey(f.txtInput, Keys.Return)
                                End Sub)
        Assert.Equal("70001", New frmInpBox().Show("Order Number", 10))

        WhenShown(Of frmInpBox)(Sub(f)
                                    f.txtInput.Text = "70001"
                                    PressKey(f.txtInput, Keys.Escape)
                                End Sub)
        Assert.Null(New frmInpBox().Show("Order Number"))
    End Sub

End Class
