' Wraps a CButtonLib button (Button1) and a duration box (DurationBox) in one grid cell that shows
' a caption, a duration, a side icon and a colour blend. Its properties pass straight through to
' those two child controls or to a few fields. The mouse handlers turn Button1's mouse activity
' into the cell's own events, always sending the GridButton itself rather than Button1. A left
' press stores its position in xorig and yorig, and later moves compare against that point to
' decide when to raise buttondragout.
Imports CButtonLib

Public Class GridButton
    Dim buttonpath As String 'Need to store the filename of the associated file
    Dim buttonpressed As Boolean
    Dim ButtonIsCollectionState, ButtonIsAnotherPageState, ButtonIsEventState As Boolean
    Dim butcol As Color
    Dim xorig, yorig As Integer

    Public Event buttondown(ByVal sender As Object)
    Public Event buttonup(ByVal sender As Object)
    Public Event buttonright(ByVal sender As Object)
    Public Event buttonmoveover(ByVal sender As Object)
    Public Event buttondragout(ByVal sender As Object)

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        'Acts as a error catching routine in case the mouse has left the button while the mouse button is still down
        buttonpressed = False
    End Sub

    ''' <summary>
    ''' Drag detection only runs while the left button is held. It measures each move against the
    ''' point saved by Button1_MouseDown.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        If e.Button = MouseButtons.Left Then
            Dim xdif As Integer
            Dim ydiff As Integer
            xdif = xorig - e.X
            ydiff = yorig - e.Y
            ' A move of more than 20 pixels on either axis counts as a drag. For example, a press
            ' at (10,10) and a move to (35,12) gives xdif = -25, so buttondragout is raised. It is
            ' raised again on every later move that stays past the threshold.
            If ydiff > 20 Or ydiff < -20 Or xdif > 20 Or xdif < -20 Then
                RaiseEvent buttondragout(Me)
            End If
        End If

    End Sub
    ''' <summary>
    ''' buttonup fires only for the left button, but the pressed flag is cleared for any button.
    ''' </summary>
    Private Sub Button1_Up(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp
        If e.Button = MouseButtons.Left Then
            RaiseEvent buttonup(Me)
        End If
        buttonpressed = False
    End Sub
    Property ButtonDisplayText() As String
        Get
            Return Button1.Text
        End Get
        Set(ByVal Value As String)
            Button1.Text = Value
        End Set
    End Property

    Property ButtonDisplayTime() As String
        Get
            Return DurationBox.Text
        End Get
        Set(ByVal Value As String)
            DurationBox.Text = Value
        End Set
    End Property

    Property ButtonTimeDisplay() As Boolean
        Get
            Return DurationBox.Visible
        End Get
        Set(ByVal Value As Boolean)
            DurationBox.Visible = Value
        End Set
    End Property
    Property ButtonFilePathText() As String
        Get
            Return buttonpath
        End Get
        Set(ByVal Value As String)
            buttonpath = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike ButtonFilePathText, this value is kept in Button1.Tag as an Integer.
    ''' </summary>
    Property ButtonFilePath() As Integer
        Get
            Return Button1.Tag
        End Get
        Set(ByVal Value As Integer)
            Button1.Tag = Value
        End Set
    End Property

    Property ButtonForeColour() As System.Drawing.Color
        Get
            Return Button1.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Button1.ForeColor = Value
            DurationBox.ForeColor = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored butcol, not a colour read back from Button1, because the
    ''' button itself holds a blend rather than one colour.
    ''' </summary>
    Property ButtonBackColour() As System.Drawing.Color
        Get
            Return butcol
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Dim newc As Color
            butcol = Value
            DurationBox.BackColor = Value
            ' Builds the same colour with alpha 110. The blend is solid from 0 to 0.5 and then
            ' fades to this translucent colour at 1.
            newc = Color.FromArgb(110, Value)
            Button1.ColorFillBlend = New cBlendItems(New Color() {Value, Value, newc}, New Single() {0.0F, 0.5F, 1})

        End Set
    End Property


    ''' <summary>
    ''' ButtonIsCollection, ButtonIsEvent and ButtonIsAnotherPage all write the one
    ''' Button1.SideImage. Whichever setter runs last decides the icon, and setting any of them to
    ''' False clears the image whatever the other two flags hold.
    ''' </summary>
    Property ButtonIsCollection() As Boolean
        Get
            Return ButtonIsCollectionState
        End Get
        Set(ByVal Value As Boolean)
            Dim buttonimageicon As Image
            Dim buttoniconsize As Size

            ' Each icon is drawn at 25 by 25 pixels.
            If Value = True Then
                buttonimageicon = My.Resources.recycle
                Button1.SideImage = buttonimageicon
                buttoniconsize.Height = 25
                buttoniconsize.Width = 25
                Button1.SideImageSize = buttoniconsize
                ButtonIsCollectionState = True
            Else
                Button1.SideImage = Nothing
                ButtonIsCollectionState = False
            End If

        End Set
    End Property

    Property ButtonIsEvent() As Boolean
        Get
            Return ButtonIsEventState
        End Get
        Set(ByVal Value As Boolean)
            Dim buttonimageicon As Image
            Dim buttoniconsize As Size

            If Value = True Then
                buttonimageicon = My.Resources.PlaylistEvent
                Button1.SideImage = buttonimageicon
                buttoniconsize.Height = 25
                buttoniconsize.Width = 25
                Button1.SideImageSize = buttoniconsize
                ButtonIsEventState = True
            Else
                Button1.SideImage = Nothing
                ButtonIsEventState = False
            End If

        End Set
    End Property

    Property ButtonIsAnotherPage() As Boolean
        Get
            Return ButtonIsAnotherPageState
        End Get
        Set(ByVal Value As Boolean)
            Dim buttonimageicon As Image
            Dim buttoniconsize As Size

            If Value = True Then
                buttonimageicon = My.Resources.Arrow
                Button1.SideImage = buttonimageicon
                buttoniconsize.Height = 25
                buttoniconsize.Width = 25
                Button1.SideImageSize = buttoniconsize
                ButtonIsAnotherPageState = True
            Else
                Button1.SideImage = Nothing
                ButtonIsAnotherPageState = False
            End If

        End Set
    End Property
    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        If e.Button = MouseButtons.Right Then

            RaiseEvent buttonright(Me)

        End If
        ' The press position is saved only for the left button, since only left-button moves are
        ' checked for a drag.
        If e.Button = MouseButtons.Left Then
            RaiseEvent buttondown(Me)
            buttonpressed = True
            xorig = e.X
            yorig = e.Y

        End If
    End Sub

    Private Sub GridButton_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Puts the duration box's left edge 25 pixels left of the control's centre. For example, a
        ' width of 200 gives Left = 75. The division gives a fractional result that is rounded
        ' when assigned.
        DurationBox.Left = Me.Width / 2 - 25
    End Sub
End Class
