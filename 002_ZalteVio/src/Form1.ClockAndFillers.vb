Imports AudioLibrary

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the clock label and compares its "HH:mm:ss" text against fixed
    ''' patterns, so each check below fires on the matching change and not on a timer of its own.
    ''' Checks that sit under EndsWith patterns repeat at fixed points each minute or hour.
    ''' </summary>
    Private Sub TimeLbl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeLbl.TextChanged
        If HD = True Then
            Dim HDPanel = DirectCast(Controls("HDPanel1"), HDPanel)
            HDPanel.UpdateTime()
        End If
        If DemoMode = True Then
            DemoCounter += 1
            ' Demo mode ends the application when the 5400th text change since the counter last
            ' started is reached.
            If DemoCounter = 5400 Then
                systemclosing = True
                Me.Close()
            End If
        End If
        ' During startup only the HD panel update and the demo count run; every schedule check
        ' below is skipped until startup clears the flag.
        If systemstarting = True Then
            Exit Sub
        End If
        If TimeLbl.Text = "00:00:10" Then
            DeleteOldLogFiles()
        End If
        If TimeLbl.Text = "00:00:00" Then
            WriteSystemInfoToLog()
        End If
        ' Runs once a minute, at second 30: it pings the server if the socket is connected and
        ' starts a cache copy unless one is already running.
        If TimeLbl.Text.EndsWith(":30") Then
            If TCPClient.State = Winsock_Orcas.WinsockStates.Connected Then
                TCPClient.Send("Ping")
            End If
            If CacheCopier.IsBusy = False And UseCache = True Then
                CacheCopier.RunWorkerAsync()
            End If
        End If
        If TimeLbl.Text = "23:59:59" Then
            ' At the last second of the day, only the current hour is kept, and the next three
            ' hours are rebuilt from the schedule for the new day.
            If My.Settings.ReloadAtMidnight = True And AutoloadPlaylist = True Then
                WriteLog("Clearing all future playlist hours")
                PlaylistControl1.RemoveAllButCurrentHour()
                PlaylistControl1.FillPlaylistHour(Now.AddHours(1), 0)
                PlaylistControl1.FillPlaylistHour(Now.AddHours(2), 0)
                PlaylistControl1.FillPlaylistHour(Now.AddHours(3), 0)
            End If
        End If
        ' Matches every tenth second, for example 12:34:10 or 12:34:20, so a closed socket is
        ' retried at most every ten seconds.
        If TimeLbl.Text.EndsWith("0") Then
            If TCPClient.State = Winsock_Orcas.WinsockStates.Closed Then
                TCPClient.Connect(My.Settings.ServerHost, 12346)
            End If
        End If
        ' Runs at the start of each minute and passes only "HH:mm", for example "14:05" from
        ' "14:05:00".
        If TimeLbl.Text.EndsWith("00") = True Then
            CheckForAdCluster(TimeLbl.Text.Substring(0, 5))
        End If
        'Does the playlist need to autostart?
        If PlaylistControl1.PlaylistWindow.Rows.Count > 0 Then
            ' When automation is paused and the top row is an hour marker, playback restarts once
            ' the clock reaches that marker's hour. The hour is the first two characters of its
            ' play time followed by ":00:00", so "14:..." gives "14:00:00".
            If PlaylistControl1.PlaylistWindow.Rows(0).Cells("Type").Value = "Hour Marker" And automationpaused = True And AutoMode = True Then
                If PlaylistControl1.PlaylistWindow.Rows(0).Cells("PlaytimeDisplay").Value.ToString.Substring(0, 2) + ":00:00" = TimeLbl.Text Then
                    WriteLog("New Hour Reached, restarting automation")
                    automationpaused = False
                    Player1.SequenceState = True
                    LoadAndGo(1, True, True, True, -1, False, 0, -1, False)
                End If
            End If
        End If
        ' When the clock reaches the next exact-time marker, the code first confirms that an Event
        ' row with "EXACT TIME" is still listed. That row's Audiopath must hold the same time as 8
        ' characters starting at index 11.
        If CurrentBacktimeInfo.NextETMTime = TimeLbl.Text And AutoMode = True Then
            WriteLog("Current time equals ETM.")
            Dim BExactTime As Boolean
            For Each row As DataGridViewRow In PlaylistControl1.PlaylistWindow.Rows
                If row.Cells("Type").Value = "Event" And row.Cells("Audiopath").Value.ToString.Contains("EXACT TIME") Then
                    If row.Cells("Audiopath").Value.ToString.Remove(0, 11).Substring(0, 8) = TimeLbl.Text Then
                        BExactTime = True
                    End If
                End If
            Next
            If BExactTime = True Then
                WriteLog("Next ETM is still in the Playlist Window")
                Dim BHardBacktime As Boolean = False
                'delete any soft backtimes before me
                Do Until PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value.ToString.Contains("EXACT TIME") = True And PlaylistControl1.PlaylistWindow.Rows(0).Cells("Type").Value = "Event"
                    WriteLog("Removing " & PlaylistControl1.PlaylistWindow.Rows(0).Cells("PlaytimeDisplay").Value & " " & PlaylistControl1.PlaylistWindow.Rows(0).Cells("Artist").Value)
                    PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                Loop
                ' Only a marker that also contains "END CURRENT" forces an immediate restart. A
                ' soft marker just drops the skipped rows and lets the current item finish.
                If PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value.ToString.Contains("END CURRENT") And PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value.ToString.Contains("EXACT TIME") Then
                    BHardBacktime = True
                End If
                WriteLog("End of ETM, next item to load is " & PlaylistControl1.PlaylistWindow.Rows(0).Cells("PlaytimeDisplay").Value & " " & PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value)
                If BHardBacktime = True Then
                    WriteLog("Hard Backtime Marker, fading current")
                    If automationpaused = True Then
                        WriteLog("Automation Paused, Restarting")
                    End If
                    automationpaused = False
                    Player1.SequenceState = True
                    LoadAndGo(1, True, True, True, -1, False, 0, -1, False)
                End If
            End If
        End If

        ' Runs every five minutes, for example 14:05:00 and 14:10:00, to refresh backtiming and
        ' the debug display.
        If TimeLbl.Text.EndsWith("5:00") Or TimeLbl.Text.EndsWith("0:00") Then
            CalculateBacktimings()
            DebugInfo.Update_Info()
        End If
        ' PlaylistAutoStartTime comes from GetAutoStartTime; its "None Found" value never equals
        ' the clock text, so no autostart happens then.
        If PlaylistAutoStartTime = TimeLbl.Text And AutoMode = True Then
            ClearToAutoStart()
        End If
        ' At minute 59, second 59, of each hour, the next four hours are topped up and the
        ' autostart time is looked up again.
        If TimeLbl.Text.EndsWith("59:59") Then
            If AutoloadPlaylist = True Then
                CheckAllPlaylistHoursAreLoaded()
            End If
            GetAutoStartTime()
        End If
        If CurrentBacktimeInfo.NextBTMTime <> "" And AutoMode = True Then
            ' Runs five minutes before the next backtime marker. It measures how much of the song
            ' crossing the marker would play and, if that is at most MaxSongFillDuration seconds,
            ' inserts a filler directly after the first BACKTIME MARKER row.
            If CurrentBacktimeInfo.NextBTMTime = Now.AddMinutes(5).ToString("HH:mm:ss") Then
                WriteLog("Calculating how much of the last song before the backtime marker will be played")
                Dim duration As Integer = ReturnAmountOfLastSongBeforeBTMThatWillBePlayed()
                WriteLog(duration & " seconds")
                If duration < MaxSongFillDuration + 1 Then
                    Dim fillerid As Integer = FindAFillerItem(duration)
                    For Each row As DataGridViewRow In PlaylistControl1.PlaylistWindow.Rows
                        If row.Cells("Audiopath").Value = "BACKTIME MARKER" Then
                            WriteLog("Loading item id " & fillerid & " to playlist at position " & row.Index & " to fill to time")
                            PlaylistControl1.LoadAnItemToPlaylist(fillerid, row.Index + 1, 0)
                            CalculateBacktimings()
                            PlaylistControl1.recalculateplaytime(0, True, Date.MinValue)
                            Exit For
                        End If
                    Next
                End If
            End If
        End If
        ' Two seconds before the backtime marker, the rows up to the marker are discarded. The
        ' current item is faded over 4000 ms, and the next track is flagged once the 2000 ms timer
        ' raises its event.
        Dim nexthourmarkertime = Now.AddSeconds(2).ToString("HH:mm:ss")
        If CurrentBacktimeInfo.NextBTMTime = nexthourmarkertime And AutoMode = True Then
            WriteLog("Checking to make sure there is a BTM in the log before deletion")
            Dim counter As Integer
            ' This scan must find a BACKTIME MARKER before any "New Hour" row and before the grid
            ' ends. Otherwise nothing is removed, so rows belonging to the next hour are never
            ' deleted.
            Do
                Dim audiopath As String = PlaylistControl1.PlaylistWindow.Rows(counter).Cells("Audiopath").Value
                If PlaylistControl1.PlaylistWindow.Rows(counter).Cells("Artist").Value.Contains("New Hour") Then
                    WriteLog("There is no BTM before the next HourMarker, therefore skipping deletion")
                    GoTo FinishTick
                End If
                counter += 1
                If audiopath.Contains("BACKTIME MARKER") Then
                    Exit Do
                End If
                If counter >= PlaylistControl1.PlaylistWindow.Rows.Count Then
                    WriteLog("There is no BTM in the playlist, therefore skipping deletion")
                    GoTo FinishTick
                End If
            Loop
            ' Deletes rows from the top up to and including the marker. It stops early when one
            ' row is left, so the grid is never emptied here.
            Do
                Dim audiopath As String = PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value
                WriteLog("Removing " & PlaylistControl1.PlaylistWindow.Rows(0).Cells("Artist").Value & " - " & PlaylistControl1.PlaylistWindow.Rows(0).Cells("Title").Value)
                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
                If audiopath.Contains("BACKTIME MARKER") Or PlaylistControl1.PlaylistWindow.Rows.Count = 1 Then Exit Do
            Loop
            WriteLog("Finished removing files to BACKTIMER MARKER")
            Player1.UserFadeCurrentStream(4000)
            Dim timer As New timerclass
            timer.gotimer("", 2000)
            AddHandler timer.h, AddressOf StartAfterFade
        End If
' Reached both normally and from the skipped-deletion branches, so the track-ending check and the
' log flush run on every clock change.
FinishTick:
        CheckTrackending()
        WriteLogToFile()
    End Sub
    ''' <summary>
    ''' Event handler for the fade timer. It only sets a flag, leaving the actual start to code that
    ''' reads StartNextTrack.
    ''' </summary>
    Private Sub StartAfterFade()
        WriteLog("Starting play next item flag")
        StartNextTrack = True
    End Sub
    ''' <summary>
    ''' Loads one random item into the playlist. It draws a random quarter of the matching enabled
    ''' Audio rows, then makes up to five random picks from them. The first pick that passes
    ''' IsCartValid and is not already in the playlist is appended at position -1. If all five picks
    ''' fail, nothing is loaded.
    ''' </summary>
    Private Sub FindAndLoadARandomItem(ByVal Category As String, Optional ByVal Genre As String = "")

        Dim MyTable As New DataTable
        Dim MyConnection As New SqlClient.SqlConnection(My.Settings.PlayoutConnectionString)
        Dim MyDataAdapter As New SqlClient.SqlDataAdapter
        MyConnection.Open()
        Try
        Dim MyComNew As New SqlClient.SqlCommand
        MyComNew.Connection = MyConnection
        If Genre = "" Then
            MyComNew.CommandText = "SELECT TOP 25 percent * FROM Audio where Category like @cat AND DisabledInAuto = 0 ORDER BY NEWID()"
            MyComNew.Parameters.AddWithValue("@cat", Category)
        Else
            ' When a genre is given, Category is fixed to 'Music' and the Genre text is placed in
            ' the query as an extra condition expression, not as a parameter.
            MyComNew.CommandText = "SELECT TOP 25 percent * FROM Audio where Category like 'Music' AND (" & Genre & ") AND DisabledInAuto = 0 ORDER BY NEWID()"
        End If
        MyDataAdapter.SelectCommand = MyComNew
        MyDataAdapter.Fill(MyTable)
        Finally
            MyConnection.Close()
        End Try
        If MyTable.Rows.Count > 0 Then
            Dim Rndm As New Random
            Dim times As Integer = 1
            For times = 1 To 5
                Dim Row As DataRow
                Dim int As Integer
                int = Rndm.Next(0, MyTable.Rows.Count)
                Row = MyTable.Rows(int)
                If IsCartValid(CInt(Row("ID")), Date.MinValue) And PlaylistControl1.DoesPlaylistContainID(CInt(Row("id"))) = False Then
                    PlaylistControl1.LoadAnItemToPlaylist(CInt(Row("ID")), -1, 0)
                    WriteLog("Loaded ID " & Row("ID") & " to playlist window via Shufflemode")
                    Exit For
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Returns the ID of the first least-recently-played filler whose playable length exceeds the
    ''' gap and which passes IsCartValid, or 0 if none does.
    ''' </summary>
    Private Function FindAFillerItem(ByVal duration As Integer)
        Dim MyTable As New DataTable
        Dim id As Integer
        Dim MyConnection As New SqlClient.SqlConnection(My.Settings.PlayoutConnectionString)
        Dim MyDataAdapter As New SqlClient.SqlDataAdapter
        MyConnection.Open()
        ' The SQL filter uses full duration only; the playable length is checked per row below.
        Dim MyComNew As New SqlClient.SqlCommand("SELECT * FROM Audio where Category like 'Fillers' and duration > @dur order by DateLastPlayed", MyConnection)
        MyComNew.Parameters.AddWithValue("@Dur", duration)
        MyDataAdapter.SelectCommand = MyComNew
        MyDataAdapter.Fill(MyTable)
        MyConnection.Close()
        If MyTable.Rows.Count > 0 Then
            For Each row As DataRow In MyTable.Rows
                Dim actualdurationvalue As Double
                ' Playable length is Duration minus PlayStartTime, cut at Next when Next is set.
                ' For example, Duration 200, PlayStartTime 5 and Next 190 give 200 − 5 − 10 = 185
                ' seconds.
                If row("Next") > 0 Then
                    actualdurationvalue = row("Duration") - row("PlayStartTime") - (row("Duration") - row("Next"))
                Else
                    actualdurationvalue = row("Duration") - row("PlayStartTime")
                End If
                If actualdurationvalue > duration Then
                    id = row("ID")
                    WriteLog("Evaluating cart:" & id)
                    If IsCartValid(id, Date.MinValue) = True Then
                        Exit For
                    End If
                End If
                ' Resets id after any row that is too short or invalid, so a loop that ends
                ' without Exit For returns 0.
                id = 0
            Next
            Return id
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Finds the first playlist row whose end time passes the next backtime marker and returns the
    ''' seconds from that row's start to the marker. It returns 0 when the grid is empty, automation
    ''' is off, or no row crosses the marker.
    ''' </summary>
    Private Function ReturnAmountOfLastSongBeforeBTMThatWillBePlayed()
        If PlaylistControl1.PlaylistWindow.Rows.Count > 0 Then
            If AutoMode = True Then
                For Each row As DataGridViewRow In PlaylistControl1.PlaylistWindow.Rows
                    Dim trackstartspan As New TimeSpan
                    Dim trackdurationspan As New TimeSpan
                    Dim trackendspan As New TimeSpan
                    Dim trackdurationspan2 As New TimeSpan
                    Dim BTMspan As New TimeSpan
                    Dim trackoverlapspan As New TimeSpan
                    trackstartspan = TimeSpan.Parse(row.Cells("PlaytimeDisplay").Value)
                    ' DurationDisplay is treated as "mm:ss"; the "00:" prefix makes it parse as
                    ' hours:minutes:seconds.
                    trackdurationspan = TimeSpan.Parse("00:" & row.Cells("DurationDisplay").Value)
                    trackendspan = trackstartspan.Add(trackdurationspan)
                    BTMspan = TimeSpan.Parse(CurrentBacktimeInfo.NextBTMTime)
                    If trackendspan > BTMspan Then
                        trackoverlapspan = trackstartspan.Subtract(BTMspan)
                        ' x − 2x negates the negative span. For a start of 13:58:00 and a marker
                        ' at 14:00:00, the span is −120, giving −120 + 240 = 120 seconds.
                        Dim overlapinseconds As Integer = (trackoverlapspan.TotalSeconds - (trackoverlapspan.TotalSeconds * 2))
                        WriteLog(overlapinseconds & " seconds of " & row.Cells("Artist").Value)
                        Return overlapinseconds
                    Else
                        Continue For
                    End If
                Next
            End If
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Checks the four hours after the current one by their "HH" text. Each hour missing from the
    ''' playlist is filled from the schedule.
    ''' </summary>
    Private Sub CheckAllPlaylistHoursAreLoaded()
        Dim LoadHour As DateTime = Now.AddHours(1)
        For int As Integer = 1 To 4
            If PlaylistControl1.DoesHourExistInPlaylist(LoadHour.ToString("HH")) = False Then
                WriteLog("Trying to load hour " & LoadHour.ToString("HH") & " to the playlist")
                PlaylistControl1.FillPlaylistHour(LoadHour, 0)
            Else
                WriteLog("Hour " & LoadHour.ToString("HH") & " is already in the playlist")
            End If
            LoadHour = LoadHour.AddHours(1)
        Next
    End Sub
    Private Sub performcalculations_dowork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles performcalculations.DoWork
        ' The worker thread must not touch the grid, so the lookup is marshalled back to the
        ' form's thread with Invoke.
        Me.Invoke(New MethodInvoker(AddressOf GetAutoStartTime))
    End Sub
    ''' <summary>
    ''' Sets PlaylistAutoStartTime from the first Event row whose Audiopath contains "007", taking
    ''' the text after its first 20 characters. The clock handler compares this value with the clock
    ''' text.
    ''' </summary>
    Public Sub GetAutoStartTime()
        PlaylistAutoStartTime = ""
        For Each row As DataGridViewRow In PlaylistControl1.PlaylistWindow.Rows
            Dim rowindex As Integer = row.Index
            If row.Cells("Type").Value.ToString.Contains("Event") Then
                If row.Cells("Audiopath").Value.Contains("007") Then
                    PlaylistAutoStartTime = row.Cells("Audiopath").Value.remove(0, 20)
                    Exit Sub
                End If
            End If
        Next
        If PlaylistAutoStartTime = "" Then
            PlaylistAutoStartTime = "None Found"
        End If
    End Sub
    Public Sub ClearToAutoStart()
        If PlaylistControl1.PlaylistWindow.Rows.Count > 0 Then
            ' And binds tighter than Or here, so a top row is dropped while it is an Event
            ' containing either "007" or "EXACT". Playback then restarts from whatever row is left
            ' at the top.
            Do While PlaylistControl1.PlaylistWindow.Rows.Count > 0 AndAlso (PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value.contains("007") And PlaylistControl1.PlaylistWindow.Rows(0).Cells("Type").Value.ToString.Contains("Event") Or PlaylistControl1.PlaylistWindow.Rows(0).Cells("Audiopath").Value.contains("EXACT") And PlaylistControl1.PlaylistWindow.Rows(0).Cells("Type").Value.ToString.Contains("Event"))
                PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
            Loop
            automationpaused = False
            Player1.SequenceState = True
            LoadAndGo(1, True, True, True, -1, False, 0, -1, False)
        End If
    End Sub
End Class
