''' <summary>
''' Shows atmosphir whenever the Chat menu item is clicked, wired through Handles.
''' </summary>
Public Class kaiserg

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        atmosphir.Show()
    End Sub
End Class
