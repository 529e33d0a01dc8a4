Imports CyvazoAudioPlayer

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads audio into the given player. A nonzero id is looked up in the catalogue; zero
    ''' plays the chosen file directly.
    ''' </summary>
    Private Sub InstantPlayAudio(ByVal button As Integer, ByVal audioidnumber As Integer, ByVal filepath As String)
        'just play the audio
        Try
            If audioidnumber <> 0 Then
                Dim linerow As DataRow

                linerow = Nothing

                ' A negative id is taken as a collection number, and its magnitude is resolved
                ' to an audio id first; -12 looks up collection 12.
                If audioidnumber < 0 Then
                    audioidnumber = GetCollectionItem(audioidnumber * -1, Date.MinValue)
                End If

                ' Find searches audiotable's primary key. An unknown id gives Nothing, the
                ' next line throws, and the Catch below logs it.
                linerow = audiotable.Rows.Find(audioidnumber)

                Dim CategoryID As String = linerow.Item("Category")
                Dim NewPlayLevel As Double = GetPlayLevel(CategoryID, linerow.Item("ReplayGain"))

                WriteLog("Debug Starting to play")
                players.Item(button).loadaudiomanual(linerow.Item("AudioPath"), linerow.Item("PlayStartTime"), linerow.Item("Intro"), linerow.Item("next"), linerow.Item("Artist"), linerow.Item("Title"), NewPlayLevel, linerow.Item("Category"), audioidnumber, True)
                WriteLog("should be playing")


            Else
                ' Direct files have no catalogue row, so start, intro and next are zero and
                ' the level is fixed at 0.8.
                players.Item(button).loadaudiomanual(filepath, 0, 0, 0, DirectFilePlayBox1.SelectedArtistText, DirectFilePlayBox1.SelectedTitleText, 0.8, "", 0, True)
            End If

        Catch ex As Exception
            ' This also catches failures in the direct-file branch, where the logged id is 0.
            WriteLog("Instant Play fail - audio id " & audioidnumber & " not known")
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the playlist load stops here (004 from the playlist in manual mode), else
    ''' Nothing. Nothing here is caught, so a malformed event text throws back to the caller.
    ''' </summary>
    Public Function ProcessEvents(ByVal EventText As String, ByVal playernumber As Integer, ByVal FromPlaylist As Boolean)
        ' The code is the first three characters, but text shorter than four characters is
        ' ignored, even a bare code.
        If EventText.Length >= 4 Then
            'This Is our text event processing area (for our enhanced playlists)
            WriteLog("Processing Event - From Playlist = " & FromPlaylist & " Player number " & playernumber & " - Event Text = " & EventText)
            Select Case EventText.ToString.Substring(0, 3)
                Case "001"
                    'send an external command
                    'get the parts
                    Dim Command As String
                    ' Takes the text between the first "{" and the next "}". If either is
                    ' missing, Remove gets -1 and throws.
                    Command = EventText
                    Command = Command.Remove(0, Command.IndexOf("{") + 1)
                    Command = Command.Remove(Command.IndexOf("}"), Command.Length - Command.IndexOf("}"))

                    Dim ID As String
                    ID = EventText
                    ID = ID.Remove(0, ID.IndexOf("[") + 1)
                    ID = ID.Remove(ID.IndexOf("]"), ID.Length - ID.IndexOf("]"))
                    ' "001{X}[5]" sends X with "GPI:5:TRUE"; code 002 sends the same with
                    ' FALSE.
                    SendAnExtCommandStart(Command, "GPI:" & ID & ":TRUE")


                Case "002"
                    Dim Command As String
                    Command = EventText
                    Command = Command.Remove(0, Command.IndexOf("{") + 1)
                    Command = Command.Remove(Command.IndexOf("}"), Command.Length - Command.IndexOf("}"))

                    Dim ID As String
                    ID = EventText
                    ID = ID.Remove(0, ID.IndexOf("[") + 1)
                    ID = ID.Remove(ID.IndexOf("]"), ID.Length - ID.IndexOf("]"))
                    SendAnExtCommandStart(Command, "GPI:" & ID & ":FALSE")

                Case "003"
                    'repump start
                    players(playernumber).SequenceState = True

                Case "004"

                    ' In auto mode SequenceState stays True, so the player keeps sequencing and
                    ' the load goes on past this row. Otherwise this event clears it.
                    If players(playernumber).SequenceState = True Then
                        'we are asked to repump or play next and we are a repumping player
                        'remove this row from the playlist
                        If AutoMode = False Then
                            players(playernumber).SequenceState = False
                            If FromPlaylist = True Then
                                ' Row 0 is the event's own row, dropped once it has been handled; the
                                ' load stops here, as after a load that finds 004 next.
                                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                                Return True
                            End If
                        End If
                    End If

                ' Outside auto mode this code has no effect.
                Case "006"
                    'force play next
                    If AutoMode = True Then
                        players(playernumber).SequenceState = False
                        Return Nothing
                    End If


                Case "008"
                    'force load in the player
                    'get the parts
                    Dim Observed As String
                    ' The bracketed value is passed to the player as an extra load argument
                    ' and logged as the delay.
                    Observed = EventText
                    Observed = Observed.Remove(0, Observed.IndexOf("[") + 1)
                    Observed = Observed.Remove(Observed.IndexOf("]"), Observed.Length - Observed.IndexOf("]"))

                    Dim linerow As DataRow
                    linerow = ReturnAudioRowfromFilename(EventText)
                    ' If no row matches, nothing is loaded and no error is logged.
                    If linerow IsNot Nothing Then
                        Dim NewPlayLevel As Double = GetPlayLevel(linerow.Item("Category"), linerow.Item("ReplayGain"))
                        players.Item(playernumber).loadaudiomanual(linerow.Item("AudioPath"), linerow.Item("PlayStartTime"), linerow.Item("Intro"), linerow.Item("Next"), linerow.Item("Artist"), linerow.Item("Title"), NewPlayLevel, linerow.Item("Category"), linerow.Item("id"), True, Observed)
                        WriteLog("Loaded with delay of " & Observed)
                    End If

                    Return Nothing

                Case "009"
                    'Load for instant play
                    'force load in the player
                    'Check that we are not a playlist event

                    If FromPlaylist = False Then

                        Dim linerow As DataRow
                        linerow = ReturnAudioRowfromFilename(EventText)
                        If linerow IsNot Nothing Then
                            Dim NewPlayLevel As Double = GetPlayLevel(linerow.Item("Category"), linerow.Item("ReplayGain"))
                            players.Item(playernumber).loadaudiomanual(linerow.Item("AudioPath"), linerow.Item("PlayStartTime"), linerow.Item("Intro"), linerow.Item("Next"), linerow.Item("Artist"), linerow.Item("Title"), NewPlayLevel, linerow.Item("Category"), linerow.Item("id"), True)
                            WriteLog("Loaded for instant play " & linerow.Item("AudioPath"))
                        End If
                    End If

                Case "010"
                    'Command text to start Streaming player with the stream specified
                    'get the parts
                    Dim StreamPath As String
                    StreamPath = EventText
                    StreamPath = StreamPath.Remove(0, StreamPath.IndexOf("{") + 1)
                    StreamPath = StreamPath.Remove(StreamPath.IndexOf("}"), StreamPath.Length - StreamPath.IndexOf("}"))

                    Dim alreadyopen As Boolean = False
                    ' Matching is by process name without extension, so at most one
                    ' StreamingPlayer is started from here.
                    For Each runningProcess As Process In Process.GetProcessesByName("StreamingPlayer")
                        If runningProcess.ProcessName = "StreamingPlayer" Then
                            alreadyopen = True
                            Exit For
                        End If
                    Next
                    ' Under Mono the player's process is named after the runtime; its command line names the program.
                    For Each runningProcess As Process In Process.GetProcesses()
                        Dim cmdline As String = "/proc/" & runningProcess.Id & "/cmdline"
                        If System.IO.File.Exists(cmdline) AndAlso System.IO.File.ReadAllText(cmdline).Split(ChrW(0)).Any(Function(arg) arg.EndsWith("StreamingPlayer.exe")) Then alreadyopen = True
                    Next

                    ' Both conditions are evaluated, and a missing executable skips the start
                    ' without logging.
                    If System.IO.File.Exists(My.Settings.PathToStreamingPlayer) = True And alreadyopen = False Then
                        WriteLog("Starting Streaming Player with URL=" & StreamPath)
                        Dim myProcess As ProcessStartInfo = New ProcessStartInfo()
                        myProcess.FileName = My.Settings.PathToStreamingPlayer
                        myProcess.Arguments = "URL=" & StreamPath
                        Process.Start(myProcess)

                    End If

                Case "011"
                    'Command text to FADE-UP Streaming player 
                    WriteLog("Sent Streaming Player FadeUp command")

                Case "012"
                    'Command text to FADE-OUT Streaming player 
                    WriteLog("Sent Streaming Player FadeOut and Close command")

                Case "013"
                    'Run an external command
                    Dim ID As String
                    ID = EventText
                    ID = ID.Remove(0, ID.IndexOf("[") + 1)
                    ID = ID.Remove(ID.IndexOf("]"), ID.Length - ID.IndexOf("]"))

                    'Get command parameters
                    Dim Command As String
                    Command = EventText
                    Command = Command.Remove(0, Command.IndexOf("{") + 1)
                    Command = Command.Remove(Command.IndexOf("}"), Command.Length - Command.IndexOf("}"))

                    ' The argument order is the reverse of 001/002: the bracket text goes
                    ' first and the brace text second.
                    SendAnExtCommandStart(ID, Command)

                Case "014"
                    'remove the next item from the playlist view if its no longer valid
                    If FromPlaylist = True Then

                        Dim ID As Integer
                        ' Row 1 is the next item, so the playlist must hold at least two rows,
                        ' or this throws.
                        ID = PlaylistControl1.PlaylistWindow.Rows(1).Cells.Item("AudioID").Value
                        Dim linerow As DataRow
                        linerow = audiotable.Rows.Find(ID)

                        ' Validity is strict on both ends; an item whose DateValidFrom equals
                        ' Now counts as invalid.
                        If linerow.Item("DateValidFrom") < Now And linerow.Item("DateValidTo") > Now Then
                            WriteLog("Next Item is valid")

                        Else
                            'this Next item needs to be removed from the playlist view
                            Dim removerows As String

                            removerows = EventText
                            removerows = removerows.Remove(0, removerows.IndexOf("[") + 1)
                            removerows = removerows.Remove(removerows.IndexOf("]"), removerows.Length - removerows.IndexOf("]"))
                            ' The count is converted from text implicitly, so non-numeric text
                            ' throws. Rows are removed from the top, starting with row 0:
                            ' "[2]" removes the current row and the next one.
                            For index As Integer = 1 To removerows
                                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                            Next
                            WriteLog("Next Item is not valid, removing " & removerows & " rows from playlist")
                        End If
                    End If

                Case "015"
                    'remove the current top item from the rplaylist view if it is no longer valid
                    If FromPlaylist = True Then
                        ' The top row's path must resolve to a catalogue row, or the date
                        ' check below throws.
                        Dim Audiopath As String = PlaylistControl1.PlaylistWindow.Rows(0).Cells.Item("Audiopath").Value
                        Dim linerow As DataRow

                        linerow = ReturnAudioRowfromFilename(Audiopath)
                        If linerow.Item("DateValidFrom") < Now And linerow.Item("DateValidTo") > Now Then
                            WriteLog("Audio Item " & linerow.Item("ID") & "is valid")

                        Else
                            'this item needs to be removed from the playlist view
                            Dim removerows As String

                            removerows = EventText
                            removerows = removerows.Remove(0, removerows.IndexOf("[") + 1)
                            removerows = removerows.Remove(removerows.IndexOf("]"), removerows.Length - removerows.IndexOf("]"))
                            ' Removing more rows than exist throws once the view is empty.
                            For index As Integer = 1 To removerows
                                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                            Next
                            WriteLog("Audio Item " & linerow.Item("ID") & "is not valid, removing " & removerows & " rows from playlist")
                        End If

                    End If

                Case "016"
                    'remove all pending rows from playlist for a workstation in offair mode
                    If FromPlaylist = True Then
                        ' Only acts while off air; on air, this event leaves the playlist
                        ' unchanged.
                        If OnAirTally = False Then
                            'playlist view needs to be cleaned, every event from now on is in the past
                            Dim removerows As String
                            removerows = EventText
                            ' Codes 016 and 017 take the row count from braces, not square
                            ' brackets: "016{4}" removes four rows.
                            removerows = removerows.Remove(0, removerows.IndexOf("{") + 1)
                            removerows = removerows.Remove(removerows.IndexOf("}"), removerows.Length - removerows.IndexOf("}"))
                            For index As Integer = 1 To removerows
                                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                            Next

                            WriteLog("Workstation is OFF AIR, removing " & removerows & " rows from playlist")

                        End If
                    End If
                Case "017"
                    'remove all pending rows from playlist for a workstation that just changed from offair to onair
                    If FromPlaylist = True Then
                        ' The mirror of 016: rows are trimmed only while OnAirTally is True.
                        If OnAirTally = True Then
                            'playlist view needs to be cleaned of rows up to the current event
                            Dim removerows As String
                            removerows = EventText
                            removerows = removerows.Remove(0, removerows.IndexOf("{") + 1)
                            removerows = removerows.Remove(removerows.IndexOf("}"), removerows.Length - removerows.IndexOf("}"))
                            For index As Integer = 1 To removerows
                                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                            Next

                            WriteLog("Workstation is ON AIR, removing " & removerows & " rows from playlist")

                        End If
                    End If

            End Select

        End If
    End Function


End Class
