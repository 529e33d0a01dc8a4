Imports System.IO.Ports

''' <summary>
''' Ctrl+F12: the GPI serial port and the output device of each deck, kept in My.Settings.
''' </summary>
Public Class AudioSettings
    ''' <summary>
    ''' Holds the four deck spinners, created on first load; index i belongs to player i + 1 and to
    ''' the Player(i+1)Device setting.
    ''' </summary>
    Dim devices(3) As NumericUpDown

    Private Sub AudioSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox_GPIComPort.Items.Clear()
        ComboBox_GPIComPort.Items.AddRange(SerialPort.GetPortNames())
        ComboBox_GPIComPort.Text = My.Settings.GPIComport
        ' The spinners are built only once, so showing the dialog again only refreshes their
        ' values and does not add a second set of rows to DeviceGrid.
        If devices(0) Is Nothing Then
            For i As Integer = 0 To 3
                ' A stored device value outside -1 to 31 would make the Value assignments below
                ' throw ArgumentOutOfRangeException.
                devices(i) = New NumericUpDown With {.Minimum = -1, .Maximum = 31, .Width = 60}
                DeviceGrid.Controls.Add(New Label With {.Text = "Player " & (i + 1) & " device", .AutoSize = True}, 0, i)
                DeviceGrid.Controls.Add(devices(i), 1, i)
            Next
        End If
        devices(0).Value = My.Settings.Player1Device
        devices(1).Value = My.Settings.Player2Device
        devices(2).Value = My.Settings.Player3Device
        devices(3).Value = My.Settings.Player4Device
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.GPIComport = ComboBox_GPIComPort.Text
        My.Settings.Player1Device = devices(0).Value
        My.Settings.Player2Device = devices(1).Value
        My.Settings.Player3Device = devices(2).Value
        My.Settings.Player4Device = devices(3).Value
        ' Without Save the new port and devices would last only until the program closes.
        My.Settings.Save()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
