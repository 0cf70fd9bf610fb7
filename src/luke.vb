''' <summary>
''' Shows lukechat whenever the Chat menu item is clicked, wired through Handles.
''' </summary>
Public Class luke

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        lukechat.Show()
    End Sub
End Class
