' Handles clicks on the form's link labels; most hand the label's own text to the system shell and
' then mark the label visited, one opens a fixed address, and one only shows an information box.
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    Private Sub lnkThread_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkThread.LinkClicked
        ' The displayed text doubles as the target, so changing the label's text changes what
        ' opens; it must be something the shell can start.
        System.Diagnostics.Process.Start(lnkThread.Text)
        ' Runs only after Start returns, switching the label to its visited colour.
        lnkThread.LinkVisited = True
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel1.Text)
        LinkLabel1.LinkVisited = True
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel2.Text)
        LinkLabel2.LinkVisited = True
    End Sub

    Private Sub txtLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles txtLink.LinkClicked
        ' Nothing is opened here; this link only shows a message.
        MsgBox("Currently unsupported. PM me or post in the thread if you want to create the web version.", MsgBoxStyle.Information, ";_;")
    End Sub

    Private Sub lnkUpdates_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUpdates.LinkClicked
        ' Unlike the other handlers, the target here is fixed in code rather than read from the
        ' label's text.
        System.Diagnostics.Process.Start("http://flyff-forum.gpotato.com/viewtopic.php?f=12&t=2646602")
        lnkUpdates.LinkVisited = True
    End Sub


End Class
