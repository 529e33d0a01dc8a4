Imports System.Collections.ObjectModel
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports Xunit

' Form1 as the playout program drives it: started with URL=<stream>, sent UDP texts on port 8080,
' or used through its buttons.
Public Class StreamingPlayerTests

    ''' <summary>
    ''' Builds the player as a launch would: it sets the context, replaces the command line, then
    ''' shows the form so Form1_Load runs with those arguments. No arguments means a start without a
    ''' URL.
    ''' </summary>
    Private Shared Function Player(ParamArray args As String()) As StreamingPlayer.Form1
        ' Winsock events come back on the thread that made the form, as on a UI thread.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' Form1_Load reads My.Application.CommandLineArgs; give it these arguments as a start would.
        Dim app As Object = GetType(StreamingPlayer.Form1).Assembly.GetType("StreamingPlayer.My.MyProject") _
            .GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' Sets the collection behind My.Application.CommandLineArgs through reflection. It must
        ' happen before Show, because Load reads it.
        app.GetType().GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .SetValue(app, New ReadOnlyCollection(Of String)(args))
        Dim form As New StreamingPlayer.Form1()
        form.Show()
        Return form
    End Function

    ' Winsock1 is not in the form's components: free port 8080 for the next test.
    Private Shared Sub Done(form As StreamingPlayer.Form1)
        DirectCast(GetType(StreamingPlayer.Form1).GetProperty("Winsock1", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .GetValue(form), IDisposable).Dispose()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Looks the player control up by Name among the form's direct children only, not nested
    ''' controls.
    ''' </summary>
    Private Shared Function MP(form As Form) As AxWMPLib.AxWindowsMediaPlayer
        Return DirectCast(form.Controls("MP"), AxWMPLib.AxWindowsMediaPlayer)
    End Function

    ''' <summary>
    ''' Sends one datagram to the player's port on loopback. The text is ended with a carriage
    ''' return, and for these ASCII commands UTF-8 gives one byte per character.
    ''' </summary>
    Private Shared Sub SendUdp(text As String)
        Using udp As New UdpClient()
            Dim data As Byte() = Encoding.UTF8.GetBytes(text & vbCr)
            udp.Send(data, data.Length, "127.0.0.1", 8080)
        End Using
    End Sub

    ''' <summary>
    ''' Polls for up to 15 seconds, pumping messages with DoEvents so Winsock and timer events reach
    ''' the form on this thread. The condition is checked once more after the loop, so a success in
    ''' the last moment still passes.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(15)
        While Not condition() AndAlso Now < limit
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.True(condition(), "timed out")
    End Sub

    <Fact>
    Public Sub UrlArgumentPlaysTheStreamMuted()
        Dim form = Player("URL=http://127.0.0.1/stream.mp3")
        Try
            ' The state label, not the player control, is the sign that the URL argument was taken
            ' up.
            WaitFor(Function() form.Controls("Label_State").Text = "Playing http://127.0.0.1/stream.mp3")
            ' A volume of 0 right after a URL start is the muted start the fade test below begins
            ' from.
            Assert.Equal(0, MP(form).settings.volume)
        Finally
            Done(form)
        End Try
    End Sub

    <Fact>
    Public Sub UdpStartCommandPlaysTheStreamBetweenBraces()
        Dim form = Player()
        Try
            ' Only the part between the braces is expected to become the stream; the text before
            ' it is the command.
            SendUdp("010 - Start Web Player {http://127.0.0.1/live}")
            WaitFor(Function() form.Controls("Label_State").Text = "Playing http://127.0.0.1/live")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, MP(form).playState)
        Finally
            Done(form)
        End Try
    End Sub

    <Fact>
    Public Sub StartButtonPlaysTheUrlGivenInTheQuestion()
        Dim form = Player()
        ' Button1 opens the Question dialog modally, so PerformClick does not return until the
        ' dialog closes. This timer ticks on the same thread inside that modal loop, and it is
        ' what answers the dialog.
        Dim answer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    Dim question As Form = Application.OpenForms("Question")
                                    If question Is Nothing OrElse Not question.Visible Then Return
                                    ' Stopped first, so a later tick cannot fill in and click a
                                    ' second dialog.
                                    answer.Stop()
                                    question.Controls("TextBox1").Text = "http://127.0.0.1/asked"
                                    DirectCast(question.Controls("OK_Button"), Button).PerformClick()
                                End Sub
        Try
            answer.Start()
            DirectCast(form.Controls("Button1"), Button).PerformClick()
            WaitFor(Function() form.Controls("Label_State").Text = "Playing http://127.0.0.1/asked")
        Finally
            answer.Dispose()
            Done(form)
        End Try
    End Sub

    <Fact>
    Public Sub FadeInReaches100AndFadeOutCommandReaches0ThenStops()
        Dim form = Player("URL=http://127.0.0.1/stream.mp3")
        Try
            ' Button3 starts the fade in from the muted start.
            DirectCast(form.Controls("Button3"), Button).PerformClick()
            WaitFor(Function() MP(form).settings.volume = 100)
            Assert.Equal("Play Volume = 100", form.Controls("Label_Volume").Text)
            SendUdp("012 - Fade Out and Stop Web Player")
            WaitFor(Function() MP(form).settings.volume = 0)
            ' The stream is still playing when the volume first reads 0 and only stops after that.
            ' The waits must therefore run in this order: volume 0, then Stopped, then the Idle
            ' label.
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, MP(form).playState)
            WaitFor(Function() MP(form).playState = WMPLib.WMPPlayState.wmppsStopped)
            WaitFor(Function() form.Controls("Label_State").Text = "Idle")
        Finally
            Done(form)
        End Try
    End Sub

End Class
