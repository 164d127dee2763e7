Imports System.IO
Imports System.Reflection

Public Class frmSupport

    Public Sub New()
        InitializeComponent()
        ' ProcessLink reads each label's target from its Tag, so every label it handles needs a
        ' Tag; only this first one is set here.
        With lnkLink1
            .Tag = "https://icons8.com/"
            .Text = "Icons8"
            .Visible = True
        End With
    End Sub

    Private Sub frmSupport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Prefixes the designer caption with the product name, so a caption "Help" for product
        ' "App" becomes "App Help".
        Me.Text = $"{My.Application.Info.ProductName} {Me.Text}"
        lblInfo.Text = clsUtility.AppInfo

        ' The change log is an embedded RTF resource named after the assembly; if it is missing,
        ' the stream is Nothing and the box stays empty.
        Using s = Assembly.GetExecutingAssembly().GetManifestResourceStream($"{My.Application.Info.AssemblyName}.App.rtf")
            If s IsNot Nothing Then
                Using sr As New StreamReader(s)
                    rtfChangeLog.Rtf = sr.ReadToEnd()
                End Using
            End If
        End Using

        ' Keeps a 28-pixel right margin: a label ending at 500 on a 480-wide form widens it to
        ' 528, which also becomes the minimum size.
        If lblInfo.Right > Me.Width - 28 Then
            Me.Width = lblInfo.Right + 28
            Me.MinimumSize = Me.Size
            CenterToScreen()
        End If
    End Sub

    Private Sub frmSupport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The form disposes itself on closing, so showing it again needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub frmSupport_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        CenterToScreen()
    End Sub

    Private Sub ProcessLink(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLink1.LinkClicked, lnkLink2.LinkClicked, lnkLink3.LinkClicked, lnkLink4.LinkClicked, lnkLink5.LinkClicked, lnkLink6.LinkClicked
        With DirectCast(sender, LinkLabel)
            clsUtility.ProcessLink(.Tag.ToString)
            .LinkVisited = True
        End With
    End Sub

    Private Sub ProcessMail(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrimary_Email.LinkClicked, lnkSecondary_Email.LinkClicked
        With DirectCast(sender, LinkLabel)
            ' The mail subject is the app title plus version, and no body is passed.
            clsUtility.ProcessMail(.Text, $"{My.Application.Info.Title} {clsUtility.AppVersion}", Nothing)
            .LinkVisited = True
        End With
    End Sub
End Class
