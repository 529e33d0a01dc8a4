Partial Class AudioManager
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AudioManager))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButPlayEnd = New System.Windows.Forms.Button()
        Me.Label_SongCount = New System.Windows.Forms.Label()
        Me.But_Save = New System.Windows.Forms.Button()
        Me.NextTimeLbl2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.But_ShowHistory = New System.Windows.Forms.Button()
        Me.CheckBoxHold = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PlayedTxt = New System.Windows.Forms.TextBox()
        Me.ModifiedTxt = New System.Windows.Forms.TextBox()
        Me.AddedTxt = New System.Windows.Forms.TextBox()
        Me.DayPartControl = New DaypartVisual.DayPsrtControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateValidTo = New System.Windows.Forms.DateTimePicker()
        Me.DateValidFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AlbumTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SexCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.YearCombo = New System.Windows.Forms.ComboBox()
        Me.GenreCombo3 = New System.Windows.Forms.ComboBox()
        Me.GenreCombo2 = New System.Windows.Forms.ComboBox()
        Me.PRSLbl = New System.Windows.Forms.Label()
        Me.PRSTxt = New System.Windows.Forms.TextBox()
        Me.GenreLbl = New System.Windows.Forms.Label()
        Me.GenreCombo = New System.Windows.Forms.ComboBox()
        Me.CatagoryLbl = New System.Windows.Forms.Label()
        Me.CatagoryCombo = New System.Windows.Forms.ComboBox()
        Me.AudioTitleLbl = New System.Windows.Forms.Label()
        Me.AudioArtistLbl = New System.Windows.Forms.Label()
        Me.AudioPathLbl = New System.Windows.Forms.Label()
        Me.AudioTitleTxt = New System.Windows.Forms.TextBox()
        Me.AudioArtistTxt = New System.Windows.Forms.TextBox()
        Me.AudioPathTxt = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.FadeDurationComboBox = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.FadePlayingComboBox = New System.Windows.Forms.ComboBox()
        Me.TriggerEventTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Notestxt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.IntroSweeprCombo = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TempoCombo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EndTypeCombo = New System.Windows.Forms.ComboBox()
        Me.URLTxt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SocialMediaTxt = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TotalPlaysTxt = New System.Windows.Forms.TextBox()
        Me.ReplayGainNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ISRCTxt = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MusicBrainzTxt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ChartPosNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MoodCombo = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ThemeCombo = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.IntroTimeLbl2 = New System.Windows.Forms.Label()
        Me.Player = New AudioPlayer2010.Player2010()
        Me.StartTimeLbl2 = New System.Windows.Forms.Label()
        Me.IntroTimeLbl = New System.Windows.Forms.Label()
        Me.NextMarkLbl = New System.Windows.Forms.Label()
        Me.CheckBoxAutoPlay = New System.Windows.Forms.CheckBox()
        Me.StartTimeLbl = New System.Windows.Forms.Label()
        Me.NextMarkBut = New System.Windows.Forms.Button()
        Me.SetIntroBut = New System.Windows.Forms.Button()
        Me.SetStartBut = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Artist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayStartTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Intro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRSInfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TriggerEvent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutoStop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Album = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenreOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastScheduledNextTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateAdded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateLastModified = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateLastPlayed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeValidFrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeValidTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dayparting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateLastScheduled = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisabledInAuto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Misc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Updated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tempo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mood = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Theme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChartPosition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MusicBrainzID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntroSweeper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISRC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReplayGain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPlays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocialMessage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.URL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AudioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet = New Scheduler_2.playoutDataSet()
        Me.ComboFilterBy = New System.Windows.Forms.ComboBox()
        Me.ComboFilterByGenre = New System.Windows.Forms.ComboBox()
        Me.But_Delete = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SpecialFilterCombo = New System.Windows.Forms.ComboBox()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.But_DetectCrossfade = New System.Windows.Forms.Button()
        Me.Button_BulkChange = New System.Windows.Forms.Button()
        Me.TimerEndIndicator = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Refresh = New System.Windows.Forms.Button()
        Me.GenresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatagoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer_Search = New System.Windows.Forms.Timer(Me.components)
        Me.GenresTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.GenresTableAdapter()
        Me.CatagoriesTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.CatagoriesTableAdapter()
        Me.AudioTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.AudioTableAdapter()
        Me.Button_ExportList = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DisplayTimeTxt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ReplayGainNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartPosNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AudioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatagoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.ButPlayEnd)
        Me.GroupBox1.Controls.Add(Me.Label_SongCount)
        Me.GroupBox1.Controls.Add(Me.But_Save)
        Me.GroupBox1.Controls.Add(Me.NextTimeLbl2)
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.IntroTimeLbl2)
        Me.GroupBox1.Controls.Add(Me.Player)
        Me.GroupBox1.Controls.Add(Me.StartTimeLbl2)
        Me.GroupBox1.Controls.Add(Me.IntroTimeLbl)
        Me.GroupBox1.Controls.Add(Me.NextMarkLbl)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAutoPlay)
        Me.GroupBox1.Controls.Add(Me.StartTimeLbl)
        Me.GroupBox1.Controls.Add(Me.NextMarkBut)
        Me.GroupBox1.Controls.Add(Me.SetIntroBut)
        Me.GroupBox1.Controls.Add(Me.SetStartBut)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ButPlayEnd
        '
        Me.ButPlayEnd.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.ButPlayEnd, "ButPlayEnd")
        Me.ButPlayEnd.Name = "ButPlayEnd"
        Me.ButPlayEnd.UseVisualStyleBackColor = False
        '
        'Label_SongCount
        '
        resources.ApplyResources(Me.Label_SongCount, "Label_SongCount")
        Me.Label_SongCount.BackColor = System.Drawing.Color.Transparent
        Me.Label_SongCount.Name = "Label_SongCount"
        '
        'But_Save
        '
        Me.But_Save.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.But_Save, "But_Save")
        Me.But_Save.Name = "But_Save"
        Me.But_Save.UseVisualStyleBackColor = False
        '
        'NextTimeLbl2
        '
        Me.NextTimeLbl2.BackColor = System.Drawing.Color.White
        Me.NextTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.NextTimeLbl2, "NextTimeLbl2")
        Me.NextTimeLbl2.Name = "NextTimeLbl2"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.But_ShowHistory)
        Me.TabPage1.Controls.Add(Me.CheckBoxHold)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.PlayedTxt)
        Me.TabPage1.Controls.Add(Me.ModifiedTxt)
        Me.TabPage1.Controls.Add(Me.AddedTxt)
        Me.TabPage1.Controls.Add(Me.DayPartControl)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.DateValidTo)
        Me.TabPage1.Controls.Add(Me.DateValidFrom)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.AlbumTxt)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.SexCombo)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.YearCombo)
        Me.TabPage1.Controls.Add(Me.GenreCombo3)
        Me.TabPage1.Controls.Add(Me.GenreCombo2)
        Me.TabPage1.Controls.Add(Me.PRSLbl)
        Me.TabPage1.Controls.Add(Me.PRSTxt)
        Me.TabPage1.Controls.Add(Me.GenreLbl)
        Me.TabPage1.Controls.Add(Me.GenreCombo)
        Me.TabPage1.Controls.Add(Me.CatagoryLbl)
        Me.TabPage1.Controls.Add(Me.CatagoryCombo)
        Me.TabPage1.Controls.Add(Me.AudioTitleLbl)
        Me.TabPage1.Controls.Add(Me.AudioArtistLbl)
        Me.TabPage1.Controls.Add(Me.AudioPathLbl)
        Me.TabPage1.Controls.Add(Me.AudioTitleTxt)
        Me.TabPage1.Controls.Add(Me.AudioArtistTxt)
        Me.TabPage1.Controls.Add(Me.AudioPathTxt)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Name = "Label26"
        '
        'But_ShowHistory
        '
        Me.But_ShowHistory.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.But_ShowHistory, "But_ShowHistory")
        Me.But_ShowHistory.Name = "But_ShowHistory"
        Me.But_ShowHistory.UseVisualStyleBackColor = True
        '
        'CheckBoxHold
        '
        resources.ApplyResources(Me.CheckBoxHold, "CheckBoxHold")
        Me.CheckBoxHold.Name = "CheckBoxHold"
        Me.CheckBoxHold.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Name = "Label8"
        '
        'PlayedTxt
        '
        resources.ApplyResources(Me.PlayedTxt, "PlayedTxt")
        Me.PlayedTxt.Name = "PlayedTxt"
        Me.PlayedTxt.ReadOnly = True
        '
        'ModifiedTxt
        '
        resources.ApplyResources(Me.ModifiedTxt, "ModifiedTxt")
        Me.ModifiedTxt.Name = "ModifiedTxt"
        Me.ModifiedTxt.ReadOnly = True
        '
        'AddedTxt
        '
        resources.ApplyResources(Me.AddedTxt, "AddedTxt")
        Me.AddedTxt.Name = "AddedTxt"
        Me.AddedTxt.ReadOnly = True
        '
        'DayPartControl
        '
        resources.ApplyResources(Me.DayPartControl, "DayPartControl")
        Me.DayPartControl.Name = "DayPartControl"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'DateValidTo
        '
        resources.ApplyResources(Me.DateValidTo, "DateValidTo")
        Me.DateValidTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateValidTo.Name = "DateValidTo"
        '
        'DateValidFrom
        '
        resources.ApplyResources(Me.DateValidFrom, "DateValidFrom")
        Me.DateValidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateValidFrom.Name = "DateValidFrom"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'AlbumTxt
        '
        resources.ApplyResources(Me.AlbumTxt, "AlbumTxt")
        Me.AlbumTxt.Name = "AlbumTxt"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Name = "Label5"
        '
        'SexCombo
        '
        Me.SexCombo.DisplayMember = "Genre"
        Me.SexCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SexCombo.FormattingEnabled = True
        Me.SexCombo.Items.AddRange(New Object() {resources.GetString("SexCombo.Items"), resources.GetString("SexCombo.Items1"), resources.GetString("SexCombo.Items2"), resources.GetString("SexCombo.Items3"), resources.GetString("SexCombo.Items4"), resources.GetString("SexCombo.Items5")})
        resources.ApplyResources(Me.SexCombo, "SexCombo")
        Me.SexCombo.Name = "SexCombo"
        Me.SexCombo.ValueMember = "Genre"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Name = "Label4"
        '
        'YearCombo
        '
        Me.YearCombo.DisplayMember = "Genre"
        Me.YearCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.YearCombo.FormattingEnabled = True
        resources.ApplyResources(Me.YearCombo, "YearCombo")
        Me.YearCombo.Name = "YearCombo"
        Me.YearCombo.ValueMember = "Genre"
        '
        'GenreCombo3
        '
        Me.GenreCombo3.DisplayMember = "Genre"
        Me.GenreCombo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GenreCombo3.FormattingEnabled = True
        resources.ApplyResources(Me.GenreCombo3, "GenreCombo3")
        Me.GenreCombo3.Name = "GenreCombo3"
        Me.GenreCombo3.ValueMember = "Genre"
        '
        'GenreCombo2
        '
        Me.GenreCombo2.DisplayMember = "Genre"
        Me.GenreCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GenreCombo2.FormattingEnabled = True
        resources.ApplyResources(Me.GenreCombo2, "GenreCombo2")
        Me.GenreCombo2.Name = "GenreCombo2"
        Me.GenreCombo2.ValueMember = "Genre"
        '
        'PRSLbl
        '
        resources.ApplyResources(Me.PRSLbl, "PRSLbl")
        Me.PRSLbl.BackColor = System.Drawing.Color.Transparent
        Me.PRSLbl.Name = "PRSLbl"
        '
        'PRSTxt
        '
        resources.ApplyResources(Me.PRSTxt, "PRSTxt")
        Me.PRSTxt.Name = "PRSTxt"
        '
        'GenreLbl
        '
        resources.ApplyResources(Me.GenreLbl, "GenreLbl")
        Me.GenreLbl.BackColor = System.Drawing.Color.Transparent
        Me.GenreLbl.Name = "GenreLbl"
        '
        'GenreCombo
        '
        Me.GenreCombo.DisplayMember = "Genre"
        Me.GenreCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GenreCombo.FormattingEnabled = True
        resources.ApplyResources(Me.GenreCombo, "GenreCombo")
        Me.GenreCombo.Name = "GenreCombo"
        Me.GenreCombo.ValueMember = "Genre"
        '
        'CatagoryLbl
        '
        resources.ApplyResources(Me.CatagoryLbl, "CatagoryLbl")
        Me.CatagoryLbl.BackColor = System.Drawing.Color.Transparent
        Me.CatagoryLbl.Name = "CatagoryLbl"
        '
        'CatagoryCombo
        '
        Me.CatagoryCombo.DisplayMember = "Catagories"
        Me.CatagoryCombo.FormattingEnabled = True
        resources.ApplyResources(Me.CatagoryCombo, "CatagoryCombo")
        Me.CatagoryCombo.Name = "CatagoryCombo"
        '
        'AudioTitleLbl
        '
        resources.ApplyResources(Me.AudioTitleLbl, "AudioTitleLbl")
        Me.AudioTitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.AudioTitleLbl.Name = "AudioTitleLbl"
        '
        'AudioArtistLbl
        '
        resources.ApplyResources(Me.AudioArtistLbl, "AudioArtistLbl")
        Me.AudioArtistLbl.BackColor = System.Drawing.Color.Transparent
        Me.AudioArtistLbl.Name = "AudioArtistLbl"
        '
        'AudioPathLbl
        '
        resources.ApplyResources(Me.AudioPathLbl, "AudioPathLbl")
        Me.AudioPathLbl.BackColor = System.Drawing.Color.Transparent
        Me.AudioPathLbl.Name = "AudioPathLbl"
        '
        'AudioTitleTxt
        '
        resources.ApplyResources(Me.AudioTitleTxt, "AudioTitleTxt")
        Me.AudioTitleTxt.Name = "AudioTitleTxt"
        '
        'AudioArtistTxt
        '
        resources.ApplyResources(Me.AudioArtistTxt, "AudioArtistTxt")
        Me.AudioArtistTxt.Name = "AudioArtistTxt"
        '
        'AudioPathTxt
        '
        resources.ApplyResources(Me.AudioPathTxt, "AudioPathTxt")
        Me.AudioPathTxt.Name = "AudioPathTxt"
        Me.AudioPathTxt.ReadOnly = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.PeachPuff
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.DisplayTimeTxt)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.FadeDurationComboBox)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.FadePlayingComboBox)
        Me.TabPage2.Controls.Add(Me.TriggerEventTextBox)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Notestxt)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.IntroSweeprCombo)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TempoCombo)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.EndTypeCombo)
        Me.TabPage2.Controls.Add(Me.URLTxt)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.SocialMediaTxt)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.TotalPlaysTxt)
        Me.TabPage2.Controls.Add(Me.ReplayGainNumericUpDown)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.ISRCTxt)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.MusicBrainzTxt)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.ChartPosNumericUpDown)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.MoodCombo)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.ThemeCombo)
        Me.TabPage2.Controls.Add(Me.Label12)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'FadeDurationComboBox
        '
        Me.FadeDurationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FadeDurationComboBox.FormattingEnabled = True
        Me.FadeDurationComboBox.Items.AddRange(New Object() {resources.GetString("FadeDurationComboBox.Items"), resources.GetString("FadeDurationComboBox.Items1"), resources.GetString("FadeDurationComboBox.Items2"), resources.GetString("FadeDurationComboBox.Items3"), resources.GetString("FadeDurationComboBox.Items4"), resources.GetString("FadeDurationComboBox.Items5"), resources.GetString("FadeDurationComboBox.Items6"), resources.GetString("FadeDurationComboBox.Items7"), resources.GetString("FadeDurationComboBox.Items8"), resources.GetString("FadeDurationComboBox.Items9")})
        resources.ApplyResources(Me.FadeDurationComboBox, "FadeDurationComboBox")
        Me.FadeDurationComboBox.Name = "FadeDurationComboBox"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Name = "Label27"
        '
        'FadePlayingComboBox
        '
        Me.FadePlayingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FadePlayingComboBox.FormattingEnabled = True
        Me.FadePlayingComboBox.Items.AddRange(New Object() {resources.GetString("FadePlayingComboBox.Items"), resources.GetString("FadePlayingComboBox.Items1")})
        resources.ApplyResources(Me.FadePlayingComboBox, "FadePlayingComboBox")
        Me.FadePlayingComboBox.Name = "FadePlayingComboBox"
        '
        'TriggerEventTextBox
        '
        resources.ApplyResources(Me.TriggerEventTextBox, "TriggerEventTextBox")
        Me.TriggerEventTextBox.Name = "TriggerEventTextBox"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Name = "Label25"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Name = "Label7"
        '
        'Notestxt
        '
        resources.ApplyResources(Me.Notestxt, "Notestxt")
        Me.Notestxt.Name = "Notestxt"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Name = "Label24"
        '
        'IntroSweeprCombo
        '
        Me.IntroSweeprCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IntroSweeprCombo.FormattingEnabled = True
        Me.IntroSweeprCombo.Items.AddRange(New Object() {resources.GetString("IntroSweeprCombo.Items"), resources.GetString("IntroSweeprCombo.Items1")})
        resources.ApplyResources(Me.IntroSweeprCombo, "IntroSweeprCombo")
        Me.IntroSweeprCombo.Name = "IntroSweeprCombo"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Name = "Label14"
        '
        'TempoCombo
        '
        Me.TempoCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TempoCombo.FormattingEnabled = True
        resources.ApplyResources(Me.TempoCombo, "TempoCombo")
        Me.TempoCombo.Name = "TempoCombo"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Name = "Label13"
        '
        'EndTypeCombo
        '
        Me.EndTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndTypeCombo.FormattingEnabled = True
        Me.EndTypeCombo.Items.AddRange(New Object() {resources.GetString("EndTypeCombo.Items"), resources.GetString("EndTypeCombo.Items1"), resources.GetString("EndTypeCombo.Items2")})
        resources.ApplyResources(Me.EndTypeCombo, "EndTypeCombo")
        Me.EndTypeCombo.Name = "EndTypeCombo"
        '
        'URLTxt
        '
        resources.ApplyResources(Me.URLTxt, "URLTxt")
        Me.URLTxt.Name = "URLTxt"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Name = "Label23"
        '
        'SocialMediaTxt
        '
        resources.ApplyResources(Me.SocialMediaTxt, "SocialMediaTxt")
        Me.SocialMediaTxt.Name = "SocialMediaTxt"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Name = "Label21"
        '
        'TotalPlaysTxt
        '
        resources.ApplyResources(Me.TotalPlaysTxt, "TotalPlaysTxt")
        Me.TotalPlaysTxt.Name = "TotalPlaysTxt"
        Me.TotalPlaysTxt.ReadOnly = True
        '
        'ReplayGainNumericUpDown
        '
        resources.ApplyResources(Me.ReplayGainNumericUpDown, "ReplayGainNumericUpDown")
        Me.ReplayGainNumericUpDown.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ReplayGainNumericUpDown.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.ReplayGainNumericUpDown.Name = "ReplayGainNumericUpDown"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Name = "Label20"
        '
        'ISRCTxt
        '
        resources.ApplyResources(Me.ISRCTxt, "ISRCTxt")
        Me.ISRCTxt.Name = "ISRCTxt"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Name = "Label19"
        '
        'MusicBrainzTxt
        '
        resources.ApplyResources(Me.MusicBrainzTxt, "MusicBrainzTxt")
        Me.MusicBrainzTxt.Name = "MusicBrainzTxt"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Name = "Label18"
        '
        'ChartPosNumericUpDown
        '
        resources.ApplyResources(Me.ChartPosNumericUpDown, "ChartPosNumericUpDown")
        Me.ChartPosNumericUpDown.Name = "ChartPosNumericUpDown"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Name = "Label17"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Name = "Label16"
        '
        'MoodCombo
        '
        Me.MoodCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MoodCombo.FormattingEnabled = True
        resources.ApplyResources(Me.MoodCombo, "MoodCombo")
        Me.MoodCombo.Name = "MoodCombo"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Name = "Label15"
        '
        'ThemeCombo
        '
        Me.ThemeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThemeCombo.FormattingEnabled = True
        resources.ApplyResources(Me.ThemeCombo, "ThemeCombo")
        Me.ThemeCombo.Name = "ThemeCombo"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Name = "Label12"
        '
        'IntroTimeLbl2
        '
        Me.IntroTimeLbl2.BackColor = System.Drawing.Color.White
        Me.IntroTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.IntroTimeLbl2, "IntroTimeLbl2")
        Me.IntroTimeLbl2.Name = "IntroTimeLbl2"
        '
        'Player
        '
        Me.Player.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Player, "Player")
        Me.Player.EjectAtEnd = False
        Me.Player.FaderOpen = False
        Me.Player.Name = "Player"
        Me.Player.NextStatus = False
        Me.Player.SequenceState = False
        Me.Player.VisibleCue = True
        Me.Player.VisibleSeqDump = False
        Me.Player.VTDuckLev = 10
        '
        'StartTimeLbl2
        '
        Me.StartTimeLbl2.BackColor = System.Drawing.Color.White
        Me.StartTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.StartTimeLbl2, "StartTimeLbl2")
        Me.StartTimeLbl2.Name = "StartTimeLbl2"
        '
        'IntroTimeLbl
        '
        Me.IntroTimeLbl.BackColor = System.Drawing.Color.White
        Me.IntroTimeLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.IntroTimeLbl, "IntroTimeLbl")
        Me.IntroTimeLbl.Name = "IntroTimeLbl"
        '
        'NextMarkLbl
        '
        Me.NextMarkLbl.BackColor = System.Drawing.Color.White
        Me.NextMarkLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.NextMarkLbl, "NextMarkLbl")
        Me.NextMarkLbl.Name = "NextMarkLbl"
        '
        'CheckBoxAutoPlay
        '
        resources.ApplyResources(Me.CheckBoxAutoPlay, "CheckBoxAutoPlay")
        Me.CheckBoxAutoPlay.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAutoPlay.Name = "CheckBoxAutoPlay"
        Me.CheckBoxAutoPlay.UseVisualStyleBackColor = False
        '
        'StartTimeLbl
        '
        Me.StartTimeLbl.BackColor = System.Drawing.Color.White
        Me.StartTimeLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.StartTimeLbl, "StartTimeLbl")
        Me.StartTimeLbl.Name = "StartTimeLbl"
        '
        'NextMarkBut
        '
        Me.NextMarkBut.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.NextMarkBut, "NextMarkBut")
        Me.NextMarkBut.Name = "NextMarkBut"
        Me.NextMarkBut.UseVisualStyleBackColor = False
        '
        'SetIntroBut
        '
        Me.SetIntroBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.SetIntroBut, "SetIntroBut")
        Me.SetIntroBut.Name = "SetIntroBut"
        Me.SetIntroBut.UseVisualStyleBackColor = False
        '
        'SetStartBut
        '
        Me.SetStartBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.SetStartBut, "SetStartBut")
        Me.SetStartBut.Name = "SetStartBut"
        Me.SetStartBut.UseVisualStyleBackColor = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.CausesValidation = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.AudioPath, Me.Artist, Me.Title, Me.Duration, Me.PlayStartTime, Me.Intro, Me.NextTime, Me.Category, Me.Genre, Me.Sex, Me.PRSInfo, Me.TriggerEvent, Me.EventTime, Me.AutoStop, Me.XML, Me.Genre2, Me.Genre3, Me.Year, Me.Album, Me.DisplayTime, Me.Notes, Me.GenreOrder, Me.CategoryOrder, Me.LastScheduledNextTo, Me.DateAdded, Me.DateLastModified, Me.DateLastPlayed, Me.DateTimeValidFrom, Me.DateTimeValidTo, Me.Dayparting, Me.DateLastScheduled, Me.DisabledInAuto, Me.Misc, Me.Updated, Me.EndType, Me.Tempo, Me.Mood, Me.Theme, Me.ChartPosition, Me.MusicBrainzID, Me.IntroSweeper, Me.ISRC, Me.ReplayGain, Me.EndTime, Me.TotalPlays, Me.SocialMessage, Me.URL})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.AudioBindingSource
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 1.0!
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'AudioPath
        '
        Me.AudioPath.DataPropertyName = "AudioPath"
        resources.ApplyResources(Me.AudioPath, "AudioPath")
        Me.AudioPath.Name = "AudioPath"
        Me.AudioPath.ReadOnly = True
        '
        'Artist
        '
        Me.Artist.DataPropertyName = "Artist"
        Me.Artist.FillWeight = 31.49882!
        resources.ApplyResources(Me.Artist, "Artist")
        Me.Artist.Name = "Artist"
        Me.Artist.ReadOnly = True
        '
        'Title
        '
        Me.Title.DataPropertyName = "Title"
        Me.Title.FillWeight = 31.49882!
        resources.ApplyResources(Me.Title, "Title")
        Me.Title.Name = "Title"
        Me.Title.ReadOnly = True
        '
        'Duration
        '
        Me.Duration.DataPropertyName = "Duration"
        resources.ApplyResources(Me.Duration, "Duration")
        Me.Duration.Name = "Duration"
        Me.Duration.ReadOnly = True
        '
        'PlayStartTime
        '
        Me.PlayStartTime.DataPropertyName = "PlayStartTime"
        resources.ApplyResources(Me.PlayStartTime, "PlayStartTime")
        Me.PlayStartTime.Name = "PlayStartTime"
        Me.PlayStartTime.ReadOnly = True
        '
        'Intro
        '
        Me.Intro.DataPropertyName = "Intro"
        resources.ApplyResources(Me.Intro, "Intro")
        Me.Intro.Name = "Intro"
        Me.Intro.ReadOnly = True
        '
        'NextTime
        '
        Me.NextTime.DataPropertyName = "Next"
        resources.ApplyResources(Me.NextTime, "NextTime")
        Me.NextTime.Name = "NextTime"
        Me.NextTime.ReadOnly = True
        '
        'Category
        '
        Me.Category.DataPropertyName = "Category"
        Me.Category.FillWeight = 20.0!
        resources.ApplyResources(Me.Category, "Category")
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        '
        'Genre
        '
        Me.Genre.DataPropertyName = "Genre"
        Me.Genre.FillWeight = 20.0!
        resources.ApplyResources(Me.Genre, "Genre")
        Me.Genre.Name = "Genre"
        Me.Genre.ReadOnly = True
        '
        'Sex
        '
        Me.Sex.DataPropertyName = "Sex"
        resources.ApplyResources(Me.Sex, "Sex")
        Me.Sex.Name = "Sex"
        Me.Sex.ReadOnly = True
        '
        'PRSInfo
        '
        Me.PRSInfo.DataPropertyName = "PRSInfo"
        resources.ApplyResources(Me.PRSInfo, "PRSInfo")
        Me.PRSInfo.Name = "PRSInfo"
        Me.PRSInfo.ReadOnly = True
        '
        'TriggerEvent
        '
        Me.TriggerEvent.DataPropertyName = "TriggerEvent"
        resources.ApplyResources(Me.TriggerEvent, "TriggerEvent")
        Me.TriggerEvent.Name = "TriggerEvent"
        Me.TriggerEvent.ReadOnly = True
        '
        'EventTime
        '
        Me.EventTime.DataPropertyName = "EventTime"
        resources.ApplyResources(Me.EventTime, "EventTime")
        Me.EventTime.Name = "EventTime"
        Me.EventTime.ReadOnly = True
        '
        'AutoStop
        '
        Me.AutoStop.DataPropertyName = "AutoStop"
        resources.ApplyResources(Me.AutoStop, "AutoStop")
        Me.AutoStop.Name = "AutoStop"
        Me.AutoStop.ReadOnly = True
        '
        'XML
        '
        Me.XML.DataPropertyName = "XML"
        resources.ApplyResources(Me.XML, "XML")
        Me.XML.Name = "XML"
        Me.XML.ReadOnly = True
        '
        'Genre2
        '
        Me.Genre2.DataPropertyName = "Genre2"
        Me.Genre2.FillWeight = 20.0!
        resources.ApplyResources(Me.Genre2, "Genre2")
        Me.Genre2.Name = "Genre2"
        Me.Genre2.ReadOnly = True
        '
        'Genre3
        '
        Me.Genre3.DataPropertyName = "Genre3"
        Me.Genre3.FillWeight = 20.0!
        resources.ApplyResources(Me.Genre3, "Genre3")
        Me.Genre3.Name = "Genre3"
        Me.Genre3.ReadOnly = True
        '
        'Year
        '
        Me.Year.DataPropertyName = "Year"
        Me.Year.FillWeight = 8.0!
        resources.ApplyResources(Me.Year, "Year")
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        '
        'Album
        '
        Me.Album.DataPropertyName = "Album"
        Me.Album.FillWeight = 31.49882!
        resources.ApplyResources(Me.Album, "Album")
        Me.Album.Name = "Album"
        Me.Album.ReadOnly = True
        '
        'DisplayTime
        '
        Me.DisplayTime.DataPropertyName = "DisplayTime"
        Me.DisplayTime.FillWeight = 15.0!
        resources.ApplyResources(Me.DisplayTime, "DisplayTime")
        Me.DisplayTime.Name = "DisplayTime"
        Me.DisplayTime.ReadOnly = True
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        resources.ApplyResources(Me.Notes, "Notes")
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        '
        'GenreOrder
        '
        Me.GenreOrder.DataPropertyName = "GenreOrder"
        resources.ApplyResources(Me.GenreOrder, "GenreOrder")
        Me.GenreOrder.Name = "GenreOrder"
        Me.GenreOrder.ReadOnly = True
        '
        'CategoryOrder
        '
        Me.CategoryOrder.DataPropertyName = "CategoryOrder"
        resources.ApplyResources(Me.CategoryOrder, "CategoryOrder")
        Me.CategoryOrder.Name = "CategoryOrder"
        Me.CategoryOrder.ReadOnly = True
        '
        'LastScheduledNextTo
        '
        Me.LastScheduledNextTo.DataPropertyName = "LastScheduledNextTo"
        resources.ApplyResources(Me.LastScheduledNextTo, "LastScheduledNextTo")
        Me.LastScheduledNextTo.Name = "LastScheduledNextTo"
        Me.LastScheduledNextTo.ReadOnly = True
        '
        'DateAdded
        '
        Me.DateAdded.DataPropertyName = "DateAdded"
        resources.ApplyResources(Me.DateAdded, "DateAdded")
        Me.DateAdded.Name = "DateAdded"
        Me.DateAdded.ReadOnly = True
        '
        'DateLastModified
        '
        Me.DateLastModified.DataPropertyName = "DateLastModified"
        resources.ApplyResources(Me.DateLastModified, "DateLastModified")
        Me.DateLastModified.Name = "DateLastModified"
        Me.DateLastModified.ReadOnly = True
        '
        'DateLastPlayed
        '
        Me.DateLastPlayed.DataPropertyName = "DateLastPlayed"
        resources.ApplyResources(Me.DateLastPlayed, "DateLastPlayed")
        Me.DateLastPlayed.Name = "DateLastPlayed"
        Me.DateLastPlayed.ReadOnly = True
        '
        'DateTimeValidFrom
        '
        Me.DateTimeValidFrom.DataPropertyName = "DateValidFrom"
        resources.ApplyResources(Me.DateTimeValidFrom, "DateTimeValidFrom")
        Me.DateTimeValidFrom.Name = "DateTimeValidFrom"
        Me.DateTimeValidFrom.ReadOnly = True
        '
        'DateTimeValidTo
        '
        Me.DateTimeValidTo.DataPropertyName = "DateValidTo"
        resources.ApplyResources(Me.DateTimeValidTo, "DateTimeValidTo")
        Me.DateTimeValidTo.Name = "DateTimeValidTo"
        Me.DateTimeValidTo.ReadOnly = True
        '
        'Dayparting
        '
        Me.Dayparting.DataPropertyName = "Dayparting"
        resources.ApplyResources(Me.Dayparting, "Dayparting")
        Me.Dayparting.Name = "Dayparting"
        Me.Dayparting.ReadOnly = True
        '
        'DateLastScheduled
        '
        Me.DateLastScheduled.DataPropertyName = "DateLastScheduled"
        resources.ApplyResources(Me.DateLastScheduled, "DateLastScheduled")
        Me.DateLastScheduled.Name = "DateLastScheduled"
        Me.DateLastScheduled.ReadOnly = True
        '
        'DisabledInAuto
        '
        Me.DisabledInAuto.DataPropertyName = "DisabledInAuto"
        resources.ApplyResources(Me.DisabledInAuto, "DisabledInAuto")
        Me.DisabledInAuto.Name = "DisabledInAuto"
        Me.DisabledInAuto.ReadOnly = True
        '
        'Misc
        '
        Me.Misc.DataPropertyName = "Misc"
        resources.ApplyResources(Me.Misc, "Misc")
        Me.Misc.Name = "Misc"
        Me.Misc.ReadOnly = True
        '
        'Updated
        '
        resources.ApplyResources(Me.Updated, "Updated")
        Me.Updated.Name = "Updated"
        Me.Updated.ReadOnly = True
        '
        'EndType
        '
        Me.EndType.DataPropertyName = "EndType"
        resources.ApplyResources(Me.EndType, "EndType")
        Me.EndType.Name = "EndType"
        Me.EndType.ReadOnly = True
        '
        'Tempo
        '
        Me.Tempo.DataPropertyName = "Tempo"
        resources.ApplyResources(Me.Tempo, "Tempo")
        Me.Tempo.Name = "Tempo"
        Me.Tempo.ReadOnly = True
        '
        'Mood
        '
        Me.Mood.DataPropertyName = "Mood"
        resources.ApplyResources(Me.Mood, "Mood")
        Me.Mood.Name = "Mood"
        Me.Mood.ReadOnly = True
        '
        'Theme
        '
        Me.Theme.DataPropertyName = "Theme"
        resources.ApplyResources(Me.Theme, "Theme")
        Me.Theme.Name = "Theme"
        Me.Theme.ReadOnly = True
        '
        'ChartPosition
        '
        Me.ChartPosition.DataPropertyName = "ChartPosition"
        resources.ApplyResources(Me.ChartPosition, "ChartPosition")
        Me.ChartPosition.Name = "ChartPosition"
        Me.ChartPosition.ReadOnly = True
        '
        'MusicBrainzID
        '
        Me.MusicBrainzID.DataPropertyName = "MusicBrainzID"
        resources.ApplyResources(Me.MusicBrainzID, "MusicBrainzID")
        Me.MusicBrainzID.Name = "MusicBrainzID"
        Me.MusicBrainzID.ReadOnly = True
        '
        'IntroSweeper
        '
        Me.IntroSweeper.DataPropertyName = "IntroSweeper"
        resources.ApplyResources(Me.IntroSweeper, "IntroSweeper")
        Me.IntroSweeper.Name = "IntroSweeper"
        Me.IntroSweeper.ReadOnly = True
        '
        'ISRC
        '
        Me.ISRC.DataPropertyName = "ISRC"
        resources.ApplyResources(Me.ISRC, "ISRC")
        Me.ISRC.Name = "ISRC"
        Me.ISRC.ReadOnly = True
        '
        'ReplayGain
        '
        Me.ReplayGain.DataPropertyName = "ReplayGain"
        resources.ApplyResources(Me.ReplayGain, "ReplayGain")
        Me.ReplayGain.Name = "ReplayGain"
        Me.ReplayGain.ReadOnly = True
        '
        'EndTime
        '
        Me.EndTime.DataPropertyName = "EndTime"
        resources.ApplyResources(Me.EndTime, "EndTime")
        Me.EndTime.Name = "EndTime"
        Me.EndTime.ReadOnly = True
        '
        'TotalPlays
        '
        Me.TotalPlays.DataPropertyName = "TotalPlays"
        resources.ApplyResources(Me.TotalPlays, "TotalPlays")
        Me.TotalPlays.Name = "TotalPlays"
        Me.TotalPlays.ReadOnly = True
        '
        'SocialMessage
        '
        Me.SocialMessage.DataPropertyName = "SocialMessage"
        resources.ApplyResources(Me.SocialMessage, "SocialMessage")
        Me.SocialMessage.Name = "SocialMessage"
        Me.SocialMessage.ReadOnly = True
        '
        'URL
        '
        Me.URL.DataPropertyName = "URL"
        resources.ApplyResources(Me.URL, "URL")
        Me.URL.Name = "URL"
        Me.URL.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'AudioBindingSource
        '
        Me.AudioBindingSource.DataMember = "Audio"
        Me.AudioBindingSource.DataSource = Me.PlayoutDataSet
        '
        'PlayoutDataSet
        '
        Me.PlayoutDataSet.DataSetName = "playoutDataSet"
        Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboFilterBy
        '
        Me.ComboFilterBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFilterBy.FormattingEnabled = True
        resources.ApplyResources(Me.ComboFilterBy, "ComboFilterBy")
        Me.ComboFilterBy.Name = "ComboFilterBy"
        '
        'ComboFilterByGenre
        '
        Me.ComboFilterByGenre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFilterByGenre.FormattingEnabled = True
        resources.ApplyResources(Me.ComboFilterByGenre, "ComboFilterByGenre")
        Me.ComboFilterByGenre.Name = "ComboFilterByGenre"
        '
        'But_Delete
        '
        Me.But_Delete.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.But_Delete, "But_Delete")
        Me.But_Delete.Name = "But_Delete"
        Me.But_Delete.UseVisualStyleBackColor = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'SpecialFilterCombo
        '
        Me.SpecialFilterCombo.FormattingEnabled = True
        Me.SpecialFilterCombo.Items.AddRange(New Object() {resources.GetString("SpecialFilterCombo.Items"), resources.GetString("SpecialFilterCombo.Items1"), resources.GetString("SpecialFilterCombo.Items2"), resources.GetString("SpecialFilterCombo.Items3"), resources.GetString("SpecialFilterCombo.Items4"), resources.GetString("SpecialFilterCombo.Items5"), resources.GetString("SpecialFilterCombo.Items6"), resources.GetString("SpecialFilterCombo.Items7"), resources.GetString("SpecialFilterCombo.Items8"), resources.GetString("SpecialFilterCombo.Items9"), resources.GetString("SpecialFilterCombo.Items10")})
        resources.ApplyResources(Me.SpecialFilterCombo, "SpecialFilterCombo")
        Me.SpecialFilterCombo.Name = "SpecialFilterCombo"
        '
        'FilterTextBox
        '
        resources.ApplyResources(Me.FilterTextBox, "FilterTextBox")
        Me.FilterTextBox.Name = "FilterTextBox"
        '
        'But_DetectCrossfade
        '
        Me.But_DetectCrossfade.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.But_DetectCrossfade, "But_DetectCrossfade")
        Me.But_DetectCrossfade.Name = "But_DetectCrossfade"
        Me.But_DetectCrossfade.UseVisualStyleBackColor = False
        '
        'Button_BulkChange
        '
        Me.Button_BulkChange.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Button_BulkChange, "Button_BulkChange")
        Me.Button_BulkChange.Name = "Button_BulkChange"
        Me.Button_BulkChange.UseVisualStyleBackColor = False
        '
        'TimerEndIndicator
        '
        Me.TimerEndIndicator.Interval = 250
        '
        'Button_Refresh
        '
        Me.Button_Refresh.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Button_Refresh, "Button_Refresh")
        Me.Button_Refresh.Name = "Button_Refresh"
        Me.Button_Refresh.UseVisualStyleBackColor = False
        '
        'Timer_Search
        '
        Me.Timer_Search.Interval = 250
        '
        'GenresTableAdapter
        '
        Me.GenresTableAdapter.ClearBeforeFill = True
        '
        'CatagoriesTableAdapter
        '
        Me.CatagoriesTableAdapter.ClearBeforeFill = True
        '
        'AudioTableAdapter
        '
        Me.AudioTableAdapter.ClearBeforeFill = True
        '
        'Button_ExportList
        '
        Me.Button_ExportList.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Button_ExportList, "Button_ExportList")
        Me.Button_ExportList.Name = "Button_ExportList"
        Me.Button_ExportList.UseVisualStyleBackColor = False
        '
        'DisplayTimeTxt
        '
        resources.ApplyResources(Me.DisplayTimeTxt, "DisplayTimeTxt")
        Me.DisplayTimeTxt.Name = "DisplayTimeTxt"
        Me.DisplayTimeTxt.ReadOnly = True
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Name = "Label29"
        '
        'AudioManager
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_ExportList)
        Me.Controls.Add(Me.Button_Refresh)
        Me.Controls.Add(Me.Button_BulkChange)
        Me.Controls.Add(Me.But_DetectCrossfade)
        Me.Controls.Add(Me.FilterTextBox)
        Me.Controls.Add(Me.SpecialFilterCombo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.But_Delete)
        Me.Controls.Add(Me.ComboFilterByGenre)
        Me.Controls.Add(Me.ComboFilterBy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Name = "AudioManager"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ReplayGainNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartPosNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AudioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatagoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
