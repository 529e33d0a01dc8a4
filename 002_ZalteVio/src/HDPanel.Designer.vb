<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HDPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Clock = New System.Windows.Forms.PictureBox()
        Me.Label_TimeRemain = New System.Windows.Forms.Label()
        Me.Label_Time = New System.Windows.Forms.Label()
        Me.PictureBox_BigLogo = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.Clock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_BigLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Clock
        '
        Me.Clock.BackgroundImage = My.Resources.Resources.ModernFace1
        Me.Clock.Location = New System.Drawing.Point(12, 10)
        Me.Clock.Name = "Clock"
        Me.Clock.Size = New System.Drawing.Size(185, 185)
        Me.Clock.TabIndex = 0
        Me.Clock.TabStop = False
        '
        'Label_TimeRemain
        '
        Me.Label_TimeRemain.BackColor = System.Drawing.Color.Black
        Me.Label_TimeRemain.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TimeRemain.ForeColor = System.Drawing.Color.Red
        Me.Label_TimeRemain.Location = New System.Drawing.Point(208, 42)
        Me.Label_TimeRemain.Name = "Label_TimeRemain"
        Me.Label_TimeRemain.Size = New System.Drawing.Size(190, 19)
        Me.Label_TimeRemain.TabIndex = 6
        Me.Label_TimeRemain.Text = "12:00:00"
        Me.Label_TimeRemain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Time
        '
        Me.Label_Time.BackColor = System.Drawing.Color.Black
        Me.Label_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time.ForeColor = System.Drawing.Color.White
        Me.Label_Time.Location = New System.Drawing.Point(208, 13)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(190, 26)
        Me.Label_Time.TabIndex = 5
        Me.Label_Time.Text = "12:00:00"
        Me.Label_Time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_BigLogo
        '
        Me.PictureBox_BigLogo.Location = New System.Drawing.Point(417, 10)
        Me.PictureBox_BigLogo.Name = "PictureBox_BigLogo"
        Me.PictureBox_BigLogo.Size = New System.Drawing.Size(440, 180)
        Me.PictureBox_BigLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_BigLogo.TabIndex = 7
        Me.PictureBox_BigLogo.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MicLiveOff
        Me.PictureBox1.Location = New System.Drawing.Point(208, 67)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(190, 123)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'HDPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.bottompanel2large_Bk
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox_BigLogo)
        Me.Controls.Add(Me.Label_TimeRemain)
        Me.Controls.Add(Me.Label_Time)
        Me.Controls.Add(Me.Clock)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "HDPanel"
        Me.Size = New System.Drawing.Size(876, 202)
        CType(Me.Clock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_BigLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Clock As System.Windows.Forms.PictureBox
    Friend WithEvents Label_TimeRemain As System.Windows.Forms.Label
    Friend WithEvents Label_Time As System.Windows.Forms.Label
    Friend WithEvents PictureBox_BigLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
