<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdsCluster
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AdvertList = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PositionBox = New System.Windows.Forms.NumericUpDown()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.SkipButton = New System.Windows.Forms.Button()
        CType(Me.PositionBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "An advert cluster is due now:"
        '
        'AdvertList
        '
        Me.AdvertList.IntegralHeight = False
        Me.AdvertList.Location = New System.Drawing.Point(12, 28)
        Me.AdvertList.Name = "AdvertList"
        Me.AdvertList.Size = New System.Drawing.Size(360, 160)
        Me.AdvertList.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Insert at playlist row (0 = top)"
        '
        'PositionBox
        '
        Me.PositionBox.Location = New System.Drawing.Point(200, 197)
        Me.PositionBox.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.PositionBox.Name = "PositionBox"
        Me.PositionBox.Size = New System.Drawing.Size(60, 20)
        Me.PositionBox.TabIndex = 1
        '
        'LoadButton
        '
        Me.LoadButton.Location = New System.Drawing.Point(216, 228)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(75, 23)
        Me.LoadButton.TabIndex = 2
        Me.LoadButton.Text = "Load"
        '
        'SkipButton
        '
        Me.SkipButton.Location = New System.Drawing.Point(297, 228)
        Me.SkipButton.Name = "SkipButton"
        Me.SkipButton.Size = New System.Drawing.Size(75, 23)
        Me.SkipButton.TabIndex = 3
        Me.SkipButton.Text = "Skip"
        '
        'AdsCluster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.SkipButton)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.PositionBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AdvertList)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AdsCluster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advert Cluster"
        Me.TopMost = True
        CType(Me.PositionBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AdvertList As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PositionBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents SkipButton As System.Windows.Forms.Button

End Class
