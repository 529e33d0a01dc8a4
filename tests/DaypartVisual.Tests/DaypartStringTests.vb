Imports DaypartVisual
Imports Xunit

Public Class DaypartStringTests
    Private Shared Function ShownGrid() As DayPsrtControl
        Dim host As New Form
        Dim grid As New DayPsrtControl
        host.Controls.Add(grid)
        host.Show()
        Application.DoEvents()
        Return grid
    End Function

    <Fact>
    Public Sub AStringSetIsReadBackHourByHour()
        Dim grid = ShownGrid()
        ' Monday off all day, Tuesday on, then alternating hours for the rest of the week.
        Dim week = New String("0"c, 24) & New String("1"c, 24)
        For i = 1 To 120 : week &= If(i Mod 2 = 0, "1", "0") : Next
        grid.SetDayPartString(week)
        Assert.Equal(168, grid.GetDaypartString().Length)
        Assert.Equal(week, grid.GetDaypartString())
    End Sub

    <Fact>
    Public Sub ATooLongStringClearsTheGridToAllOn()
        Dim grid = ShownGrid()
        grid.SetDayPartString(New String("0"c, 168))
        Assert.Equal(New String("0"c, 168), grid.GetDaypartString())
        grid.SetDayPartString(New String("0"c, 169))
        Assert.Equal(New String("1"c, 168), grid.GetDaypartString())
    End Sub
End Class
