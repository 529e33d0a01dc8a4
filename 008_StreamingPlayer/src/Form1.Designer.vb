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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Volume = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label_State = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Duration = New System.Windows.Forms.Label()
        Me.Winsock1 = New Winsock_Orcas.Winsock()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.MP = New AxWMPLib.AxWindowsMediaPlayer()
        CType(Me.MP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LimeGreen
        Me.Button1.Location = New System.Drawing.Point(142, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(223, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Stop"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Label_Volume
        '
        Me.Label_Volume.BackColor = System.Drawing.Color.Black
        Me.Label_Volume.ForeColor = System.Drawing.Color.White
        Me.Label_Volume.Location = New System.Drawing.Point(315, 44)
        Me.Label_Volume.Name = "Label_Volume"
        Me.Label_Volume.Size = New System.Drawing.Size(96, 20)
        Me.Label_Volume.TabIndex = 3
        Me.Label_Volume.Text = "Play Volume = 0"
        Me.Label_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Location = New System.Drawing.Point(417, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Fade In"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightGray
        Me.Button4.Location = New System.Drawing.Point(498, 43)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Fade Out"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label_State
        '
        Me.Label_State.BackColor = System.Drawing.Color.Black
        Me.Label_State.ForeColor = System.Drawing.Color.White
        Me.Label_State.Location = New System.Drawing.Point(13, 9)
        Me.Label_State.Name = "Label_State"
        Me.Label_State.Size = New System.Drawing.Size(561, 24)
        Me.Label_State.TabIndex = 6
        Me.Label_State.Text = "Idle"
        Me.Label_State.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer2
        '
        '
        'Label_Duration
        '
        Me.Label_Duration.BackColor = System.Drawing.Color.Black
        Me.Label_Duration.ForeColor = System.Drawing.Color.White
        Me.Label_Duration.Location = New System.Drawing.Point(13, 43)
        Me.Label_Duration.Name = "Label_Duration"
        Me.Label_Duration.Size = New System.Drawing.Size(123, 20)
        Me.Label_Duration.TabIndex = 7
        Me.Label_Duration.Text = "00.00"
        Me.Label_Duration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Winsock1
        '
        Me.Winsock1.BufferSize = 8192
        Me.Winsock1.LegacySupport = True
        Me.Winsock1.LocalPort = 8080
        Me.Winsock1.MaxPendingConnections = 1
        Me.Winsock1.Protocol = Winsock_Orcas.WinsockProtocol.Udp
        Me.Winsock1.RemoteHost = "localhost"
        Me.Winsock1.RemotePort = 8080
        '
        'Timer3
        '
        Me.Timer3.Interval = 3000
        '
        'MP
        '
        Me.MP.Enabled = True
        Me.MP.Location = New System.Drawing.Point(76, 131)
        Me.MP.Name = "MP"
        Me.MP.OcxState = CType(resources.GetObject("MP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MP.Size = New System.Drawing.Size(231, 64)
        Me.MP.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.StreamingPlayer.My.Resources.Resources.bottompanel2large_Bk
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(591, 76)
        Me.Controls.Add(Me.MP)
        Me.Controls.Add(Me.Label_Duration)
        Me.Controls.Add(Me.Label_State)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label_Volume)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Cyvazo Streaming Player"
        CType(Me.MP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_Volume As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label_State As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label_Duration As System.Windows.Forms.Label
    Friend WithEvents Winsock1 As Winsock_Orcas.Winsock
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents MP As AxWMPLib.AxWindowsMediaPlayer

End Class
