<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ButtonConfig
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
        Me.GridButton1 = New GridButtons.GridButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadButFile = New System.Windows.Forms.RadioButton()
        Me.RadButColl = New System.Windows.Forms.RadioButton()
        Me.RadButEvent = New System.Windows.Forms.RadioButton()
        Me.RadButBox = New System.Windows.Forms.RadioButton()
        Me.CollectionComboBox = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Events = New System.Windows.Forms.ComboBox()
        Me.buttoncombobox = New System.Windows.Forms.ComboBox()
        Me.NewPageButton = New System.Windows.Forms.Button()
        Me.BackColourButton = New System.Windows.Forms.Button()
        Me.ForeColourButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.FileListControl1 = New FileListControl()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'GridButton1
        '
        Me.GridButton1.ButtonBackColour = System.Drawing.Color.Blue
        Me.GridButton1.ButtonDisplayText = ""
        Me.GridButton1.ButtonDisplayTime = ""
        Me.GridButton1.ButtonFilePath = 0
        Me.GridButton1.ButtonForeColour = System.Drawing.Color.White
        Me.GridButton1.ButtonTimeDisplay = False
        Me.GridButton1.Location = New System.Drawing.Point(12, 12)
        Me.GridButton1.Name = "GridButton1"
        Me.GridButton1.Size = New System.Drawing.Size(120, 91)
        Me.GridButton1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(145, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Button text"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(145, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(235, 20)
        Me.TextBox1.TabIndex = 1
        '
        'BackColourButton
        '
        Me.BackColourButton.Location = New System.Drawing.Point(145, 58)
        Me.BackColourButton.Name = "BackColourButton"
        Me.BackColourButton.Size = New System.Drawing.Size(115, 23)
        Me.BackColourButton.TabIndex = 2
        Me.BackColourButton.Text = "Back Colour..."
        '
        'ForeColourButton
        '
        Me.ForeColourButton.Location = New System.Drawing.Point(265, 58)
        Me.ForeColourButton.Name = "ForeColourButton"
        Me.ForeColourButton.Size = New System.Drawing.Size(115, 23)
        Me.ForeColourButton.TabIndex = 3
        Me.ForeColourButton.Text = "Text Colour..."
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(145, 84)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(115, 23)
        Me.ClearButton.TabIndex = 4
        Me.ClearButton.Text = "Clear Button"
        '
        'RadButFile
        '
        Me.RadButFile.AutoSize = True
        Me.RadButFile.Location = New System.Drawing.Point(12, 115)
        Me.RadButFile.Name = "RadButFile"
        Me.RadButFile.TabIndex = 5
        Me.RadButFile.Text = "Audio item (pick below)"
        '
        'RadButColl
        '
        Me.RadButColl.AutoSize = True
        Me.RadButColl.Location = New System.Drawing.Point(12, 142)
        Me.RadButColl.Name = "RadButColl"
        Me.RadButColl.TabIndex = 6
        Me.RadButColl.Text = "Collection"
        '
        'CollectionComboBox
        '
        Me.CollectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CollectionComboBox.Location = New System.Drawing.Point(130, 140)
        Me.CollectionComboBox.Name = "CollectionComboBox"
        Me.CollectionComboBox.Size = New System.Drawing.Size(250, 21)
        Me.CollectionComboBox.TabIndex = 7
        '
        'RadButEvent
        '
        Me.RadButEvent.AutoSize = True
        Me.RadButEvent.Location = New System.Drawing.Point(12, 169)
        Me.RadButEvent.Name = "RadButEvent"
        Me.RadButEvent.TabIndex = 8
        Me.RadButEvent.Text = "Event"
        '
        'ComboBox_Events
        '
        Me.ComboBox_Events.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Events.Location = New System.Drawing.Point(130, 167)
        Me.ComboBox_Events.Name = "ComboBox_Events"
        Me.ComboBox_Events.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_Events.TabIndex = 9
        '
        'RadButBox
        '
        Me.RadButBox.AutoSize = True
        Me.RadButBox.Location = New System.Drawing.Point(12, 196)
        Me.RadButBox.Name = "RadButBox"
        Me.RadButBox.TabIndex = 10
        Me.RadButBox.Text = "Link to page"
        '
        'buttoncombobox
        '
        Me.buttoncombobox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.buttoncombobox.Location = New System.Drawing.Point(130, 194)
        Me.buttoncombobox.Name = "buttoncombobox"
        Me.buttoncombobox.Size = New System.Drawing.Size(250, 21)
        Me.buttoncombobox.TabIndex = 11
        '
        'NewPageButton
        '
        Me.NewPageButton.Location = New System.Drawing.Point(386, 193)
        Me.NewPageButton.Name = "NewPageButton"
        Me.NewPageButton.Size = New System.Drawing.Size(80, 23)
        Me.NewPageButton.TabIndex = 12
        Me.NewPageButton.Text = "Pages..."
        '
        'FileListControl1
        '
        Me.FileListControl1.Location = New System.Drawing.Point(12, 225)
        Me.FileListControl1.Name = "FileListControl1"
        Me.FileListControl1.Size = New System.Drawing.Size(454, 330)
        Me.FileListControl1.TabIndex = 13
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(310, 565)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 14
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(391, 565)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 15
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'ButtonConfig
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(478, 598)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.FileListControl1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.ForeColourButton)
        Me.Controls.Add(Me.BackColourButton)
        Me.Controls.Add(Me.NewPageButton)
        Me.Controls.Add(Me.buttoncombobox)
        Me.Controls.Add(Me.ComboBox_Events)
        Me.Controls.Add(Me.CollectionComboBox)
        Me.Controls.Add(Me.RadButBox)
        Me.Controls.Add(Me.RadButEvent)
        Me.Controls.Add(Me.RadButColl)
        Me.Controls.Add(Me.RadButFile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GridButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ButtonConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Button Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridButton1 As GridButtons.GridButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadButFile As System.Windows.Forms.RadioButton
    Friend WithEvents RadButColl As System.Windows.Forms.RadioButton
    Friend WithEvents RadButEvent As System.Windows.Forms.RadioButton
    Friend WithEvents RadButBox As System.Windows.Forms.RadioButton
    Friend WithEvents CollectionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Events As System.Windows.Forms.ComboBox
    Friend WithEvents buttoncombobox As System.Windows.Forms.ComboBox
    Friend WithEvents NewPageButton As System.Windows.Forms.Button
    Friend WithEvents BackColourButton As System.Windows.Forms.Button
    Friend WithEvents ForeColourButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents FileListControl1 As FileListControl
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
