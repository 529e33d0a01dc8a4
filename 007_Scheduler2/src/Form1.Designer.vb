Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_General = New System.Windows.Forms.TabPage()
        Me.Label_Connectedto = New System.Windows.Forms.Label()
        Me.Label_StationSlogan = New System.Windows.Forms.Label()
        Me.Label_StationName = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label_BuildDate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.But_Logout = New System.Windows.Forms.Button()
        Me.But_Login = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combo_Loginuser = New System.Windows.Forms.ComboBox()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet = New Scheduler_2.playoutDataSet()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Tab_AudioManager = New System.Windows.Forms.TabPage()
        Me.AudioManager1 = New Scheduler_2.AudioManager()
        Me.Tab_PlaylistEditor = New System.Windows.Forms.TabPage()
        Me.PlaylistEditor1 = New Scheduler_2.PlaylistEditor()
        Me.Tab_ClockEditor = New System.Windows.Forms.TabPage()
        Me.ClockEditor1 = New Scheduler_2.ClockEditor()
        Me.Tab_ClockAssignment = New System.Windows.Forms.TabPage()
        Me.ClockAssignments1 = New Scheduler_2.ClockAssignments()
        Me.Tab_AutoScheduler2 = New System.Windows.Forms.TabPage()
        Me.SchedulerV21 = New Scheduler_2.SchedulerV2()
        Me.Tab_Collections = New System.Windows.Forms.TabPage()
        Me.CollectionControl1 = New Scheduler_2.CollectionControl()
        Me.Tab_AdvertClusters = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FileListControl1 = New Scheduler_2.FileListControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ListBoxCollections = New System.Windows.Forms.ListBox()
        Me.CollectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AdClusterTimes = New gListviewControl.gListView()
        Me.AddAdTimeTextbox = New System.Windows.Forms.TextBox()
        Me.But_AddTime = New System.Windows.Forms.Button()
        Me.But_RemoveTime = New System.Windows.Forms.Button()
        Me.groupbox1 = New System.Windows.Forms.GroupBox()
        Me.Label_AdsRuntime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.But_Save = New System.Windows.Forms.Button()
        Me.But_DeleteSelected = New System.Windows.Forms.Button()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.ClusterDetails = New gListviewControl.gListView()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Tab_AuditLog = New System.Windows.Forms.TabPage()
        Me.Button_Listaudio = New System.Windows.Forms.Button()
        Me.Audit_MakeFile = New System.Windows.Forms.Button()
        Me.Audit_Refresh = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Audit_FaderOpen = New System.Windows.Forms.CheckBox()
        Me.Audit_OnAir = New System.Windows.Forms.CheckBox()
        Me.AuditGrid = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtistDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DurationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkstationNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaderOpenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AirStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuditTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuditDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Tab_Settings = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Autolock = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ButtonSetTemplate = New System.Windows.Forms.Button()
        Me.ComboBox_ManualTemplate = New System.Windows.Forms.ComboBox()
        Me.SchedulerClockListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_SetTempoThemes = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NumericUpDownFadeDuration = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxVTFolder = New System.Windows.Forms.TextBox()
        Me.NumericUpDownVTDuck = New System.Windows.Forms.NumericUpDown()
        Me.ButtonVTSet = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button_SetButtonBoxSize = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NumericUpDownButtonBoxY = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownButtonBoxX = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ButtonStationSet = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBoxStationSlogan = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxStationName = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDownPlayStartTime = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownIntro = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSecsNextMarker = New System.Windows.Forms.NumericUpDown()
        Me.ButtonMetaSet = New System.Windows.Forms.Button()
        Me.NumericUpDownSecsToMakeValid = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButtonMetaDelete = New System.Windows.Forms.Button()
        Me.ButtonAddMeta = New System.Windows.Forms.Button()
        Me.TextBoxMetaFile = New System.Windows.Forms.TextBox()
        Me.ListBox_MetaOverride = New System.Windows.Forms.ListBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button_MaxSongFillDuration = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDown_MaxSongFillDuration = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox_UserLevel = New System.Windows.Forms.ComboBox()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.Button_SetUser = New System.Windows.Forms.Button()
        Me.Button_DelUser = New System.Windows.Forms.Button()
        Me.Button_AddUser = New System.Windows.Forms.Button()
        Me.TextBox_NewUser = New System.Windows.Forms.TextBox()
        Me.ListBox_Users = New System.Windows.Forms.ListBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.But_SaveYear = New System.Windows.Forms.Button()
        Me.Combo_RandYearMax = New System.Windows.Forms.ComboBox()
        Me.Combo_RandYearMin = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox_Genres = New System.Windows.Forms.GroupBox()
        Me.CheckBox_HistoryReset = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button_SetGenreDetails = New System.Windows.Forms.Button()
        Me.CheckBox_DaypartSeparation = New System.Windows.Forms.CheckBox()
        Me.CheckBox_UseShortArtist = New System.Windows.Forms.CheckBox()
        Me.Label_SongSep = New System.Windows.Forms.Label()
        Me.TrackBar_Song = New System.Windows.Forms.TrackBar()
        Me.Label_TitleSep = New System.Windows.Forms.Label()
        Me.TrackBar_Title = New System.Windows.Forms.TrackBar()
        Me.Label_ArtistSep = New System.Windows.Forms.Label()
        Me.TrackBar_Artist = New System.Windows.Forms.TrackBar()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Button_Category_BackColour = New System.Windows.Forms.Button()
        Me.Button_Category_ForeCol = New System.Windows.Forms.Button()
        Me.Category_SampleText = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Lab_PlayLevel = New System.Windows.Forms.Label()
        Me.But_SetLevel = New System.Windows.Forms.Button()
        Me.TrackBar_AudioLevel = New System.Windows.Forms.TrackBar()
        Me.CatDelButton = New System.Windows.Forms.Button()
        Me.CatAddButton = New System.Windows.Forms.Button()
        Me.CatTextBox = New System.Windows.Forms.TextBox()
        Me.CatListBox = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GenreDelButton = New System.Windows.Forms.Button()
        Me.GenreAddButton = New System.Windows.Forms.Button()
        Me.GenreTextBox = New System.Windows.Forms.TextBox()
        Me.GenreListBox = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Save_But = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Filepath_Substitution = New System.Windows.Forms.TextBox()
        Me.Filepath_Original = New System.Windows.Forms.TextBox()
        Me.Tab_Events = New System.Windows.Forms.TabPage()
        Me.EventConfig1 = New Scheduler_2.EventConfig()
        Me.Tab_RelatedArtists = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button_RelatedArtists_DeleteRow = New System.Windows.Forms.Button()
        Me.Button_RelatedArtists_AddNew = New System.Windows.Forms.Button()
        Me.Button_RelatedArtistsAddToSecondary = New System.Windows.Forms.Button()
        Me.Button_RelatedArtistsDeleteArtist = New System.Windows.Forms.Button()
        Me.Button_RelatedArtistsSave = New System.Windows.Forms.Button()
        Me.TextBox_PrimaryArtist = New System.Windows.Forms.TextBox()
        Me.ListBox_AvailableArtists = New System.Windows.Forms.ListBox()
        Me.ListBox_SecondaryArtists = New System.Windows.Forms.ListBox()
        Me.GListView_RelatedArtists = New gListviewControl.gListView()
        Me.Tab_Print = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PrintLog1 = New Scheduler_2.PrintLog()
        Me.Tab_StackBuilder = New System.Windows.Forms.TabPage()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.StackBuilder1 = New Scheduler_2.StackBuilder()
        Me.EventsUserDefBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchedulerClockAssignmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchedulerClockListTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.SchedulerClockListTableAdapter()
        Me.SchedulerClockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchedulerClockTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.SchedulerClockTableAdapter()
        Me.SchedulerClockAssignmentTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.SchedulerClockAssignmentTableAdapter()
        Me.AudioTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.AudioTableAdapter()
        Me.UsersTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.UsersTableAdapter()
        Me.AuditTransactionsTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.AuditTransactionsTableAdapter()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.EventsUserDefTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.EventsUserDefTableAdapter()
        Me.CollectionsTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.CollectionsTableAdapter()
        Me.ImportMetadataOverrideBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImportMetadataOverrideTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.ImportMetadataOverrideTableAdapter()
        Me.CatagoriesTableAdapter1 = New Scheduler_2.playoutDataSetTableAdapters.CatagoriesTableAdapter()
        Me.GenresTableAdapter1 = New Scheduler_2.playoutDataSetTableAdapters.GenresTableAdapter()
        Me.RelatedArtistsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelatedArtistsTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.RelatedArtistsTableAdapter()
        Me.PlaylistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlaylistTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.PlaylistTableAdapter()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TabControl1.SuspendLayout()
        Me.Tab_General.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_AudioManager.SuspendLayout()
        Me.Tab_PlaylistEditor.SuspendLayout()
        Me.Tab_ClockEditor.SuspendLayout()
        Me.Tab_ClockAssignment.SuspendLayout()
        Me.Tab_AutoScheduler2.SuspendLayout()
        Me.Tab_Collections.SuspendLayout()
        Me.Tab_AdvertClusters.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.CollectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.groupbox1.SuspendLayout()
        Me.Tab_AuditLog.SuspendLayout()
        CType(Me.AuditGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Settings.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.SchedulerClockListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDownFadeDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVTDuck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDownButtonBoxY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownButtonBoxX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDownPlayStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownIntro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSecsNextMarker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSecsToMakeValid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown_MaxSongFillDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox_Genres.SuspendLayout()
        CType(Me.TrackBar_Song, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Artist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar_AudioLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Tab_Events.SuspendLayout()
        Me.Tab_RelatedArtists.SuspendLayout()
        Me.Tab_Print.SuspendLayout()
        Me.Tab_StackBuilder.SuspendLayout()
        CType(Me.EventsUserDefBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerClockAssignmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerClockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportMetadataOverrideBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelatedArtistsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlaylistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Controls.Add(Me.Tab_General)
        Me.TabControl1.Controls.Add(Me.Tab_AudioManager)
        Me.TabControl1.Controls.Add(Me.Tab_PlaylistEditor)
        Me.TabControl1.Controls.Add(Me.Tab_ClockEditor)
        Me.TabControl1.Controls.Add(Me.Tab_ClockAssignment)
        Me.TabControl1.Controls.Add(Me.Tab_AutoScheduler2)
        Me.TabControl1.Controls.Add(Me.Tab_Collections)
        Me.TabControl1.Controls.Add(Me.Tab_AdvertClusters)
        Me.TabControl1.Controls.Add(Me.Tab_AuditLog)
        Me.TabControl1.Controls.Add(Me.Tab_Settings)
        Me.TabControl1.Controls.Add(Me.Tab_Events)
        Me.TabControl1.Controls.Add(Me.Tab_RelatedArtists)
        Me.TabControl1.Controls.Add(Me.Tab_Print)
        Me.TabControl1.Controls.Add(Me.Tab_StackBuilder)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1106, 729)
        Me.TabControl1.TabIndex = 0
        'Tab_General
        Me.Tab_General.AutoScroll = True
        Me.Tab_General.BackColor = System.Drawing.Color.Silver
        Me.Tab_General.Controls.Add(Me.Label_Connectedto)
        Me.Tab_General.Controls.Add(Me.Label_StationSlogan)
        Me.Tab_General.Controls.Add(Me.Label_StationName)
        Me.Tab_General.Controls.Add(Me.PictureBox2)
        Me.Tab_General.Controls.Add(Me.Label_BuildDate)
        Me.Tab_General.Controls.Add(Me.Label8)
        Me.Tab_General.Controls.Add(Me.But_Logout)
        Me.Tab_General.Controls.Add(Me.But_Login)
        Me.Tab_General.Controls.Add(Me.Label2)
        Me.Tab_General.Controls.Add(Me.Label1)
        Me.Tab_General.Controls.Add(Me.Combo_Loginuser)
        Me.Tab_General.Controls.Add(Me.TxtPassword)
        Me.Tab_General.Controls.Add(Me.PictureBox1)
        Me.Tab_General.Location = New System.Drawing.Point(4, 22)
        Me.Tab_General.Name = "Tab_General"
        Me.Tab_General.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_General.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_General.TabIndex = 0
        Me.Tab_General.Text = "General"
        Me.Tab_General.UseVisualStyleBackColor = True
        'Label_Connectedto
        Me.Label_Connectedto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_Connectedto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Connectedto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Connectedto.Location = New System.Drawing.Point(396, 604)
        Me.Label_Connectedto.Name = "Label_Connectedto"
        Me.Label_Connectedto.Size = New System.Drawing.Size(333, 37)
        Me.Label_Connectedto.TabIndex = 11
        Me.Label_Connectedto.Text = "Database :"
        Me.Label_Connectedto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label_StationSlogan
        Me.Label_StationSlogan.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_StationSlogan.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StationSlogan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_StationSlogan.Location = New System.Drawing.Point(275, 266)
        Me.Label_StationSlogan.Name = "Label_StationSlogan"
        Me.Label_StationSlogan.Size = New System.Drawing.Size(557, 37)
        Me.Label_StationSlogan.TabIndex = 10
        Me.Label_StationSlogan.Text = "Station Slogan"
        Me.Label_StationSlogan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label_StationName
        Me.Label_StationName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_StationName.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StationName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_StationName.Location = New System.Drawing.Point(275, 229)
        Me.Label_StationName.Name = "Label_StationName"
        Me.Label_StationName.Size = New System.Drawing.Size(557, 37)
        Me.Label_StationName.TabIndex = 9
        Me.Label_StationName.Text = "Station Name"
        Me.Label_StationName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'PictureBox2
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox2.Image = My.Resources.Resources.Green
        Me.PictureBox2.Location = New System.Drawing.Point(521, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(62, 58)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        'Label_BuildDate
        Me.Label_BuildDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_BuildDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BuildDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_BuildDate.Location = New System.Drawing.Point(396, 527)
        Me.Label_BuildDate.Name = "Label_BuildDate"
        Me.Label_BuildDate.Size = New System.Drawing.Size(333, 37)
        Me.Label_BuildDate.TabIndex = 7
        Me.Label_BuildDate.Text = "Build Date :"
        Me.Label_BuildDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label8
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(450, 490)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 45)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Cyvazo Playout System" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© 2009 - 2020 Alex Sample"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'But_Logout
        Me.But_Logout.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.But_Logout.Location = New System.Drawing.Point(456, 413)
        Me.But_Logout.Name = "But_Logout"
        Me.But_Logout.Size = New System.Drawing.Size(208, 23)
        Me.But_Logout.TabIndex = 5
        Me.But_Logout.Text = "Log Out"
        Me.But_Logout.UseVisualStyleBackColor = True
        'But_Login
        Me.But_Login.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.But_Login.Location = New System.Drawing.Point(456, 384)
        Me.But_Login.Name = "But_Login"
        Me.But_Login.Size = New System.Drawing.Size(208, 23)
        Me.But_Login.TabIndex = 4
        Me.But_Login.Text = "Log In"
        Me.But_Login.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(385, 345)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Password :"
        'Label1
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(385, 315)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Username :"
        'Combo_Loginuser
        Me.Combo_Loginuser.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Combo_Loginuser.DataSource = Me.UsersBindingSource
        Me.Combo_Loginuser.DisplayMember = "Username"
        Me.Combo_Loginuser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Loginuser.FormattingEnabled = True
        Me.Combo_Loginuser.Location = New System.Drawing.Point(456, 315)
        Me.Combo_Loginuser.Name = "Combo_Loginuser"
        Me.Combo_Loginuser.Size = New System.Drawing.Size(208, 21)
        Me.Combo_Loginuser.TabIndex = 2
        Me.Combo_Loginuser.ValueMember = "ID"
        'UsersBindingSource
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.PlayoutDataSet
        'PlayoutDataSet
        Me.PlayoutDataSet.DataSetName = "playoutDataSet"
        Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TxtPassword
        Me.TxtPassword.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TxtPassword.Location = New System.Drawing.Point(456, 342)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Size = New System.Drawing.Size(208, 20)
        Me.TxtPassword.TabIndex = 3
        Me.TxtPassword.UseSystemPasswordChar = True
        'PictureBox1
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(275, 82)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(557, 145)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        'Tab_AudioManager
        Me.Tab_AudioManager.Controls.Add(Me.AudioManager1)
        Me.Tab_AudioManager.Location = New System.Drawing.Point(4, 22)
        Me.Tab_AudioManager.Name = "Tab_AudioManager"
        Me.Tab_AudioManager.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_AudioManager.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_AudioManager.TabIndex = 1
        Me.Tab_AudioManager.Text = "Audio Manager"
        Me.Tab_AudioManager.UseVisualStyleBackColor = True
        'AudioManager1
        Me.AudioManager1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AudioManager1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AudioManager1.Location = New System.Drawing.Point(3, 3)
        Me.AudioManager1.Name = "AudioManager1"
        Me.AudioManager1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AudioManager1.Size = New System.Drawing.Size(1092, 697)
        Me.AudioManager1.TabIndex = 0
        'Tab_PlaylistEditor
        Me.Tab_PlaylistEditor.Controls.Add(Me.PlaylistEditor1)
        Me.Tab_PlaylistEditor.Location = New System.Drawing.Point(4, 22)
        Me.Tab_PlaylistEditor.Name = "Tab_PlaylistEditor"
        Me.Tab_PlaylistEditor.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_PlaylistEditor.TabIndex = 2
        Me.Tab_PlaylistEditor.Text = "Playlist Editor"
        Me.Tab_PlaylistEditor.UseVisualStyleBackColor = True
        'PlaylistEditor1
        Me.PlaylistEditor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PlaylistEditor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlaylistEditor1.Location = New System.Drawing.Point(0, 0)
        Me.PlaylistEditor1.Name = "PlaylistEditor1"
        Me.PlaylistEditor1.Size = New System.Drawing.Size(1098, 703)
        Me.PlaylistEditor1.TabIndex = 0
        'Tab_ClockEditor
        Me.Tab_ClockEditor.Controls.Add(Me.ClockEditor1)
        Me.Tab_ClockEditor.Location = New System.Drawing.Point(4, 22)
        Me.Tab_ClockEditor.Name = "Tab_ClockEditor"
        Me.Tab_ClockEditor.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_ClockEditor.TabIndex = 3
        Me.Tab_ClockEditor.Text = "Clock Editor"
        Me.Tab_ClockEditor.UseVisualStyleBackColor = True
        'ClockEditor1
        Me.ClockEditor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClockEditor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClockEditor1.Location = New System.Drawing.Point(0, 0)
        Me.ClockEditor1.Name = "ClockEditor1"
        Me.ClockEditor1.Size = New System.Drawing.Size(1098, 703)
        Me.ClockEditor1.TabIndex = 0
        'Tab_ClockAssignment
        Me.Tab_ClockAssignment.Controls.Add(Me.ClockAssignments1)
        Me.Tab_ClockAssignment.Location = New System.Drawing.Point(4, 22)
        Me.Tab_ClockAssignment.Name = "Tab_ClockAssignment"
        Me.Tab_ClockAssignment.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_ClockAssignment.TabIndex = 4
        Me.Tab_ClockAssignment.Text = "Clock Assignment"
        Me.Tab_ClockAssignment.UseVisualStyleBackColor = True
        'ClockAssignments1
        Me.ClockAssignments1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClockAssignments1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClockAssignments1.Location = New System.Drawing.Point(0, 0)
        Me.ClockAssignments1.Name = "ClockAssignments1"
        Me.ClockAssignments1.Size = New System.Drawing.Size(1098, 703)
        Me.ClockAssignments1.TabIndex = 0
        'Tab_AutoScheduler2
        Me.Tab_AutoScheduler2.Controls.Add(Me.SchedulerV21)
        Me.Tab_AutoScheduler2.Location = New System.Drawing.Point(4, 22)
        Me.Tab_AutoScheduler2.Name = "Tab_AutoScheduler2"
        Me.Tab_AutoScheduler2.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_AutoScheduler2.TabIndex = 10
        Me.Tab_AutoScheduler2.Text = "Auto Scheduler"
        Me.Tab_AutoScheduler2.UseVisualStyleBackColor = True
        'SchedulerV21
        Me.SchedulerV21.BackColor = System.Drawing.Color.NavajoWhite
        Me.SchedulerV21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SchedulerV21.Location = New System.Drawing.Point(0, 0)
        Me.SchedulerV21.Name = "SchedulerV21"
        Me.SchedulerV21.Size = New System.Drawing.Size(1098, 703)
        Me.SchedulerV21.TabIndex = 0
        'Tab_Collections
        Me.Tab_Collections.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tab_Collections.Controls.Add(Me.CollectionControl1)
        Me.Tab_Collections.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Collections.Name = "Tab_Collections"
        Me.Tab_Collections.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Collections.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_Collections.TabIndex = 6
        Me.Tab_Collections.Text = "Collections"
        Me.Tab_Collections.UseVisualStyleBackColor = True
        'CollectionControl1
        Me.CollectionControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CollectionControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollectionControl1.Location = New System.Drawing.Point(3, 3)
        Me.CollectionControl1.Name = "CollectionControl1"
        Me.CollectionControl1.Size = New System.Drawing.Size(1092, 697)
        Me.CollectionControl1.TabIndex = 0
        'Tab_AdvertClusters
        Me.Tab_AdvertClusters.BackColor = System.Drawing.Color.LightBlue
        Me.Tab_AdvertClusters.Controls.Add(Me.TabControl2)
        Me.Tab_AdvertClusters.Controls.Add(Me.Label4)
        Me.Tab_AdvertClusters.Controls.Add(Me.GroupBox2)
        Me.Tab_AdvertClusters.Controls.Add(Me.groupbox1)
        Me.Tab_AdvertClusters.Location = New System.Drawing.Point(4, 22)
        Me.Tab_AdvertClusters.Name = "Tab_AdvertClusters"
        Me.Tab_AdvertClusters.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_AdvertClusters.TabIndex = 7
        Me.Tab_AdvertClusters.Text = "Adverts Clusters"
        Me.Tab_AdvertClusters.UseVisualStyleBackColor = True
        'TabControl2
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Location = New System.Drawing.Point(533, 16)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(459, 687)
        Me.TabControl2.TabIndex = 21
        'TabPage1
        Me.TabPage1.Controls.Add(Me.FileListControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(451, 661)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Audio"
        Me.TabPage1.UseVisualStyleBackColor = True
        'FileListControl1
        Me.FileListControl1.BackColor = System.Drawing.Color.PaleGreen
        Me.FileListControl1.Location = New System.Drawing.Point(3, 0)
        Me.FileListControl1.Name = "FileListControl1"
        Me.FileListControl1.Size = New System.Drawing.Size(447, 655)
        Me.FileListControl1.TabIndex = 6
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.BlueViolet
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.ListBoxCollections)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(451, 661)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Collections"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(20, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Collections"
        'ListBoxCollections
        Me.ListBoxCollections.DataSource = Me.CollectionsBindingSource
        Me.ListBoxCollections.DisplayMember = "Name"
        Me.ListBoxCollections.FormattingEnabled = True
        Me.ListBoxCollections.Location = New System.Drawing.Point(20, 63)
        Me.ListBoxCollections.Name = "ListBoxCollections"
        Me.ListBoxCollections.Size = New System.Drawing.Size(407, 186)
        Me.ListBoxCollections.TabIndex = 1
        Me.ListBoxCollections.ValueMember = "ID"
        'CollectionsBindingSource
        Me.CollectionsBindingSource.DataMember = "Collections"
        Me.CollectionsBindingSource.DataSource = Me.PlayoutDataSetBindingSource
        'PlayoutDataSetBindingSource
        Me.PlayoutDataSetBindingSource.DataSource = Me.PlayoutDataSet
        Me.PlayoutDataSetBindingSource.Position = 0
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(243, 24)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Advert Cluster Management"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox2.Controls.Add(Me.AdClusterTimes)
        Me.GroupBox2.Controls.Add(Me.AddAdTimeTextbox)
        Me.GroupBox2.Controls.Add(Me.But_AddTime)
        Me.GroupBox2.Controls.Add(Me.But_RemoveTime)
        Me.GroupBox2.Location = New System.Drawing.Point(26, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(233, 374)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ad Cluster Times"
        'AdClusterTimes
        Me.AdClusterTimes.AllowDrop = True
        Me.AdClusterTimes.AutoScroll = gListviewControl.gListView.eAutoScroll.Vertical
        Me.AdClusterTimes.ColorRowA = System.Drawing.Color.White
        Me.AdClusterTimes.ColorRowB = System.Drawing.Color.Beige
        Me.AdClusterTimes.ColorRows = True
        Me.AdClusterTimes.DropBarColor = System.Drawing.Color.Red
        Me.AdClusterTimes.gCurrCursor = Nothing
        Me.AdClusterTimes.gCursorVisible = True
        Me.AdClusterTimes.GridLines = True
        Me.AdClusterTimes.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AdClusterTimes.HideSelection = False
        Me.AdClusterTimes.Location = New System.Drawing.Point(6, 16)
        Me.AdClusterTimes.MatchFont = True
        Me.AdClusterTimes.MultiSelect = False
        Me.AdClusterTimes.Name = "AdClusterTimes"
        Me.AdClusterTimes.OwnerDraw = True
        Me.AdClusterTimes.Size = New System.Drawing.Size(221, 276)
        Me.AdClusterTimes.TabIndex = 9
        Me.AdClusterTimes.UseCompatibleStateImageBehavior = False
        Me.AdClusterTimes.View = System.Windows.Forms.View.Details
        'AddAdTimeTextbox
        Me.AddAdTimeTextbox.Location = New System.Drawing.Point(114, 301)
        Me.AddAdTimeTextbox.Name = "AddAdTimeTextbox"
        Me.AddAdTimeTextbox.Size = New System.Drawing.Size(100, 20)
        Me.AddAdTimeTextbox.TabIndex = 4
        Me.AddAdTimeTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'But_AddTime
        Me.But_AddTime.BackColor = System.Drawing.SystemColors.Control
        Me.But_AddTime.Location = New System.Drawing.Point(6, 299)
        Me.But_AddTime.Name = "But_AddTime"
        Me.But_AddTime.Size = New System.Drawing.Size(102, 23)
        Me.But_AddTime.TabIndex = 1
        Me.But_AddTime.Text = "Add Time"
        Me.But_AddTime.UseVisualStyleBackColor = False
        'But_RemoveTime
        Me.But_RemoveTime.BackColor = System.Drawing.SystemColors.Control
        Me.But_RemoveTime.Location = New System.Drawing.Point(6, 333)
        Me.But_RemoveTime.Name = "But_RemoveTime"
        Me.But_RemoveTime.Size = New System.Drawing.Size(102, 23)
        Me.But_RemoveTime.TabIndex = 2
        Me.But_RemoveTime.Text = "Remove Time"
        Me.But_RemoveTime.UseVisualStyleBackColor = False
        'groupbox1
        Me.groupbox1.BackColor = System.Drawing.Color.LightBlue
        Me.groupbox1.Controls.Add(Me.Label_AdsRuntime)
        Me.groupbox1.Controls.Add(Me.Label3)
        Me.groupbox1.Controls.Add(Me.TimeLabel)
        Me.groupbox1.Controls.Add(Me.CheckBox7)
        Me.groupbox1.Controls.Add(Me.But_Save)
        Me.groupbox1.Controls.Add(Me.But_DeleteSelected)
        Me.groupbox1.Controls.Add(Me.CheckBox6)
        Me.groupbox1.Controls.Add(Me.ClusterDetails)
        Me.groupbox1.Controls.Add(Me.CheckBox5)
        Me.groupbox1.Controls.Add(Me.CheckBox1)
        Me.groupbox1.Controls.Add(Me.CheckBox4)
        Me.groupbox1.Controls.Add(Me.CheckBox2)
        Me.groupbox1.Controls.Add(Me.CheckBox3)
        Me.groupbox1.Location = New System.Drawing.Point(265, 56)
        Me.groupbox1.Name = "groupbox1"
        Me.groupbox1.Size = New System.Drawing.Size(263, 421)
        Me.groupbox1.TabIndex = 18
        Me.groupbox1.TabStop = False
        Me.groupbox1.Text = "Ad Cluster Details"
        'Label_AdsRuntime
        Me.Label_AdsRuntime.AutoSize = True
        Me.Label_AdsRuntime.Location = New System.Drawing.Point(88, 266)
        Me.Label_AdsRuntime.Name = "Label_AdsRuntime"
        Me.Label_AdsRuntime.Size = New System.Drawing.Size(82, 13)
        Me.Label_AdsRuntime.TabIndex = 19
        Me.Label_AdsRuntime.Text = "Runtime : 00:00"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Valid on :"
        'TimeLabel
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.BackColor = System.Drawing.Color.LightBlue
        Me.TimeLabel.Location = New System.Drawing.Point(6, 16)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(84, 13)
        Me.TimeLabel.TabIndex = 17
        Me.TimeLabel.Text = "Selected Time : "
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox7.Location = New System.Drawing.Point(51, 393)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox7.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox7.TabIndex = 16
        Me.CheckBox7.Text = "Sunday"
        Me.CheckBox7.UseVisualStyleBackColor = False
        'But_Save
        Me.But_Save.BackColor = System.Drawing.SystemColors.Control
        Me.But_Save.Location = New System.Drawing.Point(148, 319)
        Me.But_Save.Name = "But_Save"
        Me.But_Save.Size = New System.Drawing.Size(94, 23)
        Me.But_Save.TabIndex = 7
        Me.But_Save.Text = "Save Changes"
        Me.But_Save.UseVisualStyleBackColor = False
        'But_DeleteSelected
        Me.But_DeleteSelected.BackColor = System.Drawing.SystemColors.Control
        Me.But_DeleteSelected.Location = New System.Drawing.Point(148, 290)
        Me.But_DeleteSelected.Name = "But_DeleteSelected"
        Me.But_DeleteSelected.Size = New System.Drawing.Size(94, 23)
        Me.But_DeleteSelected.TabIndex = 8
        Me.But_DeleteSelected.Text = "Delete Selected"
        Me.But_DeleteSelected.UseVisualStyleBackColor = False
        'CheckBox6
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox6.Location = New System.Drawing.Point(51, 375)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox6.TabIndex = 15
        Me.CheckBox6.Text = "Saturday"
        Me.CheckBox6.UseVisualStyleBackColor = False
        'ClusterDetails
        Me.ClusterDetails.AllowDrop = True
        Me.ClusterDetails.AutoScroll = gListviewControl.gListView.eAutoScroll.Vertical
        Me.ClusterDetails.ColorRowA = System.Drawing.Color.White
        Me.ClusterDetails.ColorRowB = System.Drawing.Color.Beige
        Me.ClusterDetails.ColorRows = True
        Me.ClusterDetails.DropBarColor = System.Drawing.Color.Red
        Me.ClusterDetails.gCurrCursor = Nothing
        Me.ClusterDetails.gCursorVisible = True
        Me.ClusterDetails.GridLines = True
        Me.ClusterDetails.HideSelection = False
        Me.ClusterDetails.Location = New System.Drawing.Point(9, 39)
        Me.ClusterDetails.MatchFont = True
        Me.ClusterDetails.Name = "ClusterDetails"
        Me.ClusterDetails.OwnerDraw = True
        Me.ClusterDetails.Size = New System.Drawing.Size(233, 219)
        Me.ClusterDetails.TabIndex = 5
        Me.ClusterDetails.UseCompatibleStateImageBehavior = False
        Me.ClusterDetails.View = System.Windows.Forms.View.Details
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox5.Location = New System.Drawing.Point(51, 357)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox5.TabIndex = 14
        Me.CheckBox5.Text = "Friday"
        Me.CheckBox5.UseVisualStyleBackColor = False
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox1.Location = New System.Drawing.Point(51, 285)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "Monday"
        Me.CheckBox1.UseVisualStyleBackColor = False
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox4.Location = New System.Drawing.Point(51, 339)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Text = "Thursday"
        Me.CheckBox4.UseVisualStyleBackColor = False
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox2.Location = New System.Drawing.Point(51, 303)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "Tuesday"
        Me.CheckBox2.UseVisualStyleBackColor = False
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox3.Location = New System.Drawing.Point(51, 321)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.Text = "Wednesday"
        Me.CheckBox3.UseVisualStyleBackColor = False
        'Tab_AuditLog
        Me.Tab_AuditLog.BackColor = System.Drawing.Color.Chocolate
        Me.Tab_AuditLog.Controls.Add(Me.Button_Listaudio)
        Me.Tab_AuditLog.Controls.Add(Me.Audit_MakeFile)
        Me.Tab_AuditLog.Controls.Add(Me.Audit_Refresh)
        Me.Tab_AuditLog.Controls.Add(Me.Label5)
        Me.Tab_AuditLog.Controls.Add(Me.Audit_FaderOpen)
        Me.Tab_AuditLog.Controls.Add(Me.Audit_OnAir)
        Me.Tab_AuditLog.Controls.Add(Me.AuditGrid)
        Me.Tab_AuditLog.Controls.Add(Me.AuditDatePicker)
        Me.Tab_AuditLog.Location = New System.Drawing.Point(4, 22)
        Me.Tab_AuditLog.Name = "Tab_AuditLog"
        Me.Tab_AuditLog.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_AuditLog.TabIndex = 8
        Me.Tab_AuditLog.Text = "Audit Files"
        Me.Tab_AuditLog.UseVisualStyleBackColor = True
        'Button_Listaudio
        Me.Button_Listaudio.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Listaudio.Location = New System.Drawing.Point(229, 42)
        Me.Button_Listaudio.Name = "Button_Listaudio"
        Me.Button_Listaudio.Size = New System.Drawing.Size(102, 44)
        Me.Button_Listaudio.TabIndex = 24
        Me.Button_Listaudio.Text = "Generate .csv file of all audio items"
        Me.Button_Listaudio.UseVisualStyleBackColor = False
        'Audit_MakeFile
        Me.Audit_MakeFile.BackColor = System.Drawing.SystemColors.Control
        Me.Audit_MakeFile.Location = New System.Drawing.Point(841, 39)
        Me.Audit_MakeFile.Name = "Audit_MakeFile"
        Me.Audit_MakeFile.Size = New System.Drawing.Size(135, 23)
        Me.Audit_MakeFile.TabIndex = 23
        Me.Audit_MakeFile.Text = "Write to .txt file"
        Me.Audit_MakeFile.UseVisualStyleBackColor = False
        'Audit_Refresh
        Me.Audit_Refresh.BackColor = System.Drawing.SystemColors.Control
        Me.Audit_Refresh.Location = New System.Drawing.Point(51, 76)
        Me.Audit_Refresh.Name = "Audit_Refresh"
        Me.Audit_Refresh.Size = New System.Drawing.Size(75, 19)
        Me.Audit_Refresh.TabIndex = 22
        Me.Audit_Refresh.Text = "Refresh"
        Me.Audit_Refresh.UseVisualStyleBackColor = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Chocolate
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 24)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Audit Files Played"
        'Audit_FaderOpen
        Me.Audit_FaderOpen.AutoSize = True
        Me.Audit_FaderOpen.Location = New System.Drawing.Point(698, 65)
        Me.Audit_FaderOpen.Name = "Audit_FaderOpen"
        Me.Audit_FaderOpen.Size = New System.Drawing.Size(189, 17)
        Me.Audit_FaderOpen.TabIndex = 3
        Me.Audit_FaderOpen.Text = "Show Only Items With Fader Open"
        Me.Audit_FaderOpen.UseVisualStyleBackColor = True
        'Audit_OnAir
        Me.Audit_OnAir.AutoSize = True
        Me.Audit_OnAir.Location = New System.Drawing.Point(698, 42)
        Me.Audit_OnAir.Name = "Audit_OnAir"
        Me.Audit_OnAir.Size = New System.Drawing.Size(137, 17)
        Me.Audit_OnAir.TabIndex = 2
        Me.Audit_OnAir.Text = "Show Only On Air Items"
        Me.Audit_OnAir.UseVisualStyleBackColor = True
        'AuditGrid
        Me.AuditGrid.AllowUserToAddRows = False
        Me.AuditGrid.AllowUserToDeleteRows = False
        Me.AuditGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PeachPuff
        Me.AuditGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.AuditGrid.AutoGenerateColumns = False
        Me.AuditGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AuditGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.DateTimeDataGridViewTextBoxColumn, Me.EventTypeDataGridViewTextBoxColumn, Me.ArtistDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.DurationDataGridViewTextBoxColumn, Me.AudioIDDataGridViewTextBoxColumn, Me.WorkstationNameDataGridViewTextBoxColumn, Me.FaderOpenDataGridViewTextBoxColumn, Me.AirStateDataGridViewTextBoxColumn})
        Me.AuditGrid.DataSource = Me.AuditTransactionsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AuditGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.AuditGrid.Location = New System.Drawing.Point(17, 101)
        Me.AuditGrid.Name = "AuditGrid"
        Me.AuditGrid.ReadOnly = True
        Me.AuditGrid.RowHeadersVisible = False
        Me.AuditGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AuditGrid.Size = New System.Drawing.Size(959, 573)
        Me.AuditGrid.TabIndex = 1
        'IDDataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        'DateTimeDataGridViewTextBoxColumn
        Me.DateTimeDataGridViewTextBoxColumn.DataPropertyName = "DateTime"
        DataGridViewCellStyle3.Format = "G"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DateTimeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DateTimeDataGridViewTextBoxColumn.HeaderText = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn.Name = "DateTimeDataGridViewTextBoxColumn"
        Me.DateTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateTimeDataGridViewTextBoxColumn.Width = 120
        'EventTypeDataGridViewTextBoxColumn
        Me.EventTypeDataGridViewTextBoxColumn.DataPropertyName = "EventType"
        Me.EventTypeDataGridViewTextBoxColumn.HeaderText = "EventType"
        Me.EventTypeDataGridViewTextBoxColumn.Name = "EventTypeDataGridViewTextBoxColumn"
        Me.EventTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.EventTypeDataGridViewTextBoxColumn.Width = 85
        'ArtistDataGridViewTextBoxColumn
        Me.ArtistDataGridViewTextBoxColumn.DataPropertyName = "Artist"
        Me.ArtistDataGridViewTextBoxColumn.FillWeight = 200.0!
        Me.ArtistDataGridViewTextBoxColumn.HeaderText = "Artist"
        Me.ArtistDataGridViewTextBoxColumn.Name = "ArtistDataGridViewTextBoxColumn"
        Me.ArtistDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArtistDataGridViewTextBoxColumn.Width = 200
        'TitleDataGridViewTextBoxColumn
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.FillWeight = 200.0!
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TitleDataGridViewTextBoxColumn.Width = 200
        'DurationDataGridViewTextBoxColumn
        Me.DurationDataGridViewTextBoxColumn.DataPropertyName = "Duration"
        Me.DurationDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.DurationDataGridViewTextBoxColumn.HeaderText = "Duration"
        Me.DurationDataGridViewTextBoxColumn.Name = "DurationDataGridViewTextBoxColumn"
        Me.DurationDataGridViewTextBoxColumn.ReadOnly = True
        Me.DurationDataGridViewTextBoxColumn.Width = 55
        'AudioIDDataGridViewTextBoxColumn
        Me.AudioIDDataGridViewTextBoxColumn.DataPropertyName = "AudioID"
        Me.AudioIDDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.AudioIDDataGridViewTextBoxColumn.HeaderText = "AudioID"
        Me.AudioIDDataGridViewTextBoxColumn.Name = "AudioIDDataGridViewTextBoxColumn"
        Me.AudioIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.AudioIDDataGridViewTextBoxColumn.Width = 55
        'WorkstationNameDataGridViewTextBoxColumn
        Me.WorkstationNameDataGridViewTextBoxColumn.DataPropertyName = "WorkstationName"
        Me.WorkstationNameDataGridViewTextBoxColumn.HeaderText = "WorkstationName"
        Me.WorkstationNameDataGridViewTextBoxColumn.Name = "WorkstationNameDataGridViewTextBoxColumn"
        Me.WorkstationNameDataGridViewTextBoxColumn.ReadOnly = True
        'FaderOpenDataGridViewTextBoxColumn
        Me.FaderOpenDataGridViewTextBoxColumn.DataPropertyName = "FaderOpen"
        Me.FaderOpenDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.FaderOpenDataGridViewTextBoxColumn.HeaderText = "FaderOpen"
        Me.FaderOpenDataGridViewTextBoxColumn.Name = "FaderOpenDataGridViewTextBoxColumn"
        Me.FaderOpenDataGridViewTextBoxColumn.ReadOnly = True
        Me.FaderOpenDataGridViewTextBoxColumn.Width = 60
        'AirStateDataGridViewTextBoxColumn
        Me.AirStateDataGridViewTextBoxColumn.DataPropertyName = "AirState"
        Me.AirStateDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.AirStateDataGridViewTextBoxColumn.HeaderText = "AirState"
        Me.AirStateDataGridViewTextBoxColumn.Name = "AirStateDataGridViewTextBoxColumn"
        Me.AirStateDataGridViewTextBoxColumn.ReadOnly = True
        Me.AirStateDataGridViewTextBoxColumn.Width = 60
        'AuditTransactionsBindingSource
        Me.AuditTransactionsBindingSource.AllowNew = False
        Me.AuditTransactionsBindingSource.DataMember = "AuditTransactions"
        Me.AuditTransactionsBindingSource.DataSource = Me.PlayoutDataSet
        'AuditDatePicker
        Me.AuditDatePicker.Location = New System.Drawing.Point(51, 51)
        Me.AuditDatePicker.Name = "AuditDatePicker"
        Me.AuditDatePicker.Size = New System.Drawing.Size(145, 20)
        Me.AuditDatePicker.TabIndex = 0
        'Tab_Settings
        Me.Tab_Settings.BackColor = System.Drawing.Color.LightGray
        Me.Tab_Settings.Controls.Add(Me.GroupBox18)
        Me.Tab_Settings.Controls.Add(Me.GroupBox16)
        Me.Tab_Settings.Controls.Add(Me.Button_SetTempoThemes)
        Me.Tab_Settings.Controls.Add(Me.GroupBox15)
        Me.Tab_Settings.Controls.Add(Me.GroupBox14)
        Me.Tab_Settings.Controls.Add(Me.GroupBox13)
        Me.Tab_Settings.Controls.Add(Me.GroupBox11)
        Me.Tab_Settings.Controls.Add(Me.GroupBox10)
        Me.Tab_Settings.Controls.Add(Me.GroupBox8)
        Me.Tab_Settings.Controls.Add(Me.GroupBox6)
        Me.Tab_Settings.Controls.Add(Me.GroupBox_Genres)
        Me.Tab_Settings.Controls.Add(Me.GroupBox5)
        Me.Tab_Settings.Controls.Add(Me.GroupBox4)
        Me.Tab_Settings.Controls.Add(Me.GroupBox3)
        Me.Tab_Settings.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Settings.Name = "Tab_Settings"
        Me.Tab_Settings.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_Settings.TabIndex = 9
        Me.Tab_Settings.Text = "Settings"
        Me.Tab_Settings.UseVisualStyleBackColor = True
        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.CheckBox_Autolock)
        Me.GroupBox18.Location = New System.Drawing.Point(787, 549)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(205, 39)
        Me.GroupBox18.TabIndex = 19
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Auto Lock"
        'CheckBox_Autolock
        Me.CheckBox_Autolock.AutoSize = True
        Me.CheckBox_Autolock.Location = New System.Drawing.Point(13, 22)
        Me.CheckBox_Autolock.Name = "CheckBox_Autolock"
        Me.CheckBox_Autolock.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox_Autolock.TabIndex = 0
        Me.CheckBox_Autolock.Text = "Auto Lock Auto-Scheduled Hours"
        Me.CheckBox_Autolock.UseVisualStyleBackColor = True
        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.Label36)
        Me.GroupBox16.Controls.Add(Me.ButtonSetTemplate)
        Me.GroupBox16.Controls.Add(Me.ComboBox_ManualTemplate)
        Me.GroupBox16.Location = New System.Drawing.Point(787, 288)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(205, 127)
        Me.GroupBox16.TabIndex = 18
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Manual Hours Template"
        'Label36
        Me.Label36.Location = New System.Drawing.Point(7, 26)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(177, 36)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "This is the clock used as the template for manually created hours."
        'ButtonSetTemplate
        Me.ButtonSetTemplate.Location = New System.Drawing.Point(153, 94)
        Me.ButtonSetTemplate.Name = "ButtonSetTemplate"
        Me.ButtonSetTemplate.Size = New System.Drawing.Size(41, 23)
        Me.ButtonSetTemplate.TabIndex = 7
        Me.ButtonSetTemplate.Text = "Set"
        Me.ButtonSetTemplate.UseVisualStyleBackColor = True
        'ComboBox_ManualTemplate
        Me.ComboBox_ManualTemplate.DataSource = Me.SchedulerClockListBindingSource
        Me.ComboBox_ManualTemplate.DisplayMember = "Clock Name"
        Me.ComboBox_ManualTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_ManualTemplate.FormattingEnabled = True
        Me.ComboBox_ManualTemplate.Location = New System.Drawing.Point(11, 63)
        Me.ComboBox_ManualTemplate.Name = "ComboBox_ManualTemplate"
        Me.ComboBox_ManualTemplate.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox_ManualTemplate.TabIndex = 0
        Me.ComboBox_ManualTemplate.ValueMember = "ID"
        'SchedulerClockListBindingSource
        Me.SchedulerClockListBindingSource.DataMember = "SchedulerClockList"
        Me.SchedulerClockListBindingSource.DataSource = Me.PlayoutDataSet
        'Button_SetTempoThemes
        Me.Button_SetTempoThemes.Location = New System.Drawing.Point(796, 258)
        Me.Button_SetTempoThemes.Name = "Button_SetTempoThemes"
        Me.Button_SetTempoThemes.Size = New System.Drawing.Size(165, 23)
        Me.Button_SetTempoThemes.TabIndex = 17
        Me.Button_SetTempoThemes.Text = "Set Tempo & Theme names"
        Me.Button_SetTempoThemes.UseMnemonic = False
        Me.Button_SetTempoThemes.UseVisualStyleBackColor = True
        'GroupBox15
        Me.GroupBox15.Controls.Add(Me.Label38)
        Me.GroupBox15.Controls.Add(Me.Label37)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownFadeDuration)
        Me.GroupBox15.Controls.Add(Me.TextBoxVTFolder)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownVTDuck)
        Me.GroupBox15.Controls.Add(Me.ButtonVTSet)
        Me.GroupBox15.Controls.Add(Me.Label33)
        Me.GroupBox15.Controls.Add(Me.Label34)
        Me.GroupBox15.Location = New System.Drawing.Point(787, 423)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(205, 120)
        Me.GroupBox15.TabIndex = 16
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Voicetrack"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(150, 91)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 13)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "ms"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 91)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(86, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "Crossfade length"
        'NumericUpDownFadeDuration
        Me.NumericUpDownFadeDuration.Location = New System.Drawing.Point(96, 88)
        Me.NumericUpDownFadeDuration.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NumericUpDownFadeDuration.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownFadeDuration.Name = "NumericUpDownFadeDuration"
        Me.NumericUpDownFadeDuration.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownFadeDuration.TabIndex = 7
        Me.NumericUpDownFadeDuration.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        'TextBoxVTFolder
        Me.TextBoxVTFolder.Location = New System.Drawing.Point(9, 33)
        Me.TextBoxVTFolder.Name = "TextBoxVTFolder"
        Me.TextBoxVTFolder.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxVTFolder.TabIndex = 6
        'NumericUpDownVTDuck
        Me.NumericUpDownVTDuck.Location = New System.Drawing.Point(96, 61)
        Me.NumericUpDownVTDuck.Name = "NumericUpDownVTDuck"
        Me.NumericUpDownVTDuck.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownVTDuck.TabIndex = 5
        'ButtonVTSet
        Me.ButtonVTSet.Location = New System.Drawing.Point(153, 58)
        Me.ButtonVTSet.Name = "ButtonVTSet"
        Me.ButtonVTSet.Size = New System.Drawing.Size(41, 23)
        Me.ButtonVTSet.TabIndex = 4
        Me.ButtonVTSet.Text = "Set"
        Me.ButtonVTSet.UseVisualStyleBackColor = True
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(4, 63)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(89, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "VT Ducking level"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Path to VT Folder :"
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.Button_SetButtonBoxSize)
        Me.GroupBox14.Controls.Add(Me.Label32)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownButtonBoxY)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownButtonBoxX)
        Me.GroupBox14.Location = New System.Drawing.Point(276, 605)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(281, 92)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Button Box Size"
        'Button_SetButtonBoxSize
        Me.Button_SetButtonBoxSize.Location = New System.Drawing.Point(220, 55)
        Me.Button_SetButtonBoxSize.Name = "Button_SetButtonBoxSize"
        Me.Button_SetButtonBoxSize.Size = New System.Drawing.Size(37, 19)
        Me.Button_SetButtonBoxSize.TabIndex = 18
        Me.Button_SetButtonBoxSize.Text = "Set"
        Me.Button_SetButtonBoxSize.UseVisualStyleBackColor = True
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(15, 43)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(141, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Number of Button Box Rows"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(154, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Number of Button Box Columns"
        'NumericUpDownButtonBoxY
        Me.NumericUpDownButtonBoxY.Location = New System.Drawing.Point(174, 41)
        Me.NumericUpDownButtonBoxY.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownButtonBoxY.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownButtonBoxY.Name = "NumericUpDownButtonBoxY"
        Me.NumericUpDownButtonBoxY.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownButtonBoxY.TabIndex = 1
        Me.NumericUpDownButtonBoxY.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'NumericUpDownButtonBoxX
        Me.NumericUpDownButtonBoxX.Location = New System.Drawing.Point(174, 18)
        Me.NumericUpDownButtonBoxX.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownButtonBoxX.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownButtonBoxX.Name = "NumericUpDownButtonBoxX"
        Me.NumericUpDownButtonBoxX.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownButtonBoxX.TabIndex = 0
        Me.NumericUpDownButtonBoxX.Value = New Decimal(New Integer() {2, 0, 0, 0})
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.ButtonStationSet)
        Me.GroupBox13.Controls.Add(Me.Label30)
        Me.GroupBox13.Controls.Add(Me.TextBoxStationSlogan)
        Me.GroupBox13.Controls.Add(Me.Label29)
        Me.GroupBox13.Controls.Add(Me.TextBoxStationName)
        Me.GroupBox13.Location = New System.Drawing.Point(571, 600)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(244, 100)
        Me.GroupBox13.TabIndex = 14
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Station Name"
        'ButtonStationSet
        Me.ButtonStationSet.Location = New System.Drawing.Point(188, 72)
        Me.ButtonStationSet.Name = "ButtonStationSet"
        Me.ButtonStationSet.Size = New System.Drawing.Size(41, 23)
        Me.ButtonStationSet.TabIndex = 8
        Me.ButtonStationSet.Text = "Set"
        Me.ButtonStationSet.UseVisualStyleBackColor = True
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Station Slogan :"
        'TextBoxStationSlogan
        Me.TextBoxStationSlogan.Location = New System.Drawing.Point(102, 46)
        Me.TextBoxStationSlogan.Name = "TextBoxStationSlogan"
        Me.TextBoxStationSlogan.Size = New System.Drawing.Size(127, 20)
        Me.TextBoxStationSlogan.TabIndex = 6
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Station name :"
        'TextBoxStationName
        Me.TextBoxStationName.Location = New System.Drawing.Point(102, 20)
        Me.TextBoxStationName.Name = "TextBoxStationName"
        Me.TextBoxStationName.Size = New System.Drawing.Size(127, 20)
        Me.TextBoxStationName.TabIndex = 0
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.ButtonMetaDelete)
        Me.GroupBox11.Controls.Add(Me.ButtonAddMeta)
        Me.GroupBox11.Controls.Add(Me.TextBoxMetaFile)
        Me.GroupBox11.Controls.Add(Me.ListBox_MetaOverride)
        Me.GroupBox11.Location = New System.Drawing.Point(571, 255)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(205, 335)
        Me.GroupBox11.TabIndex = 13
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Import Metadata Override"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Controls.Add(Me.NumericUpDownPlayStartTime)
        Me.GroupBox12.Controls.Add(Me.NumericUpDownIntro)
        Me.GroupBox12.Controls.Add(Me.NumericUpDownSecsNextMarker)
        Me.GroupBox12.Controls.Add(Me.ButtonMetaSet)
        Me.GroupBox12.Controls.Add(Me.NumericUpDownSecsToMakeValid)
        Me.GroupBox12.Controls.Add(Me.Label23)
        Me.GroupBox12.Enabled = False
        Me.GroupBox12.Location = New System.Drawing.Point(7, 164)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(192, 157)
        Me.GroupBox12.TabIndex = 22
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Metadata Details"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(29, 101)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 26)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Set Next secs " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before end :"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(30, 81)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 13)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Intro Marker :"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Play Start Time :"
        'NumericUpDownPlayStartTime
        Me.NumericUpDownPlayStartTime.DecimalPlaces = 2
        Me.NumericUpDownPlayStartTime.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPlayStartTime.Location = New System.Drawing.Point(106, 51)
        Me.NumericUpDownPlayStartTime.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDownPlayStartTime.Name = "NumericUpDownPlayStartTime"
        Me.NumericUpDownPlayStartTime.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDownPlayStartTime.TabIndex = 21
        'NumericUpDownIntro
        Me.NumericUpDownIntro.DecimalPlaces = 2
        Me.NumericUpDownIntro.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownIntro.Location = New System.Drawing.Point(106, 79)
        Me.NumericUpDownIntro.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDownIntro.Name = "NumericUpDownIntro"
        Me.NumericUpDownIntro.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDownIntro.TabIndex = 20
        'NumericUpDownSecsNextMarker
        Me.NumericUpDownSecsNextMarker.DecimalPlaces = 2
        Me.NumericUpDownSecsNextMarker.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownSecsNextMarker.Location = New System.Drawing.Point(106, 106)
        Me.NumericUpDownSecsNextMarker.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDownSecsNextMarker.Name = "NumericUpDownSecsNextMarker"
        Me.NumericUpDownSecsNextMarker.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDownSecsNextMarker.TabIndex = 19
        'ButtonMetaSet
        Me.ButtonMetaSet.Location = New System.Drawing.Point(146, 132)
        Me.ButtonMetaSet.Name = "ButtonMetaSet"
        Me.ButtonMetaSet.Size = New System.Drawing.Size(37, 19)
        Me.ButtonMetaSet.TabIndex = 18
        Me.ButtonMetaSet.Text = "Set"
        Me.ButtonMetaSet.UseVisualStyleBackColor = True
        'NumericUpDownSecsToMakeValid
        Me.NumericUpDownSecsToMakeValid.Location = New System.Drawing.Point(106, 25)
        Me.NumericUpDownSecsToMakeValid.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDownSecsToMakeValid.Name = "NumericUpDownSecsToMakeValid"
        Me.NumericUpDownSecsToMakeValid.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDownSecsToMakeValid.TabIndex = 1
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(16, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 26)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Seconds to make" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "file valid for :"
        'ButtonMetaDelete
        Me.ButtonMetaDelete.Location = New System.Drawing.Point(153, 137)
        Me.ButtonMetaDelete.Name = "ButtonMetaDelete"
        Me.ButtonMetaDelete.Size = New System.Drawing.Size(35, 23)
        Me.ButtonMetaDelete.TabIndex = 21
        Me.ButtonMetaDelete.Text = "Del"
        Me.ButtonMetaDelete.UseVisualStyleBackColor = True
        'ButtonAddMeta
        Me.ButtonAddMeta.Location = New System.Drawing.Point(118, 137)
        Me.ButtonAddMeta.Name = "ButtonAddMeta"
        Me.ButtonAddMeta.Size = New System.Drawing.Size(35, 23)
        Me.ButtonAddMeta.TabIndex = 20
        Me.ButtonAddMeta.Text = "Add"
        Me.ButtonAddMeta.UseVisualStyleBackColor = True
        'TextBoxMetaFile
        Me.TextBoxMetaFile.Location = New System.Drawing.Point(7, 137)
        Me.TextBoxMetaFile.Name = "TextBoxMetaFile"
        Me.TextBoxMetaFile.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxMetaFile.TabIndex = 19
        'ListBox_MetaOverride
        Me.ListBox_MetaOverride.DisplayMember = "id"
        Me.ListBox_MetaOverride.FormattingEnabled = True
        Me.ListBox_MetaOverride.Location = New System.Drawing.Point(7, 23)
        Me.ListBox_MetaOverride.Name = "ListBox_MetaOverride"
        Me.ListBox_MetaOverride.Size = New System.Drawing.Size(178, 108)
        Me.ListBox_MetaOverride.TabIndex = 0
        Me.ListBox_MetaOverride.ValueMember = "id"
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.Button_MaxSongFillDuration)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown_MaxSongFillDuration)
        Me.GroupBox10.Location = New System.Drawing.Point(276, 524)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(281, 75)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Song Filler Maximum Duration"
        'Button_MaxSongFillDuration
        Me.Button_MaxSongFillDuration.Location = New System.Drawing.Point(76, 23)
        Me.Button_MaxSongFillDuration.Name = "Button_MaxSongFillDuration"
        Me.Button_MaxSongFillDuration.Size = New System.Drawing.Size(39, 23)
        Me.Button_MaxSongFillDuration.TabIndex = 10
        Me.Button_MaxSongFillDuration.Text = "Set"
        Me.Button_MaxSongFillDuration.UseVisualStyleBackColor = True
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(121, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(133, 52)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Sets the minimum number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of seconds a song will play" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for before trying to select a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "filller."
        'NumericUpDown_MaxSongFillDuration
        Me.NumericUpDown_MaxSongFillDuration.Location = New System.Drawing.Point(16, 23)
        Me.NumericUpDown_MaxSongFillDuration.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_MaxSongFillDuration.Name = "NumericUpDown_MaxSongFillDuration"
        Me.NumericUpDown_MaxSongFillDuration.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown_MaxSongFillDuration.TabIndex = 9
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.Button_DelUser)
        Me.GroupBox8.Controls.Add(Me.Button_AddUser)
        Me.GroupBox8.Controls.Add(Me.TextBox_NewUser)
        Me.GroupBox8.Controls.Add(Me.ListBox_Users)
        Me.GroupBox8.Location = New System.Drawing.Point(564, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(409, 230)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Users"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.ComboBox_UserLevel)
        Me.GroupBox9.Controls.Add(Me.TextBox_Password)
        Me.GroupBox9.Controls.Add(Me.Button_SetUser)
        Me.GroupBox9.Location = New System.Drawing.Point(232, 30)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(171, 147)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Access"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Access Level"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Password"
        'ComboBox_UserLevel
        Me.ComboBox_UserLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_UserLevel.FormattingEnabled = True
        Me.ComboBox_UserLevel.Items.AddRange(New Object() {"No Access", "Audio Manager", "Playlist & Clock Editor", "Full Administrator"})
        Me.ComboBox_UserLevel.Location = New System.Drawing.Point(28, 89)
        Me.ComboBox_UserLevel.Name = "ComboBox_UserLevel"
        Me.ComboBox_UserLevel.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox_UserLevel.TabIndex = 2
        'TextBox_Password
        Me.TextBox_Password.Location = New System.Drawing.Point(28, 46)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Password.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Password.TabIndex = 1
        'Button_SetUser
        Me.Button_SetUser.Location = New System.Drawing.Point(134, 109)
        Me.Button_SetUser.Name = "Button_SetUser"
        Me.Button_SetUser.Size = New System.Drawing.Size(31, 23)
        Me.Button_SetUser.TabIndex = 3
        Me.Button_SetUser.Text = "Set"
        Me.Button_SetUser.UseVisualStyleBackColor = True
        'Button_DelUser
        Me.Button_DelUser.Location = New System.Drawing.Point(191, 190)
        Me.Button_DelUser.Name = "Button_DelUser"
        Me.Button_DelUser.Size = New System.Drawing.Size(35, 23)
        Me.Button_DelUser.TabIndex = 6
        Me.Button_DelUser.Text = "Del"
        Me.Button_DelUser.UseVisualStyleBackColor = True
        'Button_AddUser
        Me.Button_AddUser.Location = New System.Drawing.Point(150, 190)
        Me.Button_AddUser.Name = "Button_AddUser"
        Me.Button_AddUser.Size = New System.Drawing.Size(35, 23)
        Me.Button_AddUser.TabIndex = 5
        Me.Button_AddUser.Text = "Add"
        Me.Button_AddUser.UseVisualStyleBackColor = True
        'TextBox_NewUser
        Me.TextBox_NewUser.Location = New System.Drawing.Point(7, 190)
        Me.TextBox_NewUser.Name = "TextBox_NewUser"
        Me.TextBox_NewUser.Size = New System.Drawing.Size(136, 20)
        Me.TextBox_NewUser.TabIndex = 4
        'ListBox_Users
        Me.ListBox_Users.FormattingEnabled = True
        Me.ListBox_Users.Location = New System.Drawing.Point(7, 30)
        Me.ListBox_Users.Name = "ListBox_Users"
        Me.ListBox_Users.Size = New System.Drawing.Size(219, 147)
        Me.ListBox_Users.TabIndex = 0
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.But_SaveYear)
        Me.GroupBox6.Controls.Add(Me.Combo_RandYearMax)
        Me.GroupBox6.Controls.Add(Me.Combo_RandYearMin)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 611)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(244, 86)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Random Year Generator"
        'But_SaveYear
        Me.But_SaveYear.Location = New System.Drawing.Point(188, 36)
        Me.But_SaveYear.Name = "But_SaveYear"
        Me.But_SaveYear.Size = New System.Drawing.Size(41, 23)
        Me.But_SaveYear.TabIndex = 4
        Me.But_SaveYear.Text = "Set"
        Me.But_SaveYear.UseVisualStyleBackColor = True
        'Combo_RandYearMax
        Me.Combo_RandYearMax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_RandYearMax.FormattingEnabled = True
        Me.Combo_RandYearMax.Location = New System.Drawing.Point(92, 51)
        Me.Combo_RandYearMax.Name = "Combo_RandYearMax"
        Me.Combo_RandYearMax.Size = New System.Drawing.Size(90, 21)
        Me.Combo_RandYearMax.TabIndex = 3
        'Combo_RandYearMin
        Me.Combo_RandYearMin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_RandYearMin.FormattingEnabled = True
        Me.Combo_RandYearMin.Location = New System.Drawing.Point(92, 24)
        Me.Combo_RandYearMin.Name = "Combo_RandYearMin"
        Me.Combo_RandYearMin.Size = New System.Drawing.Size(90, 21)
        Me.Combo_RandYearMin.TabIndex = 2
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Maximum Year :"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Minimum Year :"
        'GroupBox_Genres
        Me.GroupBox_Genres.Controls.Add(Me.CheckBox_HistoryReset)
        Me.GroupBox_Genres.Controls.Add(Me.Label14)
        Me.GroupBox_Genres.Controls.Add(Me.Label13)
        Me.GroupBox_Genres.Controls.Add(Me.Label12)
        Me.GroupBox_Genres.Controls.Add(Me.Button_SetGenreDetails)
        Me.GroupBox_Genres.Controls.Add(Me.CheckBox_DaypartSeparation)
        Me.GroupBox_Genres.Controls.Add(Me.CheckBox_UseShortArtist)
        Me.GroupBox_Genres.Controls.Add(Me.Label_SongSep)
        Me.GroupBox_Genres.Controls.Add(Me.TrackBar_Song)
        Me.GroupBox_Genres.Controls.Add(Me.Label_TitleSep)
        Me.GroupBox_Genres.Controls.Add(Me.TrackBar_Title)
        Me.GroupBox_Genres.Controls.Add(Me.Label_ArtistSep)
        Me.GroupBox_Genres.Controls.Add(Me.TrackBar_Artist)
        Me.GroupBox_Genres.Location = New System.Drawing.Point(276, 249)
        Me.GroupBox_Genres.Name = "GroupBox_Genres"
        Me.GroupBox_Genres.Size = New System.Drawing.Size(281, 269)
        Me.GroupBox_Genres.TabIndex = 6
        Me.GroupBox_Genres.TabStop = False
        Me.GroupBox_Genres.Text = "Music Genre Details"
        'CheckBox_HistoryReset
        Me.CheckBox_HistoryReset.AutoSize = True
        Me.CheckBox_HistoryReset.Location = New System.Drawing.Point(16, 241)
        Me.CheckBox_HistoryReset.Name = "CheckBox_HistoryReset"
        Me.CheckBox_HistoryReset.Size = New System.Drawing.Size(128, 17)
        Me.CheckBox_HistoryReset.TabIndex = 17
        Me.CheckBox_HistoryReset.Text = "Weekly History Reset"
        Me.CheckBox_HistoryReset.UseVisualStyleBackColor = True
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Song Separation"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Title Separation"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Artist Separation"
        'Button_SetGenreDetails
        Me.Button_SetGenreDetails.Location = New System.Drawing.Point(227, 230)
        Me.Button_SetGenreDetails.Name = "Button_SetGenreDetails"
        Me.Button_SetGenreDetails.Size = New System.Drawing.Size(37, 19)
        Me.Button_SetGenreDetails.TabIndex = 13
        Me.Button_SetGenreDetails.Text = "Set"
        Me.Button_SetGenreDetails.UseVisualStyleBackColor = True
        'CheckBox_DaypartSeparation
        Me.CheckBox_DaypartSeparation.AutoSize = True
        Me.CheckBox_DaypartSeparation.Location = New System.Drawing.Point(16, 218)
        Me.CheckBox_DaypartSeparation.Name = "CheckBox_DaypartSeparation"
        Me.CheckBox_DaypartSeparation.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox_DaypartSeparation.TabIndex = 12
        Me.CheckBox_DaypartSeparation.Text = "Daypart Separation"
        Me.CheckBox_DaypartSeparation.UseVisualStyleBackColor = True
        'CheckBox_UseShortArtist
        Me.CheckBox_UseShortArtist.AutoSize = True
        Me.CheckBox_UseShortArtist.Location = New System.Drawing.Point(16, 195)
        Me.CheckBox_UseShortArtist.Name = "CheckBox_UseShortArtist"
        Me.CheckBox_UseShortArtist.Size = New System.Drawing.Size(132, 17)
        Me.CheckBox_UseShortArtist.TabIndex = 11
        Me.CheckBox_UseShortArtist.Text = "Use Short Artist Match"
        Me.CheckBox_UseShortArtist.UseVisualStyleBackColor = True
        'Label_SongSep
        Me.Label_SongSep.AutoSize = True
        Me.Label_SongSep.Location = New System.Drawing.Point(162, 168)
        Me.Label_SongSep.Name = "Label_SongSep"
        Me.Label_SongSep.Size = New System.Drawing.Size(102, 13)
        Me.Label_SongSep.TabIndex = 10
        Me.Label_SongSep.Text = "Time Period : 0 mins"
        'TrackBar_Song
        Me.TrackBar_Song.BackColor = System.Drawing.Color.LightGray
        Me.TrackBar_Song.Location = New System.Drawing.Point(6, 136)
        Me.TrackBar_Song.Maximum = 48
        Me.TrackBar_Song.Name = "TrackBar_Song"
        Me.TrackBar_Song.Size = New System.Drawing.Size(269, 45)
        Me.TrackBar_Song.TabIndex = 9
        'Label_TitleSep
        Me.Label_TitleSep.AutoSize = True
        Me.Label_TitleSep.Location = New System.Drawing.Point(162, 114)
        Me.Label_TitleSep.Name = "Label_TitleSep"
        Me.Label_TitleSep.Size = New System.Drawing.Size(102, 13)
        Me.Label_TitleSep.TabIndex = 8
        Me.Label_TitleSep.Text = "Time Period : 0 mins"
        'TrackBar_Title
        Me.TrackBar_Title.BackColor = System.Drawing.Color.LightGray
        Me.TrackBar_Title.Location = New System.Drawing.Point(6, 82)
        Me.TrackBar_Title.Maximum = 48
        Me.TrackBar_Title.Name = "TrackBar_Title"
        Me.TrackBar_Title.Size = New System.Drawing.Size(269, 45)
        Me.TrackBar_Title.TabIndex = 7
        'Label_ArtistSep
        Me.Label_ArtistSep.AutoSize = True
        Me.Label_ArtistSep.Location = New System.Drawing.Point(162, 61)
        Me.Label_ArtistSep.Name = "Label_ArtistSep"
        Me.Label_ArtistSep.Size = New System.Drawing.Size(102, 13)
        Me.Label_ArtistSep.TabIndex = 6
        Me.Label_ArtistSep.Text = "Time Period : 0 mins"
        'TrackBar_Artist
        Me.TrackBar_Artist.BackColor = System.Drawing.Color.LightGray
        Me.TrackBar_Artist.Location = New System.Drawing.Point(6, 29)
        Me.TrackBar_Artist.Maximum = 48
        Me.TrackBar_Artist.Name = "TrackBar_Artist"
        Me.TrackBar_Artist.Size = New System.Drawing.Size(269, 45)
        Me.TrackBar_Artist.TabIndex = 5
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.GroupBox17)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.CatDelButton)
        Me.GroupBox5.Controls.Add(Me.CatAddButton)
        Me.GroupBox5.Controls.Add(Me.CatTextBox)
        Me.GroupBox5.Controls.Add(Me.CatListBox)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(244, 436)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Audio Categories"
        'GroupBox17
        Me.GroupBox17.Controls.Add(Me.Button_Category_BackColour)
        Me.GroupBox17.Controls.Add(Me.Button_Category_ForeCol)
        Me.GroupBox17.Controls.Add(Me.Category_SampleText)
        Me.GroupBox17.Enabled = False
        Me.GroupBox17.Location = New System.Drawing.Point(10, 316)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(221, 102)
        Me.GroupBox17.TabIndex = 5
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Category Colours"
        'Button_Category_BackColour
        Me.Button_Category_BackColour.Location = New System.Drawing.Point(12, 73)
        Me.Button_Category_BackColour.Name = "Button_Category_BackColour"
        Me.Button_Category_BackColour.Size = New System.Drawing.Size(75, 23)
        Me.Button_Category_BackColour.TabIndex = 2
        Me.Button_Category_BackColour.Text = "Back Colour"
        Me.Button_Category_BackColour.UseVisualStyleBackColor = True
        'Button_Category_ForeCol
        Me.Button_Category_ForeCol.Location = New System.Drawing.Point(12, 47)
        Me.Button_Category_ForeCol.Name = "Button_Category_ForeCol"
        Me.Button_Category_ForeCol.Size = New System.Drawing.Size(75, 23)
        Me.Button_Category_ForeCol.TabIndex = 1
        Me.Button_Category_ForeCol.Text = "Fore Colour"
        Me.Button_Category_ForeCol.UseVisualStyleBackColor = True
        'Category_SampleText
        Me.Category_SampleText.BackColor = System.Drawing.Color.White
        Me.Category_SampleText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Category_SampleText.Location = New System.Drawing.Point(12, 20)
        Me.Category_SampleText.Name = "Category_SampleText"
        Me.Category_SampleText.Size = New System.Drawing.Size(195, 22)
        Me.Category_SampleText.TabIndex = 0
        Me.Category_SampleText.Text = "This is some sample text."
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Lab_PlayLevel)
        Me.GroupBox7.Controls.Add(Me.But_SetLevel)
        Me.GroupBox7.Controls.Add(Me.TrackBar_AudioLevel)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(7, 218)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(222, 91)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Playback Level"
        'Lab_PlayLevel
        Me.Lab_PlayLevel.AutoSize = True
        Me.Lab_PlayLevel.Location = New System.Drawing.Point(53, 58)
        Me.Lab_PlayLevel.Name = "Lab_PlayLevel"
        Me.Lab_PlayLevel.Size = New System.Drawing.Size(95, 13)
        Me.Lab_PlayLevel.TabIndex = 5
        Me.Lab_PlayLevel.Text = "Audio Level: 100%"
        'But_SetLevel
        Me.But_SetLevel.Location = New System.Drawing.Point(150, 25)
        Me.But_SetLevel.Name = "But_SetLevel"
        Me.But_SetLevel.Size = New System.Drawing.Size(57, 46)
        Me.But_SetLevel.TabIndex = 6
        Me.But_SetLevel.Text = "Set Play Level"
        Me.But_SetLevel.UseVisualStyleBackColor = True
        'TrackBar_AudioLevel
        Me.TrackBar_AudioLevel.BackColor = System.Drawing.Color.LightGray
        Me.TrackBar_AudioLevel.Location = New System.Drawing.Point(12, 19)
        Me.TrackBar_AudioLevel.Maximum = 100
        Me.TrackBar_AudioLevel.Name = "TrackBar_AudioLevel"
        Me.TrackBar_AudioLevel.Size = New System.Drawing.Size(136, 45)
        Me.TrackBar_AudioLevel.TabIndex = 4
        Me.TrackBar_AudioLevel.TickFrequency = 5
        'CatDelButton
        Me.CatDelButton.Location = New System.Drawing.Point(194, 190)
        Me.CatDelButton.Name = "CatDelButton"
        Me.CatDelButton.Size = New System.Drawing.Size(35, 23)
        Me.CatDelButton.TabIndex = 3
        Me.CatDelButton.Text = "Del"
        Me.CatDelButton.UseVisualStyleBackColor = True
        'CatAddButton
        Me.CatAddButton.Location = New System.Drawing.Point(153, 190)
        Me.CatAddButton.Name = "CatAddButton"
        Me.CatAddButton.Size = New System.Drawing.Size(35, 23)
        Me.CatAddButton.TabIndex = 2
        Me.CatAddButton.Text = "Add"
        Me.CatAddButton.UseVisualStyleBackColor = True
        'CatTextBox
        Me.CatTextBox.Location = New System.Drawing.Point(10, 190)
        Me.CatTextBox.Name = "CatTextBox"
        Me.CatTextBox.Size = New System.Drawing.Size(136, 20)
        Me.CatTextBox.TabIndex = 1
        'CatListBox
        Me.CatListBox.FormattingEnabled = True
        Me.CatListBox.Location = New System.Drawing.Point(10, 30)
        Me.CatListBox.Name = "CatListBox"
        Me.CatListBox.Size = New System.Drawing.Size(221, 147)
        Me.CatListBox.TabIndex = 0
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.GenreDelButton)
        Me.GroupBox4.Controls.Add(Me.GenreAddButton)
        Me.GroupBox4.Controls.Add(Me.GenreTextBox)
        Me.GroupBox4.Controls.Add(Me.GenreListBox)
        Me.GroupBox4.Location = New System.Drawing.Point(276, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(281, 221)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Music Genres"
        'GenreDelButton
        Me.GenreDelButton.Location = New System.Drawing.Point(194, 190)
        Me.GenreDelButton.Name = "GenreDelButton"
        Me.GenreDelButton.Size = New System.Drawing.Size(35, 23)
        Me.GenreDelButton.TabIndex = 3
        Me.GenreDelButton.Text = "Del"
        Me.GenreDelButton.UseVisualStyleBackColor = True
        'GenreAddButton
        Me.GenreAddButton.Location = New System.Drawing.Point(153, 190)
        Me.GenreAddButton.Name = "GenreAddButton"
        Me.GenreAddButton.Size = New System.Drawing.Size(35, 23)
        Me.GenreAddButton.TabIndex = 2
        Me.GenreAddButton.Text = "Add"
        Me.GenreAddButton.UseVisualStyleBackColor = True
        'GenreTextBox
        Me.GenreTextBox.Location = New System.Drawing.Point(10, 190)
        Me.GenreTextBox.Name = "GenreTextBox"
        Me.GenreTextBox.Size = New System.Drawing.Size(136, 20)
        Me.GenreTextBox.TabIndex = 1
        'GenreListBox
        Me.GenreListBox.FormattingEnabled = True
        Me.GenreListBox.Location = New System.Drawing.Point(10, 30)
        Me.GenreListBox.Name = "GenreListBox"
        Me.GenreListBox.Size = New System.Drawing.Size(260, 147)
        Me.GenreListBox.TabIndex = 0
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Save_But)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Filepath_Substitution)
        Me.GroupBox3.Controls.Add(Me.Filepath_Original)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 454)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(244, 145)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filepath Substitution"
        'Save_But
        Me.Save_But.Location = New System.Drawing.Point(157, 113)
        Me.Save_But.Name = "Save_But"
        Me.Save_But.Size = New System.Drawing.Size(75, 23)
        Me.Save_But.TabIndex = 4
        Me.Save_But.Text = "Save"
        Me.Save_But.UseVisualStyleBackColor = True
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Substitute Path"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Original Path"
        'Filepath_Substitution
        Me.Filepath_Substitution.Location = New System.Drawing.Point(19, 88)
        Me.Filepath_Substitution.Name = "Filepath_Substitution"
        Me.Filepath_Substitution.Size = New System.Drawing.Size(212, 20)
        Me.Filepath_Substitution.TabIndex = 1
        'Filepath_Original
        Me.Filepath_Original.Location = New System.Drawing.Point(19, 38)
        Me.Filepath_Original.Name = "Filepath_Original"
        Me.Filepath_Original.Size = New System.Drawing.Size(210, 20)
        Me.Filepath_Original.TabIndex = 0
        'Tab_Events
        Me.Tab_Events.BackColor = System.Drawing.Color.Khaki
        Me.Tab_Events.Controls.Add(Me.EventConfig1)
        Me.Tab_Events.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Events.Name = "Tab_Events"
        Me.Tab_Events.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Events.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_Events.TabIndex = 11
        Me.Tab_Events.Text = "Events"
        Me.Tab_Events.UseVisualStyleBackColor = True
        'EventConfig1
        Me.EventConfig1.Location = New System.Drawing.Point(56, 45)
        Me.EventConfig1.Name = "EventConfig1"
        Me.EventConfig1.Size = New System.Drawing.Size(813, 592)
        Me.EventConfig1.TabIndex = 0
        'Tab_RelatedArtists
        Me.Tab_RelatedArtists.Controls.Add(Me.Label21)
        Me.Tab_RelatedArtists.Controls.Add(Me.Label20)
        Me.Tab_RelatedArtists.Controls.Add(Me.Label19)
        Me.Tab_RelatedArtists.Controls.Add(Me.Label18)
        Me.Tab_RelatedArtists.Controls.Add(Me.Label17)
        Me.Tab_RelatedArtists.Controls.Add(Me.Button_RelatedArtists_DeleteRow)
        Me.Tab_RelatedArtists.Controls.Add(Me.Button_RelatedArtists_AddNew)
        Me.Tab_RelatedArtists.Controls.Add(Me.Button_RelatedArtistsAddToSecondary)
        Me.Tab_RelatedArtists.Controls.Add(Me.Button_RelatedArtistsDeleteArtist)
        Me.Tab_RelatedArtists.Controls.Add(Me.Button_RelatedArtistsSave)
        Me.Tab_RelatedArtists.Controls.Add(Me.TextBox_PrimaryArtist)
        Me.Tab_RelatedArtists.Controls.Add(Me.ListBox_AvailableArtists)
        Me.Tab_RelatedArtists.Controls.Add(Me.ListBox_SecondaryArtists)
        Me.Tab_RelatedArtists.Controls.Add(Me.GListView_RelatedArtists)
        Me.Tab_RelatedArtists.Location = New System.Drawing.Point(4, 22)
        Me.Tab_RelatedArtists.Name = "Tab_RelatedArtists"
        Me.Tab_RelatedArtists.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_RelatedArtists.TabIndex = 12
        Me.Tab_RelatedArtists.Text = "Related Artists"
        Me.Tab_RelatedArtists.UseVisualStyleBackColor = True
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(683, 119)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 13)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Available Artists"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(469, 165)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Secondary Artists"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(466, 119)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 13)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Primary Artist"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(214, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 13)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Related Artists List"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(91, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 24)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Related Artists"
        'Button_RelatedArtists_DeleteRow
        Me.Button_RelatedArtists_DeleteRow.BackColor = System.Drawing.SystemColors.Control
        Me.Button_RelatedArtists_DeleteRow.Location = New System.Drawing.Point(359, 518)
        Me.Button_RelatedArtists_DeleteRow.Name = "Button_RelatedArtists_DeleteRow"
        Me.Button_RelatedArtists_DeleteRow.Size = New System.Drawing.Size(75, 23)
        Me.Button_RelatedArtists_DeleteRow.TabIndex = 10
        Me.Button_RelatedArtists_DeleteRow.Text = "Delete Row"
        Me.Button_RelatedArtists_DeleteRow.UseVisualStyleBackColor = False
        'Button_RelatedArtists_AddNew
        Me.Button_RelatedArtists_AddNew.BackColor = System.Drawing.SystemColors.Control
        Me.Button_RelatedArtists_AddNew.Location = New System.Drawing.Point(751, 577)
        Me.Button_RelatedArtists_AddNew.Name = "Button_RelatedArtists_AddNew"
        Me.Button_RelatedArtists_AddNew.Size = New System.Drawing.Size(98, 37)
        Me.Button_RelatedArtists_AddNew.TabIndex = 9
        Me.Button_RelatedArtists_AddNew.Text = "Add as new Primary"
        Me.Button_RelatedArtists_AddNew.UseVisualStyleBackColor = False
        'Button_RelatedArtistsAddToSecondary
        Me.Button_RelatedArtistsAddToSecondary.BackColor = System.Drawing.SystemColors.Control
        Me.Button_RelatedArtistsAddToSecondary.Location = New System.Drawing.Point(683, 577)
        Me.Button_RelatedArtistsAddToSecondary.Name = "Button_RelatedArtistsAddToSecondary"
        Me.Button_RelatedArtistsAddToSecondary.Size = New System.Drawing.Size(62, 23)
        Me.Button_RelatedArtistsAddToSecondary.TabIndex = 8
        Me.Button_RelatedArtistsAddToSecondary.Text = "Add"
        Me.Button_RelatedArtistsAddToSecondary.UseVisualStyleBackColor = False
        'Button_RelatedArtistsDeleteArtist
        Me.Button_RelatedArtistsDeleteArtist.BackColor = System.Drawing.SystemColors.Control
        Me.Button_RelatedArtistsDeleteArtist.Location = New System.Drawing.Point(576, 456)
        Me.Button_RelatedArtistsDeleteArtist.Name = "Button_RelatedArtistsDeleteArtist"
        Me.Button_RelatedArtistsDeleteArtist.Size = New System.Drawing.Size(62, 23)
        Me.Button_RelatedArtistsDeleteArtist.TabIndex = 7
        Me.Button_RelatedArtistsDeleteArtist.Text = "Delete"
        Me.Button_RelatedArtistsDeleteArtist.UseVisualStyleBackColor = False
        'Button_RelatedArtistsSave
        Me.Button_RelatedArtistsSave.BackColor = System.Drawing.SystemColors.Control
        Me.Button_RelatedArtistsSave.Location = New System.Drawing.Point(469, 456)
        Me.Button_RelatedArtistsSave.Name = "Button_RelatedArtistsSave"
        Me.Button_RelatedArtistsSave.Size = New System.Drawing.Size(62, 23)
        Me.Button_RelatedArtistsSave.TabIndex = 6
        Me.Button_RelatedArtistsSave.Text = "Save"
        Me.Button_RelatedArtistsSave.UseVisualStyleBackColor = False
        'TextBox_PrimaryArtist
        Me.TextBox_PrimaryArtist.Location = New System.Drawing.Point(469, 138)
        Me.TextBox_PrimaryArtist.Name = "TextBox_PrimaryArtist"
        Me.TextBox_PrimaryArtist.Size = New System.Drawing.Size(169, 20)
        Me.TextBox_PrimaryArtist.TabIndex = 5
        'ListBox_AvailableArtists
        Me.ListBox_AvailableArtists.FormattingEnabled = True
        Me.ListBox_AvailableArtists.Location = New System.Drawing.Point(683, 138)
        Me.ListBox_AvailableArtists.Name = "ListBox_AvailableArtists"
        Me.ListBox_AvailableArtists.Size = New System.Drawing.Size(166, 433)
        Me.ListBox_AvailableArtists.TabIndex = 4
        'ListBox_SecondaryArtists
        Me.ListBox_SecondaryArtists.FormattingEnabled = True
        Me.ListBox_SecondaryArtists.Location = New System.Drawing.Point(469, 185)
        Me.ListBox_SecondaryArtists.Name = "ListBox_SecondaryArtists"
        Me.ListBox_SecondaryArtists.Size = New System.Drawing.Size(169, 264)
        Me.ListBox_SecondaryArtists.TabIndex = 3
        'GListView_RelatedArtists
        Me.GListView_RelatedArtists.AutoScroll = gListviewControl.gListView.eAutoScroll.Vertical
        Me.GListView_RelatedArtists.ColorRowA = System.Drawing.Color.White
        Me.GListView_RelatedArtists.ColorRowB = System.Drawing.Color.Beige
        Me.GListView_RelatedArtists.ColorRows = True
        Me.GListView_RelatedArtists.DropBarColor = System.Drawing.Color.Red
        Me.GListView_RelatedArtists.FullRowSelect = True
        Me.GListView_RelatedArtists.gCurrCursor = Nothing
        Me.GListView_RelatedArtists.gCursorVisible = True
        Me.GListView_RelatedArtists.HideSelection = False
        Me.GListView_RelatedArtists.Location = New System.Drawing.Point(217, 138)
        Me.GListView_RelatedArtists.MatchFont = True
        Me.GListView_RelatedArtists.MultiSelect = False
        Me.GListView_RelatedArtists.Name = "GListView_RelatedArtists"
        Me.GListView_RelatedArtists.OwnerDraw = True
        Me.GListView_RelatedArtists.Size = New System.Drawing.Size(223, 373)
        Me.GListView_RelatedArtists.TabIndex = 2
        Me.GListView_RelatedArtists.UseCompatibleStateImageBehavior = False
        Me.GListView_RelatedArtists.View = System.Windows.Forms.View.Details
        'Tab_Print
        Me.Tab_Print.Controls.Add(Me.Label28)
        Me.Tab_Print.Controls.Add(Me.Label27)
        Me.Tab_Print.Controls.Add(Me.PrintLog1)
        Me.Tab_Print.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Print.Name = "Tab_Print"
        Me.Tab_Print.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_Print.TabIndex = 13
        Me.Tab_Print.Text = "Print Log"
        Me.Tab_Print.UseVisualStyleBackColor = True
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(393, 112)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(193, 26)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "This allows you to print the playlist to a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printer already installed on your system :"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(127, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 24)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "Print the Log"
        'PrintLog1
        Me.PrintLog1.BackColor = System.Drawing.Color.Transparent
        Me.PrintLog1.Location = New System.Drawing.Point(326, 152)
        Me.PrintLog1.Name = "PrintLog1"
        Me.PrintLog1.Size = New System.Drawing.Size(316, 351)
        Me.PrintLog1.TabIndex = 0
        'Tab_StackBuilder
        Me.Tab_StackBuilder.BackColor = System.Drawing.Color.PaleGreen
        Me.Tab_StackBuilder.Controls.Add(Me.Label35)
        Me.Tab_StackBuilder.Controls.Add(Me.StackBuilder1)
        Me.Tab_StackBuilder.Location = New System.Drawing.Point(4, 22)
        Me.Tab_StackBuilder.Name = "Tab_StackBuilder"
        Me.Tab_StackBuilder.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_StackBuilder.Size = New System.Drawing.Size(1098, 703)
        Me.Tab_StackBuilder.TabIndex = 14
        Me.Tab_StackBuilder.Text = "Stack Builder"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(35, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 25)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Stack Builder"
        'StackBuilder1
        Me.StackBuilder1.AllowDrop = True
        Me.StackBuilder1.BackColor = System.Drawing.Color.Transparent
        Me.StackBuilder1.Location = New System.Drawing.Point(100, 67)
        Me.StackBuilder1.Name = "StackBuilder1"
        Me.StackBuilder1.Size = New System.Drawing.Size(779, 581)
        Me.StackBuilder1.TabIndex = 0
        'EventsUserDefBindingSource
        Me.EventsUserDefBindingSource.DataMember = "EventsUserDef"
        Me.EventsUserDefBindingSource.DataSource = Me.PlayoutDataSetBindingSource
        'SchedulerClockAssignmentBindingSource
        Me.SchedulerClockAssignmentBindingSource.DataMember = "SchedulerClockAssignment"
        Me.SchedulerClockAssignmentBindingSource.DataSource = Me.PlayoutDataSet
        'SchedulerClockListTableAdapter
        Me.SchedulerClockListTableAdapter.ClearBeforeFill = True
        'SchedulerClockBindingSource
        Me.SchedulerClockBindingSource.DataMember = "SchedulerClock"
        Me.SchedulerClockBindingSource.DataSource = Me.PlayoutDataSet
        'SchedulerClockTableAdapter
        Me.SchedulerClockTableAdapter.ClearBeforeFill = True
        'SchedulerClockAssignmentTableAdapter
        Me.SchedulerClockAssignmentTableAdapter.ClearBeforeFill = True
        'AudioTableAdapter
        Me.AudioTableAdapter.ClearBeforeFill = True
        'UsersTableAdapter
        Me.UsersTableAdapter.ClearBeforeFill = True
        'AuditTransactionsTableAdapter
        Me.AuditTransactionsTableAdapter.ClearBeforeFill = True
        'SaveFileDialog1
        Me.SaveFileDialog1.DefaultExt = "txt"
        'EventsUserDefTableAdapter
        Me.EventsUserDefTableAdapter.ClearBeforeFill = True
        'CollectionsTableAdapter
        Me.CollectionsTableAdapter.ClearBeforeFill = True
        'ImportMetadataOverrideBindingSource
        Me.ImportMetadataOverrideBindingSource.DataMember = "ImportMetadataOverride"
        Me.ImportMetadataOverrideBindingSource.DataSource = Me.PlayoutDataSetBindingSource
        'ImportMetadataOverrideTableAdapter
        Me.ImportMetadataOverrideTableAdapter.ClearBeforeFill = True
        'CatagoriesTableAdapter1
        Me.CatagoriesTableAdapter1.ClearBeforeFill = True
        'GenresTableAdapter1
        Me.GenresTableAdapter1.ClearBeforeFill = True
        'RelatedArtistsBindingSource
        Me.RelatedArtistsBindingSource.DataMember = "RelatedArtists"
        Me.RelatedArtistsBindingSource.DataSource = Me.PlayoutDataSet
        'RelatedArtistsTableAdapter
        Me.RelatedArtistsTableAdapter.ClearBeforeFill = True
        'PlaylistBindingSource
        Me.PlaylistBindingSource.DataMember = "Playlist"
        Me.PlaylistBindingSource.DataSource = Me.PlayoutDataSet
        'PlaylistTableAdapter
        Me.PlaylistTableAdapter.ClearBeforeFill = True
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 729)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1920, 1024)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "Form1"
        Me.Text = "Cyvazo Scheduler 2"
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_General.ResumeLayout(False)
        Me.Tab_General.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_AudioManager.ResumeLayout(False)
        Me.Tab_PlaylistEditor.ResumeLayout(False)
        Me.Tab_ClockEditor.ResumeLayout(False)
        Me.Tab_ClockAssignment.ResumeLayout(False)
        Me.Tab_AutoScheduler2.ResumeLayout(False)
        Me.Tab_Collections.ResumeLayout(False)
        Me.Tab_AdvertClusters.ResumeLayout(False)
        Me.Tab_AdvertClusters.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.CollectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.groupbox1.ResumeLayout(False)
        Me.groupbox1.PerformLayout()
        Me.Tab_AuditLog.ResumeLayout(False)
        Me.Tab_AuditLog.PerformLayout()
        CType(Me.AuditGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Settings.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.SchedulerClockListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDownFadeDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVTDuck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.NumericUpDownButtonBoxY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownButtonBoxX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDownPlayStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownIntro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSecsNextMarker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSecsToMakeValid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown_MaxSongFillDuration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox_Genres.ResumeLayout(False)
        Me.GroupBox_Genres.PerformLayout()
        CType(Me.TrackBar_Song, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Artist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar_AudioLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Tab_Events.ResumeLayout(False)
        Me.Tab_RelatedArtists.ResumeLayout(False)
        Me.Tab_RelatedArtists.PerformLayout()
        Me.Tab_Print.ResumeLayout(False)
        Me.Tab_Print.PerformLayout()
        Me.Tab_StackBuilder.ResumeLayout(False)
        Me.Tab_StackBuilder.PerformLayout()
        CType(Me.EventsUserDefBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerClockAssignmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerClockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportMetadataOverrideBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelatedArtistsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaylistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
