''' <summary>
''' Start-up screen with the product name and version information. It closes by itself after a
''' short while, or sooner on a click or a key.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProduct.Text = My.Application.Info.ProductName
        lblInfo.Text = clsUtility.AppInfo()
        tmrClose.Start()
    End Sub

    Private Sub CloseSplash(sender As Object, e As EventArgs) Handles tmrClose.Tick, MyBase.Click, lblProduct.Click, lblInfo.Click, MyBase.KeyDown
        tmrClose.Stop()
        Me.Close()
    End Sub

End Class
