' Form event handlers here switch the operator between automation, live assist and shuffle, choose
' which panels are visible, and load the audio path search/replace pair from the database and then
' from an optional override file. External commands such as GPI outputs, UDP messages,
' rebroadcaster switching and file launches go through SendAnExtCommandProcess, either at once or
' after a delay carried by timerclass. Output changes become serial port strings, queued in
' SerialOutQueue and written on Timer_SerialSend ticks, and UDP text queued for the SendGPIUDP and
' SendClockUDP background workers. Serial input lines are compared with GPIpreviousstate so that
' only changes raise start or stop events. A watchdog timer and a cache copier keep playback going
' and copy upcoming tracks locally.
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PushButtonControl1_LiveAssist(ByVal b As Boolean) Handles PushButtonControl1.LiveAssist
        ' A False value asks to enter automation, or shuffle when ShuffleEnabled is set; True
        ' returns to live assist. AutoMode is always set as Not b, so False becomes AutoMode =
        ' True.
        If b <> True Then

            If My.Settings.ShuffleEnabled = False Then

                ' Automation is allowed only when deck 1 is playing in sequence and the current
                ' hour is at the top of the playlist; otherwise the button is reset and the
                ' operator is told which condition failed, the hour check being reported first.
                If Player1.SequenceState = True And Player1.playingstate = "Playing" And PlaylistControl1.IsHourTopOfPlaylist(Now.Hour) = True Then
                    AutoMode = Not b
                    AutomationActivePanel.Visible = AutoMode
                    AutomationActiveFlasher.Enabled = AutoMode
                    WriteLog("** ButtonPush: Auto mode Entered")
                Else
                    PushButtonControl1.SetAuto(False, False)
                    If PlaylistControl1.IsHourTopOfPlaylist(Now.Hour) = False Then
                        MsgBox("Current hour is not at the top of the playlist window, try right clicking and selecting 'Reload Entire Playlist' before entering Automation")
                        WriteLog("** ButtonPush: Auto mode failled to start - Correct Hour not cued")
                        AutoMode = False
                    Else
                        MsgBox("Deck 1 Must be playing and be in Sequence mode before entering Automation")
                        WriteLog("** ButtonPush: Auto mode failled to start - deck 1 not playing")
                        AutoMode = False
                    End If
                End If
            Else
                ' In shuffle mode AutoMode and the flashing panel are left untouched; only
                ' ShuffleActive changes.
                ShuffleActive = True ' turn on random play.
                WriteLog("** ButtonPush: Shufflemode activated **")
            End If
        Else
            ' Leaving automation also turns shuffle off, so one press of the button exits either
            ' mode.
            ShuffleActive = False
            AutoMode = Not b
            AutomationActivePanel.Visible = AutoMode
            AutomationActiveFlasher.Enabled = AutoMode
            WriteLog("** ButtonPush: Live Assist Mode Entered")
        End If
    End Sub

    Private Sub PushButtonControl1_Playlist(ByVal b As Boolean) Handles PushButtonControl1.Playlist
        ' False brings the history window to the front and True brings the playlist, by z-order
        ' only; neither is hidden.
        If b = False Then
            WriteLog("** ButtonPush: Show History")
            Me.HistoryWindow.BringToFront()
        Else
            WriteLog("** ButtonPush: Show Playlist")
            PlaylistControl1.BringToFront()
        End If
    End Sub


    Private Sub PushButtonControl1_RightHandScreen(ByVal n As Integer) Handles PushButtonControl1.RightHandScreen
        ' Exactly one of the three right-hand panels is shown and the other two are hidden; values
        ' other than 1 to 3 change nothing.
        Select Case n
            Case 1
                WriteLog("** ButtonPush: Show Button Box")
                ButtonBox1.Show()
                FileListControl1.Hide()
                DirectFilePlayBox1.Hide()

            Case 2
                WriteLog("** ButtonPush: Show Audio Library")
                ' The audio library is refilled only when an update has been flagged, so the
                ' reload is held back until the library is actually shown.
                If FileUpdatePending = True Then
                    FileUpdatePending = False
                    FileListControl1.fillaudio()
                    FileUpdatePending = False
                End If
                FileListControl1.Show()
                ButtonBox1.Hide()
                DirectFilePlayBox1.Hide()
            Case 3
                DirectFilePlayBox1.Show()
                ButtonBox1.Hide()
                FileListControl1.Hide()
        End Select
    End Sub

    Private Sub PushButtonControl1_ShowBigButtons() Handles PushButtonControl1.ShowBigButtons
        WriteLog("** ButtonPush: Show Large Button Wall")
        BigButtonBox.Show()
    End Sub

    Private Sub AutomationActiveFlasher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutomationActiveFlasher.Tick
        ' Each tick alternates the panel text between black and dark grey; any other colour goes
        ' to black on the next tick.
        If AutomationActivePanel.ForeColor = Color.Black Then
            AutomationActivePanel.ForeColor = Color.DarkGray
        Else
            AutomationActivePanel.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The database values are read first and GetAudiopathSubstitutionsByFile runs last, so a valid
    ''' override file replaces what SQL supplied.
    ''' </summary>
    Private Sub GetAudioPathSubstitutions()
        Dim getpath As New SqlClient.SqlCommand
        Using thecon As New SqlClient.SqlConnection
        thecon.ConnectionString = My.Settings.PlayoutConnectionString
        thecon.Open()
        getpath.Connection = thecon
        getpath.CommandText = "Select Value from EXTERNALUPDATE where Variable = 'AudioSearchPath'"
        filesearch = getpath.ExecuteScalar
        getpath.CommandText = "Select Value from EXTERNALUPDATE where Variable = 'AudioSubstitutionPath'"
        filereplace = getpath.ExecuteScalar
        End Using

        If filesearch <> "" Then
            WriteLog("File path search set by SQL to :" & filesearch)
            WriteLog("File path replace set by SQL to :" & filereplace)
        End If

        GetAudiopathSubstitutionsByFile()
    End Sub

    Private Sub GetAudiopathSubstitutionsByFile()

        If IO.File.Exists(My.Application.Info.DirectoryPath & "\audiopath.ini") Then

            Dim sr As New IO.StreamReader(My.Application.Info.DirectoryPath & "\audiopath.ini")
            ' Trailing CR and LF are trimmed so that the replacement path does not end with the
            ' file's line break.
            Dim b As String = sr.ReadToEnd.TrimEnd(ControlChars.Cr, ControlChars.Lf)
            sr.Close()
            Dim words As String() = b.Split(New Char() {"|"c})

            ' The file must hold exactly one '|' separator: for example "X|Y" sets search X and
            ' replace Y, while text with no separator or several leaves the earlier values in
            ' place.
            If words.Length = 2 Then
                filesearch = words(0)
                filereplace = words(1)
                WriteLog("File path search set by override file to :" & filesearch)
                WriteLog("File path replace set by override file to :" & filereplace)
            End If
        End If


    End Sub

#Region "Timers-delays"


    ''' <summary>
    ''' The genre ID is passed as a parameter; the first column of the first row is returned as
    ''' Object, and the connection is disposed on return because Return happens inside the Using
    ''' block.
    ''' </summary>
    Private Function ReturnGenreNameFromID(ByVal ID As Integer)
        Dim cmd As New SqlClient.SqlCommand
        Using genrecon As New SqlClient.SqlConnection
        genrecon.ConnectionString = My.Settings.PlayoutConnectionString
        genrecon.Open()
        cmd.Connection = genrecon
        cmd.CommandText = "Select Genre from Genres where id = @id"
        cmd.Parameters.AddWithValue("@id", ID)
        Return cmd.ExecuteScalar
        End Using
    End Function

    Private Sub TimerDebounce_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDebounce.Tick
        ' The timer switches itself off on its first tick, so it acts as a single delay that is
        ' still running while Enabled is True.
        TimerDebounce.Enabled = False
    End Sub


    Private Sub SendAnExtCommandStart(ByVal delay As Integer, ByVal StringToProcess As String)
        'starts the timed event
        If delay = 0 Then
            SendAnExtCommandProcess(Me, StringToProcess)
        Else
            Dim delaytimer As New timerclass '<-slightly confusing but timerclass is a class that ties in the timer object. it makes it easier to pass multiple variables.
            delaytimer.gotimer(StringToProcess, delay)
            AddHandler delaytimer.h, AddressOf SendAnExtCommandProcess
        End If
    End Sub


#End Region

#Region "ExtCommands"

    Public Sub RebroadcasterInput(ByVal state As Boolean, Optional ByVal offset As Integer = 0)
        ' Only real transitions act: a start while that offset is already flagged as playing, or a
        ' stop while it is stopped, does nothing, so repeated commands cannot restart a
        ' rebroadcaster.
        If state = True And RebroadcasterState(offset) = False Then
            RebroadcasterState(offset) = True
            Select Case offset
                Case 0
                    Rebroadcaster0.StartPlayback()

                Case 1
                    Rebroadcaster1.StartPlayback()

                Case 2
                    Rebroadcaster2.StartPlayback()

            End Select


        ElseIf state = False And RebroadcasterState(offset) = True Then
            Select Case offset
                Case 0
                    Rebroadcaster0.StopPlayback()

                Case 1
                    Rebroadcaster1.StopPlayback()

                Case 2
                    Rebroadcaster2.StopPlayback()

            End Select

            ' The flag is cleared after StopPlayback, while on start it is set before
            ' StartPlayback.
            RebroadcasterState(offset) = False
        End If


    End Sub
    Private Sub SendAnExtCommandProcess(ByVal sender As Object, ByVal extstring As String)

        'this Send a command to Something outside the automation software
        'Either a file, A GPI or a UDP port
        'commands can also be sent back to the playout software)
        '20140707-imported into zaltevio

        If extstring.StartsWith("GPI") Then
            Dim words As String() = extstring.Split(New Char() {":"c})
            If words(2) = "TRUE" Then
                WriteLog("Set GPI " & words(1) & " On")
                SetOutputON(CInt(words(1)))
            Else
                WriteLog("Set GPI " & words(1) & " Off")
                SetOutputOFF(CInt(words(1)))
            End If
        End If

        If extstring.StartsWith("UDP") Then
            Dim words As String() = extstring.Split(New Char() {":"c})
            ' Format "UDP:host:port:payload" must give exactly four colon-separated fields, so the
            ' payload cannot contain a colon; the tokens <CR> and <ESC> are swapped for their
            ' control characters only after logging.
            If words.Length = 4 Then
                Dim ClientSocket As New Winsock_Orcas.Winsock
                ClientSocket.Protocol = Winsock_Orcas.WinsockProtocol.Udp
                ClientSocket.LegacySupport = True
                ClientSocket.RemotePort = CInt(words(2))
                ClientSocket.RemoteHost = words(1)
                WriteLog("Sent " & words(3) & " to IP " & words(1) & " at port " & words(2))
                words(3) = words(3).Replace("<CR>", ControlChars.Cr)
                words(3) = words(3).Replace("<ESC>", Chr(27))
                ClientSocket.Send(words(3))
            End If
        End If

        If extstring.StartsWith("RBR") Then
            Dim words As String() = extstring.Split(New Char() {":"c})
            ' "RBR:state" switches rebroadcaster 0, and "RBR:offset:state" switches the given
            ' offset, for example "RBR:2:True" starts rebroadcaster 2.
            If words.Length = 2 Then
                RebroadcasterInput(CBool(words(1)), 0)
            End If

            If words.Length = 3 Then
                RebroadcasterInput(CBool(words(2)), CInt(words(1)))
            End If

        End If


        Try
            ' The first five characters are dropped, so for example "FILE:C:\x.exe" launches
            ' "C:\x.exe"; only this branch catches its exceptions, which are logged.
            If extstring.StartsWith("FILE") Then
                WriteLog("Starting file : " & extstring.Remove(0, 5))
                Process.Start(extstring.Remove(0, 5))
            End If
        Catch ex As Exception
            WriteLog("Error starting external file. " & ex.Message)
        End Try

    End Sub

    Private Sub ExtControlProcess(ByVal data As String)

        'handles all instructions coming through the UDP remote connection.

        If data.StartsWith("Port 1") Then
            SetGPI(1, data)
        End If

        If data.StartsWith("Port 2") Then
            SetGPI(2, data)
        End If

        If data.StartsWith("Port 3") Then
            SetGPI(3, data)
        End If

        If data.StartsWith("Port 4") Then
            SetGPI(4, data)
        End If


        If data.StartsWith("ONAIR") Then
            SetOutputON(5)
        End If

        If data.StartsWith("OFFAIR") Then
            SetOutputOFF(5)
        End If

        If data.StartsWith("TrackendingON") Then

            ' Turning track-end on is skipped when DisableTrackEndingGPO is set, but turning it
            ' off always runs, so outputs already on can still be cleared.
            If My.Settings.DisableTrackEndingGPO = False Then
                SetOutputON(6)
                UDPClockCommandQueue.Enqueue("GPI|5|True")
                ' RunWorkerAsync is called only when the worker is idle, because calling it on a
                ' busy BackgroundWorker throws.
                If SendClockUDP.IsBusy = False Then SendClockUDP.RunWorkerAsync()
                TrackEndingFlasher.Enabled = True
            End If
        End If

        If data.StartsWith("TrackendingOFF") Then
            ' TrackEndActive is reset so that the next flashing cycle starts from a known phase.
            TrackEndActive = False
            UDPClockCommandQueue.Enqueue("GPI|5|False")
            If SendClockUDP.IsBusy = False Then SendClockUDP.RunWorkerAsync()
            TrackEndingFlasher.Enabled = False
            SetOutputOFF(6)
        End If

    End Sub


    Private Sub SetGPI(ByVal channel As Integer, ByVal data As String)
        ' Any message containing "Playing" turns the channel on; anything else turns it off.
        If data.Contains("Playing") = True Then
            WriteLog("Set GPI " & channel & " ON")
            SetOutputON(channel)
        Else
            WriteLog("Set GPI " & channel & " OFF")
            SetOutputOFF(channel)
        End If
    End Sub

    Public Sub SetOutputON(ByVal Channel As Integer)

        ' The serial string is queued only while the port is open, but the UDP message is sent
        ' either way.
        If SerialPortGPIBox.IsOpen = True Then SerialOutQueue.Enqueue("XA" & Channel & ControlChars.CrLf)
        SendUDPGPI(Channel, "ON")

    End Sub

    Public Sub SetOutputOFF(ByVal Channel As Integer)

        If SerialPortGPIBox.IsOpen = True Then SerialOutQueue.Enqueue("XB" & Channel & ControlChars.CrLf)
        SendUDPGPI(Channel, "OFF")
    End Sub

    Public Sub SetOutputAllOff()
        If SerialPortGPIBox.IsOpen = True Then SerialOutQueue.Enqueue("Z0000000000000000" & ControlChars.CrLf)
    End Sub

    Private Sub SendUDPGPI(ByVal channel As Integer, ByVal state As String)

        Dim Prefix As String = ""
        ' A positive RemoteCmdPrefix is prepended as digits, for example prefix 3 with channel 2
        ' on gives "3PLAYING2"; zero or less sends no prefix.
        If My.Settings.RemoteCmdPrefix > 0 Then Prefix = CStr(My.Settings.RemoteCmdPrefix)

        ' Only channels up to 4 and channel 6 produce UDP text; channel 5 queues nothing, although
        ' the worker is still started.
        If channel <= 4 And state = "ON" Then
            UDPGPICommandQueue.Enqueue(Prefix & "PLAYING" & channel)
        End If

        If channel <= 4 And state = "OFF" Then
            UDPGPICommandQueue.Enqueue(Prefix & "STOPPED" & channel)
        End If

        If channel = 6 And state = "ON" Then
            UDPGPICommandQueue.Enqueue(Prefix & "TRACKENDON")
        End If

        If channel = 6 And state = "OFF" Then
            UDPGPICommandQueue.Enqueue(Prefix & "TRACKENDOFF")
        End If

        If SendGPIUDP.IsBusy = False Then SendGPIUDP.RunWorkerAsync()

    End Sub

    Private Sub Timer_SerialSend_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_SerialSend.Tick

        ' Mono's SerialPort raises no DataReceived: under Mono, input that has arrived is read here, on the UI thread.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso SerialPortGPIBox.IsOpen AndAlso SerialPortGPIBox.BytesToRead > 0 Then Processserial(SerialPortGPIBox, EventArgs.Empty)

        If SerialOutQueue.Count > 0 Then
            ' Dequeue is evaluated before Write, so an entry that fails to write is logged and
            ' dropped, and the loop continues with the rest of the queue.
            Do Until SerialOutQueue.Count = 0
                Try
                    SerialPortGPIBox.Write(SerialOutQueue.Dequeue)
                Catch ex As Exception
                    WriteLog("Serial port Error : " & ex.Message)
                End Try
            Loop
        End If
    End Sub


    Private Sub TrackEndingFlasher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TrackEndingFlasher.Tick

        ' TrackEndActive holds the phase: each tick flips output 6 and the flag, giving an on/off
        ' flash for as long as the timer runs.
        If TrackEndActive = True Then
            SetOutputON(6)
            TrackEndActive = False
        Else
            SetOutputOFF(6)
            TrackEndActive = True
        End If
    End Sub



#End Region


#Region "GPI/Seriallines"

    Private Sub serialarrive(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPortGPIBox.DataReceived
        ' DataReceived is raised on a thread-pool thread, so Invoke moves processing onto the UI
        ' thread and waits for it to finish.
        Me.Invoke(New System.EventHandler(AddressOf Processserial), sender)
    End Sub

    Private Sub Processserial(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim data As String = SerialPortGPIBox.ReadLine

            'whilst polling this function works. It may need to change if there is any asynchrysity when sending commands
            If data.Length = 17 Then
                For i As Integer = 0 To 15
                    If data.Substring(i, 1) = 1 Then
                        ' Events are edge-triggered: for example, if position 0 changes from 0 to
                        ' 1, "Remote Start Port 1" is raised once, and nothing more follows until
                        ' it changes back.
                        If GPIpreviousstate(i) = False Then
                            ProcessExtGPI("Remote Start Port " & i + 1)
                            GPIpreviousstate(i) = True
                        End If
                    Else
                        If GPIpreviousstate(i) = True Then
                            ProcessExtGPI("Remote Stop Port " & i + 1)
                            GPIpreviousstate(i) = False
                        End If
                    End If
                Next

            End If

        Catch ex As Exception

        End Try

    End Sub


#End Region

    Private Sub ButtonBox1_RunEvent(ByVal eventtext As String) Handles ButtonBox1.RunEvent
        ' The button's event is run locally through ProcessEvents and its SystemText is also sent
        ' over UDPPort, ended by a carriage return.
        Dim eventrec As PlaylistControl.EventsInfo = PlaylistControl1.ReturnRealEventDetails(eventtext, "")
        ProcessEvents(eventrec.SystemText, 1, False)
        WriteLog("Sent '" & eventrec.SystemText & "' via UDP")
        UDPPort.Send(eventrec.SystemText & ControlChars.Cr)
    End Sub

    Private Sub ButtonBox_RunEvent(ByVal eventtext As String) Handles ButtonBox.RunEvent

    End Sub

    Private Sub SerialPortGPIBox_ErrorReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPortGPIBox.ErrorReceived
        WriteLog("Error received on GPI commport")
        ' The input buffer is cleared after an error so that a damaged partial line is not read by
        ' Processserial.
        SerialPortGPIBox.DiscardInBuffer()
    End Sub

    Private Sub TCPClient_ErrorReceived(ByVal sender As Object, ByVal e As Winsock_Orcas.WinsockErrorReceivedEventArgs) Handles TCPClient.ErrorReceived

    End Sub


    Private Sub PushButtonControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PushButtonControl1.Load

    End Sub

    Private Sub Timer_Watchdog_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Watchdog.Tick

        If AutoMode = True Then
            ' The watchdog checks only while automation is on, not paused, and deck 1 reports
            ' Playing.
            If automationpaused = False And Player1.playingstate = "Playing" Then

                WriteLog("Automation Watchdog - Last Value :" & WatchdogPlayPosition & "  New value :" & Player1.CurrentPlayTime)
                If Player1.CurrentPlayTime = WatchdogPlayPosition Then
                    WatchdogCounter = WatchdogCounter + 1
                    WriteLog("Watchdog counter now :" & WatchdogCounter)
                    ' Four ticks in a row with an unchanged play position request the next track;
                    ' the counter keeps counting, so a continued stall reaches eight.
                    If WatchdogCounter = 4 Then
                        WriteLog("*****WATCHDOG STARTED NEXT TRACK*******")
                        StartNextTrack = True
                    End If

                    If WatchdogCounter = 8 Then
                        WriteLog("*** Error : Player not responding - Restarting application ***")
                        WriteLogToFile()
                        Application.Restart()
                    End If
                Else
                    ' Any change in play time resets the count, so only consecutive stalled ticks
                    ' add up.
                    WatchdogCounter = 0
                End If
                ' The position is stored on every checked tick so that the next tick compares
                ' against it.
                WatchdogPlayPosition = Player1.CurrentPlayTime
            End If

        End If


    End Sub

    Public Structure BacktimingInfo
        Public NextETMTime As String
        Public NextETMLineNumber As Integer
        Public NextBTMTime As String
        Public NextBTMLineNumber As Integer
        Public ListOfBacktimeDurations As List(Of Double)
        Public NextBTMBlockDuration As Double
    End Structure

    Private Sub UDPGPITX_ErrorReceived(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockErrorReceivedEventArgs) Handles UDPGPITX.ErrorReceived

    End Sub

    Public Sub cachecopier_dowork() Handles CacheCopier.DoWork


        Dim cachelist As New List(Of String)
        Dim CopyLimit As Integer = 4
        If PlaylistControl1.PlaylistWindow.RowCount > 0 Then ' no point in caching if the playlist is empty.
            ' Up to the first five playlist rows are cached (indices 0 to 4); with fewer rows the
            ' limit shrinks, for example 3 rows give indices 0 to 2.
            If PlaylistControl1.PlaylistWindow.RowCount < 5 Then CopyLimit = PlaylistControl1.PlaylistWindow.RowCount - 1
            For i As Integer = 0 To CopyLimit
                Dim trackrecord As DataRow = audiotable.Rows.Find(PlaylistControl1.PlaylistWindow.Rows(i).Cells("AudioID").Value)
                If Not (trackrecord Is Nothing) Then
                    Dim path As String = trackrecord("AudioPath").ToString
                    ' The same search/replace substitution is applied here as elsewhere, so the
                    ' copy comes from the path that is reachable on this machine.
                    If Not String.IsNullOrEmpty(filesearch) Then path = path.Replace(filesearch, filereplace)
                    cachelist.Add(GetFullName(path))
                    If Not IO.Directory.Exists("Cache") Then IO.Directory.CreateDirectory("Cache")
                    If Not IO.File.Exists("Cache/" & GetFullName(path)) Then
                        WriteLog("File " & GetFullName(path) & " is missing from the cache. Attempting to copy.")
                        If IO.File.Exists(path) Then
                            ' The name from GetFullName is used both as the cache file name and as
                            ' the cachelist key, so the cleanup pass below can match files to
                            ' tracks.
                            My.Computer.FileSystem.CopyFile(path, "Cache/" & GetFullName(path), True)
                            WriteLog("File copy completed.")
                        Else
                            WriteLog("Unable to find original file.")
                        End If
                    End If
                End If
            Next
        End If
        ' Every file in Cache whose name is not among the upcoming tracks is deleted; with an
        ' empty playlist cachelist stays empty, so every file found there is removed.
        For Each CacheFile In IO.Directory.EnumerateFiles("Cache")
            If Not cachelist.Contains(GetFullName(CacheFile)) Then
                IO.File.Delete(CacheFile)
                WriteLog("Deleted " & CacheFile & " from cache.")
            End If
        Next


    End Sub

End Class

Public Class timerclass
    Private t As System.Timers.Timer
    Private String_To_Remember As String
    ' declare the event
    Public Event h(ByVal sender As Object, ByVal d As String)

    ''' <summary>
    ''' A System.Timers.Timer raises Elapsed on a thread-pool thread, so subscribers to h run off
    ''' the UI thread.
    ''' </summary>
    Public Sub gotimer(ByVal String_To_Store As String, ByVal Delay As Integer)
        String_To_Remember = String_To_Store
        t = New System.Timers.Timer(Delay)
        AddHandler t.Elapsed, AddressOf handler
        t.Enabled = True

    End Sub

    Private Sub handler(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        'Where you pass the information remembered from the start (String_To_Remember) to the event and trigger it.
        RaiseEvent h(Me, String_To_Remember)
        ' The timer is disposed after its first Elapsed, so each timerclass fires only once even
        ' though AutoReset is left at its default.
        sender.dispose() 'stop and remove the timer
    End Sub

    Private Sub timerclass_h(ByVal sender As Object, ByVal Data As String) Handles Me.h
    End Sub
End Class
