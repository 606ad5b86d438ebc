' Dialog that closes from its button and, on a link click, marks the link visited and opens a web
' page through the shell.
Imports System.Windows.Forms

Public Class FormFreeware

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Set before launching, so the link shows as visited even if starting the page fails.
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.dralarel.com/sillyart")
    End Sub

End Class
