''' <summary>
''' Main window: each button shows the default instance of one window.
''' </summary>
Public Class Main

    ''' <summary>
    ''' MainWindowButtonsOpenTheirWindows clicks Button1 through Button12 in order and expects
    ''' Dylan, Neag, adz, applewizkid, billow, brandon, evviza, kaiserg, luke, morgan, ChatSelect
    ''' and other_tools, so remapping a handler here must be matched in that test.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show on the default instance reuses one form per type while it is not disposed, so a
        ' second click does not open a second Dylan window.
        Dylan.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Neag.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        adz.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        applewizkid.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        billow.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        brandon.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        evviza.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        kaiserg.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        luke.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        morgan.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' ChatSelect opens a chat window only when the room name in its Chat box matches exactly,
        ' which its test checks with Lions Den against The Lions Den.
        ChatSelect.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        other_tools.Show()
    End Sub
End Class
