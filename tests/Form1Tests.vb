' Each job through Form1 as the program creates it: menu items are clicked with PerformClick and
' the player's words are read back from its Text.
<TestFixture>
Public Class Form1Tests
    Private form As NorlaTra.Form1
    Private folder As String

    <SetUp>
    Public Sub Start()
        ' Creates the application object by reflection and calls its OnCreateMainForm, so Form1 is
        ' built the way the program's startup builds it. MainForm is then read back through its
        ' non-public property.
        Dim app As Object = Activator.CreateInstance(GetType(NorlaTra.Form1).Assembly.GetType("NorlaTra.My.MyApplication"))
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), NorlaTra.Form1)
        form.Show()
        ' Each test gets a fresh, randomly named temp folder for its playlist and song files.
        ' Finish deletes the folder and everything in it, so files from one test never reach
        ' another.
        folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
    End Sub

    <TearDown>
    Public Sub Finish()
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    ' Accepts a file in OpenFileDialog1 as the dialog does when the user confirms it.
    Private Sub Open(name As String, ParamArray lines As String())
        Dim file As String = Path.Combine(folder, name)
        IO.File.WriteAllLines(file, lines)
        form.OpenFileDialog1.FileName = file
        ' OnFileOk is protected on FileDialog, so it is invoked by reflection. This raises the
        ' FileOk event as a confirmed dialog would, without showing the dialog.
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.OpenFileDialog1, {New ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' Reads Text right after the click, so each assertion sees the state that click left.
    ''' </summary>
    Private Function Click(item As ToolStripMenuItem) As String
        item.PerformClick()
        Return form.AxWindowsMediaPlayer1.Text
    End Function

    Private Sub OpenList()
        ' The header, the comment line and the blank line are skipped, so the list holds three
        ' items. sub/b.mp3 is shown as b.mp3 because the player displays only the file name.
        Open("list.m3u", "#EXTM3U", "a.mp3", "# a comment", "", "sub/b.mp3", "c.mp3")
    End Sub

    <Test>
    Public Sub StartShowsMenuImagesAndIcon()
        Dim captions = form.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text)
        Assert.That(captions, [Is].EqualTo({"Open", "Play", "Stop", "Pause", "Previous", "Next", "About"}))
        Assert.That(form.MenuStrip1.Items.Cast(Of ToolStripItem)().All(Function(i) i.Image IsNot Nothing))
        Assert.That(form.MenuStrip1.BackgroundImage, [Is].Not.Null)
        Assert.That(form.Icon.Width, [Is].EqualTo(16))
        Assert.That(form.Text, [Is].EqualTo("NorlaTra"))
    End Sub

    <Test>
    Public Sub OpenPlaysTheChosenFileAndAPlaylist()
        Open("song.mp3", "x")
        Assert.That(form.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: song.mp3 (1 of 1)"))
        OpenList()
        Assert.That(form.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: a.mp3 (1 of 3)"))
    End Sub

    <Test>
    Public Sub PauseThenPlayResumes()
        Open("song.mp3", "x")
        Assert.That(Click(form.PauseToolStripMenuItem), [Is].EqualTo("Paused: song.mp3 (1 of 1)"))
        Assert.That(Click(form.PlayToolStripMenuItem), [Is].EqualTo("Playing: song.mp3 (1 of 1)"))
    End Sub

    <Test>
    Public Sub StopStopsAndPauseThenChangesNothing()
        Open("song.mp3", "x")
        Assert.That(Click(form.StopToolStripMenuItem), [Is].EqualTo("Stopped: song.mp3 (1 of 1)"))
        ' Pause acts only while playing, so after Stop the text stays at Stopped.
        Assert.That(Click(form.PauseToolStripMenuItem), [Is].EqualTo("Stopped: song.mp3 (1 of 1)"))
    End Sub

    <Test>
    Public Sub NextAndPreviousMoveThroughThePlaylist()
        OpenList()
        Assert.That(Click(form.NextToolStripMenuItem), [Is].EqualTo("Playing: b.mp3 (2 of 3)"))
        Assert.That(Click(form.NextToolStripMenuItem), [Is].EqualTo("Playing: c.mp3 (3 of 3)"))
        Assert.That(Click(form.PreviousToolStripMenuItem), [Is].EqualTo("Playing: b.mp3 (2 of 3)"))
    End Sub

    <Test>
    Public Sub EndsOfTheListAndNothingLoadedChangeNothing()
        For Each item In {form.PlayToolStripMenuItem, form.StopToolStripMenuItem, form.PauseToolStripMenuItem, form.PreviousToolStripMenuItem, form.NextToolStripMenuItem}
            ' Nothing is loaded yet, so no button gives the player anything to show and its Text
            ' stays empty.
            Assert.That(Click(item), [Is].Empty)
        Next
        OpenList()
        ' Previous on the first item changes nothing, so the text is still what Open left.
        Assert.That(Click(form.PreviousToolStripMenuItem), [Is].EqualTo("Playing: a.mp3 (1 of 3)"))
        Click(form.NextToolStripMenuItem)
        Click(form.NextToolStripMenuItem)
        Click(form.StopToolStripMenuItem)
        ' Next on the last item is ignored, so the state stays Stopped instead of turning back to
        ' Playing.
        Assert.That(Click(form.NextToolStripMenuItem), [Is].EqualTo("Stopped: c.mp3 (3 of 3)"))
    End Sub

    <Test>
    Public Sub AboutOpensOneWindowWithTheName()
        form.AboutToolStripMenuItem.PerformClick()
        ' The second click must not open a second About window.
        form.AboutToolStripMenuItem.PerformClick()
        Dim windows = Application.OpenForms.OfType(Of NorlaTra.About)().ToList()
        Assert.That(windows.Count, [Is].EqualTo(1))
        Assert.That(windows(0).NameLabel.Text, Does.StartWith("NorlaTra "))
        ' OK closes the window, so no About form remains in OpenForms.
        windows(0).OKButton.PerformClick()
        Assert.That(Application.OpenForms.OfType(Of NorlaTra.About)(), [Is].Empty)
    End Sub
End Class
