' Example host: serves ZalteVio's server link on port 12346, lists the logged-in users, logs
' what they send and pushes a notice (e.g. "Playlist Changed") to all of them.
Public Class Form1
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        TCPServer1.Start_IP(12346)
    End Sub

    Private Sub TCPServer1_IP_Arrived(ByVal Data As String, ByVal Guid As Guid, ByVal username As String) Handles TCPServer1.IP_Arrived
        Messages.Items.Add(username & ": " & Data)
    End Sub

    Private Sub TCPServer1_UserDisconnected(ByVal Username As Object) Handles TCPServer1.UserDisconnected
        Messages.Items.Add(Username & " disconnected")
    End Sub

    Private Sub SendButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SendButton.Click
        TCPServer1.IP_SendToAll(Notice.Text)
    End Sub
End Class
