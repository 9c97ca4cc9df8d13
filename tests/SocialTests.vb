<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SocialTests

    ''' <summary>
    ''' Looks up only the form's direct child controls by Name; a control nested inside a panel or
    ''' group box would not be found.
    ''' </summary>
    Private Shared Function Box(form As Form, name As String) As Control
        Return form.Controls(name)
    End Function

    ' Presses the button named answer in the next message box, once it is open, and hands on its text.
    Private Shared Sub Answer(answer As String, asked As Action(Of String))
        ' Polling every 100 ms works because the message box's own modal loop keeps processing
        ' timer ticks while the click that opened it is still blocked.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    ' Any open form that is not a Social is taken to be the message box.
                    If TypeOf box Is Social Then Continue For
                    timer.Stop()
                    ' The question text is read from the box's private msgbox_text field by
                    ' reflection.
                    asked(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    ' Ampersands are stripped because captions may carry mnemonic markers such as
                    ' "&Yes"; Single throws unless exactly one button matches.
                    box.Controls.OfType(Of Button)().Single(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
                    Exit For
                Next
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub StartShowsTheSettingsWindow()
        Dim title As String = Nothing
        ' Main blocks in its message loop until the window closes, so the timer is started first
        ' and does the checking and closing from inside that loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim shown = Application.OpenForms.OfType(Of Social)().Single()
                title = shown.Text
                shown.Close()
            End Sub
        timer.Start()
        Social.Main()
        Assert.Equal("FWB - Social Media Settings", title)
    End Sub

    <Fact>
    Public Sub SaveWritesTheLinksAndANewWindowShowsThem()
        Dim form As New Social()
        form.Show()
        Box(form, "FaceBookText").Text = "facebook.example/saved"
        Box(form, "YoutubeText").Text = "youtube.example/saved"
        CType(Box(form, "SaveButton"), Button).PerformClick()
        Assert.True(form.IsDisposed)

        ' Takes the most recently written user.config under LocalApplicationData as the one this
        ' save produced.
        Dim config = File.ReadAllText(Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories).OrderBy(Function(f) File.GetLastWriteTimeUtc(f)).Last())
        Assert.Contains("facebook.example/saved", config)
        Assert.Contains("youtube.example/saved", config)

        ' A fresh form must show the links, so they came from the saved settings rather than from
        ' the first form's controls.
        Dim again As New Social()
        again.Show()
        Assert.Equal("facebook.example/saved", Box(again, "FaceBookText").Text)
        Assert.Equal("youtube.example/saved", Box(again, "YoutubeText").Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub CloseAsksAndClosesOnlyOnYes()
        Dim form As New Social()
        form.Show()
        Box(form, "TwitterText").Text = "twitter.example/kept"
        Dim question As String = Nothing

        ' The answer is armed before the click, since the click blocks until the box is dismissed.
        Answer("No", Sub(text) question = text)
        CType(Box(form, "CloseButton"), Button).PerformClick()
        Assert.Equal("Are you sure you want to exit?", question)
        Assert.True(form.Visible)
        Assert.Equal("twitter.example/kept", Box(form, "TwitterText").Text)

        Answer("Yes", Sub(text) question = text)
        CType(Box(form, "CloseButton"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
