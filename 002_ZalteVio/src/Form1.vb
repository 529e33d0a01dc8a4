' Declares the designer-side half of a playout form: its timers, custom buttons, dataset and table
' adapters, two Winsock UDP endpoints, a keyboard hook listener, background workers with string
' queues, and the playback, shuffle, rebroadcast and watchdog state fields. The constructor only
' calls InitializeComponent, and Dispose releases the components container before handing off to
' the base form. Most fields are created by their initializers when the form is constructed, so
' they already exist when InitializeComponent runs.
Imports CButtonLib
Imports System.Management
Imports ZalteVio.PlayoutDataSet
Imports Winsock_Orcas
Imports System.Data.SqlClient
Imports AudioPlayer2010
Imports AudioToText1.BASS
Imports AudioToText
Imports MouseKeyboardActivityMonitor
Imports gCursor
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports Un4seen
Imports System.Threading
Imports System.ComponentModel
Imports System.Timers
Imports ZalteVio.Form2
Imports System.Drawing.Drawing2D
Imports System.Net.NetworkInformation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only calls InitializeComponent; VB field initializers run before this body, so the workers,
    ''' queues and rebroadcasters below are already constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True) and only
            ' if the container was ever created; a finalizer call skips them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer_SerialSend As System.Windows.Forms.Timer
    Friend WithEvents But_ExtProg1 As CButtonLib.CButton
    Friend WithEvents But_ExtProg2 As CButtonLib.CButton
    Friend WithEvents PlayoutDataSet1 As ZalteVio.PlayoutDataSet1
    Friend WithEvents GenresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GenresTableAdapter As ZalteVio.PlayoutDataSet1TableAdapters.GenresTableAdapter
    Friend WithEvents But_OnAir As CButtonLib.CButton
    Friend WithEvents UDPClock As Winsock_Orcas.Winsock
    Friend WithEvents AudioTableAdapter As ZalteVio.PlayoutDataSetTableAdapters.AudioTableAdapter
    Friend WithEvents Timer_Watchdog As System.Windows.Forms.Timer
    Friend WithEvents UDPGPITX As Winsock_Orcas.Winsock

    ''' <summary>
    ''' Declared without a type, so with Option Strict off this is an Object holding a Boolean, and
    ''' comparisons on it are late-bound.
    ''' </summary>
    Public debugmode = False
    ''' <summary>
    ''' Created as a field initializer, so the listener exists from construction onward; WithEvents
    ''' lets its events be wired with Handles clauses.
    ''' </summary>
    Private WithEvents KeyboardE As New KeyboardHookListener(New WinApi.GlobalHooker)

    ''' <summary>
    ''' A Microsoft.VisualBasic Collection, whose items are indexed from 1, not 0.
    ''' </summary>
    Public players As New Collection

    Public dragdropsource As String
    Public PlaylistAutoStartTime As String
    Public PlaylistNewHourStartTime As String
    Private AutoMode As Boolean = False
    Public audiotable As New System.Data.DataTable ' playlist table

    Public CurrentBacktimeInfo As BacktimingInfo = New BacktimingInfo

    Public LastUDPSent As String

    Private logtowrite As New Queue(Of String)
    Private automationpaused As Boolean
    Private OnAirTally As Boolean
    Private timercount As Integer

    Private WithEvents sendstatus As New BackgroundWorker


    Public WithEvents GetAudio As New BackgroundWorker
    Private WithEvents UpdatePlayedAt As New BackgroundWorker
    Private WithEvents UpdatePlaylistPlayed As New BackgroundWorker
    Private WithEvents performcalculations As New BackgroundWorker


    Private WithEvents SendClockUDP As New BackgroundWorker
    ''' <summary>
    ''' Queue(Of String) hands back commands in the order they were added.
    ''' </summary>
    Private UDPClockCommandQueue As New Queue(Of String)
    Private WithEvents SendGPIUDP As New BackgroundWorker
    Private UDPGPICommandQueue As New Queue(Of String)

    Public toprowofplaylist As Integer
    Public playlisthitlocation As DataGridView.HitTestInfo
    Public oldrow As Integer
    Public newrow As Integer
    Private CurrentSecurityLevel As Integer


    ''' <summary>
    ''' Typed Object but initialised to a boxed Boolean, so tests on it are late-bound.
    ''' </summary>
    Private FileUpdatePending As Object = False
    Private systemclosing As Boolean



    Public systemstarting As Boolean = True
    Public AutoloadPlaylist As Boolean = True
    Private SentTrackEnding As Boolean = False
    Private WorkstationName As String = ""
    Private lastbuttonpressed As Integer
    Public ExtLineInActive As Boolean
    Private SerialOutQueue As New Queue(Of String)
    Private TrackEndActive As Boolean

    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 16 flags, indices 0 to 15.
    ''' </summary>
    Private GPIpreviousstate(15) As Boolean

    Public DateBuild As Date
    Public DateStartApp As Date

    ''' <summary>
    ''' Dim at class level makes these Private fields, starting at False and 0.
    ''' </summary>
    Dim StartNextTrack As Boolean
    Dim MaxSongFillDuration As Integer
    Dim FadeDuration As Integer


    Private GreyLook As Boolean = True

    Private AutoScrollToTopOfLog As Boolean = False


    Private UseCache As Boolean = False
    Private WithEvents CacheCopier As New BackgroundWorker
    Public filesearch As String
    Public filereplace As String

    Public Rebroadcaster0 As New libZPlay.ZPlay()
    Public Rebroadcaster1 As New libZPlay.ZPlay()
    Public Rebroadcaster2 As New libZPlay.ZPlay()

    ''' <summary>
    ''' Three flags, indices 0 to 2, one per index of the three Rebroadcaster fields above.
    ''' </summary>
    Public RebroadcasterState(2) As Boolean


    ''' <summary>
    ''' Read from settings once at construction; later changes to the setting do not reach this
    ''' field unless it is reassigned.
    ''' </summary>
    Private ShuffleMode As Boolean = My.Settings.ShuffleEnabled
    Private ShuffleJinglesequence As Integer = 3
    Private ShuffleCurrentPosition As Integer
    Private ShuffleJingleCategory As String = ""
    Private ShuffleMusicGenres As String
    Private ShuffleActive As Boolean = False
    Public HD As Boolean = False
    Public TargetTimer As String = ""

    Public DemoMode As Boolean = False
    Private DemoCounter As Integer = 0


    Public VTFolder As String



    Public MicLive As Boolean
    Public fsize As Integer = 10



    ''' <summary>
    ''' Private fields that start at 0 and are later updated by watchdog code.
    ''' </summary>
    Dim WatchdogCounter As Integer
    Dim WatchdogPlayPosition As Double

End Class
