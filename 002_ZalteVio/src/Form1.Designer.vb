Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim cBlendItems41 As CButtonLib.cBlendItems
        Dim cBlendItems42 As CButtonLib.cBlendItems
        Dim cBlendItems43 As CButtonLib.cBlendItems
        Dim cBlendItems44 As CButtonLib.cBlendItems
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DesignerRectTracker1 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker()
        Dim DesignerRectTracker2 As CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker3 As CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker4 As CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker5 As CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker6 As CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker7 As CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker8 As CButtonLib.DesignerRectTracker
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        cBlendItems41 = New CButtonLib.cBlendItems()
        DesignerRectTracker2 = New CButtonLib.DesignerRectTracker()
        DesignerRectTracker3 = New CButtonLib.DesignerRectTracker()
        cBlendItems42 = New CButtonLib.cBlendItems()
        DesignerRectTracker4 = New CButtonLib.DesignerRectTracker()
        DesignerRectTracker5 = New CButtonLib.DesignerRectTracker()
        cBlendItems43 = New CButtonLib.cBlendItems()
        DesignerRectTracker6 = New CButtonLib.DesignerRectTracker()
        DesignerRectTracker7 = New CButtonLib.DesignerRectTracker()
        cBlendItems44 = New CButtonLib.cBlendItems()
        DesignerRectTracker8 = New CButtonLib.DesignerRectTracker()
        Me.PlaylistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSetMain = New ZalteVio.PlayoutDataSet()
        Me.ReadOnlyPlaylistView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlaytimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioPathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtistDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DurationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextMarkerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayStartTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioIDPlaylist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimeLbl = New System.Windows.Forms.Label()
        Me.UDPPort = New Winsock_Orcas.Winsock()
        Me.UDPRX = New Winsock_Orcas.Winsock()
        Me.TCPClient = New Winsock_Orcas.Winsock()
        Me.DateLbl = New System.Windows.Forms.Label()
        Me.Txt_Registeredto = New System.Windows.Forms.Label()
        Me.Lab_ServerState = New System.Windows.Forms.Label()
        Me.AutomationActivePanel = New CButtonLib.CButton()
        Me.AutomationActiveFlasher = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDebounce = New System.Windows.Forms.Timer(Me.components)
        Me.TimerExtInput = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPortGPIBox = New System.IO.Ports.SerialPort(Me.components)
        Me.TrackEndingFlasher = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_SerialSend = New System.Windows.Forms.Timer(Me.components)
        Me.PlaylistTableAdapter = New ZalteVio.PlayoutDataSetTableAdapters.PlaylistTableAdapter()
        Me.PlaylistBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter1 = New ZalteVio.PlayoutDataSetTableAdapters.UsersTableAdapter()
        Me.CatagoriesTableAdapter1 = New ZalteVio.PlayoutDataSetTableAdapters.CatagoriesTableAdapter()
        Me.CollectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CollectionsTableAdapter = New ZalteVio.PlayoutDataSetTableAdapters.CollectionsTableAdapter()
        Me.But_ExtProg1 = New CButtonLib.CButton()
        Me.But_ExtProg2 = New CButtonLib.CButton()
        Me.GenresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet1 = New ZalteVio.PlayoutDataSet1()
        Me.GenresTableAdapter = New ZalteVio.PlayoutDataSet1TableAdapters.GenresTableAdapter()
        Me.But_OnAir = New CButtonLib.CButton()
        Me.UDPClock = New Winsock_Orcas.Winsock()
        Me.AudioTableAdapter = New ZalteVio.PlayoutDataSetTableAdapters.AudioTableAdapter()
        Me.Timer_Watchdog = New System.Windows.Forms.Timer(Me.components)
        Me.UDPGPITX = New Winsock_Orcas.Winsock()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Player1 = New AudioPlayer2010.Player2010()
        Me.Player4 = New AudioPlayer2010.Player2010()
        Me.Player3 = New AudioPlayer2010.Player2010()
        Me.Player2 = New AudioPlayer2010.Player2010()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.QuickRecord1 = New ZalteVio.QuickRecord()
        Me.PushButtonControl1 = New ZalteVio.PushButtonControl()
        Me.DirectFilePlayBox1 = New ZalteVio.DirectFilePlayBox()
        Me.PlaylistControl1 = New ZalteVio.PlaylistControl()
        Me.ButtonBox1 = New ZalteVio.ButtonBox()
        Me.FileListControl1 = New ZalteVio.FileListControl()
        Me.HistoryWindow = New ZalteVio.HistoryWindow()
        CType(Me.PlaylistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSetMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadOnlyPlaylistView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlaylistBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PlaylistBindingSource
        '
        Me.PlaylistBindingSource.DataMember = "Playlist"
        Me.PlaylistBindingSource.DataSource = Me.PlayoutDataSetBindingSource
        '
        'PlayoutDataSetBindingSource
        '
        Me.PlayoutDataSetBindingSource.DataSource = Me.PlayoutDataSetMain
        Me.PlayoutDataSetBindingSource.Position = 0
        '
        'PlayoutDataSetMain
        '
        Me.PlayoutDataSetMain.DataSetName = "PlayoutDataSetMain"
        Me.PlayoutDataSetMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReadOnlyPlaylistView
        '
        Me.ReadOnlyPlaylistView.AllowUserToAddRows = False
        Me.ReadOnlyPlaylistView.AllowUserToDeleteRows = False
        Me.ReadOnlyPlaylistView.AllowUserToOrderColumns = True
        Me.ReadOnlyPlaylistView.AllowUserToResizeColumns = False
        Me.ReadOnlyPlaylistView.AllowUserToResizeRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.PaleGreen
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Green
        Me.ReadOnlyPlaylistView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.ReadOnlyPlaylistView.AutoGenerateColumns = False
        Me.ReadOnlyPlaylistView.BackgroundColor = System.Drawing.Color.BlueViolet
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.Green
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReadOnlyPlaylistView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.ReadOnlyPlaylistView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReadOnlyPlaylistView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.PlaytimeDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.AudioPathDataGridViewTextBoxColumn, Me.ArtistDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.DurationDataGridViewTextBoxColumn, Me.IntroDataGridViewTextBoxColumn, Me.NextMarkerDataGridViewTextBoxColumn, Me.PlayStartTimeDataGridViewTextBoxColumn, Me.AudioIDPlaylist})
        Me.ReadOnlyPlaylistView.DataSource = Me.PlaylistBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReadOnlyPlaylistView.DefaultCellStyle = DataGridViewCellStyle23
        Me.ReadOnlyPlaylistView.Location = New System.Drawing.Point(81, 243)
        Me.ReadOnlyPlaylistView.Name = "ReadOnlyPlaylistView"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.PaleGreen
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Green
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReadOnlyPlaylistView.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.ReadOnlyPlaylistView.RowHeadersVisible = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.PaleGreen
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.Green
        Me.ReadOnlyPlaylistView.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.ReadOnlyPlaylistView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReadOnlyPlaylistView.Size = New System.Drawing.Size(535, 445)
        Me.ReadOnlyPlaylistView.TabIndex = 31
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'PlaytimeDataGridViewTextBoxColumn
        '
        Me.PlaytimeDataGridViewTextBoxColumn.DataPropertyName = "Playtime"
        Me.PlaytimeDataGridViewTextBoxColumn.HeaderText = "Playtime"
        Me.PlaytimeDataGridViewTextBoxColumn.Name = "PlaytimeDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'AudioPathDataGridViewTextBoxColumn
        '
        Me.AudioPathDataGridViewTextBoxColumn.DataPropertyName = "AudioPath"
        Me.AudioPathDataGridViewTextBoxColumn.HeaderText = "AudioPath"
        Me.AudioPathDataGridViewTextBoxColumn.Name = "AudioPathDataGridViewTextBoxColumn"
        Me.AudioPathDataGridViewTextBoxColumn.Visible = False
        '
        'ArtistDataGridViewTextBoxColumn
        '
        Me.ArtistDataGridViewTextBoxColumn.DataPropertyName = "Artist"
        Me.ArtistDataGridViewTextBoxColumn.HeaderText = "Artist"
        Me.ArtistDataGridViewTextBoxColumn.Name = "ArtistDataGridViewTextBoxColumn"
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        '
        'DurationDataGridViewTextBoxColumn
        '
        Me.DurationDataGridViewTextBoxColumn.DataPropertyName = "duration"
        Me.DurationDataGridViewTextBoxColumn.HeaderText = "duration"
        Me.DurationDataGridViewTextBoxColumn.Name = "DurationDataGridViewTextBoxColumn"
        '
        'IntroDataGridViewTextBoxColumn
        '
        Me.IntroDataGridViewTextBoxColumn.DataPropertyName = "Intro"
        Me.IntroDataGridViewTextBoxColumn.HeaderText = "Intro"
        Me.IntroDataGridViewTextBoxColumn.Name = "IntroDataGridViewTextBoxColumn"
        Me.IntroDataGridViewTextBoxColumn.Visible = False
        '
        'NextMarkerDataGridViewTextBoxColumn
        '
        Me.NextMarkerDataGridViewTextBoxColumn.DataPropertyName = "NextMarker"
        Me.NextMarkerDataGridViewTextBoxColumn.HeaderText = "NextMarker"
        Me.NextMarkerDataGridViewTextBoxColumn.Name = "NextMarkerDataGridViewTextBoxColumn"
        Me.NextMarkerDataGridViewTextBoxColumn.Visible = False
        '
        'PlayStartTimeDataGridViewTextBoxColumn
        '
        Me.PlayStartTimeDataGridViewTextBoxColumn.DataPropertyName = "PlayStartTime"
        Me.PlayStartTimeDataGridViewTextBoxColumn.HeaderText = "PlayStartTime"
        Me.PlayStartTimeDataGridViewTextBoxColumn.Name = "PlayStartTimeDataGridViewTextBoxColumn"
        Me.PlayStartTimeDataGridViewTextBoxColumn.Visible = False
        '
        'AudioIDPlaylist
        '
        Me.AudioIDPlaylist.DataPropertyName = "AudioID"
        Me.AudioIDPlaylist.HeaderText = "AudioID"
        Me.AudioIDPlaylist.Name = "AudioIDPlaylist"
        Me.AudioIDPlaylist.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'TimeLbl
        '
        Me.TimeLbl.BackColor = System.Drawing.Color.BlueViolet
        Me.TimeLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLbl.ForeColor = System.Drawing.Color.White
        Me.TimeLbl.Location = New System.Drawing.Point(68, 678)
        Me.TimeLbl.Name = "TimeLbl"
        Me.TimeLbl.Size = New System.Drawing.Size(68, 23)
        Me.TimeLbl.TabIndex = 33
        Me.TimeLbl.Text = "00:00:00"
        Me.TimeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UDPPort
        '
        Me.UDPPort.BufferSize = 8192
        Me.UDPPort.LegacySupport = True
        Me.UDPPort.LocalPort = 8080
        Me.UDPPort.MaxPendingConnections = 1
        Me.UDPPort.Protocol = Winsock_Orcas.WinsockProtocol.Udp
        Me.UDPPort.RemoteHost = "localhost"
        Me.UDPPort.RemotePort = 8080
        '
        'UDPRX
        '
        Me.UDPRX.BufferSize = 8192
        Me.UDPRX.LegacySupport = True
        Me.UDPRX.LocalPort = 9811
        Me.UDPRX.MaxPendingConnections = 1
        Me.UDPRX.Protocol = Winsock_Orcas.WinsockProtocol.Udp
        Me.UDPRX.RemoteHost = "localhost"
        Me.UDPRX.RemotePort = 1234
        '
        'TCPClient
        '
        Me.TCPClient.BufferSize = 8192
        Me.TCPClient.LegacySupport = False
        Me.TCPClient.LocalPort = 8080
        Me.TCPClient.MaxPendingConnections = 1
        Me.TCPClient.Protocol = Winsock_Orcas.WinsockProtocol.Tcp
        Me.TCPClient.RemoteHost = "localhost"
        Me.TCPClient.RemotePort = 8080
        '
        'DateLbl
        '
        Me.DateLbl.BackColor = System.Drawing.Color.BlueViolet
        Me.DateLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLbl.ForeColor = System.Drawing.Color.White
        Me.DateLbl.Location = New System.Drawing.Point(22, 700)
        Me.DateLbl.Name = "DateLbl"
        Me.DateLbl.Size = New System.Drawing.Size(159, 23)
        Me.DateLbl.TabIndex = 41
        Me.DateLbl.Text = "00:00:00"
        Me.DateLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_Registeredto
        '
        Me.Txt_Registeredto.BackColor = System.Drawing.Color.Black
        Me.Txt_Registeredto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Registeredto.ForeColor = System.Drawing.Color.White
        Me.Txt_Registeredto.Location = New System.Drawing.Point(27, 743)
        Me.Txt_Registeredto.Name = "Txt_Registeredto"
        Me.Txt_Registeredto.Size = New System.Drawing.Size(342, 16)
        Me.Txt_Registeredto.TabIndex = 46
        Me.Txt_Registeredto.Text = "TEXT"
        Me.Txt_Registeredto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_ServerState
        '
        Me.Lab_ServerState.BackColor = System.Drawing.Color.Black
        Me.Lab_ServerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ServerState.ForeColor = System.Drawing.Color.Red
        Me.Lab_ServerState.Location = New System.Drawing.Point(871, 742)
        Me.Lab_ServerState.Name = "Lab_ServerState"
        Me.Lab_ServerState.Size = New System.Drawing.Size(142, 16)
        Me.Lab_ServerState.TabIndex = 47
        Me.Lab_ServerState.Text = "Server State"
        Me.Lab_ServerState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutomationActivePanel
        '
        Me.AutomationActivePanel.BackColor = System.Drawing.Color.Transparent
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.AutomationActivePanel.CenterPtTracker = DesignerRectTracker1
        cBlendItems41.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems41.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.AutomationActivePanel.ColorFillBlend = cBlendItems41
        Me.AutomationActivePanel.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.AutomationActivePanel.Corners.All = CType(-1, Short)
        Me.AutomationActivePanel.Corners.LowerLeft = CType(6, Short)
        Me.AutomationActivePanel.Corners.LowerRight = CType(6, Short)
        Me.AutomationActivePanel.Corners.UpperLeft = CType(0, Short)
        Me.AutomationActivePanel.Corners.UpperRight = CType(0, Short)
        Me.AutomationActivePanel.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.AutomationActivePanel.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AutomationActivePanel.FocalPoints.CenterPtX = 0.5!
        Me.AutomationActivePanel.FocalPoints.CenterPtY = 0.5!
        Me.AutomationActivePanel.FocalPoints.FocusPtX = 0.0!
        Me.AutomationActivePanel.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.AutomationActivePanel.FocusPtTracker = DesignerRectTracker2
        Me.AutomationActivePanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutomationActivePanel.ForeColor = System.Drawing.Color.DarkGray
        Me.AutomationActivePanel.Image = Nothing
        Me.AutomationActivePanel.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutomationActivePanel.ImageIndex = 0
        Me.AutomationActivePanel.ImageSize = New System.Drawing.Size(16, 16)
        Me.AutomationActivePanel.Location = New System.Drawing.Point(9, 123)
        Me.AutomationActivePanel.Name = "AutomationActivePanel"
        Me.AutomationActivePanel.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.AutomationActivePanel.SideImage = Nothing
        Me.AutomationActivePanel.SideImageSize = New System.Drawing.Size(48, 48)
        Me.AutomationActivePanel.Size = New System.Drawing.Size(250, 82)
        Me.AutomationActivePanel.TabIndex = 51
        Me.AutomationActivePanel.Text = "Automation Active"
        Me.AutomationActivePanel.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.AutomationActivePanel.TextMargin = New System.Windows.Forms.Padding(0)
        Me.AutomationActivePanel.Visible = False
        '
        'AutomationActiveFlasher
        '
        Me.AutomationActiveFlasher.Interval = 500
        '
        'TimerDebounce
        '
        Me.TimerDebounce.Interval = 1000
        '
        'TrackEndingFlasher
        '
        Me.TrackEndingFlasher.Interval = 200
        '
        'Timer_SerialSend
        '
        Me.Timer_SerialSend.Enabled = True
        '
        'PlaylistTableAdapter
        '
        Me.PlaylistTableAdapter.ClearBeforeFill = True
        '
        'PlaylistBindingSource1
        '
        Me.PlaylistBindingSource1.DataMember = "Playlist"
        Me.PlaylistBindingSource1.DataSource = Me.PlayoutDataSetMain
        '
        'UsersTableAdapter1
        '
        Me.UsersTableAdapter1.ClearBeforeFill = True
        '
        'CatagoriesTableAdapter1
        '
        Me.CatagoriesTableAdapter1.ClearBeforeFill = True
        '
        'CollectionsBindingSource
        '
        Me.CollectionsBindingSource.DataMember = "Collections"
        Me.CollectionsBindingSource.DataSource = Me.PlayoutDataSetMain
        '
        'CollectionsTableAdapter
        '
        Me.CollectionsTableAdapter.ClearBeforeFill = True
        '
        'But_ExtProg1
        '
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.But_ExtProg1.CenterPtTracker = DesignerRectTracker3
        cBlendItems42.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems42.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.But_ExtProg1.ColorFillBlend = cBlendItems42
        Me.But_ExtProg1.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.But_ExtProg1.Corners.All = CType(3, Short)
        Me.But_ExtProg1.Corners.LowerLeft = CType(3, Short)
        Me.But_ExtProg1.Corners.LowerRight = CType(3, Short)
        Me.But_ExtProg1.Corners.UpperLeft = CType(3, Short)
        Me.But_ExtProg1.Corners.UpperRight = CType(3, Short)
        Me.But_ExtProg1.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.But_ExtProg1.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.But_ExtProg1.FocalPoints.CenterPtX = 0.5309734!
        Me.But_ExtProg1.FocalPoints.CenterPtY = 0.35!
        Me.But_ExtProg1.FocalPoints.FocusPtX = 0.0!
        Me.But_ExtProg1.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.But_ExtProg1.FocusPtTracker = DesignerRectTracker4
        Me.But_ExtProg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_ExtProg1.Image = Nothing
        Me.But_ExtProg1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.But_ExtProg1.ImageIndex = 0
        Me.But_ExtProg1.ImageSize = New System.Drawing.Size(16, 16)
        Me.But_ExtProg1.Location = New System.Drawing.Point(653, 741)
        Me.But_ExtProg1.Name = "But_ExtProg1"
        Me.But_ExtProg1.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.But_ExtProg1.SideImage = Nothing
        Me.But_ExtProg1.SideImageSize = New System.Drawing.Size(48, 48)
        Me.But_ExtProg1.Size = New System.Drawing.Size(113, 20)
        Me.But_ExtProg1.TabIndex = 54
        Me.But_ExtProg1.Text = "Prog 1"
        Me.But_ExtProg1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.But_ExtProg1.TextMargin = New System.Windows.Forms.Padding(0)
        '
        'But_ExtProg2
        '
        DesignerRectTracker5.IsActive = False
        DesignerRectTracker5.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker5.TrackerRectangle"), System.Drawing.RectangleF)
        Me.But_ExtProg2.CenterPtTracker = DesignerRectTracker5
        cBlendItems43.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems43.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.But_ExtProg2.ColorFillBlend = cBlendItems43
        Me.But_ExtProg2.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.But_ExtProg2.Corners.All = CType(3, Short)
        Me.But_ExtProg2.Corners.LowerLeft = CType(3, Short)
        Me.But_ExtProg2.Corners.LowerRight = CType(3, Short)
        Me.But_ExtProg2.Corners.UpperLeft = CType(3, Short)
        Me.But_ExtProg2.Corners.UpperRight = CType(3, Short)
        Me.But_ExtProg2.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.But_ExtProg2.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.But_ExtProg2.FocalPoints.CenterPtX = 0.5!
        Me.But_ExtProg2.FocalPoints.CenterPtY = 0.5!
        Me.But_ExtProg2.FocalPoints.FocusPtX = 0.0!
        Me.But_ExtProg2.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker6.IsActive = False
        DesignerRectTracker6.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker6.TrackerRectangle"), System.Drawing.RectangleF)
        Me.But_ExtProg2.FocusPtTracker = DesignerRectTracker6
        Me.But_ExtProg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_ExtProg2.Image = Nothing
        Me.But_ExtProg2.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.But_ExtProg2.ImageIndex = 0
        Me.But_ExtProg2.ImageSize = New System.Drawing.Size(16, 16)
        Me.But_ExtProg2.Location = New System.Drawing.Point(772, 740)
        Me.But_ExtProg2.Name = "But_ExtProg2"
        Me.But_ExtProg2.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.But_ExtProg2.SideImage = Nothing
        Me.But_ExtProg2.SideImageSize = New System.Drawing.Size(48, 48)
        Me.But_ExtProg2.Size = New System.Drawing.Size(113, 20)
        Me.But_ExtProg2.TabIndex = 55
        Me.But_ExtProg2.Text = "Prog 1"
        Me.But_ExtProg2.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.But_ExtProg2.TextMargin = New System.Windows.Forms.Padding(0)
        '
        'GenresBindingSource
        '
        Me.GenresBindingSource.DataMember = "Genres"
        Me.GenresBindingSource.DataSource = Me.PlayoutDataSet1
        '
        'PlayoutDataSet1
        '
        Me.PlayoutDataSet1.DataSetName = "PlayoutDataSet1"
        Me.PlayoutDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GenresTableAdapter
        '
        Me.GenresTableAdapter.ClearBeforeFill = True
        '
        'But_OnAir
        '
        DesignerRectTracker7.IsActive = False
        DesignerRectTracker7.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker7.TrackerRectangle"), System.Drawing.RectangleF)
        Me.But_OnAir.CenterPtTracker = DesignerRectTracker7
        cBlendItems44.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems44.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.But_OnAir.ColorFillBlend = cBlendItems44
        Me.But_OnAir.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.But_OnAir.Corners.All = CType(3, Short)
        Me.But_OnAir.Corners.LowerLeft = CType(3, Short)
        Me.But_OnAir.Corners.LowerRight = CType(3, Short)
        Me.But_OnAir.Corners.UpperLeft = CType(3, Short)
        Me.But_OnAir.Corners.UpperRight = CType(3, Short)
        Me.But_OnAir.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.But_OnAir.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.But_OnAir.FocalPoints.CenterPtX = 0.5438597!
        Me.But_OnAir.FocalPoints.CenterPtY = 0.25!
        Me.But_OnAir.FocalPoints.FocusPtX = 0.0!
        Me.But_OnAir.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker8.IsActive = False
        DesignerRectTracker8.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker8.TrackerRectangle"), System.Drawing.RectangleF)
        Me.But_OnAir.FocusPtTracker = DesignerRectTracker8
        Me.But_OnAir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_OnAir.ForeColor = System.Drawing.Color.Gray
        Me.But_OnAir.Image = Nothing
        Me.But_OnAir.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.But_OnAir.ImageIndex = 0
        Me.But_OnAir.ImageSize = New System.Drawing.Size(16, 16)
        Me.But_OnAir.Location = New System.Drawing.Point(781, 740)
        Me.But_OnAir.Name = "But_OnAir"
        Me.But_OnAir.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.But_OnAir.SideImage = Nothing
        Me.But_OnAir.SideImageSize = New System.Drawing.Size(48, 48)
        Me.But_OnAir.Size = New System.Drawing.Size(86, 20)
        Me.But_OnAir.TabIndex = 56
        Me.But_OnAir.Text = "OFF AIR"
        Me.But_OnAir.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.But_OnAir.TextMargin = New System.Windows.Forms.Padding(0)
        '
        'UDPClock
        '
        Me.UDPClock.BufferSize = 8192
        Me.UDPClock.LegacySupport = True
        Me.UDPClock.LocalPort = 8080
        Me.UDPClock.MaxPendingConnections = 1
        Me.UDPClock.Protocol = Winsock_Orcas.WinsockProtocol.Udp
        Me.UDPClock.RemoteHost = "localhost"
        Me.UDPClock.RemotePort = 4000
        '
        'AudioTableAdapter
        '
        Me.AudioTableAdapter.ClearBeforeFill = True
        '
        'Timer_Watchdog
        '
        Me.Timer_Watchdog.Enabled = True
        Me.Timer_Watchdog.Interval = 15000
        '
        'UDPGPITX
        '
        Me.UDPGPITX.BufferSize = 8192
        Me.UDPGPITX.LegacySupport = True
        Me.UDPGPITX.LocalPort = 8080
        Me.UDPGPITX.MaxPendingConnections = 1
        Me.UDPGPITX.Protocol = Winsock_Orcas.WinsockProtocol.Udp
        Me.UDPGPITX.RemoteHost = "127.0.0.1"
        Me.UDPGPITX.RemotePort = 9812
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.BlueViolet
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.cooltext430020423
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(22, 649)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(176, 35)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'Player1
        '
        Me.Player1.AllowDrop = True
        Me.Player1.BackColor = System.Drawing.Color.Transparent
        Me.Player1.BackgroundImage = CType(resources.GetObject("Player1.BackgroundImage"), System.Drawing.Image)
        Me.Player1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Player1.EjectAtEnd = False
        Me.Player1.FaderOpen = False
        Me.Player1.Location = New System.Drawing.Point(7, 2)
        Me.Player1.Name = "Player1"
        Me.Player1.NextStatus = False
        Me.Player1.SequenceState = True
        Me.Player1.Size = New System.Drawing.Size(255, 202)
        Me.Player1.TabIndex = 2
        Me.Player1.Tag = "1"
        Me.Player1.VisibleCue = True
        Me.Player1.VisibleSeqDump = True
        Me.Player1.VTDuckLev = CType(10, Short)
        '
        'Player4
        '
        Me.Player4.AllowDrop = True
        Me.Player4.BackColor = System.Drawing.Color.Transparent
        Me.Player4.BackgroundImage = CType(resources.GetObject("Player4.BackgroundImage"), System.Drawing.Image)
        Me.Player4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Player4.EjectAtEnd = False
        Me.Player4.FaderOpen = False
        Me.Player4.Location = New System.Drawing.Point(764, 2)
        Me.Player4.Name = "Player4"
        Me.Player4.NextStatus = False
        Me.Player4.SequenceState = True
        Me.Player4.Size = New System.Drawing.Size(254, 202)
        Me.Player4.TabIndex = 10
        Me.Player4.Tag = "4"
        Me.Player4.VisibleCue = True
        Me.Player4.VisibleSeqDump = True
        Me.Player4.VTDuckLev = CType(10, Short)
        '
        'Player3
        '
        Me.Player3.AllowDrop = True
        Me.Player3.BackColor = System.Drawing.Color.Transparent
        Me.Player3.BackgroundImage = CType(resources.GetObject("Player3.BackgroundImage"), System.Drawing.Image)
        Me.Player3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Player3.EjectAtEnd = False
        Me.Player3.FaderOpen = False
        Me.Player3.Location = New System.Drawing.Point(512, 2)
        Me.Player3.Name = "Player3"
        Me.Player3.NextStatus = False
        Me.Player3.SequenceState = True
        Me.Player3.Size = New System.Drawing.Size(254, 202)
        Me.Player3.TabIndex = 4
        Me.Player3.Tag = "3"
        Me.Player3.VisibleCue = True
        Me.Player3.VisibleSeqDump = True
        Me.Player3.VTDuckLev = CType(10, Short)
        '
        'Player2
        '
        Me.Player2.AllowDrop = True
        Me.Player2.BackColor = System.Drawing.Color.Transparent
        Me.Player2.BackgroundImage = CType(resources.GetObject("Player2.BackgroundImage"), System.Drawing.Image)
        Me.Player2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Player2.EjectAtEnd = False
        Me.Player2.FaderOpen = False
        Me.Player2.Location = New System.Drawing.Point(259, 2)
        Me.Player2.Name = "Player2"
        Me.Player2.NextStatus = False
        Me.Player2.SequenceState = True
        Me.Player2.Size = New System.Drawing.Size(254, 202)
        Me.Player2.TabIndex = 3
        Me.Player2.Tag = "2"
        Me.Player2.VisibleCue = True
        Me.Player2.VisibleSeqDump = True
        Me.Player2.VTDuckLev = CType(10, Short)
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.bottompanel2large_Bk
        Me.PictureBox1.Location = New System.Drawing.Point(7, 205)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1016, 531)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Bottomsection
        Me.PictureBox3.Location = New System.Drawing.Point(6, 731)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1016, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 45
        Me.PictureBox3.TabStop = False
        '
        'QuickRecord1
        '
        Me.QuickRecord1.BackColor = System.Drawing.Color.BlueViolet
        Me.QuickRecord1.Location = New System.Drawing.Point(384, 740)
        Me.QuickRecord1.Name = "QuickRecord1"
        Me.QuickRecord1.Size = New System.Drawing.Size(298, 23)
        Me.QuickRecord1.TabIndex = 53
        '
        'PushButtonControl1
        '
        Me.PushButtonControl1.BackColor = System.Drawing.Color.BlueViolet
        Me.PushButtonControl1.Location = New System.Drawing.Point(200, 652)
        Me.PushButtonControl1.Name = "PushButtonControl1"
        Me.PushButtonControl1.Size = New System.Drawing.Size(419, 70)
        Me.PushButtonControl1.TabIndex = 50
        '
        'DirectFilePlayBox1
        '
        Me.DirectFilePlayBox1.BackColor = System.Drawing.Color.BlueViolet
        Me.DirectFilePlayBox1.Location = New System.Drawing.Point(625, 215)
        Me.DirectFilePlayBox1.Name = "DirectFilePlayBox1"
        Me.DirectFilePlayBox1.SelectedFile = Nothing
        Me.DirectFilePlayBox1.Size = New System.Drawing.Size(369, 505)
        Me.DirectFilePlayBox1.TabIndex = 49
        '
        'PlaylistControl1
        '
        Me.PlaylistControl1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PlaylistControl1.Location = New System.Drawing.Point(26, 226)
        Me.PlaylistControl1.Name = "PlaylistControl1"
        Me.PlaylistControl1.Size = New System.Drawing.Size(591, 420)
        Me.PlaylistControl1.TabIndex = 43
        '
        'ButtonBox1
        '
        Me.ButtonBox1.BackColor = System.Drawing.Color.BlueViolet
        Me.ButtonBox1.Location = New System.Drawing.Point(625, 217)
        Me.ButtonBox1.Name = "ButtonBox1"
        Me.ButtonBox1.SelectedFile = Nothing
        Me.ButtonBox1.Size = New System.Drawing.Size(369, 501)
        Me.ButtonBox1.TabIndex = 42
        '
        'FileListControl1
        '
        Me.FileListControl1.AllowDrop = True
        Me.FileListControl1.BackColor = System.Drawing.Color.BlueViolet
        Me.FileListControl1.Location = New System.Drawing.Point(622, 243)
        Me.FileListControl1.Name = "FileListControl1"
        Me.FileListControl1.Size = New System.Drawing.Size(375, 455)
        Me.FileListControl1.TabIndex = 16
        '
        'HistoryWindow
        '
        Me.HistoryWindow.Location = New System.Drawing.Point(26, 226)
        Me.HistoryWindow.Name = "HistoryWindow"
        Me.HistoryWindow.Size = New System.Drawing.Size(591, 420)
        Me.HistoryWindow.TabIndex = 44
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.But_OnAir)
        Me.Controls.Add(Me.But_ExtProg2)
        Me.Controls.Add(Me.But_ExtProg1)
        Me.Controls.Add(Me.QuickRecord1)
        Me.Controls.Add(Me.AutomationActivePanel)
        Me.Controls.Add(Me.TimeLbl)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PushButtonControl1)
        Me.Controls.Add(Me.DirectFilePlayBox1)
        Me.Controls.Add(Me.Lab_ServerState)
        Me.Controls.Add(Me.Txt_Registeredto)
        Me.Controls.Add(Me.Player1)
        Me.Controls.Add(Me.PlaylistControl1)
        Me.Controls.Add(Me.ButtonBox1)
        Me.Controls.Add(Me.DateLbl)
        Me.Controls.Add(Me.FileListControl1)
        Me.Controls.Add(Me.Player4)
        Me.Controls.Add(Me.Player3)
        Me.Controls.Add(Me.Player2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ReadOnlyPlaylistView)
        Me.Controls.Add(Me.HistoryWindow)
        Me.Controls.Add(Me.PictureBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cyvazo Radio Playout System - Off Air"
        CType(Me.PlaylistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSetMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadOnlyPlaylistView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaylistBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
