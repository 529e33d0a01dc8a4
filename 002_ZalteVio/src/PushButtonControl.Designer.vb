<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PushButtonControl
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
        Me.But_Auto = New System.Windows.Forms.Button()
        Me.But_Playlist = New System.Windows.Forms.Button()
        Me.But_Buttons = New System.Windows.Forms.Button()
        Me.But_Library = New System.Windows.Forms.Button()
        Me.But_BigButtons = New System.Windows.Forms.Button()
        Me.But_Direct = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'But_Auto
        '
        Me.But_Auto.BackColor = System.Drawing.Color.LimeGreen
        Me.But_Auto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_Auto.Location = New System.Drawing.Point(0, 2)
        Me.But_Auto.Name = "But_Auto"
        Me.But_Auto.Size = New System.Drawing.Size(100, 32)
        Me.But_Auto.TabIndex = 0
        Me.But_Auto.Text = "LIVE ASSIST"
        Me.But_Auto.UseVisualStyleBackColor = False
        '
        'But_Playlist
        '
        Me.But_Playlist.BackColor = System.Drawing.Color.Silver
        Me.But_Playlist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Playlist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_Playlist.Location = New System.Drawing.Point(104, 2)
        Me.But_Playlist.Name = "But_Playlist"
        Me.But_Playlist.Size = New System.Drawing.Size(100, 32)
        Me.But_Playlist.TabIndex = 1
        Me.But_Playlist.Text = "PLAYLIST"
        Me.But_Playlist.UseVisualStyleBackColor = False
        '
        'But_Buttons
        '
        Me.But_Buttons.BackColor = System.Drawing.Color.Orange
        Me.But_Buttons.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Buttons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_Buttons.Location = New System.Drawing.Point(208, 2)
        Me.But_Buttons.Name = "But_Buttons"
        Me.But_Buttons.Size = New System.Drawing.Size(100, 32)
        Me.But_Buttons.TabIndex = 2
        Me.But_Buttons.Text = "BUTTONS"
        Me.But_Buttons.UseVisualStyleBackColor = False
        '
        'But_Library
        '
        Me.But_Library.BackColor = System.Drawing.Color.Silver
        Me.But_Library.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Library.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_Library.Location = New System.Drawing.Point(312, 2)
        Me.But_Library.Name = "But_Library"
        Me.But_Library.Size = New System.Drawing.Size(104, 32)
        Me.But_Library.TabIndex = 3
        Me.But_Library.Text = "LIBRARY"
        Me.But_Library.UseVisualStyleBackColor = False
        '
        'But_BigButtons
        '
        Me.But_BigButtons.BackColor = System.Drawing.Color.Silver
        Me.But_BigButtons.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_BigButtons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_BigButtons.Location = New System.Drawing.Point(0, 36)
        Me.But_BigButtons.Name = "But_BigButtons"
        Me.But_BigButtons.Size = New System.Drawing.Size(204, 32)
        Me.But_BigButtons.TabIndex = 4
        Me.But_BigButtons.Text = "LARGE BUTTONS"
        Me.But_BigButtons.UseVisualStyleBackColor = False
        '
        'But_Direct
        '
        Me.But_Direct.BackColor = System.Drawing.Color.Silver
        Me.But_Direct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Direct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_Direct.Location = New System.Drawing.Point(208, 36)
        Me.But_Direct.Name = "But_Direct"
        Me.But_Direct.Size = New System.Drawing.Size(208, 32)
        Me.But_Direct.TabIndex = 5
        Me.But_Direct.Text = "DIRECT FILES"
        Me.But_Direct.UseVisualStyleBackColor = False
        '
        'PushButtonControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.Controls.Add(Me.But_Direct)
        Me.Controls.Add(Me.But_BigButtons)
        Me.Controls.Add(Me.But_Library)
        Me.Controls.Add(Me.But_Buttons)
        Me.Controls.Add(Me.But_Playlist)
        Me.Controls.Add(Me.But_Auto)
        Me.Name = "PushButtonControl"
        Me.Size = New System.Drawing.Size(419, 70)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents But_Auto As System.Windows.Forms.Button
    Friend WithEvents But_Playlist As System.Windows.Forms.Button
    Friend WithEvents But_Buttons As System.Windows.Forms.Button
    Friend WithEvents But_Library As System.Windows.Forms.Button
    Friend WithEvents But_BigButtons As System.Windows.Forms.Button
    Friend WithEvents But_Direct As System.Windows.Forms.Button

End Class
