' Records a voice track across the join between two audio items. Track 1 plays from shortly before
' its next marker or end, and recording starts over it. Track 2 is then started, and the recording
' is stopped. The public arrays must be filled before the form loads. One button steps through its
' tag values 1 to 4 and leaves VTPath, VTTrack1Next, VTNext and VTDuration in public fields before
' Form1.saveVT is called.
Imports Record_Control_2010
Public Class VoiceTrack
    'These arrays contain the playout file details
    Public lengths(1) As Double
    Public nextmarkers(1) As Double
    Public introtimes(1) As Double
    Public blocknames(1) As String
    Public blockartist(1) As String
    Public filepath(1) As String
    Public playlevel(1) As Double
    Public starttime(1) As Double

    Public VTPath As String
    Public VTDuration As Double
    Public VTNext As Double
    Public VTTrack1Next As Double
    Public VTName As String

    ''' <summary>
    ''' Runs on every close, including the early close from Load, so players and recorder are
    ''' stopped whichever step was reached.
    ''' </summary>
    Private Sub VoiceTrack_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        VTPlayer1.stopall()
        VTPlayer2.stopall()
        RecordControl1.StopRecording()
    End Sub

    Private Sub VoiceTrack_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        VTPlayer1.InitialisePlaybackDevice(My.Settings.Player4Device)
        VTPlayer2.InitialisePlaybackDevice(My.Settings.Player4Device)

        VTPlayer1.Filepath_Search = Form1.filesearch
        VTPlayer1.Filepath_Replace = Form1.filereplace
        VTPlayer2.Filepath_Search = Form1.filesearch
        VTPlayer2.Filepath_Replace = Form1.filereplace

        Dim pstart As Integer
        ' Markers and lengths are in milliseconds. A 185000 ms item with no marker gives pstart
        ' 175, so playback starts 10 seconds before its end; a 120000 ms marker gives 110.
        If nextmarkers(0) / 1000 = 0 Then
            pstart = CInt((lengths(0) / 1000) - 10)
        Else
            pstart = CInt(nextmarkers(0) / 1000 - 10)
        End If

        VTPlayer1.loadaudio(filepath(0), pstart, introtimes(0), nextmarkers(0) / 1000, blocknames(0), blockartist(0), playlevel(0), "", 0, False, False, 0, 0)
        VTPlayer2.loadaudio(filepath(1), starttime(1), introtimes(1), nextmarkers(1) / 1000, blocknames(1), blockartist(1), playlevel(1), "", 0, False, False, 0, 0)
        VTPlayer1.VisibleSeqDump = False
        VTPlayer1.VisibleCue = False
        VTPlayer2.VisibleSeqDump = False
        VTPlayer2.VisibleCue = False

        ' The folder check comes after both players have loaded audio, so closing here relies on
        ' FormClosing to stop them.
        If Form1.VTFolder = "" Then
            MsgBox("Please set VT audio path.", vbExclamation + vbOKOnly)
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub NextAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextAction.Click

        ' After step 4 the tag is 0, which matches no case, so further clicks do nothing.
        Select Case sender.tag
            Case Is = 1
                sender.tag = 2
                VTPlayer1.playaudio()
                sender.text = "Press to start recording Voice Track"

            Case Is = 2
                sender.tag = 3
                Label1.Text = VTPlayer1.CurrentPlayTime
                ' Play position in track 1 at which the recording begins.
                VTTrack1Next = VTPlayer1.CurrentPlayTime
                VTPath = Form1.VTFolder & "\TempVT" & Now.ToString("HHmmssyyyy") & ".wav"
                RecordControl1.StartRecording(VTPath, 0, False)
                sender.text = "Press to start track 2"

            Case Is = 3
                sender.tag = 4
                VTPlayer2.playaudio()
                Label2.Text = RecordControl1.CurrentRecordTime
                ' Offset into the recording at which track 2 was started.
                VTNext = RecordControl1.CurrentRecordTime
                sender.Text = "Press to Stop Recording"

            Case Is = 4
                sender.tag = 0
                RecordControl1.StopRecording()
                VTPlayer1.stopall()
                VTPlayer2.stopall()
                ' Read after StopRecording, so it holds the full recorded length.
                VTDuration = RecordControl1.CurrentRecordTime
                sender.text = "Click Here To Save"
                Form1.saveVT()
                Me.Close()
        End Select

    End Sub

    Private Sub VTPlayer1_EventLogFromPlayer(ByVal sender As Object, ByVal text As String) Handles VTPlayer1.EventLogFromPlayer
        Form1.WriteLog("VT Player 1 - " & text)
    End Sub

    Private Sub VTPlayer2_EventLogFromPlayer(ByVal sender As Object, ByVal text As String) Handles VTPlayer2.EventLogFromPlayer
        Form1.WriteLog("VT Player 2 - " & text)
    End Sub
End Class
