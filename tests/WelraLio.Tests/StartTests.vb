''' <summary>
''' Runs the whole application through My.MyApplication.Run. It captures the splash product and info
''' text, then the main window's title, version and user panels. It leaves by clicking File &gt;
''' Exit, so Run returns and the captured values can be checked.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsSplashThenMainWindowAndExitCloses()
        Dim strSplash As String = Nothing
        Dim strTitle As String = Nothing, strVersion As String = Nothing, strUser As String = Nothing
        WhenShown(Of frmSplash)(Sub(f) strSplash = f.lblProduct.Text & "|" & f.lblInfo.Text)
        WhenShown(Of frmMain)(Sub(f)
                                  strTitle = f.Text
                                  strVersion = f.staMain_Version.Text
                                  strUser = f.staMain_User.Text
                                  f.mnuFile_Exit.PerformClick()
                              End Sub)

        ' Run blocks until the main window closes, so both waiters are registered before it.
        Call New My.MyApplication().Run(New String() {})

        Assert.Equal("WelraLio|" & clsUtility.AppInfo(), strSplash)
        Assert.Equal("WelraLio", strTitle)
        Assert.Matches("^v\d+\.\d+ Build:\d+$", strVersion)
        Assert.Equal(Environment.UserName.ToLower(), strUser)
    End Sub

End Class
