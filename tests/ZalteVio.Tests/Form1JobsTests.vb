Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports ZalteVio
Imports Xunit


' ZalteVio started as My.Application starts it: the default Form1 run by a message loop on a UI thread,
' the free-licence dialog of the first start filled and confirmed as a user does. Around it: the SQL
' Server stand-in at the settings' address, the TCPServer on 12346, and UDP sockets on this machine for
' the clock (ClockPort) and the GPI listener (GPIUDPAddress:9812).
Public Class RunningZalteVio
    Implements IDisposable

    ''' <summary>
    ''' Every reflection lookup of the program's internal types, such as My.MySettings and
    ''' My.MyProject, goes through the assembly that holds Form1.
    ''' </summary>
    Public Shared ReadOnly Asm As Assembly = GetType(Form1).Assembly
    ''' <summary>
    ''' NonPublic is included so that Friend designer members and private fields are found too.
    ''' </summary>
    Public Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    Public Main As Form
    Public Server As TCPServer.TCPServer
    ''' <summary>
    ''' Written by the server's IP_Arrived handler on the UI thread. Tests read it through Wait,
    ''' which runs its condition on that same thread.
    ''' </summary>
    Public ServerHeard As New List(Of String)
    ''' <summary>
    ''' Field initializers run before the constructor body, so these sockets are bound before Form1
    ''' starts and its first datagrams are not lost.
    ''' </summary>
    Public Clock As New UdpClient(New IPEndPoint(IPAddress.Loopback, CInt(Setting("ClockPort"))))
    Public Gpi As New UdpClient(New IPEndPoint(IPAddress.Loopback, 9812))
    ''' <summary>
    ''' The unique name lets several runs share the temp folder. ProgMarker is the file that the
    ''' program-button script creates.
    ''' </summary>
    Public Wave As String = Path.Combine(Path.GetTempPath(), "zv" & Guid.NewGuid().ToString("N") & ".wav")
    Public ProgMarker As String = Wave & ".started"
    Public AudioID As Integer
    Private ReadOnly uiThread As Thread

    Public Sub New()
        Directory.CreateDirectory("c:/playout/systemlog") ' as the README's start command makes it
        ' 30 seconds of silent 8 kHz mono PCM, so a deck can load and time it.
        Using w As New BinaryWriter(File.Create(Wave))
            ' The RIFF size counts everything after the size field: the 36 bytes of "WAVE", the
            ' 24-byte fmt chunk and the data header, plus the 480000 data bytes.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + 480000)
            ' The fmt chunk is 16 bytes long; format 1 is PCM, followed by a channel count of 1.
            w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt ")) : w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1))
            ' Sample rate 8000. Byte rate 16000 is 8000 samples times 2 bytes. Block align is 2,
            ' and 16 is the bits per sample.
            w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            ' VB array bounds are inclusive, so New Byte(479999) holds 480000 zero bytes. That is
            ' 30 s at 16000 bytes per second.
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(480000) : w.Write(New Byte(479999) {})
        End Using
        ' As the scheduler keeps an item: valid now, every hour allowed.
        Sql("INSERT INTO Audio (AudioPath, Artist, Title, Duration, PlayStartTime, Intro, Next, Category, Genre, DisplayTime, ReplayGain, AutoStop, TotalPlays, DisabledInAuto, DateValidFrom, DateValidTo, Dayparting) " &
            "VALUES (@p0, 'Jobs Artist', 'Jobs Title', 30, 0, 0, 28, 'Music', 'Pop', '00:00:30', 0, 0, 0, 0, @p1, @p2, @p3)", Wave, New Date(2000, 1, 1), New Date(2099, 1, 1), New String("1"c, 168))
        ' AudioID is the row that the deck, playlist and history checks compare against, and
        ' Dispose deletes it.
        AudioID = CInt(Sql("SELECT ID FROM Audio WHERE AudioPath LIKE @p0", Wave))
        Dim script As String = Wave & ".sh"
        ' Lines end in vbLf so the shell reads the #! line without a carriage return.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & ProgMarker & "'" & vbLf)
        ' WaitForExit makes sure the execute bit is set before Form1 starts and can run the
        ' script.
        Process.Start("chmod", "+x " & script).WaitForExit()
        ' These settings are written before Form1 is created, so its start-up reads them.
        ' LicenseName starts empty, and the first test expects the dialog's values in it
        ' afterwards.
        SetSetting("widescreen", True) ' the layout with the program buttons
        SetSetting("Prog1Enabled", True)
        SetSetting("Prog1Path", script)
        SetSetting("LicenseName", "")

        ' Set from Form1.Shown. The constructor blocks on it, so every test starts with the main
        ' window already shown.
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  Dim host As New Form
                                  ' The server is created on the UI thread inside a host form, so
                                  ' its events arrive on that thread.
                                  Server = New TCPServer.TCPServer
                                  host.Controls.Add(Server)
                                  AddHandler Server.IP_Arrived, Sub(data, gid, user) ServerHeard.Add(data)
                                  host.Show()
                                  Server.Start_IP(12346)
                                  ' Fetched on the thread that will run Form1. Default instances
                                  ' are per thread, so this is the dialog the program's start-up
                                  ' shows.
                                  Dim dialog As Form = DefaultForm("LicenseFree")
                                  AddHandler dialog.VisibleChanged, Sub(s, e)
                                                                        ' BeginInvoke posts Register to run after
                                                                        ' VisibleChanged returns, so the text is filled and
                                                                        ' OK pressed once the dialog is fully up, not during
                                                                        ' its show.
                                                                        If dialog.Visible Then dialog.BeginInvoke(New Action(Sub() Register(dialog)))
                                                                    End Sub
                                  Main = DefaultForm("Form1")
                                  AddHandler Main.Shown, Sub(s, e) ready.Set()
                                  ' Under Mono, Application.ExitThread on a thread with no loop of its own (a licence
                                  ' cancel in another test) ends this first UI thread's loop: the program runs on.
                                  Do
                                      ' Application.Run returns whenever this thread's loop ends.
                                      ' Repeating it on the same Form1 means the loop stops for
                                      ' good only once Form1 is disposed.
                                      Application.Run(Main)
                                  Loop Until Main.IsDisposed
                              End Sub)
        ' Windows Forms drag and drop needs a single-threaded apartment, and the drag tests call
        ' the drop handlers on this thread.
        uiThread.SetApartmentState(ApartmentState.STA)
        ' A background thread cannot keep the test process alive if Form1 never closes.
        uiThread.IsBackground = True
        uiThread.Start()
        ' Waits up to 60000 ms for the Shown signal.
        If Not ready.WaitOne(60000) Then Throw New TimeoutException("Form1 did not start")
        ' Current is set only after Form1 is shown. Until then Paused runs its body directly.
        Current = Me
    End Sub

    ' The started program, for the tests that run a form on a thread of their own.
    Public Shared Current As RunningZalteVio

    ' Mono's drawing (libgdiplus over pango) is not safe from two threads at once: while such a test
    ' runs, the program's UI thread waits.
    Public Shared Sub Paused(ByVal body As Action)
        ' With no program started there is no UI thread to hold.
        If Current Is Nothing Then body() : Return
        ' A handshake: the UI thread signals held and then blocks on done. The body runs only
        ' while that thread is parked inside the callback, and the Finally frees it even if the
        ' body throws.
        Dim held As New ManualResetEvent(False), done As New ManualResetEvent(False)
        Current.Main.BeginInvoke(New Action(Sub()
                                                held.Set()
                                                done.WaitOne()
                                            End Sub))
        held.WaitOne()
        Try
            body()
        Finally
            done.Set()
        End Try
    End Sub

    ' Today's log as the program writes it: under MONO_IOMAP into the folder the start command makes,
    ' without it into one file of that whole name.
    Public Shared Function LogFile() As String
        ' ddMMyyyy puts day, month and year in that order; for example, the 4th of March gives
        ' "log0403" followed by the four-digit year and ".txt".
        Dim name As String = "c:\playout\systemlog\log" & Now.ToString("ddMMyyyy") & ".txt"
        If Environment.GetEnvironmentVariable("MONO_IOMAP") IsNot Nothing Then name = name.Replace("\", "/")
        Return name
    End Function

    ' The user types a name and a station and presses OK.
    Private Shared Sub Register(ByVal dialog As Form)
        ' Name and station are joined by the program as "Test Presenter - Test FM", the value the
        ' first test reads back from LicenseName.
        Part(dialog, "TextBox1").Text = "Test Presenter"
        Part(dialog, "TextBox2").Text = "Test FM"
        Part(dialog, "OK_Button").PerformClick()
    End Sub

    Public Shared Function Setting(ByVal name As String) As Object
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        Return settings.GetProperty(name).GetValue(settings.GetProperty("Default").GetValue(Nothing))
    End Function

    Public Shared Sub SetSetting(ByVal name As String, ByVal value As Object)
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        ' This changes the value in memory only. Dispose calls Save to make the restored values
        ' last.
        settings.GetProperty(name).SetValue(settings.GetProperty("Default").GetValue(Nothing), value)
    End Sub

    ' My.Forms.<name>: the calling thread's default instance, as the program's code reaches it.
    Public Shared Function DefaultForm(ByVal name As String) As Form
        ' My.Forms is a non-public shared property. Its getter creates a default form on first
        ' access, so asking for a form may create it.
        Dim forms As Object = Asm.GetType("ZalteVio.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return forms.GetType().GetProperty(name, Flags).GetValue(forms)
    End Function

    ' A designer field or a private field of a form or control.
    Public Shared Function Part(ByVal owner As Object, ByVal name As String) As Object
        ' A WithEvents designer field compiles to a property in VB, so GetProperty finds it. A
        ' plain field falls through to GetField, and a name that is neither throws
        ' NullReferenceException.
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, Flags).GetValue(owner)
    End Function

    Public Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using con As New SqlConnection(CStr(Setting("PlayoutConnectionString")))
            con.Open()
            Dim com As New SqlCommand(text, con)
            For i As Integer = 0 To values.Length - 1
                com.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return com.ExecuteScalar()
        End Using
    End Function

    ' Runs on the program's UI thread.
    Public Function Ui(Of T)(ByVal work As Func(Of T)) As T
        ' Control.Invoke blocks until the work has run on Main's thread and rethrows its exception
        ' here. Called from that thread itself, it runs the work straight away, which is what lets
        ' Dispose call Deck inside Run.
        Return CType(Main.Invoke(work), T)
    End Function

    Public Sub Run(ByVal work As Action)
        Main.Invoke(work)
    End Sub

    ' A designer field of Form1 (Friend, so not reached late-bound from here).
    Public Function F(ByVal name As String) As Object
        Return Part(Main, name)
    End Function

    Public Sub Wait(ByVal condition As Func(Of Boolean), ByVal what As String)
        ' Polls every 100 ms for up to 15 s. The condition is evaluated on the UI thread so it can
        ' read controls and ServerHeard.
        Dim until As Date = Now.AddSeconds(15)
        Do Until Ui(condition)
            If Now > until Then Throw New TimeoutException(what)
            Thread.Sleep(100)
        Loop
    End Sub

    ' The next datagram on a socket that starts with the text, within 15 seconds.
    Public Shared Function Receive(ByVal socket As UdpClient, ByVal startsWith As String) As String
        ' When no datagram arrives in time, Receive throws SocketException, and that is the only
        ' way out besides a match. Non-matching datagrams are dropped and the timeout starts again
        ' for each one.
        socket.Client.ReceiveTimeout = 15000
        Do
            Dim from As IPEndPoint = Nothing
            Dim text As String = System.Text.Encoding.UTF8.GetString(socket.Receive(from))
            If text.StartsWith(startsWith) Then Return text
        Loop
    End Function

    Public Shared Sub SendUdp(ByVal text As String)
        Using sender As New UdpClient()
            Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(text)
            ' Port 9811 is where the program takes the text commands sent by these tests, such as
            ' START1, STOP1, DUMP4 and INSTANTFILE.
            sender.Send(data, data.Length, "127.0.0.1", 9811)
        End Using
    End Sub

    ' The test item alone on the playlist, as the scheduler or a user puts it there.
    Public Sub QueueItem()
        Run(Sub()
                ' Clearing the grid first makes the test item the first and only row, whatever
                ' earlier tests left there.
                CType(Part(F("PlaylistControl1"), "PlaylistWindow"), DataGridView).Rows.Clear()
                F("PlaylistControl1").LoadAnItemToPlaylist(AudioID, -1, 0)
            End Sub)
    End Sub

    Public Function Deck(ByVal n As Integer) As Object
        ' Casting Main to Object makes players a late-bound member. Decks are numbered 1 to 4, as
        ' Dispose's loop and the tests use them.
        Return Ui(Function() CObj(CObj(Main).players(n)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                For n As Integer = 1 To 4
                    Deck(n).stopall()
                Next
                ' The field is private to Form1, so it is set through reflection, and Close runs
                ' with it already true.
                GetType(Form1).GetField("systemclosing", Flags).SetValue(Main, True)
                Main.Close()
                ' Closing the host form that holds the TCPServer.
                Server.FindForm().Close()
            End Sub)
        ' Waits at most 10 s. Being a background thread, the UI thread cannot hold the process
        ' open if it keeps running.
        uiThread.Join(10000)
        Clock.Close()
        Gpi.Close()
        ' The row is removed only after the decks have stopped and Form1 has closed.
        Sql("DELETE FROM Audio WHERE ID = @p0", AudioID)
        ' File.Delete does nothing for a file that does not exist, as ProgMarker may not if its
        ' test did not run.
        For Each made As String In {Wave, Wave & ".sh", ProgMarker}
            File.Delete(made)
        Next
        ' The licence dialog saved the settings: the layout and program button go back as they were.
        SetSetting("widescreen", False)
        SetSetting("Prog1Enabled", False)
        SetSetting("Prog1Path", "")
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        ' LicenseName is not restored, so the registered name stays in the saved settings for the
        ' next start.
        settings.GetMethod("Save").Invoke(settings.GetProperty("Default").GetValue(Nothing), Nothing)
    End Sub
End Class

' The program is single-instance: one start (with the serial GPI box on its COM port) serves every class
' of this collection, and its UI thread, which makes the process's first control, runs until they end
' (Mono's Windows Forms posts every thread's callbacks to that thread).
<CollectionDefinition("ZalteVio program")>
Public Class ZalteVioProgram
    Implements ICollectionFixture(Of SerialGpiBox)
End Class

''' <summary>
''' xUnit runs the classes of one collection one after another and gives each the same SerialGpiBox
''' fixture, so all of them drive one running program.
''' </summary>
<Collection("ZalteVio program")>
Public Class Form1JobsTests

    Private ReadOnly zv As RunningZalteVio

    Public Sub New(ByVal box As SerialGpiBox)
        ' The fixture owns the started program. Each test class instance takes it from there
        ' instead of starting its own.
        zv = box.Zv
        ' Activate gives Form1 the focus, so the keys that Press sends through the X server reach
        ' it.
        zv.Run(Sub() zv.Main.Activate())
    End Sub

    ' A key pressed on the keyboard while the program's window has the focus (through the X server).
    Private Sub Press(ByVal keys As String)
        ' The handle is read on the UI thread and widened to Long, the window id that xdotool
        ' expects.
        Dim window As Long = zv.Ui(Function() CLng(zv.Main.Handle))
        ' WaitForExit only ensures the key has been sent. The program handles it later on its own
        ' loop, which is why tests then Wait or Receive.
        Process.Start("xdotool", "key --window " & window & " " & keys).WaitForExit()
    End Sub

    ' A left click in the middle of a control, as Windows Forms delivers the mouse to it.
    Private Sub Click(ByVal target As Control)
        zv.Run(Sub()
                   For Each handler As String In {"OnMouseDown", "OnMouseUp"}
                       ' OnMouseDown and OnMouseUp are Protected, so they are invoked by
                       ' reflection. Both get a left-button event at the centre point, for example
                       ' (40, 15) on an 80×30 control.
                       GetType(Control).GetMethod(handler, RunningZalteVio.Flags).Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, target.Width \ 2, target.Height \ 2, 0)})
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFirstStartRegistersTheFreeLicenceAndShowsTheDecks()
        Assert.Equal("Test Presenter - Test FM", CStr(RunningZalteVio.Setting("LicenseName")))
        Assert.Equal("Free version : Test Presenter - Test FM", zv.Ui(Function() CStr(zv.F("Txt_Registeredto").Text)))
        ' Form1's players collection is expected to hold exactly four decks.
        Assert.Equal(4, zv.Ui(Function() CInt(CObj(zv.Main).players.Count)))
        Assert.True(zv.Ui(Function() zv.Main.Visible AndAlso zv.F("PlaylistControl1").Visible AndAlso zv.F("ButtonBox1").Visible AndAlso zv.F("HistoryWindow") IsNot Nothing))
    End Sub

    <Fact>
    Public Sub AUdpStartStartsDeck1AndItsStateGoesOutAsGpi()
        ' A start within the deck's debounce time of the last one (the serial box's test) is ignored.
        zv.Wait(Function() Not zv.Deck(1).Timer_Debounce.Enabled, "deck 1 debounced")
        zv.QueueItem()
        RunningZalteVio.SendUdp("START1")
        zv.Wait(Function() zv.Deck(1).playingstate = "Playing", "deck 1 playing")
        Assert.Equal(zv.AudioID, zv.Ui(Function() CInt(zv.Deck(1).playerinfo(0).AudioID)))
        ' Other GPI datagrams that arrive first, such as deck states from earlier tests, are
        ' skipped until PLAYING1 comes.
        Assert.Equal("PLAYING1", RunningZalteVio.Receive(zv.Gpi, "PLAYING1"))
        RunningZalteVio.SendUdp("STOP1")
        Assert.Equal("STOPPED1", RunningZalteVio.Receive(zv.Gpi, "STOPPED1"))
    End Sub

    <Fact>
    Public Sub F2StartsDeck2()
        zv.QueueItem()
        Press("F2")
        zv.Wait(Function() zv.Deck(2).playingstate = "Playing", "deck 2 playing")
        zv.Run(Sub() zv.Deck(2).stopall())
    End Sub

    <Fact>
    Public Sub F5PutsTheMicLiveOnTheClock()
        ' The state is read before the key is pressed, so the expected clock message is its
        ' opposite.
        Dim was As Boolean = zv.Ui(Function() CBool(CObj(zv.Main).MicLive))
        Press("F5")
        ' Boolean.ToString gives "True" or "False", so a MicLive of False expects "GPI|4|True".
        Assert.Equal("GPI|4|" & (Not was).ToString, RunningZalteVio.Receive(zv.Clock, "GPI|4|"))
    End Sub

    <Fact>
    Public Sub CtrlF11ShowsTheDebugWindow()
        Press("ctrl+F11")
        zv.Wait(Function() RunningZalteVio.DefaultForm("DebugInfo").Visible, "debug window shown")
        ' Hide rather than Close keeps the default instance usable for later tests.
        zv.Run(Sub() RunningZalteVio.DefaultForm("DebugInfo").Hide())
    End Sub

    <Fact>
    Public Sub AFileDraggedFromTheListLoadsOnDeck3()
        Dim deck3 As Control = zv.Deck(3)
        zv.Ui(Function()
                  ' Both the file list's SelectedID and the dragged data carry the item's ID as
                  ' text.
                  zv.F("FileListControl1").SelectedID = zv.AudioID.ToString
                  Dim data As New DataObject(zv.AudioID.ToString)
                  ' The arguments are key state 0, point (10,10), allowed effect Copy and current
                  ' effect None. Accepting the drag means the enter handler sets Effect to Copy.
                  Dim enter As New DragEventArgs(data, 0, 10, 10, DragDropEffects.Copy, DragDropEffects.None)
                  GetType(Control).GetMethod("OnDragEnter", RunningZalteVio.Flags).Invoke(deck3, {enter})
                  Assert.Equal(DragDropEffects.Copy, enter.Effect)
                  GetType(Control).GetMethod("OnDragDrop", RunningZalteVio.Flags).Invoke(deck3, {New DragEventArgs(data, 0, 10, 10, DragDropEffects.Copy, DragDropEffects.Copy)})
                  ' The value is returned only so the lambda fits Ui(Of T), which makes the drop
                  ' run synchronously on the UI thread.
                  Return True
              End Function)
        Assert.Equal("Loaded", zv.Ui(Function() CStr(zv.Deck(3).playingstate)))
        Assert.Equal(zv.AudioID, zv.Ui(Function() CInt(zv.Deck(3).playerinfo(0).AudioID)))
        zv.Run(Sub() zv.Deck(3).stopall())
    End Sub

    <Fact>
    Public Sub AFileDroppedBelowThePlaylistIsAddedAtItsEnd()
        Dim grid As DataGridView = zv.Ui(Function() CType(RunningZalteVio.Part(zv.F("PlaylistControl1"), "PlaylistWindow"), DataGridView))
        Dim rows As Integer = zv.Ui(Function() grid.Rows.Count)
        zv.Ui(Function()
                  ' dragdropsource is Form1's private record of where a drag began. The playlist's
                  ' drop handler reads it, so "FileList" makes this a drag from the file list.
                  zv.Main.GetType().GetField("dragdropsource", RunningZalteVio.Flags).SetValue(zv.Main, "FileList")
                  ' DragEventArgs carries screen coordinates. (5, Height-2) is near the bottom
                  ' edge, below the last row when the rows do not fill the grid.
                  Dim below As Point = grid.PointToScreen(New Point(5, grid.Height - 2))
                  Dim data As New DataObject(zv.AudioID.ToString)
                  GetType(Control).GetMethod("OnDragDrop", RunningZalteVio.Flags).Invoke(grid, {New DragEventArgs(data, 0, below.X, below.Y, DragDropEffects.Copy, DragDropEffects.Copy)})
                  Return True
              End Function)
        Assert.Equal(rows + 1, zv.Ui(Function() grid.Rows.Count))
        Assert.Equal(zv.AudioID, zv.Ui(Function() CInt(grid.Rows(grid.Rows.Count - 1).Cells("AudioID").Value)))
        ' Removes the added row so the grid has the same rows as before the test.
        zv.Run(Sub() grid.Rows.RemoveAt(grid.Rows.Count - 1))
    End Sub

    <Fact>
    Public Sub AFileFromDirectFilesIsRefusedByThePlaylist()
        Dim grid As DataGridView = zv.Ui(Function() CType(RunningZalteVio.Part(zv.F("PlaylistControl1"), "PlaylistWindow"), DataGridView))
        Dim effect As DragDropEffects = zv.Ui(Function()
                                                  ' "DirectPlay" marks a drag from the direct files.
                                                  ' The data is a file path rather than an ID.
                                                  zv.Main.GetType().GetField("dragdropsource", RunningZalteVio.Flags).SetValue(zv.Main, "DirectPlay")
                                                  Dim enter As New DragEventArgs(New DataObject(zv.Wave), 0, 10, 10, DragDropEffects.Copy, DragDropEffects.None)
                                                  GetType(Control).GetMethod("OnDragEnter", RunningZalteVio.Flags).Invoke(grid, {enter})
                                                  Return enter.Effect
                                              End Function)
        Assert.Equal(DragDropEffects.None, effect)
    End Sub

    ' As a row written from outside the suite: AutoStop left out.
    <Fact>
    Public Sub AnAudioRowWithoutAutoStopIsLoadedWithTheLibrary()
        Dim artist As String = "Outside " & Guid.NewGuid().ToString("N")
        ' Only four columns are given, so AutoStop and the rest take the database's defaults or
        ' Null.
        RunningZalteVio.Sql("INSERT INTO Audio (AudioPath, Artist, Title, Category) VALUES ('/tmp/outside.wav', @p0, 'Row', 'Music')", artist)
        Dim id As Integer = CInt(RunningZalteVio.Sql("SELECT ID FROM Audio WHERE Artist = @p0", artist))
        Try
            zv.Run(Sub() CObj(zv.Main).FillAudioTable(False))
            ' Rows.Find needs a primary key on audiotable. Finding the ID shows the fill kept the
            ' row despite the missing AutoStop.
            Assert.True(zv.Ui(Function() CObj(zv.Main).audiotable.Rows.Find(id) IsNot Nothing))
        Finally
            RunningZalteVio.Sql("DELETE FROM Audio WHERE ID = @p0", id)
        End Try
    End Sub

    ' The file list's Edit Audio... opens the dialog on the item; OK writes its category and hours. The
    ' second opening loads the dialog's controls again.
    <Fact>
    Public Sub EditAudioFromTheFileListSavesTheItemsCategoryAndDayparting()
        Dim artist As String = "Edit " & Guid.NewGuid().ToString("N")
        ' The first 24 positions are "0" and the other 144 are "1". The saved string therefore
        ' differs from the all-"1" item in the constructor, and any change on save would show.
        Dim hours As String = New String("0"c, 24) & New String("1"c, 144)
        RunningZalteVio.Sql("INSERT INTO Audio (AudioPath, Artist, Title, Duration, PlayStartTime, Intro, Next, Category, DisplayTime, ReplayGain, DisabledInAuto, DateValidFrom, DateValidTo, Dayparting) " &
            "VALUES (@p0, @p1, 'Song', 30, 0, 0, 28, 'Fillers', '00:00:30', 0, 0, @p2, @p3, @p4)", zv.Wave, artist, New Date(2000, 1, 1), New Date(2099, 1, 1), hours)
        Dim id As Integer = CInt(RunningZalteVio.Sql("SELECT ID FROM Audio WHERE Artist = @p0", artist))
        Dim list As Object = zv.F("FileListControl1")
        ' Fetched on the UI thread so it is the same default instance that the menu item opens.
        Dim dialog As Form = zv.Ui(Function() RunningZalteVio.DefaultForm("EditAudio"))
        Try
            zv.Run(Sub()
                       list.fillaudio()
                       Dim grid As DataGridView = RunningZalteVio.Part(list, "DataGridAudio")
                       ' Single throws unless exactly one grid row has this ID. Setting
                       ' CurrentCell makes that row the one the menu acts on.
                       grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("ID").Value) = id).Cells("Artist")
                   End Sub)
            For opening As Integer = 1 To 2
                ' The text is cleared so the wait below can only pass when this opening fills the
                ' dialog again.
                zv.Run(Sub() RunningZalteVio.Part(dialog, "AudioArtistTxt").Text = "")
                ' BeginInvoke rather than Run: if the menu shows the dialog modally, Invoke would
                ' block until it closed and the test could never press OK.
                zv.Main.BeginInvoke(New Action(Sub() CType(RunningZalteVio.Part(list, "EditAudioMenuItem"), ToolStripMenuItem).PerformClick()))
                ' Polling works while the dialog is open because its message loop also runs the Ui
                ' callbacks.
                zv.Wait(Function() dialog.Visible AndAlso RunningZalteVio.Part(dialog, "AudioArtistTxt").Text = artist, "the dialog shows the item")
                Assert.Equal("Fillers", zv.Ui(Function() CStr(RunningZalteVio.Part(dialog, "CatagoryCombo").Text)))
                zv.Run(Sub() RunningZalteVio.Part(dialog, "OK_Button").PerformClick())
                zv.Wait(Function() Not dialog.Visible, "the dialog closed")
                Assert.Equal("Fillers", CStr(RunningZalteVio.Sql("SELECT Category FROM Audio WHERE ID = @p0", id)))
                Assert.Equal(hours, CStr(RunningZalteVio.Sql("SELECT Dayparting FROM Audio WHERE ID = @p0", id)))
            Next
        Finally
            RunningZalteVio.Sql("DELETE FROM Audio WHERE ID = @p0", id)
        End Try
    End Sub

    ' Insert Stack on the playlist's menu: the user picks the stack by name and presses OK.
    <Fact>
    Public Sub InsertStackPutsTheChosenStackAtTheSelectedRow()
        Dim name As String = "Stack " & Guid.NewGuid().ToString("N")
        RunningZalteVio.Sql("INSERT INTO StackNames (Name) VALUES (@p0)", name)
        Dim stack As Integer = CInt(RunningZalteVio.Sql("SELECT ID FROM StackNames WHERE Name = @p0", name))
        ' A single stack member, the constructor's item, at position 1.
        RunningZalteVio.Sql("INSERT INTO StackDetails (MemberOfStack, PositionInStack, AudioID) VALUES (@p0, 1, @p1)", stack, zv.AudioID)
        Try
            zv.QueueItem()
            Dim playlist As Object = zv.F("PlaylistControl1")
            Dim grid As DataGridView = zv.Ui(Function() CType(RunningZalteVio.Part(playlist, "PlaylistWindow"), DataGridView))
            zv.Run(Sub() grid.Rows(0).Selected = True)
            zv.Main.BeginInvoke(New Action(Sub() CType(RunningZalteVio.Part(playlist, "InsertStackToolStripMenuItem"), ToolStripMenuItem).PerformClick()))
            Dim dialog As Form = zv.Ui(Function() RunningZalteVio.DefaultForm("LoadStack"))
            zv.Wait(Function() dialog.Visible, "the stack dialog shown")
            zv.Run(Sub()
                       Dim combo As ComboBox = RunningZalteVio.Part(dialog, "Combo_SelectedStack")
                       ' FindStringExact returns -1 when no entry matches exactly, which leaves
                       ' the combo with no selection.
                       combo.SelectedIndex = combo.FindStringExact(name)
                       RunningZalteVio.Part(dialog, "OK_Button").PerformClick()
                   End Sub)
            ' The queued item plus the one stack member gives two rows.
            zv.Wait(Function() grid.Rows.Count = 2, "the stack inserted")
        Finally
            ' Details are deleted before the stack name they point to.
            RunningZalteVio.Sql("DELETE FROM StackDetails WHERE MemberOfStack = @p0", stack)
            RunningZalteVio.Sql("DELETE FROM StackNames WHERE ID = @p0", stack)
        End Try
    End Sub

    <Fact>
    Public Sub AnInstantFileOverUdpPlaysOnDeck4AndItsDumpGoesToTheHistory()
        ' The file is named by its base name without the extension, inside braces.
        RunningZalteVio.SendUdp("INSTANTFILE {" & Path.GetFileNameWithoutExtension(zv.Wave) & "}")
        zv.Wait(Function() zv.Deck(4).playingstate = "Playing", "deck 4 playing")
        RunningZalteVio.SendUdp("DUMP4")
        ' Cell 2 of the history's newest row holds the artist, "Jobs Artist" as inserted by the
        ' constructor.
        zv.Wait(Function() RunningZalteVio.Part(zv.F("HistoryWindow"), "DataGridView1").Rows.Count > 0 AndAlso CStr(RunningZalteVio.Part(zv.F("HistoryWindow"), "DataGridView1").Rows(0).Cells(2).Value) = "Jobs Artist", "history row")
    End Sub

    <Fact>
    Public Sub TheOnAirButtonTellsTheClockAndTheServer()
        Dim onAir As Control = zv.Ui(Function() CType(zv.F("But_OnAir"), Control))
        Click(onAir)
        ' Receive skips other clock datagrams until a "GPI|1|" message arrives.
        Assert.Equal("GPI|1|True", RunningZalteVio.Receive(zv.Clock, "GPI|1|"))
        Assert.Equal("ON AIR", zv.Ui(Function() onAir.Text))
        zv.Wait(Function() zv.ServerHeard.Contains("OnAirState=True"), "server told")
    End Sub

    <Fact>
    Public Sub TheServerLinkLogsInAndTakesNotices()
        ' The server's user list shows this machine's name once the program has logged in to the
        ' server.
        zv.Wait(Function() CType(RunningZalteVio.Part(zv.Server, "Userslist"), ListBox).Items.Contains(Environment.MachineName), "logged in")
        Dim log As String = RunningZalteVio.LogFile()
        Const notice As String = "Recieved notification of Today's Playlist Changed"
        ' Counts the log lines that contain the notice, splitting on LF, and gives 0 while the log
        ' does not exist yet.
        Dim noticesLogged = Function() If(File.Exists(log), File.ReadAllText(log).Split(vbLf).Count(Function(l) l.Contains(notice)), 0)
        ' Counting first means notices already logged today cannot satisfy the wait.
        Dim before As Integer = noticesLogged()
        zv.Run(Sub() zv.Server.IP_SendToAll("Playlist Changed"))
        zv.Wait(Function() noticesLogged() > before, "notice logged")
        Assert.Contains("PROGRAM START", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub TheFirstProgramButtonStartsItsProgram()
        Dim button As Control = zv.Ui(Function() CType(zv.F("But_ExtProg1"), Control))
        Assert.True(zv.Ui(Function() button.Visible))
        Click(button)
        ' The marker is a file, not UI state, so this loop polls the disk itself for up to 10 s
        ' instead of using Wait.
        Dim until As Date = Now.AddSeconds(10)
        Do Until File.Exists(zv.ProgMarker) OrElse Now > until
            Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(zv.ProgMarker))
    End Sub
End Class
