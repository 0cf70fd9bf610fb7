''' <summary>
''' Holds a single handler subscribed, via its Handles clause, to ChatToolStripMenuItem's Click
''' event.
''' </summary>
Public Class morgan

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click

    End Sub
End Class
