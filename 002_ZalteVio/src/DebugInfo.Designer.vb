<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DebugInfo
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Lastevent = New System.Windows.Forms.TextBox()
        Me.TextBox_ETMTime = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_BTMTime = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBTBItems = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_AutoStart = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ButtonRBR1 = New System.Windows.Forms.Button()
        Me.ButtonRBR2 = New System.Windows.Forms.Button()
        Me.ButtonRBR3 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 140)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Calculate Backtime"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(16, 252)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Get Next Autotime"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Last Event Sent Via UDP"
        '
        'TextBox_Lastevent
        '
        Me.TextBox_Lastevent.Location = New System.Drawing.Point(145, 20)
        Me.TextBox_Lastevent.Name = "TextBox_Lastevent"
        Me.TextBox_Lastevent.ReadOnly = True
        Me.TextBox_Lastevent.Size = New System.Drawing.Size(283, 20)
        Me.TextBox_Lastevent.TabIndex = 8
        '
        'TextBox_ETMTime
        '
        Me.TextBox_ETMTime.Location = New System.Drawing.Point(145, 46)
        Me.TextBox_ETMTime.Name = "TextBox_ETMTime"
        Me.TextBox_ETMTime.ReadOnly = True
        Me.TextBox_ETMTime.Size = New System.Drawing.Size(78, 20)
        Me.TextBox_ETMTime.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Next Exact Time Marker"
        '
        'TextBox_BTMTime
        '
        Me.TextBox_BTMTime.Location = New System.Drawing.Point(145, 72)
        Me.TextBox_BTMTime.Name = "TextBox_BTMTime"
        Me.TextBox_BTMTime.ReadOnly = True
        Me.TextBox_BTMTime.Size = New System.Drawing.Size(78, 20)
        Me.TextBox_BTMTime.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Next Backtime Marker"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 26)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "List of durations" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Backtime Block"
        '
        'ListBTBItems
        '
        Me.ListBTBItems.FormattingEnabled = True
        Me.ListBTBItems.Location = New System.Drawing.Point(145, 105)
        Me.ListBTBItems.Name = "ListBTBItems"
        Me.ListBTBItems.Size = New System.Drawing.Size(63, 95)
        Me.ListBTBItems.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 26)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Note : This will only work" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if system is in Auto mode !"
        '
        'TextBox_AutoStart
        '
        Me.TextBox_AutoStart.Location = New System.Drawing.Point(145, 217)
        Me.TextBox_AutoStart.Name = "TextBox_AutoStart"
        Me.TextBox_AutoStart.ReadOnly = True
        Me.TextBox_AutoStart.Size = New System.Drawing.Size(78, 20)
        Me.TextBox_AutoStart.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Next Auto Start Time"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(16, 282)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(192, 23)
        Me.Button7.TabIndex = 30
        Me.Button7.Text = "Show Debug columns on Playlist"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ButtonRBR1
        '
        Me.ButtonRBR1.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonRBR1.Location = New System.Drawing.Point(283, 107)
        Me.ButtonRBR1.Name = "ButtonRBR1"
        Me.ButtonRBR1.Size = New System.Drawing.Size(145, 23)
        Me.ButtonRBR1.TabIndex = 31
        Me.ButtonRBR1.Text = "RBR Input 1 Inactive"
        Me.ButtonRBR1.UseVisualStyleBackColor = False
        '
        'ButtonRBR2
        '
        Me.ButtonRBR2.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonRBR2.Location = New System.Drawing.Point(283, 140)
        Me.ButtonRBR2.Name = "ButtonRBR2"
        Me.ButtonRBR2.Size = New System.Drawing.Size(145, 23)
        Me.ButtonRBR2.TabIndex = 32
        Me.ButtonRBR2.Text = "RBR Input 2 Inactive"
        Me.ButtonRBR2.UseVisualStyleBackColor = False
        '
        'ButtonRBR3
        '
        Me.ButtonRBR3.BackColor = System.Drawing.Color.LimeGreen
        Me.ButtonRBR3.Location = New System.Drawing.Point(283, 171)
        Me.ButtonRBR3.Name = "ButtonRBR3"
        Me.ButtonRBR3.Size = New System.Drawing.Size(145, 23)
        Me.ButtonRBR3.TabIndex = 33
        Me.ButtonRBR3.Text = "RBR Input 3 Inactive"
        Me.ButtonRBR3.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'DebugInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 322)
        Me.Controls.Add(Me.ButtonRBR3)
        Me.Controls.Add(Me.ButtonRBR2)
        Me.Controls.Add(Me.ButtonRBR1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_AutoStart)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ListBTBItems)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_BTMTime)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_ETMTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_Lastevent)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.Name = "DebugInfo"
        Me.Text = "DebugInfo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Lastevent As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ETMTime As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BTMTime As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBTBItems As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_AutoStart As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ButtonRBR1 As System.Windows.Forms.Button
    Friend WithEvents ButtonRBR2 As System.Windows.Forms.Button
    Friend WithEvents ButtonRBR3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
