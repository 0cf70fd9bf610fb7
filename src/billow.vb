''' <summary>
''' Clicking the chat menu item shows the mbtechtalk form, using its default instance.
''' </summary>
Public Class billow

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        mbtechtalk.Show()
    End Sub
End Class
