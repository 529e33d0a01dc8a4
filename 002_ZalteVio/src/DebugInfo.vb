''' <summary>
''' A debug window that reads and drives state held on Form1, showing the last UDP message sent, the
''' next ETM and BTM times, the playlist auto-start time and the list of backtime durations. The
''' fields refresh on load and after the buttons that recompute backtimings or the auto-start time.
''' A timer polls three rebroadcaster inputs and colors their buttons, and clicking one of those
''' buttons toggles its input. The fader and load handlers use the sender's Tag as the index on
''' Form1.
''' </summary>
Public Class DebugInfo
    Public buttons As New Collection()
    Private Sub BacktimedItems_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub BacktimedItems_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Update_Info runs after the recalculation so the fields show the new values rather than
        ' the old ones.
        Form1.CalculateBacktimings()
        Update_Info()
       
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.GetAutoStartTime()

        Update_Info()

    End Sub

    Private Sub DebugInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Update_Info()


    End Sub
    ''' <summary>
    ''' The list is cleared first so repeated refreshes don't pile up duplicates; the fields hold a
    ''' snapshot of Form1's values from this call and don't track later changes.
    ''' </summary>
    Public Sub Update_Info()
        'Now update fields
        Me.ListBTBItems.Items.Clear()
        Me.TextBox_Lastevent.Text = Form1.LastUDPSent
        Me.TextBox_ETMTime.Text = Form1.CurrentBacktimeInfo.NextETMTime
        Me.TextBox_BTMTime.Text = Form1.CurrentBacktimeInfo.NextBTMTime
        Me.TextBox_AutoStart.Text = Form1.PlaylistAutoStartTime
        For Each thing As Double In Form1.CurrentBacktimeInfo.ListOfBacktimeDurations
            Me.ListBTBItems.Items.Add(thing)
        Next
    End Sub

    Private Sub Fader1_Scroll(sender As System.Object, e As System.EventArgs)
        ' sender is late bound, so Value and Tag are resolved at run time; Tag must index
        ' Form1.players. Zero closes the fader and any other value opens it.
        If sender.Value = 0 Then
            Form1.players(sender.tag).FaderOpen = False
        Else
            Form1.players(sender.tag).FaderOpen = True
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        ' The sender's Tag is passed as the first argument.
        Form1.LoadAndGo(sender.tag, True, True, True, -1, False, 0, -1, False)
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Form1.PlaylistControl1.ShowDebug()
    End Sub

    ''' <summary>
    ''' Polling each tick makes input changes made elsewhere appear here: red means active, lime
    ''' green inactive.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        'Show status of current rebroadcaster status
        If Form1.RebroadcasterState(0) Then
            With ButtonRBR1
                .BackColor = Color.Red
                .Text = "RBR Input 1 Active"
            End With
        Else
            With ButtonRBR1
                .BackColor = Color.LimeGreen
                .Text = "RBR Input 1 Inactive"
            End With
        End If

        If Form1.RebroadcasterState(1) Then
            With ButtonRBR2
                .BackColor = Color.Red
                .Text = "RBR Input 2 Active"
            End With
        Else
            With ButtonRBR2
                .BackColor = Color.LimeGreen
                .Text = "RBR Input 2 Inactive"
            End With
        End If

        If Form1.RebroadcasterState(2) Then
            With ButtonRBR3
                .BackColor = Color.Red
                .Text = "RBR Input 3 Active"

            End With
        Else
            With ButtonRBR3
                .BackColor = Color.LimeGreen
                .Text = "RBR Input 3 Inactive"
            End With
        End If
    End Sub

    Private Sub ButtonRBR1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRBR1.Click
        ' Passes the inverse of the current state, so an active input 0 is sent False; the
        ' button's color changes on the next timer tick.
        Form1.RebroadcasterInput(Not Form1.RebroadcasterState(0), 0)
    End Sub

    Private Sub ButtonRBR2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRBR2.Click
        Form1.RebroadcasterInput(Not Form1.RebroadcasterState(1), 1)
    End Sub

    Private Sub ButtonRBR3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRBR3.Click
        Form1.RebroadcasterInput(Not Form1.RebroadcasterState(2), 2)
    End Sub
End Class
