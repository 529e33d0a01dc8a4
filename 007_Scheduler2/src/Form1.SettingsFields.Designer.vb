Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxStationName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownButtonBoxY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownButtonBoxX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_SetButtonBoxSize As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents CatagoriesTableAdapter1 As Scheduler_2.playoutDataSetTableAdapters.CatagoriesTableAdapter
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxVTFolder As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownVTDuck As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonVTSet As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button_SetTempoThemes As System.Windows.Forms.Button
    Friend WithEvents Label_AdsRuntime As System.Windows.Forms.Label
    Friend WithEvents Tab_StackBuilder As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents StackBuilder1 As Scheduler_2.StackBuilder
    Friend WithEvents GenresTableAdapter1 As Scheduler_2.playoutDataSetTableAdapters.GenresTableAdapter
    Friend WithEvents RelatedArtistsBindingSource As BindingSource
    Friend WithEvents RelatedArtistsTableAdapter As Scheduler_2.playoutDataSetTableAdapters.RelatedArtistsTableAdapter
    Friend WithEvents PlaylistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlaylistTableAdapter As Scheduler_2.playoutDataSetTableAdapters.PlaylistTableAdapter
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ButtonSetTemplate As System.Windows.Forms.Button
    Friend WithEvents ComboBox_ManualTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Connectedto As System.Windows.Forms.Label
    Friend WithEvents Label_StationSlogan As System.Windows.Forms.Label
    Friend WithEvents Label_StationName As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents Button_Category_BackColour As Button
    Friend WithEvents Button_Category_ForeCol As Button
    Friend WithEvents Category_SampleText As TextBox
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents CheckBox_Autolock As CheckBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents NumericUpDownFadeDuration As NumericUpDown
End Class
