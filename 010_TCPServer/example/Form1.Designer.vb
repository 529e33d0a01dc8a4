<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.TCPServer1 = New Global.TCPServer.TCPServer()
        Me.Messages = New System.Windows.Forms.ListBox()
        Me.Notice = New System.Windows.Forms.ComboBox()
        Me.SendButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TCPServer1
        '
        Me.TCPServer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TCPServer1.Name = "TCPServer1"
        Me.TCPServer1.Size = New System.Drawing.Size(134, 300)
        '
        'Messages
        '
        Me.Messages.Location = New System.Drawing.Point(140, 35)
        Me.Messages.Name = "Messages"
        Me.Messages.Size = New System.Drawing.Size(340, 260)
        '
        'Notice
        '
        Me.Notice.Items.AddRange(New Object() {"Playlist Changed", "Audio Library Changed", "CollectionsChanged", "EventsChanged"})
        Me.Notice.Location = New System.Drawing.Point(140, 6)
        Me.Notice.Name = "Notice"
        Me.Notice.Size = New System.Drawing.Size(250, 21)
        Me.Notice.Text = "Playlist Changed"
        '
        'SendButton
        '
        Me.SendButton.Location = New System.Drawing.Point(396, 5)
        Me.SendButton.Name = "SendButton"
        Me.SendButton.Size = New System.Drawing.Size(84, 23)
        Me.SendButton.Text = "Send to all"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(486, 300)
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.Notice)
        Me.Controls.Add(Me.Messages)
        Me.Controls.Add(Me.TCPServer1)
        Me.Name = "Form1"
        Me.Text = "TCP Server"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents TCPServer1 As Global.TCPServer.TCPServer
    Friend WithEvents Messages As System.Windows.Forms.ListBox
    Friend WithEvents Notice As System.Windows.Forms.ComboBox
    Friend WithEvents SendButton As System.Windows.Forms.Button
End Class
