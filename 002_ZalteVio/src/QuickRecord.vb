Imports System.IO

''' <summary>
''' One-button recorder on the bottom bar: the first press records into the voice-track folder,
''' the second stops and keeps the file.
''' </summary>
Public Class QuickRecord
    Dim recordpath As String = ""

    Private Sub RecButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecButton.Click
        If recordpath = "" Then
            If Form1.VTFolder = "" Then
                MsgBox("No Voice Track folder is set, so nothing can be recorded.")
                Exit Sub
            End If
            recordpath = Path.Combine(Form1.VTFolder, "QuickRecord" & Now.ToString("yyyyMMddHHmmss") & ".wav")
            RecordControl1.StartRecording(recordpath, 0, False)
            RecButton.Text = "STOP RECORDING"
            RecButton.BackColor = Color.Red
        Else
            RecordControl1.StopRecording()
            Form1.WriteLog("Quick record saved to " & recordpath)
            recordpath = ""
            RecButton.Text = "QUICK RECORD"
            RecButton.BackColor = Color.Silver
        End If
    End Sub
End Class
