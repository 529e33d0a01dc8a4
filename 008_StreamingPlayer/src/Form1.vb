Imports WMPLib
Imports System.Threading.Thread
Imports System.IO
Imports System.Media
Imports Winsock_Orcas


''' <summary>
''' Main player window that takes stream addresses from the command line, a dialog or socket
''' commands, plays them through MP, fades the volume with Timer1, shows state and position with
''' Timer2 and, via Timer3, stops playback some time after a fade-out request.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' True while Timer1 lowers the volume; False while it raises it.
    ''' </summary>
    Dim FadeDownState As Boolean
    ''' <summary>
    ''' Fade level in the 0 to 100 range used by MP.settings.volume, moved by 2 per Timer1 tick; it
    ''' starts at 0 to match the volume set on load.
    ''' </summary>
    Dim Volume As Integer
    Dim CurrentTime As Double
    ''' <summary>
    ''' Text shown in Label_State; Timer2 changes it only for the playing, stopped, buffering and
    ''' reconnecting states.
    ''' </summary>
    Dim CurrentState As String = "Idle"
    Dim CurrentItem As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts accepting socket connections so that remote commands reach Winsock1_DataArrival.
        Winsock1.Listen()

        For Each cmd In My.Application.CommandLineArgs
            ' An argument such as URL=song.mp3 plays song.mp3 once the four-character prefix is
            ' removed.
            If cmd.StartsWith("URL=") Then
                Timer2.Enabled = True
                PlayAudio(cmd.Remove(0, 4))
            End If
        Next

        ' Playback starts silent, so the sound is heard only after a fade up.
        MP.settings.volume = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Question.ShowDialog = Windows.Forms.DialogResult.OK Then
            PlayAudio(Question.TextBox1.Text)
            Timer2.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        StopAudio()
    End Sub

    ''' <summary>
    ''' Sets the URL on MP, which begins playback, and remembers the item; empty input is ignored.
    ''' </summary>
    Private Sub PlayAudio(ByVal file As String)
        If file = "" Then Exit Sub
        MP.URL = file
        CurrentItem = file
        ' Puts the item into the dialog's box so that reopening the dialog shows the last address.
        Question.TextBox1.Text = file
    End Sub

    Private Sub StopAudio()
        ' Any error raised while stopping is swallowed, so a stop request never ends in an
        ' exception.
        Try
            MP.Ctlcontrols.stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only the direction is set here; Timer1_Tick moves the volume one step per tick until it
    ''' reaches a limit.
    ''' </summary>
    Private Sub FadeUp()
        FadeDownState = False
        Timer1.Enabled = True
    End Sub

    Private Sub FadeDown()
        FadeDownState = True
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' From 100, a fade down takes 50 ticks to reach 0, and the timer is switched off on the
        ' tick after that.
        If FadeDownState = True Then
            'Decrementing the Volume level to make it fade.
            If Volume <= 0 Then
                'If the music decrement to a quite level
                'Disable the fade down state.
                '... and exit.
                Timer1.Enabled = False
                Exit Sub
            Else
                'Otherwise decrement the music volume
                Volume -= 2
            End If
        Else
            'Incementing the volume to make the music fade up
            Volume += 2
            'If the volume have incremented to the full range
            If Volume >= 100 Then
                'Disable the fade up state.
                Timer1.Enabled = False
            End If
        End If
        ' Reached after every step, so the 100 or 0 limit is applied before the timer stops.
        MP.settings.volume = Volume
        Label_Volume.Text = "Play Volume = " & Volume * 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FadeUp()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FadeDown()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' States without a branch leave the previous text unchanged, so a paused stream still
        ' shows its last Playing text.
        Select Case MP.playState
            Case WMPLib.WMPPlayState.wmppsPaused
            Case WMPLib.WMPPlayState.wmppsPlaying
                CurrentState = "Playing " & MP.URL
            Case WMPLib.WMPPlayState.wmppsStopped
                CurrentState = "Idle"
            Case WMPLib.WMPPlayState.wmppsScanForward
            Case WMPLib.WMPPlayState.wmppsScanReverse
            Case WMPLib.WMPPlayState.wmppsBuffering
                CurrentState = "Buffering " & MP.URL
            Case WMPLib.WMPPlayState.wmppsWaiting
            Case WMPLib.WMPPlayState.wmppsMediaEnded
            Case WMPLib.WMPPlayState.wmppsTransitioning
            Case WMPLib.WMPPlayState.wmppsReady
            Case WMPLib.WMPPlayState.wmppsReconnecting
                CurrentState = "Reconnecting " & MP.URL
            Case WMPLib.WMPPlayState.wmppsUndefined
        End Select
        CurrentTime = MP.Ctlcontrols.currentPosition
        ' The Double position is rounded to whole seconds, so 75.4 becomes 00:01:15.
        Dim varTime As New TimeSpan(0, 0, CurrentTime)
        Label_Duration.Text = varTime.ToString("hh\:mm\:ss")
        Label_State.Text = CurrentState
    End Sub

    Private Sub Winsock1_DataArrival(ByVal sender As Object, ByVal e As Winsock_Orcas.WinsockDataArrivalEventArgs) Handles Winsock1.DataArrival
        Dim ReceivedStr As String = Winsock1.Get(Of String)()
        ' The message must contain the start tag and a "}" after the first "{"; the text between
        ' them is the stream, so "010 - Start Web Player {radio.mp3}" plays radio.mp3.
        If ReceivedStr.Contains("010 - Start Web Player") = True AndAlso ReceivedStr.IndexOf("}", ReceivedStr.IndexOf("{") + 1) >= 0 Then
            Dim stream As String = ReceivedStr.Remove(0, ReceivedStr.IndexOf("{") + 1)
            ' Drops the first "}" and everything after it.
            stream = stream.Remove(stream.IndexOf("}"), stream.Length - stream.IndexOf("}"))
            PlayAudio(stream)
            Timer2.Enabled = True
        End If
        If ReceivedStr.Contains("011 - Fade Up Web Player") = True Then 'Fade Up the Music
            FadeUp()
        End If
        If ReceivedStr.Contains("012 - Fade Out and Stop Web Player") = True Then 'Fade Down and Stop the music
            FadeDown()
            ' Timer3 fires once after its interval, which lets the fade run before playback stops.
            Timer3.Enabled = True
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Turned off at once so that each request causes only one stop.
        Timer3.Enabled = False
        StopAudio()
    End Sub

End Class
