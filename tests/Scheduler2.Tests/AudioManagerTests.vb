Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Scheduler_2
Imports Xunit

' Mono's WinForms and libgdiplus crash when two test classes build forms on two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The Audio Manager tab as Form1 hosts it, against the SQL Server stand-in at the settings' address.
' Each test adds its own Audio rows and deletes them afterwards.
Public Class AudioManagerTests
    Implements IDisposable

    ''' <summary>
    ''' Drives the Audio Manager tab of Scheduler_2's Form1 against the database named by the
    ''' program's connection setting. The constructor inserts three Audio rows and a user, logs that
    ''' user in and waits until the tab's grid lists the rows. Tests then change the rows through
    ''' the tab's controls and check the outcome with direct SQL reads, and Dispose removes the rows
    ''' and the user. The random token keeps each test's rows, user name, temp files and filter text
    ''' apart from any other data.
    ''' </summary>
    Private ReadOnly token As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
    Private ReadOnly ids As New List(Of Integer)
    Private ReadOnly form As Form1
    Private ReadOnly manager As AudioManager
    Private ReadOnly grid As DataGridView

    Public Sub New()
        ' Code that posts through SynchronizationContext.Current on this thread then has its posts
        ' run inside the message pumping that Application.DoEvents and modal dialogs do.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        For i As Integer = 1 To 3
            ' The rows differ only in artist and title number. Their files under the temp folder
            ' are not created here; only the two marker tests write one.
            ids.Add(AddAudio("Artist" & i & " " & token, "Title" & i, Path.Combine(Path.GetTempPath(), token & i & ".wav")))
        Next
        ' A user at the Audio Manager level logs in, which opens the tab.
        Execute("INSERT INTO Users (Username, Password, SecurityLevel) VALUES (@name, 'pw', 1)", token)
        form = New Form1()
        form.Show()
        Dim login = Find(Of ComboBox)(form, "Combo_Loginuser")
        login.SelectedIndex = login.FindStringExact(token)
        Find(Of TextBox)(form, "TxtPassword").Text = "pw"
        Find(Of Button)(form, "But_Login").PerformClick()
        Dim tabs = Find(Of TabControl)(form, "TabControl1")
        tabs.SelectedIndex = 1
        manager = Find(Of AudioManager)(form, "AudioManager1")
        grid = Find(Of DataGridView)(manager, "DataGridView1")
        ' The grid fills after the tab opens, so the constructor polls until the last inserted row
        ' is listed.
        WaitFor(Function() RowOf(ids(2)) IsNot Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form goes first. A row that a test already deleted simply matches nothing here.
        form.Dispose()
        For Each id In ids
            Execute("DELETE FROM Audio WHERE ID = @id", id)
        Next
        Execute("DELETE FROM Users WHERE Username = @name", token)
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Dim found = parent.Controls.Find(name, True)
        Assert.True(found.Length > 0, name & " not found")
        Return CType(found(0), T)
    End Function

    ''' <summary>
    ''' Polls every 10 ms while pumping messages, for at most 20 seconds. The final assertion
    ''' evaluates the condition once more, so one that turns true at the deadline still passes.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As DateTime = Now.AddSeconds(20)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.True(condition(), "timed out")
    End Sub

    Private Shared Function Connect() As SqlConnection
        ' The program's playoutConnectionString setting (My.MySettings is Friend).
        Dim settings As Type = GetType(Form1).Assembly.GetType("Scheduler_2.My.MySettings")
        ' Default is a shared property, hence the Nothing target, and its value is the settings
        ' instance that playoutConnectionString is read from. Each call opens a fresh connection,
        ' which the caller's Using closes.
        Dim con As New SqlConnection(CStr(settings.GetProperty("playoutConnectionString").GetValue(settings.GetProperty("Default").GetValue(Nothing))))
        con.Open()
        Return con
    End Function

    Private Shared Function AddAudio(ByVal artist As String, ByVal title As String, ByVal file As String) As Integer
        Using con = Connect()
            ' SCOPE_IDENTITY returns the new ID as a decimal, which CInt turns into the id kept in
            ' ids. Year starts at 2001, the valid range from 2000 to 2099 takes in the current
            ' date, and Album is left out, so it stays NULL.
            Dim cmd As New SqlCommand("INSERT INTO Audio (AudioPath, Artist, Title, Duration, PlayStartTime, Intro, Next, Category, Genre, Year, DateAdded, DateValidFrom, DateValidTo, DisabledInAuto, AutoStop) VALUES (@p, @a, @t, 10, 0, 0, 0, 'Music', '', '2001', @now, @from, @to, 0, 0); SELECT SCOPE_IDENTITY()", con)
            cmd.Parameters.AddWithValue("@p", file)
            cmd.Parameters.AddWithValue("@a", artist)
            cmd.Parameters.AddWithValue("@t", title)
            cmd.Parameters.Add("@now", SqlDbType.DateTime).Value = Now
            cmd.Parameters.Add("@from", SqlDbType.DateTime).Value = New DateTime(2000, 1, 1)
            cmd.Parameters.Add("@to", SqlDbType.DateTime).Value = New DateTime(2099, 1, 1)
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Sub Execute(ByVal sql As String, ByVal value As Object)
        Using con = Connect()
            Dim cmd As New SqlCommand(sql, con)
            ' The parameter name follows the value's type: a string binds @name and anything else
            ' binds @id, so the SQL passed in must use the matching one.
            cmd.Parameters.AddWithValue(If(TypeOf value Is String, "@name", "@id"), value)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Stored(ByVal id As Integer, ByVal column As String) As Object
        Using con = Connect()
            ' ExecuteScalar gives Nothing when the ID has no row, which the delete test checks,
            ' and DBNull.Value when the row exists but the column is NULL.
            Dim cmd As New SqlCommand("SELECT " & column & " FROM Audio WHERE ID = @id", con)
            cmd.Parameters.AddWithValue("@id", id)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function RowOf(ByVal id As Integer) As DataGridViewRow
        For Each r As DataGridViewRow In grid.Rows
            ' Gives Nothing when the ID is not listed, for example after a delete or when a filter
            ' hides the row.
            If CInt(r.Cells("ID").Value) = id Then Return r
        Next
        Return Nothing
    End Function

    Private Sub SelectRows(ByVal ParamArray rowids() As Integer)
        grid.ClearSelection()
        For Each id In rowids
            ' Every ID passed must be listed, or this line fails with a null reference.
            RowOf(id).Selected = True
        Next
        Application.DoEvents()
    End Sub

    Private Shared Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each c As Control In parent.Controls
            ' The ampersand is stripped so that a caption such as &Yes matches Yes. The search
            ' goes depth first and returns the first match.
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return CType(c, Button)
            Dim inner = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ' Runs action, which opens a modal dialog; answer is given the dialog once it shows.
    Private Sub Answer(ByVal answer As Action(Of Form), ByVal action As Action)
        Dim answered As Boolean
        ' A Windows Forms timer ticks on this thread, and its ticks still arrive while action is
        ' blocked in the dialog's modal message loop. answered limits answer to the first visible
        ' modal form.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If Not f.Modal OrElse Not f.Visible OrElse answered Then Continue For
                                   answered = True
                                   answer(f)
                                   Return
                               Next
                           End Sub
        t.Start()
        ' action returns only once the dialog has closed, so answer must be what closes it.
        action()
        t.Stop()
        Application.DoEvents()
        Assert.True(answered, "no dialog opened")
    End Sub

    Private Function Control(Of T As Control)(ByVal name As String) As T
        Return Find(Of T)(manager, name)
    End Function

    <Fact>
    Public Sub EditedArtistAndYearAreSavedToTheAudioRow()
        SelectRows(ids(0))
        Assert.Equal("Artist1 " & token, Control(Of TextBox)("AudioArtistTxt").Text)
        Assert.Equal("2001", Control(Of ComboBox)("YearCombo").Text)
        Dim save = Control(Of Button)("But_Save")
        ' LightGray marks no unsaved change and Red marks an edit waiting for Save, as the checks
        ' after the edit and after saving show.
        Assert.Equal(Color.LightGray, save.BackColor)

        Control(Of TextBox)("AudioArtistTxt").Text = "Edited " & token
        Dim year = Control(Of ComboBox)("YearCombo")
        year.SelectedIndex = year.FindStringExact("1987")
        Assert.Equal(Color.Red, save.BackColor)
        save.PerformClick()

        Assert.Equal("Edited " & token, Stored(ids(0), "Artist"))
        Assert.Equal("1987", Stored(ids(0), "Year"))
        Assert.Equal(Color.LightGray, save.BackColor)
        Assert.Equal("Edited " & token, RowOf(ids(0)).Cells("Artist").Value)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheRowOnlyWhenAnsweredYes()
        SelectRows(ids(1))
        Dim delete = Control(Of Button)("But_Delete")
        ' Answering No must leave the row in the table; answering Yes removes it from both the
        ' table and the grid.
        Answer(Sub(f) FindButton(f, "No").PerformClick(), Sub() delete.PerformClick())
        Assert.NotNull(Stored(ids(1), "ID"))

        Answer(Sub(f) FindButton(f, "Yes").PerformClick(), Sub() delete.PerformClick())
        Assert.Null(Stored(ids(1), "ID"))
        Assert.Null(RowOf(ids(1)))
    End Sub

    <Fact>
    Public Sub BulkChangeSetsTheTickedFieldOnTheSelectedRowsOnly()
        SelectRows(ids(0), ids(2))
        ' Only the album box is ticked, so the selected rows keep year 2001 and the unselected
        ' middle row keeps a NULL album.
        Answer(Sub(f)
                   Find(Of CheckBox)(f, "CheckBox_Album").Checked = True
                   Find(Of TextBox)(f, "TextBox_Album").Text = "Bulk " & token
                   Find(Of Button)(f, "OK_Button").PerformClick()
               End Sub, Sub() Control(Of Button)("Button_BulkChange").PerformClick())

        Assert.Equal("Bulk " & token, Stored(ids(0), "Album"))
        Assert.Equal("Bulk " & token, Stored(ids(2), "Album"))
        Assert.Equal(DBNull.Value, Stored(ids(1), "Album"))
        Assert.Equal("2001", Stored(ids(0), "Year"))
        Assert.Equal("Bulk " & token, RowOf(ids(2)).Cells("Album").Value)
    End Sub

    <Fact>
    Public Sub TextFilterNarrowsTheGridAndCountsTheItems()
        ' The filter text matches only the second row's artist, and WaitFor covers the grid
        ' refreshing after the text changes.
        Control(Of TextBox)("FilterTextBox").Text = "Artist2 " & token
        WaitFor(Function() grid.Rows.Count = 1)
        Assert.Equal(ids(1), CInt(grid.Rows(0).Cells("ID").Value))
        Assert.Equal("Items : 1", Control(Of Label)("Label_SongCount").Text)
    End Sub

    <Fact>
    Public Sub ExportWritesArtistAndTitleOfTheListedItems()
        ' The token alone matches all three artists.
        Control(Of TextBox)("FilterTextBox").Text = token
        WaitFor(Function() grid.Rows.Count = 3)
        Dim folder = Path.Combine(Path.GetTempPath(), token)
        Directory.CreateDirectory(folder)
        Try
            ' SaveFileDialog1 is a Friend field: only its starting folder is set from here.
            Dim dialog = CType(GetType(AudioManager).GetProperty("SaveFileDialog1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(manager), SaveFileDialog)
            dialog.InitialDirectory = folder
            ' Pressing Save keeps the file name the dialog proposes, which the test expects to be
            ' Audio.txt in the folder set above. The lines are sorted because the test does not
            ' fix the grid's order.
            Answer(Sub(f) FindButton(f, "Save").PerformClick(), Sub() Control(Of Button)("Button_ExportList").PerformClick())
            Dim lines = File.ReadAllLines(Path.Combine(folder, "Audio.txt"))
            Assert.Equal({"Artist1 " & token & " Title1", "Artist2 " & token & " Title2", "Artist3 " & token & " Title3"}, lines.OrderBy(Function(l) l).ToArray())
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub IntroMarkerIsSetFromThePlayersTimeAndSaved()
        ' Ten seconds of silence, 8 kHz mono 16-bit, as the preview player's file.
        Dim wav = CStr(Stored(ids(2), "AudioPath"))
        Using w As New BinaryWriter(File.Create(wav))
            ' 8000 samples a second at 2 bytes each for 10 seconds gives 160000 bytes. The RIFF
            ' size is the 36 header bytes after that field plus the data. The fmt chunk reads PCM,
            ' 1 channel, 8000 Hz, 16000 bytes a second, block align 2 and 16 bits.
            Dim data As Integer = 8000 * 2 * 10
            w.Write("RIFF".ToCharArray()) : w.Write(36 + data) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(data) : w.Write(New Byte(data - 1) {})
        End Using
        Try
            SelectRows(ids(2))
            Dim player = Find(Of AudioPlayer2010.Player2010)(manager, "Player")
            Assert.Equal("Loaded", player.playingstate)
            ' Seeking to 4000 ms makes the intro show as 4 seconds, and as 00:04.00 in minutes,
            ' seconds and hundredths.
            player.SeekDisplayed(4000)
            Control(Of Button)("SetIntroBut").PerformClick()
            Assert.Equal("4", Control(Of Label)("IntroTimeLbl").Text)
            Assert.Equal("00:04.00", Control(Of Label)("IntroTimeLbl2").Text)

            Control(Of Button)("But_Save").PerformClick()
            Assert.Equal(4D, CDec(Stored(ids(2), "Intro")))
        Finally
            ' Runs even when an assertion fails, so the player is emptied and the file removed
            ' before the next test.
            Find(Of AudioPlayer2010.Player2010)(manager, "Player").ejectaudio()
            File.Delete(wav)
        End Try
    End Sub

    <Fact>
    Public Sub DetectCrossfadeSetsNextWhereTheSoundEndsAndSavesIt()
        ' A full-level 440 Hz tone for 10 s, then 3 s of silence, 8 kHz mono 16-bit.
        Dim wav = CStr(Stored(ids(2), "AudioPath"))
        Using w As New BinaryWriter(File.Create(wav))
            Dim data As Integer = 8000 * 2 * 13
            w.Write("RIFF".ToCharArray()) : w.Write(36 + data) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(data)
            For i As Integer = 0 To 8000 * 13 - 1
                ' Samples below 80000 are the first 10 seconds and form a full-scale sine. The
                ' 104000 samples of 2 bytes fill the 208000 data bytes, and the expected Next
                ' marker of 10.0 is where the tone stops.
                w.Write(If(i < 80000, CShort(32767 * Math.Sin(2 * Math.PI * 440 * i / 8000)), 0S))
            Next
        End Using
        Try
            SelectRows(ids(2))
            Control(Of Button)("But_DetectCrossfade").PerformClick()
            Assert.Equal(10.0, CDbl(Control(Of Label)("NextMarkLbl").Text))
            Assert.Equal("End", Control(Of ComboBox)("EndTypeCombo").Text)
            Assert.Equal(Color.Red, Control(Of Button)("But_Save").BackColor)

            Control(Of Button)("But_Save").PerformClick()
            Assert.Equal(10D, CDec(Stored(ids(2), "Next")))
            Assert.Equal("End", Stored(ids(2), "EndType"))
        Finally
            Find(Of AudioPlayer2010.Player2010)(manager, "Player").ejectaudio()
            File.Delete(wav)
        End Try
    End Sub
End Class
