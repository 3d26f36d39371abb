' About dialog: OK disposes the form, and clicking the link label asks the system to open a fixed
' web address in its default handler.
Option Explicit On
Public Class HelpAbout

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Disposing the form also closes it, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub Linklbl1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linklbl1.LinkClicked
        System.Diagnostics.Process.Start("http://www.ahp-author.example/")
    End Sub

End Class
