' Stand-in for AudioPlayer2010, the outside playout deck control (Player2010) that ZalteVio's four
' decks, VoiceTrack, EditAudio and EditWindow, DorraLix and Scheduler2's audio manager use. It plays
' no sound: it loads a file with its markers and details, reads the file's length (WAV and MP3,
' through NAudio.Core; 0 when unreadable), keeps play time with the clock while "playing", shows
' file, artist, title, time and state, and raises the events its callers handle when a deck would.
Imports System.IO
Imports NAudio.Wave

Public Class Player2010

    ''' <summary>One item held by the deck. Times are in seconds.</summary>
    Public Class PlayoutInfo
        Public Filename As String
        Public Artist As String
        Public Title As String
        Public Category As String
        Public AudioID As Integer
        Public PlaylistRowID As Integer
        Public StartTime As Double
        Public Intro As Double
        Public NextMarker As Double
        Public Level As Double
        Public Duration As Double
    End Class

    ''' <summary>Seconds before the end from which Trackending is on.</summary>
    Private Const TrackEndingSeconds As Double = 10

    Public Event DragDropActive(ByVal sender As Object)
    Public Event SeqPressed(ByVal sender As Object)
    Public Event FileLabelClick(ByVal sender As Object)
    ''' <summary>The deck's PLAY was pressed while empty: the owner should load (and play) an item.</summary>
    Public Event LoadItem(ByVal sender As Object)
    ''' <summary>While sequencing, the playing item reached its next marker (or its end when it has none).</summary>
    Public Event NextItem(ByVal sender As Object)
    Public Event StateChanged(ByVal sender As Object, ByVal id As Integer, ByVal state As String, ByVal Artist As String, ByVal Title As String)
    Public Event EventLogFromPlayer(ByVal sender As Object, ByVal text As String)
    ''' <summary>A played item left the deck: at its end (forceddump False) or ejected, faded or dumped (True).</summary>
    Public Event AudioDumped(ByVal sender As Object, ByVal id As Integer, ByVal forceddump As Boolean, ByVal playedduration As Double)
    ''' <summary>"Start" when an item starts playing, "Stop" when it stops; currentposition in seconds.</summary>
    Public Event ItemChange(ByVal sender As Object, ByVal state As String, ByVal Artist As String, ByVal Title As String, ByVal Category As String, ByVal duration As Integer, ByVal faderstate As Boolean, ByVal audid As Integer, ByVal currentposition As Double, ByVal PlaylistRowID As Integer)
    Public Event TrackEndingOn()
    Public Event TrackEndingOff()

    Public playerinfo As New List(Of PlayoutInfo)
    Public Filepath_Search As String = ""
    Public Filepath_Replace As String = ""
    Public Buffersize As Integer = 500
    Public VTDuckLev As Short
    ''' <summary>When True, an item is ejected at its next marker instead of playing on to the file's end.</summary>
    Public EjectAtEnd As Boolean
    Public FaderOpen As Boolean
    ''' <summary>True once NextItem has been raised for the item in the deck.</summary>
    Public NextStatus As Boolean

    Private current As PlayoutInfo
    Private state As String = "Empty"
    Private position As Double            ' position while not playing, or where the current play began
    Private playStarted As DateTime
    Private playedSeconds As Double       ' time played of the item, over all its plays
    Private pendingStart As DateTime = DateTime.MaxValue
    Private fadeEnd As DateTime = DateTime.MaxValue
    Private ending As Boolean
    Private seqOn As Boolean
    Private cueOn As Boolean
    Private playbackDevice As Integer
    Private dragStart As Point

    Public Sub New()
        InitializeComponent()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ShowItem()
    End Sub

#Region "State"

    ''' <summary>"Empty", "Loaded", "Playing" or "Stopped".</summary>
    Public ReadOnly Property playingstate As String
        Get
            Return state
        End Get
    End Property

    ''' <summary>Position of the item in the deck, in seconds.</summary>
    Public ReadOnly Property CurrentPlayTime As Double
        Get
            If state = "Playing" Then Return Math.Min(position + (DateTime.Now - playStarted).TotalSeconds, current.Duration)
            Return position
        End Get
    End Property

    Public ReadOnly Property Trackending As Boolean
        Get
            Return ending
        End Get
    End Property

    ''' <summary>Index in playerinfo of the item shown; the deck holds one item.</summary>
    Public ReadOnly Property displayedstream As Integer
        Get
            Return 0
        End Get
    End Property

    Public Property SequenceState As Boolean
        Get
            Return seqOn
        End Get
        Set(ByVal value As Boolean)
            seqOn = value
            SeqButton.BackColor = If(value, Color.Gold, Color.DimGray)
        End Set
    End Property

    Public Property VisibleCue As Boolean
        Get
            Return CueButton.Visible
        End Get
        Set(ByVal value As Boolean)
            CueButton.Visible = value
        End Set
    End Property

    Public Property VisibleSeqDump As Boolean
        Get
            Return SeqButton.Visible
        End Get
        Set(ByVal value As Boolean)
            SeqButton.Visible = value
            DumpButton.Visible = value
        End Set
    End Property

#End Region

#Region "Methods the callers use"

    Public Sub InitialisePlaybackDevice(ByVal device As Integer)
        playbackDevice = device
        Log("Playback device " & device)
    End Sub

    Public Function GetVersion() As String
        Return "AudioPlayer2010 stand-in " & Me.GetType().Assembly.GetName().Version.ToString()
    End Function

    Public Function CheckFileExists(ByVal path As String) As Boolean
        Return File.Exists(MapPath(path))
    End Function

    Public Sub loadaudio(ByVal path As String, ByVal start As Double, ByVal intro As Double, ByVal nextmarker As Double,
                         ByVal artist As String, ByVal title As String, ByVal level As Double, ByVal category As String,
                         ByVal audioID As Integer, ByVal autoplay As Boolean, ByVal lastPlayStarted As Boolean,
                         Optional ByVal delay As Integer = 0, Optional ByVal playlistRowID As Integer = 0)
        If LoadFile(path, start, intro, nextmarker, artist, title, level, category, audioID, playlistRowID) AndAlso autoplay Then
            If lastPlayStarted Then Log("Started by sequence")
            PlayAfter(delay)
        End If
    End Sub

    ''' <summary>Loads an item; with autoplay it starts after delay milliseconds.</summary>
    Public Sub loadaudiomanual(ByVal path As String, ByVal start As Double, ByVal intro As Double, ByVal nextmarker As Double,
                               ByVal artist As String, ByVal title As String, ByVal level As Double, ByVal category As String,
                               ByVal audioID As Integer, ByVal autoplay As Boolean, Optional ByVal delay As Double = 0)
        If LoadFile(path, start, intro, nextmarker, artist, title, level, category, audioID, 0) AndAlso autoplay Then
            PlayAfter(delay)
        End If
    End Sub

    Public Sub playaudio(Optional ByVal external As Boolean = False)
        pendingStart = DateTime.MaxValue
        If current Is Nothing Then
            Log("Play pressed with nothing loaded")
            Return
        End If
        If state = "Playing" Then Return
        If position >= current.Duration Then position = current.StartTime
        playStarted = DateTime.Now
        SetState("Playing")
        Log("Play " & current.Filename & If(external, " (external start)", ""))
        RaiseEvent ItemChange(Me, "Start", current.Artist, current.Title, current.Category, CInt(current.Duration), FaderOpen, current.AudioID, position, current.PlaylistRowID)
        Timer_Play.Enabled = True
    End Sub

    ''' <summary>Stops the item and cues it back to its start point.</summary>
    Public Sub stopaudio()
        pendingStart = DateTime.MaxValue
        If state <> "Playing" Then Return
        StopPlaying()
        position = current.StartTime
        SetState("Stopped")
        Log("Stop")
        ShowItem()
    End Sub

    ''' <summary>Stops and removes the item from the deck.</summary>
    Public Sub ejectaudio()
        pendingStart = DateTime.MaxValue
        If current Is Nothing Then Return
        Log("Eject " & current.Filename)
        Dump(True)
    End Sub

    ''' <summary>Stops every stream of the deck and empties it.</summary>
    Public Sub stopall()
        ejectaudio()
        Timer_Play.Enabled = False
    End Sub

    ''' <summary>Moves the shown item to ms milliseconds.</summary>
    Public Sub SeekDisplayed(ByVal ms As Double)
        If current Is Nothing Then Return
        Dim target As Double = Math.Max(0, Math.Min(ms / 1000, current.Duration))
        If state = "Playing" Then
            playedSeconds += CurrentPlayTime - position
            playStarted = DateTime.Now
        End If
        position = target
        If target < NextPoint() Then NextStatus = False
        ShowItem()
    End Sub

    ''' <summary>Fades the playing item out over ms milliseconds; it leaves the deck at the end of the fade.</summary>
    Public Sub UserFadeCurrentStream(ByVal ms As Integer)
        If state <> "Playing" Then Return
        fadeEnd = DateTime.Now.AddMilliseconds(ms)
        Log("Fade over " & ms & " ms")
    End Sub

    Public Sub SetGray()
        ScreenPanel.BackColor = Color.FromArgb(70, 70, 70)
        For Each c As Control In ScreenPanel.Controls
            c.ForeColor = Color.Gainsboro
        Next
        For Each b As Button In New Button() {PlayButton, StopButton, CueButton, DumpButton}
            b.BackColor = Color.Gray
        Next
    End Sub

#End Region

#Region "Inside the deck"

    Private Function MapPath(ByVal path As String) As String
        If path Is Nothing Then Return ""
        If String.IsNullOrEmpty(Filepath_Search) Then Return path
        Return path.Replace(Filepath_Search, If(Filepath_Replace, ""))
    End Function

    Private Function LoadFile(ByVal path As String, ByVal start As Double, ByVal intro As Double, ByVal nextmarker As Double,
                              ByVal artist As String, ByVal title As String, ByVal level As Double, ByVal category As String,
                              ByVal audioID As Integer, ByVal playlistRowID As Integer) As Boolean
        pendingStart = DateTime.MaxValue
        ' A new item takes the place of the one in the deck (a segue when that one is playing).
        If current IsNot Nothing Then Dump(False)
        Dim mapped As String = MapPath(path)
        If Not File.Exists(mapped) Then
            Log("File not found " & mapped)
            Return False
        End If
        current = New PlayoutInfo With {.Filename = mapped, .Artist = artist, .Title = title, .Category = category,
            .AudioID = audioID, .PlaylistRowID = playlistRowID, .Intro = intro, .NextMarker = nextmarker,
            .Level = level, .Duration = ReadLength(mapped)}
        current.StartTime = Math.Max(0, Math.Min(start, current.Duration))
        playerinfo.Clear()
        playerinfo.Add(current)
        position = current.StartTime
        playedSeconds = 0
        NextStatus = False
        SetState("Loaded")
        Log("Loaded " & mapped & " (" & current.Duration.ToString("0.00") & " s)")
        ShowItem()
        Return True
    End Function

    ''' <summary>Length in seconds of a WAV or MP3 file; 0 when it can't be read.</summary>
    Private Shared Function ReadLength(ByVal path As String) As Double
        Try
            Using reader As New WaveFileReader(path)
                Return reader.TotalTime.TotalSeconds
            End Using
        Catch ex As Exception
        End Try
        Try
            Dim ext As String = IO.Path.GetExtension(path).ToLowerInvariant()
            If ext <> ".mp3" And ext <> ".mp2" Then Return 0
            Dim seconds As Double = 0
            Using fs As FileStream = File.OpenRead(path)
                Id3v2Tag.ReadTag(fs)
                Dim frame As Mp3Frame = Mp3Frame.LoadFromStream(fs, False)
                While frame IsNot Nothing
                    seconds += frame.SampleCount / frame.SampleRate
                    frame = Mp3Frame.LoadFromStream(fs, False)
                End While
            End Using
            Return seconds
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub PlayAfter(ByVal delayMs As Double)
        If delayMs > 0 Then
            pendingStart = DateTime.Now.AddMilliseconds(delayMs)
            Timer_Play.Enabled = True
            Log("Start in " & delayMs & " ms")
        Else
            playaudio()
        End If
    End Sub

    ''' <summary>Where the item hands on: its next marker, else its end.</summary>
    Private Function NextPoint() As Double
        If current.NextMarker > 0 AndAlso current.NextMarker < current.Duration Then Return current.NextMarker
        Return current.Duration
    End Function

    ''' <summary>Ends a play: raises ItemChange "Stop" and keeps the position reached.</summary>
    Private Sub StopPlaying()
        Dim pos As Double = CurrentPlayTime
        playedSeconds += pos - position
        position = pos
        fadeEnd = DateTime.MaxValue
        SetTrackending(False)
        RaiseEvent ItemChange(Me, "Stop", current.Artist, current.Title, current.Category, CInt(current.Duration), FaderOpen, current.AudioID, pos, current.PlaylistRowID)
    End Sub

    ''' <summary>Takes the item out of the deck; AudioDumped is raised when it was played.</summary>
    Private Sub Dump(ByVal forced As Boolean)
        If state = "Playing" Then StopPlaying()
        Dim item As PlayoutInfo = current
        current = Nothing
        playerinfo.Clear()
        position = 0
        SetState("Empty")
        ShowItem()
        If playedSeconds > 0 Then RaiseEvent AudioDumped(Me, item.AudioID, forced, playedSeconds)
        playedSeconds = 0
    End Sub

    Private Sub SetState(ByVal newState As String)
        If state = newState Then Return
        state = newState
        StateLabel.Text = newState.ToUpper()
        If current Is Nothing Then
            RaiseEvent StateChanged(Me, 0, newState, Nothing, Nothing)
        Else
            RaiseEvent StateChanged(Me, current.AudioID, newState, current.Artist, current.Title)
        End If
    End Sub

    Private Sub SetTrackending(ByVal value As Boolean)
        If value = ending Then Return
        ending = value
        If value Then RaiseEvent TrackEndingOn() Else RaiseEvent TrackEndingOff()
    End Sub

    Private Sub Log(ByVal text As String)
        RaiseEvent EventLogFromPlayer(Me, text)
    End Sub

    Private Shared Function TimeText(ByVal seconds As Double) As String
        Dim ts As TimeSpan = TimeSpan.FromSeconds(Math.Max(0, seconds))
        Return CInt(Math.Floor(ts.TotalMinutes)).ToString("00") & ":" & ts.Seconds.ToString("00") & "." & (ts.Milliseconds \ 100).ToString()
    End Function

    Private Sub ShowItem()
        If current Is Nothing Then
            ArtistLabel.Text = ""
            TitleLabel.Text = ""
            FileLabel.Text = "(empty)"
            TimeLabel.Text = TimeText(0)
            RemainLabel.Text = ""
            PositionBar.Value = 0
            Return
        End If
        Dim pos As Double = CurrentPlayTime
        ArtistLabel.Text = current.Artist
        TitleLabel.Text = current.Title
        FileLabel.Text = Path.GetFileName(current.Filename)
        TimeLabel.Text = TimeText(pos)
        RemainLabel.Text = "-" & TimeText(current.Duration - pos)
        If fadeEnd <> DateTime.MaxValue Then RemainLabel.Text = "FADE " & RemainLabel.Text
        PositionBar.Value = If(current.Duration > 0, CInt(Math.Min(1, pos / current.Duration) * PositionBar.Maximum), 0)
        TimeLabel.ForeColor = If(ending, Color.Red, Color.Lime)
    End Sub

    Private Sub Timer_Play_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_Play.Tick
        If current IsNot Nothing AndAlso state <> "Playing" AndAlso DateTime.Now >= pendingStart Then playaudio()
        If state <> "Playing" Then
            If pendingStart = DateTime.MaxValue Then Timer_Play.Enabled = False
            Return
        End If
        Dim item As PlayoutInfo = current
        Dim pos As Double = CurrentPlayTime
        If Not NextStatus AndAlso pos >= NextPoint() Then
            NextStatus = True
            If SequenceState Then
                RaiseEvent NextItem(Me)
                If current IsNot item Then Return ' the owner loaded the next item
            End If
            If EjectAtEnd Then
                Dump(False)
                Return
            End If
        End If
        If DateTime.Now >= fadeEnd Then
            Dump(True)
            Return
        End If
        SetTrackending(current.Duration - pos <= TrackEndingSeconds)
        If pos >= current.Duration Then
            Dump(False)
            Return
        End If
        ShowItem()
    End Sub

    Private Sub Timer_Debounce_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_Debounce.Tick
        Timer_Debounce.Enabled = False
    End Sub

    Private Sub PlayButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PlayButton.Click
        If current Is Nothing Then
            RaiseEvent LoadItem(Me)
        Else
            playaudio()
        End If
    End Sub

    Private Sub StopButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopButton.Click
        stopaudio()
    End Sub

    Private Sub DumpButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DumpButton.Click
        ejectaudio()
    End Sub

    Private Sub SeqButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SeqButton.Click
        SequenceState = Not SequenceState
        RaiseEvent SeqPressed(Me)
    End Sub

    Private Sub CueButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CueButton.Click
        cueOn = Not cueOn
        CueButton.BackColor = If(cueOn, Color.Orange, Color.DimGray)
    End Sub

    Private Sub FileLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FileLabel.Click
        RaiseEvent FileLabelClick(Me)
    End Sub

    Private Sub FileLabel_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles FileLabel.MouseDown
        dragStart = e.Location
    End Sub

    ''' <summary>Dragging the file label drags the loaded item's path out of the deck.</summary>
    Private Sub FileLabel_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles FileLabel.MouseMove
        If e.Button <> MouseButtons.Left OrElse current Is Nothing Then Return
        If Math.Abs(e.X - dragStart.X) < SystemInformation.DragSize.Width AndAlso Math.Abs(e.Y - dragStart.Y) < SystemInformation.DragSize.Height Then Return
        RaiseEvent DragDropActive(Me)
        FileLabel.DoDragDrop(current.Filename, DragDropEffects.Copy)
    End Sub

    ' Drops on the deck's inner controls count as drops on the deck.
    Private Sub Inner_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles ScreenPanel.DragEnter, ArtistLabel.DragEnter, TitleLabel.DragEnter, FileLabel.DragEnter, TimeLabel.DragEnter, StateLabel.DragEnter, RemainLabel.DragEnter
        If AllowDrop Then OnDragEnter(e)
    End Sub

    Private Sub Inner_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ScreenPanel.DragDrop, ArtistLabel.DragDrop, TitleLabel.DragDrop, FileLabel.DragDrop, TimeLabel.DragDrop, StateLabel.DragDrop, RemainLabel.DragDrop
        If AllowDrop Then OnDragDrop(e)
    End Sub

#End Region

End Class
