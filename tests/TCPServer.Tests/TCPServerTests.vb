Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Xunit

' The server as a host uses it, with a plain TcpClient speaking the framed link that ZalteVio's
' client (LegacySupport False) uses: a 4-byte length, then the UTF-8 text.
Public Class TCPServerTests

    ''' <summary>
    ''' Gets a free port by binding a listener to port 0 and reading the port the system chose. The
    ''' port is handed back to the caller through ByRef, and the server is started on it.
    ''' </summary>
    Private Shared Function StartServer(ByRef port As Integer) As TCPServer.TCPServer
        ' Events are marshalled to the thread that created the control, as on a UI thread.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        port = DirectCast(probe.LocalEndpoint, IPEndPoint).Port
        ' The probe must be stopped before Start_IP, or the server could not bind the same port.
        probe.Stop()
        Dim server As New TCPServer.TCPServer()
        server.Start_IP(port)
        Return server
    End Function

    ''' <summary>
    ''' Each frame is a 4-byte length and then the UTF-8 bytes. BitConverter uses the machine's byte
    ''' order, which matches BinaryReader.ReadInt32 on little-endian machines. For example,
    ''' "Playlist Changed" is 16 bytes, so the header is 10 00 00 00.
    ''' </summary>
    Private Shared Sub SendFrame(stream As Stream, text As String)
        Dim data As Byte() = Encoding.UTF8.GetBytes(text)
        stream.Write(BitConverter.GetBytes(data.Length), 0, 4)
        stream.Write(data, 0, data.Length)
    End Sub

    Private Shared Function ReadFrame(stream As Stream) As String
        Dim reader As New BinaryReader(stream)
        ' Reads the 4-byte length and then that many bytes. If the server never answers, the
        ' client's ReceiveTimeout ends the read with an exception instead of hanging.
        Return Encoding.UTF8.GetString(reader.ReadBytes(reader.ReadInt32()))
    End Function

    ''' <summary>
    ''' Polls for up to 10 seconds, pumping messages so the server's events, marshalled to this
    ''' thread, can run. The final check decides the assertion.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < limit
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.True(condition(), "timed out")
    End Sub

    Private Shared Function LoggedInClient(server As TCPServer.TCPServer, port As Integer, name As String) As TcpClient
        Dim arrived As String = Nothing
        ' Puts the sender's username and text in one string, so a single assertion checks both.
        Dim handler As TCPServer.TCPServer.IP_ArrivedEventHandler = Sub(data, gid, username) arrived = username & ":" & data
        AddHandler server.IP_Arrived, handler
        Dim client As New TcpClient("127.0.0.1", port)
        client.ReceiveTimeout = 10000
        ' The login frame names the client. The second frame is an ordinary message, and its
        ' arrival under that name proves the login took effect.
        SendFrame(client.GetStream(), "%Login%" & name)
        SendFrame(client.GetStream(), "OnAirState=True")
        WaitFor(Function() arrived IsNot Nothing)
        ' Removed before returning, so later events from the same server cannot overwrite arrived.
        RemoveHandler server.IP_Arrived, handler
        Assert.Equal(name & ":OnAirState=True", arrived)
        Return client
    End Function

    <Fact>
    Public Sub LoggedInClientMessageArrivesUnderItsName()
        Dim port As Integer
        ' The assertions inside LoggedInClient are the whole check. Using then disposes the client
        ' before the server.
        Using server As TCPServer.TCPServer = StartServer(port), client As TcpClient = LoggedInClient(server, port, "Studio1")
        End Using
    End Sub

    <Fact>
    Public Sub SendToAllReachesTheClient()
        Dim port As Integer
        Using server As TCPServer.TCPServer = StartServer(port), client As TcpClient = LoggedInClient(server, port, "Studio1")
            server.IP_SendToAll("Playlist Changed")
            Assert.Equal("Playlist Changed", ReadFrame(client.GetStream()))
        End Using
    End Sub

    <Fact>
    Public Sub ClosedClientIsReportedDisconnected()
        Dim port As Integer
        Using server As TCPServer.TCPServer = StartServer(port)
            Dim gone As Object = Nothing
            ' UserDisconnected hands the name over as Object, and Assert.Equal compares it with
            ' the String.
            AddHandler server.UserDisconnected, Sub(name) gone = name
            ' Closing the client right after login is the disconnect the server has to notice.
            LoggedInClient(server, port, "Studio2").Close()
            WaitFor(Function() gone IsNot Nothing)
            Assert.Equal("Studio2", gone)
        End Using
    End Sub
End Class
