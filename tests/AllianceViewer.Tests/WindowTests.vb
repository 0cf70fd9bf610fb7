<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own windows through their default instances, as its handlers do.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    ''' <summary>
    ''' Closes every open form after each test so one test's windows cannot satisfy the next test's
    ''' checks; ToList takes a copy first because closing changes OpenForms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Counts only visible forms of type T, so a hidden instance does not pass.
    ''' </summary>
    Private Shared Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any(Function(f) f.Visible)
    End Function

    <Fact>
    Public Sub ChatSelectOpensTheListedRoomOnly()
        App.Forms.ChatSelect.Show()
        App.Forms.ChatSelect.Chat.Text = "Lions Den"
        App.Forms.ChatSelect.Button1.PerformClick()
        ' Lions Den is not an exact room name, so nothing opens and only ChatSelect remains; this
        ' count relies on Dispose having closed the previous test's forms.
        Assert.Equal(1, Application.OpenForms.Count)

        App.Forms.ChatSelect.Chat.Text = "Alliance Chat"
        App.Forms.ChatSelect.Button1.PerformClick()
        Assert.True(IsOpen(Of alliance)())

        App.Forms.ChatSelect.Chat.Text = "The Lions Den"
        App.Forms.ChatSelect.Button1.PerformClick()
        Assert.True(IsOpen(Of thelionsden)())
    End Sub

    ''' <summary>
    ''' Shows the stream form first and then clicks its Chat item; if T is not visible afterwards,
    ''' the failure message names both forms.
    ''' </summary>
    Private Shared Sub AssertChatOpens(Of T As Form)(ByVal stream As Form, ByVal chatItem As ToolStripItem)
        stream.Show()
        chatItem.PerformClick()
        Assert.True(IsOpen(Of T)(), stream.Name & " did not open " & GetType(T).Name)
    End Sub

    <Fact>
    Public Sub StreamChatItemOpensItsChatWindow()
        AssertChatOpens(Of dylanchat)(App.Forms.Dylan, App.Forms.Dylan.ChatToolStripMenuItem)
        AssertChatOpens(Of thelionsden)(App.Forms.brandon, App.Forms.brandon.ChatToolStripMenuItem)
        AssertChatOpens(Of atmosphir)(App.Forms.kaiserg, App.Forms.kaiserg.ChatToolStripMenuItem)
        ' kaiserg and adz both open atmosphir, so closing it here means the adz check passes only
        ' if adz's item opens it again.
        App.Forms.atmosphir.Close()
        AssertChatOpens(Of atmosphir)(App.Forms.adz, App.Forms.adz.ChatToolStripMenuItem)
        AssertChatOpens(Of glennchat)(App.Forms.applewizkid, App.Forms.applewizkid.ChatToolStripMenuItem)
        AssertChatOpens(Of mbtechtalk)(App.Forms.billow, App.Forms.billow.ChatToolStripMenuItem)
        AssertChatOpens(Of lukechat)(App.Forms.luke, App.Forms.luke.ChatToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub SiteButtonsNameTheSiteRequested()
        App.Forms.other_tools.Show()
        App.Forms.other_tools.Button12.PerformClick()
        ' The label text is compared exactly, including the Current URL: prefix and the trailing
        ' slash.
        Assert.Equal("Current URL: http://www.twitter.com/", App.Forms.other_tools.Current.Text)
        App.Forms.other_tools.TabControl1.SelectedTab = App.Forms.other_tools.TabPage5
        App.Forms.other_tools.Button18.PerformClick()
        Assert.Equal("Current URL: http://www.flickr.com/", App.Forms.other_tools.Current2.Text)
    End Sub

    <Fact>
    Public Sub AboutTabShowsItsTextAndItsPictureOpensDonate()
        App.Forms.other_tools.Show()
        App.Forms.other_tools.TabControl1.SelectedTab = App.Forms.other_tools.TabPage3
        Assert.Contains("Alliance Viewer", App.Forms.other_tools.Label3.Text)
        ' PictureBox has no PerformClick, so the protected Control.OnClick is invoked through
        ' reflection, which raises the picture's Click handlers.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onClick.Invoke(App.Forms.other_tools.PictureBox2, New Object() {EventArgs.Empty})
        Assert.True(IsOpen(Of donate)())
    End Sub

    <Fact>
    Public Sub MainWindowButtonsOpenTheirWindows()
        App.Forms.Main.Show()
        Dim expected As Type() = {GetType(Dylan), GetType(Neag), GetType(adz), GetType(applewizkid), GetType(billow), GetType(brandon),
                                  GetType(evviza), GetType(kaiserg), GetType(luke), GetType(morgan), GetType(ChatSelect), GetType(other_tools)}
        For i As Integer = 0 To expected.Length - 1
            ' Looks up the button by Name among Main's direct controls only, so a button moved
            ' into a container would come back as Nothing.
            Dim button As Button = App.Forms.Main.Controls("Button" & (i + 1))
            Dim form As Type = expected(i)
            button.PerformClick()
            ' Windows from earlier iterations stay open, so any visible form of the expected type
            ' passes; the button's Text serves as the failure message.
            Assert.True(Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType() Is form AndAlso f.Visible), button.Text)
        Next
    End Sub

End Class
