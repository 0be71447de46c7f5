' Stand-in for the media player ActiveX control (AxWMPLib.AxWindowsMediaPlayer): this machine has
' no COM, no ActiveX host and no sound device. It plays nothing; it keeps the loaded items and the
' play state and shows them in its area and its Text, e.g. "Playing: b.mp3 (2 of 3)".
Public Class AxWindowsMediaPlayer
    Inherits Label
    Implements System.ComponentModel.ISupportInitialize

    Private loadedUrl As String = ""

    Public ReadOnly Property Ctlcontrols As New WMPControls(Me)

    Public Property OcxState As AxHost.State

    ' Assigning URL replaces what was loaded and plays it; an .m3u file loads its lines as a playlist.
    Public Property URL As String
        Get
            Return loadedUrl
        End Get
        Set(value As String)
            loadedUrl = value
            Ctlcontrols.Load(value)
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class WMPControls
    Private ReadOnly player As AxWindowsMediaPlayer
    Private ReadOnly items As New List(Of String)
    Private current As Integer = -1
    Private state As String = ""

    Friend Sub New(player As AxWindowsMediaPlayer)
        Me.player = player
    End Sub

    Friend Sub Load(url As String)
        items.Clear()
        If url.EndsWith(".m3u", StringComparison.OrdinalIgnoreCase) Then
            Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(url))
            For Each line As String In File.ReadAllLines(url)
                line = line.Trim()
                If line <> "" AndAlso Not line.StartsWith("#") Then items.Add(Path.Combine(folder, line))
            Next
        Else
            items.Add(url)
        End If
        current = If(items.Count = 0, -1, 0)
        player.Text = ""
        Show("Playing")
    End Sub

    Public Sub play()
        Show("Playing")
    End Sub

    Public Sub pause()
        If state = "Playing" Then Show("Paused")
    End Sub

    Public Sub [stop]()
        Show("Stopped")
    End Sub

    Public Sub previous()
        If current > 0 Then
            current -= 1
            Show("Playing")
        End If
    End Sub

    Public Sub [next]()
        If current < items.Count - 1 Then
            current += 1
            Show("Playing")
        End If
    End Sub

    Private Sub Show(newState As String)
        If current < 0 Then Return
        state = newState
        player.Text = String.Format("{0}: {1} ({2} of {3})", state, Path.GetFileName(items(current)), current + 1, items.Count)
    End Sub
End Class
