Imports System.Net.Mail
Imports System.Net

''' <summary>
''' Tool window with four tabs. The social tab drives WebBrowser1 and the photo tab drives
''' WebBrowser3, each through its own back, refresh and forward images and site buttons. The invite
''' tab pairs each Invite button with the text box on its row.
''' </summary>
Public Class other_tools

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser6_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' GoBack returns False and does nothing when the browser has no earlier page, so a click at
    ''' the start of history has no effect.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        ' Refresh reloads the page WebBrowser1 is showing now, not the last URL a site button
        ' requested.
        WebBrowser1.Refresh()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' Like GoBack, GoForward returns False without navigating when there is no later page.
        WebBrowser1.GoForward()

    End Sub

    Private Sub PictureBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.facebook.com")
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.myspace.com")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.stumbleupon.com")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.twitter.com")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.youtube.com")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.digg.com")
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.picasaweb.google.com")
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate("www.app-home.example")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Sends one invitation to the address in TextBox1. Every Invite handler repeats these steps
    ''' with its own text box, so a change to server, sender, subject or body has to be made in all
    ''' nine.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        ' Port 587 with EnableSsl set means SmtpClient connects in plain text and then upgrades
        ' with STARTTLS. SmtpClient has no implicit-SSL mode, so a port that expects TLS from the
        ' first byte would not work with this setup.
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            ' To.Add parses the box text as an address list. An empty box throws ArgumentException and
            ' a malformed one throws FormatException. Comma-separated addresses all become recipients.
            mail.To.Add(TextBox1.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            ' Send is synchronous, so the window stays unresponsive until the server answers. The
            ' box is emptied and "Mail Sent!" shown only when Send returns without throwing.
            SmtpServer.Send(mail)
            TextBox1.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            ' A bad address or a failed send shows its error; the box keeps the typed address.
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as Button1_Click, but reads TextBox4, which sits on Button8's row. Pairing
    ''' follows row position, not control numbers.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox4.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox4.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps, for the third row: Button7 reads TextBox6.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox6.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox6.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps, for the fourth row: Button6 reads TextBox12.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox12.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox12.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps, for the fifth row: Button5 reads TextBox10.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox10.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox10.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same steps, for the sixth row: Button4 reads TextBox8.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox8.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox8.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps, for the seventh row: Button3 reads TextBox18.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox18.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox18.Clear()

            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps, for the eighth row: Button2 reads TextBox16.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox16.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox16.Clear()
            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps, for the bottom row: Button9 reads TextBox14.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Start of Invite Via Email Code http://msdn.microsoft.com/en-us/library/system.net.mail.mailmessage.aspx
        Dim SmtpServer As New SmtpClient()

        Dim mail As MailMessage
        SmtpServer.Credentials = New NetworkCredential(My.Settings.SmtpUser, My.Settings.SmtpPassword)
        'gmail port // usually gmail uses STARTTLS
        SmtpServer.Port = 587
        SmtpServer.Host = My.Settings.SmtpHost

        'This will take care of the SSL parts, if needed.
        SmtpServer.EnableSsl = True


        mail = New MailMessage()
        ' I prefer to use a real email so spam filters don't kick the
        ' message into the spam folder.
        mail.From = New MailAddress("sender@mail.example")
        Try
            mail.To.Add(TextBox14.Text)
            mail.Subject = "Your Invited To Join The Alliance"
            mail.Body = "A user of the application The Alliance Viewer invited you to the application! If you would like to find out more about this application blease visit either http://www.community.example/ or http://www.vendor.example/alliance/. Don't Let You Buddy Down!!! Join Alliance Viewer!"
            SmtpServer.Send(mail)
            TextBox14.Clear()
            MsgBox("Mail Sent!")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mail.Dispose()
            SmtpServer.Dispose()
        End Try
    End Sub

    Private Sub WebBrowser2_DocumentCompleted_1(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub PictureBox5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Back control for the photo tab. It moves WebBrowser3 only and, like GoBack above, does
    ''' nothing when there is no earlier page.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        WebBrowser3.GoBack()
    End Sub

    ''' <summary>
    ''' Reloads whatever WebBrowser3 is currently showing.
    ''' </summary>
    Private Sub PictureBox8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        WebBrowser3.Refresh()
    End Sub

    ''' <summary>
    ''' Forward control for the photo tab. It returns False without navigating when WebBrowser3 has
    ''' no later page.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        WebBrowser3.GoForward()
    End Sub

    ''' <summary>
    ''' Navigate returns before the page loads, and Current is set from a fixed string. The label
    ''' therefore shows the site requested, not the page reached after redirects, link clicks or
    ''' back and forward.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        WebBrowser1.Navigate("www.facebook.com")
        Current.Text = "Current URL: http://www.facebook.com/"
    End Sub

    ''' <summary>
    ''' Same pattern as Button10_Click: the label text is written by hand and must be kept in step
    ''' with the Navigate argument.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        WebBrowser1.Navigate("www.myspace.com")
        Current.Text = "Current URL: http://www.myspace.com/"
    End Sub

    ''' <summary>
    ''' Same pattern: Navigate target and label text are two separate literals.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        WebBrowser1.Navigate("www.community.example")
        Current.Text = "Current URL: http://www.community.example/"
    End Sub

    ''' <summary>
    ''' Same pattern: Navigate target and label text are two separate literals.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        WebBrowser1.Navigate("www.twitter.com")
        Current.Text = "Current URL: http://www.twitter.com/"
    End Sub

    ''' <summary>
    ''' Same pattern: Navigate target and label text are two separate literals.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        WebBrowser1.Navigate("www.app-home.example")
        Current.Text = "Current URL: http://www.app-home.example/"
    End Sub

    ''' <summary>
    ''' Current2 plays the same role for WebBrowser3 as Current does for WebBrowser1. It is likewise
    ''' not updated by navigation inside the page.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        WebBrowser3.Navigate("www.picasa.google.com")
        Current2.Text = "Current URL: http://www.picasa.google.com/"
    End Sub

    ''' <summary>
    ''' Same pattern as Button19_Click for the photo tab.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        WebBrowser3.Navigate("www.flickr.com")
        Current2.Text = "Current URL: http://www.flickr.com/"
    End Sub

    ''' <summary>
    ''' Same pattern as Button19_Click for the photo tab.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        WebBrowser3.Navigate("www.photobucket.com")
        Current2.Text = "Current URL: http://www.photobucket.com/"
    End Sub

    ''' <summary>
    ''' Same pattern as Button19_Click for the photo tab.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        WebBrowser3.Navigate("www.twitpic.com")
        Current2.Text = "Current URL: http://www.twitpic.com/"
    End Sub

    Private Sub PictureBox2_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' My.Forms.donate is the default instance. Repeated clicks bring back the same open form,
        ' and after it is closed the next access creates a new one.
        My.Forms.donate.Show()
    End Sub

End Class
