''' <summary>
''' The Chat menu item shows thelionsden, which ChatSelect also opens.
''' </summary>
Public Class brandon

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        thelionsden.Show()
    End Sub
End Class
