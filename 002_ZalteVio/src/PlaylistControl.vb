Imports System.ComponentModel
Imports System.Runtime.CompilerServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PlaylistControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent creates the grid, the menus and the data components declared below.
    ''' Until it runs these fields are Nothing, so nothing in the constructor may use them before
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the component container
        ' throws, so the control's own handle and resources are always released.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. So the container is only disposed on an explicit
            ' Dispose call, and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadEntirePlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadFutureHoursPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshAudioDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoloadPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearUpToSelectedRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertEventToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventsUserDefBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlayoutDataSet As ZalteVio.PlayoutDataSet
    Friend WithEvents EventsUserDefTableAdapter As ZalteVio.PlayoutDataSetTableAdapters.EventsUserDefTableAdapter
    Friend WithEvents InsertBreaknoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadAndRecueToLastPlayedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlaytimeDisplay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Artist As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurationDisplay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AudioID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Audiopath As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayStartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Intro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nextmarker As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayedAt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Completed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Positioninhour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalHour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XML As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalGenre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tempo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mood As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Theme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChartPosition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem


    ''' <summary>
    ''' Defaults to False, so no log lines are written unless this is changed.
    ''' </summary>
    Dim debug As Boolean = False 'Enabled true will add loglines

    ''' <summary>
    ''' The table starts empty, with no columns or rows, until code fills it.
    ''' </summary>
    Dim EventsUserDefinable As New DataTable

    ''' <summary>
    ''' Hands a time text from the playlist on to the host form.
    ''' </summary>
    Public Event ChangeTargetTimer(ByRef txt As String)


    Dim startup As Boolean = True

    '===========================
    '(public)   EventClearPlaylist
    '
    '   Leeg de Playlist en reset naar de root van alle huidige regels, aleen uitvoeren indien de playlist leeg is 
    '===========================
    Public Event EventClearPlaylist()

    '===========================
    '(public)   EventRefreshPlaylist
    '
    '   Leeg de Playlist en reset naar de root van alle huidige regels
    '===========================
    Public Event EventRefreshPlaylist()




    '=======================================
    '(public)   EventReloadFuturePlaylist
    '   
    '	Herladen van de playlist met vanaf de 1e onvolledige stack tot aan het einde
    '=======================================
    Public Event EventReloadFuturePlaylist()

    '============================
    '(public)   ReloadAndRecueToLastPlayed
    '
    '   Herladen van de playlist vanaf de 1e onvolledige stack tot aan het einde, waarna vanaf de laatse gedraaide nummer de playlist tot en met de
    '   1e onvolldige stack word gekopieerd.
    '============================
    Public Event ReloadAndRecueToLastPlayed()

    '============================
    '(public) EventRefreshAudio
    '   Herlaad alle audiotracks uit de database en update de playlist (oa. durations, intro, end etc..)
    '============================
    Public Event EventRefreshAudio()

    '============================
    '(public)   EventRefreshAndRecuePlaylist
    '   reset en herlaad de XML opdrachten vanaf het eerste onvolledige stack regel tot aan het einde van de playlist
    '============================
    Public Event EventRefreshAndRecuePlaylist()

    ''' <summary>
    ''' What an event number stands for: the text ProcessEvents runs and the two texts shown in the
    ''' playlist.
    ''' </summary>
    Public Structure EventsInfo
        Public SystemText As String
        Public AltText As String
        Public AltText2 As String
    End Structure

    'Reads the playlist hours from the database
    Dim PlaylistTableAdapter As New PlayoutDataSetTableAdapters.PlaylistTableAdapter

    'Cells holding numbers; every other cell holds text, so the host's string tests never meet Nothing
    Dim NumericColumns() As String = {"ID", "AudioID", "PlayStartTime", "Intro", "Nextmarker", "Duration", "Positioninhour"}

#Region "Control and grid events"

    Private Sub PlaylistControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.EventsUserDefTableAdapter.Fill(Me.PlayoutDataSet.EventsUserDef)
    End Sub

    Private Sub PlaylistWindow_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles PlaylistWindow.CellContentClick
        'hand the pressed play time on to the playback form
        If e.RowIndex >= 0 And e.ColumnIndex = PlaytimeDisplay.Index Then
            Dim txt As String = PlaylistWindow.Rows(e.RowIndex).Cells("PlaytimeDisplay").Value.ToString
            RaiseEvent ChangeTargetTimer(txt)
        End If
    End Sub

    Private Sub PlaylistWindow_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles PlaylistWindow.DragEnter
        'a direct file brings a path, which has no place on the playlist; the other sources bring an audio id
        If e.Data.GetDataPresent(DataFormats.Text) And Form1.dragdropsource <> "DirectPlay" Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' A row dragged from this grid moves to the drop row; anything else brings an audio id
    ''' (negative for a collection, below -1000000 for an event) that is loaded at the drop row.
    ''' Dropping below the last row appends.
    ''' </summary>
    Private Sub PlaylistWindow_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles PlaylistWindow.DragDrop
        Dim droppoint As Point = PlaylistWindow.PointToClient(New Point(e.X, e.Y))
        Dim droprow As Integer = PlaylistWindow.HitTest(droppoint.X, droppoint.Y).RowIndex
        If Form1.dragdropsource = "Playlist" Then
            Dim moved As DataGridViewRow = PlaylistWindow.SelectedRows(0)
            If droprow <> moved.Index Then
                PlaylistWindow.Rows.Remove(moved)
                If droprow < 0 Or droprow > PlaylistWindow.Rows.Count Then droprow = PlaylistWindow.Rows.Count
                PlaylistWindow.Rows.Insert(droprow, moved)
                moved.Selected = True
                recalculateplaytime(0, True, Date.MinValue)
            End If
        Else
            LoadAnItemToPlaylist(CInt(e.Data.GetData(DataFormats.Text)), droprow, 0)
        End If
        Form1.dragdropsource = ""
    End Sub

    Private Sub PlaylistWindow_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles PlaylistWindow.KeyDown
        'the grid itself may not delete rows, so Delete removes the selected row here
        If e.KeyCode = Keys.Delete And PlaylistWindow.SelectedRows.Count > 0 Then
            PlaylistWindow.Rows.Remove(PlaylistWindow.SelectedRows(0))
            recalculateplaytime(0, True, Date.MinValue)
            e.Handled = True
        End If
    End Sub

    Private Sub PlaylistWindow_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PlaylistWindow.MouseDown
        Dim index As DataGridView.HitTestInfo = PlaylistWindow.HitTest(e.X, e.Y)
        If index.RowIndex >= 0 Then
            'the row is selected first, so the menu and the decks act on it
            PlaylistWindow.Rows(index.RowIndex).Selected = True
            'a press on the play time is a click for the target timer, not a drag
            If e.Button = Windows.Forms.MouseButtons.Left And index.ColumnIndex <> PlaytimeDisplay.Index Then
                Form1.dragdropsource = "Playlist"
                PlaylistWindow.DoDragDrop(PlaylistWindow.Rows(index.RowIndex).Cells("AudioID").Value.ToString, DragDropEffects.Copy Or DragDropEffects.Move)
            End If
        End If
    End Sub

#End Region

#Region "Menu items"

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Edit Segue: the selected row and the ones after it, at most 4, go to the segue editor; Form1.saveedits writes them back
        If PlaylistWindow.SelectedRows.Count = 0 Then Exit Sub
        Dim startrow As Integer = PlaylistWindow.SelectedRows(0).Index
        EditWindow.numberofblocks = Math.Min(4, PlaylistWindow.Rows.Count - startrow)
        EditWindow.FirstID = PlaylistWindow.Rows(startrow).Cells("AudioID").Value
        For i As Integer = 1 To EditWindow.numberofblocks
            Dim row As DataGridViewRow = PlaylistWindow.Rows(startrow + i - 1)
            EditWindow.lengths(i) = row.Cells("Duration").Value * 1000
            EditWindow.nextmarkers(i) = row.Cells("Nextmarker").Value * 1000
            EditWindow.blocknames(i) = row.Cells("Title").Value
            EditWindow.blockartist(i) = row.Cells("Artist").Value
            EditWindow.filepath(i) = row.Cells("Audiopath").Value
            EditWindow.starttime(i) = row.Cells("PlayStartTime").Value
            EditWindow.PlayLevel(i) = 0.8
        Next
        EditWindow.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Add Voicetrack: the selected row ends and the next one starts; Form1.saveVT puts the recording between them
        If PlaylistWindow.SelectedRows.Count = 0 Then Exit Sub
        Dim startrow As Integer = PlaylistWindow.SelectedRows(0).Index
        If startrow + 1 >= PlaylistWindow.Rows.Count Then Exit Sub
        For i As Integer = 0 To 1
            Dim row As DataGridViewRow = PlaylistWindow.Rows(startrow + i)
            VoiceTrack.lengths(i) = row.Cells("Duration").Value * 1000
            VoiceTrack.nextmarkers(i) = row.Cells("Nextmarker").Value * 1000
            VoiceTrack.introtimes(i) = row.Cells("Intro").Value
            VoiceTrack.blocknames(i) = row.Cells("Title").Value
            VoiceTrack.blockartist(i) = row.Cells("Artist").Value
            VoiceTrack.filepath(i) = row.Cells("Audiopath").Value
            VoiceTrack.starttime(i) = row.Cells("PlayStartTime").Value
            VoiceTrack.playlevel(i) = 0.8
        Next
        VoiceTrack.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Show Item Notes
        If PlaylistWindow.SelectedRows.Count = 0 Then Exit Sub
        FileInfoPopup.Populateinfo(PlaylistWindow.SelectedRows(0).Cells("AudioID").Value)
        FileInfoPopup.Show()
    End Sub

    Private Sub InsertStackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertStackToolStripMenuItem.Click
        'the items of the chosen stack go in, in stack order, at the selected row
        If LoadStack.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim con As New SqlClient.SqlConnection(My.Settings.PlayoutConnectionString)
        Dim com As New SqlClient.SqlCommand("SELECT AudioID FROM StackDetails WHERE MemberOfStack = @stack ORDER BY PositionInStack", con)
        com.Parameters.AddWithValue("@stack", LoadStack.Combo_SelectedStack.SelectedValue)
        Dim tb As New DataTable
        Dim da As New SqlClient.SqlDataAdapter(com)
        da.Fill(tb)
        Dim rowpointer As Integer = SelectedRowIndex()
        For Each r As DataRow In tb.Rows
            LoadAnItemToPlaylist(r("AudioID"), rowpointer, 0)
            If rowpointer >= 0 Then rowpointer += 1
        Next
    End Sub

    Private Sub InsertEventItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'Insert Event: one item per user defined event, made by LoadEventDetails; events go in as -(number + 1000000)
        LoadAnItemToPlaylist(-CInt(sender.Tag) - 1000000, SelectedRowIndex(), 0)
    End Sub

    Private Sub InsertBreaknoteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertBreaknoteToolStripMenuItem.Click
        Dim note As String = InputBox("Breaknote text", "Insert Breaknote")
        If note = "" Then Exit Sub
        Dim row As DataGridViewRow = AddPlaylistRow(SelectedRowIndex(), Nothing, 0, "Breaknote", 0, 0, "")
        row.Cells("Artist").Value = note
        recalculateplaytime(0, True, Date.MinValue)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'Preview to Port 4
        If PlaylistWindow.SelectedRows.Count = 0 Then Exit Sub
        Form1.BigButtonBox_InstantPlay(PlaylistWindow.SelectedRows(0).Cells("AudioID").Value)
    End Sub

    Private Sub ClearPlaylistToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPlaylistToolStripMenuItem.Click
        RaiseEvent EventClearPlaylist()
    End Sub

    Private Sub ClearUpToSelectedRowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearUpToSelectedRowToolStripMenuItem.Click
        'the selected row becomes the top of the playlist
        For i As Integer = 1 To SelectedRowIndex()
            PlaylistWindow.Rows.RemoveAt(0)
        Next
    End Sub

    Private Sub AutoloadPlaylistToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoloadPlaylistToolStripMenuItem.Click
        SetAutoLoad(Not Form1.AutoloadPlaylist)
    End Sub

    Private Sub ReloadAndRecueToLastPlayedToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReloadAndRecueToLastPlayedToolStripMenuItem.Click
        RaiseEvent ReloadAndRecueToLastPlayed()
    End Sub

    Private Sub ReloadEntirePlaylistToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReloadEntirePlaylistToolStripMenuItem.Click
        RaiseEvent EventRefreshPlaylist()
    End Sub

    Private Sub ReloadFutureHoursPlaylistToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReloadFutureHoursPlaylistToolStripMenuItem.Click
        RaiseEvent EventReloadFuturePlaylist()
    End Sub

    Private Sub RefreshAudioDatabaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshAudioDatabaseToolStripMenuItem.Click
        RaiseEvent EventRefreshAudio()
    End Sub

#End Region

#Region "Filling and loading"

    ''' <summary>
    ''' Adds the rows of one hour of the Playlist table to the end of the grid, in their order in
    ''' the hour, leaving out those before RecuePosition. Each row shows its scheduled play time.
    ''' </summary>
    Public Sub FillPlaylistHour(ByVal Hour As Date, ByVal RecuePosition As Integer)
        Dim hourstart As Date = Hour.Date.AddHours(Hour.Hour)
        'the query leaves out both ends, so the start is moved one second back to keep xx:00:00
        PlaylistTableAdapter.FillBy(PlayoutDataSet.Playlist, hourstart.AddSeconds(-1), hourstart.AddHours(1))
        For Each r As DataRow In PlayoutDataSet.Playlist.Select("", "PositionInHour, Playtime")
            Dim position As Integer = If(IsDBNull(r("PositionInHour")), 0, r("PositionInHour"))
            If position >= RecuePosition Then
                Dim row As DataGridViewRow = AddPlaylistRow(-1, r, r("ID"), r("Type").ToString, If(IsDBNull(r("AudioID")), 0, r("AudioID")), position, hourstart.ToString("HH"))
                row.Cells("PlaytimeDisplay").Value = CDate(r("Playtime")).ToString("HH:mm:ss")
            End If
        Next
        If debug Then Form1.WriteLog("Playlist hour " & hourstart.ToString("HH") & " loaded")
    End Sub

    ''' <summary>
    ''' The playlist changed on the server: the hours are loaded again from the position reached.
    ''' </summary>
    Public Sub FillPlaylist()
        RaiseEvent EventRefreshAndRecuePlaylist()
    End Sub

    ''' <summary>
    ''' Reads the user defined events and lists them, by AltText, under Insert Event.
    ''' </summary>
    Public Sub LoadEventDetails()
        Me.EventsUserDefTableAdapter.Fill(Me.PlayoutDataSet.EventsUserDef)
        InsertEventToolStripMenuItem.DropDownItems.Clear()
        For Each ev As DataRowView In EventsUserDefBindingSource
            Dim item As ToolStripItem = InsertEventToolStripMenuItem.DropDownItems.Add(ev("AltText").ToString)
            item.Tag = ev("id")
            AddHandler item.Click, AddressOf InsertEventItem_Click
        Next
    End Sub

    ''' <summary>
    ''' Looks up an event text such as "E042" (event 42). The system text is the event's
    ''' description; an unknown event gives DefaultText.
    ''' </summary>
    Public Function ReturnRealEventDetails(ByVal EventText As String, ByVal DefaultText As String) As EventsInfo
        Dim details As New EventsInfo
        details.SystemText = DefaultText
        Dim number As Integer = Val(Mid(EventText, 2, 3))
        For Each ev As DataRow In PlayoutDataSet.EventsUserDef.Rows
            If ev("id") = number Then
                details.SystemText = ev("description").ToString
                details.AltText = ev("AltText").ToString
                details.AltText2 = ev("AltText2").ToString
            End If
        Next
        Return details
    End Function

    ''' <summary>
    ''' Puts an audio item, a collection's next item (negative id) or an event (id below -1000000)
    ''' into the playlist at row (-1 or past the end appends) and moves the play times after it on.
    ''' </summary>
    Public Sub LoadAnItemToPlaylist(ByVal id As Integer, ByVal row As Integer, ByVal PositionInHour As Integer)
        Dim newrow As DataGridViewRow
        If id < -1000000 Then
            Dim details As EventsInfo = ReturnRealEventDetails("E" & (-id - 1000000).ToString("000"), "")
            newrow = AddPlaylistRow(row, Nothing, 0, "Event", id, PositionInHour, "")
            newrow.Cells("Artist").Value = details.AltText
            newrow.Cells("Title").Value = details.AltText2
            newrow.Cells("Audiopath").Value = details.SystemText
        Else
            If id < 0 Then id = Form1.GetCollectionItem(-id, Date.MinValue)
            Dim audiorow As DataRow = Form1.audiotable.Rows.Find(id)
            If audiorow Is Nothing Then
                'a new item, such as a voice track, is not in the audio table yet
                Form1.FillAudioTable_SpecificID(id)
                audiorow = Form1.audiotable.Rows.Find(id)
                If audiorow Is Nothing Then Exit Sub
            End If
            newrow = AddPlaylistRow(row, audiorow, 0, "Audio", id, PositionInHour, "")
            newrow.Cells("Nextmarker").Value = If(IsDBNull(audiorow("Next")), 0, audiorow("Next"))
            newrow.Cells("DurationDisplay").Value = SecondsToDisplayTime(RecalculateDisplayTime(newrow.Index))
        End If
        If debug Then Form1.WriteLog("Loaded id " & id & " to playlist row " & newrow.Index)
        recalculateplaytime(0, True, Date.MinValue)
    End Sub

    ''' <summary>
    ''' Makes a grid row at index (appended when index is -1 or past the end) and copies into it
    ''' every value of Source whose column name matches a grid column. A row without an hour takes
    ''' the hour and play time of the row it is put before (or after, at the end).
    ''' </summary>
    Private Function AddPlaylistRow(ByVal index As Integer, ByVal Source As DataRow, ByVal PlaylistID As Integer, ByVal ItemType As String, ByVal AudioID As Integer, ByVal PositionInHour As Integer, ByVal Hour As String) As DataGridViewRow
        If index < 0 Or index >= PlaylistWindow.Rows.Count Then
            index = PlaylistWindow.Rows.Add()
        Else
            PlaylistWindow.Rows.Insert(index, 1)
        End If
        Dim gridrow As DataGridViewRow = PlaylistWindow.Rows(index)
        For Each column As DataGridViewColumn In PlaylistWindow.Columns
            If column IsNot Me.Image Then
                Dim value As Object = ""
                If Array.IndexOf(NumericColumns, column.Name) >= 0 Then value = 0
                If Source IsNot Nothing AndAlso Source.Table.Columns.Contains(column.Name) AndAlso Not IsDBNull(Source(column.Name)) Then value = Source(column.Name)
                gridrow.Cells(column.Index).Value = value
            End If
        Next
        gridrow.Cells("ID").Value = PlaylistID
        gridrow.Cells("Type").Value = ItemType
        gridrow.Cells("AudioID").Value = AudioID
        gridrow.Cells("Positioninhour").Value = PositionInHour
        Dim neighbour As Integer = If(index + 1 < PlaylistWindow.Rows.Count, index + 1, index - 1)
        If Hour = "" And neighbour >= 0 Then
            Hour = PlaylistWindow.Rows(neighbour).Cells("OriginalHour").Value
            gridrow.Cells("PlaytimeDisplay").Value = PlaylistWindow.Rows(neighbour).Cells("PlaytimeDisplay").Value
        ElseIf Hour = "" Then
            Hour = Now.ToString("HH")
        End If
        gridrow.Cells("OriginalHour").Value = Hour
        Select Case ItemType
            Case "Event"
                gridrow.Cells("Image").Value = My.Resources.PlaylistEvent
            Case "Breaknote"
                gridrow.Cells("Image").Value = My.Resources.PlaylistExclam
            Case "Hour Marker", "New Hour"
                gridrow.Cells("Image").Value = My.Resources.PlaylistClock
            Case Else
                gridrow.Cells("Image").Value = My.Resources.PlaylistSpeaker
        End Select
        gridrow.Cells("DurationDisplay").Value = SecondsToDisplayTime(RecalculateDisplayTime(index))
        Return gridrow
    End Function

    Private Function SelectedRowIndex() As Integer
        If PlaylistWindow.SelectedRows.Count = 0 Then Return -1
        Return PlaylistWindow.SelectedRows(0).Index
    End Function

#End Region

#Region "Play times"

    ''' <summary>
    ''' Works out the play time of every row. The first row plays at StartTime, or, when none is
    ''' given, at the first row's present play time (KeepFirstTime) or SecondsToFirst from now.
    ''' Each row adds its play length; an Hour Marker is not reached before its own hour.
    ''' </summary>
    Public Sub recalculateplaytime(ByVal SecondsToFirst As Double, ByVal KeepFirstTime As Boolean, ByVal StartTime As Date)
        If PlaylistWindow.Rows.Count = 0 Then Exit Sub
        If StartTime = Date.MinValue Then
            StartTime = Now.AddSeconds(SecondsToFirst)
            If KeepFirstTime And PlaylistWindow.Rows(0).Cells("PlaytimeDisplay").Value <> "" Then
                StartTime = Today.Add(TimeSpan.Parse(PlaylistWindow.Rows(0).Cells("PlaytimeDisplay").Value))
            End If
        End If
        For Each row As DataGridViewRow In PlaylistWindow.Rows
            If row.Cells("Type").Value = "Hour Marker" AndAlso IsDate(row.Cells("Title").Value) AndAlso CDate(row.Cells("Title").Value) > StartTime Then
                StartTime = CDate(row.Cells("Title").Value)
            End If
            row.Cells("PlaytimeDisplay").Value = StartTime.ToString("HH:mm:ss")
            StartTime = StartTime.AddSeconds(RecalculateDisplayTime(row.Index))
        Next
    End Sub

    ''' <summary>
    ''' Seconds a row plays: from its start point to its next marker, or to its end when it has
    ''' no marker. For example duration 200, start 2 and next 195 give 193.
    ''' </summary>
    Public Function RecalculateDisplayTime(ByVal RowIndex As Integer) As Double
        Dim row As DataGridViewRow = PlaylistWindow.Rows(RowIndex)
        Dim playlength As Double = row.Cells("Duration").Value - row.Cells("PlayStartTime").Value
        If row.Cells("Nextmarker").Value > 0 Then
            playlength = playlength - (row.Cells("Duration").Value - row.Cells("Nextmarker").Value)
        End If
        Return playlength
    End Function

    ''' <summary>
    ''' The milliseconds are padded to three digits and cut to two, so the time is truncated rather
    ''' than rounded: 83.456 s shows as "01:23.45". Hours are not part of the string.
    ''' </summary>
    Public Shared Function SecondsToDisplayTime(ByVal seconds As Double)
        Dim ts As New TimeSpan(0, 0, 0, 0, seconds * 1000)
        Dim ms As Integer = ts.Milliseconds
        Dim s As Integer = ts.Seconds
        Dim m As Integer = ts.Minutes
        Dim timestring As String = m.ToString.PadLeft(2, "0") + ":" + s.ToString.PadLeft(2, "0") + "." + ms.ToString.PadLeft(3, "0").Substring(0, 2)
        SecondsToDisplayTime = timestring
    End Function

#End Region

#Region "Used by the host"

    Public Sub SetAutoLoad(ByVal b As Boolean)
        Form1.AutoloadPlaylist = b
        My.Settings.Autoloadplaylist = b
        If b Then
            AutoloadPlaylistToolStripMenuItem.Image = My.Resources.tick
        Else
            AutoloadPlaylistToolStripMenuItem.Image = Nothing
        End If
    End Sub

    Public Sub SetColumnsResizeState(ByVal b As Boolean)
        PlaylistWindow.AllowUserToResizeColumns = b
    End Sub

    ''' <summary>
    ''' Keeps the rows up to the last one of the current hour and removes the later hours.
    ''' </summary>
    Public Sub RemoveAllButCurrentHour()
        Dim currenthour As String = Now.ToString("HH")
        Do While PlaylistWindow.Rows.Count > 0 AndAlso PlaylistWindow.Rows(PlaylistWindow.Rows.Count - 1).Cells("OriginalHour").Value <> currenthour
            PlaylistWindow.Rows.RemoveAt(PlaylistWindow.Rows.Count - 1)
        Loop
    End Sub

    Public Function IsHourTopOfPlaylist(ByVal Hour As Integer) As Boolean
        Return PlaylistWindow.Rows.Count > 0 AndAlso PlaylistWindow.Rows(0).Cells("OriginalHour").Value = Hour.ToString("00")
    End Function

    Public Function DoesPlaylistContainID(ByVal id As Integer) As Boolean
        For Each row As DataGridViewRow In PlaylistWindow.Rows
            If row.Cells("AudioID").Value = id Then Return True
        Next
        Return False
    End Function

    Public Function DoesHourExistInPlaylist(ByVal Hour As String) As Boolean
        For Each row As DataGridViewRow In PlaylistWindow.Rows
            If row.Cells("OriginalHour").Value = Hour Then Return True
        Next
        Return False
    End Function

    Public Sub AutoScrollToTopOfLog()
        If PlaylistWindow.Rows.Count > 0 Then PlaylistWindow.FirstDisplayedScrollingRowIndex = 0
    End Sub

    ''' <summary>
    ''' Shows every column, the hidden ones included, and turns on the log lines.
    ''' </summary>
    Public Sub ShowDebug()
        debug = True
        For Each column As DataGridViewColumn In PlaylistWindow.Columns
            column.Visible = True
        Next
    End Sub

#End Region


End Class
