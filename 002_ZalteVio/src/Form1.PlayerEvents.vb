' Handles the main form's player events. State and item changes go out over UDP, the external
' control processor, a connected TCP client and the debug tally buttons, and drag, drop, next and
' click requests become LoadAndGo calls. When on air, a started item also schedules events
' embedded in its audio row and queues a background playlist update. A drop relies on
' player_dragactive having set dragdropsource beforehand, and the drop handler clears it.
' GetPlayLevel turns a category's stored level plus an offset into a clamped gain.
Imports Winsock_Orcas
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "GUI Events"

    ''' <summary>
    ''' Only players 1 to 4 are checked, and any one of them trackending counts. SentTrackEnding
    ''' latches the last message sent, so ON and OFF go out once per transition rather than on every
    ''' call.
    ''' </summary>
    Private Sub CheckTrackending()
        'check for trackends
        Dim trackend As Boolean = False
        For i As Integer = 1 To 4
            If players(i).Trackending = True Then trackend = True
        Next
        If trackend Then
            If SentTrackEnding = False Then
                UDPPort.Send("TrackendingON")
                Me.ExtControlProcess("TrackendingON")
                SentTrackEnding = True
            End If
        Else
            If SentTrackEnding Then
                UDPPort.Send("TrackendingOFF")
                Me.ExtControlProcess("TrackendingOFF")
                SentTrackEnding = False
            End If
        End If
    End Sub

    Private Sub player_statechange(sender As Object, id As Integer, state As String, Artist As String, Title As String)
        ' The sender's Tag names the port, and the same text goes both to UDP and to the external
        ' control processor.
        UDPPort.Send("Port " & sender.Tag & " " & state)
        Me.ExtControlProcess("Port " & sender.Tag & " " & state)

        If state = "Playing" Then
        Else
        End If

        'Host tally
        If DebugInfo.buttons.Count > 0 Then
            ' Tally buttons are indexed by the sender's tag: red while Playing, white for every
            ' other state.
            If state = "Playing" Then
                DebugInfo.buttons(sender.tag).backcolor = Color.Red
            Else
                DebugInfo.buttons(sender.tag).backcolor = Color.White
            End If
        End If
    End Sub

    Private Sub player_itemchange(sender As Object, state As String, Artist As String, Title As String, Category As String, duration As Integer, faderstate As Boolean, audid As Integer, currentposition As Double, PlaylistRowID As Integer)
        'Send status to the connected client
        If TCPClient.State = WinsockStates.Connected Then
            ' Fields are sent pipe-delimited in a fixed order (state, artist, title, category,
            ' duration, fader state, id, on-air tally), and booleans are rendered as True or
            ' False.
            TCPClient.Send(state & "|" & Artist & "|" & Title & "|" & Category & "|" & duration & "|" & faderstate & "|" & audid & "|" & OnAirTally.ToString())
        End If
        'Update the audit
        If state = "Stop" And Not Artist Is Nothing And Not Title Is Nothing Then
            ' A play is audited only on Stop with both artist and title present, and it records
            ' the position reached.
            UpdateAudit("Played", audid, Artist, Title, faderstate, currentposition, sender.tag)
        End If

        If OnAirTally And state = "Start" And Not Artist Is Nothing And Not Title Is Nothing Then
            'This section should only run when the file is actually played on air.
            Dim row As DataRow = audiotable.Rows.Find(audid)
            ' Find looks the row up by audid as the key, and only TriggerEvent values beginning
            ' with "E" carry an embedded event.
            If row("TriggerEvent").ToString.StartsWith("E") And OnAirTally Then
                'Schedule in any events embedded within the audio file
                Dim I As PlaylistControl.EventsInfo = PlaylistControl1.ReturnRealEventDetails(row("TriggerEvent"), "")
                WriteLog("Event Embedded in Audio File - " & I.SystemText)
                ProcessEvents(I.SystemText, sender.tag, False)
            End If
            'This ensures that the playlist always marks the correct item as played. Blame manual triggers for making this necessary
            If Not UpdatePlaylistPlayed.IsBusy Then UpdatePlaylistPlayed.RunWorkerAsync(PlaylistRowID)
        End If

    End Sub

    Private Sub player_eventlog(sender As Object, text As String)
        WriteLog(sender.tag & " " & text)
    End Sub

    Private Sub Player_LoadItem(sender As Object)
        LoadAndGo(sender.tag, True, False, True, -1, False, 0, -1, False)
    End Sub

    Private Sub Player_DragEnter(sender As Object, e As DragEventArgs)
        ' A drop is only accepted on a player that is not currently Playing.
        If Not (sender.PlayingState = "Playing") Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub player_dragactive(sender As Object)
        dragdropsource = sender.tag
    End Sub

    Private Sub player_dragdrop(sender As Object, e As DragEventArgs)
        'search for selected file.....not too pretty, should be centralised into a function or something, and applicable to the fileistcontrol aswell

        Dim audid As Integer
        ' The checks run in order, so ButtonBox1 overrides BigButtonBox, which overrides
        ' FileListControl1. If none is set, audid stays 0.
        If Not FileListControl1.SelectedID = "" Then
            audid = FileListControl1.SelectedID
        End If
        If Not BigButtonBox.SelectedFile = "" Then
            audid = BigButtonBox.SelectedFile
        End If
        If Not ButtonBox1.SelectedFile = "" Then
            audid = ButtonBox1.SelectedFile
        End If
        ' All three selections are cleared so a later drop cannot reuse an old choice.
        FileListControl1.SelectedID = ""
        BigButtonBox.SelectedFile = ""
        ButtonBox1.SelectedFile = ""
        Dim playsrc As Boolean = False
        If dragdropsource = "Playlist" Then
            playsrc = True
            ' Playlist drops pass the index of the first selected playlist row, so a row must be
            ' selected.
            LoadAndGo(sender.tag, False, False, playsrc, audid, True, PlaylistControl1.PlaylistWindow.SelectedRows(0).Index, -1, False)
            dragdropsource = ""
        ElseIf dragdropsource = "DirectPlay" Then
            LoadAndGo(sender.tag, False, False, False, 0, True, 0, -1, True)
            dragdropsource = ""
        Else
            LoadAndGo(sender.tag, False, False, playsrc, audid, True, 0, -1, False)
            dragdropsource = ""
        End If
    End Sub

    Private Sub player_next(sender As Object)
        WriteLog("Nextstatus from Player " & sender.tag)
        LoadAndGo(sender.Tag, True, False, True, -1, False, 0, -1, False)
        ' Status is sent on a background worker, and it is skipped when a send is already running.
        If Not sendstatus.IsBusy Then sendstatus.RunWorkerAsync()


    End Sub

    Private Sub Player_Clicktime(sender As Object)
        ''check for something selected too play
        If ButtonBox1.SelectedFile <> "" Then
            ' SelectedFile is a string, so it is converted to the integer id here.
            Dim audid As Integer = ButtonBox1.SelectedFile
            LoadAndGo(sender.tag, False, False, False, audid, False, 0, -1, False)
            ButtonBox1.SelectedFile = ""
        End If
    End Sub

#End Region

    Private Function GetPlayLevel(ByVal Category As String, ByVal OffsetLevel As Decimal)
        Try
            Dim playlevel As Double = 0
            Dim finallevel As Double
            Dim setuplevel As Double
            playlevel = Me.PlayoutDataSetMain.Catagories.FindByCatagories(Category).PlayLevel
            setuplevel = playlevel / 100
            ' Each offset unit is 2.5 percent. For example, a category level of 80 with an offset
            ' of 4 gives 0.8 + 0.1 = 0.9, while an offset of -40 gives -0.2, which is clamped up
            ' to 0.1.
            OffsetLevel = OffsetLevel * 2.5 / 100
            finallevel = setuplevel + OffsetLevel
            If finallevel > 1 Then finallevel = 1
            If finallevel < 0.1 Then finallevel = 0.1
            Return finallevel
        Catch ex As Exception
            ' Any exception, such as no category row being found, falls back to a gain of 0.8.
            WriteLog("ERROR : Trying to play item with no Category set, setting to 80%")
            Return 0.8
        End Try
    End Function

End Class
