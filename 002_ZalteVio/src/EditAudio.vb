' Edits one Audio row in a dialog. ReloadData fills the genre, category and year lists, reads the
' row by ID into the controls and the marker fields, and loads the file into Player for
' previewing. The marker buttons copy the player's current time into the start, intro and next
' fields, and OK writes them back with the form values and a computed display time, then has Form1
' refresh that ID. OK and Cancel both stop and eject the player before closing. ReloadData must
' run before the dialog is used, because OK relies on the AudioID it sets and GetPlayLevel on the
' Catagories table it fills.
Imports System.Data.SqlClient
Public Class EditAudio
    ''' <summary>
    ''' Set False while ReloadData repopulates the controls and True once it has finished.
    ''' </summary>
    Private loaded As Boolean
    Private AudioDT As New DataTable
    ''' <summary>
    ''' Marker positions and length in seconds, as read from the row and as captured from
    ''' Player.CurrentPlayTime; labels and the saved display time derive from them.
    ''' </summary>
    Private AudioStartTime As Double
    Private AudioIntroTime As Double
    Private AudioNextMarker As Double
    Private AudioDuration As Double
    Private AudioID As Integer
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' The preview is stopped and ejected first so it does not keep playing after the dialog
        ' closes.
        Player.stopaudio()
        Player.ejectaudio()

        Dim con As New SqlConnection(My.Settings.PlayoutConnectionString)
        con.Open()
        Dim cmd As New SqlCommand("UPDATE audio SET Artist=@Artist, Title=@title, PlayStartTime=@playstarttime, Intro=@intro, Next=@next, DateLastModified=@datelastmodified, Genre=@genre, Genre2=@genre2, Genre3=@genre3, Category=@category, Year=@year, Album=@album, DisplayTime=@displaytime, DateValidFrom=@datevalidfrom, DateValidTo=@datevalidto, Dayparting=@dayparting, DisabledInAuto=@disabledinauto WHERE ID=@id", con)
        cmd.Parameters.AddWithValue("@Artist", AudioArtistTxt.Text)
        cmd.Parameters.AddWithValue("@Title", AudioTitleTxt.Text)
        cmd.Parameters.AddWithValue("@PlayStartTime", AudioStartTime)
        cmd.Parameters.AddWithValue("@Intro", AudioIntroTime)
        cmd.Parameters.AddWithValue("@Next", AudioNextMarker)
        ' Dates are added with an explicit DateTime type rather than through AddWithValue.
        cmd.Parameters.Add("@DateLastModified", SqlDbType.DateTime)
        cmd.Parameters("@DateLastModified").Value = Now()
        cmd.Parameters.AddWithValue("@Genre", GenreCombo.Text)
        cmd.Parameters.AddWithValue("@Genre2", GenreCombo2.Text)
        cmd.Parameters.AddWithValue("@Genre3", GenreCombo3.Text)
        cmd.Parameters.AddWithValue("@Category", CatagoryCombo.Text)
        cmd.Parameters.AddWithValue("@Year", YearCombo.Text)
        cmd.Parameters.AddWithValue("@Album", AlbumTxt.Text)
        cmd.Parameters.Add("@DateValidFrom", SqlDbType.DateTime)
        cmd.Parameters("@DateValidFrom").Value = DateValidFrom.Value
        cmd.Parameters.Add("@DateValidTo", SqlDbType.DateTime)
        cmd.Parameters("@DateValidTo").Value = DateValidTo.Value
        ' Display time is recomputed from the current markers on every save rather than read back
        ' from the row.
        cmd.Parameters.AddWithValue("@DisplayTime", GetDisplaytime(AudioDuration, AudioStartTime, AudioNextMarker))
        cmd.Parameters.AddWithValue("@Dayparting", DayPartControl.GetDaypartString())
        ' Stays 0 unless Hold is ticked, so the column is always written as 0 or 1.
        Dim DisabledFlag As Integer
        If CheckBoxHold.Checked = True Then
            DisabledFlag = 1
        End If
        cmd.Parameters.AddWithValue("@Disabledinauto", DisabledFlag)
        cmd.Parameters.AddWithValue("@ID", AudioID)
        ' ExecuteScalar just runs the UPDATE here; its result is discarded.
        cmd.ExecuteScalar()
        con.Close()
        ' Only this ID is reloaded in the main window's table, and the main window is then flagged
        ' for an external update.
        Form1.FillAudioTable_SpecificID(AudioID)
        Form1.SetExternalUpdate()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Player.stopaudio()
        Player.ejectaudio()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub EditAudio_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Resets the dialog for the given Audio ID; callers run it before showing the dialog.
    ''' </summary>
    Public Sub ReloadData(id As Integer)
        loaded = False
        AudioID = id
        ' The Catagories table filled here is what GetPlayLevel searches, so it must be filled
        ' before any play level is computed.
        Me.CatagoriesTableAdapter.Fill(Me.PlayoutDataSet.Catagories)
        Me.GenresTableAdapter.Fill(Me.PlayoutDataSet1.Genres)

        Player.InitialisePlaybackDevice(My.Settings.Player4Device)
        Player.Filepath_Search = Form1.filesearch
        Player.Filepath_Replace = Form1.filereplace
        Player.VisibleSeqDump = False
        Player.SequenceState = True

        YearCombo.Items.Clear()

        GenreCombo.Items.Clear()
        GenreCombo2.Items.Clear()
        GenreCombo3.Items.Clear()

        ' The first column of each Genres row goes into all three genre lists, so they always
        ' offer the same choices.
        For Each GenresRow As PlayoutDataSet1.GenresRow In Me.GenresTableAdapter.GetData
            GenreCombo.Items.Add(GenresRow.Item(0))
            GenreCombo2.Items.Add(GenresRow.Item(0))
            GenreCombo3.Items.Add(GenresRow.Item(0))
        Next

        ' Counts down from the current year; the test runs after the decrement, so the last year
        ' added is 1951 and 1950 itself never appears.
        Dim currentyear As Integer = Now.ToString("yyyy")
        Do
            YearCombo.Items.Add(currentyear)
            currentyear = currentyear - 1
        Loop Until currentyear = 1950

        Dim con As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim adapter As New SqlDataAdapter
        Dim cmd As SqlCommand

        con.Open()
        cmd = New SqlCommand("SELECT * FROM Audio where id = @id", con)
        cmd.Parameters.AddWithValue("@id", id)
        adapter.SelectCommand = cmd
        ' Clearing first keeps rows from an earlier call from piling up and breaking the
        ' single-row check below.
        AudioDT.Clear()
        adapter.Fill(AudioDT)
        con.Close()

        ' Controls are only refreshed when exactly one row matches; otherwise they keep their
        ' previous values and the player below loads whatever path is already shown.
        If AudioDT.Rows.Count = 1 Then
            With AudioDT.Rows(0)
                AudioPathTxt.Text = .Item("AudioPath")
                AudioArtistTxt.Text = .Item("Artist")
                AudioTitleTxt.Text = .Item("Title")
                ' FindString gives -1 when no entry starts with the stored category, which leaves
                ' nothing selected.
                CatagoryCombo.SelectedIndex = CatagoryCombo.FindString(.Item("Category"))

                ' Optional text columns pass through CheckDBNull so a NULL shows as an empty box;
                ' the other columns are assigned directly.
                GenreCombo.Text = CheckDBNull(.Item("Genre"))
                GenreCombo2.Text = CheckDBNull(.Item("Genre2"))
                GenreCombo3.Text = CheckDBNull(.Item("Genre3"))
                YearCombo.Text = CheckDBNull(.Item("Year"))
                AlbumTxt.Text = CheckDBNull(.Item("Album"))
                DateValidFrom.Value = .Item("DateValidFrom")
                DateValidTo.Value = .Item("DateValidTo")
                DayPartControl.SetDayPartString(.Item("Dayparting"))

                SexCombo.Text = CheckDBNull(.Item("Sex"))
                PRSTxt.Text = CheckDBNull(.Item("PRSInfo"))

                AudioStartTime = .Item("PlayStartTime")
                AudioIntroTime = .Item("Intro")
                AudioNextMarker = .Item("Next")
                AudioDuration = .Item("Duration")

                ' Any value other than 1 leaves Hold unticked.
                If .Item("DisabledInAuto") = 1 Then
                    CheckBoxHold.Checked = True
                Else
                    CheckBoxHold.Checked = False
                End If

                RecalcDisplayTimes()
            End With
        End If

        Dim playlevel As Double = GetPlayLevel(CatagoryCombo.Text, 0)
        ' The item is loaded with the same markers and category level that the later reloads use.
        Player.loadaudio(AudioPathTxt.Text, 0, AudioIntroTime, AudioNextMarker, AudioArtistTxt.Text, AudioTitleTxt.Text, playlevel, "", 0, False, False, 0, 0)

        loaded = True
    End Sub

    ''' <summary>
    ''' Maps DBNull to an empty string and returns every other value unchanged.
    ''' </summary>
    Private Function CheckDBNull(ByVal Input As Object) As Object
        If Input Is DBNull.Value Then
            Return ""
        Else
            Return Input
        End If
    End Function

    ''' <summary>
    ''' Reloads the current file and starts playback, reusing the markers currently held in the
    ''' fields.
    ''' </summary>
    Private Sub Player_LoadItem1(ByVal sender As Object) Handles Player.LoadItem
        'This occurs when the item has been ejected.
        'We want it to then load the audio again, including play
        Dim playlevel As Double = GetPlayLevel(CatagoryCombo.Text, 0)
        Player.loadaudio(AudioPathTxt.Text, 0, AudioIntroTime, AudioNextMarker, AudioArtistTxt.Text, AudioTitleTxt.Text, playlevel, "", 0, True, False, 0, 0)
        Player.playaudio()
    End Sub

#Region "Audio playing functions"

    ''' <summary>
    ''' The category's PlayLevel is a percentage and each offset step adds 2.5%. The result is
    ''' clamped to 0.1–1.0; for example, level 80 with offset 2 gives 0.8 + 0.05 = 0.85. A
    ''' category missing from the Catagories table, which ReloadData fills before any call here,
    ''' gives 0.8, the level the main window plays such an item at.
    ''' </summary>
    Private Function GetPlayLevel(ByVal Category As String, ByVal OffsetLevel As Decimal)
        Dim FoundLevel As Double = 0 'Default at 0

        'Fetch catagory. returns percentage.
        Dim catrow As PlayoutDataSet.CatagoriesRow
        catrow = Me.PlayoutDataSet.Catagories.FindByCatagories(Category)
        If catrow Is Nothing Then Return 0.8

        Dim OriginalLevel As Double = catrow.PlayLevel

        'now convert original level into usable 0.1~1.0 level with the offset reataching to it
        OriginalLevel = OriginalLevel / 100
        OffsetLevel = (OffsetLevel * 2.5) / 100

        FoundLevel = ((OriginalLevel) + OffsetLevel)

        If FoundLevel > 1 Then FoundLevel = 1
        If FoundLevel < 0.1 Then FoundLevel = 0.1

        Return FoundLevel
    End Function

    ''' <summary>
    ''' Called after every marker change so the three labels always match the fields that OK will
    ''' save.
    ''' </summary>
    Private Sub RecalcDisplayTimes()
        IntroTimeLbl2.Text = PlaylistControl.SecondsToDisplayTime(AudioIntroTime)
        NextTimeLbl2.Text = PlaylistControl.SecondsToDisplayTime(AudioNextMarker)
        StartTimeLbl2.Text = PlaylistControl.SecondsToDisplayTime(AudioStartTime)
    End Sub

    ''' <summary>
    ''' Previews the tail: reloads the file and seeks to 15 seconds before the end, given in
    ''' milliseconds, for example a duration of 200 gives 185000. Nothing is loaded if the file
    ''' cannot be found.
    ''' </summary>
    Private Sub ButPlayEnd_Click(sender As Object, e As EventArgs) Handles ButPlayEnd.Click
        Player.ejectaudio()
        If Player.CheckFileExists(AudioPathTxt.Text) = True Then
            Dim playlevel As Double = GetPlayLevel(CatagoryCombo.Text, 0)
            Player.loadaudio(AudioPathTxt.Text, 0, AudioIntroTime, AudioNextMarker, AudioArtistTxt.Text, AudioTitleTxt.Text, playlevel, "", 0, True, False, 0, 0)

            Player.SeekDisplayed((AudioDuration - 15) * 1000)
        End If
    End Sub

    Private Sub SetIntroBut_Click(sender As Object, e As EventArgs) Handles SetIntroBut.Click
        ' Captures the live position; the value is only stored when OK is pressed.
        AudioIntroTime = Player.CurrentPlayTime
        RecalcDisplayTimes()
    End Sub

    Private Sub NextMarkBut_Click(sender As Object, e As EventArgs) Handles NextMarkBut.Click
        AudioNextMarker = Player.CurrentPlayTime
        RecalcDisplayTimes()
    End Sub

    Private Sub SetStartBut_Click(sender As Object, e As EventArgs) Handles SetStartBut.Click
        AudioStartTime = Player.CurrentPlayTime
        RecalcDisplayTimes()
    End Sub

    ''' <summary>
    ''' Playable length is Duration minus Starttime, with the part after NextMarker removed when a
    ''' marker is set. For example, duration 200, start 5 and next 190 give 195 - 10 = 185 seconds,
    ''' shown as 00:03:05; with next at 0 the result is 195, shown as 00:03:15.
    ''' </summary>
    Private Function GetDisplaytime(ByVal Duration As Double, ByVal Starttime As Double, ByVal NextMarker As Double) As String
        Dim DisplayTime As Object
        Dim MathAmount As Double

        MathAmount = Duration - Starttime
        If NextMarker > 0 Then
            MathAmount = MathAmount - (Duration - NextMarker)
        End If

        ' Seconds are turned into 100 ns ticks, and the fractional seconds are then dropped by the
        ' hh:mm:ss format.
        Dim ts As New TimeSpan(CType(MathAmount * 10000000, Long))
        DisplayTime = ts.Hours.ToString("00") + ":" + ts.Minutes.ToString("00") + ":" + ts.Seconds.ToString("00")

        GetDisplaytime = DisplayTime
    End Function

#End Region


End Class
