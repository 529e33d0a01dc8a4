Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports Xunit

' The serial GPI box as a pseudo-terminal pair made by socat: the program's COM-port setting names one
' end before Form1 starts, the test is the box at the other end. Under Mono a pty takes the modem-line
' requests only with stubs/SerialPty's ptyserial.so in LD_PRELOAD.
Public Class SerialGpiBox
    Implements IDisposable

    Public ReadOnly Link As String = Path.Combine(Path.GetTempPath(), "zvgpi" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Socat As Process = Process.Start("socat", "pty,raw,echo=0,link=" & Link & "A pty,raw,echo=0,link=" & Link & "B")
    Public Box As SerialPort
    Public Zv As RunningZalteVio

    Public Sub New()
        Try
            Dim until As Date = Now.AddSeconds(10)
            Do Until File.Exists(Link & "A") AndAlso File.Exists(Link & "B")
                If Now > until Then Throw New TimeoutException("no pty pair")
                Thread.Sleep(100)
            Loop
            Box = New SerialPort(Link & "B") With {.ReadTimeout = 15000}
            Box.Open()
            RunningZalteVio.SetSetting("GPIComport", Link & "A")
            Zv = New RunningZalteVio
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    ' The box's next line that starts with the text.
    Public Function Heard(ByVal startsWith As String) As String
        Do
            Dim line As String = Box.ReadLine().TrimEnd(ControlChars.Cr)
            If line.StartsWith(startsWith) Then Return line
        Loop
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        RunningZalteVio.SetSetting("GPIComport", "")
        Try
            If Zv IsNot Nothing Then Zv.Dispose()
        Finally
            If Box IsNot Nothing Then Box.Close()
            Socat.Kill()
        End Try
    End Sub
End Class

<Collection("ZalteVio program")>
Public Class SerialGpiTests

    Private ReadOnly gpi As SerialGpiBox
    Private ReadOnly zv As RunningZalteVio

    Public Sub New(ByVal box As SerialGpiBox)
        gpi = box
        zv = box.Zv
    End Sub

    <Fact>
    Public Sub Input1OfTheBoxStartsDeck1AndItsStateGoesBackOut()
        zv.QueueItem()
        gpi.Box.DiscardInBuffer()
        gpi.Box.Write("1000000000000000" & vbCrLf)
        zv.Wait(Function() zv.Deck(1).playingstate = "Playing", "deck 1 playing")
        Assert.Equal("XA1", gpi.Heard("XA1"))
        gpi.Box.Write("0000000000000000" & vbCrLf)
        zv.Run(Sub() zv.Deck(1).stopall())
        Assert.Equal("XB1", gpi.Heard("XB1"))
    End Sub
End Class
