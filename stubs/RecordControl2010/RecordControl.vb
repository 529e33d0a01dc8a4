' Stand-in for "Record Control 2010", the outside recorder control that ZalteVio's VoiceTrack uses
' to record a voice track from the sound card. No sound card is read: while "recording" it keeps
' time, and on StopRecording it writes a valid WAV file of silence of the recorded length at the
' path it was given.
Imports System.IO

Public Class RecordControl
    Private Const SampleRate As Integer = 44100
    Private recordPath As String
    Private recordStarted As DateTime
    Private recordedSeconds As Double
    Private recording As Boolean

    Public Sub New()
        InitializeComponent()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    ''' <summary>Seconds recorded so far; after StopRecording, the length of the finished recording.</summary>
    Public ReadOnly Property CurrentRecordTime As Double
        Get
            If recording Then Return (DateTime.Now - recordStarted).TotalSeconds
            Return recordedSeconds
        End Get
    End Property

    ''' <summary>Starts recording into path (a .wav file) from the given input device.</summary>
    Public Sub StartRecording(ByVal path As String, ByVal inputDevice As Integer, ByVal monitor As Boolean)
        If recording Then StopRecording()
        recordPath = path
        recordStarted = DateTime.Now
        recordedSeconds = 0
        recording = True
        RecLabel.BackColor = Color.Red
        Timer_Display.Enabled = True
    End Sub

    ''' <summary>Stops recording and writes the file. Does nothing when not recording.</summary>
    Public Sub StopRecording()
        If Not recording Then Return
        recordedSeconds = (DateTime.Now - recordStarted).TotalSeconds
        recording = False
        Timer_Display.Enabled = False
        RecLabel.BackColor = Color.DarkRed
        TimeLabel.Text = recordedSeconds.ToString("0.0")
        WriteSilentWave(recordPath, CLng(recordedSeconds * SampleRate))
    End Sub

    ''' <summary>16-bit mono PCM WAV holding the given number of silent samples.</summary>
    Private Shared Sub WriteSilentWave(ByVal path As String, ByVal samples As Long)
        Dim dataBytes As Long = samples * 2
        Using w As New BinaryWriter(File.Create(path))
            w.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
            w.Write(CInt(36 + dataBytes))
            w.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            w.Write(16)                       ' fmt chunk size
            w.Write(CShort(1))                ' PCM
            w.Write(CShort(1))                ' mono
            w.Write(SampleRate)
            w.Write(SampleRate * 2)           ' bytes per second
            w.Write(CShort(2))                ' block align
            w.Write(CShort(16))               ' bits per sample
            w.Write(System.Text.Encoding.ASCII.GetBytes("data"))
            w.Write(CInt(dataBytes))
            Dim block(65535) As Byte
            Dim left As Long = dataBytes
            While left > 0
                Dim n As Integer = CInt(Math.Min(left, block.Length))
                w.Write(block, 0, n)
                left -= n
            End While
        End Using
    End Sub

    Private Sub Timer_Display_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_Display.Tick
        TimeLabel.Text = CurrentRecordTime.ToString("0.0")
    End Sub
End Class
