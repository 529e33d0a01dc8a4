<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.But_ShowFolder = New System.Windows.Forms.Button()
        Me.TextBox_MovePath = New System.Windows.Forms.TextBox()
        Me.But_SaveMove = New System.Windows.Forms.Button()
        Me.MetaData1 = New CyvazoMetadata.MetaData()
        Me.DayPsrtControl1 = New DaypartVisual.DayPsrtControl()
        Me.Player = New AudioPlayer2010.Player2010()
        Me.ButPlayEnd = New System.Windows.Forms.Button()
        Me.NextTimeLbl2 = New System.Windows.Forms.Label()
        Me.IntroTimeLbl2 = New System.Windows.Forms.Label()
        Me.StartTimeLbl2 = New System.Windows.Forms.Label()
        Me.StartTimeLbl = New System.Windows.Forms.Label()
        Me.SetStartBut = New System.Windows.Forms.Button()
        Me.NextMarkLbl = New System.Windows.Forms.Label()
        Me.IntroTimeLbl = New System.Windows.Forms.Label()
        Me.NextMarkBut = New System.Windows.Forms.Button()
        Me.SetIntroBut = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.But_Save = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateValidTo = New System.Windows.Forms.DateTimePicker()
        Me.DateValidFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Notestxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AlbumTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SexCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.YearCombo = New System.Windows.Forms.ComboBox()
        Me.GenreCombo3 = New System.Windows.Forms.ComboBox()
        Me.GenreCombo2 = New System.Windows.Forms.ComboBox()
        Me.GenreLbl = New System.Windows.Forms.Label()
        Me.GenreCombo = New System.Windows.Forms.ComboBox()
        Me.AudioTitleLbl = New System.Windows.Forms.Label()
        Me.AudioArtistLbl = New System.Windows.Forms.Label()
        Me.AudioPathLbl = New System.Windows.Forms.Label()
        Me.AudioTitleTxt = New System.Windows.Forms.TextBox()
        Me.AudioArtistTxt = New System.Windows.Forms.TextBox()
        Me.AudioPathTxt = New System.Windows.Forms.TextBox()
        Me.AudioGrid = New System.Windows.Forms.DataGridView()
        Me.Filename = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShortFilename = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Artist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Album = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValidFrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValidTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioEnd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntroMarker = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextMarker = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dayparting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScanDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AudioGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.But_ShowFolder)
        Me.GroupBox1.Controls.Add(Me.TextBox_MovePath)
        Me.GroupBox1.Controls.Add(Me.But_SaveMove)
        Me.GroupBox1.Controls.Add(Me.MetaData1)
        Me.GroupBox1.Controls.Add(Me.DayPsrtControl1)
        Me.GroupBox1.Controls.Add(Me.Player)
        Me.GroupBox1.Controls.Add(Me.ButPlayEnd)
        Me.GroupBox1.Controls.Add(Me.NextTimeLbl2)
        Me.GroupBox1.Controls.Add(Me.IntroTimeLbl2)
        Me.GroupBox1.Controls.Add(Me.StartTimeLbl2)
        Me.GroupBox1.Controls.Add(Me.StartTimeLbl)
        Me.GroupBox1.Controls.Add(Me.SetStartBut)
        Me.GroupBox1.Controls.Add(Me.NextMarkLbl)
        Me.GroupBox1.Controls.Add(Me.IntroTimeLbl)
        Me.GroupBox1.Controls.Add(Me.NextMarkBut)
        Me.GroupBox1.Controls.Add(Me.SetIntroBut)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.But_Save)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DateValidTo)
        Me.GroupBox1.Controls.Add(Me.DateValidFrom)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Notestxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.AlbumTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SexCombo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.YearCombo)
        Me.GroupBox1.Controls.Add(Me.GenreCombo3)
        Me.GroupBox1.Controls.Add(Me.GenreCombo2)
        Me.GroupBox1.Controls.Add(Me.GenreLbl)
        Me.GroupBox1.Controls.Add(Me.GenreCombo)
        Me.GroupBox1.Controls.Add(Me.AudioTitleLbl)
        Me.GroupBox1.Controls.Add(Me.AudioArtistLbl)
        Me.GroupBox1.Controls.Add(Me.AudioPathLbl)
        Me.GroupBox1.Controls.Add(Me.AudioTitleTxt)
        Me.GroupBox1.Controls.Add(Me.AudioArtistTxt)
        Me.GroupBox1.Controls.Add(Me.AudioPathTxt)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 317)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(942, 373)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Audio Details"
        '
        'But_ShowFolder
        '
        Me.But_ShowFolder.Location = New System.Drawing.Point(577, 18)
        Me.But_ShowFolder.Name = "But_ShowFolder"
        Me.But_ShowFolder.Size = New System.Drawing.Size(19, 23)
        Me.But_ShowFolder.TabIndex = 145
        Me.But_ShowFolder.Text = "."
        Me.But_ShowFolder.UseVisualStyleBackColor = True
        '
        'TextBox_MovePath
        '
        Me.TextBox_MovePath.Location = New System.Drawing.Point(354, 20)
        Me.TextBox_MovePath.Name = "TextBox_MovePath"
        Me.TextBox_MovePath.ReadOnly = True
        Me.TextBox_MovePath.Size = New System.Drawing.Size(216, 20)
        Me.TextBox_MovePath.TabIndex = 144
        '
        'But_SaveMove
        '
        Me.But_SaveMove.BackColor = System.Drawing.Color.LightGray
        Me.But_SaveMove.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.But_SaveMove.Location = New System.Drawing.Point(196, 19)
        Me.But_SaveMove.Name = "But_SaveMove"
        Me.But_SaveMove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.But_SaveMove.Size = New System.Drawing.Size(151, 23)
        Me.But_SaveMove.TabIndex = 143
        Me.But_SaveMove.Text = "Save Changes and Move ?"
        Me.But_SaveMove.UseVisualStyleBackColor = False
        '
        'MetaData1
        '
        Me.MetaData1.Location = New System.Drawing.Point(659, 17)
        Me.MetaData1.Name = "MetaData1"
        Me.MetaData1.Size = New System.Drawing.Size(134, 27)
        Me.MetaData1.TabIndex = 142
        '
        'DayPsrtControl1
        '
        Me.DayPsrtControl1.Location = New System.Drawing.Point(358, 204)
        Me.DayPsrtControl1.Name = "DayPsrtControl1"
        Me.DayPsrtControl1.Size = New System.Drawing.Size(256, 158)
        Me.DayPsrtControl1.TabIndex = 141
        '
        'Player
        '
        Me.Player.BackColor = System.Drawing.Color.Transparent
        Me.Player.BackgroundImage = CType(resources.GetObject("Player.BackgroundImage"), System.Drawing.Image)
        Me.Player.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Player.EjectAtEnd = False
        Me.Player.FaderOpen = False
        Me.Player.Location = New System.Drawing.Point(638, 45)
        Me.Player.Name = "Player"
        Me.Player.NextStatus = False
        Me.Player.SequenceState = False
        Me.Player.Size = New System.Drawing.Size(256, 207)
        Me.Player.TabIndex = 140
        Me.Player.VisibleCue = True
        Me.Player.VisibleSeqDump = True
        Me.Player.VTDuckLev = 10
        '
        'ButPlayEnd
        '
        Me.ButPlayEnd.BackColor = System.Drawing.Color.Red
        Me.ButPlayEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButPlayEnd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButPlayEnd.Location = New System.Drawing.Point(816, 324)
        Me.ButPlayEnd.Name = "ButPlayEnd"
        Me.ButPlayEnd.Size = New System.Drawing.Size(78, 25)
        Me.ButPlayEnd.TabIndex = 139
        Me.ButPlayEnd.Text = "Play Last 15s"
        Me.ButPlayEnd.UseVisualStyleBackColor = False
        '
        'NextTimeLbl2
        '
        Me.NextTimeLbl2.BackColor = System.Drawing.Color.White
        Me.NextTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NextTimeLbl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NextTimeLbl2.Location = New System.Drawing.Point(827, 305)
        Me.NextTimeLbl2.Name = "NextTimeLbl2"
        Me.NextTimeLbl2.Size = New System.Drawing.Size(57, 16)
        Me.NextTimeLbl2.TabIndex = 138
        Me.NextTimeLbl2.Text = "0"
        Me.NextTimeLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IntroTimeLbl2
        '
        Me.IntroTimeLbl2.BackColor = System.Drawing.Color.White
        Me.IntroTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntroTimeLbl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IntroTimeLbl2.Location = New System.Drawing.Point(737, 305)
        Me.IntroTimeLbl2.Name = "IntroTimeLbl2"
        Me.IntroTimeLbl2.Size = New System.Drawing.Size(57, 16)
        Me.IntroTimeLbl2.TabIndex = 137
        Me.IntroTimeLbl2.Text = "0"
        Me.IntroTimeLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartTimeLbl2
        '
        Me.StartTimeLbl2.BackColor = System.Drawing.Color.White
        Me.StartTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartTimeLbl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StartTimeLbl2.Location = New System.Drawing.Point(646, 305)
        Me.StartTimeLbl2.Name = "StartTimeLbl2"
        Me.StartTimeLbl2.Size = New System.Drawing.Size(57, 16)
        Me.StartTimeLbl2.TabIndex = 136
        Me.StartTimeLbl2.Text = "0"
        Me.StartTimeLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartTimeLbl
        '
        Me.StartTimeLbl.BackColor = System.Drawing.Color.White
        Me.StartTimeLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartTimeLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StartTimeLbl.Location = New System.Drawing.Point(646, 340)
        Me.StartTimeLbl.Name = "StartTimeLbl"
        Me.StartTimeLbl.Size = New System.Drawing.Size(57, 16)
        Me.StartTimeLbl.TabIndex = 135
        Me.StartTimeLbl.Text = "0"
        Me.StartTimeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartTimeLbl.Visible = False
        '
        'SetStartBut
        '
        Me.SetStartBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SetStartBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.SetStartBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SetStartBut.Location = New System.Drawing.Point(637, 261)
        Me.SetStartBut.Name = "SetStartBut"
        Me.SetStartBut.Size = New System.Drawing.Size(75, 43)
        Me.SetStartBut.TabIndex = 134
        Me.SetStartBut.Text = "Set Start Point"
        Me.SetStartBut.UseVisualStyleBackColor = False
        '
        'NextMarkLbl
        '
        Me.NextMarkLbl.BackColor = System.Drawing.Color.White
        Me.NextMarkLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NextMarkLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NextMarkLbl.Location = New System.Drawing.Point(827, 340)
        Me.NextMarkLbl.Name = "NextMarkLbl"
        Me.NextMarkLbl.Size = New System.Drawing.Size(57, 16)
        Me.NextMarkLbl.TabIndex = 133
        Me.NextMarkLbl.Text = "0"
        Me.NextMarkLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextMarkLbl.Visible = False
        '
        'IntroTimeLbl
        '
        Me.IntroTimeLbl.BackColor = System.Drawing.Color.White
        Me.IntroTimeLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntroTimeLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IntroTimeLbl.Location = New System.Drawing.Point(737, 340)
        Me.IntroTimeLbl.Name = "IntroTimeLbl"
        Me.IntroTimeLbl.Size = New System.Drawing.Size(57, 16)
        Me.IntroTimeLbl.TabIndex = 132
        Me.IntroTimeLbl.Text = "0"
        Me.IntroTimeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IntroTimeLbl.Visible = False
        '
        'NextMarkBut
        '
        Me.NextMarkBut.BackColor = System.Drawing.Color.Red
        Me.NextMarkBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.NextMarkBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NextMarkBut.Location = New System.Drawing.Point(818, 261)
        Me.NextMarkBut.Name = "NextMarkBut"
        Me.NextMarkBut.Size = New System.Drawing.Size(75, 43)
        Me.NextMarkBut.TabIndex = 131
        Me.NextMarkBut.Text = "Set Next Marker"
        Me.NextMarkBut.UseVisualStyleBackColor = False
        '
        'SetIntroBut
        '
        Me.SetIntroBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SetIntroBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.SetIntroBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SetIntroBut.Location = New System.Drawing.Point(728, 261)
        Me.SetIntroBut.Name = "SetIntroBut"
        Me.SetIntroBut.Size = New System.Drawing.Size(75, 43)
        Me.SetIntroBut.TabIndex = 130
        Me.SetIntroBut.Text = "Set Intro"
        Me.SetIntroBut.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(366, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 13)
        Me.Label12.TabIndex = 129
        Me.Label12.Text = "Dayparted Hours : "
        '
        'But_Save
        '
        Me.But_Save.BackColor = System.Drawing.Color.LightGray
        Me.But_Save.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.But_Save.Location = New System.Drawing.Point(75, 19)
        Me.But_Save.Name = "But_Save"
        Me.But_Save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.But_Save.Size = New System.Drawing.Size(100, 23)
        Me.But_Save.TabIndex = 94
        Me.But_Save.Text = "Save Changes ?"
        Me.But_Save.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(411, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "Valid To :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(411, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 119
        Me.Label1.Text = "Valid From :"
        '
        'DateValidTo
        '
        Me.DateValidTo.CustomFormat = "HH:mm         dd MMMM yyyy"
        Me.DateValidTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateValidTo.Location = New System.Drawing.Point(414, 154)
        Me.DateValidTo.Name = "DateValidTo"
        Me.DateValidTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateValidTo.Size = New System.Drawing.Size(200, 20)
        Me.DateValidTo.TabIndex = 118
        '
        'DateValidFrom
        '
        Me.DateValidFrom.CustomFormat = "HH:mm         dd MMMM yyyy"
        Me.DateValidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateValidFrom.Location = New System.Drawing.Point(414, 113)
        Me.DateValidFrom.Name = "DateValidFrom"
        Me.DateValidFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateValidFrom.Size = New System.Drawing.Size(200, 20)
        Me.DateValidFrom.TabIndex = 117
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(29, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Notes :"
        '
        'Notestxt
        '
        Me.Notestxt.Location = New System.Drawing.Point(75, 210)
        Me.Notestxt.Multiline = True
        Me.Notestxt.Name = "Notestxt"
        Me.Notestxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Notestxt.Size = New System.Drawing.Size(256, 111)
        Me.Notestxt.TabIndex = 115
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(28, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Album :"
        '
        'AlbumTxt
        '
        Me.AlbumTxt.Location = New System.Drawing.Point(75, 184)
        Me.AlbumTxt.Name = "AlbumTxt"
        Me.AlbumTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlbumTxt.Size = New System.Drawing.Size(256, 20)
        Me.AlbumTxt.TabIndex = 113
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(279, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Sex :"
        '
        'SexCombo
        '
        Me.SexCombo.DisplayMember = "Genre"
        Me.SexCombo.FormattingEnabled = True
        Me.SexCombo.Items.AddRange(New Object() {"None Entered", "Male", "Female", "Duet", "Group"})
        Me.SexCombo.Location = New System.Drawing.Point(311, 130)
        Me.SexCombo.Name = "SexCombo"
        Me.SexCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SexCombo.Size = New System.Drawing.Size(71, 21)
        Me.SexCombo.TabIndex = 111
        Me.SexCombo.ValueMember = "Genre"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(183, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Year :"
        '
        'YearCombo
        '
        Me.YearCombo.DisplayMember = "Genre"
        Me.YearCombo.FormattingEnabled = True
        Me.YearCombo.Location = New System.Drawing.Point(219, 130)
        Me.YearCombo.Name = "YearCombo"
        Me.YearCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YearCombo.Size = New System.Drawing.Size(57, 21)
        Me.YearCombo.TabIndex = 109
        Me.YearCombo.ValueMember = "Genre"
        '
        'GenreCombo3
        '
        Me.GenreCombo3.DisplayMember = "Genre"
        Me.GenreCombo3.FormattingEnabled = True
        Me.GenreCombo3.Location = New System.Drawing.Point(287, 157)
        Me.GenreCombo3.Name = "GenreCombo3"
        Me.GenreCombo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GenreCombo3.Size = New System.Drawing.Size(100, 21)
        Me.GenreCombo3.TabIndex = 108
        Me.GenreCombo3.ValueMember = "Genre"
        '
        'GenreCombo2
        '
        Me.GenreCombo2.DisplayMember = "Genre"
        Me.GenreCombo2.FormattingEnabled = True
        Me.GenreCombo2.Location = New System.Drawing.Point(181, 157)
        Me.GenreCombo2.Name = "GenreCombo2"
        Me.GenreCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GenreCombo2.Size = New System.Drawing.Size(100, 21)
        Me.GenreCombo2.TabIndex = 107
        Me.GenreCombo2.ValueMember = "Genre"
        '
        'GenreLbl
        '
        Me.GenreLbl.AutoSize = True
        Me.GenreLbl.BackColor = System.Drawing.Color.Transparent
        Me.GenreLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GenreLbl.Location = New System.Drawing.Point(29, 160)
        Me.GenreLbl.Name = "GenreLbl"
        Me.GenreLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GenreLbl.Size = New System.Drawing.Size(42, 13)
        Me.GenreLbl.TabIndex = 104
        Me.GenreLbl.Text = "Genre :"
        '
        'GenreCombo
        '
        Me.GenreCombo.DisplayMember = "Genre"
        Me.GenreCombo.FormattingEnabled = True
        Me.GenreCombo.Location = New System.Drawing.Point(75, 157)
        Me.GenreCombo.Name = "GenreCombo"
        Me.GenreCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GenreCombo.Size = New System.Drawing.Size(100, 21)
        Me.GenreCombo.TabIndex = 103
        Me.GenreCombo.ValueMember = "Genre"
        '
        'AudioTitleLbl
        '
        Me.AudioTitleLbl.AutoSize = True
        Me.AudioTitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.AudioTitleLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AudioTitleLbl.Location = New System.Drawing.Point(40, 106)
        Me.AudioTitleLbl.Name = "AudioTitleLbl"
        Me.AudioTitleLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioTitleLbl.Size = New System.Drawing.Size(33, 13)
        Me.AudioTitleLbl.TabIndex = 100
        Me.AudioTitleLbl.Text = "Title :"
        '
        'AudioArtistLbl
        '
        Me.AudioArtistLbl.AutoSize = True
        Me.AudioArtistLbl.BackColor = System.Drawing.Color.Transparent
        Me.AudioArtistLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AudioArtistLbl.Location = New System.Drawing.Point(37, 77)
        Me.AudioArtistLbl.Name = "AudioArtistLbl"
        Me.AudioArtistLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioArtistLbl.Size = New System.Drawing.Size(36, 13)
        Me.AudioArtistLbl.TabIndex = 99
        Me.AudioArtistLbl.Text = "Artist :"
        '
        'AudioPathLbl
        '
        Me.AudioPathLbl.AutoSize = True
        Me.AudioPathLbl.BackColor = System.Drawing.Color.Transparent
        Me.AudioPathLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AudioPathLbl.Location = New System.Drawing.Point(7, 52)
        Me.AudioPathLbl.Name = "AudioPathLbl"
        Me.AudioPathLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioPathLbl.Size = New System.Drawing.Size(65, 13)
        Me.AudioPathLbl.TabIndex = 98
        Me.AudioPathLbl.Text = "Audio Path :"
        '
        'AudioTitleTxt
        '
        Me.AudioTitleTxt.Location = New System.Drawing.Point(75, 103)
        Me.AudioTitleTxt.Name = "AudioTitleTxt"
        Me.AudioTitleTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioTitleTxt.Size = New System.Drawing.Size(256, 20)
        Me.AudioTitleTxt.TabIndex = 97
        '
        'AudioArtistTxt
        '
        Me.AudioArtistTxt.Location = New System.Drawing.Point(75, 74)
        Me.AudioArtistTxt.Name = "AudioArtistTxt"
        Me.AudioArtistTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioArtistTxt.Size = New System.Drawing.Size(256, 20)
        Me.AudioArtistTxt.TabIndex = 96
        '
        'AudioPathTxt
        '
        Me.AudioPathTxt.Location = New System.Drawing.Point(75, 48)
        Me.AudioPathTxt.Name = "AudioPathTxt"
        Me.AudioPathTxt.ReadOnly = True
        Me.AudioPathTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioPathTxt.Size = New System.Drawing.Size(521, 20)
        Me.AudioPathTxt.TabIndex = 95
        '
        'AudioGrid
        '
        Me.AudioGrid.AllowUserToAddRows = False
        Me.AudioGrid.AllowUserToDeleteRows = False
        Me.AudioGrid.AllowUserToResizeRows = False
        Me.AudioGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AudioGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Filename, Me.ShortFilename, Me.Artist, Me.Title, Me.Album, Me.Genre1, Me.Genre2, Me.Genre3, Me.ValidFrom, Me.ValidTo, Me.AudioStart, Me.AudioEnd, Me.IntroMarker, Me.NextMarker, Me.Year, Me.Notes, Me.Dayparting, Me.Sex})
        Me.AudioGrid.Location = New System.Drawing.Point(12, 30)
        Me.AudioGrid.MultiSelect = False
        Me.AudioGrid.Name = "AudioGrid"
        Me.AudioGrid.ReadOnly = True
        Me.AudioGrid.RowHeadersVisible = False
        Me.AudioGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AudioGrid.Size = New System.Drawing.Size(949, 271)
        Me.AudioGrid.TabIndex = 1
        '
        'Filename
        '
        Me.Filename.HeaderText = "FilenameFull"
        Me.Filename.Name = "Filename"
        Me.Filename.ReadOnly = True
        Me.Filename.Visible = False
        '
        'ShortFilename
        '
        Me.ShortFilename.FillWeight = 125.0!
        Me.ShortFilename.HeaderText = "Filename"
        Me.ShortFilename.Name = "ShortFilename"
        Me.ShortFilename.ReadOnly = True
        Me.ShortFilename.Width = 130
        '
        'Artist
        '
        Me.Artist.FillWeight = 150.0!
        Me.Artist.HeaderText = "Artist"
        Me.Artist.Name = "Artist"
        Me.Artist.ReadOnly = True
        Me.Artist.Width = 150
        '
        'Title
        '
        Me.Title.FillWeight = 150.0!
        Me.Title.HeaderText = "Title"
        Me.Title.Name = "Title"
        Me.Title.ReadOnly = True
        Me.Title.Width = 150
        '
        'Album
        '
        Me.Album.HeaderText = "Album"
        Me.Album.Name = "Album"
        Me.Album.ReadOnly = True
        Me.Album.Width = 150
        '
        'Genre1
        '
        Me.Genre1.HeaderText = "Genre 1"
        Me.Genre1.Name = "Genre1"
        Me.Genre1.ReadOnly = True
        '
        'Genre2
        '
        Me.Genre2.HeaderText = "Genre 2"
        Me.Genre2.Name = "Genre2"
        Me.Genre2.ReadOnly = True
        '
        'Genre3
        '
        Me.Genre3.HeaderText = "Genre 3"
        Me.Genre3.Name = "Genre3"
        Me.Genre3.ReadOnly = True
        '
        'ValidFrom
        '
        Me.ValidFrom.HeaderText = "Valid From"
        Me.ValidFrom.Name = "ValidFrom"
        Me.ValidFrom.ReadOnly = True
        Me.ValidFrom.Width = 120
        '
        'ValidTo
        '
        Me.ValidTo.HeaderText = "Valid To"
        Me.ValidTo.Name = "ValidTo"
        Me.ValidTo.ReadOnly = True
        Me.ValidTo.Width = 120
        '
        'AudioStart
        '
        Me.AudioStart.HeaderText = "Audio Start"
        Me.AudioStart.Name = "AudioStart"
        Me.AudioStart.ReadOnly = True
        '
        'AudioEnd
        '
        Me.AudioEnd.HeaderText = "Audio End"
        Me.AudioEnd.Name = "AudioEnd"
        Me.AudioEnd.ReadOnly = True
        '
        'IntroMarker
        '
        Me.IntroMarker.HeaderText = "Intro Marker"
        Me.IntroMarker.Name = "IntroMarker"
        Me.IntroMarker.ReadOnly = True
        '
        'NextMarker
        '
        Me.NextMarker.HeaderText = "Next Marker"
        Me.NextMarker.Name = "NextMarker"
        Me.NextMarker.ReadOnly = True
        '
        'Year
        '
        Me.Year.HeaderText = "Year"
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        '
        'Notes
        '
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        '
        'Dayparting
        '
        Me.Dayparting.HeaderText = "Dayparting"
        Me.Dayparting.Name = "Dayparting"
        Me.Dayparting.ReadOnly = True
        '
        'Sex
        '
        Me.Sex.HeaderText = "Sex"
        Me.Sex.Name = "Sex"
        Me.Sex.ReadOnly = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(973, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScanDirectoryToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'ScanDirectoryToolStripMenuItem
        '
        Me.ScanDirectoryToolStripMenuItem.Name = "ScanDirectoryToolStripMenuItem"
        Me.ScanDirectoryToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ScanDirectoryToolStripMenuItem.Text = "Scan Directory"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(973, 702)
        Me.Controls.Add(Me.AudioGrid)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "DorraLix"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AudioGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButPlayEnd As System.Windows.Forms.Button
    Friend WithEvents NextTimeLbl2 As System.Windows.Forms.Label
    Friend WithEvents IntroTimeLbl2 As System.Windows.Forms.Label
    Friend WithEvents StartTimeLbl2 As System.Windows.Forms.Label
    Friend WithEvents StartTimeLbl As System.Windows.Forms.Label
    Friend WithEvents SetStartBut As System.Windows.Forms.Button
    Friend WithEvents NextMarkLbl As System.Windows.Forms.Label
    Friend WithEvents IntroTimeLbl As System.Windows.Forms.Label
    Friend WithEvents NextMarkBut As System.Windows.Forms.Button
    Friend WithEvents SetIntroBut As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents But_Save As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateValidTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateValidFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Notestxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AlbumTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SexCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents YearCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GenreCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents GenreCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents GenreLbl As System.Windows.Forms.Label
    Friend WithEvents GenreCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AudioTitleLbl As System.Windows.Forms.Label
    Friend WithEvents AudioArtistLbl As System.Windows.Forms.Label
    Friend WithEvents AudioPathLbl As System.Windows.Forms.Label
    Friend WithEvents AudioTitleTxt As System.Windows.Forms.TextBox
    Friend WithEvents AudioArtistTxt As System.Windows.Forms.TextBox
    Friend WithEvents AudioPathTxt As System.Windows.Forms.TextBox
    Friend WithEvents DayPsrtControl1 As DaypartVisual.DayPsrtControl
    Friend WithEvents Player As AudioPlayer2010.Player2010
    Friend WithEvents AudioGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScanDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Filename As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShortFilename As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Artist As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Album As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidFrom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidTo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AudioStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AudioEnd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntroMarker As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextMarker As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dayparting As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MetaData1 As CyvazoMetadata.MetaData
    Friend WithEvents But_ShowFolder As System.Windows.Forms.Button
    Friend WithEvents TextBox_MovePath As System.Windows.Forms.TextBox
    Friend WithEvents But_SaveMove As System.Windows.Forms.Button

End Class
