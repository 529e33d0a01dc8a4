Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports ZalteVio
Imports Xunit

' The tests of this project share one main form's settings and one database: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' ZalteVio's playlist and automation jobs on the started main form (Form1, the default instance the
' program runs), with the stand-in decks and the SQL Server stand-in at the settings' address. Each
' test adds its own rows and removes them.
<Collection("ZalteVio program")>
Public Class AutomationTests

    ''' <summary>
    ''' The program's assembly, used to reach its non-public My types by name.
    ''' </summary>
    Private Shared ReadOnly Asm As Assembly = GetType(Form1).Assembly
    ''' <summary>
    ''' Covers public and non-public instance members, since designer controls and form fields are
    ''' Friend or Private.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>
    ''' Reads a property of My.Settings.Default by name through reflection, so the tests see the
    ''' same settings object that the program uses in this process.
    ''' </summary>
    Private Shared Function Setting(ByVal name As String) As Object
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        Return settings.GetProperty(name).GetValue(settings.GetProperty("Default").GetValue(Nothing))
    End Function

    ''' <summary>
    ''' Changes that shared settings object. Nothing here saves it, and each test that changes a
    ''' setting writes it back in its Finally.
    ''' </summary>
    Private Shared Sub SetSetting(ByVal name As String, ByVal value As Object)
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        settings.GetProperty(name).SetValue(settings.GetProperty("Default").GetValue(Nothing), value)
    End Sub

    Private Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using con As New SqlConnection(CStr(Setting("PlayoutConnectionString")))
            con.Open()
            Dim com As New SqlCommand(text, con)
            For i As Integer = 0 To values.Length - 1
                com.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return com.ExecuteScalar()
        End Using
    End Function

    ' A designer field (Friend WithEvents) or a field of a form or control.
    Private Shared Function Part(ByVal owner As Object, ByVal name As String) As Object
        ' The property is tried first because a WithEvents member is reached as a property of that
        ' name. For a plain field the property lookup gives Nothing and the field is read instead.
        ' If neither exists, GetField returns Nothing and the call throws.
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, Flags).GetValue(owner)
    End Function

    ''' <summary>
    ''' Sets fields only, so a name that is a WithEvents property is not found here.
    ''' </summary>
    Private Shared Sub SetPart(ByVal owner As Object, ByVal name As String, ByVal value As Object)
        owner.GetType().GetField(name, Flags).SetValue(owner, value)
    End Sub

    ' A left click as Windows Forms delivers the mouse to a control.
    Private Shared Sub Click(ByVal target As Control)
        ' Calls the protected OnMouseDown and then OnMouseUp at point (8,8), so handlers wired to
        ' MouseDown and MouseUp run. PerformClick would raise only Click.
        For Each handler As String In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(handler, Flags).Invoke(target, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 8, 8, 0)})
        Next
    End Sub

    ''' <summary>
    ''' The late-bound result is converted to DataGridView on return.
    ''' </summary>
    Private Shared Function Grid(ByVal main As Object) As DataGridView
        Return Part(Part(main, "PlaylistControl1"), "PlaylistWindow")
    End Function

    ' My.Forms.<name>: the default instance the program's own code reaches by the bare form name.
    Private Shared Function DefaultForm(ByVal name As String) As Form
        ' My.Forms is a non-public static property, and reading one of its form properties creates
        ' that default instance if none exists yet.
        Dim forms As Object = Asm.GetType("ZalteVio.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return forms.GetType().GetProperty(name, Flags).GetValue(forms)
    End Function

    ' The main form shown as the program shows it (Form1_Load runs); a first start asks for the free
    ' licence name, which the user types in. The playlist starts empty.
    Private Shared Function Started() As Object
        ' The handler is attached before the main form is shown, because Form1_Load may open the
        ' licence dialog during Show.
        Dim licence As Form = DefaultForm("LicenseFree")
        AddHandler licence.VisibleChanged, Sub(s, e)
                                               ' BeginInvoke defers the typing and the OK click to
                                               ' the dialog's own message loop, so they act on the
                                               ' dialog once it is shown and close it from there.
                                               If licence.Visible Then licence.BeginInvoke(New Action(
                                                   Sub()
                                                       Part(licence, "TextBox1").Text = "Test Station"
                                                       Part(licence, "TextBox2").Text = "Studio 1"
                                                       Part(licence, "OK_Button").PerformClick()
                                                   End Sub))
                                           End Sub
        Dim main As Form = DefaultForm("Form1")
        ' Turned off so that creating and showing the form installs no Windows Forms context on
        ' this thread, which would otherwise replace ThisThread, installed right after.
        ' OnOwnThread turns it back on.
        WindowsFormsSynchronizationContext.AutoInstall = False
        main.Show()
        Threading.SynchronizationContext.SetSynchronizationContext(New ThisThread(main))
        ' Lets queued work from the load run, including the licence answer, before the playlist is
        ' cleared.
        Application.DoEvents()
        ' Removes the rows the load put in the grid, so each test sees only what it loads itself.
        Grid(main).Rows.Clear()
        Return main
    End Function

    ' The hour's playlist on the started form; deck 1 set to sequence, then PLAY on the empty deck.
    Private Shared Function Deck1Sequencing(ByVal main As Object, ByVal hour As Date) As Object
        Part(main, "PlaylistControl1").FillPlaylistHour(hour, 0)
        Dim deck As Object = Part(main, "Player1")
        ' SeqButton is pressed before PlayButton. With sequence on, PLAY on the empty deck takes
        ' the grid's first item, and that item's end brings in the next.
        CType(Part(deck, "SeqButton"), Button).PerformClick()
        CType(Part(deck, "PlayButton"), Button).PerformClick()
        Return deck
    End Function

    ' Mono's Windows Forms hands every background worker's completion to the thread that made the
    ' process's first control (and puts its context on each thread that makes a control). The
    ' program has one UI thread; each test has its own, so here the completions come back to the
    ' test's thread, as they do to the program's.
    Private Class ThisThread
        Inherits Threading.SynchronizationContext
        ''' <summary>
        ''' The form whose thread runs every callback this context receives.
        ''' </summary>
        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        ''' <summary>
        ''' Post is asynchronous: BeginInvoke queues the callback for the next message pump, such as
        ''' the DoEvents in WaitFor.
        ''' </summary>
        Public Overrides Sub Post(ByVal d As Threading.SendOrPostCallback, ByVal state As Object)
            owner.BeginInvoke(d, state)
        End Sub

        ''' <summary>
        ''' Send blocks the caller until the owner's thread has run the callback.
        ''' </summary>
        Public Overrides Sub Send(ByVal d As Threading.SendOrPostCallback, ByVal state As Object)
            owner.Invoke(d, state)
        End Sub

        ''' <summary>
        ''' Returns itself rather than a copy, so every captured context posts to the same owner.
        ''' </summary>
        Public Overrides Function CreateCopy() As Threading.SynchronizationContext
            Return Me
        End Function
    End Class

    ' Each test runs on a thread of its own, as a program's UI thread: the default form instances
    ' (My.Forms) belong to their thread.
    Private Shared Sub OnOwnThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        ' The body runs on a new thread. Its exception is caught there and kept in failure, since
        ' an exception thrown on that thread would not reach the test runner.
        Dim ui As New Threading.Thread(Sub()
                                           Try
                                               body()
                                           Catch ex As Exception
                                               failure = ex
                                           Finally
                                               ' Restores the default that Started turned off.
                                               WindowsFormsSynchronizationContext.AutoInstall = True
                                               ' The program's sockets end with its process; here they are closed for the tests after.
                                               ' Only this thread's forms: the running program of the collection stays.
                                               For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) Not o.InvokeRequired).ToList()
                                                   If TypeOf f Is Form1 Then
                                                       For n As Integer = 1 To 4
                                                           ' Stops decks Player1 to Player4 before disposal, so
                                                           ' no playback outlives the test.
                                                           Part(f, "Player" & n).stopall()
                                                       Next
                                                       For Each socket As String In {"UDPPort", "UDPRX", "TCPClient", "UDPClock", "UDPGPITX"}
                                                           ' Disposes the program's sockets by field name, so
                                                           ' the next test's form can bind the same ports.
                                                           CType(Part(f, socket), IDisposable).Dispose()
                                                       Next
                                                   End If
                                                   ' Every form this thread made is disposed, whether
                                                   ' the body passed or failed.
                                                   f.Dispose()
                                               Next
                                           End Try
                                       End Sub)
        ' STA, as Windows Forms and ActiveX controls need on a UI thread.
        ui.SetApartmentState(Threading.ApartmentState.STA)
        RunningZalteVio.Paused(Sub()
                                   ui.Start()
                                   ui.Join()
                               End Sub)
        ' Rethrows the captured exception with its original stack trace, so a failed assertion in
        ' the body fails the test with its own message.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Lets the form's timers and the decks run until the condition holds (or the seconds pass).
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        ' Polls every 20 ms with DoEvents until the condition holds or the seconds pass, then
        ' returns one final check. Callers assert on the result, or use WaitFor(Function() False,
        ' n) as a pumped pause of n seconds.
        Dim until As Date = Now.AddSeconds(seconds)
        While Not condition() And Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ' Seconds of silent 8 kHz mono PCM, so the deck can load and time it.
    Private Shared Function SilentWave(Optional ByVal seconds As Integer = 1) As String
        ' A Guid name in the temp folder, so no two tests share a file.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "zv" & Guid.NewGuid().ToString("N") & ".wav")
        Using w As New BinaryWriter(File.Create(path))
            ' Writes a standard RIFF WAV header. The RIFF size is the 36 header bytes after it
            ' plus the data, and 8000 samples a second of 16-bit mono is 16000 bytes a second. For
            ' example, SilentWave(3) writes 48000 data bytes and a RIFF size of 48036.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + 16000 * seconds)
            ' A 16-byte format chunk, with format 1 (PCM) and 1 channel.
            w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt ")) : w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1))
            ' 8000 Hz, a byte rate of 16000, a block align of 2 and 16 bits per sample.
            w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            ' The data chunk: its length, then that many zero bytes, which is silence in 16-bit
            ' PCM.
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(16000 * seconds) : w.Write(New Byte(16000 * seconds - 1) {})
        End Using
        Return path
    End Function

    ' A script that writes its arguments to a file, standing for an outside program.
    Private Shared Function Script(ByVal output As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "zv" & Guid.NewGuid().ToString("N") & ".sh")
        ' A shell script that writes all its arguments, space-separated, into output, overwriting
        ' it. The file appearing proves the program ran the command.
        File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo ""$@"" > " & output & vbLf)
        ' Made executable and waited on, so the script can run as soon as the path is returned.
        Process.Start("chmod", "+x " & path).WaitForExit()
        Return path
    End Function

    ' Answers every message box the program shows with OK, and counts them.
    Private Shared Function AnswerMessageBoxes() As Func(Of Integer)
        ' answered is captured by both the tick handler and the returned function, which reads the
        ' current count each time it is called.
        Dim answered As Integer = 0
        ' A Windows Forms timer ticks on this thread only while messages are pumped, which
        ' includes a message box's modal loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") And f.Visible Then
                                       answered += 1
                                       ' Setting DialogResult on a modal form closes it, as an OK
                                       ' press would.
                                       f.DialogResult = DialogResult.OK
                                   End If
                               Next
                           End Sub
        t.Start()
        Return Function() answered
    End Function

    ' An Audio row as the scheduler keeps it: valid now, every hour allowed.
    Private Shared Function AddAudio(ByVal path As String, ByVal artist As String, ByVal category As String, Optional ByVal duration As Decimal = 1) As Integer
        ' Each row is valid from 2000 to 2099 and has genre 'Pop'. The ID is looked up by artist,
        ' so every caller passes an artist that includes its Guid token.
        Sql("INSERT INTO Audio (AudioPath, Artist, Title, Duration, PlayStartTime, Intro, Next, Category, Genre, DisplayTime, ReplayGain, AutoStop, TotalPlays, DisabledInAuto, DateValidFrom, DateValidTo, Dayparting) " &
            "VALUES (@p0, @p1, 'Test Title', @p2, 0, 0, 0, @p3, 'Pop', '00:00:01', 0, 0, 0, 0, @p4, @p5, @p6)",
            path, artist, duration, category, New Date(2000, 1, 1), New Date(2099, 1, 1), New String("1"c, 168))
        Return CInt(Sql("SELECT ID FROM Audio WHERE Artist = @p0", artist))
    End Function

    ' A Playlist row as the scheduler writes it; returns its ID.
    Private Shared Function AddPlaylistRow(ByVal playtime As Date, ByVal position As Integer, ByVal audio As Integer, ByVal path As String, ByVal artist As String, Optional ByVal type As String = "Audio", Optional ByVal duration As Decimal = 1) As Integer
        ' @p6 and @p7 appear out of order in the VALUES list, but they still bind by argument
        ' position: type is the 7th value and duration the 8th.
        Sql("INSERT INTO Playlist (Playtime, Type, AudioPath, Artist, title, duration, PlayStartTime, Intro, NextMarker, AudioID, Completed, Category, PlayTimeDisplay, PositionInHour) " &
            "VALUES (@p0, @p6, @p1, @p2, 'Test Title', @p7, 0, 0, 0, @p3, '', 'Music', @p4, @p5)", playtime, path, artist, audio, playtime.ToString("HH:mm:ss"), position, type, duration)
        ' Looked up by artist and position, so rows that share one artist must have different
        ' positions.
        Return CInt(Sql("SELECT ID FROM Playlist WHERE Artist = @p0 AND PositionInHour = @p1", artist, position))
    End Function

    ''' <summary>
    ''' A fixed hour away from the clock's hour, used by tests that never enter automation.
    ''' </summary>
    Private Shared ReadOnly TestHour As New Date(2032, 5, 6, 14, 0, 0)

    ' The current hour, for a test that enters automation on it: the program refuses automation, with
    ' a message box, once that hour is no longer the clock's. Near its end the test waits for the next.
    Private Shared Function CurrentHour() As Date
        ' For example, at 14:58:45 the next hour is 75 seconds away, which is under 90. The method
        ' sleeps 76 seconds and returns 15:00; at 14:30 it returns 14:00 at once.
        Dim clock As Date = Now
        Dim nextHour As Date = clock.Date.AddHours(clock.Hour + 1)
        If nextHour - clock < TimeSpan.FromSeconds(90) Then Threading.Thread.Sleep(nextHour - clock + TimeSpan.FromSeconds(1))
        Return Now.Date.AddHours(Now.Hour)
    End Function

    <Fact>
    Public Sub SequencingPlaysThePlaylistInTurnAndLogsEachItem()
        Dim token As String = Guid.NewGuid().ToString("N")
        ' Three-second files with a matching Duration of 3, so the first item ends and the next
        ' loads within WaitFor's 10 seconds.
        Dim waves As String() = {SilentWave(3), SilentWave(3)}
        Dim ids As Integer() = {AddAudio(waves(0), "Seq A " & token, "Music", 3), AddAudio(waves(1), "Seq B " & token, "Music", 3)}
        ' Positions 1 and 2 of TestHour, one second apart.
        Dim rows As Integer() = {AddPlaylistRow(TestHour, 1, ids(0), waves(0), "Seq A " & token), AddPlaylistRow(TestHour.AddSeconds(1), 2, ids(1), waves(1), "Seq B " & token)}
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Click(Part(main, "But_OnAir"))
                            Dim deck As Object = Deck1Sequencing(main, TestHour)
                            ' PLAY took the first row onto the deck, leaving only the second row
                            ' in the grid.
                            Assert.Equal(ids(0), deck.playerinfo(0).AudioID)
                            Assert.Equal(1, Grid(main).Rows.Count)

                            ' At the first item's end the deck asks for the next one.
                            Assert.True(WaitFor(Function() Grid(main).Rows.Count = 0), "next item")
                            Assert.Equal(ids(1), deck.playerinfo(0).AudioID)
                            Assert.True(WaitFor(Function() deck.playingstate = "Empty"), "end")
                            ' The check is polled because the Completed write may come after the
                            ' deck empties.
                            Assert.True(WaitFor(Function() CInt(Sql("SELECT COUNT(*) FROM Playlist WHERE Completed = 'Played' AND (ID = @p0 OR ID = @p1)", rows(0), rows(1))) = 2), "completed")
                        End Sub)
            For Each id As Integer In ids
                ' Read after the body's thread has finished: each song has a 'Played DECK 1' audit
                ' row and a TotalPlays of 1.
                Assert.Equal("Played DECK 1", CStr(Sql("SELECT EventType FROM AuditTransactions WHERE AudioID = @p0", id)))
                Assert.Equal(1, CInt(Sql("SELECT TotalPlays FROM Audio WHERE ID = @p0", id)))
            Next
        Finally
            ' Runs whether or not the body failed: audit rows first, then playlist rows, then the
            ' Audio rows they refer to, then the files.
            For i As Integer = 0 To 1
                Sql("DELETE FROM AuditTransactions WHERE AudioID = @p0", ids(i))
                Sql("DELETE FROM Playlist WHERE ID = @p0", rows(i))
                Sql("DELETE FROM Audio WHERE ID = @p0", ids(i))
                File.Delete(waves(i))
            Next
        End Try
    End Sub
    <Fact>
    Public Sub AnEvent013InThePlaylistRunsItsExternalCommandBeforeTheNextItemPlays()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim output As String = IO.Path.Combine(IO.Path.GetTempPath(), "zv" & token & ".txt")
        Dim command As String = Script(output)
        ' Twenty seconds long, so the song is still loaded when the assertions run.
        Dim wave As String = SilentWave(20)
        Dim id As Integer = AddAudio(wave, "Event Song " & token, "Music", 20)
        ' Both rows share TestHour's playtime and are ordered by position. The event row comes
        ' first, with audio ID 0 and the script path inside its text; the song comes second.
        Dim rows As Integer() = {AddPlaylistRow(TestHour, 1, 0, "013[0]{FILE:" & command & "}", "Run " & token, "Event"), AddPlaylistRow(TestHour, 2, id, wave, "Event Song " & token)}
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Part(main, "PlaylistControl1").FillPlaylistHour(TestHour, 0)
                            Dim deck As Object = Part(main, "Player1")
                            ' There is no SeqButton press here: PLAY alone deals with the event
                            ' row and loads the song after it.
                            CType(Part(deck, "PlayButton"), Button).PerformClick()

                            ' Right after PLAY the song is on the deck and the grid is empty, so
                            ' the event row was taken out ahead of the song.
                            Assert.Equal(id, deck.playerinfo(0).AudioID)
                            Assert.Equal(0, Grid(main).Rows.Count)
                            Assert.True(WaitFor(Function() File.Exists(output)))
                            ' The event row itself is also marked Played once its command has run.
                            Assert.True(WaitFor(Function() CStr(Sql("SELECT Completed FROM Playlist WHERE ID = @p0", rows(0))) = "Played"))
                            ' Stops the song before the thread's cleanup disposes the form.
                            deck.stopall()
                        End Sub)
        Finally
            Sql("DELETE FROM AuditTransactions WHERE AudioID = @p0", id)
            Sql("DELETE FROM Playlist WHERE ID = @p0 OR ID = @p1", rows(0), rows(1))
            Sql("DELETE FROM Audio WHERE ID = @p0", id)
            For Each f As String In {output, command, wave}
                File.Delete(f)
            Next
        End Try
    End Sub

    ' audiopath.ini beside the program, saved with a line end as editors do, points the decks at the
    ' library's new folder.
    <Fact>
    Public Sub TheAudiopathFileLetsDeck1PlayFromTheLibrarysNewFolder()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim wave As String = SilentWave()
        ' The stored path names a folder that does not exist, so the deck can find the file only
        ' through the mapping written below.
        Dim stored As String = "/zvlibrary" & token & "/" & IO.Path.GetFileName(wave)
        Dim id As Integer = AddAudio(stored, "Moved " & token, "Music")
        Dim row As Integer = AddPlaylistRow(TestHour, 1, id, stored, "Moved " & token)
        ' Written beside the program's assembly, found through Asm.Location.
        Dim ini As String = IO.Path.Combine(IO.Path.GetDirectoryName(Asm.Location), "audiopath.ini")
        ' One line: the stored folder prefix, a '|', then the folder the wave is really in.
        File.WriteAllText(ini, "/zvlibrary" & token & "|" & IO.Path.GetDirectoryName(wave) & vbCrLf)
        Try
            OnOwnThread(Sub()
                            Dim deck As Object = Deck1Sequencing(Started(), TestHour)
                            Assert.Equal(id, deck.playerinfo(0).AudioID)
                            deck.stopall()
                        End Sub)
        Finally
            ' Deleted first, so a leftover file cannot redirect the decks of later tests.
            File.Delete(ini)
            Sql("DELETE FROM AuditTransactions WHERE AudioID = @p0", id)
            Sql("DELETE FROM Playlist WHERE ID = @p0", row)
            Sql("DELETE FROM Audio WHERE ID = @p0", id)
            File.Delete(wave)
        End Try
    End Sub

    ' The player stays running, as the real one does; a second press finds it and starts no other.
    <Fact>
    Public Sub AnEventButton010StartsTheStreamingPlayerWithTheStreamOnce()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim output As String = IO.Path.Combine(IO.Path.GetTempPath(), "zv" & token & ".txt")
        ' A fresh temp folder holding a shell script that carries the player's file name.
        Dim player As String = IO.Path.Combine(Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "zv" & token)).FullName, "StreamingPlayer.exe")
        ' Appends each launch's arguments as a new line, then sleeps 60 seconds so the process is
        ' still running at the second press.
        File.WriteAllText(player, "#!/bin/sh" & vbLf & "echo ""$@"" >> " & output & vbLf & "sleep 60" & vbLf)
        Process.Start("chmod", "+x " & player).WaitForExit()
        ' Saved so the Finally can put the setting back.
        Dim saved As String = CStr(Setting("PathToStreamingPlayer"))
        ' The event's description carries the stream URL between braces, and the token in AltText
        ' makes the row findable.
        Sql("INSERT INTO EventsUserDef (description, AltText, AltText2) VALUES ('010{http://127.0.0.1:8000/live}', @p0, '')", token)
        Dim eventid As Integer = CInt(Sql("SELECT id FROM EventsUserDef WHERE AltText = @p0", token))
        Dim page As Integer = 1000 + New Random().Next(100000)
        ' The AudioID ties the button to the event row: for event id 42 it is -1000042. Both
        ' colours are stored as ARGB text.
        Sql("INSERT INTO ButtonBoxDetails (MemberOfPage, PositionOnPage, AudioID, ButtonText, IsAnotherPage, BackColour, ForeColour) VALUES (@p0, 1, @p1, 'Live stream', 0, @p2, @p2)", page, -1000000 - eventid, Color.Gray.ToArgb.ToString)
        Try
            SetSetting("PathToStreamingPlayer", player)
            OnOwnThread(Sub()
                            Dim box As Object = Part(Started(), "ButtonBox1")
                            box.loadbuttons(page)
                            ' loadbuttons fills ButtonPanel with one control per button, and this
                            ' page has only the one.
                            Dim button As Control = Part(box, "ButtonPanel").Controls(0)
                            Click(button.Controls("Button1"))
                            Assert.True(WaitFor(Function() File.Exists(output) AndAlso File.ReadAllText(output) <> ""))
                            ' The second press comes well inside the script's 60 seconds of
                            ' running.
                            Click(button.Controls("Button1"))
                            ' A pumped two-second pause that gives any second launch time to
                            ' write.
                            WaitFor(Function() False, 2)
                        End Sub)
            ' Read after the thread has ended. A single URL= line means one launch, because a
            ' second launch would have appended a second line.
            Assert.Equal("URL=http://127.0.0.1:8000/live", File.ReadAllText(output).Trim())
        Finally
            ' pkill -f matches the whole command line, so it ends the script still sleeping at
            ' this path.
            Process.Start("pkill", "-f " & player).WaitForExit()
            SetSetting("PathToStreamingPlayer", saved)
            Sql("DELETE FROM ButtonBoxDetails WHERE MemberOfPage = @p0", page)
            Sql("DELETE FROM EventsUserDef WHERE id = @p0", eventid)
            File.Delete(output)
            Directory.Delete(IO.Path.GetDirectoryName(player), True)
        End Try
    End Sub

    ' In live assist a 004 ends sequencing: the item after it waits at the top, even right after another event.
    <Fact>
    Public Sub AnEvent004AfterAnotherEventStopsTheSequenceBeforeTheNextItem()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim wave As String = SilentWave()
        Dim id As Integer = AddAudio(wave, "Next " & token, "Music")
        ' Two event rows, 012 and then 004, ahead of the song. Only the song has audio.
        Dim rows As Integer() = {AddPlaylistRow(TestHour, 1, 0, "012 fade out the web player", "Fade " & token, "Event"),
            AddPlaylistRow(TestHour, 2, 0, "004 stop", "Stop " & token, "Event"), AddPlaylistRow(TestHour, 3, id, wave, "Next " & token)}
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Dim deck As Object = Deck1Sequencing(main, TestHour)
                            ' After PLAY with sequence on, both events were handled and removed,
                            ' leaving only the song waiting at the top.
                            Assert.Equal({"Next " & token}, Grid(main).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Artist").Value)))
                            ' False here means the 004 turned sequencing off.
                            Assert.False(CBool(deck.SequenceState))
                            Assert.NotEqual("Playing", CStr(deck.playingstate))
                        End Sub)
        Finally
            For Each row As Integer In rows
                Sql("DELETE FROM Playlist WHERE ID = @p0", row)
            Next
            Sql("DELETE FROM Audio WHERE ID = @p0", id)
            File.Delete(wave)
        End Try
    End Sub

    <Fact>
    Public Sub AutomationIsRefusedWhileDeck1IsNotPlaying()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim wave As String = SilentWave()
        Dim id As Integer = AddAudio(wave, "Live " & token, "Music")
        ' Timed now, in the clock's own hour.
        Dim row As Integer = AddPlaylistRow(Now, 1, id, wave, "Live " & token)
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            ' Deck 1 is never started, so automation is requested while it is not
                            ' playing.
                            Part(main, "PlaylistControl1").FillPlaylistHour(Now, 0)
                            ' Started before the click, because the refusal's message box is modal
                            ' and blocks PerformClick until it is answered.
                            Dim answered As Func(Of Integer) = AnswerMessageBoxes()
                            Dim mode As Button = Part(Part(main, "PushButtonControl1"), "But_Auto")
                            mode.PerformClick()

                            Assert.Equal(1, answered())
                            Assert.False(CBool(Part(main, "AutoMode")))
                            Assert.Equal("LIVE ASSIST", mode.Text)
                        End Sub)
        Finally
            Sql("DELETE FROM Playlist WHERE ID = @p0", row)
            Sql("DELETE FROM Audio WHERE ID = @p0", id)
            File.Delete(wave)
        End Try
    End Sub

    <Fact>
    Public Sub InAutomationTheAdvertClusterDueThisMinuteGoesInAtTheTop()
        Dim token As String = Guid.NewGuid().ToString("N")
        ' Two 20-second songs keep the deck playing while the cluster is checked; the advert is
        ' one second long.
        Dim waves As String() = {SilentWave(20), SilentWave(20), SilentWave()}
        Dim ids As Integer() = {AddAudio(waves(0), "Auto A " & token, "Music", 20), AddAudio(waves(1), "Auto B " & token, "Music", 20), AddAudio(waves(2), "Advert " & token, "Adverts")}
        ' Taken before the rows are added, so their playtime is the current hour.
        Dim hour As Date = CurrentHour()
        Dim rows As Integer() = {AddPlaylistRow(hour, 1, ids(0), waves(0), "Auto A " & token), AddPlaylistRow(hour.AddSeconds(20), 2, ids(1), waves(1), "Auto B " & token)}
        Dim cluster As Integer = 0
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Dim deck As Object = Deck1Sequencing(main, hour)
                            CType(Part(Part(main, "PushButtonControl1"), "But_Auto"), Button).PerformClick()
                            ' Automation is accepted because deck 1 is playing the first song.
                            Assert.True(CBool(Part(main, "AutoMode")))

                            ' A cluster is set for this minute, and the clock reaches the minute.
                            Dim minute As String = Now.ToString("HH:mm")
                            ' A cluster time for this very minute on all seven days, holding the
                            ' advert at priority 1.
                            Sql("INSERT INTO AdvertClusterTimes (ClusterTime, Monday, Tuesday, Wednesday, Thursday, Friday, Saturday, Sunday) VALUES (@p0, 1, 1, 1, 1, 1, 1, 1)", minute)
                            cluster = CInt(Sql("SELECT ID FROM AdvertClusterTimes WHERE ClusterTime = @p0", minute))
                            Sql("INSERT INTO AdvertClusters (ClusterTimeID, ClusterPriority, AdvertID) VALUES (@p0, 1, @p1)", cluster, ids(2))
                            ' Writing the clock label directly is what makes the program act on
                            ' that minute.
                            CType(Part(main, "TimeLbl"), Label).Text = minute & ":00"
                            ' The advert now sits ahead of song B, which had been the top row.
                            Assert.Equal({ids(2), ids(1)}, Grid(main).Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("AudioID").Value)).Take(2))
                            deck.stopall()
                        End Sub)
        Finally
            Sql("DELETE FROM AdvertClusters WHERE ClusterTimeID = @p0", cluster)
            Sql("DELETE FROM AdvertClusterTimes WHERE ID = @p0", cluster)
            For i As Integer = 0 To 2
                Sql("DELETE FROM AuditTransactions WHERE AudioID = @p0", ids(i))
                Sql("DELETE FROM Audio WHERE ID = @p0", ids(i))
                File.Delete(waves(i))
            Next
            Sql("DELETE FROM Playlist WHERE ID = @p0 OR ID = @p1", rows(0), rows(1))
        End Try
    End Sub

    <Fact>
    Public Sub ShuffleFillsThePlaylistFromTheChosenGenre()
        Dim token As String = Guid.NewGuid().ToString("N")
        ' A genre named by the token. Its ID goes into the shuffle setting below.
        Sql("INSERT INTO Genres (Genre) VALUES (@p0)", token)
        Dim genre As Integer = CInt(Sql("SELECT ID FROM Genres WHERE Genre = @p0", token))
        Dim ids As New List(Of Integer)
        For i As Integer = 1 To 3
            ' The paths need not exist, because these rows only have to be picked into the grid.
            ids.Add(AddAudio("/tmp/shuffle" & i & token & ".wav", "Shuffle " & i & " " & token, "Music"))
            Sql("UPDATE Audio SET Genre = @p0 WHERE ID = @p1", token, ids.Last())
        Next
        Try
            SetSetting("ShuffleEnabled", True)
            ' The genre ID followed by a bar, for example "57|".
            SetSetting("ShuffleMusicGenres", genre & "|")
            ' All three settings are set before Started, so the form starts with these values.
            SetSetting("ShuffleProdAfterMusic", 1000)
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            CType(Part(Part(main, "PushButtonControl1"), "But_Auto"), Button).PerformClick()
                            Dim loaded = Function() Grid(main).Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("AudioID").Value)).ToList()
                            ' Shuffle fills the empty grid, and three rows are expected: one per
                            ' Audio row of the genre.
                            Assert.True(WaitFor(Function() loaded().Count = 3))
                            ' Both sides are sorted, because the shuffle order is not fixed.
                            Assert.Equal(ids.OrderBy(Function(i) i), loaded().OrderBy(Function(i) i))
                        End Sub)
        Finally
            SetSetting("ShuffleEnabled", False)
            SetSetting("ShuffleMusicGenres", "")
            SetSetting("ShuffleProdAfterMusic", 3)
            SetSetting("Autoloadplaylist", True)
            For Each id As Integer In ids
                Sql("DELETE FROM Audio WHERE ID = @p0", id)
            Next
            Sql("DELETE FROM Genres WHERE ID = @p0", genre)
        End Try
    End Sub

    <Fact>
    Public Sub AVoiceTrackRecordedBetweenTwoItemsIsSavedAndPutBetweenThem()
        Dim token As String = Guid.NewGuid().ToString("N")
        ' Twenty-second songs, so they stay loadable through the four recording steps.
        Dim waves As String() = {SilentWave(20), SilentWave(20)}
        Dim ids As Integer() = {AddAudio(waves(0), "VT A " & token, "Music", 20), AddAudio(waves(1), "VT B " & token, "Music", 20)}
        Dim rows As Integer() = {AddPlaylistRow(TestHour, 1, ids(0), waves(0), "VT A " & token), AddPlaylistRow(TestHour.AddSeconds(20), 2, ids(1), waves(1), "VT B " & token)}
        ' The voice-track folder is kept in the EXTERNALUPDATE table, and its value is saved to be
        ' put back.
        Dim folder As String = CStr(Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'VTFolder'"))
        ' The temp path without its trailing slash, so the recording lands in the temp folder.
        Sql("UPDATE EXTERNALUPDATE SET Value = @p0 WHERE Variable = 'VTFolder'", IO.Path.GetTempPath().TrimEnd("/"c))
        Dim path As String = Nothing
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Dim playlist As Object = Part(main, "PlaylistControl1")
                            playlist.FillPlaylistHour(TestHour, 0)
                            ' The voice-track command acts on the selected row, here the first
                            ' song.
                            Grid(main).Rows(0).Selected = True
                            CType(Part(playlist, "ToolStripMenuItem2"), ToolStripMenuItem).PerformClick()

                            ' Play the end of track 1, talk, start track 2, stop.
                            Dim vt As Form = DefaultForm("VoiceTrack")
                            Dim nextaction As Button = Part(vt, "NextAction")
                            ' Four presses, each followed by a pumped 300 ms pause, so the form's
                            ' timers run between the steps.
                            For i As Integer = 1 To 4
                                nextaction.PerformClick()
                                Dim until As Date = Now.AddMilliseconds(300)
                                WaitFor(Function() Now > until)
                            Next
                            ' VTPath is a public field holding the recording's file path. It is
                            ' kept for the checks and the cleanup after the thread ends.
                            path = vt.GetType().GetField("VTPath").GetValue(vt)
                            Dim artists = Grid(main).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Artist").Value)).ToList()
                            Assert.Equal({"VT A " & token, "VT Link", "VT B " & token}, artists)
                            ' Song A's next marker is now set to a value above 0.
                            Assert.True(CDbl(Grid(main).Rows(0).Cells("Nextmarker").Value) > 0)
                        End Sub)
            ' Read after the thread ends: the recording was saved as an Audio row under its own
            ' path.
            Dim vtid As Integer = CInt(Sql("SELECT ID FROM Audio WHERE AudioPath = @p0", path))
            Assert.Equal("VoiceTrack", CStr(Sql("SELECT Category FROM Audio WHERE ID = @p0", vtid)))
        Finally
            Sql("UPDATE EXTERNALUPDATE SET Value = @p0 WHERE Variable = 'VTFolder'", folder)
            If path IsNot Nothing Then Sql("DELETE FROM Audio WHERE AudioPath = @p0", path)
            For i As Integer = 0 To 1
                Sql("DELETE FROM Playlist WHERE ID = @p0", rows(i))
                Sql("DELETE FROM Audio WHERE ID = @p0", ids(i))
                File.Delete(waves(i))
            Next
        End Try
    End Sub
    <Fact>
    Public Sub InAutomationTheBacktimeMarkerFadesIntoTheBlockThatEndsAtTheExactTime()
        Dim token As String = Guid.NewGuid().ToString("N")
        ' A and X last 30 seconds each, and B lasts 20.
        Dim waves As String() = {SilentWave(30), SilentWave(30), SilentWave(20)}
        Dim ids As Integer() = {AddAudio(waves(0), "BT A " & token, "Music", 30), AddAudio(waves(1), "BT X " & token, "Music", 30), AddAudio(waves(2), "BT B " & token, "Music", 20)}
        Dim hour As Date = CurrentHour()
        ' The exact time is 35 seconds ahead and B lasts 20, so B must start 15 seconds from now.
        Dim exact As Date = Now.AddSeconds(35)
        ' Positions 1 to 5: A, X, the marker, B, then the exact-time event whose text carries the
        ' time.
        Dim rows As Integer() = {AddPlaylistRow(hour, 1, ids(0), waves(0), "BT A " & token, "Audio", 30), AddPlaylistRow(hour, 2, ids(1), waves(1), "BT X " & token, "Audio", 30),
            AddPlaylistRow(hour, 3, 0, "BACKTIME MARKER", "Backtime " & token, "Event", 0), AddPlaylistRow(hour, 4, ids(2), waves(2), "BT B " & token, "Audio", 20),
            AddPlaylistRow(hour, 5, 0, "EXACT TIME " & exact.ToString("HH:mm:ss"), "Exact " & token, "Event", 0)}
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Dim deck As Object = Deck1Sequencing(main, hour)
                            CType(Part(Part(main, "PushButtonControl1"), "But_Auto"), Button).PerformClick()

                            ' The five-minute mark: the marker is timed so that B ends at the exact time.
                            CType(Part(main, "TimeLbl"), Label).Text = Now.ToString("HH:") & "05:00"
                            ' For example, at 10:20:00 the exact time is 10:20:35, and the
                            ' marker's time is 10:20:15, the exact time minus B's 20 seconds.
                            Assert.Equal(exact.AddSeconds(-20).ToString("HH:mm:ss"), Part(main, "CurrentBacktimeInfo").NextBTMTime)

                            ' The marker's time falls while A is still playing, so the deck moves
                            ' on to B within the 30 seconds allowed.
                            Assert.True(WaitFor(Function() deck.playerinfo.Count > 0 AndAlso deck.playerinfo(0).AudioID = ids(2), 30))
                            ' X and the marker have left the grid, leaving only the exact-time
                            ' row.
                            Assert.Equal({"Exact " & token}, Grid(main).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Artist").Value)))
                        End Sub)
        Finally
            For i As Integer = 0 To 4
                Sql("DELETE FROM Playlist WHERE ID = @p0", rows(i))
            Next
            For i As Integer = 0 To 2
                Sql("DELETE FROM AuditTransactions WHERE AudioID = @p0", ids(i))
                Sql("DELETE FROM Audio WHERE ID = @p0", ids(i))
                File.Delete(waves(i))
            Next
        End Try
    End Sub

    ' The marker is deleted once its fade time is set; when that time comes, nothing is taken out.
    <Fact>
    Public Sub InAutomationAFadeTimeWhoseMarkerWasDeletedKeepsThePlaylist()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim wave As String = SilentWave(20)
        Dim id As Integer = AddAudio(wave, "Keep " & token, "Music", 20)
        Dim hour As Date = CurrentHour()
        ' All rows reuse one Audio row and one artist, and their different positions keep
        ' AddPlaylistRow's lookups apart. The exact time of the last row is replaced in the grid
        ' below.
        Dim rows As Integer() = {AddPlaylistRow(hour, 1, id, wave, "Keep " & token, "Audio", 20), AddPlaylistRow(hour, 2, id, wave, "Keep " & token, "Audio", 20),
            AddPlaylistRow(hour, 3, 0, "BACKTIME MARKER", "Backtime " & token, "Event", 0), AddPlaylistRow(hour, 4, id, wave, "Keep " & token, "Audio", 20),
            AddPlaylistRow(hour, 5, 0, "EXACT TIME 00:00:00", "Exact " & token, "Event", 0)}
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Deck1Sequencing(main, hour)
                            CType(Part(Part(main, "PushButtonControl1"), "But_Auto"), Button).PerformClick()

                            ' The fade is set for three seconds from now, then the marker is deleted.
                            Grid(main).Rows(3).Cells("Audiopath").Value = "EXACT TIME " & Now.AddSeconds(23).ToString("HH:mm:ss")
                            CType(Part(main, "TimeLbl"), Label).Text = Now.ToString("HH:") & "05:00"
                            ' Rows(1) is the marker.
                            Grid(main).Rows.RemoveAt(1)
                            ' A pumped four-second pause, which runs past the three-second fade
                            ' time.
                            WaitFor(Function() False, 4)
                            ' All three remaining rows are still there.
                            Assert.Equal(3, Grid(main).Rows.Count)
                        End Sub)
        Finally
            For Each row As Integer In rows
                Sql("DELETE FROM Playlist WHERE ID = @p0", row)
            Next
            Sql("DELETE FROM AuditTransactions WHERE AudioID = @p0", id)
            Sql("DELETE FROM Audio WHERE ID = @p0", id)
            File.Delete(wave)
        End Try
    End Sub

    ' The editor takes the selected row and the three after it; the fifth row keeps its marker.
    <Fact>
    Public Sub EditSegueWritesTheMarkersBackToThePlaylist()
        Dim token As String = Guid.NewGuid().ToString("N")
        Dim waves As String() = {SilentWave(20), SilentWave(20)}
        Dim ids As Integer() = {AddAudio(waves(0), "Segue A " & token, "Music", 20), AddAudio(waves(1), "Segue B " & token, "Music", 20)}
        ' Five rows 20 seconds apart at positions 1 to 5, alternating songs A and B through i Mod
        ' 2.
        Dim rows As Integer() = Enumerable.Range(0, 5).Select(Function(i) AddPlaylistRow(TestHour.AddSeconds(20 * i), i + 1, ids(i Mod 2), waves(i Mod 2), "Segue " & token, "Audio", 20)).ToArray()
        ' Only the fifth row gets a marker, of 18 seconds.
        Sql("UPDATE Playlist SET NextMarker = 18 WHERE ID = @p0", rows(4))
        Try
            OnOwnThread(Sub()
                            Dim main As Object = Started()
                            Dim playlist As Object = Part(main, "PlaylistControl1")
                            playlist.FillPlaylistHour(TestHour, 0)
                            Grid(main).Rows(0).Selected = True
                            ' ToolStripMenuItem1 opens the segue editor on the selected first row.
                            CType(Part(playlist, "ToolStripMenuItem1"), ToolStripMenuItem).PerformClick()

                            ' The segue editor opens on the item and its next; closing it saves.
                            Dim editor As Form = DefaultForm("EditWindow")
                            ' The editor's marker array is read by reflection and changed in
                            ' place, so the Close below saves the change.
                            Dim markers As Double() = editor.GetType().GetField("nextmarkers").GetValue(editor)
                            ' Entry 1 belongs to the first row and is in thousandths of a second:
                            ' 18500 comes back into the grid as 18.5.
                            markers(1) = 18500
                            ' Four blocks: the selected row and the three after it.
                            Assert.Equal(4, CInt(editor.GetType().GetField("numberofblocks").GetValue(editor)))
                            editor.Close()
                            ' The new marker shows in the grid as minutes:seconds with hundredths,
                            ' "00:18.50".
                            Assert.Equal(18.5, CDbl(Grid(main).Rows(0).Cells("Nextmarker").Value))
                            Assert.Equal("00:18.50", Grid(main).Rows(0).Cells("DurationDisplay").Value)
                            ' The fifth row lies outside the editor's blocks and keeps its
                            ' 18-second marker, shown as "00:18.00".
                            Assert.Equal("00:18.00", Grid(main).Rows(4).Cells("DurationDisplay").Value)
                        End Sub)
        Finally
            For Each row As Integer In rows
                Sql("DELETE FROM Playlist WHERE ID = @p0", row)
            Next
            For i As Integer = 0 To 1
                Sql("DELETE FROM Audio WHERE ID = @p0", ids(i))
                File.Delete(waves(i))
            Next
        End Try
    End Sub
End Class
