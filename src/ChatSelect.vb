''' <summary>
''' Opens a chat window picked by name: clicking Button1 compares the Chat control's text with a
''' fixed set of labels and shows the form paired with the matching one. Text that matches no label
''' opens nothing.
''' </summary>
Public Class ChatSelect

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' These are separate If tests, but every label differs, so one click shows at most one
        ' form.
        If Chat.Text = "Evviza Industries" Then
            landorchat.Show()
        End If

        If Chat.Text = "Alliance Chat" Then
            alliance.Show()
        End If

        If Chat.Text = "MB Tech Talk" Then
            mbtechtalk.Show()
        End If

        If Chat.Text = "PC-Tech" Then
            pc_tech.Show()
        End If

        If Chat.Text = "Jastas Live" Then
            jastaslive.Show()
        End If

        If Chat.Text = "The Lions Den" Then
            thelionsden.Show()
        End If

        If Chat.Text = "The Lizard Lounge" Then
            thelizardlounge.Show()
        End If

        If Chat.Text = "Blu3Lant3rn" Then
            bluelantern.Show()
        End If

        ' A label need not match its form's name; this one opens dylanchat.
        If Chat.Text = "Sam Rivers Live" Then
            dylanchat.Show()
        End If

        If Chat.Text = "Atmosphir" Then
            atmosphir.Show()
        End If

        If Chat.Text = "Neag Chat" Then
            neagschat.Show()
        End If

        If Chat.Text = "Luke Chat" Then
            lukechat.Show()
        End If

        If Chat.Text = "JR's Chat" Then
            JRChat.Show()
        End If

    End Sub
End Class
