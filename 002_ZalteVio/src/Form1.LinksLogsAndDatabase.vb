Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Collections.Concurrent
Imports ZalteVio.MediaPlayer
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Housekeeping, remote control and data refresh for the playout form. Incoming UDP text
    ''' commands and remote GPI messages are turned into io_StartEvent and io_StopEvent calls, which
    ''' start players, set fader flags, the on-air tally or the mic-live state. Mic-live and GPI
    ''' changes are put in command queues that the SendClockUDP and SendGPIUDP background workers
    ''' drain, and each worker restarts itself on completion while its queue still holds items. TCP
    ''' server notifications trigger reloads of the audio, collection, event and playlist data.
    ''' FillAudioTable merges a fresh SELECT into the shared audiotable, which the instant-play
    ''' paths and the playlist look rows up in. Old log and error files are deleted after 90 days.
    ''' </summary>
    Private Sub DeleteOldLogFiles()
        ' Forward slashes: Windows takes them, and Mono finds the folder its path mapping writes the logs to.
        If Directory.Exists("c:/playout/systemlog") Then

            Try
                ' A log file is named "log" followed by a day-month-year stamp of two, two and
                ' four digits; after the prefix is removed, those parts are passed to DateTime as
                ' year, month and day, converted implicitly from text.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
        "c:/playout/systemlog", FileIO.SearchOption.SearchTopLevelOnly, "log*.txt")
                    ' A bad stamp, such as month 13, makes DateTime throw; the inner Catch logs it
                    ' and the loop moves on to the next file.
                    Try


                        Dim filename As String
                        filename = GetName(foundFile).Remove(0, 3)
                        If IsNumeric(filename.Substring(4, 4)) And IsNumeric(filename.Substring(2, 2)) And IsNumeric(filename.Substring(0, 2)) Then
                            Dim fileDate As New DateTime(filename.Substring(4, 4), filename.Substring(2, 2), filename.Substring(0, 2))
                            ' Only files dated more than 90 days before the current moment are
                            ' deleted.
                            If fileDate < Now.Subtract(New TimeSpan(90, 0, 0, 0)) Then
                                WriteLog("Deleting log file " & GetFullName(foundFile))
                                File.Delete(foundFile)
                            End If

                        End If
                    Catch ex As Exception
                        WriteLog("Error deleting old log files :" & ex.Message)
                    End Try
                Next

            Catch
            End Try

            'error files
            Try
                ' Same scheme as the log files, but the prefix is "error", so five characters are
                ' removed instead of three.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
        "c:/playout/systemlog", FileIO.SearchOption.SearchTopLevelOnly, "error*.txt")
                    Try


                        Dim filename As String
                        filename = GetName(foundFile).Remove(0, 5)
                        If IsNumeric(filename.Substring(4, 4)) And IsNumeric(filename.Substring(2, 2)) And IsNumeric(filename.Substring(0, 2)) Then
                            Dim fileDate As New DateTime(filename.Substring(4, 4), filename.Substring(2, 2), filename.Substring(0, 2))
                            If fileDate < Now.Subtract(New TimeSpan(90, 0, 0, 0)) Then
                                WriteLog("Deleting error file " & GetFullName(foundFile))
                                File.Delete(foundFile)
                            End If

                        End If
                    Catch ex As Exception
                        WriteLog("Error deleting old log files :" & ex.Message)
                    End Try
                Next

            Catch
            End Try
        End If
    End Sub

    Private Sub UDPRX_DataArrival(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockDataArrivalEventArgs) Handles UDPRX.DataArrival

        ' Each prefix below is tested separately rather than with ElseIf; no prefix is the start
        ' of another, so one message triggers at most one block.
        Dim data As String = UDPRX.Get(Of String)()

        Try
            ' "INSTANTFILE" is 11 characters, so the rest, trimmed of spaces, is taken as a file
            ' name; a match is played on player 4 by its id, and an unknown name is ignored.
            If data.StartsWith("INSTANTFILE") Then
                Dim audiofile As String
                audiofile = data.Remove(0, 11)
                audiofile = audiofile.Trim(" "c)

                Dim audioRow As DataRow
                audioRow = DirectCast(ReturnAudioRowfromFilename(audiofile), DataRow)
                If audioRow IsNot Nothing Then InstantPlayAudio(4, audioRow("id"), "")

            End If

            If data.StartsWith("START") Then
                ' The digit right after the keyword is the channel, so "START2" gives 2; Val of a
                ' non-digit gives 0, which fails the range check. A message too short to hold that
                ' character throws, and the Catch logs it.
                Dim chan As Integer = Val(data.Chars(5))
                If chan >= 1 And chan <= 4 Then io_StartEvent(chan)
            End If

            If data.StartsWith("STOP") Then
                Dim chan As Integer = Val(data.Chars(4))
                If chan >= 1 And chan <= 4 Then players(chan).stopaudio()
            End If

            If data.StartsWith("FADEROPEN") Then
                Dim chan As Integer = Val(data.Chars(9))
                ' Fader messages are shifted by 4 onto GPI channels 5 to 8, so "FADEROPEN3"
                ' becomes channel 7, which sets faderopen on player 3.
                If chan >= 1 And chan <= 4 Then io_StartEvent(chan + 4)
            End If

            If data.StartsWith("FADERCLOSED") Then
                Dim chan As Integer = Val(data.Chars(11))
                If chan >= 1 And chan <= 4 Then io_StopEvent(chan + 4)
            End If

            If data.StartsWith("DUMP") Then
                Dim chan As Integer = Val(data.Chars(4))
                If chan >= 1 And chan <= 4 Then players(chan).stopall()
            End If

            If data.StartsWith("ONAIR") Then
                io_StartEvent(9)
            End If
            If data.StartsWith("OFFAIR") Then
                io_StopEvent(9)
            End If
            If data.StartsWith("SEQON") Then
                Dim chan As Integer = Val(data.Chars(5))
                If chan >= 1 And chan <= 4 Then players(chan).SequenceState = True
            End If
            If data.StartsWith("SEQOFF") Then
                Dim chan As Integer = Val(data.Chars(6))
                If chan >= 1 And chan <= 4 Then players(chan).SequenceState = False
            End If

            If data.StartsWith("MICLIVEON") Then
                ' The panel and the flag get the same absolute value, so repeated ON messages keep
                ' them in step, unlike the toggle on F5.
                If HD Then
                    Dim p = DirectCast(Controls("HDPanel1"), HDPanel)
                    p.SetMicLive(True)
                End If
                MicLive = True
                UDPClockCommandQueue.Enqueue("GPI|4|" & MicLive.ToString)
                If Not SendClockUDP.IsBusy Then SendClockUDP.RunWorkerAsync()
            End If

            If data.StartsWith("MICLIVEOFF") Then
                If HD Then
                    Dim p = DirectCast(Controls("HDPanel1"), HDPanel)
                    p.SetMicLive(False)
                End If
                MicLive = False
                UDPClockCommandQueue.Enqueue("GPI|4|" & MicLive.ToString)
                If Not SendClockUDP.IsBusy Then SendClockUDP.RunWorkerAsync()
            End If

        Catch ex As Exception
            WriteLog("Error processing UDP command " & data & " : " & ex.Message)
        End Try
        ' Runs for every message, outside the Try, so an exception from the remote-port parsing
        ' reaches this event's caller.
        ProcessExtGPI(data)
    End Sub

    Private Sub ProcessExtGPI(data As String)

        'Remote Start Port 1

        If data.StartsWith("Remote Start Port ") Then
            ' "Remote Start Port " is 18 characters; removing 17 leaves the port with a leading
            ' space, such as " 1". The implicit conversion to Integer accepts that, but
            ' non-numeric text throws.
            Dim port As String = data.Remove(0, 17)
            io_StartEvent(port)
        End If

        If data.StartsWith("Remote Stop Port ") Then
            ' "Remote Stop Port " is 17 characters, so removing 16 likewise leaves a space and the
            ' port number.
            Dim port As String = data.Remove(0, 16)
            io_StopEvent(port)
        End If
    End Sub

    Private Sub UDPClockSendCommands() Handles SendClockUDP.DoWork
        ' Runs on the worker thread and sends until the queue is empty, so commands queued while
        ' it is still looping go out in the same run.
        Do While UDPClockCommandQueue.Count > 0
            WriteLog("Sending Clock Screen update: " & UDPClockCommandQueue.Peek & " to " & UDPClock.RemoteHost)
            UDPClock.Send(UDPClockCommandQueue.Dequeue)
        Loop
    End Sub

    Private Sub UDPGPISendCommands() Handles SendGPIUDP.DoWork
        Do While UDPGPICommandQueue.Count > 0
            ' TRACKEND messages are sent without being logged.
            If Not UDPGPICommandQueue.Peek.StartsWith("TRACKEND") Then WriteLog("Sending UDP GPI update: " & UDPGPICommandQueue.Peek & " to " & UDPGPITX.RemoteHost)
            UDPGPITX.Send(UDPGPICommandQueue.Dequeue)
        Loop
    End Sub

    ' A command queued while a worker was finishing found it busy: it goes out now.
    Private Sub SendClockUDP_RunWorkerCompleted() Handles SendClockUDP.RunWorkerCompleted
        If UDPClockCommandQueue.Count > 0 Then SendClockUDP.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Restarts the GPI worker in the same way as the clock worker above.
    ''' </summary>
    Private Sub SendGPIUDP_RunWorkerCompleted() Handles SendGPIUDP.RunWorkerCompleted
        If UDPGPICommandQueue.Count > 0 Then SendGPIUDP.RunWorkerAsync()
    End Sub

    Private Sub sendstatus_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles sendstatus.DoWork
        ' Each of players 1 to 4 reports its playingstate, both over UDP and through
        ' ExtControlProcess, as "Port n state".
        For c = 1 To 4
            UDPPort.Send("Port " & c & " " & players(c).playingstate)
            ExtControlProcess("Port " & c & " " & players(c).playingstate)
        Next
        ' Resets timercount to 0 after each full status round.
        timercount = 0
    End Sub

    Private Sub TCPClient_Connected(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockConnectedEventArgs) Handles TCPClient.Connected
        ' The login line is sent both before and after the on-air state.
        TCPClient.Send("%Login%" & My.Computer.Name)
        TCPClient.Send("OnAirState=" & OnAirTally)
        TCPClient.Send("%Login%" & My.Computer.Name)

    End Sub

    Private Sub TCPClient_DataArrival(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockDataArrivalEventArgs) Handles TCPClient.DataArrival
        Dim ReturnedData As String = TCPClient.Get(Of String)()

        ' Each notification is tested separately, so one message can trigger several reloads.
        If ReturnedData.StartsWith("Audio Library Changed") Then
            WriteLog("Recieved notification of Audio Changed")
            FileUpdatePending = True
            RefreshAllDatabases()
        End If

        If ReturnedData.StartsWith("CollectionsChanged") Then
            WriteLog("Recieved notification of Collection Table update")
            RefreshCollectionDatabase()

        End If

        If ReturnedData.StartsWith("EventsChanged") Then
            WriteLog("Recieved notification of Events Table update")
            ' Event details are reloaded in the playlist control before the events data is
            ' refreshed.
            PlaylistControl1.LoadEventDetails()
            RefreshEventsDatabase()

        End If
        If ReturnedData.StartsWith("Playlist Changed") Then
            WriteLog("Recieved notification of Today's Playlist Changed")
            PlaylistControl1.FillPlaylist()
        End If

    End Sub

    Private Sub TCPClient_StateChanged(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockStateChangedEventArgs) Handles TCPClient.StateChanged
        Lab_ServerState.Text = "Server : " & e.New_State.ToString
        ' The label is green only while connected; every other state, including connecting, shows
        ' red.
        If e.New_State = Winsock_Orcas.WinsockStates.Connected Then
            Lab_ServerState.ForeColor = Color.LimeGreen
        Else
            Lab_ServerState.ForeColor = Color.Red
        End If
    End Sub

    Private Sub FileListControl1_DragDropStart(ByVal sender As Object) Handles FileListControl1.DragDropStart
        dragdropsource = "FileList"
    End Sub

    Private Sub ButtonBox_InstantPlay() Handles ButtonBox1.InstantPlay
        Dim id As Integer
        ' SelectedFile is converted implicitly to the integer id, which is then played on player
        ' 4; the selection is cleared afterwards.
        id = ButtonBox1.SelectedFile
        InstantPlayAudio(4, id, "")
        ButtonBox1.SelectedFile = ""

    End Sub

    Public Sub BigButtonBox_InstantPlay(ByVal id As Integer)

        InstantPlayAudio(4, id, "")
        BigButtonBox.SelectedFile = ""

    End Sub
    Public Sub FillAudioTable(ByVal fullclear As Boolean)

        ' Every existing row is marked with AutoStop "1" first, so rows that the fresh SELECT does
        ' not touch can be recognised afterwards.
        If Not audiotable.Rows Is Nothing Then
            For Each r As DataRow In audiotable.Rows
                r("AutoStop") = "1"
            Next
        End If


        Dim cmd As SqlCommand
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim adap As New SqlClient.SqlDataAdapter
        conn.Open()
        cmd = New SqlCommand("SELECT * FROM Audio", conn)
        adap.SelectCommand = cmd
        ' Fill matches incoming rows to existing ones by primary key and overwrites their values,
        ' including AutoStop, so rows still in the database lose the "1" mark.
        adap.Fill(audiotable)
        conn.Close()

        For Each r As DataRow In audiotable.Rows
            ' Rows still marked "1" were not returned by the query. Delete only marks them, so the
            ' For Each can go on, and AcceptChanges below removes them.
            If r("AutoStop") = "1" Then
                r.Delete()

            End If
        Next

        audiotable.AcceptChanges()
        WriteLog("Audio Database Refreshed")

        PlaylistControl1.LoadEventDetails()

    End Sub

    Public Sub FillAudioTable_SpecificID(ByVal id As Integer)

        Dim cmd As SqlCommand
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim adap As New SqlClient.SqlDataAdapter
        conn.Open()
        cmd = New SqlCommand("SELECT * FROM Audio where id = @id", conn)
        cmd.Parameters.AddWithValue("@id", id)
        adap.SelectCommand = cmd
        ' Fill merges the single returned row into audiotable by primary key, updating it in place
        ' or adding it.
        adap.Fill(audiotable)
        conn.Close()


        audiotable.AcceptChanges()

    End Sub


    Private Sub UpdatePlayedat_dowork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles UpdatePlayedAt.DoWork
        Dim cmd As SqlCommand
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim adap As New SqlClient.SqlDataAdapter
        Dim ID As Integer
        Dim AudioSourceRow As DataRow
        ID = e.Argument

        conn.Open()
        ' The database and the cached row are both stamped; the database uses the server clock,
        ' getdate(), and the cache uses the local clock.
        cmd = New SqlCommand("update audio set datelastplayed = getdate() where id = @id", conn)
        cmd.Parameters.AddWithValue("@ID", ID)
        cmd.ExecuteNonQuery()
        conn.Close()
        AudioSourceRow = audiotable.Rows.Find(ID)
        AudioSourceRow.Item("DateLastPlayed") = Now
        WriteLog("Updated ID " & ID & " DatePlayed field")

    End Sub

    Private Sub PlaylistPlayed_dowork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles UpdatePlaylistPlayed.DoWork
        Dim cmd As SqlCommand
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim adap As New SqlClient.SqlDataAdapter
        Dim ID As Integer
        ID = e.Argument

        conn.Open()
        cmd = New SqlCommand("update Playlist set Completed = 'Played' where id = @id", conn)
        cmd.Parameters.AddWithValue("@ID", ID)
        cmd.ExecuteNonQuery()
        conn.Close()

    End Sub

    Private Sub GetAudio_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles GetAudio.DoWork
        ' Runs on the GetAudio worker; the completion handler then shows the refresh time in the
        ' file list.
        FillAudioTable(False)
        FileListControl1.fillaudio()
        WriteLog("Filled Audio Table")
    End Sub

    Private Sub GetAudio_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles GetAudio.RunWorkerCompleted
        FileListControl1.Label5.Text = "Refreshed at : " & Now
    End Sub

    Private Sub PlayoutDataSetBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles PlayoutDataSetBindingSource.DataError
        WriteLog(e.Exception.Message)

    End Sub

    Public Function GetExternalString(ByVal Name As String, Optional ByVal defaultvalue As String = "")
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection(My.Settings.PlayoutConnectionString)
        conn.Open()
        cmd.Connection = conn
        cmd.CommandText = "Select Value from EXTERNALUPDATE where Variable = @v"
        cmd.Parameters.AddWithValue("@v", Name)
        ' ExecuteScalar gives Nothing when no row matches, and in VB Nothing compares equal to "",
        ' so a missing variable and an empty value both return defaultvalue.
        Dim r As String = cmd.ExecuteScalar
        conn.Close()

        If r = "" Then Return defaultvalue Else Return r
    End Function

    Function SetExternalUpdate()

        Dim cmd As SqlCommand
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim adap As New SqlClient.SqlDataAdapter

        conn.Open()

        ' Flags AudioUpdate as 1 in the EXTERNALUPDATE table; the function always returns False.
        cmd = New SqlCommand("update externalupdate set value = 1 where variable like 'AudioUpdate'", conn)
        cmd.ExecuteNonQuery()

        conn.Close()

        conn.Close()
        Return False

    End Function

    ''//Get Processor ID//
    Friend Function GetProcessorId() As String

        Dim retVal As String = String.Empty

        Dim query As Management.SelectQuery = _
        New Management.SelectQuery("Win32_processor")

        Dim search As Management.ManagementObjectSearcher = _
        New Management.ManagementObjectSearcher(query)

        'Process it and return the data.
        For Each info As Management.ManagementObject In search.Get()

            ' The loop keeps only the last value, so on a machine with several processors the id
            ' of the last one returned is used, and an empty string if none are returned.
            retVal = info("processorId").ToString

        Next

        Return retVal

    End Function

    Private Sub checklicensecode()

        If My.Settings.LicenseName = "" Then
            ' Cancelling the dialog sets systemclosing before exiting, so FormClosing skips its
            ' confirmation question.
            If LicenseFree.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The stored name is the two text boxes joined with " - ", and it is also used as
                ' WorkstationName.
                My.Settings.LicenseName = LicenseFree.TextBox1.Text + " - " + LicenseFree.TextBox2.Text
                My.Settings.Save()
            Else
                systemclosing = True
                Application.ExitThread()

            End If
        End If
        Txt_Registeredto.Text = "Free version : " & My.Settings.LicenseName

        WorkstationName = My.Settings.LicenseName
    End Sub

    Function Decrypt(ByVal Text As String)
        Dim provider = Encryption.Symmetric.Provider.TripleDES
        Dim Algo As New Encryption.Symmetric(provider, True)
        Dim Data As New Encryption.Data

        Algo.Key.Text = "ENCRYPTION_KEY_PLACEHOLDER"
        ' The input is taken as hex text, decrypted with TripleDES, and the result returned as
        ' text.
        Data.Hex = Text
        Dim originalText As Encryption.Data = Algo.Decrypt(Data)

        Return originalText.Text

    End Function

    Public Function CodeCrypt(ByVal Text As String) As String
        Dim i As Integer
        Dim j As String

        j = ""
        For i = 1 To Len(Text)
            ' Adds 128 to characters below 128 and subtracts 128 from those above it, so applying
            ' the function twice gives back the original text; "A" (65) becomes Chr(193), and
            ' Chr(193) becomes "A" again.
            If Asc(Mid$(Text, i, 1)) < 128 Then
                j = Asc(Mid$(Text, i, 1)) + 128
            ElseIf Asc(Mid$(Text, i, 1)) > 128 Then
                j = Asc(Mid$(Text, i, 1)) - 128
            End If

            Mid$(Text, i, 1) = Chr(j)
        Next i

        CodeCrypt = Text
    End Function

    'GPI DIGITAL IO
    Private Sub io_StartEvent(ByVal channel As Integer)


        WriteLog("GPI Input On " & channel)
        ' Channels 1 to 4 start players the same way as keys F1 to F4 do: only when the debounce
        ' timer is off, and the debounce timer is then switched on.
        If channel <= 4 Then
            WriteLog("Start event from GPI input " & channel)

            If players(channel).Timer_Debounce.Enabled = False Then

                'if ignoreport4 is true and we are busy, then don't start playout on 4

                If My.Settings.IgnorePort4GPI And (ButtonBox1.CButton1.Tag = "True" Or BigButtonBox.CButton1.Tag = "True") And channel = 4 Then Exit Sub

                LoadAndGo(channel, True, True, True, -1, False, 0, -1.0, False)

                players(channel).Timer_Debounce.Enabled = True


            End If
        End If


        ' Channels 5 to 8 set faderopen on players 1 to 4, 9 sets the on-air tally, and 10 sets
        ' mic live and notifies the clock. Channels 1 to 4 match no case here.
        Select Case channel
            Case 5 ' fader open game af chan 1
                players(1).faderopen = True
            Case 6 ' fader open game af chan 2
                players(2).faderopen = True
            Case 7 ' fader open game af chan 3
                players(3).faderopen = True
            Case 8 ' fader open game af chan 4
                players(4).faderopen = True
            Case 9  ' onair
                Set_OnAirTally(True)
            Case 10 ' mic live
                MicLive = True
                If HD Then
                    Dim p = DirectCast(Controls("HDPanel1"), HDPanel)
                    p.SetMicLive(True)
                End If
                UDPClockCommandQueue.Enqueue("GPI|4|True")
                If Not SendClockUDP.IsBusy Then SendClockUDP.RunWorkerAsync()

        End Select


    End Sub


    Private Sub io_StopEvent(ByVal channel As Integer)

        WriteLog("GPI Input Off " & channel)

        ' Mirrors io_StartEvent for channels 5 to 10; channels 1 to 4 are only logged, since
        ' stopping a player by GPI is not handled here.
        Select Case channel
            Case 5 'Fader closed play out 1
                players(1).faderopen = False
            Case 6 'Fader closed play out 2
                players(2).faderopen = False
            Case 7 'Fader closed play out 3
                players(3).faderopen = False
            Case 8 'Fader closed play out 4
                players(4).faderopen = False
            Case 9 'on air tally off
                Set_OnAirTally(False)
            Case 10
                MicLive = False
                If HD Then
                    Dim p = DirectCast(Controls("HDPanel1"), HDPanel)
                    p.SetMicLive(False)
                End If
                UDPClockCommandQueue.Enqueue("GPI|4|False")
                If Not SendClockUDP.IsBusy Then SendClockUDP.RunWorkerAsync()
        End Select

    End Sub


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        ' Goes through FormClosing, so the user is asked for confirmation unless Windows is
        ' shutting down or systemclosing is set.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Socket errors reported on this port are dropped without logging.
    ''' </summary>
    Private Sub UDPPort_ErrorReceived(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockErrorReceivedEventArgs) Handles UDPPort.ErrorReceived


    End Sub

    Private Sub UDPRX_ErrorReceived(ByVal sender As System.Object, ByVal e As Winsock_Orcas.WinsockErrorReceivedEventArgs) Handles UDPRX.ErrorReceived

    End Sub


    Private Sub DirectFilePlayBox1_InstantPlay() Handles DirectFilePlayBox1.InstantPlay
        ' An id of 0 makes InstantPlayAudio play the selected path directly on player 4 instead of
        ' looking it up in the catalogue.
        InstantPlayAudio(4, 0, DirectFilePlayBox1.SelectedFile)
        DirectFilePlayBox1.SelectedFile = ""
    End Sub

End Class
