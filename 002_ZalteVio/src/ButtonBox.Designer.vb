<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonBox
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
        Me.CButton1 = New CButtonLib.CButton
        Me.CButton2 = New CButtonLib.CButton
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'CButton1
        '
        Me.CButton1.ColorFillBlend = New CButtonLib.cBlendItems(New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.LimeGreen, System.Drawing.Color.LimeGreen}, New Single() {0.0!, 0.5!, 1.0!})
        Me.CButton1.Corners.All = CType(6, Short)
        Me.CButton1.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.CButton1.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton1.Location = New System.Drawing.Point(3, 3)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.CButton1.Size = New System.Drawing.Size(242, 35)
        Me.CButton1.TabIndex = 0
        Me.CButton1.Tag = "False"
        Me.CButton1.Text = "INSTANT PLAY OFF"
        Me.CButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CButton2
        '
        Me.CButton2.ColorFillBlend = New CButtonLib.cBlendItems(New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))}, New Single() {0.0!, 0.5!, 1.0!})
        Me.CButton2.Corners.All = CType(6, Short)
        Me.CButton2.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.CButton2.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton2.Location = New System.Drawing.Point(251, 3)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.CButton2.Size = New System.Drawing.Size(114, 35)
        Me.CButton2.TabIndex = 1
        Me.CButton2.Text = "FRONT PAGE"
        Me.CButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPanel.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPanel.Location = New System.Drawing.Point(3, 44)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(363, 454)
        Me.ButtonPanel.TabIndex = 2
        '
        'ButtonBox
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Name = "ButtonBox"
        Me.Size = New System.Drawing.Size(369, 501)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CButton1 As CButtonLib.CButton
    Friend WithEvents CButton2 As CButtonLib.CButton
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel

End Class
