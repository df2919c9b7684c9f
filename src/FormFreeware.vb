Public Class FormFreeware
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Change the color of the link text by setting LinkVisited to True.
        LinkLabel1.LinkVisited = True
        ' Opens the default browser; this address is separate from LinkLabel1.Text, so change both
        ' together.
        System.Diagnostics.Process.Start("http://www.clockmaker.example/sillyclocks")
    End Sub
End Class
