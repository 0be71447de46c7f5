''' <summary>
''' Connects menu items to an embedded Windows Media Player control. The play, stop, pause, previous
''' and next items call the matching Ctlcontrols methods directly. Opening a file is a two-step
''' path: the menu item shows the file dialog, and the dialog's FileOk event hands the chosen file
''' name to the player's URL.
''' </summary>
Public Class Form1
    Private Sub PlayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PlayToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()

    End Sub

    Private Sub StopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StopToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()

    End Sub

    Private Sub PauseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PauseToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()

    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PreviousToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.previous()

    End Sub

    Private Sub NextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NextToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.next()

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The dialog result is not checked here, because the URL is set only in the FileOk
        ' handler, which runs when the user confirms a file; cancelling leaves the current media
        ' as it is.
        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' My.Forms gives the project's default instance, so repeated clicks reuse one modeless
        ' About form.
        My.Forms.About.Show()

    End Sub
End Class
