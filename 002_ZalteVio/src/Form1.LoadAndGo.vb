' Loads audio into one of the numbered players, either from the playlist window, from a library ID
' or collection, or from a file picked in the direct-file box. For playlist rows, it looks up the
' library row, works out when the next item should start, and handles rows that are not audio,
' such as events and hour markers, by sending them out over UDP. Each playlist row it handles is
' removed, and the running times are recalculated. Non-audio rows, invalid carts and delayed-start
' loads set a flag that makes the method call itself again for the row that moves into the same
' index.
Imports AudioPlayer2010
Imports System.Data.OleDb
Imports System.Xml.Serialization
Imports CBMode
Imports System.Runtime.InteropServices
Imports AudioLibrary
Imports WaveGraph

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button indexes the players collection. When gonow is False the item is only cued. When
    ''' fromplaylist is True, playlistrow picks the row and AudioIDnumber is replaced from it.
    ''' dumpcurrent ejects whatever the player holds. DirectFile skips all lookup and loads the
    ''' direct-file box selection.
    ''' </summary>
    Public Sub LoadAndGo(ByVal Button As Integer, ByVal gonow As Boolean, ByVal fadecurrent As Boolean, ByVal fromplaylist As Boolean, _
                         ByVal AudioIDnumber As Integer, ByVal dumpcurrent As Boolean, ByVal playlistrow As Integer, _
                         ByVal alternatenext As Double, ByVal DirectFile As Boolean)

        'fadecurrent - when true will fade the currently playing (if any) audio item before loading the next item.

        Dim delayload As Boolean = False

        ' Playlist row ID, passed to loadaudio as its last argument; it stays 0 when not loading
        ' from the playlist.
        Dim tempID As Integer

        If DirectFile = False Then
            Dim audionext As Double
            Dim introsweeper As Boolean = False

            ' Zero means no computed next point; a negative value later means the start must be
            ' delayed by that many seconds.
            audionext = 0
            'audionext  will be populated if the audio has intro sweeper, or an alternative next time setting.

            If players(Button).Playingstate = "Loaded" Or players(Button).Playingstate = "Stopped" Then
                ' A player already holding a Loaded or Stopped item just starts it, and every
                ' other argument is ignored unless dumpcurrent asks for a fresh load.
                If dumpcurrent = False Then
                    WriteLog("Started item already loaded into port " & Button)
                    players(Button).playaudio(True)
                    Exit Sub
                End If
            End If
            Dim tempaudiorow As DataRow
            tempaudiorow = Nothing

            'if called from playlist window, we need to find the audioid and also cart information for next in list.
            If PlaylistControl1.PlaylistWindow.Rows.Count = 0 And fromplaylist = True Then
                WriteLog("Next Item requested, but playlistwindow is empty")
                Exit Sub
            End If
            If (PlaylistControl1.PlaylistWindow.Rows.Count > 0) And fromplaylist = True Then
                ' Read before the AudioID check, so it is set even when the row jumps straight to
                ' directload.
                tempID = PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("id").Value
                ' A non-numeric AudioID jumps past all playlist handling and past row removal;
                ' with DirectFile False nothing is loaded there, and only the trailing event
                ' checks run.
                If Not IsNumeric(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("AudioID").Value) Then
                    GoTo directload
                Else
                    ' Find looks up audiotable by its primary key, so the AudioID cell must match
                    ' that key; a miss leaves tempaudiorow Nothing and leads to the "Unable to
                    ' find" branch further down.
                    tempaudiorow = audiotable.Rows.Find(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("AudioID").Value)
                    AudioIDnumber = PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("AudioID").Value

                    If Not tempaudiorow Is Nothing Then
                        ' An invalid cart is skipped rather than loaded: the jump to removeitem
                        ' drops the row and delayload makes the recursive call move on to the
                        ' following row.
                        If IsCartValid(tempaudiorow("ID"), Nothing) = False Then
                            WriteLog("Audio Item " & tempaudiorow("ID") & " is not valid for play at this time, skipping item")
                            delayload = True
                            GoTo removeitem
                        End If
                        ' A per-row NextMarker overrides the library's own next point, which is
                        ' read by column position 7 instead of by name.
                        If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("NextMarker").Value <> 0 Then
                            audionext = PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("NextMarker").Value
                        Else
                            audionext = tempaudiorow(7)
                        End If


                        ' The IntroSweeper flag is stored as text, so only the exact string "True"
                        ' counts; DBNull is checked first because comparing it would throw.
                        If Not tempaudiorow("IntroSweeper") Is DBNull.Value Then
                            If tempaudiorow("IntroSweeper") = "True" Then
                                introsweeper = True
                            End If
                        End If
                        'if playlist count >1 and the audio item is an intro sweeper or has intro sweeper set to true then find the item in the audiolibrary and then set the AudioNext value
                        If PlaylistControl1.PlaylistWindow.Rows.Count > playlistrow + 1 And (tempaudiorow("Category").ToString.StartsWith("Intro Sweeper") Or introsweeper = True) Then
                            Dim tempaudiorownext As DataRow
                            tempaudiorownext = Nothing
                            tempaudiorownext = audiotable.Rows.Find(PlaylistControl1.PlaylistWindow.Rows(playlistrow + 1).Cells("AudioID").Value)
                            If Not tempaudiorownext Is Nothing Then
                                'if next cart has no value set then set next value so we have a point that we can load from.
                                If tempaudiorow("Next") = 0 Then

                                    'One of two options here, either the next audio item has it's own intro time, 
                                    'so next value for this audio item is equal to duration minus intro value of next audio item
                                    audionext = tempaudiorow("Duration") - (tempaudiorownext("Intro") - tempaudiorownext("PlayStartTime"))


                                Else
                                    'The other option is that next audio item is either the same as this item, or similar artist / same genre etc, BUT they share common instrumentation,
                                    'so in that case we need to spot the next audio item intro exactly.
                                    'in this case we will, for now set the duration minus intro value minus (duration minus next value), plus 0.25 seconds.
                                    audionext = tempaudiorow("Duration") - (tempaudiorownext("Intro") - tempaudiorownext("PlayStartTime")) - (tempaudiorow("Duration") - tempaudiorow("Next")) + 0.25
                                End If
                                ' A next point more than 6 seconds before the start is clamped to
                                ' -1, so the delayed-start path below waits only one second; for
                                ' example, -7 becomes -1.
                                If audionext < -6 Then
                                    audionext = -1
                                End If
                            End If
                        End If

                        ' The calculation worker only runs when idle; if it is already busy, this
                        ' request is skipped rather than queued.
                        If performcalculations.IsBusy = False Then
                            performcalculations.RunWorkerAsync()
                        End If
                    End If
                End If



                ' These row types carry no audio; their Audiopath text is treated as a command. At
                ' the end of the block, delayload is set so that the row is removed and the
                ' following row is loaded.
                If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "Event" Or PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "Breaknote" Or PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "New Hour" Or PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "Hour Marker" Or PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "Unscheduled" Then
                    'Now sends events to the UDP
                    LastUDPSent = PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value
                    WriteLog("Sent '" & PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value & "' via UDP")
                    ' The command goes out with a trailing carriage return, after LastUDPSent
                    ' records it.
                    UDPPort.Send(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value & vbCr)

                    ExtControlProcess(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value)

                    If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Artist").Value.ToString <> "" Then
                        If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Artist").Value.ToString.ToUpper.StartsWith("TWEET") Then
                            If TCPClient.State = Winsock_Orcas.WinsockStates.Connected And OnAirTally = True Then
                                ' Remove(0, 5) strips the five-letter "TWEET" prefix; the rest is
                                ' sent only while the TCP link is connected and the station is on
                                ' air.
                                TCPClient.Send("TWEET|" & PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Artist").Value.ToString.Remove(0, 5))
                            End If
                        End If
                    End If

                    ' Marks the row as played in the background; if the worker is busy, the mark
                    ' is skipped.
                    If Not UpdatePlaylistPlayed.IsBusy Then
                        UpdatePlaylistPlayed.RunWorkerAsync(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("ID").Value)
                    End If

                    If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value.ToString.Contains("Event") Then
                        ' When ProcessEvents reports True, the method returns at once, so the
                        ' event row is not removed and no further item is loaded.
                        If ProcessEvents(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value, Button, True) = True Then
                            Exit Sub
                        End If
                    End If

                    If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "Hour Marker" Then

                        ' The Title cell of an hour marker holds the marker's time, parsed with
                        ' CDate, so a non-date title throws here.
                        If Now.AddSeconds(5) < CDate(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Title").Value) Then
                            WriteLog("Reached next Hour Marker with more than 5 seconds of gap time.")
                        End If

                        ' In auto mode, reaching an hour marker early stops the sequence and
                        ' returns with the row still in place, so the marker is met again on the
                        ' next load.
                        If Now < CDate(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Title").Value) Then
                            If AutoMode = True Then
                                automationpaused = True
                                WriteLog("New Hour marker reached for an hour that has not yet been reached. Stopping automation")

                                If AutoMode = True Then
                                    players(Button).SequenceState = False
                                    Exit Sub
                                End If
                            End If
                        Else
                            WriteLog("New Hour in log reached")
                        End If
                    End If
                    If PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Type").Value = "Event" And PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value.ToString.StartsWith("EXACT") Then
                        Dim tmptime As DateTime
                        ' From the 12th character on, eight characters are read as the time and
                        ' added to today's date, so the date part does not depend on the culture.
                        tmptime = Date.Today.Add(CDate(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("Audiopath").Value.ToString.Remove(0, 11).Substring(0, 8)).TimeOfDay)
                        ' The empty branch covers an event time in hour 23 seen just after
                        ' midnight: the time is built on today's date, so it would wrongly look
                        ' almost a day ahead, and automation is left running.
                        If Now < tmptime Then
                            If AutoMode = True Then
                                If Now.Hour = 0 And tmptime.ToString("HH") = "23" Then
                                Else
                                    automationpaused = True
                                    WriteLog("Reached Event Marker for a time that has not yet passed. Stopping automation")
                                    ' Stored as HH:mm:ss text so the auto-start logic can resume
                                    ' automation at the event's time.
                                    PlaylistAutoStartTime = tmptime.ToString("HH:mm:ss")
                                    WriteLog("Set AutoStartTime to " & tmptime.ToString("HH:mm:ss"))

                                    If AutoMode = True Then
                                        players(Button).SequenceState = False
                                        Exit Sub
                                    End If
                                End If


                            End If
                        End If
                    End If
                    delayload = True
                End If
            End If

            ' Library and collection loads: a negative ID is turned positive and handed to
            ' GetCollectionItem, so -12 asks collection 12 for an item ID.
            If Not fromplaylist = True Then
                If AudioIDnumber < 0 Then
                    'this next one uses the 16 digit collection process to create a random collection of audio items to play based on the drop in ID number which translates into collectiontable.
                    AudioIDnumber = GetCollectionItem(AudioIDnumber * -1, Nothing)
                End If
                tempaudiorow = audiotable.Rows.Find(AudioIDnumber)

                ' With no matching library row, nothing is loaded and the method returns before
                ' the event checks and the log scrolling at the end.
                If tempaudiorow Is Nothing Then

                    Exit Sub
                End If
            End If

            If Not tempaudiorow Is Nothing Then
                ' A library row with an empty AudioPath loads nothing, but it still reaches the
                ' played-at update and the playlist removal.
                If tempaudiorow("AudioPath").ToString.Length > 0 Then
                    If dumpcurrent = True Then
                        players(Button).ejectaudio()
                        WriteLog("Dumped Item in Port " & Button)
                    End If

                    Dim tempaudiocategory As String
                    tempaudiocategory = tempaudiorow("Category")
                    Dim templevel As Double
                    ' The play level comes from the real category and ReplayGain, so the
                    ' VoiceTrack relabelling below does not change the level.
                    templevel = GetPlayLevel(tempaudiocategory, tempaudiorow("ReplayGain"))

                    If gonow = True Then
                        Dim tempfade As Boolean
                        ' The playing state is captured before the XML fade below, so the caller's
                        ' fade decision reflects the player as it was on entry.
                        If players(Button).playingstate = "Playing" Then
                            tempfade = True
                        Else
                            tempfade = False
                        End If
                        Dim TempStream As Integer
                        TempStream = players(Button).displayedstream
                        Dim templastplaystarted As Boolean = False

                        ' Passed to loadaudio, to show this load continues a running sequence from
                        ' the playlist.
                        If players(Button).SequenceState = True And fromplaylist = True Then
                            templastplaystarted = True

                        End If

                        Dim AudioVariables As XMLModule.XMLAudiovariables
                        ' Per-item settings are parsed from the row's XML column; fadeplaying
                        ' makes this item fade whatever is playing, whatever fadecurrent says.
                        AudioVariables = XMLModule.ReturnAudioValuesFromXML(tempaudiorow("XML").ToString)

                        If AudioVariables.fadeplaying = True Then
                            players(Button).UserFadeCurrentStream(AudioVariables.fadeduration)
                            WriteLog("Audio Item set to fade all other items. " & AudioVariables.fadeduration)
                        End If

                        If fadecurrent = True And tempfade = True Then
                            players(Button).userFadeCurrentStream(FadeDuration)
                            WriteLog("Faded item in Port " & Button & " with duration of " & FadeDuration & "ms")
                        End If


                        ' Sweepers are handed to the player as VoiceTrack, but the log line below
                        ' still shows the library category.
                        If tempaudiocategory.StartsWith("Intro Sweeper") Or introsweeper = True Then
                            tempaudiocategory = "VoiceTrack"
                        End If
                        WriteLog("Loading after fade : " & tempaudiorow("AudioPath") & " " _
                                 & tempaudiorow("PlayStartTime") & " " & tempaudiorow("Intro") & " " & tempaudiorow("next") & " " & tempaudiorow("Artist") & " " & tempaudiorow("Title") & " " _
                                 & tempaudiorow("Category") & " " & AudioIDnumber)

                        ' A delayed start happens only on gonow loads while the sequence is
                        ' running; otherwise a negative next point is passed straight to
                        ' loadaudio.
                        If audionext < 0 And players(Button).SequenceState = True Then
                            'audio start is delayed

                            WriteLog("Audio item with delayed start loaded")

                            Dim delaytime As Double
                            ' Subtracting twice the value negates it, so -3 becomes 3 seconds and
                            ' then 3000 milliseconds.
                            delaytime = audionext - (audionext * 2)
                            delaytime = delaytime * 1000
                            ' Marks the playlist row as played now, since the delayed item has not
                            ' started yet.
                            If Not UpdatePlaylistPlayed.IsBusy Then
                                UpdatePlaylistPlayed.RunWorkerAsync(PlaylistControl1.PlaylistWindow.Rows(playlistrow).Cells("ID").Value)
                            End If

                            players(Button).loadaudiomanual(tempaudiorow("AudioPath"), tempaudiorow("PlayStartTime"), tempaudiorow("Intro"), audionext, tempaudiorow("Artist"), tempaudiorow("Title"), templevel, tempaudiocategory, AudioIDnumber, True, delaytime)
                            WriteLog("Loaded with delay of " & delaytime)
                            ' After a delayed-start load, delayload still triggers the recursive
                            ' call, so the following playlist row is also processed.
                            delayload = True
                        Else
                            players(Button).loadaudio(tempaudiorow("AudioPath"), tempaudiorow("PlayStartTime"), tempaudiorow("Intro"), audionext, tempaudiorow("Artist"), tempaudiorow("Title"), templevel, tempaudiocategory, AudioIDnumber, True, templastplaystarted, 0, tempID)
                            WriteLog("Loaded")
                            WriteLog("Started playing audio item " & tempaudiorow("AudioPath") & " to Player " & Button & " Details : " & tempaudiorow("Artist") & " - " & tempaudiorow("Title"))
                        End If
                    Else


                        ' Cue-only loads use the library's own Next value, not the computed
                        ' audionext, and pass False for the start and sequence flags.
                        players(Button).loadaudio(tempaudiorow("AudioPath"), tempaudiorow("PlayStartTime"), tempaudiorow("Intro"), tempaudiorow("Next"), tempaudiorow("Artist"), tempaudiorow("Title"), templevel, tempaudiocategory, AudioIDnumber, False, False, 0, tempID)
                        WriteLog("Loaded audio item " & tempaudiorow("AudioPath") & " to Player " & Button & tempaudiorow("Artist") & " - " & tempaudiorow("Title"))

                    End If
                End If

                ' The played-at time is recorded only while on air, and only when the worker is
                ' idle.
                If Not UpdatePlayedAt.IsBusy Then
                    If OnAirTally = True Then
                        UpdatePlayedAt.RunWorkerAsync(AudioIDnumber)
                    End If
                End If
            Else
                ' This branch is reached only from the playlist, since library loads that miss
                ' have already returned; the row is dropped and the next one is tried.
                If AudioIDnumber >= 0 Then
                    WriteLog("Unable to find audio item, force loading another item")


                    delayload = True

                End If
            End If

removeitem:
            ' Removing the row shifts the following row to the same index, which is what the
            ' recursive call relies on.
            If fromplaylist = True Then
                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(playlistrow)
                WriteLog("Removed Playlist Row " & playlistrow)

                GetAutoStartTime()
                If Not tempaudiorow Is Nothing Then
                    ' When no next point was found, the whole duration is used for the play-time
                    ' recalculation.
                    If audionext = 0 Then
                        audionext = tempaudiorow("Duration")

                    End If
                End If
                PlaylistControl1.recalculateplaytime(audionext, False, Nothing)


            End If
        End If

directload:
        ' Direct files bypass the library: fixed level 0.8, zero start, intro and next points, no
        ' category, and no playlist removal.
        If DirectFile = True Then
            players(Button).loadaudio(DirectFilePlayBox1.SelectedFile, 0, 0, 0, DirectFilePlayBox1.SelectedArtistText, DirectFilePlayBox1.SelectedTitleText, 0.8, "", 0, False, False)
            WriteLog("Loaded audio item " & DirectFilePlayBox1.SelectedFile & " to Player " & Button)

        End If


        ' The repeat passes -1 for alternatenext and False for DirectFile. When the inner call
        ' returns, this call still runs the checks below, so they and the completion log run once
        ' per level.
        If delayload = True Then
            WriteLog("Non Audio Item loaded, repeating load process")
            LoadAndGo(Button, gonow, fadecurrent, fromplaylist, AudioIDnumber, dumpcurrent, playlistrow, -1, False)

        End If

        ' Only the first playlist row is checked; its Audiopath's first three characters select a
        ' stop rule.
        If PlaylistControl1.PlaylistWindow.RowCount > 0 Then
            If PlaylistControl1.PlaylistWindow.Rows(0).Cells("Type").Value.ToString.Contains("Event") Then
                Dim exacteventtime As String
                exacteventtime = PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value.ToString.Substring(0, 3)

                ' "004" ends a running sequence and drops the row, but only outside auto mode.
                If exacteventtime = "004" Then
                    If players(Button).SequenceState = True Then
                        If AutoMode = False Then
                            players(Button).SequenceState = False
                            PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                            Exit Sub
                        End If
                    End If
                ElseIf exacteventtime = "006" Then
                    ' "006" in auto mode stops the sequence, drops the row and pauses automation.
                    If AutoMode = True Then
                        players(Button).SequenceState = False
                        PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                        automationpaused = True
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Scrolls the playlist view back to the top whenever the setting is on, after every load
        ' that reaches this point.
        If AutoScrollToTopOfLog = True Then
            WriteLog("Autoscroll set, scrolling log to top.")
            PlaylistControl1.AutoScrollToTopOfLog()
        End If

        WriteLog("Load and Go completed")
    End Sub


End Class
