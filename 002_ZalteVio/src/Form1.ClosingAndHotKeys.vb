' Handles closing of the main form and its keyboard hotkeys. The form closes without a prompt when
' Windows is shutting down or systemclosing is set; otherwise the user must confirm, and in both
' cases the log is written to file. The key handler maps F1–F4 to players 1–4 and starts that
' player through LoadAndGo unless its debounce timer is running. Other keys toggle panels, the mic
' state, dialogs and the on-air tally.
Imports System.IO.Ports
Imports System.Data.SqlClient


Imports WaveGraph

Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    If e.CloseReason = CloseReason.WindowsShutDown Or systemclosing = True Then
      WriteLog("***************** WINDOWS SHUTTING DOWN *********************")
      WriteLogToFile()
      ' its ok to close.
    ElseIf MsgBox("Are you sure you want to exit ? All audio will stop !!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
      WriteLog("***************** PROGRAM EXIT *********************")
      WriteLogToFile()
      'close softly, don't cancel
    Else
      ' Answering No cancels the close, so the form stays open.
      e.Cancel = True
    End If

  End Sub

  Private Sub KeyboardEvent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KeyboardE.KeyDown

    ' Stays 0 when none of F1–F4 was pressed, so the player block below is skipped.
    Dim startPlayer As Integer

    If e.KeyCode = Keys.F1 Then
      startPlayer = 1
      WriteLog("** Button Press - Keyboard f1")
    End If
    If e.KeyCode = Keys.F2 Then
      startPlayer = 2
      WriteLog("** Button Press - Keyboard f2")
    End If
    If e.KeyCode = Keys.F3 Then
      startPlayer = 3
      WriteLog("** Button Press - Keyboard f3")
    End If
    If e.KeyCode = Keys.F4 Then
      startPlayer = 4
      WriteLog("** Button Press - Keyboard f4")
    End If

    If (e.KeyCode = Keys.D) And (e.Alt = True) Then 'alt + D
      Me.FileListControl1.Hide()
      Me.ButtonBox1.Hide()
      Me.DirectFilePlayBox1.Show()
      Me.PushButtonControl1.RestoreFullHeight()
    End If

    If e.KeyCode = Keys.F5 Then
      ' The panel gets the value MicLive is about to take. If MicLive is False, SetMicLive(True)
      ' is called, then MicLive becomes True and "GPI|4|True" is queued.
      If HD = True Then
        Dim panel As HDPanel

        panel = CType(Me.Controls("HDPanel1"), HDPanel)
        panel.SetMicLive(Not MicLive)

      End If

      MicLive = Not MicLive

      UDPClockCommandQueue.Enqueue("GPI|4|" + MicLive.ToString)

      ' The worker is started only when idle, since RunWorkerAsync on a busy BackgroundWorker
      ' throws.
      If SendClockUDP.IsBusy = False Then
        SendClockUDP.RunWorkerAsync()
      End If

    End If

    If startPlayer > 0 Then
      ' A start enables the debounce timer, which blocks repeat presses for that player while the
      ' timer stays enabled.
      If players(startPlayer).Timer_Debounce.Enabled = False Then

        'if ignoreport4  or big button box open call all up :(
        If My.Settings.IgnorePort4GPI And (ButtonBox1.CButton1.Tag = "True" Or BigButtonBox.CButton1.Tag = "True") And startPlayer = 4 Then Exit Sub

        'stop player / start player / disable serial on this press / disable gpi on this press / ignore debounce 
        LoadAndGo(startPlayer, True, True, True, -1, False, 0, -1, False)

        'short debounce
        players(startPlayer).Timer_Debounce.Enabled = True

      Else

        WriteLog("Debounce Active - Button " & CStr(e.KeyData))

      End If

    End If

    If e.KeyCode = Keys.F12 And e.Control = True Then
      AudioSettings.ShowDialog()
      WriteLog("** Button Press - Keyboard f12 - Audio settings")
    End If

    If e.KeyCode = Keys.F11 And e.Control = True Then
      DebugInfo.Show()
      WriteLog("** Button Press - Keyboard f11 - Debug info")
    End If

    ' Alt+A flips the on-air tally between on and off.
    If (e.KeyCode = Keys.A) And (e.Alt = True) Then 'alt + A
      If OnAirTally = False Then
        Set_OnAirTally(True)

      Else
        Set_OnAirTally(False)
      End If
    End If

  End Sub

  Private Sub WriteSystemInfoToLog()
    WriteLog("Date App Start : " & DateStartApp)
    WriteLog("Date Main App Build : " & DateBuild)
    WriteLog("Audio Player Version : " & Player1.GetVersion)

  End Sub

End Class
