Option Strict On
Option Explicit On


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonMakeNewPage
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
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TxtNewBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonCombo = New System.Windows.Forms.ComboBox
        Me.ButtonBoxNamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet1 = New ZalteVio.PlayoutDataSet1
        Me.BigButtonBoxNamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.ButtonBoxNamesTableAdapter = New ZalteVio.PlayoutDataSet1TableAdapters.ButtonBoxNamesTableAdapter
        Me.BigButtonBoxNamesTableAdapter = New ZalteVio.PlayoutDataSet1TableAdapters.BigButtonBoxNamesTableAdapter
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ButtonBoxNamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigButtonBoxNamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(194, 83)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.ControlLight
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
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'TxtNewBox
        '
        Me.TxtNewBox.Location = New System.Drawing.Point(112, 15)
        Me.TxtNewBox.Name = "TxtNewBox"
        Me.TxtNewBox.Size = New System.Drawing.Size(134, 20)
        Me.TxtNewBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Button Box Name"
        '
        'ButtonCombo
        '
        Me.ButtonCombo.DataSource = Me.ButtonBoxNamesBindingSource
        Me.ButtonCombo.DisplayMember = "ButtonBoxName"
        Me.ButtonCombo.FormattingEnabled = True
        Me.ButtonCombo.Location = New System.Drawing.Point(112, 49)
        Me.ButtonCombo.Name = "ButtonCombo"
        Me.ButtonCombo.Size = New System.Drawing.Size(134, 21)
        Me.ButtonCombo.TabIndex = 3
        Me.ButtonCombo.ValueMember = "ButtonBoxPageNumber"
        '
        'ButtonBoxNamesBindingSource
        '
        Me.ButtonBoxNamesBindingSource.DataMember = "ButtonBoxNames"
        Me.ButtonBoxNamesBindingSource.DataSource = Me.PlayoutDataSet1
        '
        'PlayoutDataSet1
        '
        Me.PlayoutDataSet1.DataSetName = "PlayoutDataSet1"
        Me.PlayoutDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BigButtonBoxNamesBindingSource
        '
        Me.BigButtonBoxNamesBindingSource.DataMember = "BigButtonBoxNames"
        Me.BigButtonBoxNamesBindingSource.DataSource = Me.PlayoutDataSet1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 26)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Select Button Box" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Delete"
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.SystemColors.Control
        Me.DeleteButton.Location = New System.Drawing.Point(253, 48)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(71, 23)
        Me.DeleteButton.TabIndex = 5
        Me.DeleteButton.Text = "Delete"
        Me.DeleteButton.UseVisualStyleBackColor = False
        '
        'ButtonBoxNamesTableAdapter
        '
        Me.ButtonBoxNamesTableAdapter.ClearBeforeFill = True
        '
        'BigButtonBoxNamesTableAdapter
        '
        Me.BigButtonBoxNamesTableAdapter.ClearBeforeFill = True
        '
        'ButtonMakeNewPage
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(352, 124)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtNewBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ButtonMakeNewPage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ButtonMakeNewPage"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ButtonBoxNamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigButtonBoxNamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TxtNewBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents PlayoutDataSet1 As ZalteVio.PlayoutDataSet1
    Friend WithEvents ButtonBoxNamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonBoxNamesTableAdapter As ZalteVio.PlayoutDataSet1TableAdapters.ButtonBoxNamesTableAdapter
    Friend WithEvents BigButtonBoxNamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BigButtonBoxNamesTableAdapter As ZalteVio.PlayoutDataSet1TableAdapters.BigButtonBoxNamesTableAdapter
End Class
