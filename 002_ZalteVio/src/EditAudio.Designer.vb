<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditAudio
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditAudio))
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.OK_Button = New System.Windows.Forms.Button()
		Me.Cancel_Button = New System.Windows.Forms.Button()
		Me.CheckBoxHold = New System.Windows.Forms.CheckBox()
		Me.DayPartControl = New DaypartVisual.DayPsrtControl()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.DateValidTo = New System.Windows.Forms.DateTimePicker()
		Me.DateValidFrom = New System.Windows.Forms.DateTimePicker()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.AlbumTxt = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.SexCombo = New System.Windows.Forms.ComboBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.YearCombo = New System.Windows.Forms.ComboBox()
		Me.GenreCombo3 = New System.Windows.Forms.ComboBox()
		Me.GenreCombo2 = New System.Windows.Forms.ComboBox()
		Me.PRSLbl = New System.Windows.Forms.Label()
		Me.PRSTxt = New System.Windows.Forms.TextBox()
		Me.GenreLbl = New System.Windows.Forms.Label()
		Me.GenreCombo = New System.Windows.Forms.ComboBox()
		Me.CatagoryLbl = New System.Windows.Forms.Label()
		Me.CatagoryCombo = New System.Windows.Forms.ComboBox()
		Me.CatagoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.PlayoutDataSet = New ZalteVio.PlayoutDataSet()
		Me.AudioTitleLbl = New System.Windows.Forms.Label()
		Me.AudioArtistLbl = New System.Windows.Forms.Label()
		Me.AudioPathLbl = New System.Windows.Forms.Label()
		Me.AudioTitleTxt = New System.Windows.Forms.TextBox()
		Me.AudioArtistTxt = New System.Windows.Forms.TextBox()
		Me.AudioPathTxt = New System.Windows.Forms.TextBox()
		Me.ButPlayEnd = New System.Windows.Forms.Button()
		Me.NextTimeLbl2 = New System.Windows.Forms.Label()
		Me.IntroTimeLbl2 = New System.Windows.Forms.Label()
		Me.StartTimeLbl2 = New System.Windows.Forms.Label()
		Me.NextMarkBut = New System.Windows.Forms.Button()
		Me.SetIntroBut = New System.Windows.Forms.Button()
		Me.SetStartBut = New System.Windows.Forms.Button()
		Me.Player = New AudioPlayer2010.Player2010()
		Me.CatagoriesTableAdapter = New ZalteVio.PlayoutDataSetTableAdapters.CatagoriesTableAdapter()
		Me.PlayoutDataSet1 = New ZalteVio.PlayoutDataSet1()
		Me.GenresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.GenresTableAdapter = New ZalteVio.PlayoutDataSet1TableAdapters.GenresTableAdapter()
		Me.Label3 = New System.Windows.Forms.Label()
		CType(Me.CatagoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
		Me.TableLayoutPanel1.ColumnCount = 2
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(472, 457)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 1
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
		Me.TableLayoutPanel1.TabIndex = 0
		'
		'OK_Button
		'
		Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.OK_Button.BackColor = System.Drawing.Color.Lavender
		Me.OK_Button.Location = New System.Drawing.Point(477, 459)
		Me.OK_Button.Name = "OK_Button"
		Me.OK_Button.Size = New System.Drawing.Size(67, 23)
		Me.OK_Button.TabIndex = 0
		Me.OK_Button.Text = "OK"
		Me.OK_Button.UseVisualStyleBackColor = False
		'
		'Cancel_Button
		'
		Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Cancel_Button.BackColor = System.Drawing.Color.Lavender
		Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Cancel_Button.Location = New System.Drawing.Point(551, 459)
		Me.Cancel_Button.Name = "Cancel_Button"
		Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
		Me.Cancel_Button.TabIndex = 1
		Me.Cancel_Button.Text = "Cancel"
		Me.Cancel_Button.UseVisualStyleBackColor = False
		'
		'CheckBoxHold
		'
		Me.CheckBoxHold.AutoSize = True
		Me.CheckBoxHold.BackColor = System.Drawing.Color.Transparent
		Me.CheckBoxHold.ForeColor = System.Drawing.Color.White
		Me.CheckBoxHold.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.CheckBoxHold.Location = New System.Drawing.Point(339, 67)
		Me.CheckBoxHold.Name = "CheckBoxHold"
		Me.CheckBoxHold.Size = New System.Drawing.Size(63, 30)
		Me.CheckBoxHold.TabIndex = 168
		Me.CheckBoxHold.Text = "Item On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hold"
		Me.CheckBoxHold.UseVisualStyleBackColor = False
		'
		'DayPartControl
		'
		Me.DayPartControl.Location = New System.Drawing.Point(360, 190)
		Me.DayPartControl.Name = "DayPartControl"
		Me.DayPartControl.Size = New System.Drawing.Size(256, 227)
		Me.DayPartControl.TabIndex = 169
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label2.Location = New System.Drawing.Point(413, 107)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(52, 13)
		Me.Label2.TabIndex = 167
		Me.Label2.Text = "Valid To :"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label1.Location = New System.Drawing.Point(413, 66)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(62, 13)
		Me.Label1.TabIndex = 166
		Me.Label1.Text = "Valid From :"
		'
		'DateValidTo
		'
		Me.DateValidTo.CustomFormat = "HH:mm         dd MMMM yyyy"
		Me.DateValidTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.DateValidTo.Location = New System.Drawing.Point(416, 123)
		Me.DateValidTo.Name = "DateValidTo"
		Me.DateValidTo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DateValidTo.Size = New System.Drawing.Size(200, 20)
		Me.DateValidTo.TabIndex = 165
		'
		'DateValidFrom
		'
		Me.DateValidFrom.CustomFormat = "HH:mm         dd MMMM yyyy"
		Me.DateValidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.DateValidFrom.Location = New System.Drawing.Point(416, 82)
		Me.DateValidFrom.Name = "DateValidFrom"
		Me.DateValidFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DateValidFrom.Size = New System.Drawing.Size(200, 20)
		Me.DateValidFrom.TabIndex = 164
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.ForeColor = System.Drawing.Color.White
		Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label6.Location = New System.Drawing.Point(30, 156)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(42, 13)
		Me.Label6.TabIndex = 163
		Me.Label6.Text = "Album :"
		'
		'AlbumTxt
		'
		Me.AlbumTxt.Location = New System.Drawing.Point(77, 153)
		Me.AlbumTxt.Name = "AlbumTxt"
		Me.AlbumTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AlbumTxt.Size = New System.Drawing.Size(256, 20)
		Me.AlbumTxt.TabIndex = 162
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.ForeColor = System.Drawing.Color.White
		Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label5.Location = New System.Drawing.Point(281, 102)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(31, 13)
		Me.Label5.TabIndex = 161
		Me.Label5.Text = "Sex :"
		'
		'SexCombo
		'
		Me.SexCombo.DisplayMember = "Genre"
		Me.SexCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.SexCombo.FormattingEnabled = True
		Me.SexCombo.Items.AddRange(New Object() {"None Entered", "Male", "Female", "Duet", "Group"})
		Me.SexCombo.Location = New System.Drawing.Point(313, 99)
		Me.SexCombo.Name = "SexCombo"
		Me.SexCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SexCombo.Size = New System.Drawing.Size(71, 21)
		Me.SexCombo.TabIndex = 160
		Me.SexCombo.ValueMember = "Genre"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.ForeColor = System.Drawing.Color.White
		Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label4.Location = New System.Drawing.Point(185, 102)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(35, 13)
		Me.Label4.TabIndex = 159
		Me.Label4.Text = "Year :"
		'
		'YearCombo
		'
		Me.YearCombo.DisplayMember = "Genre"
		Me.YearCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.YearCombo.FormattingEnabled = True
		Me.YearCombo.Location = New System.Drawing.Point(221, 99)
		Me.YearCombo.Name = "YearCombo"
		Me.YearCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.YearCombo.Size = New System.Drawing.Size(57, 21)
		Me.YearCombo.TabIndex = 158
		Me.YearCombo.ValueMember = "Genre"
		'
		'GenreCombo3
		'
		Me.GenreCombo3.DisplayMember = "Genre"
		Me.GenreCombo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.GenreCombo3.FormattingEnabled = True
		Me.GenreCombo3.Location = New System.Drawing.Point(289, 126)
		Me.GenreCombo3.Name = "GenreCombo3"
		Me.GenreCombo3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GenreCombo3.Size = New System.Drawing.Size(100, 21)
		Me.GenreCombo3.TabIndex = 157
		Me.GenreCombo3.ValueMember = "Genre"
		'
		'GenreCombo2
		'
		Me.GenreCombo2.DisplayMember = "Genre"
		Me.GenreCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.GenreCombo2.FormattingEnabled = True
		Me.GenreCombo2.Location = New System.Drawing.Point(183, 126)
		Me.GenreCombo2.Name = "GenreCombo2"
		Me.GenreCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GenreCombo2.Size = New System.Drawing.Size(100, 21)
		Me.GenreCombo2.TabIndex = 156
		Me.GenreCombo2.ValueMember = "Genre"
		'
		'PRSLbl
		'
		Me.PRSLbl.AutoSize = True
		Me.PRSLbl.BackColor = System.Drawing.Color.Transparent
		Me.PRSLbl.ForeColor = System.Drawing.Color.White
		Me.PRSLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.PRSLbl.Location = New System.Drawing.Point(357, 44)
		Me.PRSLbl.Name = "PRSLbl"
		Me.PRSLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PRSLbl.Size = New System.Drawing.Size(56, 13)
		Me.PRSLbl.TabIndex = 155
		Me.PRSLbl.Text = "PRS Info :"
		'
		'PRSTxt
		'
		Me.PRSTxt.Location = New System.Drawing.Point(416, 43)
		Me.PRSTxt.Multiline = True
		Me.PRSTxt.Name = "PRSTxt"
		Me.PRSTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PRSTxt.Size = New System.Drawing.Size(177, 20)
		Me.PRSTxt.TabIndex = 154
		'
		'GenreLbl
		'
		Me.GenreLbl.AutoSize = True
		Me.GenreLbl.BackColor = System.Drawing.Color.Transparent
		Me.GenreLbl.ForeColor = System.Drawing.Color.White
		Me.GenreLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.GenreLbl.Location = New System.Drawing.Point(31, 129)
		Me.GenreLbl.Name = "GenreLbl"
		Me.GenreLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GenreLbl.Size = New System.Drawing.Size(42, 13)
		Me.GenreLbl.TabIndex = 153
		Me.GenreLbl.Text = "Genre :"
		'
		'GenreCombo
		'
		Me.GenreCombo.DisplayMember = "Genre"
		Me.GenreCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.GenreCombo.FormattingEnabled = True
		Me.GenreCombo.Location = New System.Drawing.Point(77, 126)
		Me.GenreCombo.Name = "GenreCombo"
		Me.GenreCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GenreCombo.Size = New System.Drawing.Size(100, 21)
		Me.GenreCombo.TabIndex = 152
		Me.GenreCombo.ValueMember = "Genre"
		'
		'CatagoryLbl
		'
		Me.CatagoryLbl.AutoSize = True
		Me.CatagoryLbl.BackColor = System.Drawing.Color.Transparent
		Me.CatagoryLbl.ForeColor = System.Drawing.Color.White
		Me.CatagoryLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.CatagoryLbl.Location = New System.Drawing.Point(19, 102)
		Me.CatagoryLbl.Name = "CatagoryLbl"
		Me.CatagoryLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CatagoryLbl.Size = New System.Drawing.Size(55, 13)
		Me.CatagoryLbl.TabIndex = 151
		Me.CatagoryLbl.Text = "Category :"
		'
		'CatagoryCombo
		'
		Me.CatagoryCombo.DataSource = Me.CatagoriesBindingSource
		Me.CatagoryCombo.DisplayMember = "Catagories"
		Me.CatagoryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CatagoryCombo.FormattingEnabled = True
		Me.CatagoryCombo.Location = New System.Drawing.Point(77, 99)
		Me.CatagoryCombo.Name = "CatagoryCombo"
		Me.CatagoryCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CatagoryCombo.Size = New System.Drawing.Size(100, 21)
		Me.CatagoryCombo.TabIndex = 150
		'
		'CatagoriesBindingSource
		'
		Me.CatagoriesBindingSource.DataMember = "Catagories"
		Me.CatagoriesBindingSource.DataSource = Me.PlayoutDataSet
		'
		'PlayoutDataSet
		'
		Me.PlayoutDataSet.DataSetName = "PlayoutDataSet"
		Me.PlayoutDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'AudioTitleLbl
		'
		Me.AudioTitleLbl.AutoSize = True
		Me.AudioTitleLbl.BackColor = System.Drawing.Color.Transparent
		Me.AudioTitleLbl.ForeColor = System.Drawing.Color.White
		Me.AudioTitleLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.AudioTitleLbl.Location = New System.Drawing.Point(42, 75)
		Me.AudioTitleLbl.Name = "AudioTitleLbl"
		Me.AudioTitleLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AudioTitleLbl.Size = New System.Drawing.Size(33, 13)
		Me.AudioTitleLbl.TabIndex = 149
		Me.AudioTitleLbl.Text = "Title :"
		'
		'AudioArtistLbl
		'
		Me.AudioArtistLbl.AutoSize = True
		Me.AudioArtistLbl.BackColor = System.Drawing.Color.Transparent
		Me.AudioArtistLbl.ForeColor = System.Drawing.Color.White
		Me.AudioArtistLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.AudioArtistLbl.Location = New System.Drawing.Point(39, 46)
		Me.AudioArtistLbl.Name = "AudioArtistLbl"
		Me.AudioArtistLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AudioArtistLbl.Size = New System.Drawing.Size(36, 13)
		Me.AudioArtistLbl.TabIndex = 148
		Me.AudioArtistLbl.Text = "Artist :"
		'
		'AudioPathLbl
		'
		Me.AudioPathLbl.AutoSize = True
		Me.AudioPathLbl.BackColor = System.Drawing.Color.Transparent
		Me.AudioPathLbl.ForeColor = System.Drawing.Color.White
		Me.AudioPathLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.AudioPathLbl.Location = New System.Drawing.Point(10, 20)
		Me.AudioPathLbl.Name = "AudioPathLbl"
		Me.AudioPathLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AudioPathLbl.Size = New System.Drawing.Size(65, 13)
		Me.AudioPathLbl.TabIndex = 147
		Me.AudioPathLbl.Text = "Audio Path :"
		'
		'AudioTitleTxt
		'
		Me.AudioTitleTxt.Location = New System.Drawing.Point(77, 72)
		Me.AudioTitleTxt.Name = "AudioTitleTxt"
		Me.AudioTitleTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AudioTitleTxt.Size = New System.Drawing.Size(256, 20)
		Me.AudioTitleTxt.TabIndex = 146
		'
		'AudioArtistTxt
		'
		Me.AudioArtistTxt.BackColor = System.Drawing.SystemColors.Window
		Me.AudioArtistTxt.Location = New System.Drawing.Point(77, 43)
		Me.AudioArtistTxt.Name = "AudioArtistTxt"
		Me.AudioArtistTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AudioArtistTxt.Size = New System.Drawing.Size(256, 20)
		Me.AudioArtistTxt.TabIndex = 145
		'
		'AudioPathTxt
		'
		Me.AudioPathTxt.Location = New System.Drawing.Point(77, 17)
		Me.AudioPathTxt.Name = "AudioPathTxt"
		Me.AudioPathTxt.ReadOnly = True
		Me.AudioPathTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AudioPathTxt.Size = New System.Drawing.Size(521, 20)
		Me.AudioPathTxt.TabIndex = 144
		'
		'ButPlayEnd
		'
		Me.ButPlayEnd.BackColor = System.Drawing.Color.Red
		Me.ButPlayEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.ButPlayEnd.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ButPlayEnd.Location = New System.Drawing.Point(254, 459)
		Me.ButPlayEnd.Name = "ButPlayEnd"
		Me.ButPlayEnd.Size = New System.Drawing.Size(78, 25)
		Me.ButPlayEnd.TabIndex = 176
		Me.ButPlayEnd.Text = "Play Last 15s"
		Me.ButPlayEnd.UseVisualStyleBackColor = False
		'
		'NextTimeLbl2
		'
		Me.NextTimeLbl2.BackColor = System.Drawing.Color.White
		Me.NextTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.NextTimeLbl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.NextTimeLbl2.Location = New System.Drawing.Point(265, 440)
		Me.NextTimeLbl2.Name = "NextTimeLbl2"
		Me.NextTimeLbl2.Size = New System.Drawing.Size(57, 16)
		Me.NextTimeLbl2.TabIndex = 175
		Me.NextTimeLbl2.Text = "0"
		Me.NextTimeLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'IntroTimeLbl2
		'
		Me.IntroTimeLbl2.BackColor = System.Drawing.Color.White
		Me.IntroTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.IntroTimeLbl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.IntroTimeLbl2.Location = New System.Drawing.Point(175, 440)
		Me.IntroTimeLbl2.Name = "IntroTimeLbl2"
		Me.IntroTimeLbl2.Size = New System.Drawing.Size(57, 16)
		Me.IntroTimeLbl2.TabIndex = 174
		Me.IntroTimeLbl2.Text = "0"
		Me.IntroTimeLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'StartTimeLbl2
		'
		Me.StartTimeLbl2.BackColor = System.Drawing.Color.White
		Me.StartTimeLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.StartTimeLbl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.StartTimeLbl2.Location = New System.Drawing.Point(84, 440)
		Me.StartTimeLbl2.Name = "StartTimeLbl2"
		Me.StartTimeLbl2.Size = New System.Drawing.Size(57, 16)
		Me.StartTimeLbl2.TabIndex = 173
		Me.StartTimeLbl2.Text = "0"
		Me.StartTimeLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'NextMarkBut
		'
		Me.NextMarkBut.BackColor = System.Drawing.Color.Red
		Me.NextMarkBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
		Me.NextMarkBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.NextMarkBut.Location = New System.Drawing.Point(256, 396)
		Me.NextMarkBut.Name = "NextMarkBut"
		Me.NextMarkBut.Size = New System.Drawing.Size(75, 43)
		Me.NextMarkBut.TabIndex = 171
		Me.NextMarkBut.Text = "Set Next Marker"
		Me.NextMarkBut.UseVisualStyleBackColor = False
		'
		'SetIntroBut
		'
		Me.SetIntroBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.SetIntroBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
		Me.SetIntroBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.SetIntroBut.Location = New System.Drawing.Point(166, 396)
		Me.SetIntroBut.Name = "SetIntroBut"
		Me.SetIntroBut.Size = New System.Drawing.Size(75, 43)
		Me.SetIntroBut.TabIndex = 170
		Me.SetIntroBut.Text = "Set Intro"
		Me.SetIntroBut.UseVisualStyleBackColor = False
		'
		'SetStartBut
		'
		Me.SetStartBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.SetStartBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
		Me.SetStartBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.SetStartBut.Location = New System.Drawing.Point(75, 396)
		Me.SetStartBut.Name = "SetStartBut"
		Me.SetStartBut.Size = New System.Drawing.Size(75, 43)
		Me.SetStartBut.TabIndex = 172
		Me.SetStartBut.Text = "Set Start Point"
		Me.SetStartBut.UseVisualStyleBackColor = False
		'
		'Player
		'
		Me.Player.AllowDrop = True
		Me.Player.BackColor = System.Drawing.Color.Transparent
		Me.Player.BackgroundImage = CType(resources.GetObject("Player.BackgroundImage"), System.Drawing.Image)
		Me.Player.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.Player.EjectAtEnd = False
		Me.Player.FaderOpen = False
		Me.Player.Location = New System.Drawing.Point(77, 179)
		Me.Player.Name = "Player"
		Me.Player.NextStatus = False
		Me.Player.SequenceState = False
		Me.Player.Size = New System.Drawing.Size(254, 202)
		Me.Player.TabIndex = 177
		Me.Player.Tag = "2"
		Me.Player.VisibleCue = True
		Me.Player.VisibleSeqDump = True
		Me.Player.VTDuckLev = 10
		'
		'CatagoriesTableAdapter
		'
		Me.CatagoriesTableAdapter.ClearBeforeFill = True
		'
		'PlayoutDataSet1
		'
		Me.PlayoutDataSet1.DataSetName = "PlayoutDataSet1"
		Me.PlayoutDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'GenresBindingSource
		'
		Me.GenresBindingSource.DataMember = "Genres"
		Me.GenresBindingSource.DataSource = Me.PlayoutDataSet1
		'
		'GenresTableAdapter
		'
		Me.GenresTableAdapter.ClearBeforeFill = True
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.ForeColor = System.Drawing.Color.White
		Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label3.Location = New System.Drawing.Point(358, 174)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(81, 13)
		Me.Label3.TabIndex = 178
		Me.Label3.Text = "Hours valid for :"
		'
		'EditAudio
		'
		Me.AcceptButton = Me.OK_Button
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.Black
		Me.BackgroundImage = My.Resources.Resources.bottompanel2large_Bk
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.CancelButton = Me.Cancel_Button
		Me.ClientSize = New System.Drawing.Size(637, 504)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Cancel_Button)
		Me.Controls.Add(Me.OK_Button)
		Me.Controls.Add(Me.Player)
		Me.Controls.Add(Me.ButPlayEnd)
		Me.Controls.Add(Me.NextTimeLbl2)
		Me.Controls.Add(Me.IntroTimeLbl2)
		Me.Controls.Add(Me.StartTimeLbl2)
		Me.Controls.Add(Me.NextMarkBut)
		Me.Controls.Add(Me.SetIntroBut)
		Me.Controls.Add(Me.SetStartBut)
		Me.Controls.Add(Me.CheckBoxHold)
		Me.Controls.Add(Me.DayPartControl)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.DateValidTo)
		Me.Controls.Add(Me.DateValidFrom)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.AlbumTxt)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.SexCombo)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.YearCombo)
		Me.Controls.Add(Me.GenreCombo3)
		Me.Controls.Add(Me.GenreCombo2)
		Me.Controls.Add(Me.PRSLbl)
		Me.Controls.Add(Me.PRSTxt)
		Me.Controls.Add(Me.GenreLbl)
		Me.Controls.Add(Me.GenreCombo)
		Me.Controls.Add(Me.CatagoryLbl)
		Me.Controls.Add(Me.CatagoryCombo)
		Me.Controls.Add(Me.AudioTitleLbl)
		Me.Controls.Add(Me.AudioArtistLbl)
		Me.Controls.Add(Me.AudioPathLbl)
		Me.Controls.Add(Me.AudioTitleTxt)
		Me.Controls.Add(Me.AudioArtistTxt)
		Me.Controls.Add(Me.AudioPathTxt)
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "EditAudio"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Edit Audio Metadata"
		Me.TopMost = True
		CType(Me.CatagoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PlayoutDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PlayoutDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents OK_Button As System.Windows.Forms.Button
	Friend WithEvents Cancel_Button As System.Windows.Forms.Button
	Friend WithEvents CheckBoxHold As System.Windows.Forms.CheckBox
	Friend WithEvents DayPartControl As DaypartVisual.DayPsrtControl
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents DateValidTo As System.Windows.Forms.DateTimePicker
	Friend WithEvents DateValidFrom As System.Windows.Forms.DateTimePicker
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents AlbumTxt As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents SexCombo As System.Windows.Forms.ComboBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents YearCombo As System.Windows.Forms.ComboBox
	Friend WithEvents GenreCombo3 As System.Windows.Forms.ComboBox
	Friend WithEvents GenreCombo2 As System.Windows.Forms.ComboBox
	Friend WithEvents PRSLbl As System.Windows.Forms.Label
	Friend WithEvents PRSTxt As System.Windows.Forms.TextBox
	Friend WithEvents GenreLbl As System.Windows.Forms.Label
	Friend WithEvents GenreCombo As System.Windows.Forms.ComboBox
	Friend WithEvents CatagoryLbl As System.Windows.Forms.Label
	Friend WithEvents CatagoryCombo As System.Windows.Forms.ComboBox
	Friend WithEvents AudioTitleLbl As System.Windows.Forms.Label
	Friend WithEvents AudioArtistLbl As System.Windows.Forms.Label
	Friend WithEvents AudioPathLbl As System.Windows.Forms.Label
	Friend WithEvents AudioTitleTxt As System.Windows.Forms.TextBox
	Friend WithEvents AudioArtistTxt As System.Windows.Forms.TextBox
	Friend WithEvents AudioPathTxt As System.Windows.Forms.TextBox
	Friend WithEvents ButPlayEnd As System.Windows.Forms.Button
	Friend WithEvents NextTimeLbl2 As System.Windows.Forms.Label
	Friend WithEvents IntroTimeLbl2 As System.Windows.Forms.Label
	Friend WithEvents StartTimeLbl2 As System.Windows.Forms.Label
	Friend WithEvents NextMarkBut As System.Windows.Forms.Button
	Friend WithEvents SetIntroBut As System.Windows.Forms.Button
	Friend WithEvents SetStartBut As System.Windows.Forms.Button
	Friend WithEvents Player As AudioPlayer2010.Player2010
	Friend WithEvents PlayoutDataSet As ZalteVio.PlayoutDataSet
	Friend WithEvents CatagoriesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents CatagoriesTableAdapter As ZalteVio.PlayoutDataSetTableAdapters.CatagoriesTableAdapter
	Friend WithEvents PlayoutDataSet1 As ZalteVio.PlayoutDataSet1
	Friend WithEvents GenresBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents GenresTableAdapter As ZalteVio.PlayoutDataSet1TableAdapters.GenresTableAdapter
	Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
