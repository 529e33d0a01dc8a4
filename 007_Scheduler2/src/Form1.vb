Imports System.Data.SqlClient
Imports log4net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every Form1 instance and any other class reading Form1.log write through one
    ''' logger. It holds Nothing until something assigns it, and a call through it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Public Shared log As log4net.ILog

    ''' <summary>
    ''' An Integer field starts at 0, so any check against it before a user logs in sees level 0.
    ''' </summary>
    Dim CurrentSecurityLevel As Integer

    'Used to remember which control requested one of my Child Forms
    'to open so that it can talk back with the values selected by the
    'user on the Child Form.
    Dim Source As System.Windows.Forms.Control

    ''' <summary>
    ''' Nothing until set, so code that reads it has to allow for Nothing.
    ''' </summary>
    Dim DDSource As System.Windows.Forms.Control
    ''' <summary>
    ''' Starts as Nothing, not an empty string. VB's = operator treats the two as equal, but calling
    ''' a member such as .Length on Nothing throws.
    ''' </summary>
    Dim DDsourcetxt As String

    ''' <summary>
    ''' These are public fields, so any code holding the form can overwrite them. Both start as
    ''' Nothing.
    ''' </summary>
    Public filesearch As String
    ''' <summary>
    ''' Filled together with filesearch when AudioManager1 loads, from the AudioSubstitutionPath
    ''' setting, and shown in Filepath_Substitution.
    ''' </summary>
    Public filereplace As String

#Region "Class level variable declarations for dataset fillers."

    'The declarations of form level DataTables and their corresponding Adapters
    'are here to allow them to be declared and seen from within many Subs.

    Private GenreTable As System.Data.DataTable

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Audit_MakeFile As System.Windows.Forms.Button
    ''' <summary>
    ''' The dialog is reused, so FileName still holds the previous choice when it is opened again. A
    ''' DialogResult of Cancel means no new file was chosen.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' SetTabsForLevel gives this page the highest bar, level 3, so only a Full Administrator login
    ''' enables it.
    ''' </summary>
    Friend WithEvents Tab_Settings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Save_But As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Filepath_Substitution As System.Windows.Forms.TextBox
    Friend WithEvents Filepath_Original As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_Listaudio As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GenreDelButton As System.Windows.Forms.Button
    Friend WithEvents GenreAddButton As System.Windows.Forms.Button
    Friend WithEvents GenreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenreListBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CatDelButton As System.Windows.Forms.Button
    Friend WithEvents CatAddButton As System.Windows.Forms.Button
    Friend WithEvents CatTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Bound straight to the Catagories table in Form1_Load, with no binding source between them.
    ''' Choosing an item drives the colour sample and the colour buttons below it.
    ''' </summary>
    Friend WithEvents CatListBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox_Genres As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value is always an Integer between Minimum and Maximum as set in the designer. Setting it
    ''' outside that range in code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar_Artist As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox_UseShortArtist As System.Windows.Forms.CheckBox
    Friend WithEvents Label_SongSep As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Song As System.Windows.Forms.TrackBar
    Friend WithEvents Label_TitleSep As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Title As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' The separation labels sit beside the trackbars and show nothing on their own. Each one
    ''' changes only when code copies the trackbar value into it.
    ''' </summary>
    Friend WithEvents Label_ArtistSep As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DaypartSeparation As System.Windows.Forms.CheckBox
    Friend WithEvents Button_SetGenreDetails As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' It is not one of the pages SetTabsForLevel names, so it falls to the default bar of level 2.
    ''' </summary>
    Friend WithEvents Tab_AutoScheduler2 As System.Windows.Forms.TabPage
    Friend WithEvents SchedulerV21 As Scheduler_2.SchedulerV2
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo_RandYearMax As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_RandYearMin As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents But_SaveYear As System.Windows.Forms.Button
    Friend WithEvents Lab_PlayLevel As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar values are Integers within the designer range. Any scaling to an audio level
    ''' happens wherever the value is read.
    ''' </summary>
    Friend WithEvents TrackBar_AudioLevel As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents But_SetLevel As System.Windows.Forms.Button
    ''' <summary>
    ''' Filled once at load from the last write time of the running assembly file, not from a value
    ''' built into the program.
    ''' </summary>
    Friend WithEvents Label_BuildDate As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Same as TxtPassword: masking affects display only, and Text returns what was typed.
    ''' </summary>
    Friend WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Friend WithEvents ListBox_Users As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox_UserLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Button_DelUser As System.Windows.Forms.Button
    Friend WithEvents Button_SetUser As System.Windows.Forms.Button
    Friend WithEvents Button_AddUser As System.Windows.Forms.Button
    Friend WithEvents TextBox_NewUser As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button_MaxSongFillDuration As System.Windows.Forms.Button
    ''' <summary>
    ''' Value is a Decimal held between Minimum and Maximum. It needs an explicit conversion before
    ''' use as an Integer, and any DecimalPlaces fraction is lost when it is converted.
    ''' </summary>
    Friend WithEvents NumericUpDown_MaxSongFillDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_HistoryReset As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The audit grid columns are DataGridViewTextBoxColumn, so every value shows as text. This
    ''' includes the flag-like FaderOpen and AirState columns.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Reads a setting from the EXTERNALUPDATE table; the default when it is absent or empty.
    ''' </summary>
    Public Function GetExternalString(ByVal Name As String, Optional ByVal defaultvalue As String = "") As String
        ' Each call opens and closes its own connection, so it can be called at any time without
        ' shared state. The name goes in as a parameter, so any text is matched as a value.
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("Select Value from EXTERNALUPDATE where Variable = @v", conn)
            cmd.Parameters.AddWithValue("@v", Name)
            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' matches. VB's = treats Nothing as "", so both a missing row and an empty stored
            ' value fall to the default. For example, GetExternalString("FadeDuration", "2000")
            ' with no FadeDuration row returns "2000".
            Dim r As String = cmd.ExecuteScalar
            If r = "" Then Return defaultvalue Else Return r
        End Using
    End Function

    ''' <summary>
    ''' Writes a setting into the EXTERNALUPDATE table, adding its row when there is none.
    ''' </summary>
    Public Sub SetExternalString(ByVal Name As String, ByVal Value As String)
        ' It tries an update first and inserts only when nothing was updated. Form1_Load reads
        ' these same names back through GetExternalString, so every name written here must match
        ' the one read there.
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("Update EXTERNALUPDATE set Value = @val where Variable = @v", conn)
            cmd.Parameters.AddWithValue("@v", Name)
            cmd.Parameters.AddWithValue("@val", Value)
            ' ExecuteNonQuery returns the number of rows changed. Zero means no row has this
            ' Variable yet. If several rows share it, all of them are updated and no insert
            ' happens.
            If cmd.ExecuteNonQuery() = 0 Then
                ' The same command object is reused, so @v and @val stay attached and only the SQL
                ' text changes.
                cmd.CommandText = "Insert into EXTERNALUPDATE (Variable, Value) values (@v, @val)"
                cmd.ExecuteNonQuery()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The order matters. Settings and labels come first, then the dataset tables are filled before
    ''' anything bound to them is set up, then the list columns are added before the lists are
    ''' filled. SetTabsForLevel runs last, while the level is still 0.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connection As New SqlConnectionStringBuilder(My.Settings.playoutConnectionString)
        ' The format gives a two-digit day, the full month name in the current culture, and a
        ' four-digit year.
        Label_BuildDate.Text = "Build Date : " & IO.File.GetLastWriteTime(GetType(Form1).Assembly.Location).ToString("dd MMMM yyyy")
        ' The builder only parses the connection string and opens nothing. DataSource is the
        ' server part and InitialCatalog is the database name.
        Label_Connectedto.Text = "Database : " & connection.DataSource & " " & connection.InitialCatalog
        ' The label's designer text is passed as the default, so it stays on screen when no
        ' StationName is stored. The text box below gets "" in that case.
        Label_StationName.Text = GetExternalString("StationName", Label_StationName.Text)
        Label_StationSlogan.Text = GetExternalString("StationSlogan", Label_StationSlogan.Text)
        TextBoxStationName.Text = GetExternalString("StationName")
        TextBoxStationSlogan.Text = GetExternalString("StationSlogan")
        TextBoxVTFolder.Text = GetExternalString("VTFolder")
        ' The string is converted to Decimal implicitly. Stored text that is not a number throws
        ' InvalidCastException, and a number outside the control's Minimum and Maximum throws
        ' ArgumentOutOfRangeException, which stops the rest of the load.
        NumericUpDownVTDuck.Value = GetExternalString("VTDucking", "0")
        NumericUpDownFadeDuration.Value = GetExternalString("FadeDuration", "2000")
        NumericUpDownButtonBoxX.Value = GetExternalString("ButtonBoxColumns", "3")
        NumericUpDownButtonBoxY.Value = GetExternalString("ButtonBoxRows", "5")

        ' These fills must come before the binding source and list box lines below, which show the
        ' rows of these tables.
        UsersTableAdapter.Fill(PlayoutDataSet.Users)
        SchedulerClockListTableAdapter.Fill(PlayoutDataSet.SchedulerClockList)
        CollectionsTableAdapter.Fill(PlayoutDataSet.Collections)
        ImportMetadataOverrideTableAdapter.Fill(PlayoutDataSet.ImportMetadataOverride)
        ' Mono drops the DataMember of a binding source whose DataSource is set after it (the
        ' designer's order), which then lists the dataset itself; both are set again.
        CollectionsBindingSource.DataMember = "Collections"
        ImportMetadataOverrideBindingSource.DataMember = "ImportMetadataOverride"
        ListBox_MetaOverride.DataSource = ImportMetadataOverrideBindingSource
        ' The Catagories rows must be loaded before the list box is bound. DisplayMember names the
        ' column whose text each item shows.
        CatagoriesTableAdapter1.Fill(PlayoutDataSet.Catagories)
        CatListBox.DataSource = PlayoutDataSet.Catagories
        CatListBox.DisplayMember = "Catagories"
        ' FillRelatedArtists reads this in-memory table, not the database, so this fill has to
        ' come first.
        RelatedArtistsTableAdapter.Fill(PlayoutDataSet.RelatedArtists)

        ' The widths are in pixels. The three ClusterDetails columns match the order
        ' AddClusterAdvert writes: the item text, then two subitems.
        AdClusterTimes.Columns.Add("Time", 200)
        ClusterDetails.Columns.Add("Artist", 80)
        ClusterDetails.Columns.Add("Title", 90)
        ClusterDetails.Columns.Add("Length", 50)
        GListView_RelatedArtists.Columns.Add("Primary Artist", 150)
        GListView_RelatedArtists.Columns.Add("Secondary Artists", 400)
        ' FillClusterTimes queries the database itself, while FillRelatedArtists depends on the
        ' fill above.
        FillClusterTimes()
        FillRelatedArtists()
        ' The available-artist list is read once at load and is not refreshed later in this form.
        ' The adapter opens and closes the connection by itself during Fill.
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            Dim artists As New DataTable
            Dim adap As New SqlDataAdapter("SELECT DISTINCT Artist FROM Audio ORDER BY Artist", conn)
            adap.Fill(artists)
            For Each r As DataRow In artists.Rows
                ListBox_AvailableArtists.Items.Add(r("Artist"))
            Next
        End Using
        ' The handler is called directly with its own button as sender, so today's audit rows are
        ' shown without a click.
        AuditDatePicker.Value = Today
        Audit_Refresh_Click(Audit_Refresh, EventArgs.Empty)
        ' No one has logged in yet, so CurrentSecurityLevel is 0 and only the General page is
        ' enabled.
        SetTabsForLevel()
    End Sub

    Private Sub Tab_General_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab_General.Click
    End Sub

    ''' <summary>
    ''' Opens the tabs the logged-in level allows: 1 the Audio Manager, 2 also the schedule tabs,
    ''' 3 (Full Administrator) the Settings too. Level 0 leaves only the General tab.
    ''' </summary>
    Private Sub SetTabsForLevel()
        ' Every page not named below needs level 2. A disabled page keeps its tab, but its
        ' controls do not respond.
        For Each page As TabPage In TabControl1.TabPages
            Dim level As Integer = 2
            If page Is Tab_General Then level = 0
            If page Is Tab_AudioManager Then level = 1
            If page Is Tab_Settings Then level = 3
            ' For example, level 1 enables General (0) and the Audio Manager (1) and leaves every
            ' level-2 and level-3 page disabled.
            page.Enabled = CurrentSecurityLevel >= level
        Next
    End Sub

    Private Sub But_Login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Login.Click
        ' The selected item is used as a row with a SecurityLevel column, which is read only after
        ' the password matches. Nothing is chosen when the list is empty or has no selection.
        Dim user As DataRowView = Combo_Loginuser.SelectedItem
        ' The user list holds no passwords: the chosen user's is read at login and compared here,
        ' where case counts (the server's default collation ignores it).
        Dim stored As Object = Nothing
        If user IsNot Nothing Then
            Using conn As New SqlConnection(My.Settings.playoutConnectionString)
                Dim cmd As New SqlCommand("SELECT Password FROM Users WHERE ID = @id", conn)
                ' SelectedValue is the combo's value column for the chosen row. It is matched
                ' against Users.ID, so the password read belongs to that same user.
                cmd.Parameters.AddWithValue("@id", Combo_Loginuser.SelectedValue)
                conn.Open()
                stored = cmd.ExecuteScalar
            End Using
        End If
        ' stored stays Nothing when no user is chosen or no row has that ID. Either case goes to
        ' the failure branch.
        If stored IsNot Nothing AndAlso TxtPassword.Text = stored.ToString Then
            ' Val reads the leading number of the text. "3" gives 3, while text with no leading
            ' number gives 0, which leaves only the General page enabled.
            CurrentSecurityLevel = Val(user("SecurityLevel").ToString)
        Else
            CurrentSecurityLevel = 0
            ' A failed attempt also drops any earlier login, since the level returns to 0 before
            ' the tabs are reset.
            MsgBox("Wrong password.", MsgBoxStyle.Exclamation)
        End If
        ' The password box is cleared on success and on failure alike.
        TxtPassword.Clear()
        SetTabsForLevel()
    End Sub

    Private Sub But_Logout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Logout.Click
        CurrentSecurityLevel = 0
        SetTabsForLevel()
        ' The selection moves to General because the page that was open may have just been
        ' disabled.
        TabControl1.SelectedTab = Tab_General
    End Sub

    ''' <summary>
    ''' The two fields and the two text boxes get the same values here, so they start in step when
    ''' the Audio Manager control loads.
    ''' </summary>
    Private Sub AudioManager1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AudioManager1.Load
        filesearch = GetExternalString("AudioSearchPath")
        filereplace = GetExternalString("AudioSubstitutionPath")
        Filepath_Original.Text = filesearch
        Filepath_Substitution.Text = filereplace
    End Sub

    Private Sub FileListControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileListControl1.Load
        FileListControl1.fillaudio()
    End Sub

#Region "Advert clusters"

    ''' <summary>
    ''' Lists the AdvertClusterTimes rows by time; each item's Tag is its row.
    ''' </summary>
    Private Sub FillClusterTimes()
        ' It reads fresh from the database on every call. Clearing ClusterDetails as well drops
        ' any adverts that were not saved, since the selection they belonged to is gone.
        Dim times As New DataTable
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            Dim adap As New SqlDataAdapter("SELECT * FROM AdvertClusterTimes ORDER BY ClusterTime", conn)
            adap.Fill(times)
        End Using
        AdClusterTimes.Items.Clear()
        ClusterDetails.Items.Clear()
        For Each r As DataRow In times.Rows
            ' Items.Add returns the new item, so its Tag is set in the same statement. The rows
            ' stay readable after the local table goes out of scope because each item holds a
            ' reference to its row.
            AdClusterTimes.Items.Add(r("ClusterTime").ToString).Tag = r
        Next
    End Sub

    ''' <summary>
    ''' Only the first selected item counts, so callers act on one time even if several are
    ''' selected.
    ''' </summary>
    Private Function SelectedClusterTime() As DataRow
        If AdClusterTimes.SelectedItems.Count = 0 Then Return Nothing
        Return AdClusterTimes.SelectedItems(0).Tag
    End Function

    ''' <summary>
    ''' Adds one advert to the cluster list; its Tag is the Audio row (ID, Artist, Title, Duration).
    ''' </summary>
    Private Sub AddClusterAdvert(ByVal advert As DataRow)
        ' Val turns a missing or non-numeric Duration into 0. ShowAdsRuntime and But_Save later
        ' read this row back from the Tag, not from the displayed text.
        Dim item As ListViewItem = ClusterDetails.Items.Add(advert("Artist").ToString)
        item.SubItems.Add(advert("Title").ToString)
        ' Duration is taken as seconds. The backslash keeps the colon literal in the TimeSpan
        ' format. m is the minutes part only, so 95 shows "1:35" and 3725 (1 h 2 min 5 s) shows
        ' "2:05".
        item.SubItems.Add(TimeSpan.FromSeconds(Val(advert("Duration").ToString)).ToString("m\:ss"))
        item.Tag = advert
    End Sub

    ''' <summary>
    ''' The total is summed from the Tag rows, not the displayed text. For example, 30 + 45 + 95 =
    ''' 170 seconds shows "02:50". The hours part is dropped, so a total over an hour shows only its
    ''' minutes and seconds.
    ''' </summary>
    Private Sub ShowAdsRuntime()
        Dim total As Double = 0
        For Each item As ListViewItem In ClusterDetails.Items
            total += Val(CType(item.Tag, DataRow)("Duration").ToString)
        Next
        Label_AdsRuntime.Text = "Runtime : " & TimeSpan.FromSeconds(total).ToString("mm\:ss")
    End Sub

    ''' <summary>
    ''' The event also fires when the selection is cleared. That case exits early and leaves the
    ''' previous details on screen.
    ''' </summary>
    Private Sub AdClusterTimes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdClusterTimes.SelectedIndexChanged
        Dim time As DataRow = SelectedClusterTime()
        If time Is Nothing Then Exit Sub
        TimeLabel.Text = "Selected Time : " & time("ClusterTime").ToString
        ' Array position i links CheckBox1 to Monday up to CheckBox7 to Sunday. But_Save_Click
        ' relies on the same order.
        Dim days() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7}
        Dim names() As String = {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"}
        For i As Integer = 0 To 6
            ' Only a stored 1 ticks a box. Any other value, including NULL (which becomes "" and
            ' then 0), leaves it unticked.
            days(i).Checked = Val(time(names(i)).ToString) = 1
        Next
        Dim adverts As New DataTable
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            ' ClusterPriority sets the list order, which But_Save_Click writes back. The inner
            ' join leaves out any advert whose Audio row no longer exists.
            Dim adap As New SqlDataAdapter("SELECT Audio.ID, Audio.Artist, Audio.Title, Audio.Duration FROM AdvertClusters INNER JOIN Audio ON Audio.ID = AdvertClusters.AdvertID WHERE AdvertClusters.ClusterTimeID = @id ORDER BY AdvertClusters.ClusterPriority", conn)
            adap.SelectCommand.Parameters.AddWithValue("@id", time("ID"))
            adap.Fill(adverts)
        End Using
        ClusterDetails.Items.Clear()
        For Each r As DataRow In adverts.Rows
            AddClusterAdvert(r)
        Next
        ShowAdsRuntime()
    End Sub

    ''' <summary>
    ''' The match is on item text. Selecting an item raises SelectedIndexChanged, which loads that
    ''' time's days and adverts.
    ''' </summary>
    Private Sub SelectClusterTime(ByVal text As String)
        For Each item As ListViewItem In AdClusterTimes.Items
            item.Selected = item.Text = text
        Next
    End Sub

    ''' <summary>
    ''' The exact "HH:mm" format with the invariant culture accepts only two-digit 24-hour times.
    ''' "14:30" passes, while "9:30" and "25:00" get the message.
    ''' </summary>
    Private Sub But_AddTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_AddTime.Click
        Dim time As Date
        If Not Date.TryParseExact(AddAdTimeTextbox.Text, "HH:mm", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, time) Then
            MsgBox("Please enter a time as hh:mm.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Re-formatting gives one text form that is used for both the duplicate check and the
        ' reselection afterwards.
        Dim text As String = time.ToString("HH:mm")
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM AdvertClusterTimes WHERE ClusterTime = @time", conn)
            cmd.Parameters.AddWithValue("@time", text)
            ' When the time already exists, nothing is inserted, but the refill and reselection
            ' still happen, so the existing time gets selected.
            If cmd.ExecuteScalar = 0 Then
                ' A new time starts active on all seven days and with no adverts.
                cmd.CommandText = "INSERT INTO AdvertClusterTimes (ClusterTime, Monday, Tuesday, Wednesday, Thursday, Friday, Saturday, Sunday) VALUES (@time, 1, 1, 1, 1, 1, 1, 1)"
                cmd.ExecuteNonQuery()
            End If
        End Using
        FillClusterTimes()
        SelectClusterTime(text)
    End Sub

    Private Sub But_RemoveTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_RemoveTime.Click
        Dim time As DataRow = SelectedClusterTime()
        If time Is Nothing Then Exit Sub
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("DELETE FROM AdvertClusters WHERE ClusterTimeID = @id", conn)
            cmd.Parameters.AddWithValue("@id", time("ID"))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM AdvertClusterTimes WHERE ID = @id"
            cmd.ExecuteNonQuery()
        End Using
        ' The refill empties both lists, so ShowAdsRuntime then shows "00:00".
        FillClusterTimes()
        TimeLabel.Text = "Selected Time : "
        ShowAdsRuntime()
    End Sub

    ''' <summary>
    ''' Both events set the effect, so the cursor shows a copy as soon as string data enters. Any
    ''' other data keeps the effect at None, and the drop is refused.
    ''' </summary>
    Private Sub ClusterDetails_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ClusterDetails.DragEnter, ClusterDetails.DragOver
        If e.Data.GetDataPresent(GetType(String)) Then e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' An audio ID dropped from the file list adds that item at the end of the cluster.
    ''' </summary>
    Private Sub ClusterDetails_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ClusterDetails.DragDrop
        ' Or evaluates both sides, but the result is the same: the drop is ignored when no string
        ' is present or no time is selected.
        If Not e.Data.GetDataPresent(GetType(String)) Or SelectedClusterTime() Is Nothing Then Exit Sub
        Dim advert As New DataTable
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            Dim adap As New SqlDataAdapter("SELECT ID, Artist, Title, Duration FROM Audio WHERE ID = @id", conn)
            ' Val reads the leading number of the dropped text, so "42" looks up ID 42 and text
            ' with no number looks up 0. A number beyond the Integer range makes CInt throw
            ' OverflowException.
            adap.SelectCommand.Parameters.AddWithValue("@id", CInt(Val(e.Data.GetData(GetType(String)))))
            adap.Fill(advert)
        End Using
        ' An ID with no Audio row adds nothing.
        If advert.Rows.Count = 0 Then Exit Sub
        ' Only the on-screen list changes, and the same advert can be added more than once.
        ' Nothing reaches the database until But_Save_Click.
        AddClusterAdvert(advert.Rows(0))
        ShowAdsRuntime()
    End Sub

    Private Sub But_DeleteSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DeleteSelected.Click
        For Each item As ListViewItem In ClusterDetails.SelectedItems
            ClusterDetails.Items.Remove(item)
        Next
        ' The runtime is summed again from the adverts left in the list.
        ShowAdsRuntime()
    End Sub

    ''' <summary>
    ''' Writes the selected time's days, and its adverts in list order as ClusterPriority 1, 2, ...
    ''' </summary>
    Private Sub But_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Save.Click
        ' Both the days and the adverts are saved under the ID of the selected time.
        Dim time As DataRow = SelectedClusterTime()
        If time Is Nothing Then Exit Sub
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("UPDATE AdvertClusterTimes SET Monday = @d1, Tuesday = @d2, Wednesday = @d3, Thursday = @d4, Friday = @d5, Saturday = @d6, Sunday = @d7 WHERE ID = @id", conn)
            cmd.Parameters.AddWithValue("@id", time("ID"))
            Dim days() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7}
            For i As Integer = 0 To 6
                ' The parameters are named @d1 to @d7 in Monday-to-Sunday order to match the
                ' UPDATE text. A ticked box stores 1 and an unticked box stores 0.
                cmd.Parameters.AddWithValue("@d" & (i + 1), If(days(i).Checked, 1, 0))
            Next
            cmd.ExecuteNonQuery()
            ' The adverts are replaced wholesale: every stored row for this time is deleted, then
            ' the list is inserted again. A new command is made, so @id has to be added again.
            cmd = New SqlCommand("DELETE FROM AdvertClusters WHERE ClusterTimeID = @id", conn)
            cmd.Parameters.AddWithValue("@id", time("ID"))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO AdvertClusters (ClusterTimeID, ClusterPriority, AdvertID) VALUES (@id, @priority, @advert)"
            ' The two typed parameters are added once, and only their values change for each row
            ' in the loop below.
            cmd.Parameters.Add("@priority", SqlDbType.Int)
            cmd.Parameters.Add("@advert", SqlDbType.Int)
            For Each item As ListViewItem In ClusterDetails.Items
                ' Index counts from zero, so three adverts are saved with priorities 1, 2 and 3 in
                ' list order.
                cmd.Parameters("@priority").Value = item.Index + 1
                cmd.Parameters("@advert").Value = CType(item.Tag, DataRow)("ID")
                cmd.ExecuteNonQuery()
            Next
        End Using
        ' The text is kept before the refill because FillClusterTimes rebuilds the items and loses
        ' the selection. Reselecting reloads the adverts from the database, so the list then shows
        ' exactly what was saved.
        Dim chosen As String = time("ClusterTime").ToString
        FillClusterTimes()
        SelectClusterTime(chosen)
    End Sub

#End Region

    ''' <summary>
    ''' Shows the audit rows of the picked day, only the on-air or fader-open ones when ticked
    ''' (both are stored as the text True/False).
    ''' </summary>
    Private Sub Audit_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Audit_Refresh.Click
        ' The range is half-open, from the picked day's midnight up to the next midnight. A row at
        ' 23:59:59 is included and one at the next midnight is not. .Date drops the picker's time
        ' of day.
        Dim sql As String = "SELECT * FROM AuditTransactions WHERE [DateTime] >= @from AND [DateTime] < @to"
        ' The filters are fixed text compared with 'True'. Ticking both boxes requires both
        ' conditions together.
        If Audit_OnAir.Checked Then sql &= " AND AirState = 'True'"
        If Audit_FaderOpen.Checked Then sql &= " AND FaderOpen = 'True'"
        Using conn As New SqlConnection(My.Settings.playoutConnectionString)
            Dim adap As New SqlDataAdapter(sql & " ORDER BY [DateTime]", conn)
            adap.SelectCommand.Parameters.AddWithValue("@from", AuditDatePicker.Value.Date)
            adap.SelectCommand.Parameters.AddWithValue("@to", AuditDatePicker.Value.Date.AddDays(1))
            ' Fill adds rows to whatever the table already holds, so the table is cleared first to
            ' stop earlier days' rows from staying in the grid.
            PlayoutDataSet.AuditTransactions.Clear()
            adap.Fill(PlayoutDataSet.AuditTransactions)
        End Using
    End Sub

#Region "Import metadata overrides"

    ''' <summary>
    ''' The edit group is enabled only while a row is selected. Val turns NULL or non-numeric
    ''' columns into 0. A stored value outside a control's range throws when it is assigned.
    ''' </summary>
    Private Sub ListBox_MetaOverride_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_MetaOverride.SelectedIndexChanged
        Dim row As DataRowView = TryCast(ListBox_MetaOverride.SelectedItem, DataRowView)
        GroupBox12.Enabled = row IsNot Nothing
        If row Is Nothing Then Exit Sub
        NumericUpDownSecsToMakeValid.Value = Val(row("SecondsInFutureToExpire").ToString)
        NumericUpDownPlayStartTime.Value = Val(row("PlayStartTime").ToString)
        NumericUpDownIntro.Value = Val(row("Intro").ToString)
        NumericUpDownSecsNextMarker.Value = Val(row("SecondsBeforeEndNextMarker").ToString)
    End Sub

    ''' <summary>
    ''' A blank or all-space file name adds nothing. A new row starts with every number at 0 and
    ''' Dayparting empty, and Update inserts it straight away.
    ''' </summary>
    Private Sub ButtonAddMeta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddMeta.Click
        If TextBoxMetaFile.Text.Trim = "" Then Exit Sub
        Dim row As DataRow = PlayoutDataSet.ImportMetadataOverride.NewRow()
        row("Filename") = TextBoxMetaFile.Text.Trim
        row("SecondsInFutureToExpire") = 0
        row("SecondsBeforeEndNextMarker") = 0
        row("PlayStartTime") = 0
        row("Intro") = 0
        row("Dayparting") = ""
        PlayoutDataSet.ImportMetadataOverride.Rows.Add(row)
        ImportMetadataOverrideTableAdapter.Update(PlayoutDataSet.ImportMetadataOverride)
        TextBoxMetaFile.Clear()
        ' The last item is selected, since that is where the new row appears in an unsorted
        ' binding, and selecting it fills the edit boxes.
        ListBox_MetaOverride.SelectedIndex = ListBox_MetaOverride.Items.Count - 1
    End Sub

    Private Sub ButtonMetaDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaDelete.Click
        Dim row As DataRowView = TryCast(ListBox_MetaOverride.SelectedItem, DataRowView)
        If row Is Nothing Then Exit Sub
        ' Delete only marks the row. The Update call then sends the DELETE to the database and
        ' removes the row from the list.
        row.Row.Delete()
        ImportMetadataOverrideTableAdapter.Update(PlayoutDataSet.ImportMetadataOverride)
    End Sub

    Private Sub ButtonMetaSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaSet.Click
        Dim row As DataRowView = TryCast(ListBox_MetaOverride.SelectedItem, DataRowView)
        If row Is Nothing Then Exit Sub
        ' The Decimal values go into the row through the view, which opens an edit. EndEdit
        ' commits them so that Update sees the new values rather than the old ones.
        row("SecondsInFutureToExpire") = NumericUpDownSecsToMakeValid.Value
        row("PlayStartTime") = NumericUpDownPlayStartTime.Value
        row("Intro") = NumericUpDownIntro.Value
        row("SecondsBeforeEndNextMarker") = NumericUpDownSecsNextMarker.Value
        row.EndEdit()
        ImportMetadataOverrideTableAdapter.Update(PlayoutDataSet.ImportMetadataOverride)
    End Sub

#End Region

#Region "Settings"

    ''' <summary>
    ''' Without a selection nothing is stored, so the earlier ManualTemplate value stays.
    ''' </summary>
    Private Sub ButtonSetTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetTemplate.Click
        If ComboBox_ManualTemplate.SelectedValue Is Nothing Then Exit Sub
        SetExternalString("ManualTemplate", ComboBox_ManualTemplate.SelectedValue.ToString)
    End Sub

    ''' <summary>
    ''' The header labels are set from the boxes directly, matching what was just stored without
    ''' reading it back.
    ''' </summary>
    Private Sub ButtonStationSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStationSet.Click
        SetExternalString("StationName", TextBoxStationName.Text)
        SetExternalString("StationSlogan", TextBoxStationSlogan.Text)
        Label_StationName.Text = TextBoxStationName.Text
        Label_StationSlogan.Text = TextBoxStationSlogan.Text
    End Sub

    Private Sub ButtonVTSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVTSet.Click
        SetExternalString("VTFolder", TextBoxVTFolder.Text)
        ' The numbers are stored as text, which Form1_Load converts back to Decimal when it
        ' assigns the controls.
        SetExternalString("VTDucking", NumericUpDownVTDuck.Value.ToString)
        SetExternalString("FadeDuration", NumericUpDownFadeDuration.Value.ToString)
    End Sub

    Private Sub Button_SetButtonBoxSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SetButtonBoxSize.Click
        SetExternalString("ButtonBoxColumns", NumericUpDownButtonBoxX.Value.ToString)
        SetExternalString("ButtonBoxRows", NumericUpDownButtonBoxY.Value.ToString)
    End Sub

    Private Sub Button_SetTempoThemes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SetTempoThemes.Click
        ' Using disposes the dialog once ShowDialog returns. Passing Me makes this form its owner.
        Using names As New Settings_SetThemeNames
            names.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the colour buttons for the chosen category and shows its colours (ARGB numbers, as
    ''' the playout stores button colours).
    ''' </summary>
    Private Sub CatListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatListBox.SelectedIndexChanged
        ' The colour group is enabled only while a category is selected.
        Dim row As DataRowView = TryCast(CatListBox.SelectedItem, DataRowView)
        GroupBox17.Enabled = row IsNot Nothing
        If row Is Nothing Then Exit Sub
        ' IsNumeric keeps NULL or non-numeric colours at the system defaults. FromArgb treats the
        ' number as packed alpha, red, green and blue, so -16777216 (0xFF000000) is opaque black.
        Category_SampleText.BackColor = If(IsNumeric(row("BackColour")), Color.FromArgb(row("BackColour")), SystemColors.Window)
        Category_SampleText.ForeColor = If(IsNumeric(row("ForeColour")), Color.FromArgb(row("ForeColour")), SystemColors.WindowText)
    End Sub

    ''' <summary>
    ''' The dialog starts on the current colour. Cancel exits before anything is changed or saved.
    ''' </summary>
    Private Sub Button_Category_BackColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Category_BackColour.Click
        ColorDialog1.Color = Category_SampleText.BackColor
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Category_SampleText.BackColor = ColorDialog1.Color
        SetCategoryColour("BackColour", ColorDialog1.Color)
    End Sub

    Private Sub Button_Category_ForeCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Category_ForeCol.Click
        ColorDialog1.Color = Category_SampleText.ForeColor
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Category_SampleText.ForeColor = ColorDialog1.Color
        SetCategoryColour("ForeColour", ColorDialog1.Color)
    End Sub

    ''' <summary>
    ''' Both colour buttons save through here, so the column name decides which colour is written.
    ''' It does nothing when no category is selected.
    ''' </summary>
    Private Sub SetCategoryColour(ByVal column As String, ByVal colour As Color)
        Dim row As DataRowView = TryCast(CatListBox.SelectedItem, DataRowView)
        If row Is Nothing Then Exit Sub
        ' The colour is stored as the text of its signed ARGB number, for example white as "-1".
        ' This is the same form CatListBox_SelectedIndexChanged reads back.
        row(column) = colour.ToArgb.ToString
        row.EndEdit()
        ' EndEdit commits the edit that the indexer opened, and Update then writes the changed
        ' row.
        CatagoriesTableAdapter1.Update(PlayoutDataSet.Catagories)
    End Sub

#End Region

#Region "Related artists"

    ''' <summary>
    ''' Lists the RelatedArtists rows; each item's Tag is its row. The secondary artists are kept
    ''' joined by "|".
    ''' </summary>
    Private Sub FillRelatedArtists()
        ' The list is rebuilt from the in-memory table. Rows marked Deleted are skipped because
        ' reading their fields throws. "A|B" is shown as "A, B".
        GListView_RelatedArtists.Items.Clear()
        For Each r As DataRow In PlayoutDataSet.RelatedArtists.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim item As ListViewItem = GListView_RelatedArtists.Items.Add(r("PrimaryArtist").ToString)
            item.SubItems.Add(r("SecondaryArtists").ToString.Replace("|", ", "))
            item.Tag = r
        Next
        TextBox_PrimaryArtist.Clear()
        ListBox_SecondaryArtists.Items.Clear()
    End Sub

    Private Function SelectedRelatedArtists() As DataRow
        If GListView_RelatedArtists.SelectedItems.Count = 0 Then Return Nothing
        ' The Tag is the DataRow itself, so changes made through it go straight into the dataset
        ' table.
        Return GListView_RelatedArtists.SelectedItems(0).Tag
    End Function

    ''' <summary>
    ''' Items are matched by object identity. This works after a refill because FillRelatedArtists
    ''' tags the same DataRow objects again.
    ''' </summary>
    Private Sub SelectRelatedArtists(ByVal row As DataRow)
        For Each item As ListViewItem In GListView_RelatedArtists.Items
            item.Selected = item.Tag Is row
        Next
    End Sub

    Private Sub GListView_RelatedArtists_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GListView_RelatedArtists.SelectedIndexChanged
        Dim row As DataRow = SelectedRelatedArtists()
        If row Is Nothing Then Exit Sub
        TextBox_PrimaryArtist.Text = row("PrimaryArtist").ToString
        ListBox_SecondaryArtists.Items.Clear()
        ' An empty value splits into one "", and "A||B" gives an empty piece. Both are skipped by
        ' the check below.
        For Each artist As String In row("SecondaryArtists").ToString.Split("|")
            If artist <> "" Then ListBox_SecondaryArtists.Items.Add(artist)
        Next
    End Sub

    ''' <summary>
    ''' A new row takes the chosen artist as primary and starts with no secondary artists. It is
    ''' inserted at once, then shown and selected.
    ''' </summary>
    Private Sub Button_RelatedArtists_AddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RelatedArtists_AddNew.Click
        If ListBox_AvailableArtists.SelectedItem Is Nothing Then Exit Sub
        Dim row As DataRow = PlayoutDataSet.RelatedArtists.NewRow()
        row("PrimaryArtist") = ListBox_AvailableArtists.SelectedItem.ToString
        row("SecondaryArtists") = ""
        PlayoutDataSet.RelatedArtists.Rows.Add(row)
        RelatedArtistsTableAdapter.Update(PlayoutDataSet.RelatedArtists)
        FillRelatedArtists()
        SelectRelatedArtists(row)
    End Sub

    Private Sub Button_RelatedArtists_DeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RelatedArtists_DeleteRow.Click
        Dim row As DataRow = SelectedRelatedArtists()
        If row Is Nothing Then Exit Sub
        ' Update removes the row from the database and, after accepting the change, from the table
        ' as well.
        row.Delete()
        RelatedArtistsTableAdapter.Update(PlayoutDataSet.RelatedArtists)
        FillRelatedArtists()
    End Sub

    Private Sub Button_RelatedArtistsAddToSecondary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RelatedArtistsAddToSecondary.Click
        Dim artist As Object = ListBox_AvailableArtists.SelectedItem
        ' Contains compares with Equals, so an artist already in the list is not added a second
        ' time.
        If artist IsNot Nothing AndAlso Not ListBox_SecondaryArtists.Items.Contains(artist) Then ListBox_SecondaryArtists.Items.Add(artist)
    End Sub

    Private Sub Button_RelatedArtistsDeleteArtist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RelatedArtistsDeleteArtist.Click
        ' Only the first selected entry is removed on each click.
        If ListBox_SecondaryArtists.SelectedItem IsNot Nothing Then ListBox_SecondaryArtists.Items.Remove(ListBox_SecondaryArtists.SelectedItem)
    End Sub

    ''' <summary>
    ''' Both the primary and secondary artists are taken from the edit controls, so the primary
    ''' artist can be renamed here.
    ''' </summary>
    Private Sub Button_RelatedArtistsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RelatedArtistsSave.Click
        Dim row As DataRow = SelectedRelatedArtists()
        If row Is Nothing Then Exit Sub
        Dim secondary As New List(Of String)
        For Each artist As Object In ListBox_SecondaryArtists.Items
            secondary.Add(artist.ToString)
        Next
        row("PrimaryArtist") = TextBox_PrimaryArtist.Text
        ' The list is joined with "|", so ["A", "B"] is stored as "A|B". This is the form that the
        ' split and the display replacement above expect.
        row("SecondaryArtists") = String.Join("|", secondary)
        RelatedArtistsTableAdapter.Update(PlayoutDataSet.RelatedArtists)
        FillRelatedArtists()
        ' Reselecting the same row fills the edit boxes again from what was just saved.
        SelectRelatedArtists(row)
    End Sub

#End Region

End Class
