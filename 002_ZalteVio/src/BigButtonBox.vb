' Shows a board of 49 grid buttons whose contents come from the BigButtonBoxDetails table, one
' page at a time, and lets the user play, drag or reconfigure each button. All buttons share four
' handlers (up, down, right-click, drag-out), and each handler works out which button fired by
' comparing the sender with every entry in the buttons collection. A button's stored AudioID is
' overloaded: a positive value is an audio id, a negative value a collection, a value below
' -1000000 an event, and on a page-link button it is the target page id. Right-click fills the
' ButtonConfig dialog, and on OK SaveButtons writes the row for currentpageid and the button's
' position back to the database. SelectedFile and SelectedText expose the last pressed button to
' other forms, and CButton1.Tag holds the instant-play switch that buttonsup reads.
Imports System.Data.SqlClient

Public Class BigButtonBox
    ''' <summary>
    ''' One-based collection whose index is the PositionOnPage value in the database, so the order
    ''' of the Add calls in Load fixes which control shows which stored position.
    ''' </summary>
    Dim buttons As New Collection
    Dim selectedfilename As String
    Dim selectedtextname As String
    Dim isdragging As Boolean
    ''' <summary>
    ''' Declared as String but set from integers; SaveButtons sends it as the page id, so it must
    ''' match the page that loadbuttons last loaded.
    ''' </summary>
    Dim currentpageid As String = 1
    ''' <summary>
    ''' Form background saved when instant play turns the form red, so it can be restored when
    ''' instant play is switched off.
    ''' </summary>
    Dim normalcolur As Color
    Public Event InstantPlay()

    Sub New()
        InitializeComponent()
    End Sub

    Private Sub BigButtonBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Restores the position that BigButtonBox_Move saved on every move.
        Me.Location = New Point(My.Settings.BigButtonX, My.Settings.BigButtonY)
        buttons.Add(GridButton1)
        buttons.Add(GridButton2)
        buttons.Add(GridButton3)
        buttons.Add(GridButton4)
        buttons.Add(GridButton5)
        buttons.Add(GridButton6)
        buttons.Add(GridButton7)
        buttons.Add(GridButton8)
        buttons.Add(GridButton9)
        buttons.Add(GridButton10)
        buttons.Add(GridButton11)
        buttons.Add(GridButton12)
        buttons.Add(GridButton13)
        buttons.Add(GridButton14)
        buttons.Add(GridButton15)
        buttons.Add(GridButton16)
        buttons.Add(GridButton17)
        buttons.Add(GridButton18)
        buttons.Add(GridButton19)
        buttons.Add(GridButton20)
        buttons.Add(GridButton21)
        buttons.Add(GridButton22)
        buttons.Add(GridButton23)
        buttons.Add(GridButton24)
        buttons.Add(GridButton25)
        buttons.Add(GridButton26)
        buttons.Add(GridButton27)
        buttons.Add(GridButton28)
        buttons.Add(GridButton29)
        buttons.Add(GridButton30)
        buttons.Add(GridButton31)
        buttons.Add(GridButton32)
        buttons.Add(GridButton33)
        buttons.Add(GridButton34)
        buttons.Add(GridButton35)
        buttons.Add(GridButton36)
        buttons.Add(GridButton37)
        buttons.Add(GridButton38)
        buttons.Add(GridButton39)
        buttons.Add(GridButton40)
        buttons.Add(GridButton41)
        buttons.Add(GridButton42)
        buttons.Add(GridButton43)
        buttons.Add(GridButton44)
        buttons.Add(GridButton45)
        buttons.Add(GridButton46)
        buttons.Add(GridButton47)
        buttons.Add(GridButton48)
        buttons.Add(GridButton49)

        For index1 As Integer = 1 To 15
            buttons(index1).buttonisanotherpage = False
        Next

        ' Every button gets the same handlers, so each handler must identify its button by
        ' scanning the collection.
        For Each allbuttons As GridButtons.GridButton In buttons
            AddHandler allbuttons.buttonup, AddressOf buttonsup
            AddHandler allbuttons.buttondown, AddressOf buttonsdown
            AddHandler allbuttons.buttonright, AddressOf buttonsright
            AddHandler allbuttons.buttondragout, AddressOf buttonmove
        Next
        loadbuttons(1)
    End Sub
    Public Property SelectedFile() As String
        Get
            Return selectedfilename
        End Get
        Set(ByVal Value As String)
            selectedfilename = Value

        End Set
    End Property
    Public ReadOnly Property SelectedText()
        Get
            Return selectedtextname
        End Get
    End Property
    ''' <summary>
    ''' Blanks all 49 buttons first, so a position with no row on the new page shows empty with
    ''' AudioID 0, which buttonsup ignores. Then it applies the page's rows. An error while
    ''' resetting a single button is swallowed, so the remaining buttons are still reset.
    ''' </summary>
    Public Sub loadbuttons(ByVal PageID As Integer)
        For index1 As Integer = 1 To 49
            Try
                buttons(index1).ButtonDisplayText = ""
                buttons(index1).ButtonFilePath = 0
                buttons(index1).ButtonIsAnotherPage = False
                buttons(index1).ButtonIsCollection = False
                buttons(index1).ButtonIsEvent = False
                buttons(index1).ButtonBackColour = Color.Black
                buttons(index1).ButtonForeColour = Color.White
                buttons(index1).buttondisplaytime = ""
            Catch
            End Try
        Next

        ' The connection is disposed in Finally even if Fill throws; the exception still reaches
        ' the caller, and currentpageid is then left at the old page.
        Dim PlayoutConn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim PLayoutDataAdapter As New SqlDataAdapter
        Dim PlayoutTable As New DataTable
        Try
            PlayoutConn.Open()

            Dim PlayoutCommand As New SqlCommand("select * from bigbuttonboxdetails where memberofpage = @pageid", PlayoutConn)
            PlayoutCommand.Parameters.Add("@pageid", SqlDbType.Int)
            PlayoutCommand.Parameters("@pageid").Value = PageID
            PLayoutDataAdapter.SelectCommand = PlayoutCommand
            PLayoutDataAdapter.Fill(PlayoutTable)
        Finally
            PlayoutConn.Dispose()
        End Try
        ' PositionOnPage indexes the collection directly, so stored positions must lie in 1..49.
        For Each PlayoutRow As DataRow In PlayoutTable.Rows

            ' Page-link rows show no duration; other rows look theirs up in the audio table.
            If PlayoutRow("IsAnotherPage") = 0 Then
                buttons(PlayoutRow("PositionOnPage")).buttondisplaytime = GetTime(PlayoutRow("AudioID"))
            Else
                buttons(PlayoutRow("PositionOnPage")).buttondisplaytime = ""
            End If

            ' Example: AudioID -5 gives a collection. -1000007 is also below zero, so it gets both
            ' the collection flag and the event flag.
            If PlayoutRow("AudioID") < 0 Then
                buttons(PlayoutRow("PositionOnPage")).ButtonIsCollection = True
            End If

            If PlayoutRow("AudioID") < -1000000 Then
                buttons(PlayoutRow("PositionOnPage")).ButtonIsEvent = True
            End If

            buttons(PlayoutRow("PositionOnPage")).ButtonDisplayText = PlayoutRow("ButtonText")
            buttons(PlayoutRow("PositionOnPage")).ButtonFilePath = PlayoutRow("AudioID")
            If PlayoutRow("IsAnotherPage") = 1 Then
                buttons(PlayoutRow("PositionOnPage")).ButtonIsAnotherPage = True
            End If
            If PlayoutRow("AudioID") < -1000000 Then
                buttons(PlayoutRow("PositionOnPage")).ButtonIsEvent = True
            End If

            ' Colours are stored as ARGB integers, which is the form SaveButtons writes with
            ' ToArgb.
            buttons(PlayoutRow("PositionOnPage")).ButtonBackColour = Color.FromArgb(PlayoutRow("BackColour"))

            buttons(PlayoutRow("PositionOnPage")).ButtonForeColour = Color.FromArgb(PlayoutRow("ForeColour"))

        Next
        ' Set only after a successful load, because SaveButtons uses this page id when it saves a
        ' button.
        currentpageid = PageID
    End Sub
    ''' <summary>
    ''' Looks up the id by primary key in Form1.audiotable and returns "" when no row matches. It
    ''' trims trailing spaces and drops a leading hour field of "00", so "00:03:25" becomes "03:25".
    ''' </summary>
    Private Function GetTime(id As Integer)
        Dim audiorow As DataRow = Form1.audiotable.Rows.Find(id)
        Dim time As String = ""
        If Not audiorow Is Nothing Then
            time = audiorow.Item("DisplayTime").ToString.TrimEnd(" ")
            If time.StartsWith("00") Then
                time = time.Remove(0, 3)
            End If
        End If
        Return time
    End Function
    ''' <summary>
    ''' On release, a page-link button loads the page whose id is stored in its file path. Any other
    ''' button with a non-zero id becomes the selection, and when instant play is on it is sent
    ''' straight to Form1 to play.
    ''' </summary>
    Private Sub buttonsup(ByVal sender As Object)
        For index1 As Integer = 1 To 49
            If sender.Equals(buttons(index1)) Then
                If buttons(index1).buttonisanotherpage = False Then
                    If buttons(index1).buttonfilepath > 0 Or buttons(index1).buttonfilepath < 0 Then
                        selectedfilename = buttons(index1).buttonfilepath
                        selectedtextname = buttons(index1).buttondisplaytext
                        ' Tag holds the strings "True" or "False" set by the CButton1 handler;
                        ' comparing it with True converts the string to a Boolean.
                        If selectedfilename <> "" And CButton1.Tag = True Then
                            Form1.BigButtonBox_InstantPlay(selectedfilename)
                        End If
                    End If
                Else
                    loadbuttons(buttons(index1).buttonfilepath)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' On press, records this grid as the drag source on Form1 and stores the selection so a drop
    ''' target can read SelectedFile and SelectedText. Page-link buttons are skipped.
    ''' </summary>
    Private Sub buttonsdown(ByVal sender As Object)
        For index1 As Integer = 1 To 49
            If sender.Equals(buttons(index1)) Then
                If buttons(index1).buttonisanotherpage = True Then

                Else
                    Form1.dragdropsource = "Buttons"
                    selectedfilename = buttons(index1).buttonfilepath
                    selectedtextname = buttons(index1).buttondisplaytext
                End If
            End If
        Next
    End Sub
    Private Sub buttonmove(ByVal sender As Object)
        For index1 As Integer = 1 To 49
            If sender.Equals(buttons(index1)) Then
                If buttons(index1).buttonisanotherpage = False Then
                    ' The drag data is the id as text with the Copy effect, so the receiving side
                    ' must parse the number back.
                    buttons(index1).DoDragDrop(buttons(index1).buttonfilepath.ToString, DragDropEffects.Copy)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Resets the shared ButtonConfig dialog to file-button defaults, fills it from the clicked
    ''' button, and shows it modally. Only OK changes the button, and then SaveButtons persists it.
    ''' </summary>
    Private Sub buttonsright(ByVal sender As Object)
        For index1 As Integer = 1 To 49
            If sender.Equals(buttons(index1)) Then
                ButtonConfig.BigButton = True
                ButtonConfig.GridButton1.ButtonFilePath = 0
                ButtonConfig.GridButton1.ButtonForeColour = Color.White
                ButtonConfig.GridButton1.ButtonBackColour = Color.Blue
                ButtonConfig.RadButFile.Checked = True
                ButtonConfig.RadButBox.Checked = False
                ButtonConfig.TextBox1.Text = ""
                ButtonConfig.PopulatePageList()

                'set button event details
                If buttons(index1).ButtonFilePath < -1000000 Then
                    ButtonConfig.RadButEvent.Checked = True
                    ' x - 2x equals -x, so this computes -AudioID - 1000000. For -1000007 that
                    ' gives 7, and the code selects the first event entry starting with "E007".
                    ButtonConfig.ComboBox_Events.SelectedIndex = ButtonConfig.ComboBox_Events.FindString("E" & (CInt(buttons(index1).buttonfilepath) - CInt(buttons(index1).buttonfilepath) * 2 - 1000000).ToString("000"))
                    ButtonConfig.GridButton1.ButtonIsEvent = True
                End If
                'set button collection details
                If buttons(index1).buttonfilepath < 0 And buttons(index1).buttonfilepath > -1000000 Then
                    ButtonConfig.RadButColl.Checked = True
                    ' Negating the stored value gives the collection id, so -5 selects collection
                    ' 5.
                    ButtonConfig.CollectionComboBox.SelectedValue = CInt(buttons(index1).buttonfilepath) - CInt(buttons(index1).buttonfilepath) * 2
                    ButtonConfig.GridButton1.ButtonIsCollection = True
                End If
                'Set Page To Another Page details
                If buttons(index1).buttonisanotherpage = True Then
                    ButtonConfig.GridButton1.ButtonIsAnotherPage = True
                    ' For page links the file path holds the target page id, which the page list's
                    ' value uses.
                    ButtonConfig.buttoncombobox.SelectedValue = CInt(buttons(index1).buttonfilepath)
                End If
                'set button display text details
                ButtonConfig.GridButton1.ButtonDisplayText = buttons(index1).buttondisplaytext
                ButtonConfig.GridButton1.ButtonFilePath = buttons(index1).buttonfilepath
                ButtonConfig.RadButBox.Checked = buttons(index1).buttonisanotherpage
                ButtonConfig.GridButton1.ButtonBackColour = buttons(index1).buttonbackcolour
                ButtonConfig.GridButton1.ButtonForeColour = buttons(index1).buttonforecolour
                ButtonConfig.TextBox1.Text = buttons(index1).buttondisplaytext

                'set button file details
                If ButtonConfig.RadButBox.Checked = True Then
                    ButtonConfig.buttoncombobox.Text = buttons(index1).buttonfilepath
                End If

                ButtonConfig.BigButton = True
                If ButtonConfig.ShowDialog = Windows.Forms.DialogResult.OK Then

                    buttons(index1).buttondisplaytext = ButtonConfig.GridButton1.ButtonDisplayText
                    buttons(index1).buttonfilepath = ButtonConfig.GridButton1.ButtonFilePath
                    buttons(index1).buttonisanotherpage = ButtonConfig.RadButBox.Checked
                    buttons(index1).buttonbackcolour = ButtonConfig.GridButton1.ButtonBackColour
                    buttons(index1).buttonforecolour = ButtonConfig.GridButton1.ButtonForeColour
                    If ButtonConfig.RadButBox.Checked = False Then
                        ' The duration is recomputed from the dialog's path, and page links get
                        ' none.
                        buttons(index1).buttondisplaytime = GetTime(ButtonConfig.GridButton1.ButtonFilePath)
                    Else
                        buttons(index1).buttondisplaytime = ""
                    End If
                    ' SaveButtons applies the same values again, then adds the collection and
                    ' event flags, encodes event numbers and writes the row.
                    SaveButtons(index1)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies the dialog result onto the button at this position, encodes events into AudioID, and
    ''' then updates or inserts the database row for (currentpageid, position).
    ''' </summary>
    Private Sub SaveButtons(ByVal ButtonPosition As Integer)
        buttons(ButtonPosition).buttondisplaytext = ButtonConfig.GridButton1.ButtonDisplayText
        buttons(ButtonPosition).buttonfilepath = ButtonConfig.GridButton1.ButtonFilePath
        buttons(ButtonPosition).buttonisanotherpage = ButtonConfig.RadButBox.Checked
        buttons(ButtonPosition).buttonbackcolour = ButtonConfig.GridButton1.ButtonBackColour
        buttons(ButtonPosition).buttonforecolour = ButtonConfig.GridButton1.ButtonForeColour

        buttons(ButtonPosition).ButtonIsCollection = ButtonConfig.GridButton1.ButtonIsCollection
        buttons(ButtonPosition).ButtonIsEvent = ButtonConfig.RadButEvent.Checked

        If ButtonConfig.RadButEvent.Checked = True Then
            ' Reverses the decoding in buttonsright: the text "E007..." loses its first character,
            ' keeps three digits "007" and becomes -7 - 1000000 = -1000007. The combo text must
            ' start with a letter followed by three digits, or CInt fails.
            Dim eventno As String = ButtonConfig.ComboBox_Events.Text.Remove(0, 1)
            eventno = eventno.Remove(3)
            Dim actualno As Integer = CInt(eventno) - CInt(eventno) * 2 - 1000000
            buttons(ButtonPosition).ButtonFilePath = actualno
        End If


        If ButtonConfig.RadButBox.Checked = False Then
            ' Uses the dialog's path rather than the encoded event value.
            buttons(ButtonPosition).buttondisplaytime = GetTime(ButtonConfig.GridButton1.ButtonFilePath)
        Else
            buttons(ButtonPosition).buttondisplaytime = ""
        End If

        Dim PlayoutConn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim PLayoutDataAdapter As New SqlDataAdapter
        Try
        PlayoutConn.Open()
        Dim PlayoutCommand As New SqlCommand
        PlayoutCommand.Connection = PlayoutConn
        PlayoutCommand.CommandText = "UPDATE BigButtonBoxDetails SET ButtonText = @buttontext, AudioID = @audioid, IsAnotherPage = @isanotherpage, BackColour = @backcolour, ForeColour = @ForeColour Where MemberOfPage = @memberofpage and PositionOnPage = @positiononpage"
        PlayoutCommand.Parameters.Add("@memberofpage", SqlDbType.Int).Value = currentpageid
        PlayoutCommand.Parameters.Add("@positiononpage", SqlDbType.Int).Value = ButtonPosition
        PlayoutCommand.Parameters.Add("@audioid", SqlDbType.Int).Value = buttons(ButtonPosition).buttonfilepath
        PlayoutCommand.Parameters.Add("@buttontext", SqlDbType.Text).Value = buttons(ButtonPosition).buttondisplaytext
        ' Defaults to 0, so a non-page button is stored as 0 and a page link as 1, matching the
        ' tests in loadbuttons.
        Dim anotherpage As Integer
        If buttons(ButtonPosition).buttonisanotherpage = True Then
            anotherpage = 1
        End If
        PlayoutCommand.Parameters.Add("@isanotherpage", SqlDbType.Int).Value = anotherpage
        ' Stored as ARGB integers so that Color.FromArgb in loadbuttons restores the colour
        ' exactly.
        PlayoutCommand.Parameters.Add("@backcolour", SqlDbType.Text).Value = buttons(ButtonPosition).buttonbackcolour.toargb
        PlayoutCommand.Parameters.Add("@forecolour", SqlDbType.Text).Value = buttons(ButtonPosition).buttonforecolour.toargb

        ' An update that touches no row means this page position has never been saved, so the same
        ' parameters are used to insert it. The INSERT relies on the table's column order matching
        ' the VALUES list.
        If PlayoutCommand.ExecuteNonQuery() = 0 Then
            PlayoutCommand.CommandText = "INSERT INTO BigButtonBoxDetails VALUES (@memberofpage, @positiononpage, @audioid, @buttontext, @isanotherpage, @backcolour, @forecolour)"
            PlayoutCommand.ExecuteNonQuery()
        End If
        Finally
            PlayoutConn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the location on every move so Load can reopen the form at the same place.
    ''' </summary>
    Private Sub BigButtonBox_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        My.Settings.BigButtonX = Me.Location.X

        My.Settings.BigButtonY = Me.Location.Y
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Toggles instant play and stores the state as a string in Tag, which buttonsup checks before
    ''' playing on release. The form turns red while instant play is on.
    ''' </summary>
    Private Sub CButton1_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles CButton1.ClickButtonArea
        If CButton1.Tag = "False" Then
            CButton1.Tag = "True"
            normalcolur = Me.BackColor
            Me.BackColor = Color.Red
            CButton1.ColorFillBlend = New CButtonLib.cBlendItems(New Color() {Color.White, Color.Red, Color.Red}, New Single() {0.0F, 0.5F, 1.0F})
            CButton1.Text = "INSTANT PLAY ON - PORT 4"
        Else
            CButton1.Tag = "False"
            CButton1.ColorFillBlend = New CButtonLib.cBlendItems(New Color() {Color.White, Color.LimeGreen, Color.LimeGreen}, New Single() {0.0F, 0.5F, 1.0F})
            Me.BackColor = normalcolur
            CButton1.Text = "INSTANT PLAY OFF"
        End If
    End Sub


    ''' <summary>
    ''' Returns the grid to page 1, the page Load shows first.
    ''' </summary>
    Private Sub CButton2_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles CButton2.ClickButtonArea
        loadbuttons(1)
    End Sub

End Class
