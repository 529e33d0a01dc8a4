<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadStack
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Combo_SelectedStack = New System.Windows.Forms.ComboBox()
        Me.StackNamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet1 = New ZalteVio.PlayoutDataSet1()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PlayoutDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet = New ZalteVio.PlayoutDataSet()
        Me.StackNamesTableAdapter = New ZalteVio.PlayoutDataSet1TableAdapters.StackNamesTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.StackNamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(169, 84)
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
        'Combo_SelectedStack
        '
        Me.Combo_SelectedStack.DataSource = Me.StackNamesBindingSource
        Me.Combo_SelectedStack.DisplayMember = "Name"
        Me.Combo_SelectedStack.FormattingEnabled = True
        Me.Combo_SelectedStack.Location = New System.Drawing.Point(31, 44)
        Me.Combo_SelectedStack.Name = "Combo_SelectedStack"
        Me.Combo_SelectedStack.Size = New System.Drawing.Size(265, 21)
        Me.Combo_SelectedStack.TabIndex = 1
        Me.Combo_SelectedStack.ValueMember = "ID"
        '
        'StackNamesBindingSource
        '
        Me.StackNamesBindingSource.DataMember = "StackNames"
        Me.StackNamesBindingSource.DataSource = Me.PlayoutDataSet1
        '
        'PlayoutDataSet1BindingSource
        '
        Me.PlayoutDataSet1BindingSource.DataSource = Me.PlayoutDataSet1
        Me.PlayoutDataSet1BindingSource.Position = 0
        '
        'PlayoutDataSet1
        '
        Me.PlayoutDataSet1.DataSetName = "PlayoutDataSet1"
        Me.PlayoutDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(22, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select StackTo Load"
        '
        'PlayoutDataSetBindingSource
        '
        Me.PlayoutDataSetBindingSource.DataSource = Me.PlayoutDataSet
        Me.PlayoutDataSetBindingSource.Position = 0
        '
        'PlayoutDataSet
        '
        Me.PlayoutDataSet.DataSetName = "PlayoutDataSet"
        Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StackNamesTableAdapter
        '
        Me.StackNamesTableAdapter.ClearBeforeFill = True
        '
        'LoadStack
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(327, 125)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_SelectedStack)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoadStack"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Load Stack"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.StackNamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Combo_SelectedStack As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PlayoutDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlayoutDataSet As ZalteVio.PlayoutDataSet
    Friend WithEvents PlayoutDataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlayoutDataSet1 As ZalteVio.PlayoutDataSet1
    Friend WithEvents StackNamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StackNamesTableAdapter As ZalteVio.PlayoutDataSet1TableAdapters.StackNamesTableAdapter

End Class
