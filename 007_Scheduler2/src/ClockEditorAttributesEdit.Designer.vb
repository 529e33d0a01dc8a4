<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClockEditorAttributesEdit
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_EndType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_Tempo = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Theme = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Mood = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Year = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Year2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Mood2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Theme2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Tempo2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Year3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Mood3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Theme3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Tempo3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox_TempoOptional = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ThemeOptional = New System.Windows.Forms.CheckBox()
        Me.CheckBox_MoodOptional = New System.Windows.Forms.CheckBox()
        Me.CheckBox_YearOptional = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Chart = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox_Chart = New System.Windows.Forms.ComboBox()
        Me.CheckBox_ChartOptional = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.NumericUpDown_Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(442, 314)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Control
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "End Type is :"
        '
        'ComboBox_EndType
        '
        Me.ComboBox_EndType.FormattingEnabled = True
        Me.ComboBox_EndType.Items.AddRange(New Object() {"Don't Mind", "End", "Fade"})
        Me.ComboBox_EndType.Location = New System.Drawing.Point(82, 37)
        Me.ComboBox_EndType.Name = "ComboBox_EndType"
        Me.ComboBox_EndType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_EndType.TabIndex = 2
        Me.ComboBox_EndType.Text = "Don't Mind"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tempo is :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Theme is :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Mood is :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Year is :"
        '
        'ComboBox_Tempo
        '
        Me.ComboBox_Tempo.FormattingEnabled = True
        Me.ComboBox_Tempo.Items.AddRange(New Object() {"Very Fast", "Fast", "Medium Fast", "Medium", "Medium Slow", "Slow", "Very Slow"})
        Me.ComboBox_Tempo.Location = New System.Drawing.Point(82, 87)
        Me.ComboBox_Tempo.Name = "ComboBox_Tempo"
        Me.ComboBox_Tempo.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Tempo.TabIndex = 7
        '
        'ComboBox_Theme
        '
        Me.ComboBox_Theme.FormattingEnabled = True
        Me.ComboBox_Theme.Location = New System.Drawing.Point(82, 132)
        Me.ComboBox_Theme.Name = "ComboBox_Theme"
        Me.ComboBox_Theme.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Theme.TabIndex = 8
        '
        'ComboBox_Mood
        '
        Me.ComboBox_Mood.FormattingEnabled = True
        Me.ComboBox_Mood.Location = New System.Drawing.Point(82, 179)
        Me.ComboBox_Mood.Name = "ComboBox_Mood"
        Me.ComboBox_Mood.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Mood.TabIndex = 9
        '
        'ComboBox_Year
        '
        Me.ComboBox_Year.FormattingEnabled = True
        Me.ComboBox_Year.Location = New System.Drawing.Point(82, 221)
        Me.ComboBox_Year.Name = "ComboBox_Year"
        Me.ComboBox_Year.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Year.TabIndex = 10
        '
        'ComboBox_Year2
        '
        Me.ComboBox_Year2.FormattingEnabled = True
        Me.ComboBox_Year2.Location = New System.Drawing.Point(236, 221)
        Me.ComboBox_Year2.Name = "ComboBox_Year2"
        Me.ComboBox_Year2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Year2.TabIndex = 14
        '
        'ComboBox_Mood2
        '
        Me.ComboBox_Mood2.FormattingEnabled = True
        Me.ComboBox_Mood2.Location = New System.Drawing.Point(236, 179)
        Me.ComboBox_Mood2.Name = "ComboBox_Mood2"
        Me.ComboBox_Mood2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Mood2.TabIndex = 13
        '
        'ComboBox_Theme2
        '
        Me.ComboBox_Theme2.FormattingEnabled = True
        Me.ComboBox_Theme2.Location = New System.Drawing.Point(236, 132)
        Me.ComboBox_Theme2.Name = "ComboBox_Theme2"
        Me.ComboBox_Theme2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Theme2.TabIndex = 12
        '
        'ComboBox_Tempo2
        '
        Me.ComboBox_Tempo2.FormattingEnabled = True
        Me.ComboBox_Tempo2.Items.AddRange(New Object() {"Very Fast", "Fast", "Medium Fast", "Medium", "Medium Slow", "Slow", "Very Slow"})
        Me.ComboBox_Tempo2.Location = New System.Drawing.Point(236, 87)
        Me.ComboBox_Tempo2.Name = "ComboBox_Tempo2"
        Me.ComboBox_Tempo2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Tempo2.TabIndex = 11
        '
        'ComboBox_Year3
        '
        Me.ComboBox_Year3.FormattingEnabled = True
        Me.ComboBox_Year3.Location = New System.Drawing.Point(392, 221)
        Me.ComboBox_Year3.Name = "ComboBox_Year3"
        Me.ComboBox_Year3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Year3.TabIndex = 18
        '
        'ComboBox_Mood3
        '
        Me.ComboBox_Mood3.FormattingEnabled = True
        Me.ComboBox_Mood3.Location = New System.Drawing.Point(392, 179)
        Me.ComboBox_Mood3.Name = "ComboBox_Mood3"
        Me.ComboBox_Mood3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Mood3.TabIndex = 17
        '
        'ComboBox_Theme3
        '
        Me.ComboBox_Theme3.FormattingEnabled = True
        Me.ComboBox_Theme3.Location = New System.Drawing.Point(392, 132)
        Me.ComboBox_Theme3.Name = "ComboBox_Theme3"
        Me.ComboBox_Theme3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Theme3.TabIndex = 16
        '
        'ComboBox_Tempo3
        '
        Me.ComboBox_Tempo3.FormattingEnabled = True
        Me.ComboBox_Tempo3.Items.AddRange(New Object() {"Very Fast", "Fast", "Medium Fast", "Medium", "Medium Slow", "Slow", "Very Slow"})
        Me.ComboBox_Tempo3.Location = New System.Drawing.Point(392, 87)
        Me.ComboBox_Tempo3.Name = "ComboBox_Tempo3"
        Me.ComboBox_Tempo3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Tempo3.TabIndex = 15
        '
        'CheckBox_TempoOptional
        '
        Me.CheckBox_TempoOptional.AutoSize = True
        Me.CheckBox_TempoOptional.Location = New System.Drawing.Point(520, 90)
        Me.CheckBox_TempoOptional.Name = "CheckBox_TempoOptional"
        Me.CheckBox_TempoOptional.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox_TempoOptional.TabIndex = 19
        Me.CheckBox_TempoOptional.Text = "Optional ?"
        Me.CheckBox_TempoOptional.UseVisualStyleBackColor = True
        '
        'CheckBox_ThemeOptional
        '
        Me.CheckBox_ThemeOptional.AutoSize = True
        Me.CheckBox_ThemeOptional.Location = New System.Drawing.Point(520, 136)
        Me.CheckBox_ThemeOptional.Name = "CheckBox_ThemeOptional"
        Me.CheckBox_ThemeOptional.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox_ThemeOptional.TabIndex = 20
        Me.CheckBox_ThemeOptional.Text = "Optional ?"
        Me.CheckBox_ThemeOptional.UseVisualStyleBackColor = True
        '
        'CheckBox_MoodOptional
        '
        Me.CheckBox_MoodOptional.AutoSize = True
        Me.CheckBox_MoodOptional.Location = New System.Drawing.Point(520, 183)
        Me.CheckBox_MoodOptional.Name = "CheckBox_MoodOptional"
        Me.CheckBox_MoodOptional.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox_MoodOptional.TabIndex = 21
        Me.CheckBox_MoodOptional.Text = "Optional ?"
        Me.CheckBox_MoodOptional.UseVisualStyleBackColor = True
        '
        'CheckBox_YearOptional
        '
        Me.CheckBox_YearOptional.AutoSize = True
        Me.CheckBox_YearOptional.Location = New System.Drawing.Point(520, 225)
        Me.CheckBox_YearOptional.Name = "CheckBox_YearOptional"
        Me.CheckBox_YearOptional.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox_YearOptional.TabIndex = 22
        Me.CheckBox_YearOptional.Text = "Optional ?"
        Me.CheckBox_YearOptional.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(209, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "or"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(209, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "or"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(209, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "or"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(209, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "or"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(363, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "or"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(363, 182)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "or"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(363, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "or"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(363, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "or"
        '
        'NumericUpDown_Chart
        '
        Me.NumericUpDown_Chart.Location = New System.Drawing.Point(269, 266)
        Me.NumericUpDown_Chart.Name = "NumericUpDown_Chart"
        Me.NumericUpDown_Chart.Size = New System.Drawing.Size(58, 20)
        Me.NumericUpDown_Chart.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(31, 268)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Chart Position Is :"
        '
        'ComboBox_Chart
        '
        Me.ComboBox_Chart.FormattingEnabled = True
        Me.ComboBox_Chart.Items.AddRange(New Object() {"Don't Mind", "Higher than or equal", "Lower than or equal", "Exactly"})
        Me.ComboBox_Chart.Location = New System.Drawing.Point(126, 265)
        Me.ComboBox_Chart.Name = "ComboBox_Chart"
        Me.ComboBox_Chart.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Chart.TabIndex = 33
        '
        'CheckBox_ChartOptional
        '
        Me.CheckBox_ChartOptional.AutoSize = True
        Me.CheckBox_ChartOptional.Location = New System.Drawing.Point(333, 267)
        Me.CheckBox_ChartOptional.Name = "CheckBox_ChartOptional"
        Me.CheckBox_ChartOptional.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox_ChartOptional.TabIndex = 34
        Me.CheckBox_ChartOptional.Text = "Optional ?"
        Me.CheckBox_ChartOptional.UseVisualStyleBackColor = True
        '
        'ClockEditorAttributesEdit
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleTurquoise
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(600, 355)
        Me.Controls.Add(Me.CheckBox_ChartOptional)
        Me.Controls.Add(Me.ComboBox_Chart)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.NumericUpDown_Chart)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CheckBox_YearOptional)
        Me.Controls.Add(Me.CheckBox_MoodOptional)
        Me.Controls.Add(Me.CheckBox_ThemeOptional)
        Me.Controls.Add(Me.CheckBox_TempoOptional)
        Me.Controls.Add(Me.ComboBox_Year3)
        Me.Controls.Add(Me.ComboBox_Mood3)
        Me.Controls.Add(Me.ComboBox_Theme3)
        Me.Controls.Add(Me.ComboBox_Tempo3)
        Me.Controls.Add(Me.ComboBox_Year2)
        Me.Controls.Add(Me.ComboBox_Mood2)
        Me.Controls.Add(Me.ComboBox_Theme2)
        Me.Controls.Add(Me.ComboBox_Tempo2)
        Me.Controls.Add(Me.ComboBox_Year)
        Me.Controls.Add(Me.ComboBox_Mood)
        Me.Controls.Add(Me.ComboBox_Theme)
        Me.Controls.Add(Me.ComboBox_Tempo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox_EndType)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClockEditorAttributesEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Advanced Attributes"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.NumericUpDown_Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_EndType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Tempo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Theme As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Mood As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Year As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Year2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Mood2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Theme2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Tempo2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Year3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Mood3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Theme3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Tempo3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_TempoOptional As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ThemeOptional As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MoodOptional As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_YearOptional As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Chart As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Chart As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_ChartOptional As System.Windows.Forms.CheckBox
End Class
