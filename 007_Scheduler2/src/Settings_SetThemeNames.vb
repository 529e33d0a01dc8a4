Public Class Settings_SetThemeNames

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Each CR is dropped and each LF becomes "|", so "Slow" CRLF "Fast" (and "Slow" LF "Fast", as
        ' Enter gives under Mono) is stored as "Slow|Fast". A "|" typed inside a name splits it into
        ' two entries on reload.
        Form1.SetExternalString("Names_Tempo", TextBox_TempoNames.Text.Replace(Global.Microsoft.VisualBasic.ChrW(13), "").Replace(Global.Microsoft.VisualBasic.ChrW(10), "|"))
        Form1.SetExternalString("Names_Theme", TextBox_ThemeNames.Text.Replace(Global.Microsoft.VisualBasic.ChrW(13), "").Replace(Global.Microsoft.VisualBasic.ChrW(10), "|"))
        Form1.SetExternalString("Names_Mood", TextBox_MoodNames.Text.Replace(Global.Microsoft.VisualBasic.ChrW(13), "").Replace(Global.Microsoft.VisualBasic.ChrW(10), "|"))
        ' Set before Close so the caller's ShowDialog returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Settings_SetThemeNames_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reverses the save: every "|" becomes a line break. A missing setting yields an empty
        ' box.
        TextBox_TempoNames.Text = Replace(Form1.GetExternalString("Names_Tempo", ""), "|", vbCrLf)
        TextBox_ThemeNames.Text = Replace(Form1.GetExternalString("Names_Theme", ""), "|", vbCrLf)
        TextBox_MoodNames.Text = Replace(Form1.GetExternalString("Names_Mood", ""), "|", vbCrLf)
    End Sub


End Class
