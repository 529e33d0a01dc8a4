Imports System.IO
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'read the linker assembly time, written no matter where it is deployed or on which machine
        Dim d As Date = CType(RetrieveLinkerTimestamp(Application.ExecutablePath).ToString, Date)
        Label2.Text = "File Build Date : " & d.ToString
        'now, your label has the embedded built time

        Try
        Catch
        End Try
    End Sub

    Public Function RetrieveLinkerTimestamp(ByVal filePath As String) As DateTime
        Dim b(2047) As Byte
        Dim s As Stream = Nothing
        Try
            s = New FileStream(filePath, FileMode.Open, FileAccess.Read)
            s.Read(b, 0, 2048)
        Finally
            If s IsNot Nothing Then
                s.Close()
            End If
        End Try
        ' Offset 0x3C holds the PE header position; the link time sits 8 bytes past it, and both
        ' must fall within the 2048 bytes read.
        Dim i As Integer = BitConverter.ToInt32(b, &H3C)
        Dim SecondsSince1970 As Integer = BitConverter.ToInt32(b, i + 8)
        Dim dt As New DateTime(1970, 1, 1, 0, 0, 0)
        dt = dt.AddSeconds(SecondsSince1970)
        ' The full local UTC offset is added, so a +5:30 zone shifts by 5 hours and 30 minutes.
        dt = dt.Add(TimeZone.CurrentTimeZone.GetUtcOffset(dt))
        Return dt
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
