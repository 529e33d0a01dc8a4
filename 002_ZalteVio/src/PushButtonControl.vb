''' <summary>
''' The mode and screen buttons under the decks: live assist or automation, playlist or history,
''' which screen the right-hand side shows, and the large button wall.
''' </summary>
Public Class PushButtonControl
    Dim liveassiststate As Boolean = True
    Dim playlistshown As Boolean = True
    Dim shuffle As Boolean
    Public Event LiveAssist(ByVal b As Boolean)
    Public Event Playlist(ByVal b As Boolean)
    Public Event RightHandScreen(ByVal n As Integer)
    Public Event ShowBigButtons()

    ''' <summary>
    ''' With shuffle on, the automation side of the mode button reads SHUFFLE.
    ''' </summary>
    Public Property ShuffleMode() As Boolean
        Get
            Return shuffle
        End Get
        Set(ByVal Value As Boolean)
            shuffle = Value
            ShowMode()
        End Set
    End Property

    ''' <summary>
    ''' Sets the mode button to automation (auto = True) or live assist; with notify the change is
    ''' also raised as LiveAssist, as a press would raise it.
    ''' </summary>
    Public Sub SetAuto(ByVal auto As Boolean, ByVal notify As Boolean)
        liveassiststate = Not auto
        ShowMode()
        If notify Then RaiseEvent LiveAssist(liveassiststate)
    End Sub

    ''' <summary>
    ''' The second row (large buttons, direct files) is shown only when the large button box is
    ''' enabled; RestoreFullHeight brings it back.
    ''' </summary>
    Public Sub HideLargeButtonBox(ByVal visible As Boolean)
        But_BigButtons.Visible = visible
        If visible Then RestoreFullHeight() Else Me.Height = But_BigButtons.Top
    End Sub

    Public Sub RestoreFullHeight()
        Me.Height = But_Direct.Bottom + 2
    End Sub

    Private Sub ShowMode()
        If liveassiststate Then
            But_Auto.Text = "LIVE ASSIST"
            But_Auto.BackColor = Color.LimeGreen
        Else
            But_Auto.Text = If(shuffle, "SHUFFLE", "AUTOMATION")
            But_Auto.BackColor = Color.Red
        End If
    End Sub

    Private Sub But_Auto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Auto.Click
        SetAuto(liveassiststate, True)
    End Sub

    Private Sub But_Playlist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Playlist.Click
        playlistshown = Not playlistshown
        But_Playlist.Text = If(playlistshown, "PLAYLIST", "HISTORY")
        RaiseEvent Playlist(playlistshown)
    End Sub

    Private Sub Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Buttons.Click, But_Library.Click, But_Direct.Click
        For Each b As Button In New Button() {But_Buttons, But_Library, But_Direct}
            b.BackColor = If(b Is sender, Color.Orange, Color.Silver)
        Next
        If sender Is But_Buttons Then RaiseEvent RightHandScreen(1)
        If sender Is But_Library Then RaiseEvent RightHandScreen(2)
        If sender Is But_Direct Then RaiseEvent RightHandScreen(3)
    End Sub

    Private Sub But_BigButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_BigButtons.Click
        RaiseEvent ShowBigButtons()
    End Sub
End Class
