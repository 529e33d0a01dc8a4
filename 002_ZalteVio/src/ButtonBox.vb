Imports System.Data.SqlClient

''' <summary>
''' The small instant-play button box beside the decks. Its pages live in ButtonBoxNames and
''' ButtonBoxDetails, as the large box's pages live in the BigButtonBox tables.
''' </summary>
Public Class ButtonBox
    ''' <summary>
    ''' Buttons in grid order, so the button at PositionOnPage p is buttons(p - 1); SetupButtons
    ''' rebuilds this list and loadbuttons and SaveButton index into it.
    ''' </summary>
    Dim buttons As New List(Of GridButtons.GridButton)
    Dim selectedfilename As String = ""
    ''' <summary>
    ''' The page that SaveButton writes to; loadbuttons sets it only after the page's rows have been
    ''' read.
    ''' </summary>
    Dim currentpageid As Integer = 1
    ''' <summary>
    ''' The box's back colour from before instant play turned it red, restored when instant play is
    ''' switched off.
    ''' </summary>
    Dim normalcolour As Color
    Public Event InstantPlay()
    Public Event RunEvent(ByVal eventtext As String)

    Public Property SelectedFile() As String
        Get
            Return selectedfilename
        End Get
        Set(ByVal Value As String)
            selectedfilename = Value
        End Set
    End Property

    ''' <summary>
    ''' Lays out cols x rows buttons over the panel. PositionOnPage counts from 1, left to right and
    ''' then top to bottom.
    ''' </summary>
    Public Sub SetupButtons(ByVal cols As Integer, ByVal rows As Integer)
        ' Old buttons are removed and disposed before the new grid is made, so a second
        ' SetupButtons call does not leave the old buttons on the panel.
        For Each oldbutton As GridButtons.GridButton In buttons
            ButtonPanel.Controls.Remove(oldbutton)
            oldbutton.Dispose()
        Next
        buttons.Clear()
        ' Integer division gives each cell an equal share, e.g. a 400-pixel panel with 3 columns
        ' gives 133-pixel cells; the remainder is left empty. A cols or rows of 0 throws
        ' DivideByZeroException.
        Dim w As Integer = ButtonPanel.ClientSize.Width \ cols
        Dim h As Integer = ButtonPanel.ClientSize.Height \ rows
        For row As Integer = 0 To rows - 1
            For col As Integer = 0 To cols - 1
                Dim newbutton As New GridButtons.GridButton
                ' Each button is 2 pixels smaller than its cell, leaving a gap between neighbours.
                newbutton.SetBounds(col * w, row * h, w - 2, h - 2)
                newbutton.ButtonTimeDisplay = True
                AddHandler newbutton.buttonup, AddressOf buttonsup
                AddHandler newbutton.buttondown, AddressOf buttonsdown
                AddHandler newbutton.buttonright, AddressOf buttonsright
                AddHandler newbutton.buttondragout, AddressOf buttonmove
                ButtonPanel.Controls.Add(newbutton)
                buttons.Add(newbutton)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Every button is blanked first, so positions with no row on the new page show as empty rather
    ''' than keeping the previous page's buttons.
    ''' </summary>
    Public Sub loadbuttons(ByVal PageID As Integer)
        For Each b As GridButtons.GridButton In buttons
            b.ButtonDisplayText = ""
            ' A ButtonFilePath of 0 marks an empty button; the click, press and drag handlers
            ' ignore it.
            b.ButtonFilePath = 0
            b.ButtonIsAnotherPage = False
            b.ButtonIsCollection = False
            b.ButtonIsEvent = False
            b.ButtonBackColour = Color.Black
            b.ButtonForeColour = Color.White
            b.ButtonDisplayTime = ""
        Next

        ' If opening or filling fails, the connection is still closed and the exception leaves
        ' currentpageid and the already-blanked buttons as they are.
        Dim PlayoutConn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Dim PlayoutCommand As New SqlCommand("select * from ButtonBoxDetails where MemberOfPage = @pageid", PlayoutConn)
        PlayoutCommand.Parameters.Add("@pageid", SqlDbType.Int).Value = PageID
        Dim PlayoutTable As New DataTable
        Try
            PlayoutConn.Open()
            Dim PlayoutAdapter As New SqlDataAdapter(PlayoutCommand)
            PlayoutAdapter.Fill(PlayoutTable)
        Finally
            PlayoutConn.Close()
        End Try

        For Each PlayoutRow As DataRow In PlayoutTable.Rows
            ' A stored position beyond this box's grid (fewer columns or rows) is not shown.
            If PlayoutRow("PositionOnPage") < 1 Or PlayoutRow("PositionOnPage") > buttons.Count Then Continue For
            Dim b As GridButtons.GridButton = buttons(CInt(PlayoutRow("PositionOnPage")) - 1)
            b.ButtonDisplayText = PlayoutRow("ButtonText").ToString
            b.ButtonFilePath = PlayoutRow("AudioID")
            ' AudioID carries the button's kind: for a page link it is the page number, below
            ' -1000000 an event, from -1 to -1000000 a collection as its negated ID, and above 0
            ' an audio item. For example -5 is collection 5.
            If PlayoutRow("IsAnotherPage") = 1 Then
                b.ButtonIsAnotherPage = True
            Else
                b.ButtonDisplayTime = GetTime(PlayoutRow("AudioID"))
                If PlayoutRow("AudioID") < -1000000 Then
                    b.ButtonIsEvent = True
                ElseIf PlayoutRow("AudioID") < 0 Then
                    b.ButtonIsCollection = True
                End If
            End If
            ' Colours are stored as ARGB integers; SaveButton writes them with ToArgb.
            b.ButtonBackColour = Color.FromArgb(PlayoutRow("BackColour"))
            b.ButtonForeColour = Color.FromArgb(PlayoutRow("ForeColour"))
        Next
        currentpageid = PageID
    End Sub

    Private Function GetTime(ByVal id As Integer) As String
        Dim audiorow As DataRow = Nothing
        ' Rows.Find needs a primary key on the table, so without one the time is left blank
        ' instead of throwing.
        If Form1.audiotable.PrimaryKey.Length > 0 Then audiorow = Form1.audiotable.Rows.Find(id)
        If audiorow Is Nothing Then Return ""
        Dim time As String = audiorow.Item("DisplayTime").ToString.TrimEnd(" ")
        ' A leading "00" part is dropped, e.g. "00:03:25" becomes "03:25" by removing the first
        ' three characters.
        If time.StartsWith("00") Then time = time.Remove(0, 3)
        Return time
    End Function

    ''' <summary>
    ''' A page link opens its page, an event button runs its event (AudioID -1000042 is "E042"),
    ''' any other filled button is selected and, with instant play on, played on port 4.
    ''' </summary>
    Private Sub buttonsup(ByVal sender As Object)
        Dim b As GridButtons.GridButton = sender
        If b.ButtonIsAnotherPage Then
            ' For a page link ButtonFilePath holds the page number.
            loadbuttons(b.ButtonFilePath)
        ElseIf b.ButtonFilePath < -1000000 Then
            RaiseEvent RunEvent("E" & (-b.ButtonFilePath - 1000000).ToString("000"))
        ElseIf b.ButtonFilePath <> 0 Then
            ' The ID is kept as text (negative for a collection); InstantPlay listeners read it
            ' through SelectedFile.
            selectedfilename = b.ButtonFilePath
            ' CButton1.Tag holds "True" or "False" as text and is switched by
            ' CButton1_ClickButtonArea.
            If CButton1.Tag = "True" Then RaiseEvent InstantPlay()
        End If
    End Sub

    Private Sub buttonsdown(ByVal sender As Object)
        Dim b As GridButtons.GridButton = sender
        If Not b.ButtonIsAnotherPage Then
            ' Drop targets read dragdropsource to tell where the dragged item came from.
            Form1.dragdropsource = "Buttons"
            ' Pressing an empty button clears the selection, so a later instant play or drop does
            ' not carry the previous button's item.
            If b.ButtonFilePath <> 0 Then selectedfilename = b.ButtonFilePath Else selectedfilename = ""
        End If
    End Sub

    Private Sub buttonmove(ByVal sender As Object)
        Dim b As GridButtons.GridButton = sender
        If Not b.ButtonIsAnotherPage And b.ButtonFilePath <> 0 Then
            ' The drag data is the button's ID as text, the same form that SelectedFile holds.
            b.DoDragDrop(b.ButtonFilePath.ToString, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Right click edits the button in ButtonConfig; OK stores it on the current page.
    ''' </summary>
    Private Sub buttonsright(ByVal sender As Object)
        Dim b As GridButtons.GridButton = sender
        Dim fp As Integer = b.ButtonFilePath
        ' BigButton must be set before PopulatePageList, because it chooses between the
        ' ButtonBoxNames and BigButtonBoxNames tables.
        ButtonConfig.BigButton = False
        ButtonConfig.PopulatePageList()
        ButtonConfig.GridButton1.ButtonDisplayText = b.ButtonDisplayText
        ButtonConfig.GridButton1.ButtonFilePath = fp
        ButtonConfig.GridButton1.ButtonBackColour = b.ButtonBackColour
        ButtonConfig.GridButton1.ButtonForeColour = b.ButtonForeColour
        ButtonConfig.GridButton1.ButtonIsAnotherPage = b.ButtonIsAnotherPage
        ButtonConfig.GridButton1.ButtonIsEvent = b.ButtonIsEvent
        ButtonConfig.GridButton1.ButtonIsCollection = b.ButtonIsCollection
        ButtonConfig.TextBox1.Text = b.ButtonDisplayText
        ' File is checked first and then replaced by the button's actual kind; the combo
        ' selections below rely on PopulatePageList having filled the lists.
        ButtonConfig.RadButFile.Checked = True
        If b.ButtonIsAnotherPage Then
            ButtonConfig.RadButBox.Checked = True
            ButtonConfig.buttoncombobox.SelectedValue = fp
        ElseIf fp < -1000000 Then
            ButtonConfig.RadButEvent.Checked = True
            ' The event is found by its "E" and 3-digit prefix, e.g. -1000042 gives "E042"; if no
            ' item matches, FindString gives -1 and nothing is selected.
            ButtonConfig.ComboBox_Events.SelectedIndex = ButtonConfig.ComboBox_Events.FindString("E" & (-fp - 1000000).ToString("000"))
        ElseIf fp < 0 Then
            ButtonConfig.RadButColl.Checked = True
            ' Collections are stored as negated IDs, so the sign is turned back to select the
            ' collection.
            ButtonConfig.CollectionComboBox.SelectedValue = -fp
        End If

        If ButtonConfig.ShowDialog = DialogResult.OK Then
            ' IndexOf is 0-based and positions are 1-based, hence the + 1.
            SaveButton(buttons.IndexOf(b) + 1)
        End If
    End Sub

    ''' <summary>
    ''' Copies the dialog's button to the given position and writes it to ButtonBoxDetails
    ''' (update, or insert when the position has no row yet).
    ''' </summary>
    Private Sub SaveButton(ByVal ButtonPosition As Integer)
        Dim b As GridButtons.GridButton = buttons(ButtonPosition - 1)
        b.ButtonDisplayText = ButtonConfig.GridButton1.ButtonDisplayText
        b.ButtonFilePath = ButtonConfig.GridButton1.ButtonFilePath
        If ButtonConfig.RadButEvent.Checked Then
            ' The event number is read from characters 1 to 3 of the item text, e.g. "E042 - News"
            ' gives 42 and is stored as -1000042.
            b.ButtonFilePath = -CInt(ButtonConfig.ComboBox_Events.Text.Substring(1, 3)) - 1000000
        End If
        b.ButtonIsAnotherPage = ButtonConfig.RadButBox.Checked
        b.ButtonIsEvent = ButtonConfig.RadButEvent.Checked
        b.ButtonIsCollection = ButtonConfig.RadButColl.Checked
        b.ButtonBackColour = ButtonConfig.GridButton1.ButtonBackColour
        b.ButtonForeColour = ButtonConfig.GridButton1.ButtonForeColour
        ' Page links get no time, because their ButtonFilePath is a page number, not an audio ID.
        If b.ButtonIsAnotherPage Then b.ButtonDisplayTime = "" Else b.ButtonDisplayTime = GetTime(b.ButtonFilePath)

        Dim PlayoutConn As New SqlConnection(My.Settings.PlayoutConnectionString)
        Try
            PlayoutConn.Open()
            ' Update first, then insert: ExecuteNonQuery returns 0 when the page has no row at
            ' this position, and the insert then reuses the same parameters.
            Dim PlayoutCommand As New SqlCommand("UPDATE ButtonBoxDetails SET ButtonText = @buttontext, AudioID = @audioid, IsAnotherPage = @isanotherpage, BackColour = @backcolour, ForeColour = @forecolour Where MemberOfPage = @memberofpage and PositionOnPage = @positiononpage", PlayoutConn)
            PlayoutCommand.Parameters.Add("@memberofpage", SqlDbType.Int).Value = currentpageid
            PlayoutCommand.Parameters.Add("@positiononpage", SqlDbType.Int).Value = ButtonPosition
            PlayoutCommand.Parameters.Add("@audioid", SqlDbType.Int).Value = b.ButtonFilePath
            PlayoutCommand.Parameters.Add("@buttontext", SqlDbType.NVarChar).Value = b.ButtonDisplayText
            PlayoutCommand.Parameters.Add("@isanotherpage", SqlDbType.Int).Value = If(b.ButtonIsAnotherPage, 1, 0)
            ' Written as text of the ARGB integer; loadbuttons passes the column to
            ' Color.FromArgb.
            PlayoutCommand.Parameters.Add("@backcolour", SqlDbType.NVarChar).Value = b.ButtonBackColour.ToArgb.ToString
            PlayoutCommand.Parameters.Add("@forecolour", SqlDbType.NVarChar).Value = b.ButtonForeColour.ToArgb.ToString
            If PlayoutCommand.ExecuteNonQuery() = 0 Then
                PlayoutCommand.CommandText = "INSERT INTO ButtonBoxDetails (MemberOfPage, PositionOnPage, AudioID, ButtonText, IsAnotherPage, BackColour, ForeColour) VALUES (@memberofpage, @positiononpage, @audioid, @buttontext, @isanotherpage, @backcolour, @forecolour)"
                PlayoutCommand.ExecuteNonQuery()
            End If
        Finally
            PlayoutConn.Close()
        End Try
    End Sub

    Private Sub CButton1_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles CButton1.ClickButtonArea
        If CButton1.Tag = "False" Then
            CButton1.Tag = "True"
            ' The current back colour is kept before turning the box red, so switching off
            ' restores it.
            normalcolour = Me.BackColor
            Me.BackColor = Color.Red
            CButton1.ColorFillBlend = New CButtonLib.cBlendItems(New Color() {Color.White, Color.Red, Color.Red}, New Single() {0.0F, 0.5F, 1.0F})
            CButton1.Text = "INSTANT PLAY ON - PORT 4"
        Else
            CButton1.Tag = "False"
            CButton1.ColorFillBlend = New CButtonLib.cBlendItems(New Color() {Color.White, Color.LimeGreen, Color.LimeGreen}, New Single() {0.0F, 0.5F, 1.0F})
            Me.BackColor = normalcolour
            CButton1.Text = "INSTANT PLAY OFF"
        End If
    End Sub

    Private Sub CButton2_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles CButton2.ClickButtonArea
        ' Always returns to page 1.
        loadbuttons(1)
    End Sub
End Class
