' Stand-in for the "Winsock Orcas" socket component library (namespace Winsock_Orcas), written
' from the suite's callers: TCP client, TCP listener, UDP listener and sender over System.Net.Sockets.
' Events are raised on the thread that created the component (its SynchronizationContext), so
' handlers may touch controls. Text travels as UTF-8. With LegacySupport False each TCP Send is
' framed (4-byte little-endian length, then the bytes) so it arrives as one DataArrival; with
' LegacySupport True, and always over UDP, the bytes go as they are.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Each Winsock does its socket work on background threads. Listen starts either a UDP receive loop
''' or a TCP accept loop, and each accepted socket goes to the ConnectionRequest handlers, or is
''' closed when none is attached. Connect and WinsockCollection.Accept run ReadLoop on a connected
''' socket. Every received block is queued under a lock and announced by DataArrival, and Get then
''' dequeues one block and converts its text. When reading ends on the socket still held in _tcp,
''' ReadLoop sets Closed and raises Disconnected.
''' </summary>
Public Enum WinsockProtocol
    Tcp
    Udp
End Enum

Public Enum WinsockStates
    Closed
    Listening
    Connecting
    Connected
End Enum

Public Class WinsockConnectionRequestEventArgs
    Inherits EventArgs
    Public ReadOnly Property Client As Socket
    Public Sub New(client As Socket)
        Me.Client = client
    End Sub
End Class

Public Class WinsockDataArrivalEventArgs
    Inherits EventArgs
End Class

Public Class WinsockErrorReceivedEventArgs
    Inherits EventArgs
End Class

Public Class WinsockConnectedEventArgs
    Inherits EventArgs
End Class

Public Class WinsockStateChangedEventArgs
    Inherits EventArgs
    Public ReadOnly Property New_State As WinsockStates
    Public Sub New(newState As WinsockStates)
        New_State = newState
    End Sub
End Class

Public Class Winsock
    Inherits Component

    Public Property BufferSize As Integer = 8192
    Public Property LegacySupport As Boolean
    Public Property LocalPort As Integer
    Public Property MaxPendingConnections As Integer = 1
    Public Property Protocol As WinsockProtocol = WinsockProtocol.Tcp
    Public Property RemoteHost As String = "localhost"
    Public Property RemotePort As Integer

    Public Event DataArrival(sender As Object, e As WinsockDataArrivalEventArgs)
    Public Event ErrorReceived(sender As Object, e As WinsockErrorReceivedEventArgs)
    Public Event Connected(sender As Object, e As WinsockConnectedEventArgs)
    Public Event StateChanged(sender As Object, e As WinsockStateChangedEventArgs)
    Public Event ConnectionRequest(sender As Object, e As WinsockConnectionRequestEventArgs)
    Public Event Disconnected(sender As Object, e As EventArgs)

    Private ReadOnly _context As SynchronizationContext = SynchronizationContext.Current
    Private ReadOnly _received As New Queue(Of Byte())
    Private _state As WinsockStates = WinsockStates.Closed
    Private _listener As TcpListener
    Private _udp As UdpClient
    Private _tcp As Socket

    Public ReadOnly Property State As WinsockStates
        Get
            Return _state
        End Get
    End Property

    Public Sub Listen()
        Listen(LocalPort)
    End Sub

    Public Sub Listen(port As Integer)
        LocalPort = port
        Try
            If Protocol = WinsockProtocol.Udp Then
                _udp = New UdpClient(port)
                StartThread(AddressOf UdpLoop)
            Else
                _listener = New TcpListener(IPAddress.Any, port)
                _listener.Start(MaxPendingConnections)
                StartThread(AddressOf AcceptLoop)
            End If
            SetState(WinsockStates.Listening)
        Catch ex As SocketException
            Raise(Sub() RaiseEvent ErrorReceived(Me, New WinsockErrorReceivedEventArgs()))
        End Try
    End Sub

    Public Sub Connect(host As String, port As Integer)
        RemoteHost = host
        RemotePort = port
        SetState(WinsockStates.Connecting)
        StartThread(Sub()
                        Dim client As New TcpClient()
                        Try
                            client.Connect(host, port)
                        Catch ex As Exception
                            client.Close()
                            SetState(WinsockStates.Closed)
                            Raise(Sub() RaiseEvent ErrorReceived(Me, New WinsockErrorReceivedEventArgs()))
                            Return
                        End Try
                        _tcp = client.Client
                        SetState(WinsockStates.Connected)
                        Raise(Sub() RaiseEvent Connected(Me, New WinsockConnectedEventArgs()))
                        ReadLoop(_tcp)
                    End Sub)
    End Sub

    ' Takes over a socket accepted by a listener (WinsockCollection.Accept).
    Friend Sub Accept(client As Socket)
        _tcp = client
        SetState(WinsockStates.Connected)
        Dim sock As Socket = client
        StartThread(Sub() ReadLoop(sock))
    End Sub

    Public Sub Send(text As String)
        SendBytes(Encoding.UTF8.GetBytes(text))
    End Sub

    Public Sub SendFile(path As String)
        SendBytes(File.ReadAllBytes(path))
    End Sub

    Public Function [Get]() As Object
        Return [Get](Of String)()
    End Function

    Public Function [Get](Of T)() As T
        Dim data As Byte()
        SyncLock _received
            If _received.Count = 0 Then Return Nothing
            data = _received.Dequeue()
        End SyncLock
        Return DirectCast(Convert.ChangeType(Encoding.UTF8.GetString(data), GetType(T)), T)
    End Function

    Private Sub SendBytes(data As Byte())
        Try
            If Protocol = WinsockProtocol.Udp Then
                SyncLock Me
                    If _udp Is Nothing Then _udp = New UdpClient()
                    _udp.Send(data, data.Length, RemoteHost, RemotePort)
                End SyncLock
            Else
                If Not LegacySupport Then
                    Dim framed(data.Length + 3) As Byte
                    BitConverter.GetBytes(data.Length).CopyTo(framed, 0)
                    data.CopyTo(framed, 4)
                    data = framed
                End If
                Dim sock As Socket = _tcp
                If sock Is Nothing Then Throw New SocketException(SocketError.NotConnected)
                SyncLock Me
                    sock.Send(data)
                End SyncLock
            End If
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            Raise(Sub() RaiseEvent ErrorReceived(Me, New WinsockErrorReceivedEventArgs()))
        End Try
    End Sub

    Private Sub AcceptLoop()
        Dim listener As TcpListener = _listener
        Try
            Do
                Dim client As Socket = listener.AcceptSocket()
                Raise(Sub()
                          If ConnectionRequestEvent Is Nothing Then
                              client.Close()
                          Else
                              RaiseEvent ConnectionRequest(Me, New WinsockConnectionRequestEventArgs(client))
                          End If
                      End Sub)
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        End Try
    End Sub

    Private Sub UdpLoop()
        Dim udp As UdpClient = _udp
        Try
            Do
                Dim from As IPEndPoint = Nothing
                Arrived(udp.Receive(from))
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        End Try
    End Sub

    Private Sub ReadLoop(sock As Socket)
        Try
            Using stream As New NetworkStream(sock, False)
                Do
                    Dim data As Byte()
                    If LegacySupport Then
                        Dim buffer(BufferSize - 1) As Byte
                        Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                        If count = 0 Then Exit Do
                        data = New Byte(count - 1) {}
                        Array.Copy(buffer, data, count)
                    Else
                        Dim head As Byte() = ReadExactly(stream, 4)
                        If head Is Nothing Then Exit Do
                        data = ReadExactly(stream, BitConverter.ToInt32(head, 0))
                        If data Is Nothing Then Exit Do
                    End If
                    Arrived(data)
                Loop
            End Using
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        End Try
        ' A socket closed from this side (Dispose) raises nothing.
        If _tcp IsNot sock Then Return
        _tcp = Nothing
        sock.Close()
        SetState(WinsockStates.Closed)
        Raise(Sub() RaiseEvent Disconnected(Me, EventArgs.Empty))
    End Sub

    Private Shared Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(data, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return data
    End Function

    Private Sub Arrived(data As Byte())
        SyncLock _received
            _received.Enqueue(data)
        End SyncLock
        Raise(Sub() RaiseEvent DataArrival(Me, New WinsockDataArrivalEventArgs()))
    End Sub

    Private Sub SetState(newState As WinsockStates)
        If _state = newState Then Return
        _state = newState
        Raise(Sub() RaiseEvent StateChanged(Me, New WinsockStateChangedEventArgs(newState)))
    End Sub

    ' Runs an event on the creating thread, or directly where that thread has no context.
    Private Sub Raise(action As Action)
        If _context Is Nothing Then
            action()
        Else
            _context.Post(Sub(s) action(), Nothing)
        End If
    End Sub

    Private Shared Sub StartThread(work As ThreadStart)
        Dim t As New Thread(work)
        t.IsBackground = True
        t.Start()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            If _listener IsNot Nothing Then _listener.Stop()
            If _udp IsNot Nothing Then _udp.Close()
            Dim sock As Socket = _tcp
            _tcp = Nothing
            If sock IsNot Nothing Then sock.Close()
            _state = WinsockStates.Closed
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

' Connections accepted from a listening Winsock, each under a Guid; it passes on their
' DataArrival and Disconnected events with the connection's Winsock as sender.
Public Class WinsockCollection
    Private ReadOnly _items As New Dictionary(Of Guid, Winsock)
    Private ReadOnly _autoRemove As Boolean
    Private ReadOnly _legacySupport As Boolean

    Public Event DataArrival(sender As Object, e As WinsockDataArrivalEventArgs)
    Public Event Disconnected(sender As Object, e As EventArgs)

    ' autoRemove: a connection leaves the collection once its Disconnected event has run.
    Public Sub New(autoRemove As Boolean, legacySupport As Boolean)
        _autoRemove = autoRemove
        _legacySupport = legacySupport
    End Sub

    Public Function Accept(client As Socket) As Guid
        Dim wsk As New Winsock()
        wsk.LegacySupport = _legacySupport
        Dim gid As Guid = Guid.NewGuid()
        _items.Add(gid, wsk)
        AddHandler wsk.DataArrival, Sub(s, e) RaiseEvent DataArrival(s, e)
        AddHandler wsk.Disconnected, AddressOf OnDisconnected
        wsk.Accept(client)
        Return gid
    End Function

    Public Function findGID(wsk As Object) As Guid
        For Each item As KeyValuePair(Of Guid, Winsock) In _items
            If item.Value Is wsk Then Return item.Key
        Next
        Return Guid.Empty
    End Function

    Default Public ReadOnly Property Item(gid As Guid) As Winsock
        Get
            Dim wsk As Winsock = Nothing
            _items.TryGetValue(gid, wsk)
            Return wsk
        End Get
    End Property

    Private Sub OnDisconnected(sender As Object, e As EventArgs)
        RaiseEvent Disconnected(sender, e)
        If _autoRemove Then
            Dim gid As Guid = findGID(sender)
            _items.Remove(gid)
            DirectCast(sender, Winsock).Dispose()
        End If
    End Sub
End Class
