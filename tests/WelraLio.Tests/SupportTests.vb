Public Class SupportTests

    ' Clicks a link of the Support screen with BROWSER set to a recorder, and returns the address
    ' that the desktop's opener handed on to it.
    Private Shared Function ClickLink(Link As Func(Of frmSupport, LinkLabel)) As String
        Dim strFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim strRecorder As String = Path.Combine(strFolder, "browser")
        Dim strRecord As String = Path.Combine(strFolder, "opened")
        ' The script writes its first argument, unquoted and with no newline, to the record file.
        File.WriteAllText(strRecorder, $"#!/bin/sh{vbLf}printf '%s' ""$1"" > '{strRecord}'{vbLf}")
        Process.Start("chmod", $"+x ""{strRecorder}""").WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", strRecorder)
        WhenShown(Of frmSupport)(Sub(f)
                                     ' OnLinkClicked is protected, so reflection raises the click
                                     ' for the control's first link.
                                     With Link(f)
                                         GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                             Invoke(Link(f), {New LinkLabelLinkClickedEventArgs(.Links(0))})
                                     End With
                                     CloseWindow(f)
                                 End Sub)
        Call New frmSupport().ShowDialog()
        ' The opener runs in its own process, so the file is polled for up to 20 seconds. The
        ' extra 200 ms lets printf finish writing.
        Dim datUntil As Date = Date.Now.AddSeconds(20)
        While Not File.Exists(strRecord) AndAlso Date.Now < datUntil
            Threading.Thread.Sleep(100)
        End While
        Threading.Thread.Sleep(200)
        Return File.ReadAllText(strRecord)
    End Function

    <Fact>
    Public Sub Icons8LinkOpensItsAddress()
        Assert.Equal("https://icons8.com/", ClickLink(Function(f) f.lnkLink1))
    End Sub

    <Fact>
    Public Sub SupportAddressOpensAMailWithTitleAndVersion()
        ' In the subject, spaces are encoded as %20 and the version's colon as %3A.
        Assert.Equal($"mailto:jexample@labels.example?subject=WelraLio%20{clsUtility.AppVersion().Replace(" ", "%20").Replace(":", "%3A")}&body=", ClickLink(Function(f) f.lnkSecondary_Email))
    End Sub

End Class
