' Lets a user tag the audio files of one folder and move them on once done. A scan fills AudioGrid
' with one row per WAV, MP3 or FLAC file read through MetaData1, and selecting a row copies its
' cells into the edit controls via LoadItem. Any edit turns both save buttons red through
' somethingchanged. Save writes the controls back to the row at selectedrow and to the file via
' Writemetadata, then greys the buttons. The itemloading flag keeps LoadItem's own control updates
' from counting as edits, and SaveMove saves and then moves the file to the folder kept in
' My.Settings.MoveToPath.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Row that Save writes back to; SelectionChanged updates it only after any pending save, so
    ''' that save still targets the previously edited row.
    ''' </summary>
    Dim selectedrow As Integer = 0
    ''' <summary>
    ''' True only while LoadItem fills the controls, so Textboxchanged ignores the change events it
    ''' raises.
    ''' </summary>
    Dim itemloading As Boolean

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim y As New CyvazoMetadata.MetaData.FileDetails
        Dim metadata As Object
        metadata = MetaData1.Readmetadata("", False)
        y = CType(metadata, CyvazoMetadata.MetaData.FileDetails)

        ' Restores the move-to folder saved by But_ShowFolder_Click.
        TextBox_MovePath.Text = My.Settings.MoveToPath

        'Fill year combo
        Dim currentYear As Integer = Now().ToString("yyyy")
        Do
            YearCombo.Items.Add(currentYear)
            currentYear = currentYear - 1
        Loop Until currentYear = 1950
        Try
            'Populate the combo boxes with the genre list
            Dim Reader As New IO.StreamReader(My.Application.Info.DirectoryPath & "\Genres.txt")
            Dim GenreName As String

            Do
                GenreName = Reader.ReadLine
                GenreCombo.Items.Add(GenreName)
                GenreCombo2.Items.Add(GenreName)
                GenreCombo3.Items.Add(GenreName)

            Loop Until Reader.EndOfStream
        Catch
            MsgBox("Unable to load list of music genres")
        End Try

    End Sub

    Private Sub ScanDirectoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanDirectoryToolStripMenuItem.Click

        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Clearing first makes each scan replace the list rather than add to it.
            AudioGrid.Rows.Clear()

            ' Only the chosen folder itself is scanned, not its subfolders; upper-casing makes the
            ' extension test case-insensitive.
            For Each fname As String In Directory.GetFiles(FolderBrowserDialog1.SelectedPath)
                If fname.ToUpper.EndsWith(".WAV") Or fname.ToUpper.EndsWith(".MP3") Or fname.ToUpper.EndsWith(".FLAC") Then
                    Dim x As New CyvazoMetadata.MetaData.FileDetails
                    Dim metadata As Object

                    metadata = MetaData1.Readmetadata(fname, False)
                    x = CType(metadata, CyvazoMetadata.MetaData.FileDetails)

                    ' An unset date (DateTime's minimum) becomes 1 Jan 1900, because LoadItem
                    ' assigns cells 8 and 9 to DateTimePicker values, which reject dates below
                    ' their minimum.
                    If x.StartDate = "01/01/0001 00:00:00" Then x.StartDate = "01/01/1900 00:00:00"
                    If x.EndDate = "01/01/0001 00:00:00" Then x.EndDate = "01/01/1900 00:00:00"

                    ' LoadItem and Save read and write cells by these positions: 0 full path, 1
                    ' short name, 10 start, 11 end, 12 intro, 13 next, 16 daypart, 17 sex. Cell 11
                    ' is shown but never edited or written back.
                    ' Insert at the end, not Add: Mono's Add fills the cells only after the new row is selected.
                    AudioGrid.Rows.Insert(AudioGrid.Rows.Count, fname, filenamehandling.GetFullName(fname), x.Artist, x.Title, x.Album, x.Genre1, x.Genre2, x.Genre3, x.StartDate, x.EndDate, x.AudioStart, x.AudioEnd, x.IntroMarker, x.NextMarker, x.Year, x.Notes, x.DaypartInfo, x.Sex)
                    ' Lets the grid repaint between files, so other UI events can also run
                    ' mid-scan.
                    Application.DoEvents()
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Copies the single selected row into the edit controls; callers only reach it when exactly
    ''' one row is selected.
    ''' </summary>
    Private Sub LoadItem()
        itemloading = True
        With AudioGrid.SelectedRows(0)
            AudioPathTxt.Text = .Cells(0).Value
            AudioArtistTxt.Text = .Cells(2).Value

            AudioTitleTxt.Text = .Cells(3).Value
            AlbumTxt.Text = .Cells(4).Value
            GenreCombo.Text = .Cells(5).Value
            GenreCombo2.Text = .Cells(6).Value
            GenreCombo3.Text = .Cells(7).Value

            DateValidFrom.Value = (.Cells(8).Value)
            DateValidTo.Value = (.Cells(9).Value)

            StartTimeLbl.Text = CStr(.Cells(10).Value)
            IntroTimeLbl.Text = CStr(.Cells(12).Value)
            NextMarkLbl.Text = CStr(.Cells(13).Value)

            YearCombo.Text = .Cells(14).Value
            Notestxt.Text = .Cells(15).Value

            DayPsrtControl1.SetDayPartString(.Cells(16).Value)
            SexCombo.Text = .Cells(17).Value

            ' Ejecting stops any audio still loaded from the previously selected file.
            Player.ejectaudio()
        End With
        itemloading = False
    End Sub

    Private Sub AudioGrid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AudioGrid.SelectionChanged
        If AudioGrid.SelectedRows.Count = 1 Then
            GroupBox1.Enabled = True
            ' A red button means unsaved edits from the row being left.
            If But_Save.BackColor = Color.Red Then
                If MsgBox("Do you want to save your changes ?", vbYesNo) = vbYes Then
                    Save()
                End If
            End If
            selectedrow = AudioGrid.SelectedRows(0).Index
            LoadItem()
        Else
            GroupBox1.Enabled = False
        End If
    End Sub

    Private Sub But_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Save.Click
        Save()

    End Sub
    ''' <summary>
    ''' Pushes the edited values into the grid row and then into the file itself, stopping and
    ''' ejecting playback first.
    ''' </summary>
    Private Sub Save()

        Player.stopaudio()
        Player.ejectaudio()

        With AudioGrid.Rows(selectedrow)

            .Cells(2).Value = AudioArtistTxt.Text
            .Cells(3).Value = AudioTitleTxt.Text
            .Cells(4).Value = AlbumTxt.Text
            .Cells(5).Value = GenreCombo.Text
            .Cells(6).Value = GenreCombo2.Text
            .Cells(7).Value = GenreCombo3.Text

            .Cells(8).Value = DateValidFrom.Value
            .Cells(9).Value = DateValidTo.Value

            .Cells(10).Value = StartTimeLbl.Text
            .Cells(12).Value = IntroTimeLbl.Text
            .Cells(13).Value = NextMarkLbl.Text
            .Cells(14).Value = YearCombo.Text
            .Cells(15).Value = Notestxt.Text
            .Cells(16).Value = DayPsrtControl1.GetDaypartString
            .Cells(17).Value = SexCombo.Text
        End With

        Dim y As New CyvazoMetadata.MetaData.FileDetails

        y.Artist = AudioArtistTxt.Text
        y.Title = AudioTitleTxt.Text
        y.Album = AlbumTxt.Text
        y.Genre1 = GenreCombo.Text
        y.Genre2 = GenreCombo2.Text
        y.Genre3 = GenreCombo3.Text
        y.StartDate = DateValidFrom.Value
        y.EndDate = DateValidTo.Value

        ' The marker labels hold plain seconds, as set from Player.CurrentPlayTime or from the
        ' grid cells.
        y.AudioStart = CDbl(StartTimeLbl.Text)
        y.IntroMarker = CDbl(IntroTimeLbl.Text)
        y.NextMarker = CDbl(NextMarkLbl.Text)
        y.Year = YearCombo.Text
        y.Notes = Notestxt.Text
        y.DaypartInfo = DayPsrtControl1.GetDaypartString
        y.Sex = SexCombo.Text

        ' An empty year is stored as 0.
        If y.Year = "" Then y.Year = 0

        ' Writemetadata returns False on failure; the grid row has already been updated at this
        ' point, and the buttons below are greyed either way.
        If MetaData1.Writemetadata(AudioPathTxt.Text, y) = False Then
            'Error in metadata. Not saved
            MsgBox("Error writing metadata to file. Changes not saved")
        End If

        But_Save.BackColor = Color.LightGray
        But_SaveMove.BackColor = Color.LightGray

    End Sub

    ''' <summary>
    ''' Reloads the current file from position 0 with the intro and next markers from the labels,
    ''' then starts playback.
    ''' </summary>
    Private Sub Player_LoadItem1(ByVal sender As Object) Handles Player.LoadItem
        Player.loadaudio(AudioPathTxt.Text, 0.0, IntroTimeLbl.Text, NextMarkLbl.Text, AudioArtistTxt.Text, AudioTitleTxt.Text, 1.0F, "", 0, True, False, 0, 0)
        Player.playaudio()
    End Sub

    Private Sub MetaData1_ErrorInMetadata(ByVal msg As String) Handles MetaData1.ErrorInMetadata
    End Sub
    ''' <summary>
    ''' Formats seconds as mm:ss.hh, dropping hours and truncating to hundredths: 83.456 gives 83456
    ''' ms, so "01:23.45"; 3725.5 is 1 h 2 min 5.5 s, so "02:05.50"; 7 ms pads to "007" and shows
    ''' "00".
    ''' </summary>
    Function SecondsToDisplayTime(ByVal seconds As Double)
        Dim ts As System.TimeSpan = New System.TimeSpan(0, 0, 0, 0, seconds * 1000)
        Dim timestring As String

        timestring = ts.Minutes.ToString.PadLeft(2, "0") & ":" & ts.Seconds.ToString.PadLeft(2, "0") & "." & ts.Milliseconds.ToString.PadLeft(3, "0").Substring(0, 2)
        Return timestring
    End Function

    Private Sub StartTimeLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTimeLbl.TextChanged
        ' The label text is converted implicitly to Double for the formatter.
        StartTimeLbl2.Text = SecondsToDisplayTime(StartTimeLbl.Text)
    End Sub

    Private Sub IntroTimeLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroTimeLbl.TextChanged
        ' The intro and next markers may be empty, and then show "0" instead of being formatted.
        If IntroTimeLbl.Text = "" Then
            IntroTimeLbl2.Text = "0"
        Else
            IntroTimeLbl2.Text = SecondsToDisplayTime(IntroTimeLbl.Text)
        End If

    End Sub

    Private Sub NextMarkLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextMarkLbl.TextChanged
        If NextMarkLbl.Text = "" Then
            NextTimeLbl2.Text = "0"
        Else
            NextTimeLbl2.Text = SecondsToDisplayTime(NextMarkLbl.Text)
        End If

    End Sub

    Private Sub ButPlayEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPlayEnd.Click
        Player.ejectaudio()

        ' Plain And evaluates both tests before the file is loaded.
        If Player.CheckFileExists(AudioPathTxt.Text) And AudioGrid.SelectedRows.Count > 0 Then            'Check audio file exists
            Player.loadaudio(AudioPathTxt.Text, 0.0, IntroTimeLbl.Text, NextMarkLbl.Text, AudioArtistTxt.Text, AudioTitleTxt.Text, 1.0F, "", 0, True, False, 0, 0)
            ' Entry 0 holds the duration of the file just loaded.
            Dim ppout As AudioPlayer2010.Player2010.PlayoutInfo = Player.playerinfo.Item(0)
            ' A 200-second track seeks to 185 s, passed on as 185000 ms.
            Dim seekpos As Double = ppout.Duration - 15
            Player.SeekDisplayed(CInt(seekpos * 1000)) 'Play last 15 seconds.
        End If
    End Sub

    Private Sub SetIntroBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetIntroBut.Click
        ' The marker takes the current playback position in seconds, and the change counts as an
        ' unsaved edit.
        IntroTimeLbl.Text = Player.CurrentPlayTime
        somethingchanged()
    End Sub

    Private Sub NextMarkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextMarkBut.Click
        NextMarkLbl.Text = Player.CurrentPlayTime
        somethingchanged()

    End Sub

    Private Sub SetStartBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetStartBut.Click
        StartTimeLbl.Text = Player.CurrentPlayTime
        somethingchanged()
    End Sub
    Private Sub somethingchanged()
        But_Save.BackColor = Color.Red
        But_SaveMove.BackColor = Color.Red
    End Sub
    ''' <summary>
    ''' One handler covers every editable text and date field.
    ''' </summary>
    Private Sub Textboxchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateValidFrom.ValueChanged, DateValidTo.ValueChanged, AudioArtistTxt.TextChanged, GenreCombo.TextChanged, GenreCombo2.TextChanged, GenreCombo3.TextChanged, YearCombo.TextChanged, AudioTitleTxt.TextChanged, AlbumTxt.TextChanged, SexCombo.TextChanged, Notestxt.TextChanged
        If itemloading = False Then
            somethingchanged()
        End If
    End Sub

    Private Sub But_ShowFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_ShowFolder.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox_MovePath.Text = FolderBrowserDialog1.SelectedPath
            ' Saving the setting persists the folder across runs.
            My.Settings.MoveToPath = FolderBrowserDialog1.SelectedPath
            My.Settings.Save()
        End If
    End Sub

    Private Sub But_SaveMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_SaveMove.Click
        Save()
        ' Save runs first because it writes to the path in AudioPathTxt, which no longer exists
        ' after the move. The name is cut at the last backslash (or slash), and that separator is kept:
        ' "D:\In\a.mp3" moved to "E:\Done" becomes "E:\Done\\a.mp3". File.Move throws if the
        ' target already exists.
        System.IO.File.Move(AudioPathTxt.Text, TextBox_MovePath.Text & "\" & AudioPathTxt.Text.ToString.Remove(0, AudioPathTxt.Text.ToString.LastIndexOfAny("\/")))
        ' With the file moved, its row is removed; the grid then picks a new selection, and since
        ' Save already greyed the buttons, no save prompt appears.
        AudioGrid.Rows.Remove(AudioGrid.Rows(selectedrow))
    End Sub

End Class
