Imports Winsock_Orcas
''' <summary>
''' Form that accepts TCP clients, gives each one a User entry keyed by the same Guid as its socket,
''' shows their names in Userslist and passes their messages on as events.
''' </summary>
Public Class TCPServer
    Public Delegate Sub IP_ArrivedEventHandler(ByVal Data As String, ByVal Guid As Guid, ByVal username As String) 'Delegate Sub
    Public Event IP_Arrived As IP_ArrivedEventHandler
    Public Delegate Sub UserDisconnectedEventHandler(ByVal Username As Object) 'Delegate Sub
    Public Event UserDisconnected As UserDisconnectedEventHandler
    Dim WithEvents IPListen As New Winsock
    Dim WithEvents IPServer As New Winsock
    Dim IPPort As String
    Dim UpdatePending As Boolean = False
    ''' <summary>
    ''' Holds one accepted socket per client, and its Guid keys are the keys used in _users, so
    ''' either collection can be looked up from the other.
    ''' </summary>
    Private WithEvents _wsks As New WinsockCollection(True, False)
    Private _users As New UserCollection
    Private Sub TCPServer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Public Sub Start_IP(ByVal IP_Port As Integer) 'Start IP
        IPPort = IP_Port
        IPServer.LocalPort = IP_Port
        ' Only IPListen listens; each client it accepts is handed to _wsks rather than kept on
        ' IPListen.
        IPListen.Listen(IP_Port)
        Label1.Text = IPListen.State.ToString 'Status
    End Sub
    Private Sub IPListen_ConnectionRequest(ByVal sender As Object, ByVal e As Winsock_Orcas.WinsockConnectionRequestEventArgs) Handles IPListen.ConnectionRequest
        ' The Guid returned by Accept becomes the user's key, so the socket and the User stay tied
        ' together for the life of the connection.
        Dim gid As Guid = _wsks.Accept(e.Client)
        _users.Add(gid)
        updateusers() 'New User
    End Sub
    ''' <summary>
    ''' With remove set, the names still in the list box are compared against _users before the list
    ''' is rebuilt, so names that have gone are found and reported.
    ''' </summary>
    Private Sub updateusers(Optional ByVal remove As Boolean = False) 'Update Users List
        If remove Then
            For Each i As String In Userslist.Items 'Get Users
                If Not _users.HasName(i) Then 'Check for which one
                    RaiseEvent UserDisconnected(i) 'User Disconnected!
                End If
            Next
        End If
        ' The list is cleared and refilled from _users each time, so it always mirrors the
        ' collection rather than being edited in place.
        Userslist.Items.Clear()
        For Each i As Object In _users.Values
            Dim usr As User = i
            Userslist.Items.Add(usr.UserName)
        Next
    End Sub

    Private Sub _wsks_DataArrival(ByVal sender As Object, ByVal e As Winsock_Orcas.WinsockDataArrivalEventArgs) Handles _wsks.DataArrival
        ' The socket that fired is mapped back to its Guid, which finds both its User and its
        ' data.
        Dim wskGuid As Guid = _wsks.findGID(sender)
        Dim usr As User = _users(wskGuid)
        Dim data As String = _wsks(wskGuid).Get
        If data.StartsWith("%Login%") Then 'Login message
            ' "%Login%" is seven characters, so "%Login%Bob" sets the name to "Bob".
            usr.UserName = data.Remove(0, 7)
            updateusers()
        Else
            RaiseEvent IP_Arrived(data, usr.wskGUID, usr.UserName) 'Raise Event
        End If
    End Sub

    Public Sub IP_SendToAll(ByVal msg As String) 'Send Message to all Users
        For Each usr As User In _users.Values
            ' Only connected sockets are sent to, so a client that is closing is skipped.
            If _wsks(usr.wskGUID).State = WinsockStates.Connected Then
                _wsks(usr.wskGUID).Send(msg)
            End If
        Next
    End Sub
    Private Sub _wsks_Disconnected(ByVal sender As Object, ByVal e As System.EventArgs) Handles _wsks.Disconnected
        Dim gid As Guid = _wsks.findGID(sender)
        ' The user is removed before updateusers(True) runs; otherwise its name would still be
        ' found and no disconnect would be raised.
        _users.Remove(gid)
        updateusers(True)
    End Sub
    Public Sub IP_SendMsg(ByVal gid As Guid, ByVal msg As String) 'Send Message
        _wsks(gid).Send(msg)
    End Sub
    Public Sub IP_SendFile(ByVal gid As Guid, ByVal file As String) 'Send File
        _wsks(gid).SendFile(file)
    End Sub
End Class
''' <summary>
''' Hashtable of Guid to User that also makes default names and looks users up by name.
''' </summary>
Public Class UserCollection
    Inherits Hashtable
    Public Sub Add(ByVal gid As Guid)
        Dim u As New User(gid)
        'generate name for new user
        u.UserName = GenerateName()
        MyBase.Add(gid, u)
    End Sub
    ''' <summary>
    ''' The new user is not yet stored, so Count is the number of existing users: with none the loop
    ''' does not run and "Guest" is returned; with one, "Guest1" is tried first.
    ''' </summary>
    Private Function GenerateName() As String
        Dim name As String = "Guest"
        For i As Integer = 1 To Me.Count
            If Not HasName(name & i) Then
                Return name & i
            End If
        Next
        Return name
    End Function
    ''' <summary>
    ''' Returns Guid.Empty when no name matches, so callers must check for it before indexing _wsks.
    ''' </summary>
    Public Function FindUsr(ByVal name As String, Optional ByVal case_sensitive As Boolean = False) As Guid
        For Each usr As User In Me.Values
            If case_sensitive Then
                If usr.UserName = name Then
                    Return usr.wskGUID
                End If
            Else
                If usr.UserName.ToLower = name.ToLower Then
                    Return usr.wskGUID
                End If
            End If
        Next
        Return Guid.Empty 'No Result
    End Function
    ''' <summary>
    ''' This compare is exact and case-sensitive, unlike FindUsr's default.
    ''' </summary>
    Public Function HasName(ByVal name As String) As Boolean
        For Each usr As User In Me.Values
            If usr.UserName = name Then
                Return True
            End If
        Next
        Return False
    End Function
End Class
Public Class User
    Private _name As String 'Name
    Private _wsk As Guid 'Winsock GUID
    Private _loggedIn As Boolean 'Logged In?
    Public Property UserName() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    Public ReadOnly Property wskGUID() As Guid
        Get
            Return _wsk
        End Get
    End Property
    ''' <summary>
    ''' Stays False until Login is called.
    ''' </summary>
    Public ReadOnly Property IsLoggedIn() As Boolean
        Get
            Return _loggedIn
        End Get
    End Property
    Public Sub New(ByVal wsk As Guid)
        _wsk = wsk
        _loggedIn = False
    End Sub
    Public Sub Login(ByVal user As String, ByVal password As String)
        _loggedIn = True
    End Sub
End Class
