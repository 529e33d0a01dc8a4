''' <summary>
''' The time panel of the widescreen layout: time, date and the time left to the top of the hour.
''' </summary>
Public Class Infobox

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, MyBase.Load
        Dim timenow As Date = Now
        TimeLabel.Text = timenow.ToString("HH:mm:ss")
        DateLabel.Text = timenow.ToString("dddd d MMMM yyyy")
        Dim tohour As TimeSpan = timenow.Date.AddHours(timenow.Hour + 1) - timenow
        ToHourLabel.Text = "Top of hour in " & tohour.ToString("mm\:ss")
    End Sub
End Class
