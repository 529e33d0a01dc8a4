' Runs the main window's startup. It fixes the thread culture, loads lookup and audio tables from
' the database, then sizes and skins the form for an HD, widescreen or default layout, taking
' tuning values from My.Settings and GetExternalString. It then wires the four players to shared
' event handlers and opens the playback devices, the GPI serial port, the UDP and TCP links and
' three wave-in rebroadcasters, before applying command-line switches and building the
' shuffle-mode genre filter. Order matters: culture comes before any date or number conversion,
' shuffle mode is checked before playlist autoload, and a failed Collections fill exits before the
' rest of startup runs.
Imports System.Threading
Imports System.Data.OleDb
Imports Un4seen.Bass
Imports WaveGraph
Imports AudioPlayer2010
Imports System.Net
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.IO
Imports System.Globalization
Imports AudioLibrary
Imports ZalteVio.PlayoutDataSet
Imports ZalteVio.PlayoutDataSetTableAdapters
Imports ZalteVio.ZalteVio
Imports System.ComponentModel
Imports ZalteVio.libZPlay
Imports ZalteVio.ZPlay
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Management

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, with the splash screen labels updated as stages finish; any
    ''' step that throws outside a Try block stops the rest of the load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' en-GB is set first so that CDate below and the later numeric conversions of external
        ' strings parse day/month order and decimals the same way on every machine.
        Dim cultureInfo As New System.Globalization.CultureInfo("en-GB")
        Thread.CurrentThread.CurrentCulture = cultureInfo

        Me.GenresTableAdapter.Fill(Me.PlayoutDataSet1.Genres)
        Me.CatagoriesTableAdapter1.Fill(PlayoutDataSetMain.Catagories)

        WriteLog("***************** PROGRAM START *********************")
        DateStartApp = Now
        SplashScreen.Label_Loading.Text = "System Starting...."
        ' The executable's linker timestamp becomes the build date logged at startup and sent by
        ' UpdateWeb.
        Dim rms As Date = CDate(SplashScreen.RetrieveLinkerTimestamp(Application.ExecutablePath).ToString)
        DateBuild = rms
        WriteSystemInfoToLog()

        But_ExtProg1.Visible = False
        But_ExtProg2.Visible = False
        'EXTERNAL PROGRAMS

        If GetExternalString("DatabaseSchema", "") = "1.04" Then
            'All OK
        Else
            ' Any schema value other than "1.04" only warns, and startup carries on.
            MsgBox("Incorrect Database Version.  Some functions may not work correctly.")
        End If

        AutoScrollToTopOfLog = My.Settings.AutoScroll
        'HD overall

        HD = My.Settings.EnableHD
        GreyLook = My.Settings.EnableGreyLook

        ' HD layout: a fixed 1920x1080 form, with the bottom bar at Top 1020 and its controls on
        ' the 1037 row. The HDPanel is created in code rather than in the designer.
        If HD = True Then

            'full screen 1920x1080 for HD

            Me.Size = New System.Drawing.Size(1920, 1080)


            PictureBox1.Size = New System.Drawing.Size(1900, 820)


            PictureBox3.Size = New System.Drawing.Size(1900, 55)
            PictureBox3.Top = 1020

            Lab_ServerState.Location = New System.Drawing.Point(1750, 1037)
            QuickRecord1.Location = New System.Drawing.Point(350, 1037)
            But_OnAir.Location = New System.Drawing.Point(1650, 1037)
            Txt_Registeredto.Location = New System.Drawing.Point(35, 1037)


            PictureBox2.Top = 910
            TimeLbl.Top = 950
            DateLbl.Top = 970


            PushButtonControl1.Top = 910
            ButtonBox1.Left = 1030
            ButtonBox1.Size = New System.Drawing.Size(850, 780)
            FileListControl1.Left = 1030

            FileListControl1.Size = New System.Drawing.Size(850, 700)
            DirectFilePlayBox1.Left = 1030
            PlaylistControl1.Size = New System.Drawing.Size(990, 670)
            HistoryWindow.Size = New System.Drawing.Size(990, 670)

            Dim newinfobox As HDPanel = New HDPanel
            newinfobox.Left = 1020
            newinfobox.Top = 2
            newinfobox.Name = "HDPanel1"

            ' Only the panel's image is set here; the other grey colours are applied in the
            ' GreyLook block further down, which runs after either layout.
            If GreyLook = True Then newinfobox.BackgroundImage = My.Resources.BottomPanelGrey

            Me.Controls.Add(newinfobox)

            PlaylistControl1.PlaylistWindow.Columns("Intro").Visible = True

            ' In HD the external-program buttons are moved onto the bottom bar. The settings label
            ' becomes the caption and the settings path is kept in Tag.
            If My.Settings.Prog1Enabled = True Then
                But_ExtProg1.Location = New System.Drawing.Point(1350, 1037)
                But_ExtProg1.Visible = True
                But_ExtProg1.Text = My.Settings.Prog1Label
                But_ExtProg1.Tag = My.Settings.Prog1Path
            End If



            If My.Settings.Prog2Enabled = True Then
                But_ExtProg2.Location = New System.Drawing.Point(1500, 1037)
                But_ExtProg2.Visible = True
                But_ExtProg2.Text = My.Settings.Prog2Label
                But_ExtProg2.Tag = My.Settings.Prog2Path
            End If

        Else
        End If


        ' Widescreen applies only when HD is off, so with both settings on, the HD layout wins.
        ' With neither on, the designer layout is kept.
        If My.Settings.widescreen = True And HD = False Then
            'widescreen 1280x800 for 16x9 screen
            Me.Size = New System.Drawing.Size(1280, 800)
            PictureBox1.Size = New System.Drawing.Size(1272, 531)


            DirectFilePlayBox1.Left = 881
            FileListControl1.Left = 881
            ButtonBox1.Left = 881

            PlaylistControl1.Size = New System.Drawing.Size(847, 420)
            HistoryWindow.Size = New System.Drawing.Size(847, 420)

            PictureBox3.Size = New System.Drawing.Size(1272, 50)
            Lab_ServerState.Location = New System.Drawing.Point(1100, 742)
            But_OnAir.Location = New System.Drawing.Point(1000, 740)

            Dim newinfobox As Infobox = New Infobox
            newinfobox.Left = 1017
            newinfobox.Top = 2
            newinfobox.Name = "Infobox1"


            If GreyLook = True Then newinfobox.BackgroundImage = My.Resources.EmbossWindowGrey

            Me.Controls.Add(newinfobox)


            ' Shifts the push buttons 256 pixels right of their designer position to use the wider
            ' form.
            PushButtonControl1.Left = PushButtonControl1.Left + 256

            PlaylistControl1.PlaylistWindow.Columns("Intro").Visible = True


            ' Unlike the HD branch, the buttons keep their designer locations here; only
            ' visibility, caption and Tag change.
            If My.Settings.Prog1Enabled = True Then
                But_ExtProg1.Visible = True
                But_ExtProg1.Text = My.Settings.Prog1Label
                But_ExtProg1.Tag = My.Settings.Prog1Path
            End If

            If My.Settings.Prog2Enabled = True Then
                But_ExtProg2.Visible = True
                But_ExtProg2.Text = My.Settings.Prog2Label
                But_ExtProg2.Tag = My.Settings.Prog2Path
            End If

        End If
        ' Grey skin pass for whichever layout was chosen. Every visible surface, including the
        ' four players, editor, voice-track players and button boxes, gets the same #4D4D4D face
        ' colour.
        If GreyLook = True Then
            Dim GreyFace As Color = ColorTranslator.FromHtml("#4D4D4D")

            PictureBox1.Image = My.Resources.BottomPanelGrey
            PictureBox3.Image = My.Resources.BottomBarGrey

            PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage


            PushButtonControl1.BackColor = GreyFace
            TimeLbl.BackColor = GreyFace
            DateLbl.BackColor = GreyFace
            PictureBox2.BackColor = GreyFace


            FileListControl1.BackColor = GreyFace
            FileListControl1.DataGridAudio.BackgroundColor = GreyFace
            FileListControl1.GenreCombo.BackColor = GreyFace
            FileListControl1.YearCombo.BackColor = GreyFace
            FileListControl1.ComboBox1.BackColor = GreyFace
            FileListControl1.Label5.ForeColor = Color.Gray
            FileListControl1.DataGridAudio.RowsDefaultCellStyle.BackColor = GreyFace
            FileListControl1.DataGridAudio.AlternatingRowsDefaultCellStyle.BackColor = Color.DimGray
            QuickRecord1.BackColor = GreyFace
            ButtonBox1.BackColor = GreyFace


            Player1.SetGray()
            Player2.SetGray()
            Player3.SetGray()
            Player4.SetGray()


            LoadStack.BackColor = GreyFace
            EditAudio.BackgroundImage = My.Resources.BottomPanelGrey
            EditAudio.Player.SetGray()
            EditWindow.BackColor = GreyFace
            VoiceTrack.BackColor = GreyFace
            VoiceTrack.VTPlayer1.SetGray()
            VoiceTrack.VTPlayer2.SetGray()

            PlaylistControl1.PlaylistWindow.BackgroundColor = GreyFace
            ButtonMakeNewPage.BackColor = GreyFace
            ButtonConfig.BackColor = GreyFace
            ButtonConfig.FileListControl1.BackColor = GreyFace
            ButtonBox1.BackColor = GreyFace
            BigButtonBox.BackColor = GreyFace


        End If


        ' The fade length is read in milliseconds, with 2000 as the default passed to
        ' GetExternalString.
        FadeDuration = GetExternalString("FadeDuration", 2000)
        WriteLog("Fade Duration set to " & FadeDuration & "ms")

        ' If either the column or the row count is blank, the 3 by 5 default is used for both, so
        ' one value is never applied without the other.
        If GetExternalString("ButtonBoxColumns", "") = "" Or GetExternalString("ButtonBoxRows", "") = "" Then
            ButtonBox1.SetupButtons(3, 5)
        Else
            ButtonBox1.SetupButtons(GetExternalString("ButtonBoxColumns", ""), GetExternalString("ButtonBoxRows", ""))
        End If

        ' A stored point size of 0 means unset. For example, 0 becomes a 10-point font, which is
        ' then shared by the playlist, file list and history grids.
        fsize = My.Settings.PlaylistFontPoint
        If fsize = 0 Then fsize = 10

        WriteLog("Font size for Playlist set to : " & fsize)

        Dim fontForPlaylist As Font = New Font(PlaylistControl1.Font.FontFamily, CType(fsize, Single), FontStyle.Regular, GraphicsUnit.Point)
        PlaylistControl1.PlaylistWindow.RowsDefaultCellStyle.Font = fontForPlaylist
        FileListControl1.DataGridAudio.RowsDefaultCellStyle.Font = fontForPlaylist
        HistoryWindow.DataGridView1.RowsDefaultCellStyle.Font = fontForPlaylist
        HistoryWindow.SetRowHeight(fsize)
        PlaylistControl1.SetColumnsResizeState(My.Settings.UnlockPlaylistColumns)


        ' Collections is the first fill inside a Try. If it fails, the SQL server is treated as
        ' unreachable: systemclosing is set, the UI thread is ended and nothing after this point
        ' runs.
        Try
            CollectionsTableAdapter.Fill(PlayoutDataSetMain.Collections)
        Catch ex As Exception
            MsgBox("Error connecting to server.  Check SQL server is running.")
            systemclosing = True
            Application.ExitThread()
            Exit Sub
        End Try
        SplashScreen.Label_Loading.Text = "Loading settings...."
        CurrentBacktimeInfo.ListOfBacktimeDurations = New List(Of Double)
        checklicensecode()
        SplashScreen.Label_Loading.Text = "License valid...."

        DeleteOldLogFiles()
        SplashScreen.Label_Loading.Text = "Deleted old log files...."

        ' The ID primary key lets later code look up audio rows by ID with Rows.Find.
        FillAudioTable(False)
        Dim newcolumns(0) As DataColumn
        newcolumns(0) = audiotable.Columns("ID")
        audiotable.PrimaryKey = New DataColumn() {audiotable.Columns("ID")}
        ' Path substitutions are read before the players are configured below, where filesearch
        ' and filereplace are copied into each player.
        GetAudioPathSubstitutions()
        MaxSongFillDuration = GetExternalString("MaxSongFillDuration", "")
        ' A result of 0 falls back to 60; the value is in seconds, as the later log line states.
        If MaxSongFillDuration = 0 Then MaxSongFillDuration = 60
        UsersTableAdapter1.Fill(PlayoutDataSetMain.Users)

        WriteLog("Filled Audio Table")
        FileListControl1.fillaudio()

        WriteLog("Filled Playlist Table")

        SplashScreen.Label_Loading.Text = "Loading audio tables...."

        ' Shuffle mode disables four playlist menu entries (indexes 8 to 11) and turns off
        ' playlist autoload. It must run before the autoload check below, or the saved playlist
        ' would still load.
        If ShuffleMode = True Then
            PlaylistControl1.PlaylistWindowMenu1.Items.Item(8).Enabled = False
            PlaylistControl1.PlaylistWindowMenu1.Items.Item(9).Enabled = False
            PlaylistControl1.PlaylistWindowMenu1.Items.Item(10).Enabled = False
            PlaylistControl1.PlaylistWindowMenu1.Items.Item(11).Enabled = False
            My.Settings.Autoloadplaylist = False

        End If

        If My.Settings.Autoloadplaylist = True Then
            PlaylistControl1_ReloadAndRecueToLastPlayed()
            PlaylistControl1.SetAutoLoad(True)
        Else
            PlaylistControl1.SetAutoLoad(False)
        End If

        SplashScreen.Label_Loading.Text = "Loading playlist...."
        KeyboardE.Start()



        ' players is a VB Collection, so Player1 to Player4 are items 1 to 4, the indexes
        ' Player_seq relies on.
        players.Add(Player1, Nothing, Nothing, Nothing)
        players.Add(Player2, Nothing, Nothing, Nothing)
        players.Add(Player3, Nothing, Nothing, Nothing)
        players.Add(Player4, Nothing, Nothing, Nothing)
        ' All four players share the same handlers, so each handler must tell players apart by its
        ' sender.
        For Each Newplayer As Player2010 In players
            AddHandler Newplayer.DragDrop, AddressOf player_dragdrop
            AddHandler Newplayer.DragEnter, AddressOf Player_DragEnter
            AddHandler Newplayer.SeqPressed, AddressOf Player_seq
            AddHandler Newplayer.FileLabelClick, AddressOf Player_Clicktime
            AddHandler Newplayer.LoadItem, AddressOf Player_LoadItem
            AddHandler Newplayer.DragDropActive, AddressOf player_dragactive
            AddHandler Newplayer.NextItem, AddressOf player_next
            AddHandler Newplayer.StateChanged, AddressOf player_statechange
            AddHandler Newplayer.EventLogFromPlayer, AddressOf player_eventlog
            AddHandler Newplayer.AudioDumped, AddressOf player_audiodumped
            AddHandler Newplayer.ItemChange, AddressOf player_itemchange
            AddHandler Newplayer.TrackEndingOn, AddressOf player_trackendingon
            AddHandler Newplayer.TrackEndingOff, AddressOf player_trackendingoff
            Newplayer.SequenceState = False

            Newplayer.Filepath_Search = filesearch
            Newplayer.Filepath_Replace = filereplace
            ' Buffer sizes under 100 are ignored and the player's own default is kept.
            If My.Settings.AudioBufferSize >= 100 Then Newplayer.Buffersize = My.Settings.AudioBufferSize
        Next

        Player1.InitialisePlaybackDevice(My.Settings.Player1Device)
        Player2.InitialisePlaybackDevice(My.Settings.Player2Device)
        Player3.InitialisePlaybackDevice(My.Settings.Player3Device)
        Player4.InitialisePlaybackDevice(My.Settings.Player4Device)

        Dim vtduck As Integer


        ' One ducking level, with a default of "0", is applied to all four players.
        vtduck = GetExternalString("VTDucking", "0")
        Player1.VTDuckLev = vtduck
        Player2.VTDuckLev = vtduck
        Player3.VTDuckLev = vtduck
        Player4.VTDuckLev = vtduck
        WriteLog("VT Ducking Level set to " & vtduck)
        VTFolder = GetExternalString("VTFolder", "")
        WriteLog("VT Folder set to " & VTFolder)

        WriteLog("Added Players")

        ' The GPI box on the configured COM port is sent a fixed series of command strings, eight
        ' of them numbered 01 to 08. The pause after each of the ten writes holds the UI thread
        ' for about five seconds. Any failure, such as a missing port, is only logged, and startup
        ' continues without GPI.
        Try

            AudioSettings.ComboBox_GPIComPort.Text = My.Settings.GPIComport
            SerialPortGPIBox.PortName = My.Settings.GPIComport
            SerialPortGPIBox.Open()

            SerialPortGPIBox.Write("CMS" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("CIC1" + vbCrLf)
            Thread.Sleep(500)

            SerialPortGPIBox.Write("WO01N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO02N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO03N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO04N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO05N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO06N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO07N3" + vbCrLf)
            Thread.Sleep(500)
            SerialPortGPIBox.Write("WO08N3" + vbCrLf)
            Thread.Sleep(500)
        Catch ex As Exception
            WriteLog(ex.Message)
        End Try

        If My.Settings.ClockIP <> "" Then UDPClock.RemoteHost = My.Settings.ClockIP
        If My.Settings.GPIUDPAddress <> "" Then UDPGPITX.RemoteHost = My.Settings.GPIUDPAddress

        ' The clock port from settings is used only when it is below 4000; otherwise the
        ' component's existing port is kept.
        If My.Settings.ClockPort < 4000 Then UDPClock.RemotePort = My.Settings.ClockPort

        UDPRX.Listen()
        TCPClient.Connect(My.Settings.ServerHost, 12346)

        FileListControl1.Hide() 'Prevents focus jumping around

        ' \AUTO starts playout only when the playlist has rows. It loads and plays item 1, turns
        ' on Player1's sequencing, pumps messages so the player can update, and then switches the
        ' push buttons and AutoMode to automatic.
        If My.Application.CommandLineArgs.Contains("\AUTO") And PlaylistControl1.PlaylistWindow.RowCount > 0 Then

            LoadAndGo(1, True, True, True, -1, False, 0, -1.0R, False)

            Player1.SequenceState = True

            Application.DoEvents()


            PushButtonControl1.SetAuto(True, True)
            AutoMode = True

        End If


        If My.Application.CommandLineArgs.Contains("\NOFULLSCREEN") Then
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

        End If

        If My.Application.CommandLineArgs.Contains("\ONAIR") Then
            Set_OnAirTally(True)
        End If

        If My.Application.CommandLineArgs.Contains("\DEBUG") Then
            debugmode = True
        End If



        PushButtonControl1.HideLargeButtonBox(My.Settings.BigButtonBoxVisible)
        QuickRecord1.Visible = My.Settings.QuickRecordVisible

        ' The file list is shown and then hidden again. With the earlier Hide, this keeps focus
        ' from jumping while the controls are created.
        FileListControl1.Show()

        FileListControl1.Hide()

        ButtonBox1.loadbuttons(1)

        WriteLog("MaxSongFillDuration set to " & MaxSongFillDuration & " seconds")

        ' Each rebroadcaster outputs on Player1's device and takes its input from its own
        ' configured wave-in source, opened as a live wave-in stream.
        Rebroadcaster0.SetWaveOutDevice(My.Settings.Player1Device)

        Rebroadcaster0.SetWaveInDevice(My.Settings.SourceRebroadcaster)
        Rebroadcaster0.OpenFile("wavein://", libZPlay.TStreamFormat.sfWaveIn)

        Rebroadcaster1.SetWaveOutDevice(My.Settings.Player1Device)

        Rebroadcaster1.SetWaveInDevice(My.Settings.SourceRebroadcaster1)
        Rebroadcaster1.OpenFile("wavein://", libZPlay.TStreamFormat.sfWaveIn)

        Rebroadcaster2.SetWaveOutDevice(My.Settings.Player1Device)

        Rebroadcaster2.SetWaveInDevice(My.Settings.SourceRebroadcaster2)
        Rebroadcaster2.OpenFile("wavein://", libZPlay.TStreamFormat.sfWaveIn)

        If ShuffleMode = True Then
            PushButtonControl1.ShuffleMode = True
            WriteLog("Shufflemode selectable.")
            ' The production category is stored as an ID in settings and is turned into its name
            ' here for logging and for later use.
            ShuffleJinglesequence = My.Settings.ShuffleProdAfterMusic
            WriteLog("Shufflemode - Production after every " & ShuffleJinglesequence & " songs.")

            ShuffleJingleCategory = CatagoriesTableAdapter1.GetNameFromID(My.Settings.ShuffleProductionCategory)
            Dim sArr() As String

            WriteLog("Shufflemode - " & ShuffleJingleCategory & " selected as production choice.")

            ' Builds a filter from "|"-separated genre IDs that matches each genre in any of the
            ' three genre columns. For example, "3|7" gives the Genre/Genre2/Genre3 like clauses
            ' for genre 3, then " Or", then the same clauses for genre 7. Empty pieces, such as
            ' those from a trailing "|", are skipped.
            Dim shuffleprodgenres As String = My.Settings.ShuffleMusicGenres
            sArr = shuffleprodgenres.Split(CChar("|"))
            Dim stemp As String
            For Each stemp In sArr
                If stemp <> "" Then
                    Dim genrename As String = ReturnGenreNameFromID(stemp)
                    ' An unknown ID becomes "%", which in a LIKE clause matches any genre.
                    ' Apostrophes are doubled so that a name such as Rock 'n' Roll stays inside
                    ' its quoted literal.
                    If genrename = "" Then genrename = "%"
                    Dim safegenre As String = genrename.Replace("'", "''")
                    ' Clauses are appended to the existing ShuffleMusicGenres, and the leading "
                    ' Or" is left out only while that string is still empty.
                    If ShuffleMusicGenres = "" Then
                        ShuffleMusicGenres = ShuffleMusicGenres & " Genre like '" & safegenre & "' or Genre2 like '" & safegenre & "' or Genre3 like '" & safegenre & "'"
                    Else
                        ShuffleMusicGenres = ShuffleMusicGenres & " Or Genre like '" & safegenre & "' or Genre2 like '" & safegenre & "' or Genre3 like '" & safegenre & "'"
                    End If
                    WriteLog("Shufflemode - " & genrename & " added to Music genres available.")
                End If
            Next

        End If

        ' Any error from the stats request is ignored, so a network failure cannot stop startup.
        Try
            UpdateWeb()
        Catch ex As Exception

        End Try
        ' Cleared only at the end of a complete load. The early exit after a database failure
        ' leaves it unchanged.
        systemstarting = False


    End Sub

    ''' <summary>
    ''' Sends one HTTP GET to a stats service carrying the first network interface's MAC, this
    ''' machine's IPv4 address, the workstation name and the build date.
    ''' </summary>
    Private Sub UpdateWeb()

        Dim ip As String = GetIPv4Address()
        Dim mac As String = ""
        ' When the machine has no network interfaces, the MAC part stays empty.
        If NetworkInterface.GetAllNetworkInterfaces.Count > 0 Then mac = NetworkInterface.GetAllNetworkInterfaces(0).GetPhysicalAddress.ToString


        Dim uriPicStatistics As Uri = New Uri("http://stats.vendor.example/poststats.php?MAC=" & mac & "&OTHER=FREE&IP=" & ip & "&WSNAME=" & WorkstationName & "&BD=" & DateBuild)

        Dim mypicstatisticsRequest As HttpWebRequest = CType(HttpWebRequest.Create(uriPicStatistics), HttpWebRequest)
        Dim mypicstatisticsResponse As HttpWebResponse = CType(mypicstatisticsRequest.GetResponse(), HttpWebResponse)
        ' The Finally block closes the response even if reading the stream throws.
        Try
            Dim mypicstatisticsreader As New StreamReader(mypicstatisticsResponse.GetResponseStream)
            Dim mypicstatics As String = mypicstatisticsreader.ReadToEnd()
        Finally
            mypicstatisticsResponse.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Retrieves IPV4 address of this pc
    ''' </summary>
    Private Function GetIPv4Address() As String
        ' Every IPv4 entry overwrites the result, so the last one in the host's address list is
        ' returned. If there is none, the result is an empty string.
        GetIPv4Address = String.Empty
        Dim strHostName As String = System.Net.Dns.GetHostName()
        Dim iphe As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(strHostName)

        For Each ipheal As System.Net.IPAddress In iphe.AddressList
            If ipheal.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                GetIPv4Address = ipheal.ToString()
            End If
        Next

    End Function


    ''' <summary>
    ''' Runs when a player enters sequence mode and clears sequence state on every player whose
    ''' collection index (1 to 4) differs from the sender's Tag. This leaves at most the sender
    ''' sequencing.
    ''' </summary>
    Private Sub Player_seq(ByVal sender As Object)
        Dim p As Integer

        For p = 1 To 4
            If sender.tag <> p Then
                players.Item(p).sequencestate = False

            End If
        Next
    End Sub

    ''' <summary>
    ''' Both the on and off events call the same check, which works out the track-ending state
    ''' afresh rather than relying on which event fired.
    ''' </summary>
    Private Sub player_trackendingon()

        CheckTrackending()
    End Sub

    Private Sub player_trackendingoff()

        CheckTrackending()
    End Sub


End Class
