Imports System.ComponentModel
Imports System.Runtime.CompilerServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PlaylistControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent creates the grid, the menus and the data components declared below.
    ''' Until it runs these fields are Nothing, so nothing in the constructor may use them before
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the component container
        ' throws, so the control's own handle and resources are always released.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. So the container is only disposed on an explicit
            ' Dispose call, and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadEntirePlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadFutureHoursPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshAudioDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoloadPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertStackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearUpToSelectedRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertEventToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventsUserDefBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlayoutDataSet As ZalteVio.PlayoutDataSet
    Friend WithEvents EventsUserDefTableAdapter As ZalteVio.PlayoutDataSetTableAdapters.EventsUserDefTableAdapter
    Friend WithEvents InsertBreaknoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadAndRecueToLastPlayedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlaytimeDisplay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Artist As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurationDisplay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AudioID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Audiopath As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayStartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Intro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nextmarker As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayedAt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Completed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Positioninhour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalHour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XML As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalGenre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Genre3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tempo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mood As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Theme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChartPosition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem


    ''' <summary>
    ''' Defaults to False, so no log lines are written unless this is changed.
    ''' </summary>
    Dim debug As Boolean = False 'Enabled true will add loglines

    ''' <summary>
    ''' The table starts empty, with no columns or rows, until code fills it.
    ''' </summary>
    Dim EventsUserDefinable As New DataTable

    ''' <summary>
    ''' Being Private, this event can only be raised and handled inside this class. Unlike the
    ''' public events below, the host cannot subscribe to it.
    ''' </summary>
    Private Event ChangeTargetTimer As ChangeTargetTimerEventHandler


    Dim startup As Boolean = True

    '===========================
    '(public)   EventClearPlaylist
    '
    '   Leeg de Playlist en reset naar de root van alle huidige regels, aleen uitvoeren indien de playlist leeg is 
    '===========================
    Public Event EventClearPlaylist As EventClearPlaylistEventHandler

    '===========================
    '(public)   EventRefreshPlaylist
    '
    '   Leeg de Playlist en reset naar de root van alle huidige regels
    '===========================
    Public Event EventRefreshPlaylist As EventRefreshPlaylistEventHandler




    '=======================================
    '(public)   EventReloadFuturePlaylist
    '   
    '	Herladen van de playlist met vanaf de 1e onvolledige stack tot aan het einde
    '=======================================
    Public Event EventReloadFuturePlaylist As EventReloadFuturePlaylistEventHandler

    '============================
    '(public)   ReloadAndRecueToLastPlayed
    '
    '   Herladen van de playlist vanaf de 1e onvolledige stack tot aan het einde, waarna vanaf de laatse gedraaide nummer de playlist tot en met de
    '   1e onvolldige stack word gekopieerd.
    '============================
    Public Event ReloadAndRecueToLastPlayed As ReloadAndRecueToLastPlayedEventHandler

    '============================
    '(public) EventRefreshAudio
    '   Herlaad alle audiotracks uit de database en update de playlist (oa. durations, intro, end etc..)
    '============================
    Public Event EventRefreshAudio As EventRefreshAudioEventHandler

    '============================
    '(public)   EventRefreshAndRecuePlaylist
    '   reset en herlaad de XML opdrachten vanaf het eerste onvolledige stack regel tot aan het einde van de playlist
    '============================
    Public Event EventRefreshAndRecuePlaylist As EventRefreshAndRecuePlaylistEventHandler

End Class
