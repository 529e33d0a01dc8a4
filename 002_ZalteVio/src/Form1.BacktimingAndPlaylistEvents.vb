Imports CDuPont.AudioFade
Imports System.IO
Imports System.ComponentModel
Imports CyvazoWebTrafficReports
Imports ZalteVio.PlayoutDataSetTableAdapters


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations"


#End Region

#Region "Backtime timeline marker/event calculations - Fading off the end of song one 'finishes on time' as marked by the timeline marker"

    Public Sub CalculateBacktimingByFadingSongs()
        'Calculates the backtime by checking if, by fading the previous songs to an intro point, the timeline marker event will be earlier on the playout clock
        'than relayed audio etc markers get calculated in the same way they are for the calculate by leading in to the next song
        'Note that rows will be lost by this calculation compared to the calculate backtime by leading in. This is because longer audio in the preceding hours will start to push through and play, pushing out the future audio from the next hour
        'This losing of audio in this way is therefore a good thing to let it flow and be decided on normally

        If Me.PlaylistControl1.PlaylistWindow.Rows.Count > 0 Then

            ' If no exact time row is found, NextETMLineNumber stays 0 and NextETMTimeSpan stays
            ' zero. The duration loop then runs no rows, and the removal step below is skipped.
            Dim BacktimeMarkerLineNumber As Integer, NextETMTimeSpan As New TimeSpan, NextETMLineNumber As Integer

            'find next ETM
            For Each row As DataGridViewRow In Me.PlaylistControl1.PlaylistWindow.Rows
                If row.Cells("Type").Value.ToString.Contains("Event") Then
                    Dim text As String = row.Cells("Audiopath").Value
                    If text.Contains("EXACT TIME") Then
                        NextETMLineNumber = row.Index
                        ' Drops the first 11 characters and takes the next 8 as the time, read as
                        ' hours at 0-1, minutes at 3-4 and seconds at 6-7. A shorter label throws
                        ' here.
                        Dim NextETMTimeString As String = text.Remove(0, 11).Substring(0, 8)
                        NextETMTimeSpan = New TimeSpan(NextETMTimeString.Substring(0, 2), NextETMTimeString.Substring(3, 2), NextETMTimeString.Substring(6, 2))
                        ' Only the time of day is compared, so the gap is measured against the
                        ' current clock time in whole seconds.
                        NextETMTimeSpan = NextETMTimeSpan.Subtract(New TimeSpan(Now.Hour, Now.Minute, Now.Second))
                        If NextETMTimeSpan < TimeSpan.Zero Then NextETMTimeSpan = NextETMTimeSpan.Add(TimeSpan.FromDays(1))
                        WriteLog("FadeBacktime - There are " & NextETMTimeSpan.TotalSeconds & " until the next ETM.")
                        Exit For
                    End If
                End If
            Next

            'now calculate the playout time of all the audio from now to the next ETM
            Dim TotalDurationUntilETM As New TimeSpan

            For i As Integer = 0 To NextETMLineNumber - 1

                Dim PlaylistRow = Me.PlaylistControl1.PlaylistWindow.Rows(i)

                'create variables (again) for the looped row
                Dim rowAudioPath As String = PlaylistRow.Cells("Audiopath").Value
                Dim rowAudioDur As Double = PlaylistRow.Cells("Duration").Value
                Dim rowPlayStartTime As Double = PlaylistRow.Cells("PlayStartTime").Value ' get the start time of the row to use for backtiming

                Dim rowAudioEndPosition As Double = 0

                Dim rowAudioCollectionRow As DataRow = Nothing
                Dim rowAudioID As Integer
                rowAudioID = PlaylistRow.Cells("AudioID").Value
                ' Find needs audiotable to have a primary key on the audio ID. A row with no match
                ' keeps an end position of 0 and is counted for its full remaining duration.
                rowAudioCollectionRow = Me.audiotable.Rows.Find(rowAudioID)

                If rowAudioCollectionRow IsNot Nothing Then

                    ' A Nextmarker of zero in the row means use the library "Next" point for that
                    ' audio instead. A negative point is clamped to 0, which counts the full
                    ' length.
                    If CDbl(PlaylistRow.Cells("Nextmarker").Value) = 0 Then
                        rowAudioEndPosition = rowAudioCollectionRow("Next")
                    Else
                        rowAudioEndPosition = PlaylistRow.Cells("Nextmarker").Value
                    End If
                    If rowAudioEndPosition < 0 Then rowAudioEndPosition = 0
                End If

                If rowAudioEndPosition > 0 Then
                    ' Reduces to end position minus start, e.g. duration 200, next point 185,
                    ' start 10 gives 175 seconds. The Double is rounded to whole seconds for the
                    ' TimeSpan.
                    Dim audioPlay As New TimeSpan(0, 0, rowAudioDur - rowPlayStartTime - (rowAudioDur - rowAudioEndPosition))
                    TotalDurationUntilETM = TotalDurationUntilETM.Add(audioPlay)
                Else
                    Dim audioPlay As New TimeSpan(0, 0, rowAudioDur - rowPlayStartTime) 'fix for audio playing ahead of schedule. PlayStartTime is always 0 when audio line is not the first in the host-read block.
                    TotalDurationUntilETM = TotalDurationUntilETM.Add(audioPlay)
                End If

            Next

            ' Is the timer now later than the next ETM?
            If NextETMTimeSpan < TotalDurationUntilETM Then
                'calculation required

                For Each row As DataGridViewRow In Me.PlaylistControl1.PlaylistWindow.Rows
                    Dim index As Integer = row.Index
                    If row.Cells("Type").Value.ToString.Contains("Event") Then
                        Dim text As String = row.Cells("Audiopath").Value
                        If text.Contains("BACKTIME MARKER") Then
                            BacktimeMarkerLineNumber = row.Index
                        End If
                    End If
                Next

                'remove rows from the playlist until the ETM is the next thing on the playout clock

                Dim RunningTotalOfTimeTakenByRemovedRows As New TimeSpan()

                ' Works from the backtime marker row up towards the top. Removing by descending
                ' index keeps the indexes of the rows still to check valid. With no marker found,
                ' only row 0 is considered.
                For r As Integer = BacktimeMarkerLineNumber To 0 Step -1
                    Dim timeToRemove As New TimeSpan()

                    Dim PlaylistRow = Me.PlaylistControl1.PlaylistWindow.Rows(r)

                    Dim rowAudioPath As String = PlaylistRow.Cells("Audiopath").Value
                    Dim rowAudioDur As Double = PlaylistRow.Cells("Duration").Value
                    Dim rowPlayStartTime As Double = PlaylistRow.Cells("PlayStartTime").Value ' get the start time of the row to use for backtiming


                    Dim rowAudioEndPosition As Double = 0
                    Dim rowAudioCollectionRow As DataRow = Nothing
                    Dim rowAudioID As Integer
                    rowAudioID = PlaylistRow.Cells("AudioID").Value
                    rowAudioCollectionRow = Me.audiotable.Rows.Find(rowAudioID)

                    If rowAudioCollectionRow IsNot Nothing Then

                        If CDbl(PlaylistRow.Cells("Nextmarker").Value) = 0 Then
                            rowAudioEndPosition = rowAudioCollectionRow("Next")
                        Else
                            rowAudioEndPosition = PlaylistRow.Cells("Nextmarker").Value
                        End If
                        If rowAudioEndPosition < 0 Then rowAudioEndPosition = 0
                    End If

                    If rowAudioEndPosition > 0 Then
                        timeToRemove = New TimeSpan(0, 0, rowAudioDur - rowPlayStartTime - (rowAudioDur - rowAudioEndPosition))
                    Else
                        timeToRemove = New TimeSpan(0, 0, rowAudioDur - rowPlayStartTime) 'fix for audio playing ahead of schedule. PlayStartTime is always 0 when audio line is not the first in the host with block.
                    End If

                    ' Strictly greater, so removal stops before the total would drop to or below
                    ' the gap. For example, with a gap of 300 and a total of 420, removing a 90
                    ' second row leaves 330 and continues; the next 60 second row would leave 270,
                    ' so it stays and the loop ends.
                    If (TotalDurationUntilETM.Subtract(timeToRemove)) > NextETMTimeSpan Then
                        Me.PlaylistControl1.PlaylistWindow.Rows.RemoveAt(r)
                        ' Lets the grid repaint between removals.
                        Application.DoEvents()
                        TotalDurationUntilETM = TotalDurationUntilETM.Subtract(timeToRemove)
                    Else
                        'Stop the clock and do not remove rows because the ETM is next on the playout clock
                        Exit For
                    End If

                Next

            End If

            ' Blocks the form until the operator closes the box, and is shown even when no rows
            ' were removed.
            MsgBox(" Total seconds until ETM = " & NextETMTimeSpan.TotalSeconds & " Total seconds of audio until ETM = " & TotalDurationUntilETM.TotalSeconds)

        End If

    End Sub


#End Region

#Region "Backtime timeline marker/event calculations - Lead in to the next scheduled song/item to put the timeline marker event in to the same block of audio"

    Public Sub CalculateBacktimings()
        Dim TotalDuration As Double
        Try
            ' Reset so an earlier run's exact time is not reused when none is found now.
            CurrentBacktimeInfo.NextETMTime = ""
            CurrentBacktimeInfo.NextETMLineNumber = 0
            CurrentBacktimeInfo.NextBTMTime = Nothing
            If Me.PlaylistControl1.PlaylistWindow.RowCount > 0 Then
                'the first time through this loop just looks for the next exact time radio element and saves it
                For Each Row As DataGridViewRow In Me.PlaylistControl1.PlaylistWindow.Rows
                    Dim RowIndex As Integer = Row.Index
                    If Row.Cells("Type").Value.ToString.Contains("Event") Then
                        Dim text As String = Row.Cells("Audiopath").Value
                        If text.Contains("EXACT TIME") Then
                            CurrentBacktimeInfo.NextETMLineNumber = Row.Index
                            CurrentBacktimeInfo.NextETMTime = text.Remove(0, 11).Substring(0, 8)
                            WriteLog("Next Exact Time is at " & CurrentBacktimeInfo.NextETMTime)
                            CurrentBacktimeInfo.NextBTMBlockDuration = 0
                            CurrentBacktimeInfo.NextBTMTime = Nothing
                            CurrentBacktimeInfo.ListOfBacktimeDurations.Clear()
                            Exit For
                        End If
                    End If
                Next

                For Each Row As DataGridViewRow In Me.PlaylistControl1.PlaylistWindow.Rows
                    Dim RowIndex As Integer = Row.Index
                    If Row.Cells("Type").Value.ToString.Contains("Event") Then
                        Dim text As String = Row.Cells("Audiopath").Value
                        If text.Contains("BACKTIME MARKER") Then
                            CurrentBacktimeInfo.NextBTMLineNumber = Row.Index
                            CurrentBacktimeInfo.ListOfBacktimeDurations.Clear()
                            ' Sums every row from the marker down to the row before the exact
                            ' time, skipping break notes, so the marker lands that many seconds
                            ' before the event.
                            For i As Integer = Row.Index To CurrentBacktimeInfo.NextETMLineNumber - 1
                                If Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("Type").Value = "Breaknote" Then
                                Else
                                    Dim audioPath As String = Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("Audiopath").Value
                                    Dim audioDur As Double = CType(Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("Duration").Value, Double)
                                    Dim PlayStartTime As Double = Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("PlayStartTime").Value ' get the start time of the row to use for backtiming

                                    Dim audioEndPosition As Double = 0
                                    Dim RSArows As DataRow = Nothing
                                    Dim AudioID As Integer
                                    AudioID = Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("AudioID").Value
                                    RSArows = Me.audiotable.Rows.Find(AudioID)
                                    If RSArows IsNot Nothing Then
                                        If CDbl(Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("Nextmarker").Value) = 0 Then
                                            audioEndPosition = RSArows.Item("Next")
                                        Else
                                            audioEndPosition = Me.PlaylistControl1.PlaylistWindow.Rows(i).Cells("Nextmarker").Value
                                        End If
                                        If audioEndPosition < 0 Then audioEndPosition = 0

                                        Dim IsIntroSweeper As Boolean = False

                                        ' The column may be DBNull, which is checked first so it
                                        ' is never compared with "True".
                                        If RSArows.Item("IntroSweeper") IsNot System.DBNull.Value Then
                                            If RSArows.Item("IntroSweeper") = "True" Then IsIntroSweeper = True
                                        End If

                                        ' An intro sweeper talks over the next item's intro, so
                                        ' that intro plus 1 second is taken off its length, e.g. a
                                        ' 12 second sweeper before an 8 second intro counts as 3.
                                        ' The result is never below 0, and the end point is
                                        ' cleared so the shortened length is used whole.
                                        If RSArows.Item("Category").ToString.StartsWith("Intro Sweeper") Or (IsIntroSweeper) Then
                                            ' Reads the row after the sweeper; if the sweeper is
                                            ' the last row this throws and the catch below only
                                            ' logs it.
                                            Dim intID As Integer = Me.PlaylistControl1.PlaylistWindow.Rows(i + 1).Cells("AudioID").Value
                                            Dim returnedRSArows As DataRow = Me.audiotable.Rows.Find(intID)

                                            If Not (returnedRSArows Is Nothing) Then
                                                audioDur = audioDur - (returnedRSArows.Item("Intro") + 1)
                                                If audioDur < 0 Then
                                                    audioDur = 0
                                                End If
                                                audioEndPosition = 0
                                            End If
                                        End If
                                    End If

                                    If audioEndPosition > 0 Then
                                        ' Same as end position minus start time, e.g. end 185 and
                                        ' start 10 gives 175.
                                        CurrentBacktimeInfo.ListOfBacktimeDurations.Add(audioDur - PlayStartTime - (audioDur - audioEndPosition))
                                    Else
                                        CurrentBacktimeInfo.ListOfBacktimeDurations.Add(audioDur - PlayStartTime) '(if the audio line is now playing AFTER the intended start time)
                                    End If
                                End If
                            Next

                            ' TotalDuration is declared once for the method. Only the first marker
                            ' reaches here before Exit For, so it is summed once.
                            For j As Integer = 0 To CurrentBacktimeInfo.ListOfBacktimeDurations.Count - 1
                                TotalDuration += CType(CurrentBacktimeInfo.ListOfBacktimeDurations.Item(j), Double)
                                WriteLog("Backtime Calculation : Item" & j & " " & CType(CurrentBacktimeInfo.ListOfBacktimeDurations.Item(j), Double))
                            Next
                            CurrentBacktimeInfo.NextBTMBlockDuration = TotalDuration

                            If Not String.IsNullOrEmpty(CurrentBacktimeInfo.NextETMTime) Then
                                Dim BTMTime As DateTime
                                DateTime.TryParse(CurrentBacktimeInfo.NextETMTime, BTMTime) ' Set date to original ETM Time
                                ' The fade time is the exact time less the block length, e.g.
                                ' 14:00:00 less 185 seconds gives 13:56:55.
                                BTMTime = BTMTime.Subtract(TimeSpan.FromSeconds(TotalDuration))

                                CurrentBacktimeInfo.NextBTMTime = BTMTime.ToString("HH:mm:ss")

                                ' A zero total means nothing playable sits between the marker and
                                ' the exact time, so the marker time and line are cleared.
                                If TotalDuration = 0 Then
                                    CurrentBacktimeInfo.NextBTMTime = Nothing
                                    CurrentBacktimeInfo.NextBTMLineNumber = 0
                                    WriteLog("No Backtime marker set")
                                    Exit For
                                End If
                                WriteLog("Backtime Calculation : Total " & TotalDuration)
                                WriteLog("Backtime fade set for " & BTMTime.ToString("HH:mm:ss"))
                                Exit For
                            End If
                        End If
                    End If

                Next
            End If
        Catch ex As Exception
            ' Any failure in the calculation is only logged, leaving CurrentBacktimeInfo as far as
            ' it got.
            WriteLog("Error Calculating Backtime" & ex.Message)
        End Try
    End Sub

#End Region

#Region "Buttons from playlist control"

    Private Sub PlaylistControl1_ChangeTargetTimer(ByRef txt As String) Handles PlaylistControl1.ChangeTargetTimer
        'transfer the pressed time (set to view the playlist) back to the playback form
        TargetTimer = txt

    End Sub

    Private Sub PlaylistControl1_EventClearPlaylist() Handles PlaylistControl1.EventClearPlaylist
        WriteLog("** Button Press - Playlist Clear")
        Me.PlaylistControl1.PlaylistWindow.Rows.Clear()
    End Sub

    Private Sub PlaylistControl1_EventRefreshAudio() Handles PlaylistControl1.EventRefreshAudio
        'refreshes the databases of collections/audio table only
        WriteLog("** Button Press - Database Refresh")
        RefreshAllDatabases()
        RefreshCollectionDatabase()
        RefreshEventsDatabase()
    End Sub

    Private Sub RefreshAllDatabases()

        WriteLog("Updating databases")

        GetAudioPathSubstitutions()

        MaxSongFillDuration = GetExternalString("MaxSongFillDuration", "")
        ' A zero value falls back to 60 seconds.
        If MaxSongFillDuration = 0 Then
            MaxSongFillDuration = 60
        End If

        Me.CatagoriesTableAdapter1.Fill(Me.PlayoutDataSetMain.Catagories)
        Me.UsersTableAdapter1.Fill(Me.PlayoutDataSetMain.Users)

        ' If the audio load is still running, this request is dropped rather than queued.
        If Me.GetAudio.IsBusy <> True Then
            ' start the asynchronous operation.
            Me.GetAudio.RunWorkerAsync()
        End If
    End Sub

    Private Sub RefreshCollectionDatabase()
        WriteLog("Updating Collections Table")
        Me.CollectionsTableAdapter.Fill(Me.PlayoutDataSetMain.Collections)
    End Sub

    Private Sub RefreshEventsDatabase()
        WriteLog("Updating UserDefEvents Table")
        Me.PlaylistControl1.EventsUserDefTableAdapter.Fill(Me.PlaylistControl1.PlayoutDataSet.EventsUserDef)
    End Sub

    Private Sub PlaylistControl1_EventRefreshPlaylist() Handles PlaylistControl1.EventRefreshPlaylist
        'Recreate the playlist with other userdef events and audio now in the database and on at this time

        'don't pass a filter text, these are from the preview menu only so won't recue to a song playing or anything like that
        WriteLog("** Button Press - Refresh all playlist hours")
        Me.PlaylistControl1.PlaylistWindow.Rows.Clear()

        ' Fills the current hour plus the next three, each from the start of its hour, because 0
        ' is passed as the recue position.
        Me.PlaylistControl1.FillPlaylistHour(Now, 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(1), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(2), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(3), 0)
    End Sub

    Private Sub PlaylistControl1_EventRefreshAndRecuePlaylist() Handles PlaylistControl1.EventRefreshAndRecuePlaylist
        'Recreate the playlist with other userdef events and audio now in the database and on at this time
        'remembering any currently playing items and anything already recued
        Dim recueFilter As Integer = 0
        WriteLog("** Button Press - Refresh and recue playlist hours")

        'find the last recued position
        For Each PlaylistRow As DataGridViewRow In Me.PlaylistControl1.PlaylistWindow.Rows
            ' Takes the first row with a position in the hour above zero. Only the current hour is
            ' recued to it; later hours start from 0.
            If PlaylistRow.Cells("positioninhour").Value > 0 Then
                recueFilter = PlaylistRow.Cells("positioninhour").Value
                Exit For
            End If
        Next

        'clear all rows from the playlist window
        Me.PlaylistControl1.PlaylistWindow.Rows.Clear()

        ' The order of these calls sets the row order, so the current hour must be filled first.
        Me.PlaylistControl1.FillPlaylistHour(Now, recueFilter)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(1), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(2), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(3), 0)

    End Sub

    Private Sub PlaylistControl1_EventReloadFuturePlaylist() Handles PlaylistControl1.EventReloadFuturePlaylist
        'Recreate the playlist with userdef events and audio now in the database from the next hour to the next 3 hours
        'finds highest numbered recued row i.e. next to play and removes all rows from the later playlist hours
        WriteLog("** Button Press - Reload future playlist hours")
        ' Keeps the current hour's rows so what is playing and recued is not lost. Only the later
        ' hours are rebuilt.
        Me.PlaylistControl1.RemoveAllButCurrentHour()
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(1), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(2), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(3), 0)
    End Sub

    Private Sub PlaylistControl1_ReloadAndRecueToLastPlayed() Handles PlaylistControl1.ReloadAndRecueToLastPlayed
        'Remove all playlist rows and create only the playlist rows from database to the point the last row that has been completed
        WriteLog("** Button Press - Refresh Recue To Last Played")
        'Recreate the playlist from the first playlist row in the playlist conains a full collection

        Me.PlaylistControl1.PlaylistWindow.Rows.Clear()

        Me.PlaylistControl1.FillPlaylistHour(Now, 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(1), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(2), 0)
        Me.PlaylistControl1.FillPlaylistHour(Now.AddHours(3), 0)

        Dim RowsNumberToRemove As Integer = 0
        Dim i As Integer = 1


        'Find the last completed playlist row in the playlist
        For Each PlaylistRow As DataGridViewRow In Me.PlaylistControl1.PlaylistWindow.Rows

            ' Records the 1-based position of the last played row, e.g. if rows 2 and 4 are
            ' played, 4 rows are removed.
            If PlaylistRow.Cells("Completed").Value.ToString.StartsWith("Played") Then
                RowsNumberToRemove = i
            End If
            i = i + 1
        Next
        i = 0

        WriteLog("Removing " & RowsNumberToRemove & " rows from the playlist to equal played rows")

        'Remove the rows from the playlist until the currently playing line is at the top of the playlist
        For i = 1 To RowsNumberToRemove
            ' Always removes from the top, so the count of rows removed matches the count found
            ' above.
            Me.PlaylistControl1.PlaylistWindow.Rows.RemoveAt(0)
        Next
    End Sub


#End Region

#Region "Broadcast desk normally hidden buttons"

    Private Sub But_ExtProg1_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles But_ExtProg1.ClickButtonArea

        Try
            WriteLog("Ext1 Start")
            ' The button's Tag holds the program path. A missing path or a failed start is only
            ' logged.
            Process.Start(Me.But_ExtProg1.Tag)
        Catch ex As Exception
            WriteLog("Ext1 Start Error : " & ex.Message)
        End Try

    End Sub

    Private Sub But_ExtProg2_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles But_ExtProg2.ClickButtonArea

        Try
            WriteLog("Ext2 Start")
            Process.Start(Me.But_ExtProg2.Tag)
        Catch ex As Exception
            WriteLog("Ext2 Start Error : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Each press flips the current tally state.
    ''' </summary>
    Private Sub But_OnAir_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles But_OnAir.ClickButtonArea
        ' Broadcast Desk normally un-needed but may be used for external control

        If Me.OnAirTally = False Then
            'Show ON AIR tally and change OFF AIR tally on other machines to same - use TCP client on broadcast desk to add to OUTGOING when ON AIR toggled

            Set_OnAirTally(True)
        Else
            Set_OnAirTally(False)
        End If

    End Sub
    Private Sub Set_OnAirTally(ByVal State As Boolean)
        ' function to process tally state changes
        WriteLog("On air tally - state change = " & State.ToString)
        ' The state field is set before anything is sent, so a send that throws still leaves the
        ' button and title showing the new state.
        If State = True Then
            Me.But_OnAir.ForeColor = Color.Red
            Me.But_OnAir.Text = "ON AIR"
            Me.Text = "Cyvazo Radio Playout System - On Air"
            Me.OnAirTally = True

            'Send the state change to all connected clients 
            If Me.TCPClient.State = Winsock_Orcas.WinsockStates.Connected Then
                ' The TCP message is only sent while connected; a client that is not connected
                ' does not receive this change.
                TCPClient.Send("OnAirState=True")
            End If

            'Update the text displays of the breakout boxes
            Me.UDPPort.Send("ONAIR")

            'set the GPi ports
            ExtControlProcess("ONAIR")

            'Update the playout clocks with an on air/off air state
            UDPClockCommandQueue.Enqueue("GPI|1|True")

            ' A running worker is not restarted; the command waits in the queue.
            If Me.SendClockUDP.IsBusy <> True Then
                ' start the asynchronous operation.
                Me.SendClockUDP.RunWorkerAsync()
            End If

            ' An empty setting means no extra program is started.
            If My.Settings.OnAirExtProgPath <> "" Then

                'this is code for starting some additional control software process such as a GPIO device
                'the process path is saved in computer specific settings
                Try
                    WriteLog("On Air Ext Prog Start")
                    System.Diagnostics.Process.Start(My.Settings.OnAirExtProgPath)
                Catch ex As Exception
                    WriteLog("On Air Ext Prog Start Start Error : " & ex.Message)
                End Try
            End If

        Else
            Me.But_OnAir.ForeColor = Color.Gray
            Me.But_OnAir.Text = "OFF AIR"
            Me.Text = "Cyvazo Radio Playout System - Off Air"
            Me.OnAirTally = False

            'Send the state change to all connected clients 
            If Me.TCPClient.State = Winsock_Orcas.WinsockStates.Connected Then
                TCPClient.Send("OnAirState=False")
            End If

            'Update the text displays of the breakout boxes
            Me.UDPPort.Send("OFFAIR")

            'set the GPi ports
            ExtControlProcess("OFFAIR")

            UDPClockCommandQueue.Enqueue("GPI|1|False")

            ' As above, the off-air command waits in the queue if the worker is already busy.
            If Me.SendClockUDP.IsBusy <> True Then
                ' start the asynchronous operation.
                Me.SendClockUDP.RunWorkerAsync()
            End If

            ' An empty setting means no extra program is started.
            If My.Settings.OffAirExtProgPath <> "" Then
                Try
                    WriteLog("Off Air Ext Prog Start")
                    System.Diagnostics.Process.Start(My.Settings.OffAirExtProgPath)
                Catch ex As Exception
                    WriteLog("Off Air Ext Prog Start Start Error : " & ex.Message)
                End Try
            End If

        End If
    End Sub


#End Region

#Region "Log file writing"

    Public Sub WriteLog(ByVal LogText As String)

        ' Only queues the line with a timestamp to the millisecond, so callers never touch the
        ' file. WriteLogToFile writes the queue out later.
        logtowrite.Enqueue(Now.ToString("dd/MM/yyyy HH:mm:ss.fff") & " " & LogText)
    End Sub
    Private Sub WriteLogToFile()

        If logtowrite.Count > 0 Then
            Dim writer As StreamWriter
            Try

                ' Appends to one file per day, named from the day, month and year.
                writer = New StreamWriter("c:\playout\systemlog\log" & Now.ToString("ddMMyyyy") & ".txt", True)
                ' Drains the queue one line at a time until it is empty. If a write throws, lines
                ' already taken from the queue are not retried, and the rest stay queued for the
                ' next run.
                Do
                    writer.WriteLine(logtowrite.Dequeue)
                    If logtowrite.Count = 0 Then Exit Do
                Loop
                logtowrite.Clear()
                writer.Close()

            Catch
                'File could not be written, retry on the next timer run

            End Try
        End If

    End Sub

#End Region

End Class
