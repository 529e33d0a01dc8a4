Imports System.IO
Imports System.Xml.Serialization

Partial Public Class AudioManager
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shown by the export button, which sets its suggested file name each time before showing it.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Restores each grid column's width, visibility and display order from the first table in
    ''' config.xml, found relative to the current working directory. Any failure, such as a missing
    ''' file or an unknown column name, is silently ignored, and rows after the failing one are not
    ''' applied.
    ''' </summary>
    Private Sub DeSerialiseColumnSettings()

        Try
            Dim myDataSet As New DataSet
            ' The serializer is built for the DataSet type, so config.xml must hold a serialized
            ' DataSet whose first table has Name, Width, Visible and Display Index columns.
            Dim mySerializer As New XmlSerializer(myDataSet.GetType)

            Using myFileStream As New FileStream("config.xml", FileMode.Open)


                ' The deserialized DataSet replaces the empty one created above; the empty one
                ' only supplied the type.
                myDataSet = mySerializer.Deserialize(myFileStream)
            End Using

            Dim Table As DataTable
            ' Only the first table is read; any further tables in the file are ignored.
            Table = myDataSet.Tables.Item(0)

            ' Rows are applied in file order. Setting a column's DisplayIndex shifts the other
            ' columns, so the row order affects the final layout.
            For Each row As DataRow In Table.Rows
                DataGridView1.Columns.Item(row.Item("Name")).width = row.Item("Width")
                DataGridView1.Columns.Item(row.Item("Name")).visible = row.Item("Visible")
                DataGridView1.Columns.Item(row.Item("Name")).displayindex = row.Item("Display Index")
            Next

        Catch ex As Exception
        End Try


    End Sub

    Private Sub CatagoryCombo_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CatagoryCombo.TextChanged

        ' This is an exact, case-sensitive match, so "music" leaves the genre pickers disabled.
        If CatagoryCombo.Text = "Music" Then
            GenreCombo.Enabled = True
            GenreCombo2.Enabled = True
            GenreCombo3.Enabled = True
        Else
            GenreCombo.Enabled = False
            GenreCombo2.Enabled = False
            GenreCombo3.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' This box is not in the shared Fields_Changed handler, so it marks the record changed here;
    ''' while an item is loading, somethingchanged leaves Save as it is.
    ''' </summary>
    Private Sub TriggerEventTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriggerEventTextBox.TextChanged
        somethingchanged()
    End Sub

    ''' <summary>
    ''' The menu items are rebuilt from the header texts on opening, so the clicked item's text
    ''' identifies the column to show or hide.
    ''' </summary>
    Private Sub ContextMenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked

        For Each column As DataGridViewColumn In DataGridView1.Columns
            ' Columns are matched by header text, so every column sharing that header is toggled.
            If column.HeaderText = e.ClickedItem.Text Then
                column.Visible = Not column.Visible
            End If
        Next
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' The menu is rebuilt on every opening so the ticks match the current column visibility.
        ContextMenuStrip1.Items.Clear()

        For Each column As DataGridViewColumn In DataGridView1.Columns
            ' Each item's tick is a snapshot taken at opening; clicking flips the column, and the
            ' new state shows the next time the menu opens.
            Dim Tempitem As New ToolStripMenuItem

            Tempitem.Text = column.HeaderText
            Tempitem.Checked = column.Visible

            ContextMenuStrip1.Items.Add(Tempitem)
        Next
    End Sub

    Private Sub Button_ExportList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExportList.Click
        SaveFileDialog1.FileName = "Audio.txt"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' The writer overwrites an existing file of the chosen name.
                Using mystream As New IO.StreamWriter(SaveFileDialog1.FileName)
                    ' Rows are written in the grid's current order, one line per grid row.
                    For Each row As DataGridViewRow In DataGridView1.Rows
                        ' Artist and title are joined by one space, e.g. "Adele" and "Hello" give
                        ' "Adele Hello".
                        mystream.WriteLine(row.Cells("Artist").Value & " " & row.Cells("Title").Value)
                    Next
                End Using
            Catch ex As Exception
                ' A write failure is reported and the export stops; lines already written stay in
                ' the file.
                MsgBox(ex.Message)

            End Try
        End If


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub FadeDurationComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FadeDurationComboBox.SelectedIndexChanged
        somethingchanged()
    End Sub

    Private Sub AudioManager_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub AudioManager_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The grid keeps 430 pixels clear, e.g. a 600-pixel-high control gives a 170-pixel grid.
        DataGridView1.Height = Me.Height - 430

    End Sub

    ''' <summary>
    ''' Marks the record changed by turning Save red; filling the editor from a row changes nothing.
    ''' </summary>
    Private Sub somethingchanged()
        ' itemloading is raised by AudioManager_Load and LoadItem while they fill controls, so the
        ' change events that filling fires do not mark the record.
        If itemloading = False Then But_Save.BackColor = Color.Red
    End Sub

    Private Sub AudioManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Filling the combos below fires their change events; with itemloading set, these do not
        ' turn Save red.
        itemloading = True
        ' Both lookup tables must be filled before the loops below read them.
        CatagoriesTableAdapter.Fill(PlayoutDataSet.Catagories)
        GenresTableAdapter.Fill(PlayoutDataSet.Genres)

        ' Index 0 of each filter combo is "All", which ApplyFilter treats as no filter.
        ComboFilterBy.Items.Add("All")
        For Each row As playoutDataSet.CatagoriesRow In PlayoutDataSet.Catagories
            CatagoryCombo.Items.Add(row.Catagories)
            ComboFilterBy.Items.Add(row.Catagories)
        Next
        ' The blank entry lets a second or third genre be cleared.
        GenreCombo.Items.Add("")
        GenreCombo2.Items.Add("")
        GenreCombo3.Items.Add("")
        ComboFilterByGenre.Items.Add("All")
        For Each row As playoutDataSet.GenresRow In PlayoutDataSet.Genres
            GenreCombo.Items.Add(row.Genre)
            GenreCombo2.Items.Add(row.Genre)
            GenreCombo3.Items.Add(row.Genre)
            ComboFilterByGenre.Items.Add(row.Genre)
        Next

        ' The four-digit year text converts implicitly to an Integer.
        Dim currentyear As Integer = Now.ToString("yyyy")
        ' The years run from the current one downwards; the loop stops once the counter reaches
        ' 1950, so 1951 is the earliest year listed.
        Do
            YearCombo.Items.Add(currentyear)
            currentyear = currentyear - 1
        Loop Until currentyear = 1950

        ' The names are the ones set on the Settings tab, as the clock editor reads them.
        TempoCombo.Items.AddRange(Form1.GetExternalString("Names_Tempo", "").Split("|"))
        ' An unset name list gives one blank item, since splitting an empty string yields a single
        ' empty piece.
        ThemeCombo.Items.AddRange(Form1.GetExternalString("Names_Theme", "").Split("|"))
        MoodCombo.Items.AddRange(Form1.GetExternalString("Names_Mood", "").Split("|"))

        ' Each of these assignments fires Filters_SelectedIndexChanged, so ApplyFilter runs here
        ' on the still-empty Audio table.
        ComboFilterBy.SelectedIndex = 0
        ComboFilterByGenre.SelectedIndex = 0
        SpecialFilterCombo.SelectedIndex = 0
        itemloading = False

        ' Column settings are restored only after the combos are filled and itemloading is
        ' cleared.
        DeSerialiseColumnSettings()
        ' Assigning the WithEvents field connects the DoWork and RunWorkerCompleted handlers, and
        ' it must happen before RefreshAudio, which reads IsBusy.
        selectaudio = New System.ComponentModel.BackgroundWorker
        RefreshAudio()
    End Sub

#Region "Grid and filters"

    ''' <summary>
    ''' Reads the whole Audio table on the selectaudio worker; the grid is filled when it completes.
    ''' </summary>
    Private Sub RefreshAudio()
        ' A refresh requested while one is running is dropped, not queued.
        If selectaudio.IsBusy Then Exit Sub
        Button_Refresh.Enabled = False
        selectaudio.RunWorkerAsync()
    End Sub

    Private Sub selectaudio_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles selectaudio.DoWork
        ' Runs off the UI thread, so the table is only returned through e.Result; merging into the
        ' bound dataset waits for the completion handler.
        e.Result = AudioTableAdapter.GetData()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread, because the worker is started from it, so the bound table and
    ''' controls can be touched here.
    ''' </summary>
    Private Sub selectaudio_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles selectaudio.RunWorkerCompleted
        Button_Refresh.Enabled = True
        ' On a failed read the grid keeps its previous rows.
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Exit Sub
        End If
        ' The grid keeps the item being edited selected, and the editor keeps what it shows.
        IgnoreSelectionChange = True
        ' Clearing before merging removes rows deleted elsewhere; merging alone would keep them.
        PlayoutDataSet.Audio.Clear()
        PlayoutDataSet.Audio.Merge(e.Result)
        ' Find gives -1 when no row has that ID, for example before any item has been loaded, when
        ' CurrentEditingID is still 0.
        AudioBindingSource.Position = AudioBindingSource.Find("ID", CurrentEditingID)
        IgnoreSelectionChange = False
        ' The filter string and item count are applied again to the new rows.
        ApplyFilter()
    End Sub

    Private Sub Button_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Refresh.Click
        RefreshAudio()
    End Sub

    ''' <summary>
    ''' Reads one Audio row again into the grid's table, after it has been written.
    ''' </summary>
    Private Sub ReloadRow(ByVal id As Integer)
        ' Because the Audio table has ID as its key, Fill updates the existing row with that ID in
        ' place instead of adding a second copy.
        Dim adapter As New SqlClient.SqlDataAdapter("SELECT * FROM Audio WHERE ID = @id", My.Settings.playoutConnectionString)
        adapter.SelectCommand.Parameters.AddWithValue("@id", id)
        adapter.Fill(PlayoutDataSet.Audio)
    End Sub

    ''' <summary>
    ''' Joins the category, genre, text and special filters into the grid's row filter.
    ''' </summary>
    Private Sub ApplyFilter()
        ' Each active filter adds one clause; the clauses are later joined with AND.
        Dim parts As New List(Of String)
        ' Single quotes are doubled so that a name such as O'Brien stays inside the string literal
        ' of the filter expression.
        If ComboFilterBy.SelectedIndex > 0 Then parts.Add("Category = '" & ComboFilterBy.Text.Replace("'", "''") & "'")
        If ComboFilterByGenre.SelectedIndex > 0 Then
            Dim g As String = "'" & ComboFilterByGenre.Text.Replace("'", "''") & "'"
            parts.Add("(Genre = " & g & " OR Genre2 = " & g & " OR Genre3 = " & g & ")")
        End If
        If FilterTextBox.Text <> "" Then
            ' LIKE wildcards and brackets in the typed text are wrapped in brackets so that they
            ' match literally; for example, typing 50% gives the pattern '%50[%]%'.
            Dim t As String = "'%" & System.Text.RegularExpressions.Regex.Replace(FilterTextBox.Text.Replace("'", "''"), "[\[\]\*%]", "[$0]") & "%'"
            parts.Add("(Artist LIKE " & t & " OR Title LIKE " & t & ")")
        End If
        ' Index 0 adds no clause; each later index selects one fixed condition.
        Select Case SpecialFilterCombo.SelectedIndex
            Case 1 : parts.Add("DisabledInAuto = 1")
            Case 2 : parts.Add("DateLastPlayed IS NULL")
            ' Dates use the sortable "s" format inside # delimiters, as DataColumn expressions
            ' need; this keeps items never played or not played in the last 30 days.
            Case 3 : parts.Add("(DateLastPlayed IS NULL OR DateLastPlayed < #" & Now.AddDays(-30).ToString("s") & "#)")
            Case 4 : parts.Add("DateAdded >= #" & Now.AddDays(-7).ToString("s") & "#")
            ' ISNULL turns a null into an empty string, so null and blank genres both match.
            Case 5 : parts.Add("ISNULL(Genre, '') = ''")
            Case 6 : parts.Add("ISNULL(Category, '') = ''")
            Case 7 : parts.Add("DateValidFrom > #" & Now.ToString("s") & "#")
            Case 8 : parts.Add("DateValidTo < #" & Now.ToString("s") & "#")
            ' Matches items whose dayparting string has at least one off hour; a string of all 1s
            ' (on every hour) does not match.
            Case 9 : parts.Add("Dayparting LIKE '%0%'")
            Case 10 : parts.Add("ISNULL(Intro, 0) = 0")
        End Select
        ' With no active filters the string is empty, and an empty Filter shows every row.
        filterstr = String.Join(" AND ", parts)
        AudioBindingSource.Filter = filterstr
        ' The count is read after the filter is applied, so it is the number of rows shown.
        Label_SongCount.Text = "Items : " & AudioBindingSource.Count
    End Sub

    ''' <summary>
    ''' All three combos share this handler; only the text box waits for Timer_Search.
    ''' </summary>
    Private Sub Filters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFilterBy.SelectedIndexChanged, ComboFilterByGenre.SelectedIndexChanged, SpecialFilterCombo.SelectedIndexChanged
        ApplyFilter()
    End Sub

    Private Sub FilterTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterTextBox.TextChanged
        ' Typing restarts the wait, so the grid is filtered once the typing pauses.
        Timer_Search.Stop()
        Timer_Search.Start()
    End Sub

    Private Sub Timer_Search_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Search.Tick
        ' The timer is stopped first, so each pause in typing filters once rather than on every
        ' tick.
        Timer_Search.Stop()
        ApplyFilter()
    End Sub

#End Region

#Region "Editor"

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Set while the grid's table is refilled or rows are reloaded, so that rebinding does not
        ' reload the editor or overwrite unsaved edits.
        If IgnoreSelectionChange Then Exit Sub
        ' Only a single selected row is loaded; with several rows or none, the editor is disabled,
        ' while the delete and bulk-change buttons still use the selection.
        If DataGridView1.SelectedRows.Count = 1 Then
            GroupBox1.Enabled = True
            LoadItem(CType(DataGridView1.SelectedRows(0).DataBoundItem, DataRowView).Row)
        Else
            GroupBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns IfNull, an empty string unless given, in place of a database null, so that the value
    ''' can go into text properties and string lookups.
    ''' </summary>
    Private Function CheckDBNull(ByVal Input As Object, Optional ByVal IfNull As Object = "") As Object
        If Input Is DBNull.Value Then Return IfNull Else Return Input
    End Function

    ''' <summary>
    ''' Fills both editor pages and the preview player from an Audio row.
    ''' </summary>
    Private Sub LoadItem(ByVal row As DataRow)
        ' Every control assignment below fires a change event; with itemloading set,
        ' somethingchanged leaves Save unmarked.
        itemloading = True
        PreviousEditingRow = CurrentEditingRow
        ' The grid index of the selected row is stored, not a position in the table.
        CurrentEditingRow = DataGridView1.SelectedRows(0).Index
        ' CurrentEditingID identifies the item for saving, history, crossfade detection and
        ' re-selection after a refresh.
        CurrentEditingID = row.Item("ID")
        With row
            ' These three columns are assigned without CheckDBNull.
            AudioPathTxt.Text = .Item("AudioPath")
            AudioArtistTxt.Text = .Item("Artist")
            AudioTitleTxt.Text = .Item("Title")
            CatagoryCombo.Text = CheckDBNull(.Item("Category"))
            ' A null genre becomes "", which matches the blank first entry; a genre not in the
            ' list gives -1, which clears the selection.
            GenreCombo.SelectedIndex = GenreCombo.FindStringExact(CheckDBNull(.Item("Genre")))
            GenreCombo2.SelectedIndex = GenreCombo2.FindStringExact(CheckDBNull(.Item("Genre2")))
            GenreCombo3.SelectedIndex = GenreCombo3.FindStringExact(CheckDBNull(.Item("Genre3")))
            SexCombo.SelectedIndex = SexCombo.FindStringExact(CheckDBNull(.Item("Sex")))
            YearCombo.SelectedIndex = YearCombo.FindStringExact(CheckDBNull(.Item("Year")))
            PRSTxt.Text = CheckDBNull(.Item("PRSInfo"))
            AlbumTxt.Text = CheckDBNull(.Item("Album"))
            Notestxt.Text = CheckDBNull(.Item("Notes"))
            ' A missing start date becomes the picker's MinDate, and a missing end date its
            ' MaxDate, so an item with no dates shows an open range.
            DateValidFrom.Value = CheckDBNull(.Item("DateValidFrom"), DateValidFrom.MinDate)
            DateValidTo.Value = CheckDBNull(.Item("DateValidTo"), DateValidTo.MaxDate)
            ' A row without dayparting is on at every hour of the week.
            DayPartControl.SetDayPartString(CheckDBNull(.Item("Dayparting"), StrDup(168, "1")))
            ' Null becomes 0, so only a stored 1 ticks the hold box.
            CheckBoxHold.Checked = (CheckDBNull(.Item("DisabledInAuto"), 0) = 1)
            AddedTxt.Text = CheckDBNull(.Item("DateAdded"))
            ModifiedTxt.Text = CheckDBNull(.Item("DateLastModified"))
            PlayedTxt.Text = CheckDBNull(.Item("DateLastPlayed"))
            DisplayTimeTxt.Text = CheckDBNull(.Item("DisplayTime"))
            ' The markers are stored as numbers of seconds; setting these labels fires their
            ' TextChanged handlers, which fill the formatted labels.
            StartTimeLbl.Text = CDbl(CheckDBNull(.Item("PlayStartTime"), 0))
            IntroTimeLbl.Text = CDbl(CheckDBNull(.Item("Intro"), 0))
            NextMarkLbl.Text = CDbl(CheckDBNull(.Item("Next"), 0))

            EndTypeCombo.SelectedIndex = EndTypeCombo.FindStringExact(CheckDBNull(.Item("EndType")))
            TempoCombo.SelectedIndex = TempoCombo.FindStringExact(CheckDBNull(.Item("Tempo")))
            MoodCombo.SelectedIndex = MoodCombo.FindStringExact(CheckDBNull(.Item("Mood")))
            ThemeCombo.SelectedIndex = ThemeCombo.FindStringExact(CheckDBNull(.Item("Theme")))
            IntroSweeprCombo.SelectedIndex = IntroSweeprCombo.FindStringExact(CheckDBNull(.Item("IntroSweeper")))
            ' Val reads the leading number of the stored text and gives 0 when there is none.
            ChartPosNumericUpDown.Value = Val(CheckDBNull(.Item("ChartPosition")))
            ReplayGainNumericUpDown.Value = CheckDBNull(.Item("ReplayGain"), 0)
            MusicBrainzTxt.Text = CheckDBNull(.Item("MusicBrainzID"))
            ISRCTxt.Text = CheckDBNull(.Item("ISRC"))
            SocialMediaTxt.Text = CheckDBNull(.Item("SocialMessage"))
            URLTxt.Text = CheckDBNull(.Item("URL"))
            TriggerEventTextBox.Text = CheckDBNull(.Item("TriggerEvent"))
            TotalPlaysTxt.Text = CheckDBNull(.Item("TotalPlays"))

            ' The playout's fade options, kept in the XML column.
            FadePlayingComboBox.SelectedIndex = -1
            FadeDurationComboBox.SelectedIndex = -1
            ' An empty or null XML value, or a missing node, throws and is ignored; if FadePlaying
            ' is found but FadeDuration is not, the first combo keeps its match and the second
            ' stays at -1.
            Try
                Dim doc As New Xml.XmlDocument
                doc.LoadXml(CheckDBNull(.Item("XML")))
                FadePlayingComboBox.SelectedIndex = FadePlayingComboBox.FindStringExact(doc.SelectSingleNode("//FadePlaying").InnerText)
                FadeDurationComboBox.SelectedIndex = FadeDurationComboBox.FindStringExact(doc.SelectSingleNode("//FadeDuration").InnerText)
            Catch ex As Exception
            End Try
        End With

        ' The previous item is ejected before the new one is loaded; whether it starts playing
        ' follows the auto-play box.
        Player.ejectaudio()
        Player.loadaudio(AudioPathTxt.Text, 0, IntroTimeLbl.Text, NextMarkLbl.Text, AudioArtistTxt.Text, AudioTitleTxt.Text, 1.0F, CatagoryCombo.Text, CurrentEditingID, CheckBoxAutoPlay.Checked, False, 0, 0)
        ' The fields now match the stored row, so Save is shown as unchanged.
        But_Save.BackColor = Color.LightGray
        itemloading = False
    End Sub

    ''' <summary>
    ''' One handler serves the editor fields; the fade duration and trigger event boxes have their
    ''' own handlers, which do the same thing.
    ''' </summary>
    Private Sub Fields_Changed() Handles AlbumTxt.TextChanged, AudioArtistTxt.TextChanged, AudioTitleTxt.TextChanged, ISRCTxt.TextChanged, MusicBrainzTxt.TextChanged, Notestxt.TextChanged, PRSTxt.TextChanged, SocialMediaTxt.TextChanged, URLTxt.TextChanged,
            CatagoryCombo.SelectedIndexChanged, EndTypeCombo.SelectedIndexChanged, GenreCombo.SelectedIndexChanged, GenreCombo2.SelectedIndexChanged, GenreCombo3.SelectedIndexChanged, IntroSweeprCombo.SelectedIndexChanged, MoodCombo.SelectedIndexChanged,
            SexCombo.SelectedIndexChanged, TempoCombo.SelectedIndexChanged, ThemeCombo.SelectedIndexChanged, YearCombo.SelectedIndexChanged, FadePlayingComboBox.SelectedIndexChanged,
            DateValidFrom.ValueChanged, DateValidTo.ValueChanged, CheckBoxHold.CheckedChanged, ChartPosNumericUpDown.ValueChanged, ReplayGainNumericUpDown.ValueChanged, DayPartControl.DaypartChanged
        somethingchanged()
    End Sub

    ''' <summary>
    ''' Writes the editor's fields to the Audio row being edited. Columns the playout keeps (plays,
    ''' last played) are left as they are in the database.
    ''' </summary>
    Private Sub But_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Save.Click
        ' 0 means no item has been loaded into the editor.
        If CurrentEditingID = 0 Then Exit Sub
        Dim con As New SqlClient.SqlConnection(My.Settings.playoutConnectionString)
        con.Open()
        Dim cmd As New SqlClient.SqlCommand("UPDATE Audio SET Artist=@Artist, Title=@Title, Category=@Category, Genre=@Genre, Genre2=@Genre2, Genre3=@Genre3, Sex=@Sex, PRSInfo=@PRSInfo, Year=@Year, Album=@Album, Notes=@Notes, DateValidFrom=@DateValidFrom, DateValidTo=@DateValidTo, Dayparting=@Dayparting, DisabledInAuto=@DisabledInAuto, PlayStartTime=@PlayStartTime, Intro=@Intro, Next=@Next, DisplayTime=@DisplayTime, EndType=@EndType, Tempo=@Tempo, Mood=@Mood, Theme=@Theme, ChartPosition=@ChartPosition, MusicBrainzID=@MusicBrainzID, IntroSweeper=@IntroSweeper, ISRC=@ISRC, ReplayGain=@ReplayGain, SocialMessage=@SocialMessage, URL=@URL, TriggerEvent=@TriggerEvent, XML=@XML, DateLastModified=@DateLastModified WHERE ID=@ID", con)
        With cmd.Parameters
            .AddWithValue("@Artist", AudioArtistTxt.Text)
            .AddWithValue("@Title", AudioTitleTxt.Text)
            .AddWithValue("@Category", CatagoryCombo.Text)
            .AddWithValue("@Genre", GenreCombo.Text)
            .AddWithValue("@Genre2", GenreCombo2.Text)
            .AddWithValue("@Genre3", GenreCombo3.Text)
            .AddWithValue("@Sex", SexCombo.Text)
            .AddWithValue("@PRSInfo", PRSTxt.Text)
            .AddWithValue("@Year", YearCombo.Text)
            .AddWithValue("@Album", AlbumTxt.Text)
            .AddWithValue("@Notes", Notestxt.Text)
            ' The dates are typed explicitly as DateTime; the other values take the type that
            ' AddWithValue infers from the control value.
            .Add("@DateValidFrom", SqlDbType.DateTime).Value = DateValidFrom.Value
            .Add("@DateValidTo", SqlDbType.DateTime).Value = DateValidTo.Value
            .AddWithValue("@Dayparting", DayPartControl.GetDaypartString())
            .AddWithValue("@DisabledInAuto", If(CheckBoxHold.Checked, 1, 0))
            .AddWithValue("@PlayStartTime", CDbl(StartTimeLbl.Text))
            .AddWithValue("@Intro", CDbl(IntroTimeLbl.Text))
            .AddWithValue("@Next", CDbl(NextMarkLbl.Text))
            ' Duration is not edited here, so it is taken from the cached grid row, with 0 when it
            ' is null, and combined with the current start and Next markers.
            .AddWithValue("@DisplayTime", GetDisplaytime(CheckDBNull(PlayoutDataSet.Audio.FindByID(CurrentEditingID).Item("Duration"), 0), StartTimeLbl.Text, NextMarkLbl.Text))
            .AddWithValue("@EndType", EndTypeCombo.Text)
            .AddWithValue("@Tempo", TempoCombo.Text)
            .AddWithValue("@Mood", MoodCombo.Text)
            .AddWithValue("@Theme", ThemeCombo.Text)
            .AddWithValue("@ChartPosition", ChartPosNumericUpDown.Value.ToString)
            .AddWithValue("@MusicBrainzID", MusicBrainzTxt.Text)
            .AddWithValue("@IntroSweeper", IntroSweeprCombo.Text)
            .AddWithValue("@ISRC", ISRCTxt.Text)
            .AddWithValue("@ReplayGain", CInt(ReplayGainNumericUpDown.Value))
            .AddWithValue("@SocialMessage", SocialMediaTxt.Text)
            .AddWithValue("@URL", URLTxt.Text)
            .AddWithValue("@TriggerEvent", TriggerEventTextBox.Text)
            ' The XML is built by concatenating strings in the shape that LoadItem reads back with
            ' //FadePlaying and //FadeDuration.
            .AddWithValue("@XML", "<Audio><FadePlaying>" & FadePlayingComboBox.Text & "</FadePlaying><FadeDuration>" & FadeDurationComboBox.Text & "</FadeDuration></Audio>")
            .Add("@DateLastModified", SqlDbType.DateTime).Value = Now()
            .AddWithValue("@ID", CurrentEditingID)
        End With
        cmd.ExecuteNonQuery()
        con.Close()

        ' The row is read back so the grid shows the saved values and the new modified time;
        ' IgnoreSelectionChange keeps that from reloading the editor.
        But_Save.BackColor = Color.LightGray
        IgnoreSelectionChange = True
        ReloadRow(CurrentEditingID)
        IgnoreSelectionChange = False
    End Sub

    ''' <summary>
    ''' Play length from the start point to the Next marker, or to the end when no Next marker is set.
    ''' </summary>
    Private Function GetDisplaytime(ByVal Duration As Double, ByVal Starttime As Double, ByVal NextMarker As Double) As String
        ' With a Next marker this equals NextMarker minus Starttime; for example, Duration 200,
        ' start 5 and Next 190 give 195 - 10 = 185 s, returned as 00:03:05, and with no marker the
        ' result is 195 s, or 00:03:15.
        Dim MathAmount As Double = Duration - Starttime
        If NextMarker > 0 Then MathAmount = MathAmount - (Duration - NextMarker)
        ' A TimeSpan tick is 100 ns, so seconds are multiplied by 10,000,000; fractions of a
        ' second are dropped from the text.
        Dim ts As New TimeSpan(CType(MathAmount * 10000000, Long))
        Return ts.Hours.ToString("00") + ":" + ts.Minutes.ToString("00") + ":" + ts.Seconds.ToString("00")
    End Function

    Private Sub But_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Delete.Click
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        ' The question shows how many rows are selected, and anything but Yes cancels.
        If MsgBox("Delete the " & DataGridView1.SelectedRows.Count & " selected item(s) from the audio library ?", vbYesNo) <> vbYes Then Exit Sub
        Player.ejectaudio()
        ' Rows are collected first, because removing them from the table changes the grid's
        ' selection while it would be iterated.
        Dim rows As New List(Of DataRow)
        For Each gridrow As DataGridViewRow In DataGridView1.SelectedRows
            rows.Add(CType(gridrow.DataBoundItem, DataRowView).Row)
        Next
        Dim con As New SqlClient.SqlConnection(My.Settings.playoutConnectionString)
        con.Open()
        Dim cmd As New SqlClient.SqlCommand("DELETE FROM Audio WHERE ID = @ID", con)
        ' One command is reused, with only the ID value changing for each row.
        cmd.Parameters.Add("@ID", SqlDbType.Int)
        For Each row As DataRow In rows
            cmd.Parameters("@ID").Value = row.Item("ID")
            cmd.ExecuteNonQuery()
            ' Each row is removed from the local table only after its DELETE has run, so the grid
            ' needs no refresh.
            PlayoutDataSet.Audio.Rows.Remove(row)
        Next
        con.Close()
        ' Updated directly, because no refresh or ApplyFilter follows a delete.
        Label_SongCount.Text = "Items : " & AudioBindingSource.Count
    End Sub

    ''' <summary>
    ''' Sets each field ticked in the bulk-change dialog on every selected item.
    ''' </summary>
    Private Sub Button_BulkChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BulkChange.Click
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        Dim f As New AudioManager_BulkChange
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim sets As New List(Of String)
        Dim cmd As New SqlClient.SqlCommand
        With f
            ' Each ticked field adds both its SET clause and its parameter, so clauses and
            ' parameters always stay paired.
            If .CheckBox_Artist.Checked Then sets.Add("Artist=@Artist") : cmd.Parameters.AddWithValue("@Artist", .TextBox_Artist.Text)
            If .CheckBox_Title.Checked Then sets.Add("Title=@Title") : cmd.Parameters.AddWithValue("@Title", .TextBox_Title.Text)
            If .CheckBox_Category.Checked Then sets.Add("Category=@Category") : cmd.Parameters.AddWithValue("@Category", .ComboBox_Category.Text)
            If .CheckBox_Genre1.Checked Then sets.Add("Genre=@Genre") : cmd.Parameters.AddWithValue("@Genre", .ComboBox_Genre1.Text)
            If .CheckBox_Genre2.Checked Then sets.Add("Genre2=@Genre2") : cmd.Parameters.AddWithValue("@Genre2", .ComboBox_Genre2.Text)
            If .CheckBox_Genre3.Checked Then sets.Add("Genre3=@Genre3") : cmd.Parameters.AddWithValue("@Genre3", .ComboBox_Genre3.Text)
            If .CheckBox_Album.Checked Then sets.Add("Album=@Album") : cmd.Parameters.AddWithValue("@Album", .TextBox_Album.Text)
            If .CheckBox_ValidFrom.Checked Then sets.Add("DateValidFrom=@DateValidFrom") : cmd.Parameters.Add("@DateValidFrom", SqlDbType.DateTime).Value = .DateTimePicker_ValidFrom.Value
            If .CheckBox_ValidTo.Checked Then sets.Add("DateValidTo=@DateValidTo") : cmd.Parameters.Add("@DateValidTo", SqlDbType.DateTime).Value = .DateTimePicker_ValidTo.Value
            If .CheckBox_Year.Checked Then sets.Add("Year=@Year") : cmd.Parameters.AddWithValue("@Year", .ComboBox_Year.Text)
            ' Only the text "True" sets hold on; any other choice clears it.
            If .CheckBox_OnHold.Checked Then sets.Add("DisabledInAuto=@DisabledInAuto") : cmd.Parameters.AddWithValue("@DisabledInAuto", If(.ComboBox_OnHold.Text = "True", 1, 0))
        End With
        ' With nothing ticked, no UPDATE is run.
        If sets.Count = 0 Then Exit Sub

        Dim ids As New List(Of Integer)
        For Each gridrow As DataGridViewRow In DataGridView1.SelectedRows
            ' IDs are read from the grid cells before any row is reloaded, because reloading
            ' changes the bound rows.
            ids.Add(gridrow.Cells("ID").Value)
        Next
        cmd.Connection = New SqlClient.SqlConnection(My.Settings.playoutConnectionString)
        cmd.Connection.Open()
        ' The SET list is known only after the dialog is read, so the text is built here;
        ' DateLastModified is always added.
        cmd.CommandText = "UPDATE Audio SET " & String.Join(", ", sets) & ", DateLastModified=@DateLastModified WHERE ID=@ID"
        cmd.Parameters.Add("@DateLastModified", SqlDbType.DateTime).Value = Now()
        ' The ID parameter is added without a value and set for each item in the loop.
        cmd.Parameters.Add("@ID", SqlDbType.Int)
        For Each id As Integer In ids
            cmd.Parameters("@ID").Value = id
            cmd.ExecuteNonQuery()
        Next
        cmd.Connection.Close()
        IgnoreSelectionChange = True
        ' Each changed row is read back into the grid's table, keyed by ID.
        For Each id As Integer In ids
            ReloadRow(id)
        Next
        IgnoreSelectionChange = False
        ' The editor shows the changed values when it holds one of the items.
        DataGridView1_SelectionChanged(DataGridView1, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Lists the item's entries in the audit log, newest first.
    ''' </summary>
    Private Sub But_ShowHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_ShowHistory.Click
        ' Does nothing until an item has been loaded into the editor.
        If CurrentEditingID = 0 Then Exit Sub
        Dim adapter As New SqlClient.SqlDataAdapter("SELECT DateTime, EventType, WorkstationName FROM AuditTransactions WHERE AudioID = @id ORDER BY DateTime DESC", My.Settings.playoutConnectionString)
        adapter.SelectCommand.Parameters.AddWithValue("@id", CurrentEditingID)
        Dim history As New DataTable
        adapter.Fill(history)
        Dim message As String = AudioArtistTxt.Text & " - " & AudioTitleTxt.Text & " : " & history.Rows.Count & " entries" & vbCrLf
        ' The header gives the total, but only the newest 30 entries are listed; for example, 45
        ' entries show as "45 entries" followed by 30 lines.
        For i As Integer = 0 To Math.Min(history.Rows.Count, 30) - 1
            With history.Rows(i)
                message = message & vbCrLf & .Item("DateTime").ToString & "  " & .Item("EventType").ToString & "  " & .Item("WorkstationName").ToString
            End With
        Next
        MsgBox(message, MsgBoxStyle.Information, "History")
    End Sub

#End Region

#Region "Preview player and cue markers"

    Private Sub Player_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Player.Load
        ' The playout's path substitution, so that paths stored for the studio machines play here.
        filesearch = Form1.GetExternalString("AudioSearchPath", "")
        filereplace = Form1.GetExternalString("AudioSubstitutionPath", "")
        ' The player applies the search and replace to each path it loads; the crossfade detector
        ' applies the same pair itself.
        Player.Filepath_Search = filesearch
        Player.Filepath_Replace = filereplace
        Player.VisibleSeqDump = False
    End Sub

    ''' <summary>
    ''' Unlike LoadItem, which follows the auto-play box, this always starts playback.
    ''' </summary>
    Private Sub Player_LoadItem1(ByVal sender As Object) Handles Player.LoadItem
        ' Play on an empty deck loads the item being edited again and plays it.
        Player.loadaudio(AudioPathTxt.Text, 0, IntroTimeLbl.Text, NextMarkLbl.Text, AudioArtistTxt.Text, AudioTitleTxt.Text, 1.0F, CatagoryCombo.Text, CurrentEditingID, True, False, 0, 0)
    End Sub

    Function SecondsToDisplayTime(ByVal seconds As Double) As String
        ' Seconds become whole milliseconds; hours are dropped from the text, so a marker past an
        ' hour shows only minutes and seconds.
        Dim ts As New TimeSpan(0, 0, 0, 0, seconds * 1000)
        ' Milliseconds are padded to three digits and cut to two, so 5.07 s gives 5070 ms and then
        ' "00:05.07", and 83.456 s gives "01:23.45".
        Return ts.Minutes.ToString.PadLeft(2, "0") & ":" & ts.Seconds.ToString.PadLeft(2, "0") & "." & ts.Milliseconds.ToString.PadLeft(3, "0").Substring(0, 2)
    End Function

    ''' <summary>
    ''' Set whenever the numeric label changes, including while LoadItem fills it.
    ''' </summary>
    Private Sub StartTimeLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTimeLbl.TextChanged
        StartTimeLbl2.Text = SecondsToDisplayTime(StartTimeLbl.Text)
    End Sub

    Private Sub IntroTimeLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroTimeLbl.TextChanged
        IntroTimeLbl2.Text = SecondsToDisplayTime(IntroTimeLbl.Text)
    End Sub

    Private Sub NextMarkLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextMarkLbl.TextChanged
        NextTimeLbl2.Text = SecondsToDisplayTime(NextMarkLbl.Text)
    End Sub

    Private Sub SetStartBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetStartBut.Click
        ' The marker is the player's current position, in seconds.
        StartTimeLbl.Text = Player.CurrentPlayTime
        somethingchanged()
    End Sub

    Private Sub SetIntroBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetIntroBut.Click
        IntroTimeLbl.Text = Player.CurrentPlayTime
        somethingchanged()
    End Sub

    Private Sub NextMarkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextMarkBut.Click
        NextMarkLbl.Text = Player.CurrentPlayTime
        somethingchanged()
    End Sub

    Private Sub But_DetectCrossfade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DetectCrossfade.Click
        If CurrentEditingID = 0 Then Exit Sub
        Dim path As String = AudioPathTxt.Text
        ' The same search and replace the player uses, so the file read is the one the preview
        ' plays.
        If filesearch <> "" Then path = path.Replace(filesearch, filereplace)
        ' The RMS level in dBFS of each 50 ms window, all channels together.
        Dim levels As New List(Of Double)
        Try
            Using reader As New NAudio.Wave.WaveFileReader(path)
                ' One window is a twentieth of a second of frames; at 44100 Hz that is 2205
                ' frames, or 50 ms.
                Dim window As Integer = reader.WaveFormat.SampleRate \ 20
                Dim sum As Double = 0, frames As Integer = 0
                ' Each frame holds one sample per channel, and the loop ends when the reader
                ' returns Nothing at the end of the file.
                Dim frame As Single() = reader.ReadNextSampleFrame()
                While frame IsNot Nothing
                    For Each s As Single In frame
                        sum += s * s
                    Next
                    frames += 1
                    If frames = window Then
                        ' The mean square is taken over every sample in the window; adding 1E-20
                        ' keeps Log10 finite, so pure silence gives -200 dBFS. A partial window
                        ' left at the end is dropped.
                        levels.Add(10 * Math.Log10(sum / (frames * frame.Length) + 1.0E-20))
                        sum = 0 : frames = 0
                    End If
                    frame = reader.ReadNextSampleFrame()
                End While
            End Using
        Catch ex As Exception
            ' A file that WaveFileReader can't open, such as one that is not a WAV file, is
            ' reported and the markers are left unchanged.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Next goes at the end of the last window above -30 dBFS; the track fades when more than 2 s pass
        ' between the last window within 10 dB of its loudest one and that point, else it ends.
        Dim lastSound As Integer = levels.FindLastIndex(Function(l) l > -30)
        ' If no window rises above -30 dBFS, nothing is changed.
        If lastSound < 0 Then Exit Sub
        Dim loud As Double = levels.Max() - 10
        Dim lastLoud As Integer = levels.FindLastIndex(Function(l) l > loud)
        ' A window index becomes seconds; for example, a last sound at index 3599 puts Next at
        ' 3600 / 20 = 180 s.
        NextMarkLbl.Text = (lastSound + 1) / 20
        ' For example, lastLoud 3500 and lastSound 3599 give 99 / 20 = 4.95 s, which is more than
        ' 2, so the end type is Fade; if the combo lacks the name, the index becomes -1.
        EndTypeCombo.SelectedIndex = EndTypeCombo.FindStringExact(If((lastSound - lastLoud) / 20 > 2, "Fade", "End"))
        ' itemloading is clear here, so the new markers mark the record unsaved.
        somethingchanged()
    End Sub

    Private Sub ButPlayEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPlayEnd.Click
        ' The deck is emptied first so the seek below applies to the freshly loaded item.
        Player.ejectaudio()
        ' The existence check is the player's, which may apply its path substitution.
        If Player.CheckFileExists(AudioPathTxt.Text) Then
            ' Deck 0 is read for the duration after this load, in seconds; for example, a 200 s
            ' item seeks to 185000 ms.
            Player.loadaudio(AudioPathTxt.Text, 0, IntroTimeLbl.Text, NextMarkLbl.Text, AudioArtistTxt.Text, AudioTitleTxt.Text, 1.0F, CatagoryCombo.Text, CurrentEditingID, True, False, 0, 0)
            ' Plays the last 15 seconds; the seek is in milliseconds.
            Player.SeekDisplayed((Player.playerinfo.Item(0).Duration - 15) * 1000)
        End If
    End Sub

#End Region
End Class
