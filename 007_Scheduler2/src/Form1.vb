Imports System.Data.SqlClient
Imports log4net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every Form1 instance and any other class reading Form1.log write through one
    ''' logger. It holds Nothing until something assigns it, and a call through it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Public Shared log As log4net.ILog

    ''' <summary>
    ''' An Integer field starts at 0, so any check against it before a user logs in sees level 0.
    ''' </summary>
    Dim CurrentSecurityLevel As Integer

    'Used to remember which control requested one of my Child Forms
    'to open so that it can talk back with the values selected by the
    'user on the Child Form.
    Dim Source As System.Windows.Forms.Control

    ''' <summary>
    ''' Nothing until set, so code that reads it has to allow for Nothing.
    ''' </summary>
    Dim DDSource As System.Windows.Forms.Control
    ''' <summary>
    ''' Starts as Nothing, not an empty string. VB's = operator treats the two as equal, but calling
    ''' a member such as .Length on Nothing throws.
    ''' </summary>
    Dim DDsourcetxt As String

    ''' <summary>
    ''' These are public fields, so any code holding the form can overwrite them. Both start as
    ''' Nothing.
    ''' </summary>
    Public filesearch As String
    Public filereplace As String

#Region "Class level variable declarations for dataset fillers."

    'The declarations of form level DataTables and their corresponding Adapters
    'are here to allow them to be declared and seen from within many Subs.

    Private GenreTable As System.Data.DataTable

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Audit_MakeFile As System.Windows.Forms.Button
    ''' <summary>
    ''' The dialog is reused, so FileName still holds the previous choice when it is opened again. A
    ''' DialogResult of Cancel means no new file was chosen.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Tab_Settings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Save_But As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Filepath_Substitution As System.Windows.Forms.TextBox
    Friend WithEvents Filepath_Original As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_Listaudio As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GenreDelButton As System.Windows.Forms.Button
    Friend WithEvents GenreAddButton As System.Windows.Forms.Button
    Friend WithEvents GenreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenreListBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CatDelButton As System.Windows.Forms.Button
    Friend WithEvents CatAddButton As System.Windows.Forms.Button
    Friend WithEvents CatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatListBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox_Genres As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value is always an Integer between Minimum and Maximum as set in the designer. Setting it
    ''' outside that range in code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar_Artist As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox_UseShortArtist As System.Windows.Forms.CheckBox
    Friend WithEvents Label_SongSep As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Song As System.Windows.Forms.TrackBar
    Friend WithEvents Label_TitleSep As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Title As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' The separation labels sit beside the trackbars and show nothing on their own. Each one
    ''' changes only when code copies the trackbar value into it.
    ''' </summary>
    Friend WithEvents Label_ArtistSep As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DaypartSeparation As System.Windows.Forms.CheckBox
    Friend WithEvents Button_SetGenreDetails As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Tab_AutoScheduler2 As System.Windows.Forms.TabPage
    Friend WithEvents SchedulerV21 As Scheduler_2.SchedulerV2
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo_RandYearMax As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_RandYearMin As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents But_SaveYear As System.Windows.Forms.Button
    Friend WithEvents Lab_PlayLevel As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar values are Integers within the designer range. Any scaling to an audio level
    ''' happens wherever the value is read.
    ''' </summary>
    Friend WithEvents TrackBar_AudioLevel As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents But_SetLevel As System.Windows.Forms.Button
    Friend WithEvents Label_BuildDate As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Same as TxtPassword: masking affects display only, and Text returns what was typed.
    ''' </summary>
    Friend WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Friend WithEvents ListBox_Users As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox_UserLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Button_DelUser As System.Windows.Forms.Button
    Friend WithEvents Button_SetUser As System.Windows.Forms.Button
    Friend WithEvents Button_AddUser As System.Windows.Forms.Button
    Friend WithEvents TextBox_NewUser As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button_MaxSongFillDuration As System.Windows.Forms.Button
    ''' <summary>
    ''' Value is a Decimal held between Minimum and Maximum. It needs an explicit conversion before
    ''' use as an Integer, and any DecimalPlaces fraction is lost when it is converted.
    ''' </summary>
    Friend WithEvents NumericUpDown_MaxSongFillDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_HistoryReset As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The audit grid columns are DataGridViewTextBoxColumn, so every value shows as text. This
    ''' includes the flag-like FaderOpen and AirState columns.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
