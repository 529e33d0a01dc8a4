<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridButton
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
        Me.components = New System.ComponentModel.Container
        Dim DesignerRectTracker1 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GridButton))
        Dim ColorFillBlendItems1 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim DesignerRectTracker2 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Me.DurationBox = New System.Windows.Forms.Label
        Me.Button1 = New CButtonLib.CButton
        Me.SuspendLayout()
        '
        'DurationBox
        '
        Me.DurationBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DurationBox.Location = New System.Drawing.Point(34, 3)
        Me.DurationBox.Name = "DurationBox"
        Me.DurationBox.Size = New System.Drawing.Size(51, 12)
        Me.DurationBox.TabIndex = 3
        Me.DurationBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.Button1.CenterPtTracker = DesignerRectTracker1
        ColorFillBlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        ColorFillBlendItems1.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.Button1.ColorFillBlend = ColorFillBlendItems1
        Me.Button1.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.Button1.Corners.All = CType(6, Short)
        Me.Button1.Corners.LowerLeft = CType(6, Short)
        Me.Button1.Corners.LowerRight = CType(6, Short)
        Me.Button1.Corners.UpperLeft = CType(6, Short)
        Me.Button1.Corners.UpperRight = CType(6, Short)
        Me.Button1.DimFactorClick = -2
        Me.Button1.DimFactorHover = 2
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FillType = CButtonLib.CButton.eFillType.Gradient
        Me.Button1.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button1.FocalPoints.CenterPtX = 0.4833333!
        Me.Button1.FocalPoints.CenterPtY = 0.4777778!
        Me.Button1.FocalPoints.FocusPtX = 0!
        Me.Button1.FocalPoints.FocusPtY = 0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.Button1.FocusPtTracker = DesignerRectTracker2
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = Nothing
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageSize = New System.Drawing.Size(16, 16)
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.Button1.SideImage = My.Resources.Resources.PlaylistEvent
        Me.Button1.SideImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.SideImageSize = New System.Drawing.Size(50, 50)
        Me.Button1.Size = New System.Drawing.Size(121, 91)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "CButton1"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.Button1.TextMargin = New System.Windows.Forms.Padding(0)
        '
        'GridButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.DurationBox)
        Me.Controls.Add(Me.Button1)
        Me.Name = "GridButton"
        Me.Size = New System.Drawing.Size(121, 91)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As CButtonLib.CButton
    Friend WithEvents DurationBox As System.Windows.Forms.Label

End Class
