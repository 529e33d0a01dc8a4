<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClockEditor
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_Clock = New System.Windows.Forms.ComboBox()
        Me.SchedulerClockListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet = New Scheduler_2.playoutDataSet()
        Me.DataGridView_Lines = New System.Windows.Forms.DataGridView()
        Me.SchedulerClockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_Attributes = New System.Windows.Forms.Button()
        Me.Button_PieChart = New System.Windows.Forms.Button()
        Me.SchedulerClockListTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.SchedulerClockListTableAdapter()
        Me.SchedulerClockTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.SchedulerClockTableAdapter()
        CType(Me.SchedulerClockListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Lines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerClockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Clock :"
        '
        'ComboBox_Clock
        '
        Me.ComboBox_Clock.DisplayMember = "Clock Name"
        Me.ComboBox_Clock.ValueMember = "ClockID"
        Me.ComboBox_Clock.DataSource = Me.SchedulerClockListBindingSource
        Me.ComboBox_Clock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Clock.FormattingEnabled = True
        Me.ComboBox_Clock.Location = New System.Drawing.Point(54, 8)
        Me.ComboBox_Clock.Name = "ComboBox_Clock"
        Me.ComboBox_Clock.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_Clock.TabIndex = 1
        '
        'SchedulerClockListBindingSource
        '
        Me.SchedulerClockListBindingSource.DataMember = "SchedulerClockList"
        Me.SchedulerClockListBindingSource.DataSource = Me.PlayoutDataSet
        '
        'PlayoutDataSet
        '
        Me.PlayoutDataSet.DataSetName = "playoutDataSet"
        Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView_Lines
        '
        Me.DataGridView_Lines.AllowUserToAddRows = False
        Me.DataGridView_Lines.AllowUserToDeleteRows = False
        Me.DataGridView_Lines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Lines.DataSource = Me.SchedulerClockBindingSource
        Me.DataGridView_Lines.Location = New System.Drawing.Point(8, 38)
        Me.DataGridView_Lines.MultiSelect = False
        Me.DataGridView_Lines.Name = "DataGridView_Lines"
        Me.DataGridView_Lines.ReadOnly = True
        Me.DataGridView_Lines.RowHeadersVisible = False
        Me.DataGridView_Lines.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Lines.Size = New System.Drawing.Size(880, 560)
        Me.DataGridView_Lines.TabIndex = 2
        '
        'SchedulerClockBindingSource
        '
        Me.SchedulerClockBindingSource.DataMember = "SchedulerClock"
        Me.SchedulerClockBindingSource.DataSource = Me.PlayoutDataSet
        '
        'Button_Attributes
        '
        Me.Button_Attributes.Location = New System.Drawing.Point(320, 7)
        Me.Button_Attributes.Name = "Button_Attributes"
        Me.Button_Attributes.Size = New System.Drawing.Size(130, 23)
        Me.Button_Attributes.TabIndex = 3
        Me.Button_Attributes.Text = "Advanced Attributes..."
        Me.Button_Attributes.UseVisualStyleBackColor = True
        '
        'Button_PieChart
        '
        Me.Button_PieChart.Location = New System.Drawing.Point(460, 7)
        Me.Button_PieChart.Name = "Button_PieChart"
        Me.Button_PieChart.Size = New System.Drawing.Size(110, 23)
        Me.Button_PieChart.TabIndex = 4
        Me.Button_PieChart.Text = "Clock Analysis"
        Me.Button_PieChart.UseVisualStyleBackColor = True
        '
        'SchedulerClockListTableAdapter
        '
        Me.SchedulerClockListTableAdapter.ClearBeforeFill = True
        '
        'SchedulerClockTableAdapter
        '
        Me.SchedulerClockTableAdapter.ClearBeforeFill = True
        '
        'ClockEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button_PieChart)
        Me.Controls.Add(Me.Button_Attributes)
        Me.Controls.Add(Me.DataGridView_Lines)
        Me.Controls.Add(Me.ComboBox_Clock)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ClockEditor"
        Me.Size = New System.Drawing.Size(896, 606)
        CType(Me.SchedulerClockListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Lines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerClockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Clock As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView_Lines As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Attributes As System.Windows.Forms.Button
    Friend WithEvents Button_PieChart As System.Windows.Forms.Button
    Friend WithEvents PlayoutDataSet As Scheduler_2.playoutDataSet
    Friend WithEvents SchedulerClockListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SchedulerClockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SchedulerClockListTableAdapter As Scheduler_2.playoutDataSetTableAdapters.SchedulerClockListTableAdapter
    Friend WithEvents SchedulerClockTableAdapter As Scheduler_2.playoutDataSetTableAdapters.SchedulerClockTableAdapter
End Class
