Partial Class PlaylistControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PlaylistWindow = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlaytimeDisplay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Artist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DurationDisplay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Audiopath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayStartTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Intro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nextmarker = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayedAt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Completed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Positioninhour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OriginalHour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OriginalGenre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Genre3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tempo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mood = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Theme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChartPosition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlaylistWindowMenu1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertStackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertEventToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertBreaknoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearPlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearUpToSelectedRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoloadPlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadAndRecueToLastPlayedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadEntirePlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadFutureHoursPlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshAudioDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventsUserDefBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet = New PlayoutDataSet()
        Me.EventsUserDefTableAdapter = New ZalteVio.PlayoutDataSetTableAdapters.EventsUserDefTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        CType(Me.PlaylistWindow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlaylistWindowMenu1.SuspendLayout()
        CType(Me.EventsUserDefBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PlaylistWindow
        '
        Me.PlaylistWindow.AllowDrop = True
        Me.PlaylistWindow.AllowUserToAddRows = False
        Me.PlaylistWindow.AllowUserToDeleteRows = False
        Me.PlaylistWindow.AllowUserToOrderColumns = True
        Me.PlaylistWindow.AllowUserToResizeRows = False
        Me.PlaylistWindow.BackgroundColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PlaylistWindow.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PlaylistWindow.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PlaylistWindow.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.PlaytimeDisplay, Me.Image, Me.Artist, Me.Title, Me.DurationDisplay, Me.Category, Me.Type, Me.AudioID, Me.Audiopath, Me.PlayStartTime, Me.Intro, Me.Nextmarker, Me.PlayedAt, Me.Completed, Me.Duration, Me.Positioninhour, Me.EndType, Me.OriginalHour, Me.XML, Me.OriginalGenre, Me.Genre1, Me.Genre2, Me.Genre3, Me.Tempo, Me.Mood, Me.Theme, Me.ChartPosition, Me.Year, Me.Notes})
        Me.PlaylistWindow.ContextMenuStrip = Me.PlaylistWindowMenu1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PlaylistWindow.DefaultCellStyle = DataGridViewCellStyle2
        Me.PlaylistWindow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlaylistWindow.Location = New System.Drawing.Point(0, 0)
        Me.PlaylistWindow.MultiSelect = False
        Me.PlaylistWindow.Name = "PlaylistWindow"
        Me.PlaylistWindow.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PlaylistWindow.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PlaylistWindow.RowHeadersVisible = False
        Me.PlaylistWindow.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlaylistWindow.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.PlaylistWindow.RowTemplate.Height = 35
        Me.PlaylistWindow.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PlaylistWindow.Size = New System.Drawing.Size(591, 376)
        Me.PlaylistWindow.TabIndex = 36
        '
        'ID
        '
        Me.ID.FillWeight = 1.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID.Visible = False
        '
        'PlaytimeDisplay
        '
        Me.PlaytimeDisplay.FillWeight = 35.0!
        Me.PlaytimeDisplay.HeaderText = "Playtime"
        Me.PlaytimeDisplay.MinimumWidth = 30
        Me.PlaytimeDisplay.Name = "PlaytimeDisplay"
        Me.PlaytimeDisplay.ReadOnly = True
        Me.PlaytimeDisplay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PlaytimeDisplay.Width = 69
        '
        'Image
        '
        Me.Image.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Image.FillWeight = 12.0!
        Me.Image.HeaderText = ""
        Me.Image.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Image.Name = "Image"
        Me.Image.ReadOnly = True
        Me.Image.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Image.Width = 25
        '
        'Artist
        '
        Me.Artist.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Artist.HeaderText = "Artist"
        Me.Artist.MinimumWidth = 75
        Me.Artist.Name = "Artist"
        Me.Artist.ReadOnly = True
        Me.Artist.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Artist.Width = 198
        '
        'Title
        '
        Me.Title.HeaderText = "Title"
        Me.Title.MinimumWidth = 75
        Me.Title.Name = "Title"
        Me.Title.ReadOnly = True
        Me.Title.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title.Width = 197
        '
        'DurationDisplay
        '
        Me.DurationDisplay.FillWeight = 35.0!
        Me.DurationDisplay.HeaderText = "Duration"
        Me.DurationDisplay.MinimumWidth = 50
        Me.DurationDisplay.Name = "DurationDisplay"
        Me.DurationDisplay.ReadOnly = True
        Me.DurationDisplay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DurationDisplay.Width = 69
        '
        'Category
        '
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        Me.Category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category.Visible = False
        '
        'Type
        '
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.ReadOnly = True
        Me.Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Type.Visible = False
        '
        'AudioID
        '
        Me.AudioID.HeaderText = "AudioID"
        Me.AudioID.Name = "AudioID"
        Me.AudioID.ReadOnly = True
        Me.AudioID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AudioID.Visible = False
        '
        'Audiopath
        '
        Me.Audiopath.HeaderText = "Audiopath"
        Me.Audiopath.Name = "Audiopath"
        Me.Audiopath.ReadOnly = True
        Me.Audiopath.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Audiopath.Visible = False
        '
        'PlayStartTime
        '
        Me.PlayStartTime.HeaderText = "PlayStartTime"
        Me.PlayStartTime.Name = "PlayStartTime"
        Me.PlayStartTime.ReadOnly = True
        Me.PlayStartTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PlayStartTime.Visible = False
        '
        'Intro
        '
        Me.Intro.FillWeight = 30.0!
        Me.Intro.HeaderText = "Intro"
        Me.Intro.MinimumWidth = 35
        Me.Intro.Name = "Intro"
        Me.Intro.ReadOnly = True
        Me.Intro.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Intro.Visible = False
        '
        'Nextmarker
        '
        Me.Nextmarker.FillWeight = 30.0!
        Me.Nextmarker.HeaderText = "Next"
        Me.Nextmarker.Name = "Nextmarker"
        Me.Nextmarker.ReadOnly = True
        Me.Nextmarker.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Nextmarker.Visible = False
        '
        'PlayedAt
        '
        Me.PlayedAt.HeaderText = "PlayedAt"
        Me.PlayedAt.Name = "PlayedAt"
        Me.PlayedAt.ReadOnly = True
        Me.PlayedAt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PlayedAt.Visible = False
        '
        'Completed
        '
        Me.Completed.HeaderText = "Completed"
        Me.Completed.Name = "Completed"
        Me.Completed.ReadOnly = True
        Me.Completed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Completed.Visible = False
        '
        'Duration
        '
        Me.Duration.HeaderText = "DurationS"
        Me.Duration.Name = "Duration"
        Me.Duration.ReadOnly = True
        Me.Duration.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Duration.Visible = False
        '
        'Positioninhour
        '
        Me.Positioninhour.HeaderText = "Position"
        Me.Positioninhour.Name = "Positioninhour"
        Me.Positioninhour.ReadOnly = True
        Me.Positioninhour.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Positioninhour.Visible = False
        '
        'EndType
        '
        Me.EndType.FillWeight = 15.0!
        Me.EndType.HeaderText = "End"
        Me.EndType.MinimumWidth = 10
        Me.EndType.Name = "EndType"
        Me.EndType.ReadOnly = True
        Me.EndType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EndType.Width = 30
        '
        'OriginalHour
        '
        Me.OriginalHour.HeaderText = "OriginalHour"
        Me.OriginalHour.Name = "OriginalHour"
        Me.OriginalHour.ReadOnly = True
        Me.OriginalHour.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OriginalHour.Visible = False
        '
        'XML
        '
        Me.XML.HeaderText = "XML"
        Me.XML.Name = "XML"
        Me.XML.ReadOnly = True
        Me.XML.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.XML.Visible = False
        '
        'OriginalGenre
        '
        Me.OriginalGenre.HeaderText = "Original Genre"
        Me.OriginalGenre.Name = "OriginalGenre"
        Me.OriginalGenre.ReadOnly = True
        Me.OriginalGenre.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OriginalGenre.Visible = False
        '
        'Genre1
        '
        Me.Genre1.HeaderText = "Genre 1"
        Me.Genre1.Name = "Genre1"
        Me.Genre1.ReadOnly = True
        Me.Genre1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Genre1.Visible = False
        '
        'Genre2
        '
        Me.Genre2.HeaderText = "Genre 2"
        Me.Genre2.Name = "Genre2"
        Me.Genre2.ReadOnly = True
        Me.Genre2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Genre2.Visible = False
        '
        'Genre3
        '
        Me.Genre3.HeaderText = "Genre 3"
        Me.Genre3.Name = "Genre3"
        Me.Genre3.ReadOnly = True
        Me.Genre3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Genre3.Visible = False
        '
        'Tempo
        '
        Me.Tempo.HeaderText = "Tempo"
        Me.Tempo.Name = "Tempo"
        Me.Tempo.ReadOnly = True
        Me.Tempo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Tempo.Visible = False
        '
        'Mood
        '
        Me.Mood.HeaderText = "Mood"
        Me.Mood.Name = "Mood"
        Me.Mood.ReadOnly = True
        Me.Mood.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Mood.Visible = False
        '
        'Theme
        '
        Me.Theme.HeaderText = "Theme"
        Me.Theme.Name = "Theme"
        Me.Theme.ReadOnly = True
        Me.Theme.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Theme.Visible = False
        '
        'ChartPosition
        '
        Me.ChartPosition.HeaderText = "Ch Pos"
        Me.ChartPosition.Name = "ChartPosition"
        Me.ChartPosition.ReadOnly = True
        Me.ChartPosition.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ChartPosition.Visible = False
        '
        'Year
        '
        Me.Year.HeaderText = "Year"
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        Me.Year.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Year.Visible = False
        '
        'Notes
        '
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        Me.Notes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Notes.Visible = False
        '
        'PlaylistWindowMenu1
        '
        Me.PlaylistWindowMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.InsertStackToolStripMenuItem, Me.InsertEventToolStripMenuItem, Me.InsertBreaknoteToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripSeparator1, Me.ClearPlaylistToolStripMenuItem, Me.ClearUpToSelectedRowToolStripMenuItem, Me.AutoloadPlaylistToolStripMenuItem, Me.ReloadAndRecueToLastPlayedToolStripMenuItem, Me.ReloadEntirePlaylistToolStripMenuItem, Me.ReloadFutureHoursPlaylistToolStripMenuItem, Me.RefreshAudioDatabaseToolStripMenuItem})
        Me.PlaylistWindowMenu1.Name = "PlaylistWindowMenu1"
        Me.PlaylistWindowMenu1.Size = New System.Drawing.Size(245, 340)
        Me.PlaylistWindowMenu1.Text = "Right Click"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem1.Text = "Edit Segue"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem2.Text = "Add Voicetrack"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem3.Text = "Show Item Notes"
        '
        'InsertStackToolStripMenuItem
        '
        Me.InsertStackToolStripMenuItem.Name = "InsertStackToolStripMenuItem"
        Me.InsertStackToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.InsertStackToolStripMenuItem.Text = "Insert Stack"
        '
        'InsertEventToolStripMenuItem
        '
        Me.InsertEventToolStripMenuItem.Name = "InsertEventToolStripMenuItem"
        Me.InsertEventToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.InsertEventToolStripMenuItem.Text = "Insert Event"
        '
        'InsertBreaknoteToolStripMenuItem
        '
        Me.InsertBreaknoteToolStripMenuItem.Name = "InsertBreaknoteToolStripMenuItem"
        Me.InsertBreaknoteToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.InsertBreaknoteToolStripMenuItem.Text = "Insert Breaknote"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem4.Text = "Preview to Port 4"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'ClearPlaylistToolStripMenuItem
        '
        Me.ClearPlaylistToolStripMenuItem.Name = "ClearPlaylistToolStripMenuItem"
        Me.ClearPlaylistToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ClearPlaylistToolStripMenuItem.Text = "Clear Playlist"
        '
        'ClearUpToSelectedRowToolStripMenuItem
        '
        Me.ClearUpToSelectedRowToolStripMenuItem.Name = "ClearUpToSelectedRowToolStripMenuItem"
        Me.ClearUpToSelectedRowToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ClearUpToSelectedRowToolStripMenuItem.Text = "Clear up to Selected Row"
        '
        'AutoloadPlaylistToolStripMenuItem
        '
        Me.AutoloadPlaylistToolStripMenuItem.Image = My.Resources.Resources.tick
        Me.AutoloadPlaylistToolStripMenuItem.Name = "AutoloadPlaylistToolStripMenuItem"
        Me.AutoloadPlaylistToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.AutoloadPlaylistToolStripMenuItem.Text = "Autoload Playlist"
        '
        'ReloadAndRecueToLastPlayedToolStripMenuItem
        '
        Me.ReloadAndRecueToLastPlayedToolStripMenuItem.Name = "ReloadAndRecueToLastPlayedToolStripMenuItem"
        Me.ReloadAndRecueToLastPlayedToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ReloadAndRecueToLastPlayedToolStripMenuItem.Text = "Reload and Recue to Last played"
        '
        'ReloadEntirePlaylistToolStripMenuItem
        '
        Me.ReloadEntirePlaylistToolStripMenuItem.Name = "ReloadEntirePlaylistToolStripMenuItem"
        Me.ReloadEntirePlaylistToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ReloadEntirePlaylistToolStripMenuItem.Text = "Reload Entire Playlist"
        '
        'ReloadFutureHoursPlaylistToolStripMenuItem
        '
        Me.ReloadFutureHoursPlaylistToolStripMenuItem.Name = "ReloadFutureHoursPlaylistToolStripMenuItem"
        Me.ReloadFutureHoursPlaylistToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ReloadFutureHoursPlaylistToolStripMenuItem.Text = "Reload Future Hours Playlist"
        '
        'RefreshAudioDatabaseToolStripMenuItem
        '
        Me.RefreshAudioDatabaseToolStripMenuItem.Name = "RefreshAudioDatabaseToolStripMenuItem"
        Me.RefreshAudioDatabaseToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.RefreshAudioDatabaseToolStripMenuItem.Text = "Refresh Databases"
        '
        'EventsUserDefBindingSource
        '
        Me.EventsUserDefBindingSource.DataMember = "EventsUserDef"
        Me.EventsUserDefBindingSource.DataSource = Me.PlayoutDataSet
        '
        'PlayoutDataSet
        '
        Me.PlayoutDataSet.DataSetName = "PlayoutDataSet"
        Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EventsUserDefTableAdapter
        '
        Me.EventsUserDefTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'PlaylistControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Controls.Add(Me.PlaylistWindow)
        Me.Name = "PlaylistControl"
        Me.Size = New System.Drawing.Size(591, 376)
        CType(Me.PlaylistWindow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlaylistWindowMenu1.ResumeLayout(False)
        CType(Me.EventsUserDefBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventsUserDefBindingSource.Sort = "AltText"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PlaylistWindow As System.Windows.Forms.DataGridView
    Friend WithEvents PlaylistWindowMenu1 As System.Windows.Forms.ContextMenuStrip

End Class
