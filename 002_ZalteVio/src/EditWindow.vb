''' <summary>
''' Lays out one wave-graph control per audio block in a stepped timeline, lets the user drag blocks
''' to set where each following block starts, and auditions the resulting segue. The caller fills
''' the public arrays, indexed by block number from 1, and numberofblocks before the form loads.
''' Load builds and positions the graphs, and MouseUps rewrites nextmarkers from their pixel
''' positions. The horizontal scale is 100 ms per pixel, and a marker divided by 1000 gives seconds
''' for the player. Audition plays block 1 from three seconds before its marker, then the player's
''' NextItem event chains each following block.
''' </summary>
Public Class EditWindow
    Private StartX As Integer
    Private StartY As Integer
    Private Dragging As Boolean
    ''' <summary>
    ''' blocks and blockcollection receive the same graphs in block order; the drag code indexes
    ''' blocks from 1 by block number.
    ''' </summary>
    Dim blocks As New Collection
    Public lengths(4) As Double
    ''' <summary>
    ''' Milliseconds into each block at which the following block starts; a negative value makes
    ''' NextItem load that block with loadaudiomanual instead of playing it.
    ''' </summary>
    Public nextmarkers(5) As Double
    Public blocknames(4) As String
    Public blockartist(4) As String
    Public filepath(4) As String
    Public starttime(4) As Double
    Public PlayLevel(4) As Double
    Public numberofblocks As Integer
    Dim offset As Integer
    Dim fileplaying As Integer
    Dim playingstate As Boolean
    Dim blockcollection As New Collection
    Public FirstID As Integer


    Private Sub EditWindow_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The timer is stopped before the player so the playhead stops moving, then saveedits
        ' runs.
        Timer1.Enabled = False
        EditPlayer1.stopall()
        Form1.saveedits()
    End Sub


    Private Sub EditWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        EditPlayer1.InitialisePlaybackDevice(My.Settings.Player4Device)
        EditPlayer1.Filepath_Search = Form1.filesearch
        EditPlayer1.Filepath_Replace = Form1.filereplace
        EditPlayer1.SequenceState = True


        Dim panelpoint As Point
        Dim panelsize As Size
        Dim panelsize2 As Size
        ' Each block gets its own 40-pixel row, so the panel height grows with the block count.
        panelsize.Height = 40 * numberofblocks
        panelsize.Width = 500
        Panel1.Size = panelsize


        For i = 1 To numberofblocks
            ' A marker of 0 defaults to the block's full length, so the next block starts at its
            ' end.
            If nextmarkers(i) = 0 Then
                nextmarkers(i) = lengths(i)
            End If

        Next

        For i = 1 To numberofblocks
            Dim newWaveGraph As New WaveGraphDLL.WaveGraph
            newWaveGraph.Name = i
            newWaveGraph.Text = blocknames(i)
            ' Tag holds the marker in pixels, and the layout loop uses it as the step to the next
            ' block's left edge.
            newWaveGraph.Tag = nextmarkers(i) / 100
            newWaveGraph.BackColor = Color.Black
            newWaveGraph.ForeColor = Color.Green

            panelsize2.Height = 40
            panelsize2.Width = lengths(i) / 100
            newWaveGraph.Size = panelsize2

            Dim waveformpath As String = filepath(i)
            waveformpath = RemoveExtension(waveformpath) & ".wfm"
            ' The text comparison makes the search and replace case-insensitive.
            waveformpath = Replace(waveformpath, Form1.filesearch, Form1.filereplace, 1, -1, CompareMethod.Text)
            If IO.File.Exists(waveformpath) Then

                Dim source As String
                Using sr As New IO.StreamReader(waveformpath)
                    source = sr.ReadToEnd
                End Using
                Dim sourcearray() As Char = {","}
                Dim sourceLines() As String = source.Split(sourcearray)

                ' The array has one more element than there are values, so its last entry stays 0;
                ' values that fail to parse also stay 0.
                Dim wavedata(sourceLines.Length) As Integer
                For w = 0 To sourceLines.Length - 1
                    Integer.TryParse(sourceLines(w), wavedata(w))
                Next
                newWaveGraph.Wave = wavedata

            End If

            blocks.Add(newWaveGraph)
            Me.Panel1.Controls.Add(newWaveGraph)
            blockcollection.Add(newWaveGraph)
        Next

        ' With a first marker over 20 seconds, the first block is shifted left so its right edge
        ' sits at x = 200; for example, width 600 gives X = -400.
        If nextmarkers(1) > 20000 Then
            panelpoint.X = blockcollection(1).width - (blockcollection(1).width * 2) + 200
        Else
            panelpoint.X = 0
        End If
        panelpoint.Y = 0

        For Each block As WaveGraphDLL.WaveGraph In blockcollection

            block.Location = panelpoint


            AddHandler block.MouseDown, AddressOf mousedowns
            AddHandler block.MouseMove, AddressOf MouseMoves
            AddHandler block.MouseUp, AddressOf MouseUps
            ' Width minus (Width minus Tag) equals Tag, so each block starts its marker's pixel
            ' distance after the previous one, one row lower.
            panelpoint.X += block.Width - (block.Width - block.Tag)
            panelpoint.Y += 40
        Next

        Dim blockindex As Integer
        blockindex = 1
        Dim previousX As Double
        previousX = offset
        Dim markeroffset As Integer
        markeroffset = offset

        For Each block As WaveGraphDLL.WaveGraph In blockcollection

            ' Converts the laid-out positions back into milliseconds at a 0-based index: entry k
            ' holds the gap from block k to block k+1, so lefts 0 and 150 give 15000. offset is
            ' added to the first two entries only.
            nextmarkers(blockindex - 1) = ((block.Location.X - previousX) * 100) + markeroffset
            previousX = block.Location.X
            blockindex += 1
            If blockindex = 3 Then
                markeroffset = 0
            End If

        Next

    End Sub

    Private Sub mousedowns(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Dragging = True
        StartX = e.X
        StartY = e.Y
    End Sub

    Private Sub MouseMoves(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' The first block cannot be dragged; any other block moves by the pointer's travel since
        ' MouseDown.
        If Dragging And CInt(sender.name) > 1 Then

            Dim newX As Integer = (sender.Left + e.X) - StartX

            ' Clamps the block between the start and end of the previous block, so it begins while
            ' its predecessor is still on the timeline.
            If newX < blocks(CInt(sender.name) - 1).left Then
                sender.left = blocks(CInt(sender.name) - 1).left

            ElseIf newX > blocks(CInt(sender.name) - 1).right Then
                sender.left = blocks(CInt(sender.name) - 1).right
            Else
                sender.left = newX
            End If
            ' Later blocks are pulled back into their predecessor's span, so the chain stays
            ' overlapping after the drag.
            For n As Integer = CInt(sender.name) + 1 To numberofblocks


                If blocks(n).left < blocks(n - 1).left Then
                    blocks(n).left = blocks(n - 1).left
                ElseIf blocks(n).left > blocks(n - 1).right Then
                    blocks(n).left = blocks(n - 1).right
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Orders Listofblocks by Blockposition, in the shape of a sort comparison.
    ''' </summary>
    Public Shared Function Compblocksbynumber(ByVal X As Listofblocks, ByVal Y As Listofblocks) As Integer
        Return X.Blockposition.CompareTo(Y.Blockposition)
    End Function
    Private Sub MouseUps(sender As Object, e As System.Windows.Forms.MouseEventArgs)


        Dragging = False
        ListBox1.Items.Clear()

        Dim pos As Integer


        Dim startsecond As Integer
        Dim thissecond As Integer

        Dim lastsecond As Integer
        Dim countgraphs As Integer = blockcollection.Count


        thissecond = offset
        startsecond = 1
        lastsecond = (offset)

        Dim blocksbypos As New List(Of Listofblocks)

        For Each block As WaveGraphDLL.WaveGraph In blockcollection

            ' Entries follow blockcollection order, and pos numbers them from 0.
            blocksbypos.Add(New Listofblocks(pos, block.Location.X))
            pos += 1


        Next

        pos = 0

        For Each block As Listofblocks In blocksbypos

            ' The gap in pixels from the last accepted position, times 100, gives milliseconds;
            ' for example, lefts 0, 150 and 300 give 0 (raised to 1 below), 15000 and 15000.
            Dim currentpos As Integer = ((block.Blockposition) - lastsecond) * 100 + thissecond

            If currentpos = 0 Then currentpos = 1
            If block.Blocknumber < pos Then
                ' x minus 2x negates the marker, which flags the block for loadaudiomanual in
                ' NextItem, and lastsecond does not advance to it.
                currentpos = currentpos - (currentpos * 2)
            Else
                lastsecond = block.Blockposition
            End If
            ListBox1.Items.Add("item" & pos & " " & currentpos & " " & block.Blockposition)
            nextmarkers(pos) = currentpos

            ' offset applies only until an entry with Blocknumber of 1 or more has been processed.
            If block.Blocknumber >= 1 Then thissecond = 0

            pos += 1

        Next

    End Sub


    Private Sub PlayAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayAll.Click
        If PlayAll.BackColor = Color.Lime Then
            Dim minX As Integer
            Dim startpoint As Double
            Dim endpoint As Double

            playingstate = True
            fileplaying = 1

            ' Starts three seconds before block 1 hands over, clamped at 0; for example, a marker
            ' of 15000 plays from 12 s to 15 s.
            startpoint = (nextmarkers(1) / 1000) - 3
            If startpoint < 0 Then startpoint = 0

            endpoint = (nextmarkers(fileplaying) / 1000)
            If endpoint <= 0 Then endpoint = 0.001

            EditPlayer1.loadaudio(filepath(fileplaying), startpoint, 0, endpoint, _
                      blocknames(fileplaying), blockartist(fileplaying), PlayLevel(fileplaying), "", 0, True, False, 0, 0)
            EditPlayer1.playaudio()

            Timer1.Enabled = True
            PlayAll.BackColor = Color.Red
            PlayAll.Text = "Stop Audition"

            Dim blockindex As Integer
            blockindex = 0
            minX = 1000000
            ' The playhead goes 30 pixels (3 s) left of the earliest later block, matching the
            ' preroll; when playback starts at the file start, it is placed at 0.
            For Each block As WaveGraphDLL.WaveGraph In blockcollection
                If blockindex >= 1 Then
                    If block.Left - 30 < minX Then minX = block.Left - 30
                End If

                blockindex = blockindex + 1

            Next

            If startpoint = 0 Then minX = 0

            Panel2.Left = minX


        Else
            playingstate = False

            Timer1.Enabled = False
            EditPlayer1.stopall()
            PlayAll.BackColor = Color.Lime
            PlayAll.Text = "Audition Segue"
            Panel2.Left = 0
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The playhead advances one pixel, which is 100 ms of timeline, per tick.
        Panel2.Left = Panel2.Left + 1

    End Sub

    Private Sub EditPlayer1_EventLogFromPlayer(ByVal sender As Object, ByVal text As String) Handles EditPlayer1.EventLogFromPlayer
    End Sub

    Private Sub EditPlayer1_NextItem(ByVal sender As Object) Handles EditPlayer1.NextItem
        Dim playermarker As Double
        If playingstate = True Then
            ' A block with a negative marker is loaded with the absolute marker but not started,
            ' so the loop moves on. The first block with a non-negative marker is loaded and
            ' played, which ends the loop. The loop also stops after block numberofblocks.
            While fileplaying <= numberofblocks - 1
                fileplaying = fileplaying + 1

                If nextmarkers(fileplaying) < 0 Then
                    ' Subtracting twice a negative value yields its absolute value.
                    playermarker = nextmarkers(fileplaying) - (nextmarkers(fileplaying) * 2)
                    EditPlayer1.loadaudiomanual(filepath(fileplaying), starttime(fileplaying), 0, nextmarkers(fileplaying) / 1000, _
                                                      blocknames(fileplaying), blockartist(fileplaying), PlayLevel(fileplaying), "", 0, _
                                                      True, playermarker)
                Else
                    EditPlayer1.loadaudio(filepath(fileplaying), starttime(fileplaying), 0, nextmarkers(fileplaying) / 1000, _
                               blocknames(fileplaying), blockartist(fileplaying), PlayLevel(fileplaying), "", 0, True, False, 0, 0)

                    EditPlayer1.playaudio()
                    Exit While
                End If
            End While

        End If

    End Sub
End Class
