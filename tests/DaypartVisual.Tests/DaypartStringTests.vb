Imports System.Reflection
Imports DaypartVisual
Imports Xunit

''' <summary>
''' Drives a DayPsrtControl hosted on a shown form. It checks that a 168-character week string reads
''' back unchanged, that a longer one resets the grid to all on, and that clicks on the hour grid's
''' corner or a row header act on every day at once.
''' </summary>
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
        ' The loop adds 120 characters starting with 0, five whole days, so the string totals 24 +
        ' 24 + 120 = 168.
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

    ' A left click as the window system delivers it to the grid: button down, then up, at x, y.
    Private Shared Sub ClickAt(hours As DataGridView, x As Integer, y As Integer)
        For Each msg As Integer In {&H201, &H202}
            ' 0x201 and 0x202 are the Windows left-button down and up messages. lParam packs y in
            ' the high word and x in the low word, and wParam 1 marks the button held on the down
            ' message only. WndProc is protected, hence the reflection.
            GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(hours, New Object() {Message.Create(hours.Handle, msg, New IntPtr(If(msg = &H201, 1, 0)), New IntPtr(y << 16 Or x))})
            Application.DoEvents()
        Next
    End Sub

    <Fact>
    Public Sub ACornerClickTurnsAllOffAndARowHeaderClickInvertsThatHourOnEveryDay()
        Dim grid = ShownGrid()
        Dim hours = CType(grid.Controls("HourGrid"), DataGridView)
        ClickAt(hours, 5, 5)
        Assert.Equal(New String("0"c, 168), grid.GetDaypartString())
        ClickAt(hours, 5, hours.GetRowDisplayRectangle(3, False).Y + 5)
        ' Row index 3 is the fourth hour, so after the corner click each of the 7 days reads 0001
        ' followed by 20 zeros.
        Assert.Equal(String.Concat(Enumerable.Repeat("0001" & New String("0"c, 20), 7)), grid.GetDaypartString())
    End Sub
End Class
