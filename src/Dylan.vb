''' <summary>
''' Shows the dylanchat form when the Chat menu item is clicked.
''' </summary>
Public Class Dylan

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        dylanchat.Show()
    End Sub
End Class
