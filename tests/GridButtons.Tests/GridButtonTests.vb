Imports System.Collections.Generic
Imports System.Reflection
Imports GridButtons
Imports Xunit

' GridButton as ZalteVio's BigButtonBox uses it: events wired with AddHandler and told apart by sender,
' properties set the way loadbuttons fills a page.
Public Class GridButtonTests
    ''' <summary>
    ''' Tests GridButton on a shown form through its inner Button1. ShownButton wires the four
    ''' events so each one appends its kind, and whether the sender was the GridButton, to raised,
    ''' which is the list every event assertion compares. Mouse calls the protected mouse handlers
    ''' directly, and the property tests read the inner CButton and DurationBox back.
    ''' </summary>
    Private ReadOnly raised As New List(Of String)

    ''' <summary>
    ''' Handlers are added only after the form is shown, so nothing raised while the control is
    ''' created and laid out reaches raised.
    ''' </summary>
    Private Function ShownButton() As GridButton
        Dim host As New Form
        Dim button As New GridButton
        host.Controls.Add(button)
        host.Show()
        Application.DoEvents()
        AddHandler button.buttonup, Sub(sender) raised.Add("up:" & (sender Is button))
        AddHandler button.buttondown, Sub(sender) raised.Add("down:" & (sender Is button))
        AddHandler button.buttonright, Sub(sender) raised.Add("right:" & (sender Is button))
        AddHandler button.buttondragout, Sub(sender) raised.Add("dragout:" & (sender Is button))
        Return button
    End Function

    ' The pointer as Windows Forms delivers it to the inner CButton (Button1).
    Private Shared Sub Mouse(button As GridButton, handler As String, pressed As MouseButtons, x As Integer, y As Integer)
        ' OnMouseDown, OnMouseUp and OnMouseMove are protected members of Control, hence the
        ' reflection. The coordinates are in Button1's own space, and the click count is always 1.
        Dim inner As Control = button.Controls("Button1")
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(inner, New Object() {New MouseEventArgs(pressed, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub ALeftClickRaisesButtonDownThenButtonUpWithTheGridButtonAsSender()
        Dim button = ShownButton()
        Mouse(button, "OnMouseDown", MouseButtons.Left, 50, 40)
        Mouse(button, "OnMouseUp", MouseButtons.Left, 50, 40)
        Assert.Equal(New String() {"down:True", "up:True"}, raised)
    End Sub

    <Fact>
    Public Sub ARightClickRaisesOnlyButtonRight()
        Dim button = ShownButton()
        Mouse(button, "OnMouseDown", MouseButtons.Right, 50, 40)
        Mouse(button, "OnMouseUp", MouseButtons.Right, 50, 40)
        Assert.Equal(New String() {"right:True"}, raised)
    End Sub

    <Fact>
    Public Sub DragOutIsRaisedOnlyPast20PixelsFromThePressWithTheLeftButtonHeld()
        Dim button = ShownButton()
        Mouse(button, "OnMouseDown", MouseButtons.Left, 50, 40)
        ' (70, 60) is exactly 20 pixels from the press on each axis and raises nothing, although
        ' its straight-line distance is about 28. (29, 40) is 21 to the left and raises dragout,
        ' so the test expects each axis to be checked on its own.
        Mouse(button, "OnMouseMove", MouseButtons.Left, 70, 60)
        Assert.Equal(New String() {"down:True"}, raised)
        Mouse(button, "OnMouseMove", MouseButtons.Left, 29, 40)
        Assert.Equal(New String() {"down:True", "dragout:True"}, raised)
        ' With no button held, a move even farther away adds nothing, so raised stays at two
        ' entries.
        Mouse(button, "OnMouseMove", MouseButtons.None, 100, 90)
        Assert.Equal(2, raised.Count)
    End Sub

    <Fact>
    Public Sub APageIsLoadedAsLoadbuttonsDoesIt()
        Dim button = ShownButton()
        ' The blanking pass, then a stored event row (AudioID below -1000000 marks a collection and an event).
        button.ButtonDisplayText = ""
        button.ButtonFilePath = 0
        button.ButtonIsAnotherPage = False
        button.ButtonIsCollection = False
        button.ButtonBackColour = Color.Black
        button.ButtonForeColour = Color.White
        button.ButtonDisplayTime = ""
        button.ButtonIsCollection = True
        button.ButtonIsEvent = True
        button.ButtonDisplayText = "News jingle"
        button.ButtonFilePath = -1000042
        ' FromArgb of an ARGB value gives an unnamed colour, which Color equality does not match
        ' to Color.Orange, so the checks below compare ToArgb values.
        button.ButtonBackColour = Color.FromArgb(Color.Orange.ToArgb())
        button.ButtonForeColour = Color.FromArgb(Color.Navy.ToArgb())

        Dim inner = DirectCast(button.Controls("Button1"), CButtonLib.CButton)
        Assert.Equal(-1000042, button.ButtonFilePath)
        Assert.Equal("News jingle", inner.Text)
        ' The collection and event flags both set give a side image, expected at 25 by 25.
        Assert.NotNull(inner.SideImage)
        Assert.Equal(New Size(25, 25), inner.SideImageSize)
        Assert.Equal(Color.Navy.ToArgb(), button.Controls("DurationBox").ForeColor.ToArgb())
        Assert.Equal(Color.Orange.ToArgb(), button.Controls("DurationBox").BackColor.ToArgb())
        ' The fill runs from the colour to the same colour at alpha 110.
        Assert.Equal(New Integer() {Color.Orange.ToArgb(), Color.Orange.ToArgb(), Color.FromArgb(110, Color.Orange).ToArgb()},
                     Array.ConvertAll(inner.ColorFillBlend.iColor, Function(c) c.ToArgb()))
    End Sub

    <Fact>
    Public Sub ClearingAnyIconFlagRemovesTheIconButKeepsTheOtherFlags()
        Dim button = ShownButton()
        button.ButtonIsCollection = True
        button.ButtonIsAnotherPage = True
        ' Clearing the event flag alone drops the side image, while the collection and page flags
        ' stay set.
        button.ButtonIsEvent = False
        Dim inner = DirectCast(button.Controls("Button1"), CButtonLib.CButton)
        Assert.Null(inner.SideImage)
        Assert.True(button.ButtonIsCollection)
        Assert.True(button.ButtonIsAnotherPage)
    End Sub

    <Fact>
    Public Sub TheDurationLabelStaysCentredWhenTheButtonIsResized()
        Dim button = ShownButton()
        ' The two widths expect offsets of 75 and 36, so the label must be moved on every resize
        ' and not only at first layout.
        button.Width = 200
        Assert.Equal(75, button.Controls("DurationBox").Left)
        button.Width = 121
        Assert.Equal(36, button.Controls("DurationBox").Left)
    End Sub
End Class
