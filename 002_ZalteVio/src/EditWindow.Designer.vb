<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditWindow))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PlayAll = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EditPlayer1 = New AudioPlayer2010.Player2010()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(509, 160)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(3, 210)
        Me.Panel2.TabIndex = 0
        '
        'PlayAll
        '
        Me.PlayAll.BackColor = System.Drawing.Color.Lime
        Me.PlayAll.Location = New System.Drawing.Point(372, 178)
        Me.PlayAll.Name = "PlayAll"
        Me.PlayAll.Size = New System.Drawing.Size(149, 23)
        Me.PlayAll.TabIndex = 4
        Me.PlayAll.Text = "Audition Segue"
        Me.PlayAll.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 94
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(255, 278)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Label2"
        '
        'EditPlayer1
        '
        Me.EditPlayer1.BackColor = System.Drawing.Color.Transparent
        Me.EditPlayer1.BackgroundImage = CType(resources.GetObject("EditPlayer1.BackgroundImage"), System.Drawing.Image)
        Me.EditPlayer1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EditPlayer1.EjectAtEnd = False
        Me.EditPlayer1.FaderOpen = False
        Me.EditPlayer1.Location = New System.Drawing.Point(689, 3)
        Me.EditPlayer1.Name = "EditPlayer1"
        Me.EditPlayer1.NextStatus = False
        Me.EditPlayer1.SequenceState = True
        Me.EditPlayer1.Size = New System.Drawing.Size(405, 207)
        Me.EditPlayer1.TabIndex = 3
        Me.EditPlayer1.VisibleCue = True
        Me.EditPlayer1.VisibleSeqDump = True
        Me.EditPlayer1.VTDuckLev = 10
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(543, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(124, 160)
        Me.ListBox1.TabIndex = 8
        '
        'EditWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.ClientSize = New System.Drawing.Size(533, 213)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PlayAll)
        Me.Controls.Add(Me.EditPlayer1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "EditWindow"
        Me.ShowInTaskbar = False
        Me.Text = "EditWindow"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EditPlayer1 As AudioPlayer2010.Player2010
    Friend WithEvents PlayAll As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
