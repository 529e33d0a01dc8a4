' Designer part of the "Record Control 2010" stand-in recorder (see RecordControl.vb).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordControl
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
        Me.RecLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.Timer_Display = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'RecLabel
        '
        Me.RecLabel.BackColor = System.Drawing.Color.DarkRed
        Me.RecLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.RecLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RecLabel.ForeColor = System.Drawing.Color.White
        Me.RecLabel.Name = "RecLabel"
        Me.RecLabel.Size = New System.Drawing.Size(54, 40)
        Me.RecLabel.Text = "REC"
        Me.RecLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimeLabel
        '
        Me.TimeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(54, 24)
        Me.TimeLabel.Text = "0.0"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer_Display
        '
        Me.Timer_Display.Interval = 100
        '
        'RecordControl
        '
        Me.Controls.Add(Me.TimeLabel)
        Me.Controls.Add(Me.RecLabel)
        Me.Name = "RecordControl"
        Me.Size = New System.Drawing.Size(54, 143)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents RecLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents Timer_Display As System.Windows.Forms.Timer
End Class
