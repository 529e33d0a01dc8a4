' Stand-in for libZPlay, the wrapper of the native Windows libzplay.dll that ZalteVio's line-in
' rebroadcasters use (wave-in played straight out to a wave-out device). No sound is moved: it
' only keeps the state its callers set (devices, the opened stream, playing or not).

''' <summary>Kinds of stream OpenFile can open; ZalteVio opens only the wave-in device.</summary>
Public Enum TStreamFormat
    sfWaveIn
End Enum

Public Class ZPlay
    Private waveOutDevice As Integer = -1
    Private waveInDevice As Integer = -1
    Private openedFile As String = Nothing
    Private openedFormat As TStreamFormat
    Private playing As Boolean

    Public Function SetWaveOutDevice(ByVal device As Integer) As Boolean
        waveOutDevice = device
        Return True
    End Function

    Public Function SetWaveInDevice(ByVal device As Integer) As Boolean
        waveInDevice = device
        Return True
    End Function

    ''' <summary>Opens a stream; "wavein://" with sfWaveIn opens the input device set before.</summary>
    Public Function OpenFile(ByVal fileName As String, ByVal format As TStreamFormat) As Boolean
        StopPlayback()
        openedFile = fileName
        openedFormat = format
        Return True
    End Function

    ''' <summary>Starts playing the opened stream; False when nothing has been opened.</summary>
    Public Function StartPlayback() As Boolean
        If openedFile Is Nothing Then Return False
        playing = True
        Return True
    End Function

    Public Function StopPlayback() As Boolean
        playing = False
        Return True
    End Function
End Class
