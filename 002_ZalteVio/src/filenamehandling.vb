''' <summary>
''' Splits a file path string into folder, name and extension by scanning backward for the last
''' slash or backslash; GetName and GetFullName cut the folder off using GetPath's length, and
''' RemoveExtension trims GetExtension's length.
''' </summary>
Module filenamehandling

    Public Function GetName(ByVal Full As String) As String
        Return RemoveExtension(Full.Substring(GetPath(Full).Length))
    End Function
    Public Function GetExtension(ByVal Full As String) As String
        Dim i As Integer
        For j As Integer = Full.Length - 1 To 0 Step -1
            If Full.Substring(j, 1) = "\" OrElse Full.Substring(j, 1) = "/" Then Return ""
            ' The first match while scanning backward is the last dot after any separator, so
            ' "a.tar.gz" gives ".gz".
            i = Full.IndexOf(".", j)
            If i > -1 Then Return Full.Substring(i)
        Next
        Return ""
    End Function
    Public Function RemoveExtension(ByVal Full As String) As String
        Dim L As Integer = Full.Length - GetExtension(Full).Length
        Return Full.Substring(0, L)
    End Function
    Public Function GetFullName(ByVal Full As String) As String
        Dim i As Integer = GetPath(Full).Length
        Return Full.Substring(i)
    End Function
    Public Function GetPath(ByVal Full As String) As String
        For i As Integer = Full.Length - 1 To 0 Step -1
            If Full.Substring(i, 1) = "\" OrElse Full.Substring(i, 1) = "/" Then
                ' Always appends a backslash, even after "/", keeping the prefix length equal to
                ' the original one.
                Return Full.Substring(0, i) & "\"
            End If
        Next
        Return ""
    End Function

End Module
