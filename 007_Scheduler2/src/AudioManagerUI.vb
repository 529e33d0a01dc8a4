' Declares the designer-held half of the partial AudioManager user control: the text columns of
' its data grid, the labels, export button, combo boxes and text box, and a block of class-level
' state. Every control is declared WithEvents, so handlers anywhere in the partial class can bind
' to its events with Handles clauses. The plain state fields are private to the class, apart from
' the public getdetect.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AudioManager
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each of these columns uses text box cells, so every value, including dates and counts, is
    ''' shown and edited as text.
    ''' </summary>
    Friend WithEvents Year As DataGridViewTextBoxColumn
    Friend WithEvents Album As DataGridViewTextBoxColumn
    Friend WithEvents DisplayTime As DataGridViewTextBoxColumn
    Friend WithEvents Notes As DataGridViewTextBoxColumn
    Friend WithEvents GenreOrder As DataGridViewTextBoxColumn
    Friend WithEvents CategoryOrder As DataGridViewTextBoxColumn
    Friend WithEvents LastScheduledNextTo As DataGridViewTextBoxColumn
    Friend WithEvents DateAdded As DataGridViewTextBoxColumn
    Friend WithEvents DateLastModified As DataGridViewTextBoxColumn
    Friend WithEvents DateLastPlayed As DataGridViewTextBoxColumn
    Friend WithEvents DateTimeValidFrom As DataGridViewTextBoxColumn
    Friend WithEvents DateTimeValidTo As DataGridViewTextBoxColumn
    Friend WithEvents Dayparting As DataGridViewTextBoxColumn
    Friend WithEvents DateLastScheduled As DataGridViewTextBoxColumn
    Friend WithEvents DisabledInAuto As DataGridViewTextBoxColumn
    Friend WithEvents Misc As DataGridViewTextBoxColumn
    Friend WithEvents Updated As DataGridViewTextBoxColumn
    Friend WithEvents EndType As DataGridViewTextBoxColumn
    Friend WithEvents Tempo As DataGridViewTextBoxColumn
    Friend WithEvents Mood As DataGridViewTextBoxColumn
    Friend WithEvents Theme As DataGridViewTextBoxColumn
    Friend WithEvents ChartPosition As DataGridViewTextBoxColumn
    Friend WithEvents MusicBrainzID As DataGridViewTextBoxColumn
    Friend WithEvents IntroSweeper As DataGridViewTextBoxColumn
    Friend WithEvents ISRC As DataGridViewTextBoxColumn
    Friend WithEvents ReplayGain As DataGridViewTextBoxColumn
    Friend WithEvents EndTime As DataGridViewTextBoxColumn
    Friend WithEvents TotalPlays As DataGridViewTextBoxColumn
    Friend WithEvents SocialMessage As DataGridViewTextBoxColumn
    Friend WithEvents URL As DataGridViewTextBoxColumn
    Friend WithEvents Label26 As Label
    Friend WithEvents Button_ExportList As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents FadePlayingComboBox As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents FadeDurationComboBox As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents DisplayTimeTxt As TextBox

    ''' <summary>
    ''' Dim at class scope makes these fields Private to AudioManager but shared by both halves of
    ''' the partial class. Integers start at 0, Booleans at False, and String and Object fields at
    ''' Nothing until they are assigned.
    ''' </summary>
    Dim scrolloffset As Integer
    Dim seek As Boolean
    Dim loaded As Boolean
    Dim filterstr As String
    Public getdetect As Integer
    Dim WriteToGrid As Boolean
    Dim CurrentEditingID As Integer
    Dim CurrentEditingRow As Integer
    Dim PreviousEditingRow As Integer
    Dim itemloading As Boolean
    Dim filesearch As String
    Dim filereplace As String
    Dim IgnoreSelectionChange As Object
    ''' <summary>
    ''' The DoWork handler of a BackgroundWorker runs on a thread-pool thread, so it must not touch
    ''' controls directly. ProgressChanged and RunWorkerCompleted return to the UI thread when
    ''' RunWorkerAsync was called from it.
    ''' </summary>
    Friend WithEvents selectaudio As System.ComponentModel.BackgroundWorker
End Class
