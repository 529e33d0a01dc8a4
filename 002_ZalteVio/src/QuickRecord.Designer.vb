<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuickRecord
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
        Me.components = New System.ComponentModel.Container()
        Me.RecordControl1 = New Record_Control_2010.RecordControl()
        Me.RecButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RecordControl1
        '
        Me.RecordControl1.Location = New System.Drawing.Point(0, 0)
        Me.RecordControl1.Name = "RecordControl1"
        Me.RecordControl1.Size = New System.Drawing.Size(120, 23)
        Me.RecordControl1.TabIndex = 0
        '
        'RecButton
        '
        Me.RecButton.BackColor = System.Drawing.Color.Silver
        Me.RecButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecButton.Location = New System.Drawing.Point(124, 0)
        Me.RecButton.Name = "RecButton"
        Me.RecButton.Size = New System.Drawing.Size(174, 23)
        Me.RecButton.TabIndex = 1
        Me.RecButton.Text = "QUICK RECORD"
        Me.RecButton.UseVisualStyleBackColor = False
        '
        'QuickRecord
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.Controls.Add(Me.RecButton)
        Me.Controls.Add(Me.RecordControl1)
        Me.Name = "QuickRecord"
        Me.Size = New System.Drawing.Size(298, 23)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RecordControl1 As Record_Control_2010.RecordControl
    Friend WithEvents RecButton As System.Windows.Forms.Button

End Class
