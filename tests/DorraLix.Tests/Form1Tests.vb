Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection
Imports Xunit

' DorraLix's Form1 as a user drives it: File > Scan Directory, select a row, edit, press the Save buttons.
' The folder picker gets its folder as the user would give it: the path is put in the dialog and its OK
' pressed once it is open.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "dorralix-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly inbox As String = Path.Combine(root, "in")
    Private ReadOnly done As String = Path.Combine(root, "done")
    Private ReadOnly form As New DorraLix.Form1
    ' The kinds of window other than the folder picker that opened (a MsgBox is closed and noted here).
    Private ReadOnly otherDialogs As New List(Of String)

    ' The folder the open folder picker is to be given; Nothing when none is expected.
    Private pickFolder As String
    Private ReadOnly answerer As New Timer With {.Interval = 100}

    Public Sub New()
        Directory.CreateDirectory(inbox)
        Directory.CreateDirectory(done)
        WriteWav(Path.Combine(inbox, "one.wav"))
        WriteWav(Path.Combine(inbox, "two.wav"))
        AddHandler answerer.Tick, AddressOf AnswerDialogs
        answerer.Start()
        form.Show()
        Application.DoEvents()
        ' Form1_Load looks for Genres.txt beside the entry program (My.Application.Info), which under
        ' the test host is testhost.exe's folder, so its "Unable to load list of music genres" comes up.
        otherDialogs.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Stop()
        form.Close()
        Directory.Delete(root, True)
    End Sub

    ' The modal windows Form1 opens: the folder picker is given pickFolder and its OK pressed; a
    ' message box is noted and closed.
    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f Is form OrElse Not f.Visible Then Continue For
            If f.GetType().Name.Contains("MessageBox") OrElse pickFolder Is Nothing Then
                otherDialogs.Add(f.GetType().Name)
                f.Close()
            Else
                pickFolder = Nothing
                FindButton(f, "OK").PerformClick()
            End If
            Return
        Next
    End Sub

    ' One second of 8 kHz 16-bit mono silence.
    Private Shared Sub WriteWav(file As String)
        Dim data As Integer = 16000
        Using w As New BinaryWriter(IO.File.Create(file))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + data) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(data) : w.Write(New Byte(data - 1) {})
        End Using
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Function Grid() As DataGridView
        Return Find(Of DataGridView)("AudioGrid")
    End Function

    Private Sub Click(name As String)
        Find(Of Button)(name).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function FindButton(parent As Control, text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then Return CType(c, Button)
            Dim inner = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ' Runs action, which opens Form1's folder picker; the picker is given folder and its OK pressed.
    Private Sub PickFolderFor(folder As String, action As Action)
        ' FolderBrowserDialog1 is a Friend field of the form: no public path reaches it.
        Dim dialog = CType(form.GetType().GetProperty("FolderBrowserDialog1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form), FolderBrowserDialog)
        dialog.SelectedPath = folder
        pickFolder = folder
        action()
        Application.DoEvents()
        Assert.True(pickFolder Is Nothing, "the folder picker did not open")
    End Sub

    Private Sub Scan()
        Dim scanItem = CType(form.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems(0)
        PickFolderFor(inbox, Sub() scanItem.PerformClick())
    End Sub

    Private Function Row(fileName As String) As DataGridViewRow
        For Each r As DataGridViewRow In Grid().Rows
            If CStr(r.Cells(1).Value) = fileName Then Return r
        Next
        Return Nothing
    End Function

    Private Sub SelectRow(fileName As String)
        Dim r = Row(fileName)
        Grid().CurrentCell = r.Cells(1)
        r.Selected = True
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ScanningAFolderListsBothAudioFilesWithTheirTags()
        Dim tags As New CyvazoMetadata.MetaData
        tags.Writemetadata(Path.Combine(inbox, "one.wav"), New CyvazoMetadata.MetaData.FileDetails With {.Artist = "Ann", .Title = "First", .Year = "1999"})
        tags.Writemetadata(Path.Combine(inbox, "two.wav"), New CyvazoMetadata.MetaData.FileDetails With {.Artist = "Bob", .Title = "Second"})
        File.WriteAllText(Path.Combine(inbox, "notes.txt"), "not audio")

        Scan()

        Assert.Equal(2, Grid().Rows.Count)
        Assert.Equal(Path.Combine(inbox, "one.wav"), Row("one.wav").Cells(0).Value)
        Assert.Equal(New Object() {"Ann", "First", "1999"}, New Object() {Row("one.wav").Cells(2).Value, Row("one.wav").Cells(3).Value, Row("one.wav").Cells(14).Value})
        Assert.Equal(New Object() {"Bob", "Second"}, New Object() {Row("two.wav").Cells(2).Value, Row("two.wav").Cells(3).Value})
        ' Dates never set show as 1 January 1900.
        Assert.Equal(New Date(1900, 1, 1), Row("two.wav").Cells(8).Value)
        Assert.Empty(otherDialogs)
    End Sub

    <Fact>
    Public Sub EditedTagsAndMarkersAreSavedIntoTheFileAndReadBackByANewScan()
        Scan()
        SelectRow("two.wav")
        Find(Of TextBox)("AudioArtistTxt").Text = "Cleo"
        Find(Of ComboBox)("YearCombo").Text = "1987"
        Find(Of ComboBox)("GenreCombo").Text = "Rock"
        Find(Of ComboBox)("GenreCombo3").Text = "Jazz"
        Dim daypart As String = New String("0"c, 24) & New String("1"c, 144)
        Find(Of DaypartVisual.DayPsrtControl)("DayPsrtControl1").SetDayPartString(daypart)
        ' The preview player's PLAY loads the selected file; the markers take its play time.
        Dim player = Find(Of AudioPlayer2010.Player2010)("Player")
        FindButton(player, "PLAY").PerformClick()
        Threading.Thread.Sleep(300)
        Click("SetIntroBut")
        Threading.Thread.Sleep(200)
        Click("NextMarkBut")
        Dim intro As Double = CDbl(Find(Of Label)("IntroTimeLbl").Text)
        Dim nextMarker As Double = CDbl(Find(Of Label)("NextMarkLbl").Text)
        Assert.Equal(Color.Red, Find(Of Button)("But_Save").BackColor)

        Click("But_Save")
        Assert.Equal(Color.LightGray, Find(Of Button)("But_Save").BackColor)
        Scan()

        Dim r = Row("two.wav")
        Assert.Equal(New Object() {"Cleo", "Rock", "", "Jazz", "1987", daypart}, New Object() {r.Cells(2).Value, r.Cells(5).Value, r.Cells(6).Value, r.Cells(7).Value, r.Cells(14).Value, r.Cells(16).Value})
        Assert.True(intro > 0 AndAlso nextMarker > intro)
        Assert.Equal(intro, CDbl(r.Cells(12).Value), 6)
        Assert.Equal(nextMarker, CDbl(r.Cells(13).Value), 6)
        Assert.Equal("", Row("one.wav").Cells(2).Value)
        Assert.Empty(otherDialogs)
    End Sub

    <Fact>
    Public Sub AnEmptyYearIsSavedAsZeroWhichClearsTheFilesYear()
        Scan()
        SelectRow("one.wav")
        Find(Of ComboBox)("YearCombo").Text = "1987"
        Click("But_Save")
        Find(Of ComboBox)("YearCombo").Text = ""
        Click("But_Save")
        Scan()

        Assert.Equal("", Row("one.wav").Cells(14).Value)
        Assert.Equal(0UI, TagLib.File.Create(Path.Combine(inbox, "one.wav")).Tag.Year)
        Assert.Empty(otherDialogs)
    End Sub

    <Fact>
    Public Sub SaveAndMoveWritesTheTagsThenMovesTheFileToTheChosenFolder()
        Scan()
        SelectRow("one.wav")
        PickFolderFor(done, Sub() Click("But_ShowFolder"))
        Assert.Equal(done, Find(Of TextBox)("TextBox_MovePath").Text)
        Find(Of TextBox)("AudioTitleTxt").Text = "Moved"

        Click("But_SaveMove")

        Assert.False(File.Exists(Path.Combine(inbox, "one.wav")))
        Assert.Equal("Moved", TagLib.File.Create(Path.Combine(done, "one.wav")).Tag.Title)
        Assert.Null(Row("one.wav"))
        Assert.Equal(1, Grid().Rows.Count)
        Assert.Empty(otherDialogs)
    End Sub

    <Fact>
    Public Sub AFileWithoutDaypartingSelectedAfterOneWithHoursOffIsSavedWithAllHoursOn()
        Dim tags As New CyvazoMetadata.MetaData
        tags.Writemetadata(Path.Combine(inbox, "one.wav"), New CyvazoMetadata.MetaData.FileDetails With {.DaypartInfo = New String("0"c, 168)})
        Scan()
        SelectRow("one.wav")
        SelectRow("two.wav")
        ' What the screen shows of hour 01 on Tuesday.
        Dim hours = CType(Find(Of DaypartVisual.DayPsrtControl)("DayPsrtControl1").Controls("HourGrid"), DataGridView)
        Dim cell = hours.RectangleToScreen(hours.GetCellDisplayRectangle(1, 1, False))
        Dim shot As New Bitmap(1, 1)
        Graphics.FromImage(shot).CopyFromScreen(cell.X + 5, cell.Y + 5, 0, 0, shot.Size)
        Assert.Equal(Color.LimeGreen.ToArgb(), shot.GetPixel(0, 0).ToArgb())
        Click("But_Save")
        Scan()

        Assert.Equal(New String("1"c, 168), Row("two.wav").Cells(16).Value)
        Assert.Empty(otherDialogs)
    End Sub
End Class
