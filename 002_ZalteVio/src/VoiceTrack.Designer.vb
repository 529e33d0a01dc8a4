<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoiceTrack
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoiceTrack))
        Me.NextAction = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VTPlayer2 = New AudioPlayer2010.Player2010()
        Me.VTPlayer1 = New AudioPlayer2010.Player2010()
        Me.RecordControl1 = New Record_Control_2010.RecordControl()
        Me.SuspendLayout()
        '
        'NextAction
        '
        Me.NextAction.BackColor = System.Drawing.SystemColors.Control
        Me.NextAction.Location = New System.Drawing.Point(277, 158)
        Me.NextAction.Name = "NextAction"
        Me.NextAction.Size = New System.Drawing.Size(137, 51)
        Me.NextAction.TabIndex = 3
        Me.NextAction.Tag = "1"
        Me.NextAction.Text = "Press To Play End of Track 1"
        Me.NextAction.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(95, 259)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(473, 259)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Label2"
        '
        'VTPlayer2
        '
        Me.VTPlayer2.BackColor = System.Drawing.Color.BlueViolet
        Me.VTPlayer2.BackgroundImage = CType(resources.GetObject("VTPlayer2.BackgroundImage"), System.Drawing.Image)
        Me.VTPlayer2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VTPlayer2.EjectAtEnd = False
        Me.VTPlayer2.FaderOpen = False
        Me.VTPlayer2.Location = New System.Drawing.Point(420, 12)
        Me.VTPlayer2.Name = "VTPlayer2"
        Me.VTPlayer2.NextStatus = False
        Me.VTPlayer2.SequenceState = False
        Me.VTPlayer2.Size = New System.Drawing.Size(258, 207)
        Me.VTPlayer2.TabIndex = 1
        Me.VTPlayer2.VisibleCue = True
        Me.VTPlayer2.VisibleSeqDump = True
        Me.VTPlayer2.VTDuckLev = 10
        '
        'VTPlayer1
        '
        Me.VTPlayer1.BackColor = System.Drawing.Color.Transparent
        Me.VTPlayer1.BackgroundImage = CType(resources.GetObject("VTPlayer1.BackgroundImage"), System.Drawing.Image)
        Me.VTPlayer1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VTPlayer1.EjectAtEnd = False
        Me.VTPlayer1.FaderOpen = False
        Me.VTPlayer1.Location = New System.Drawing.Point(12, 12)
        Me.VTPlayer1.Name = "VTPlayer1"
        Me.VTPlayer1.NextStatus = False
        Me.VTPlayer1.SequenceState = False
        Me.VTPlayer1.Size = New System.Drawing.Size(258, 207)
        Me.VTPlayer1.TabIndex = 0
        Me.VTPlayer1.VisibleCue = True
        Me.VTPlayer1.VisibleSeqDump = True
        Me.VTPlayer1.VTDuckLev = 10
        '
        'RecordControl1
        '
        Me.RecordControl1.BackColor = System.Drawing.Color.Transparent
        Me.RecordControl1.Location = New System.Drawing.Point(315, 12)
        Me.RecordControl1.Name = "RecordControl1"
        Me.RecordControl1.Size = New System.Drawing.Size(54, 143)
        Me.RecordControl1.TabIndex = 6
        '
        'VoiceTrack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.ClientSize = New System.Drawing.Size(689, 228)
        Me.Controls.Add(Me.RecordControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NextAction)
        Me.Controls.Add(Me.VTPlayer2)
        Me.Controls.Add(Me.VTPlayer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "VoiceTrack"
        Me.ShowInTaskbar = False
        Me.Text = "VoiceTrack"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VTPlayer1 As AudioPlayer2010.Player2010
    Friend WithEvents VTPlayer2 As AudioPlayer2010.Player2010
    Friend WithEvents NextAction As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecordControl1 As Record_Control_2010.RecordControl
End Class
