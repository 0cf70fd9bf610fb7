''' <summary>
''' Clicking the chat menu item shows the glennchat form, using its default instance.
''' </summary>
Public Class applewizkid

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        glennchat.Show()
    End Sub

End Class
