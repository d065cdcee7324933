' Small dialog form: the close button closes it, and clicking the link label marks the link
' visited, then passes a web address to Process.Start.
Option Explicit On
Imports System.Windows.Forms

Public Class FormFreeware
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Set link to visited
        LinkLabel1.LinkVisited = True
        ' LinkVisited is set before this call, so the link stays marked visited even if
        ' Process.Start throws.
        System.Diagnostics.Process.Start("http://www.freeware-home.example/sillywords")
    End Sub
End Class
