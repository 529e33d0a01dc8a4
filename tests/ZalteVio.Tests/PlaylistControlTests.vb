Imports System.Data.SqlClient
Imports System.Reflection
Imports ZalteVio
Imports Xunit

' ZalteVio's on-air playlist (PlaylistControl) as Form1 joins it, filled from the Playlist table of
' the SQL Server stand-in at the settings' address.
<Collection("ZalteVio program")>
Public Class PlaylistControlTests

    Private Shared ReadOnly Asm As Assembly = GetType(PlaylistControl).Assembly
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        ' Same lookup as elsewhere: the connection string from the shared Default instance of
        ' My.MySettings.
        Dim connection As String = settings.GetProperty("PlayoutConnectionString").GetValue(settings.GetProperty("Default").GetValue(Nothing))
        Using con As New SqlConnection(connection)
            con.Open()
            Dim com As New SqlCommand(text, con)
            ' Arguments are bound in order as @p0, @p1 and so on. ExecuteScalar returns Nothing
            ' when no row comes back.
            For i As Integer = 0 To values.Length - 1
                com.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return com.ExecuteScalar()
        End Using
    End Function

    ' A designer field (Friend WithEvents) of a form or control.
    Private Shared Function Part(ByVal owner As Object, ByVal name As String) As Object
        ' Property first for WithEvents fields, then a plain field. A name that is neither throws
        ' NullReferenceException.
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, Flags).GetValue(owner)
    End Function

    ' My.Forms.Form1, the instance the control reaches by the bare name, with its audio table keyed
    ' as Form1_Load keys it (rows come in by id as the playlist asks); its playlist starts empty.
    Private Shared Function MainForm() As Object
        ' Form1's default instance is shared with the running program and its other tests, so this
        ' function resets what these tests depend on.
        Dim forms As Object = Asm.GetType("ZalteVio.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim main As Object = forms.GetType().GetProperty("Form1", Flags).GetValue(forms)
        ' The ID primary key is set after the table is filled, so that later lookups by ID work on
        ' it.
        main.FillAudioTable_SpecificID(0)
        main.audiotable.PrimaryKey = New DataColumn() {main.audiotable.Columns("ID")}
        ' The playlist grid may hold rows from earlier tests, so it is cleared.
        Grid(Part(main, "PlaylistControl1")).Rows.Clear()
        Return main
    End Function

    Private Shared Function Grid(ByVal playlist As PlaylistControl) As DataGridView
        Return Part(playlist, "PlaylistWindow")
    End Function

    Private Shared Function Column(ByVal playlist As PlaylistControl, ByVal name As String) As List(Of String)
        ' Each cell of the named column, converted to text and kept in grid row order.
        Return Grid(playlist).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToList()
    End Function

    ' A Playlist row as the scheduler writes it; returns the artist, which is unique.
    Private Shared Function AddPlaylistRow(ByVal playtime As Date, ByVal position As Integer, ByVal duration As Decimal, Optional ByVal completed As String = "") As String
        Dim artist As String = "PL " & Guid.NewGuid().ToString("N")
        Sql("INSERT INTO Playlist (Playtime, Type, AudioPath, Artist, title, duration, PlayStartTime, Intro, NextMarker, AudioID, Completed, Category, PlayTimeDisplay, PositionInHour) " &
            "VALUES (@p0, 'Audio', '/tmp/song.wav', @p1, 'Song', @p2, 0, 0, 0, 0, @p3, 'Music', @p4, @p5)", playtime, artist, duration, completed, playtime.ToString("HH:mm:ss"), position)
        Return artist
    End Function

    Private Shared Sub RemovePlaylistRows(ByVal artists As IEnumerable(Of String))
        For Each artist As String In artists
            Sql("DELETE FROM Playlist WHERE Artist = @p0", artist)
        Next
    End Sub

    ''' <summary>
    ''' A fixed hour at 10:00, so the Playlist rows of these tests stay apart from the current hour
    ''' that the reload test uses.
    ''' </summary>
    Private Shared ReadOnly TestHour As New Date(2031, 3, 4, 10, 0, 0)

    <Fact>
    Public Sub AnHourOfThePlaylistTableFillsTheGridWithPlayTimes()
        ' Rows at 10:00, 10:03:20 and 10:07:00, and one at 11:00 that belongs to the next hour.
        Dim artists As New List(Of String) From {
            AddPlaylistRow(TestHour, 1, 180), AddPlaylistRow(TestHour.AddSeconds(200), 2, 200),
            AddPlaylistRow(TestHour.AddMinutes(7), 3, 150), AddPlaylistRow(TestHour.AddHours(1), 1, 100)}
        Try
            Dim playlist As New PlaylistControl
            ' A time of 10:30 still gives the 10 o'clock hour, and only its three rows, so the
            ' hour comes from the given time.
            playlist.FillPlaylistHour(TestHour.AddMinutes(30), 0)
            Assert.Equal(artists.Take(3), Column(playlist, "Artist"))
            Assert.Equal({"10:00:00", "10:03:20", "10:07:00"}, Column(playlist, "PlaytimeDisplay"))
            ' The 200 s row shows as 03:20.00: minutes, seconds and hundredths.
            Assert.Equal("03:20.00", Column(playlist, "DurationDisplay")(1))
            Assert.True(playlist.DoesHourExistInPlaylist("10"))

            ' Recued, the hour starts at the given position.
            Grid(playlist).Rows.Clear()
            ' Position 2 starts the hour at PositionInHour 2, giving the second and third rows.
            playlist.FillPlaylistHour(TestHour, 2)
            Assert.Equal(artists.Skip(1).Take(2), Column(playlist, "Artist"))
        Finally
            RemovePlaylistRows(artists)
        End Try
    End Sub

    <Fact>
    Public Sub AnAdvertLoadedAtARowShiftsThePlayTimesAfterIt()
        Dim artists As New List(Of String) From {AddPlaylistRow(TestHour, 1, 180), AddPlaylistRow(TestHour.AddSeconds(180), 2, 200)}
        ' The advert's title is the unique artist string, so the lookup by title finds only this
        ' advert.
        Sql("INSERT INTO Audio (AudioPath, Artist, Title, Duration, PlayStartTime, Intro, Next, Category, DisplayTime, ReplayGain, AutoStop) VALUES ('/tmp/advert.wav', 'Advert', @p0, 40, 0, 0, 30, 'Adverts', '00:00:40', 0, 0)", artists(0))
        Dim advert As Integer = CInt(Sql("SELECT ID FROM Audio WHERE Title = @p0", artists(0)))
        Try
            Dim main As Object = MainForm()
            Dim playlist As PlaylistControl = Part(main, "PlaylistControl1")
            playlist.FillPlaylistHour(TestHour, 0)

            ' As CheckForAdCluster in auto mode: the cluster goes in from row 1.
            Dim cluster As New DataTable
            cluster.Columns.Add("AdvertID", GetType(Integer))
            cluster.Rows.Add(advert)
            ' The cluster goes in at grid row 1, between the two songs.
            main.LoadAdsCluster(cluster, 1)

            Assert.Equal({artists(0), "Advert", artists(1)}, Column(playlist, "Artist"))
            ' The advert starts at 10:03:00, right after the 180 s song. The next row starts at
            ' 10:03:30, 30 s later: that matches the advert's Next of 30, not its Duration of 40.
            Assert.Equal({"10:00:00", "10:03:00", "10:03:30"}, Column(playlist, "PlaytimeDisplay"))
            Assert.Equal(advert.ToString, Column(playlist, "AudioID")(1))
        Finally
            RemovePlaylistRows(artists)
            Sql("DELETE FROM Audio WHERE ID = @p0", advert)
        End Try
    End Sub

    <Fact>
    Public Sub InsertEventPutsTheUserDefinedEventAtTheSelectedRow()
        Dim name As String = "Event " & Guid.NewGuid().ToString("N")
        ' The description becomes the row's Audiopath, and AltText becomes its Artist and the menu
        ' item's text.
        Sql("INSERT INTO EventsUserDef (description, AltText, AltText2) VALUES ('003 repump', @p0, 'Deck 1')", name)
        Dim id As Integer = CInt(Sql("SELECT id FROM EventsUserDef WHERE AltText = @p0", name))
        Dim artists As New List(Of String) From {AddPlaylistRow(TestHour, 1, 180), AddPlaylistRow(TestHour.AddSeconds(180), 2, 200)}
        Try
            Dim playlist As New PlaylistControl
            playlist.FillPlaylistHour(TestHour, 0)
            ' LoadEventDetails fills the Insert Event menu with one item per user-defined event.
            playlist.LoadEventDetails()
            Grid(playlist).Rows(1).Selected = True

            Dim menu As ToolStripMenuItem = Part(playlist, "InsertEventToolStripMenuItem")
            menu.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = name).PerformClick()

            Dim row As DataGridViewRow = Grid(playlist).Rows(1)
            Assert.Equal("Event", row.Cells("Type").Value)
            Assert.Equal(name, row.Cells("Artist").Value)
            Assert.Equal("003 repump", row.Cells("Audiopath").Value)
            ' User-defined events get negative IDs; for example, id 7 gives -1000007.
            Assert.Equal(-1000000 - id, row.Cells("AudioID").Value)
            ' The id is padded to three digits, so id 7 gives "E007".
            Assert.Equal("003 repump", playlist.ReturnRealEventDetails("E" & id.ToString("000"), "").SystemText)
        Finally
            RemovePlaylistRows(artists)
            Sql("DELETE FROM EventsUserDef WHERE id = @p0", id)
        End Try
    End Sub

    <Fact>
    Public Sub InsertBreaknoteAsksForTheNoteAndPutsItAtTheSelectedRow()
        Dim artists As New List(Of String) From {AddPlaylistRow(TestHour, 1, 180), AddPlaylistRow(TestHour.AddSeconds(180), 2, 200)}
        Try
            Dim playlist As New PlaylistControl
            playlist.FillPlaylistHour(TestHour, 0)
            Grid(playlist).Rows(1).Selected = True

            ' The operator types the note into the input box and presses OK.
            Dim answer As New Timer With {.Interval = 100}
            AddHandler answer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms
                                            If f.Text = "Insert Breaknote" Then
                                                ' Stopped first so that no later tick can look for
                                                ' the box again.
                                                answer.Stop()
                                                f.Controls.OfType(Of TextBox).Single().Text = "Trail the quiz"
                                                CType(f.AcceptButton, Button).PerformClick()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            answer.Start()
            CType(Part(playlist, "InsertBreaknoteToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' Disposed once PerformClick has returned, which happens only after the box closed.
            answer.Dispose()

            Assert.Equal({artists(0), "Trail the quiz", artists(1)}, Column(playlist, "Artist"))
            Assert.Equal("Breaknote", Grid(playlist).Rows(1).Cells("Type").Value)
            ' The breaknote takes no time: it shows 10:03:00, and the next song keeps 10:03:00.
            Assert.Equal({"10:00:00", "10:03:00", "10:03:00"}, Column(playlist, "PlaytimeDisplay"))
        Finally
            RemovePlaylistRows(artists)
        End Try
    End Sub

    <Fact>
    Public Sub ClearUpToSelectedRowLeavesTheSelectedRowAtTheTop()
        Dim artists As New List(Of String) From {AddPlaylistRow(TestHour, 1, 180), AddPlaylistRow(TestHour.AddSeconds(180), 2, 200), AddPlaylistRow(TestHour.AddSeconds(380), 3, 100)}
        Try
            Dim playlist As New PlaylistControl
            playlist.FillPlaylistHour(TestHour, 0)
            ' Row 2 is selected, so the rows above it are the ones to clear.
            Grid(playlist).Rows(2).Selected = True
            CType(Part(playlist, "ClearUpToSelectedRowToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Assert.Equal({artists(2)}, Column(playlist, "Artist"))
        Finally
            RemovePlaylistRows(artists)
        End Try
    End Sub

    <Fact>
    Public Sub ReloadAndRecueStartsAfterTheLastPlayedRow()
        ' The start of the current hour, with the rows placed a second or more into it.
        Dim hour As Date = Now.Date.AddHours(Now.Hour)
        ' The first two rows are marked Played, so the recue should start at the third.
        Dim artists As New List(Of String) From {
            AddPlaylistRow(hour.AddSeconds(1), 1, 180, "Played"), AddPlaylistRow(hour.AddSeconds(181), 2, 200, "Played"),
            AddPlaylistRow(hour.AddSeconds(381), 3, 100), AddPlaylistRow(hour.AddSeconds(481), 4, 100)}
        Try
            Dim main As Object = MainForm()
            Dim playlist As PlaylistControl = Part(main, "PlaylistControl1")
            CType(Part(playlist, "ReloadAndRecueToLastPlayedToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' Only the first two rows are compared, since the reload may bring other rows of this
            ' hour after them.
            Assert.Equal(artists.Skip(2), Column(playlist, "Artist").Take(2))
        Finally
            RemovePlaylistRows(artists)
        End Try
    End Sub
End Class
