<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DayPsrtControl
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
        Me.HourGrid = New System.Windows.Forms.DataGridView
        Me.Mon = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Wed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Thur = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fri = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sun = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.HourGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HourGrid
        '
        Me.HourGrid.AllowUserToAddRows = False
        Me.HourGrid.AllowUserToDeleteRows = False
        Me.HourGrid.AllowUserToOrderColumns = True
        Me.HourGrid.AllowUserToResizeColumns = False
        Me.HourGrid.AllowUserToResizeRows = False
        Me.HourGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.HourGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HourGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Mon, Me.Tue, Me.Wed, Me.Thur, Me.Fri, Me.Sat, Me.Sun})
        Me.HourGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HourGrid.Location = New System.Drawing.Point(0, 0)
        Me.HourGrid.MultiSelect = False
        Me.HourGrid.Name = "HourGrid"
        Me.HourGrid.ReadOnly = True
        Me.HourGrid.RowHeadersWidth = 50
        Me.HourGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.HourGrid.ShowEditingIcon = False
        Me.HourGrid.Size = New System.Drawing.Size(256, 194)
        Me.HourGrid.TabIndex = 0
        '
        'Mon
        '
        Me.Mon.HeaderText = "M"
        Me.Mon.Name = "Mon"
        Me.Mon.ReadOnly = True
        Me.Mon.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Mon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Tue
        '
        Me.Tue.HeaderText = "T"
        Me.Tue.Name = "Tue"
        Me.Tue.ReadOnly = True
        Me.Tue.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Tue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Wed
        '
        Me.Wed.HeaderText = "W"
        Me.Wed.Name = "Wed"
        Me.Wed.ReadOnly = True
        Me.Wed.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Wed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Thur
        '
        Me.Thur.HeaderText = "T"
        Me.Thur.Name = "Thur"
        Me.Thur.ReadOnly = True
        Me.Thur.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Thur.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Fri
        '
        Me.Fri.HeaderText = "F"
        Me.Fri.Name = "Fri"
        Me.Fri.ReadOnly = True
        Me.Fri.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Fri.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Sat
        '
        Me.Sat.HeaderText = "S"
        Me.Sat.Name = "Sat"
        Me.Sat.ReadOnly = True
        Me.Sat.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Sun
        '
        Me.Sun.HeaderText = "S"
        Me.Sun.Name = "Sun"
        Me.Sun.ReadOnly = True
        Me.Sun.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sun.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DayPsrtControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.HourGrid)
        Me.Name = "DayPsrtControl"
        Me.Size = New System.Drawing.Size(256, 194)
        CType(Me.HourGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HourGrid As System.Windows.Forms.DataGridView
    Friend WithEvents Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Thur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sun As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
