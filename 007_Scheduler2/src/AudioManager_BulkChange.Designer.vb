<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AudioManager_BulkChange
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
        Me.CheckBox_Genre1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Genre1 = New System.Windows.Forms.ComboBox()
        Me.GenresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayoutDataSet = New Scheduler_2.playoutDataSet()
        Me.GenresTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.GenresTableAdapter()
        Me.ComboBox_Genre2 = New System.Windows.Forms.ComboBox()
        Me.GenresBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox_Genre2 = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Genre3 = New System.Windows.Forms.ComboBox()
        Me.GenresBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox_Genre3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Album = New System.Windows.Forms.CheckBox()
        Me.TextBox_Album = New System.Windows.Forms.TextBox()
        Me.CheckBox_ValidFrom = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ValidTo = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker_ValidFrom = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_ValidTo = New System.Windows.Forms.DateTimePicker()
        Me.TextBox_Artist = New System.Windows.Forms.TextBox()
        Me.CheckBox_Artist = New System.Windows.Forms.CheckBox()
        Me.TextBox_Title = New System.Windows.Forms.TextBox()
        Me.CheckBox_Title = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Year = New System.Windows.Forms.ComboBox()
        Me.CheckBox_Year = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Category = New System.Windows.Forms.ComboBox()
        Me.CatagoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatagoriesTableAdapter = New Scheduler_2.playoutDataSetTableAdapters.CatagoriesTableAdapter()
        Me.CheckBox_Category = New System.Windows.Forms.CheckBox()
        Me.ComboBox_OnHold = New System.Windows.Forms.ComboBox()
        Me.CheckBox_OnHold = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenresBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenresBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatagoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(146, 364)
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
        'CheckBox_Genre1
        '
        Me.CheckBox_Genre1.AutoSize = True
        Me.CheckBox_Genre1.Location = New System.Drawing.Point(221, 122)
        Me.CheckBox_Genre1.Name = "CheckBox_Genre1"
        Me.CheckBox_Genre1.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox_Genre1.TabIndex = 1
        Me.CheckBox_Genre1.Text = "Genre 1"
        Me.CheckBox_Genre1.UseVisualStyleBackColor = True
        '
        'ComboBox_Genre1
        '
        Me.ComboBox_Genre1.DataSource = Me.GenresBindingSource
        Me.ComboBox_Genre1.DisplayMember = "Genre"
        Me.ComboBox_Genre1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Genre1.FormattingEnabled = True
        Me.ComboBox_Genre1.Location = New System.Drawing.Point(94, 119)
        Me.ComboBox_Genre1.Name = "ComboBox_Genre1"
        Me.ComboBox_Genre1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Genre1.TabIndex = 2
        '
        'GenresBindingSource
        '
        Me.GenresBindingSource.DataMember = "Genres"
        Me.GenresBindingSource.DataSource = Me.PlayoutDataSet
        '
        'PlayoutDataSet
        '
        Me.PlayoutDataSet.DataSetName = "playoutDataSet"
        Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GenresTableAdapter
        '
        Me.GenresTableAdapter.ClearBeforeFill = True
        '
        'ComboBox_Genre2
        '
        Me.ComboBox_Genre2.DataSource = Me.GenresBindingSource1
        Me.ComboBox_Genre2.DisplayMember = "Genre"
        Me.ComboBox_Genre2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Genre2.FormattingEnabled = True
        Me.ComboBox_Genre2.Location = New System.Drawing.Point(94, 146)
        Me.ComboBox_Genre2.Name = "ComboBox_Genre2"
        Me.ComboBox_Genre2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Genre2.TabIndex = 4
        '
        'GenresBindingSource1
        '
        Me.GenresBindingSource1.DataMember = "Genres"
        Me.GenresBindingSource1.DataSource = Me.PlayoutDataSet
        '
        'CheckBox_Genre2
        '
        Me.CheckBox_Genre2.AutoSize = True
        Me.CheckBox_Genre2.Location = New System.Drawing.Point(221, 149)
        Me.CheckBox_Genre2.Name = "CheckBox_Genre2"
        Me.CheckBox_Genre2.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox_Genre2.TabIndex = 3
        Me.CheckBox_Genre2.Text = "Genre 2"
        Me.CheckBox_Genre2.UseVisualStyleBackColor = True
        '
        'ComboBox_Genre3
        '
        Me.ComboBox_Genre3.DataSource = Me.GenresBindingSource2
        Me.ComboBox_Genre3.DisplayMember = "Genre"
        Me.ComboBox_Genre3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Genre3.FormattingEnabled = True
        Me.ComboBox_Genre3.Location = New System.Drawing.Point(94, 173)
        Me.ComboBox_Genre3.Name = "ComboBox_Genre3"
        Me.ComboBox_Genre3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Genre3.TabIndex = 6
        '
        'GenresBindingSource2
        '
        Me.GenresBindingSource2.DataMember = "Genres"
        Me.GenresBindingSource2.DataSource = Me.PlayoutDataSet
        '
        'CheckBox_Genre3
        '
        Me.CheckBox_Genre3.AutoSize = True
        Me.CheckBox_Genre3.Location = New System.Drawing.Point(221, 176)
        Me.CheckBox_Genre3.Name = "CheckBox_Genre3"
        Me.CheckBox_Genre3.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox_Genre3.TabIndex = 5
        Me.CheckBox_Genre3.Text = "Genre 3"
        Me.CheckBox_Genre3.UseVisualStyleBackColor = True
        '
        'CheckBox_Album
        '
        Me.CheckBox_Album.AutoSize = True
        Me.CheckBox_Album.Location = New System.Drawing.Point(221, 200)
        Me.CheckBox_Album.Name = "CheckBox_Album"
        Me.CheckBox_Album.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox_Album.TabIndex = 7
        Me.CheckBox_Album.Text = "Album"
        Me.CheckBox_Album.UseVisualStyleBackColor = True
        '
        'TextBox_Album
        '
        Me.TextBox_Album.Location = New System.Drawing.Point(15, 197)
        Me.TextBox_Album.Name = "TextBox_Album"
        Me.TextBox_Album.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Album.TabIndex = 8
        '
        'CheckBox_ValidFrom
        '
        Me.CheckBox_ValidFrom.AutoSize = True
        Me.CheckBox_ValidFrom.Location = New System.Drawing.Point(221, 227)
        Me.CheckBox_ValidFrom.Name = "CheckBox_ValidFrom"
        Me.CheckBox_ValidFrom.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox_ValidFrom.TabIndex = 9
        Me.CheckBox_ValidFrom.Text = "Valid From"
        Me.CheckBox_ValidFrom.UseVisualStyleBackColor = True
        '
        'CheckBox_ValidTo
        '
        Me.CheckBox_ValidTo.AutoSize = True
        Me.CheckBox_ValidTo.Location = New System.Drawing.Point(221, 253)
        Me.CheckBox_ValidTo.Name = "CheckBox_ValidTo"
        Me.CheckBox_ValidTo.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox_ValidTo.TabIndex = 10
        Me.CheckBox_ValidTo.Text = "Valid To"
        Me.CheckBox_ValidTo.UseVisualStyleBackColor = True
        '
        'DateTimePicker_ValidFrom
        '
        Me.DateTimePicker_ValidFrom.CustomFormat = "HH:mm         dd MMMM yyyy"
        Me.DateTimePicker_ValidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker_ValidFrom.Location = New System.Drawing.Point(15, 225)
        Me.DateTimePicker_ValidFrom.Name = "DateTimePicker_ValidFrom"
        Me.DateTimePicker_ValidFrom.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_ValidFrom.TabIndex = 11
        '
        'DateTimePicker_ValidTo
        '
        Me.DateTimePicker_ValidTo.CustomFormat = "HH:mm         dd MMMM yyyy"
        Me.DateTimePicker_ValidTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker_ValidTo.Location = New System.Drawing.Point(15, 249)
        Me.DateTimePicker_ValidTo.Name = "DateTimePicker_ValidTo"
        Me.DateTimePicker_ValidTo.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_ValidTo.TabIndex = 12
        '
        'TextBox_Artist
        '
        Me.TextBox_Artist.Location = New System.Drawing.Point(15, 33)
        Me.TextBox_Artist.Name = "TextBox_Artist"
        Me.TextBox_Artist.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Artist.TabIndex = 14
        '
        'CheckBox_Artist
        '
        Me.CheckBox_Artist.AutoSize = True
        Me.CheckBox_Artist.Location = New System.Drawing.Point(221, 36)
        Me.CheckBox_Artist.Name = "CheckBox_Artist"
        Me.CheckBox_Artist.Size = New System.Drawing.Size(49, 17)
        Me.CheckBox_Artist.TabIndex = 13
        Me.CheckBox_Artist.Text = "Artist"
        Me.CheckBox_Artist.UseVisualStyleBackColor = True
        '
        'TextBox_Title
        '
        Me.TextBox_Title.Location = New System.Drawing.Point(15, 59)
        Me.TextBox_Title.Name = "TextBox_Title"
        Me.TextBox_Title.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Title.TabIndex = 16
        '
        'CheckBox_Title
        '
        Me.CheckBox_Title.AutoSize = True
        Me.CheckBox_Title.Location = New System.Drawing.Point(221, 62)
        Me.CheckBox_Title.Name = "CheckBox_Title"
        Me.CheckBox_Title.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox_Title.TabIndex = 15
        Me.CheckBox_Title.Text = "Title"
        Me.CheckBox_Title.UseVisualStyleBackColor = True
        '
        'ComboBox_Year
        '
        Me.ComboBox_Year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Year.FormattingEnabled = True
        Me.ComboBox_Year.Location = New System.Drawing.Point(141, 275)
        Me.ComboBox_Year.Name = "ComboBox_Year"
        Me.ComboBox_Year.Size = New System.Drawing.Size(74, 21)
        Me.ComboBox_Year.TabIndex = 17
        '
        'CheckBox_Year
        '
        Me.CheckBox_Year.AutoSize = True
        Me.CheckBox_Year.Location = New System.Drawing.Point(221, 278)
        Me.CheckBox_Year.Name = "CheckBox_Year"
        Me.CheckBox_Year.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox_Year.TabIndex = 18
        Me.CheckBox_Year.Text = "Year"
        Me.CheckBox_Year.UseVisualStyleBackColor = True
        '
        'ComboBox_Category
        '
        Me.ComboBox_Category.DataSource = Me.CatagoriesBindingSource
        Me.ComboBox_Category.DisplayMember = "Catagories"
        Me.ComboBox_Category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Category.FormattingEnabled = True
        Me.ComboBox_Category.Location = New System.Drawing.Point(92, 88)
        Me.ComboBox_Category.Name = "ComboBox_Category"
        Me.ComboBox_Category.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_Category.TabIndex = 19
        '
        'CatagoriesBindingSource
        '
        Me.CatagoriesBindingSource.DataMember = "Catagories"
        Me.CatagoriesBindingSource.DataSource = Me.PlayoutDataSet
        '
        'CatagoriesTableAdapter
        '
        Me.CatagoriesTableAdapter.ClearBeforeFill = True
        '
        'CheckBox_Category
        '
        Me.CheckBox_Category.AutoSize = True
        Me.CheckBox_Category.Location = New System.Drawing.Point(221, 92)
        Me.CheckBox_Category.Name = "CheckBox_Category"
        Me.CheckBox_Category.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox_Category.TabIndex = 20
        Me.CheckBox_Category.Text = "Category"
        Me.CheckBox_Category.UseVisualStyleBackColor = True
        '
        'ComboBox_OnHold
        '
        Me.ComboBox_OnHold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_OnHold.FormattingEnabled = True
        Me.ComboBox_OnHold.Items.AddRange(New Object() {"False", "True"})
        Me.ComboBox_OnHold.Location = New System.Drawing.Point(141, 303)
        Me.ComboBox_OnHold.Name = "ComboBox_OnHold"
        Me.ComboBox_OnHold.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox_OnHold.TabIndex = 21
        '
        'CheckBox_OnHold
        '
        Me.CheckBox_OnHold.AutoSize = True
        Me.CheckBox_OnHold.Location = New System.Drawing.Point(219, 305)
        Me.CheckBox_OnHold.Name = "CheckBox_OnHold"
        Me.CheckBox_OnHold.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox_OnHold.TabIndex = 22
        Me.CheckBox_OnHold.Text = "On Hold"
        Me.CheckBox_OnHold.UseVisualStyleBackColor = True
        '
        'AudioManager_BulkChange
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(304, 405)
        Me.Controls.Add(Me.CheckBox_OnHold)
        Me.Controls.Add(Me.ComboBox_OnHold)
        Me.Controls.Add(Me.CheckBox_Category)
        Me.Controls.Add(Me.ComboBox_Category)
        Me.Controls.Add(Me.CheckBox_Year)
        Me.Controls.Add(Me.ComboBox_Year)
        Me.Controls.Add(Me.TextBox_Title)
        Me.Controls.Add(Me.CheckBox_Title)
        Me.Controls.Add(Me.TextBox_Artist)
        Me.Controls.Add(Me.CheckBox_Artist)
        Me.Controls.Add(Me.DateTimePicker_ValidTo)
        Me.Controls.Add(Me.DateTimePicker_ValidFrom)
        Me.Controls.Add(Me.CheckBox_ValidTo)
        Me.Controls.Add(Me.CheckBox_ValidFrom)
        Me.Controls.Add(Me.TextBox_Album)
        Me.Controls.Add(Me.CheckBox_Album)
        Me.Controls.Add(Me.ComboBox_Genre3)
        Me.Controls.Add(Me.CheckBox_Genre3)
        Me.Controls.Add(Me.ComboBox_Genre2)
        Me.Controls.Add(Me.CheckBox_Genre2)
        Me.Controls.Add(Me.ComboBox_Genre1)
        Me.Controls.Add(Me.CheckBox_Genre1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AudioManager_BulkChange"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bulk Change"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenresBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenresBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatagoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Genre1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Genre1 As System.Windows.Forms.ComboBox
    Friend WithEvents PlayoutDataSet As Scheduler_2.playoutDataSet
    Friend WithEvents GenresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GenresTableAdapter As Scheduler_2.playoutDataSetTableAdapters.GenresTableAdapter
    Friend WithEvents ComboBox_Genre2 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Genre2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Genre3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Genre3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Album As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Album As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_ValidFrom As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ValidTo As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker_ValidFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_ValidTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox_Artist As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Artist As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Title As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Title As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Year As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Year As System.Windows.Forms.CheckBox
    Friend WithEvents GenresBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GenresBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox_Category As System.Windows.Forms.ComboBox
    Friend WithEvents CatagoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatagoriesTableAdapter As Scheduler_2.playoutDataSetTableAdapters.CatagoriesTableAdapter
    Friend WithEvents CheckBox_Category As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_OnHold As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_OnHold As System.Windows.Forms.CheckBox
End Class
