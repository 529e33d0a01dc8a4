Imports System.Xml

''' <summary>
''' Reads the per-item playout options kept in the Audio table's XML column, e.g.
''' &lt;Audio&gt;&lt;FadePlaying&gt;Yes&lt;/FadePlaying&gt;&lt;FadeDuration&gt;2000&lt;/FadeDuration&gt;&lt;/Audio&gt;
''' (the scheduler's "Fade If Playing" Yes/No and "Fade Duration" in ms).
''' </summary>
Public Module XMLModule
    Public Structure XMLAudiovariables
        Public fadeplaying As Boolean
        Public fadeduration As Integer
    End Structure

    ''' <summary>
    ''' Empty or unreadable XML gives the defaults: no fade.
    ''' </summary>
    Public Function ReturnAudioValuesFromXML(ByVal xml As String) As XMLAudiovariables
        Dim values As New XMLAudiovariables
        If xml Is Nothing OrElse xml.Trim = "" Then Return values
        Dim doc As New XmlDocument
        Try
            doc.LoadXml(xml)
        Catch ex As XmlException
            Return values
        End Try
        For Each node As XmlNode In doc.SelectNodes("//*")
            Select Case node.LocalName.ToLower
                Case "fadeplaying"
                    values.fadeplaying = (node.InnerText.Trim.ToLower = "yes" Or node.InnerText.Trim.ToLower = "true")
                Case "fadeduration"
                    Integer.TryParse(node.InnerText.Trim, values.fadeduration)
            End Select
        Next
        Return values
    End Function
End Module
