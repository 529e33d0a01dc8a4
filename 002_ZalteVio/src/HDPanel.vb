''' <summary>
''' Shows a panel with a digital time readout, a countdown to the next hour, a mic-live indicator
''' and an analogue clock face. Load loads the three hand bitmaps and their draw offsets, gives each
''' bitmap a quarter turn, and loads a large logo from the application folder if one exists.
''' UpdateTime refreshes both labels and then calls DrawClock, which composites the face and hands
''' onto a fresh bitmap on every call.
''' </summary>
Public Class HDPanel
    Public MinuteP As Bitmap
    Public SecondP As Bitmap
    Public HourP As Bitmap

    ''' <summary>
    ''' Position of each hand bitmap's top-left corner relative to the clock centre, set once in
    ''' Load and used after the rotation is applied.
    ''' </summary>
    Dim secondX As Integer
    Dim secondY As Integer
    Dim hourX As Integer
    Dim hourY As Integer
    Dim minuteX As Integer
    Dim minuteY As Integer

    ''' <summary>
    ''' Currently shown clock image; each DrawClock replaces it and disposes the previous one.
    ''' </summary>
    Public TMPIMG As New Bitmap(185, 185)

    Private Sub HDPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MinuteP = New Bitmap(My.Resources.ModernFace1_Minute)
        SecondP = New Bitmap(My.Resources.ModernFace1_Second)
        HourP = New Bitmap(My.Resources.ModernFace1_Hour)

        secondX = -25
        secondY = -2

        hourX = -3
        hourY = -3

        minuteX = -3
        minuteY = -3


        SecondP.RotateFlip(RotateFlipType.Rotate90FlipNone)
        HourP.RotateFlip(RotateFlipType.Rotate90FlipNone)
        MinuteP.RotateFlip(RotateFlipType.Rotate90FlipNone)

        ' A PNG takes precedence over a JPG; if neither file exists the logo box is left
        ' unchanged.
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\largelogo.png") = True Then
            PictureBox_BigLogo.Load(My.Application.Info.DirectoryPath & "\largelogo.png")
        Else
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\largelogo.jpg") = True Then
                PictureBox_BigLogo.Load(My.Application.Info.DirectoryPath & "\largelogo.jpg")
            End If
        End If

    End Sub


    Public Sub UpdateTime()
        Label_Time.Text = Now.ToString("HH:mm:ss")

        Dim t As DateTime = Now
        ' For example, at 10:15:20 this gives 44 minutes and 40 seconds remaining.
        Dim sec As Integer = 60 - t.Second
        Dim min As Integer = 59 - t.Minute

        ' At exactly hh:00:00 the raw values would read 59:60, so the countdown is forced to
        ' 00:00.
        If t.Second = 0 And t.Minute = 0 Then
            min = 0
            sec = 0
        End If
        ' On any other whole minute, e.g. 10:15:00, the 60 seconds roll over and the countdown
        ' reads 45:00 instead of 44:60.
        If sec = 60 Then
            sec = 0
            min = min + 1
        End If

        Label_TimeRemain.Text = "Time to next hour " & CStr(min).PadLeft(2, "0") & ":" & CStr(sec).PadLeft(2, "0")

        DrawClock()
    End Sub
    Public Sub SetMicLive(State As Boolean)
        If State = True Then
            PictureBox1.Image = My.Resources.MicLiveOn
        Else
            PictureBox1.Image = My.Resources.MicLiveOff
        End If
    End Sub

    Private Sub DrawClock()
        Dim centerX As Integer = CInt(Clock.Size.Height / 2)

        Dim preM As Integer

        Dim oldImg As Bitmap = TMPIMG
        TMPIMG = New Bitmap(185, 185)
        Dim g As Graphics = Graphics.FromImage(TMPIMG)


        g.DrawImage(Clock.BackgroundImage, 0, 0, Clock.Size.Height, Clock.Size.Height)

        ' Each hand is rotated about the clock centre, and the -90 cancels the quarter turn given
        ' to the bitmaps in Load. The hour hand moves 30° per hour plus 0.5° per minute, so 14:30
        ' gives 435°, the same as 75°.
        g.TranslateTransform(Clock.Size.Height / 2, Clock.Size.Height / 2)
        g.RotateTransform(-90 + ((Now.Hour * 30) + (Now.Minute * 0.5)))
        g.DrawImage(HourP, hourX, hourY)
        g.ResetTransform()

        g.TranslateTransform(Clock.Size.Height / 2, Clock.Size.Height / 2)
        ' The minute hand turns a tenth of a degree per second of the hour, so 15:30 is 930 s,
        ' giving 93°.
        g.RotateTransform(-90 + ((Now.Minute * 60) + Now.Second) * 0.1)
        g.DrawImage(MinuteP, minuteX, minuteY)
        g.ResetTransform()

        g.TranslateTransform(Clock.Size.Height / 2, Clock.Size.Height / 2)
        g.RotateTransform(-90 + Now.Second * 6 + preM)
        g.DrawImage(SecondP, secondX, secondY)
        g.ResetTransform()

        g.Dispose()
        ' The new image is assigned before the old one is disposed, so the picture box never holds
        ' a disposed bitmap.
        Clock.Image = TMPIMG
        If oldImg IsNot Nothing Then oldImg.Dispose()

    End Sub

End Class
