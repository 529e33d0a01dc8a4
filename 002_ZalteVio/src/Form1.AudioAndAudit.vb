Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Dim LastItemDumpedId As Object

    Function ReturnAudioRowfromFilenameOnly(AudioFilename As String, Category As String)
        'Looks  in the audio table for a filename fitting the name specified and returns the first
        'item found to match that name ignoring paths

        For Each I As DataRow In audiotable.Rows
            If filenamehandling.GetName(I("Audiopath").ToString.ToUpper) = AudioFilename.ToUpper And I("Category") = Category Then
                Return I
            End If
        Next
        Return Nothing
    End Function

    Function ReturnAudioRowfromFilename(AudioFilename As String)
        'Looks  in the audio table for a filename fitting the name specified and returns the first
        'item found to match that name ignoring paths

        AudioFilename = AudioFilename.Remove(0, AudioFilename.IndexOf("{") + 1)
        ' With the line above this keeps only the text between the first "{" and the next "}", so
        ' "x{song.mp3}y" becomes "song.mp3". Without a "{" the whole name is kept; without a
        ' following "}" Remove throws.
        AudioFilename = AudioFilename.Remove(AudioFilename.IndexOf("}"), AudioFilename.Length - AudioFilename.IndexOf("}"))

        For Each I As DataRow In audiotable.Rows
            If filenamehandling.GetName(I("Audiopath").ToString.ToUpper) = AudioFilename.ToUpper Then
                Return I
            End If
        Next
        Return Nothing
    End Function

    Private Sub player_audiodumped(sender As Object, id As Integer, forceddump As Boolean, playedduration As Double)
        Dim AcrossRow As DataRow, gridrow As New DataGridViewRow
        ' Rows.Find needs a primary key on audiotable.
        AcrossRow = audiotable.Rows.Find(id)

        ' Only a repeat of the immediately preceding id is suppressed; the same item dumped again
        ' after another one is logged again. Ids missing from audiotable are not logged and leave
        ' LastItemDumpedId unchanged.
        If Not AcrossRow Is Nothing And LastItemDumpedId <> id Then 'only add the history row if this is a new item
            HistoryWindow.addrow(id, Now, AcrossRow("Artist"), AcrossRow("Title"), PlaylistControl1.SecondsToDisplayTime(AcrossRow("Duration")).ToString)
            LastItemDumpedId = id
        End If

    End Sub

    Sub UpdateAudit(EventType As String, AudioID As Integer, Artist As String, Title As String, FaderOpen As Boolean, Duration As Integer, Deck As Integer)
        'This writes to the audit table and updates the audio file play count

        Dim auditcmd As New SqlCommand
        Dim newcon As New SqlConnection(My.Settings.PlayoutConnectionString)
        newcon.Open()
        Try
        auditcmd.Connection = newcon
        auditcmd.CommandText = "INSERT INTO AuditTransactions (DateTime, EventType, WorkstationName, AudioID, Artist, Title, FaderOpen, Airstate, Duration) VALUES(@Now, @EventType, @WorkStationName, @AudioID, @Artist, @Title, @FaderOpen, @AirState, @Duration)"
        ' The stored time is Now less Duration seconds, e.g. Duration 180 at 12:03:00 stores
        ' 12:00:00.
        auditcmd.Parameters.AddWithValue("@Now", Now.Subtract(New TimeSpan(0, 0, Duration)))
        auditcmd.Parameters.AddWithValue("@EventType", EventType & " DECK " & Deck)
        auditcmd.Parameters.AddWithValue("@AudioID", AudioID)
        auditcmd.Parameters.AddWithValue("@Artist", Artist)
        auditcmd.Parameters.AddWithValue("@Title", Title)
        auditcmd.Parameters.AddWithValue("@WorkstationName", WorkstationName)
        ' FaderOpen and the air state are stored as the text "True" or "False".
        auditcmd.Parameters.AddWithValue("@FaderOpen", FaderOpen.ToString)
        auditcmd.Parameters.AddWithValue("@Airstate", OnAirTally.ToString)
        auditcmd.Parameters.AddWithValue("@Duration", Duration)

        auditcmd.ExecuteNonQuery()

        'Lastly we update the audio file to add a statistical play count
        auditcmd.CommandText = "Update Audio SET TotalPlays = TotalPlays + 1 WHERE id = @audioid"
        ' This reuses the same command and open connection with every parameter from the insert
        ' still attached; the audit insert has already run if this fails.
        auditcmd.ExecuteNonQuery()
        Finally
            newcon.Close()
        End Try
    End Sub


    Function GetCollectionItem(CollectionID As Integer, Optional Playtime As DateTime = Nothing)
        Try
            ' An omitted Playtime arrives as DateTime.MinValue, which is then read as the current
            ' time.
            If Playtime = Nothing Then Playtime = Now
            Dim icartrow As DataRow = PlayoutDataSetMain.Collections.FindByID(CollectionID)
            If icartrow("NextItemToPlay") Is DBNull.Value Then
                icartrow("NextItemToPlay") = 1  'We want to start at the first position
            End If

            Dim startingposition As Object = icartrow("NextItemToPlay")

            ' Only a return or an exception ends this loop, since nextbutton is always at least 1;
            ' a stored pointer of 0 or less skips it and returns 0.
            While icartrow("NextItemToPlay") > 0
                'First we test to see that the audio file is valid and retry if not.
                Dim nextitem As Integer = icartrow("itemID" & icartrow("NextItemToPlay").ToString.PadLeft(2, "0"))
                ' Slots are columns itemID01 to itemID25, e.g. pointer 3 reads itemID03.
                Dim IsItemValid As Boolean = IsCartValid(nextitem, Playtime)

                'Then we update the collection to play the next item ready for next time
                Dim nextbutton As Integer = icartrow("NextItemToPlay") + 1 'We update it with the next button
                If nextbutton = 26 Then nextbutton = 1 'We loop back to item 1 after 25
                ' An item ID of 0 marks an empty slot, so the pointer jumps back to slot 1 and
                ' slots after the first empty one are never reached.
                If icartrow("itemID" & nextbutton.ToString.PadLeft(2, "0")) = 0 Then nextbutton = 1 'we move onto button 1 after an empty cart
                icartrow("NextItemToPlay") = nextbutton 'update the memory jukebox
                Try
                    ' The pointer is advanced and saved before the validity result is used, so
                    ' skipped invalid items also move it on; a failed database update is ignored
                    ' and the in-memory position still stands.
                    CollectionsTableAdapter.Update(PlayoutDataSetMain.Collections)  'update the database
                Catch ex As Exception

                End Try

                If IsItemValid Then Return nextitem
                ' The loop ends here only when the pointer comes back to the slot it started from;
                ' a full pass with no valid item returns 0 and leaves the pointer where it began.
                If startingposition = nextbutton Then  'Sanity check to make sure we havent gone through the 25 items and found no valid ones
                    WriteLog("No valid audio items in collection")
                    Return 0
                End If
            End While


        Catch ex As Exception

        End Try

        ' Any exception, such as an unknown CollectionID, also ends here, so 0 means no item for
        ' every failure.
        Return 0
    End Function

    Private Function IsCartValid(audioid As Integer, Optional playtime As DateTime = Nothing)
        Dim audiorow As DataRow = audiotable.Rows.Find(audioid)
        If playtime = Nothing Then playtime = Now
        Dim tempissuevalid As Boolean = True
        If Not audiorow Is Nothing Then
            ' An item is in date only when DateValidFrom <= playtime <= DateValidTo; an id missing
            ' from audiotable is always reported valid.
            If audiorow("DateValidFrom") > playtime Then
                tempissuevalid = False
            End If
            If audiorow("DateValidTo") < playtime Then
                tempissuevalid = False
            End If
            If tempissuevalid Then
            Else
                WriteLog("Audio " & audioid & " Failed Date Challenge")
            End If
            ' The daypart check runs even after a date failure, so both failures can be logged for
            ' one item.
            If CheckDaypart(audiorow("Dayparting"), playtime.DayOfWeek, playtime.Hour) = False Then
                WriteLog("Audio " & audioid & " Failed Daypart Challenge")
                tempissuevalid = False
            End If
        End If
        Return tempissuevalid
    End Function

    Private Function CheckDaypart(DaypartString As String, DayOfWeek As Integer, hour As Integer)
        'Taking a 168 boolean string, it looks up the day of week and then the hour

        Try
            ' Remaps DayOfWeek so Monday is 0 and Sunday is 6, then indexes day*24+hour, e.g.
            ' Sunday 14:00 reads character 6*24+14 = 158 and Tuesday 09:00 reads 33.
            If DayOfWeek = 0 Then DayOfWeek = 7
            DayOfWeek = DayOfWeek - 1

            'the string passed to us starts at day 0, it is easier to recode to work from monday
            'as the zero day
            If DaypartString.Chars((DayOfWeek * 24) + hour) = "1" Then Return True
            ' Any character other than "1" denies that hour.
            Return False 'if no permission
        Catch
            ' A Nothing string or one shorter than the index throws, and the item is then allowed.
            Return True 'if an exception occurs, most likely as no string to check the always true anyway
        End Try
    End Function

    Sub saveedits()
        'This saves the edits of the item.

        If PlaylistControl1.PlaylistWindow.SelectedRows(0).Cells("AudioID").Value = EditWindow.FirstID Then 'rudimetary check to see if its still in the same place
            Dim startrow As Integer = PlaylistControl1.PlaylistWindow.SelectedRows(0).Index
            Dim mbi As Integer = 1 'Counter for marker times.
            ' Covers the numberofblocks grid rows the editor showed; mbi advances only on rows
            ' with a path, so markers go to non-empty rows in order.
            For J As Integer = startrow To startrow + EditWindow.numberofblocks - 1
                ' Nothing compares equal to "" here, so rows with an empty cell are skipped too.
                If Not PlaylistControl1.PlaylistWindow.Rows(J).Cells("AudioPath").Value = "" Then 'if row has an item then write markers
                    Dim newduration As Double
                    newduration = EditWindow.nextmarkers(mbi)
                    ' A marker of -1 is written as 1 and so shows as 0.001.
                    If EditWindow.nextmarkers(mbi) = -1 Then
                        EditWindow.nextmarkers(mbi) = 1
                    End If
                    ' Markers are in milliseconds and shown in seconds, e.g. 183500 becomes 183.5.
                    PlaylistControl1.PlaylistWindow.Rows(J).Cells("NextMarker").Value = EditWindow.nextmarkers(mbi) / 1000
                    PlaylistControl1.PlaylistWindow.Rows(J).Cells("DurationDisplay").Value = PlaylistControl1.SecondsToDisplayTime(PlaylistControl1.RecalculateDisplayTime(J))
                    mbi = mbi + 1
                End If
            Next
        Else
            MsgBox("Error saving edits.  Maybe the item has already played ?", MsgBoxStyle.Information)
        End If

    End Sub

    Public Sub saveVT()
        'This should actually save live track one as that will have the voice track recorded on it.

        'starting on the selected row, we disgorge the voice track eg we add an item that points to the 
        'path specified as the voice track path with a duration specified as the duration of the voice track
        'and a start of point of 0 and and end point of the duration specified

        Dim VTplaylistRow As Integer = PlaylistControl1.PlaylistWindow.SelectedRows(0).Index
        ' When a row follows the selected one, end1 is one less than that row's Positioninhour,
        ' otherwise 0; it is passed when loading the item below.
        Dim end1 As Integer = 0
        If VTplaylistRow + 1 < PlaylistControl1.PlaylistWindow.RowCount Then end1 = PlaylistControl1.PlaylistWindow.Rows(VTplaylistRow + 1).Cells("Positioninhour").Value - 1

        PlaylistControl1.PlaylistWindow.Rows(VTplaylistRow).Cells("NextMarker").Value = VoiceTrack.VTTrack1Next

        ' TimeSpan counts 100 ns ticks, 10,000,000 per second, so a VTDuration of 95.5 seconds
        ' gives 00:01:35.
        Dim vtspan As TimeSpan = New TimeSpan((10000000.0 * VoiceTrack.VTDuration))
        Dim newdur As Object = vtspan.Hours.ToString("00") & ":" & vtspan.Minutes.ToString("00") & ":" & vtspan.Seconds.ToString("00")
        'The next line is very important as it actually causes the voicetrack to have a unique row in the audio table

        PlayoutDataSetMain.Audio.AddAudioRow(VoiceTrack.VTPath, "VT Link", "VT Link", VoiceTrack.VTDuration, 0, VoiceTrack.VTNext, Now, Now, Now, "", "", "", "VoiceTrack", "", 0, 0, "", "", "", 0, "", "", "", newdur, Now, Now.AddYears(100), "", Now)

        'So we need to update the database to insert the voice link record gathering the audio id
        AudioTableAdapter.Update(PlayoutDataSetMain.Audio)

        'so the audio is in the audio table which means we can now assume the playout control grid view is still there
        'now lets get the audio row and put it into the grid

        Dim con As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim da As New SqlDataAdapter
        Dim com As SqlCommand
        Dim tb As DataTable
        Dim rw As DataRow

        con.Open()
        Try
        ' The newest row whose AudioPath matches is used, which is the link just inserted; "%" or
        ' "_" in the path act as LIKE wildcards, and no match makes Rows(0) throw.
        com = New SqlCommand("SELECT * FROM Audio Where AudioPath like @Audiopath ORDER BY ID DESC", con)
        com.Parameters.Add("@Audiopath", SqlDbType.Text, 0)
        com.Parameters("@Audiopath").Value = VoiceTrack.VTPath
        da.SelectCommand = com
        tb = New DataTable
        da.Fill(tb)
        Finally
            con.Close()
        End Try
        rw = tb.Rows(0)

        PlaylistControl1.LoadAnItemToPlaylist(rw("ID"), VTplaylistRow + 1, end1) 'we need to load the item after the voicetrack. We load it in but it wont have an out for now.
        ' RunWorkerAsync throws on a busy worker, hence the check.
        If Not GetAudio.IsBusy Then GetAudio.RunWorkerAsync()

    End Sub

    Private Sub CheckForAdCluster(AdBreakTime As String)
        'This takes the current time and compares it to the advertcluster times table.
        'if the result are greater than 0 then there is a match.
        'This current day is also put in the where clause.  If its true then the table will return 1.


        Dim ClusterTimeAdapter As New SqlDataAdapter
        Dim ClusterTimeCommand As SqlCommand
        Dim ClusterAdvertCommand As SqlCommand
        Dim con As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim ClusterId As Integer

        con.Open()
        Try
        ClusterTimeCommand = New SqlCommand()
        ClusterTimeCommand.Connection = con
        ' The day column is the current culture's full day name for today, bracket-quoted with "]"
        ' doubled; the break time itself carries no day.
        ClusterTimeCommand.CommandText = "Select * from AdvertClusterTimes where ClusterTime = @adtime and [" & Now.ToString("dddd").Replace("]", "]]") & "] = 1"

        ClusterTimeCommand.Parameters.AddWithValue("adtime", AdBreakTime)

        ClusterTimeAdapter.SelectCommand = ClusterTimeCommand

        Dim ClusterTimeResults As New DataTable
        ClusterTimeAdapter.Fill(ClusterTimeResults)

        If ClusterTimeResults.Rows.Count = 0 Then 'if no records were returned then there is no cluster so end sub
        Else                                            'a record exists which means we need to load the cluster on current time
            WriteLog("Advert Cluster: Found")

            ' Only the first matching time row is used, and its first column is taken as the
            ' cluster id.
            ClusterId = ClusterTimeResults.Rows(0).Item(0)  'get the id of the cluster
            'load the cluster ad contents
            ClusterAdvertCommand = New SqlCommand("Select * from AdvertClusters Where ClusterTimeID = @CID order by ClusterPriority", con)
            ClusterAdvertCommand.Parameters.AddWithValue("@CID", ClusterId)
            ClusterTimeAdapter.SelectCommand = ClusterAdvertCommand
            Dim ClusterAdvertResults As New DataTable
            ClusterTimeAdapter.Fill(ClusterAdvertResults)

            If Not AutoMode Then 'if its not in automode then show the ads cluster form so that an operator can set it up
                AdsCluster.Show()
                AdsCluster.SetupPage(ClusterAdvertResults)
            Else    'If its in automode then load the ads straight in.
                LoadAdsCluster(ClusterAdvertResults, 0)
            End If
        End If
        Finally
            con.Close()
        End Try
    End Sub

    Public Sub LoadAdsCluster(t As DataTable, StartingPos As Integer)

        Dim rowpointer As Integer 'row pointer for inserting ad clusters

        ' An empty playlist forces insertion at the top whatever StartingPos says.
        If PlaylistControl1.PlaylistWindow.RowCount = 0 Then StartingPos = 0

        rowpointer = StartingPos


        For Each r As DataRow In t.Rows() 'Finally we loop round and add the adverts to the playlist
            ' Adverts go in consecutively in the table's order, which from CheckForAdCluster is
            ' ClusterPriority.
            PlaylistControl1.LoadAnItemToPlaylist(r("AdvertID"), rowpointer, 0)
            rowpointer += 1
        Next
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        TimeLbl.Text = Now.ToString("HH:mm:ss")
        DateLbl.Text = Now.ToString("dddd &d MMMM yyyy")

        If StartNextTrack Then
            ' The flag is cleared only after LoadAndGo returns, so an exception there leaves it
            ' set for the next tick.
            LoadAndGo(1, True, False, True, -1, False, 0, -1, False)
            StartNextTrack = False
        End If

        'If shuffle is active then load in songs to make sure that the playlist doesnt run out
        If Not systemstarting And ShuffleActive Then
            'If playlist size < x then shuffle in a track
            If ShuffleMode And PlaylistControl1.PlaylistWindow.RowCount < 5 Then
                'If current position = jingle sequence then insert jingle
                If ShuffleCurrentPosition = ShuffleJinglesequence Then
                    FindAndLoadARandomItem(ShuffleJingleCategory, "")
                    ShuffleCurrentPosition = 0
                Else
                    FindAndLoadARandomItem("Music", ShuffleMusicGenres)
                    ShuffleCurrentPosition += 1
                End If
            End If

        End If
    End Sub
End Class
