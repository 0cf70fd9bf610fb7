''' <summary>
''' Clicking the chat menu item shows the atmosphir form, using its default instance.
''' </summary>
Public Class adz

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        atmosphir.Show()
    End Sub

End Class
