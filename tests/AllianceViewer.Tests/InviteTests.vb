''' <summary>
''' The Invite tab against the stand-in SMTP server on port 587, with SmtpHost pointing at this
''' machine.
''' </summary>
Public Class InviteTests
    Implements IClassFixture(Of InviteTests.MailServer), IDisposable

    ''' <summary>
    ''' xUnit builds this fixture once for the test class and disposes it after the last test, so
    ''' every test here shares the server, its mail folder and the settings below.
    ''' </summary>
    Public Class MailServer
        Implements IDisposable

        ''' <summary>
        ''' A new GUID folder under the temp path keeps mail from earlier runs out. The port is
        ''' fixed at 587, so only one such server can listen at a time, and Start throws if the port
        ''' is taken.
        ''' </summary>
        Public ReadOnly Server As New SmtpStub.SmtpStub(587, IO.Path.Combine(IO.Path.GetTempPath(), "alliance-invites-" & Guid.NewGuid().ToString("N")), "account@mail.example", "account-password")

        Public Sub New()
            Server.Start()
            Alliance_Viewer.My.MySettings.Default.SmtpHost = "localhost"
            ' These must equal the user name and password given to the stub; otherwise AUTH gets
            ' 535, MAIL then gets 530, and nothing is stored.
            Alliance_Viewer.My.MySettings.Default("SmtpUser") = "account@mail.example"
            Alliance_Viewer.My.MySettings.Default("SmtpPassword") = "account-password"
            Dim trusted As String = Server.Certificate.GetCertHashString()
            ' The callback is process-wide and accepts a server certificate only when its hash
            ' matches the stub's localhost certificate, so the self-signed certificate passes
            ' STARTTLS validation.
            Net.ServicePointManager.ServerCertificateValidationCallback = Function(s, certificate, chain, errors) certificate.GetCertHashString() = trusted
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Stop()
            ' A recursive delete removes the folder along with any .eml files still in it.
            IO.Directory.Delete(Server.Folder, True)
        End Sub
    End Class

    Private ReadOnly mail As MailServer
    Private shown As String

    ''' <summary>
    ''' xUnit runs this constructor before each test, so clearing the folder here lets Stored return
    ''' only the current test's messages.
    ''' </summary>
    Public Sub New(ByVal mail As MailServer)
        Me.mail = mail
        For Each stored As String In IO.Directory.GetFiles(mail.Server.Folder)
            IO.File.Delete(stored)
        Next
        App.Forms.other_tools.Show()
        App.Forms.other_tools.TabControl1.SelectedTab = App.Forms.other_tools.TabPage2
    End Sub

    ''' <summary>
    ''' Closes the tools window after each test so it is not left open into the next one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        App.Forms.other_tools.Close()
    End Sub

    ''' <summary>Clicks the button, closing and reading the message box that it raises.</summary>
    Private Sub ClickInvite(ByVal invite As Button)
        ' Reset first, so a click that raises no message box leaves Nothing for the NotNull
        ' checks.
        shown = Nothing
        ' PerformClick does not return while a modal box is up, but the box's message loop still
        ' dispatches this timer's ticks, so a tick can read the box's text and close it.
        Using closer As New Timer() With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    ' The box is found by the type name MessageBoxForm and its text read from the
                    ' private field msgbox_text; if the forms library uses other names, GetField
                    ' gives Nothing and GetValue throws. ToList takes a copy first because Close
                    ' alters OpenForms.
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        shown = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)
                        box.Close()
                    Next
                End Sub
            closer.Start()
            invite.PerformClick()
        End Using
    End Sub

    Private Function Stored() As String()
        ' Directory order is not guaranteed, so tests that check several messages sort them first.
        Return IO.Directory.GetFiles(mail.Server.Folder, "*.eml").Select(Function(f) IO.File.ReadAllText(f)).ToArray()
    End Function

    <Fact>
    Public Sub InviteSendsTheInvitationToTheTypedAddress()
        App.Forms.other_tools.TextBox1.Text = "friend@mail.example"
        ClickInvite(App.Forms.other_tools.Button1)

        Dim message As String = Assert.Single(Stored())
        Assert.Contains("To: friend@mail.example", message)
        Assert.Contains("From: sender@mail.example", message)
        Assert.Contains("Subject: Your Invited To Join The Alliance", message)
        Assert.Equal("", App.Forms.other_tools.TextBox1.Text)
        Assert.Equal("Mail Sent!", shown)
    End Sub

    <Fact>
    Public Sub EachInviteButtonSendsToTheBoxOnItsRow()
        ' Buttons and boxes pair by row, not by number: for example, Button8 goes with TextBox4
        ' and Button9 with TextBox14.
        Dim rows = {(App.Forms.other_tools.Button1, App.Forms.other_tools.TextBox1), (App.Forms.other_tools.Button8, App.Forms.other_tools.TextBox4),
                    (App.Forms.other_tools.Button7, App.Forms.other_tools.TextBox6), (App.Forms.other_tools.Button6, App.Forms.other_tools.TextBox12),
                    (App.Forms.other_tools.Button5, App.Forms.other_tools.TextBox10), (App.Forms.other_tools.Button4, App.Forms.other_tools.TextBox8),
                    (App.Forms.other_tools.Button3, App.Forms.other_tools.TextBox18), (App.Forms.other_tools.Button2, App.Forms.other_tools.TextBox16),
                    (App.Forms.other_tools.Button9, App.Forms.other_tools.TextBox14)}
        For Each row In rows
            row.Item2.Text = row.Item2.Name & "@mail.example"
            ClickInvite(row.Item1)
            Assert.Equal("Mail Sent!", shown)
        Next
        ' Takes the first line of each stored message that starts with the case-sensitive prefix
        ' To: followed by a space.
        Dim recipients = Stored().Select(Function(m) m.Split({vbCrLf}, StringSplitOptions.None).First(Function(h) h.StartsWith("To: ")))
        Assert.Equal(rows.Select(Function(r) "To: " & r.Item2.Name & "@mail.example").OrderBy(Function(t) t), recipients.OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub AFailedInviteShowsItsErrorAndKeepsTheAddress()
        ' An empty address must end in an error box rather than Mail Sent!.
        App.Forms.other_tools.TextBox1.Text = ""
        ClickInvite(App.Forms.other_tools.Button1)
        Assert.NotNull(shown)
        Assert.NotEqual("Mail Sent!", shown)

        ' A wrong password makes the stub answer 535, and Finally restores the shared setting so
        ' later tests can still log in.
        Alliance_Viewer.My.MySettings.Default("SmtpPassword") = "wrong-password"
        Try
            App.Forms.other_tools.TextBox1.Text = "friend@mail.example"
            ClickInvite(App.Forms.other_tools.Button1)
        Finally
            Alliance_Viewer.My.MySettings.Default("SmtpPassword") = "account-password"
        End Try
        Assert.Equal("friend@mail.example", App.Forms.other_tools.TextBox1.Text)
        Assert.NotNull(shown)
        Assert.NotEqual("Mail Sent!", shown)
        ' The folder is empty because the constructor cleared it and neither failed attempt stored
        ' a message.
        Assert.Empty(Stored())
    End Sub

End Class
