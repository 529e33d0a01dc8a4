' Designer part of the AudioPlayer2010 stand-in deck (see Player2010.vb).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Player2010
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ScreenPanel = New System.Windows.Forms.Panel()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.RemainLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.ArtistLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.FileLabel = New System.Windows.Forms.Label()
        Me.PositionBar = New System.Windows.Forms.ProgressBar()
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.CueButton = New System.Windows.Forms.Button()
        Me.SeqButton = New System.Windows.Forms.Button()
        Me.DumpButton = New System.Windows.Forms.Button()
        Me.Timer_Play = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Debounce = New System.Windows.Forms.Timer(Me.components)
        Me.ScreenPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenPanel
        '
        Me.ScreenPanel.AllowDrop = True
        Me.ScreenPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScreenPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ScreenPanel.Controls.Add(Me.StateLabel)
        Me.ScreenPanel.Controls.Add(Me.RemainLabel)
        Me.ScreenPanel.Controls.Add(Me.TimeLabel)
        Me.ScreenPanel.Controls.Add(Me.ArtistLabel)
        Me.ScreenPanel.Controls.Add(Me.TitleLabel)
        Me.ScreenPanel.Controls.Add(Me.FileLabel)
        Me.ScreenPanel.Controls.Add(Me.PositionBar)
        Me.ScreenPanel.Location = New System.Drawing.Point(4, 4)
        Me.ScreenPanel.Name = "ScreenPanel"
        Me.ScreenPanel.Size = New System.Drawing.Size(247, 140)
        '
        'StateLabel
        '
        Me.StateLabel.AllowDrop = True
        Me.StateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.StateLabel.ForeColor = System.Drawing.Color.Gold
        Me.StateLabel.Location = New System.Drawing.Point(6, 4)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(110, 18)
        Me.StateLabel.Text = "EMPTY"
        '
        'RemainLabel
        '
        Me.RemainLabel.AllowDrop = True
        Me.RemainLabel.ForeColor = System.Drawing.Color.White
        Me.RemainLabel.Location = New System.Drawing.Point(116, 4)
        Me.RemainLabel.Name = "RemainLabel"
        Me.RemainLabel.Size = New System.Drawing.Size(125, 18)
        Me.RemainLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimeLabel
        '
        Me.TimeLabel.AllowDrop = True
        Me.TimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TimeLabel.ForeColor = System.Drawing.Color.Lime
        Me.TimeLabel.Location = New System.Drawing.Point(6, 24)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(235, 36)
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ArtistLabel
        '
        Me.ArtistLabel.AllowDrop = True
        Me.ArtistLabel.AutoEllipsis = True
        Me.ArtistLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ArtistLabel.ForeColor = System.Drawing.Color.White
        Me.ArtistLabel.Location = New System.Drawing.Point(6, 62)
        Me.ArtistLabel.Name = "ArtistLabel"
        Me.ArtistLabel.Size = New System.Drawing.Size(235, 20)
        '
        'TitleLabel
        '
        Me.TitleLabel.AllowDrop = True
        Me.TitleLabel.AutoEllipsis = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(6, 82)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(235, 20)
        '
        'FileLabel
        '
        Me.FileLabel.AllowDrop = True
        Me.FileLabel.AutoEllipsis = True
        Me.FileLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FileLabel.ForeColor = System.Drawing.Color.Silver
        Me.FileLabel.Location = New System.Drawing.Point(6, 104)
        Me.FileLabel.Name = "FileLabel"
        Me.FileLabel.Size = New System.Drawing.Size(235, 16)
        '
        'PositionBar
        '
        Me.PositionBar.Location = New System.Drawing.Point(6, 122)
        Me.PositionBar.Maximum = 1000
        Me.PositionBar.Name = "PositionBar"
        Me.PositionBar.Size = New System.Drawing.Size(235, 12)
        '
        'PlayButton
        '
        Me.PlayButton.BackColor = System.Drawing.Color.ForestGreen
        Me.PlayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayButton.ForeColor = System.Drawing.Color.White
        Me.PlayButton.Location = New System.Drawing.Point(4, 150)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(48, 46)
        Me.PlayButton.Text = "PLAY"
        Me.PlayButton.UseVisualStyleBackColor = False
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.Color.Firebrick
        Me.StopButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopButton.ForeColor = System.Drawing.Color.White
        Me.StopButton.Location = New System.Drawing.Point(53, 150)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(48, 46)
        Me.StopButton.Text = "STOP"
        Me.StopButton.UseVisualStyleBackColor = False
        '
        'CueButton
        '
        Me.CueButton.BackColor = System.Drawing.Color.DimGray
        Me.CueButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CueButton.ForeColor = System.Drawing.Color.White
        Me.CueButton.Location = New System.Drawing.Point(102, 150)
        Me.CueButton.Name = "CueButton"
        Me.CueButton.Size = New System.Drawing.Size(48, 46)
        Me.CueButton.Text = "CUE"
        Me.CueButton.UseVisualStyleBackColor = False
        '
        'SeqButton
        '
        Me.SeqButton.BackColor = System.Drawing.Color.DimGray
        Me.SeqButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeqButton.ForeColor = System.Drawing.Color.White
        Me.SeqButton.Location = New System.Drawing.Point(151, 150)
        Me.SeqButton.Name = "SeqButton"
        Me.SeqButton.Size = New System.Drawing.Size(48, 46)
        Me.SeqButton.Text = "SEQ"
        Me.SeqButton.UseVisualStyleBackColor = False
        '
        'DumpButton
        '
        Me.DumpButton.BackColor = System.Drawing.Color.DimGray
        Me.DumpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DumpButton.ForeColor = System.Drawing.Color.White
        Me.DumpButton.Location = New System.Drawing.Point(200, 150)
        Me.DumpButton.Name = "DumpButton"
        Me.DumpButton.Size = New System.Drawing.Size(51, 46)
        Me.DumpButton.Text = "DUMP"
        Me.DumpButton.UseVisualStyleBackColor = False
        '
        'Timer_Play
        '
        Me.Timer_Play.Interval = 100
        '
        'Timer_Debounce
        '
        Me.Timer_Debounce.Interval = 500
        '
        'Player2010
        '
        Me.Controls.Add(Me.ScreenPanel)
        Me.Controls.Add(Me.PlayButton)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.CueButton)
        Me.Controls.Add(Me.SeqButton)
        Me.Controls.Add(Me.DumpButton)
        Me.Name = "Player2010"
        Me.Size = New System.Drawing.Size(255, 202)
        Me.ScreenPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents ScreenPanel As System.Windows.Forms.Panel
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents RemainLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents ArtistLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents FileLabel As System.Windows.Forms.Label
    Friend WithEvents PositionBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents CueButton As System.Windows.Forms.Button
    Friend WithEvents SeqButton As System.Windows.Forms.Button
    Friend WithEvents DumpButton As System.Windows.Forms.Button
    Friend WithEvents Timer_Play As System.Windows.Forms.Timer
    Public WithEvents Timer_Debounce As System.Windows.Forms.Timer
End Class
