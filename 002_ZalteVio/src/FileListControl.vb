Imports System.Data.SqlClient

''' <summary>
''' The audio library list with its genre, year, category and text filters. A row pressed in the
''' list is the drag source for the decks, the playlist and the button boxes.
''' This file and its Designer file are also compiled into the scheduler, so they use no type of
''' one program only.
''' </summary>
Public Class FileListControl
    Dim audioview As New DataView
    Dim dragstart As Point
    Dim selectedaudio As String = ""
    Dim filling As Boolean
    Public Event DragDropStart(ByVal sender As Object)

    Public Property SelectedID() As String
        Get
            Return selectedaudio
        End Get
        Set(ByVal Value As String)
            selectedaudio = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads the library and the genre list again. It may run on a worker thread; the lists are
    ''' then filled on the control's own thread.
    ''' </summary>
    Public Sub fillaudio()
        Dim audio As New DataTable
        Dim genres As New DataTable
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        conn.Open()
        Dim adap As New SqlDataAdapter("SELECT ID, Artist, Title, DisplayTime, Category, Genre, Genre2, Genre3, Year FROM Audio", conn)
        adap.Fill(audio)
        adap.SelectCommand.CommandText = "SELECT Genre FROM Genres"
        adap.Fill(genres)
        conn.Close()
        If InvokeRequired Then
            Invoke(New Action(Of DataTable, DataTable)(AddressOf ShowAudio), audio, genres)
        Else
            ShowAudio(audio, genres)
        End If
    End Sub

    Private Sub ShowAudio(ByVal audio As DataTable, ByVal genres As DataTable)
        filling = True
        FillCombo(GenreCombo, genres, "Genre")
        FillCombo(YearCombo, audio, "Year")
        FillCombo(ComboBox1, audio, "Category")
        audioview = New DataView(audio)
        audioview.Sort = "Artist, Title"
        DataGridAudio.DataSource = audioview
        filling = False
        ApplyFilter()
        Label5.Text = "Refreshed at : " & Now
    End Sub

    ''' <summary>
    ''' "All" followed by the distinct values of the column, keeping the choice made before.
    ''' </summary>
    Private Sub FillCombo(ByVal combo As ComboBox, ByVal table As DataTable, ByVal column As String)
        Dim chosen As String = combo.Text
        Dim values As New List(Of String)
        For Each r As DataRow In table.Rows
            Dim v As String = r(column).ToString.Trim
            If v <> "" And Not values.Contains(v) Then values.Add(v)
        Next
        values.Sort()
        If column = "Year" Then values.Reverse()
        combo.Items.Clear()
        combo.Items.Add("All")
        combo.Items.AddRange(values.ToArray)
        combo.SelectedIndex = Math.Max(0, combo.Items.IndexOf(chosen))
    End Sub

    Private Shared Function Quote(ByVal text As String) As String
        Return "'" & text.Replace("'", "''") & "'"
    End Function

    Private Sub ApplyFilter()
        If filling Then Exit Sub
        Dim parts As New List(Of String)
        If GenreCombo.SelectedIndex > 0 Then
            Dim g As String = Quote(GenreCombo.Text)
            parts.Add("(TRIM(Genre) = " & g & " OR TRIM(Genre2) = " & g & " OR TRIM(Genre3) = " & g & ")")
        End If
        If YearCombo.SelectedIndex > 0 Then parts.Add("TRIM(CONVERT(Year, 'System.String')) = " & Quote(YearCombo.Text))
        If ComboBox1.SelectedIndex > 0 Then parts.Add("TRIM(Category) = " & Quote(ComboBox1.Text))
        If SearchBox.Text.Trim <> "" Then
            ' [ ] * % are wildcard characters in a row filter, so each is bracketed.
            Dim s As String = SearchBox.Text.Trim.Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
            s = Quote("*" & s & "*")
            parts.Add("(Artist LIKE " & s & " OR Title LIKE " & s & ")")
        End If
        audioview.RowFilter = String.Join(" AND ", parts)
    End Sub

    Private Sub Filters_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenreCombo.SelectedIndexChanged, YearCombo.SelectedIndexChanged, ComboBox1.SelectedIndexChanged, SearchBox.TextChanged
        ApplyFilter()
    End Sub

    ''' <summary>
    ''' Pressing a row selects it as the item to drop; the drag itself starts once the mouse moves.
    ''' </summary>
    Private Sub DataGridAudio_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DataGridAudio.MouseDown
        Dim hit As DataGridView.HitTestInfo = DataGridAudio.HitTest(e.X, e.Y)
        If hit.RowIndex < 0 Then Exit Sub
        DataGridAudio.Rows(hit.RowIndex).Selected = True
        DataGridAudio.CurrentCell = DataGridAudio.Rows(hit.RowIndex).Cells("Artist")
        If e.Button = MouseButtons.Left Then
            dragstart = e.Location
            selectedaudio = DataGridAudio.Rows(hit.RowIndex).Cells("ID").Value.ToString
            RaiseEvent DragDropStart(Me)
        End If
    End Sub

    Private Sub DataGridAudio_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DataGridAudio.MouseMove
        If e.Button = MouseButtons.Left And selectedaudio <> "" Then
            If Math.Abs(e.X - dragstart.X) > SystemInformation.DragSize.Width Or Math.Abs(e.Y - dragstart.Y) > SystemInformation.DragSize.Height Then
                DataGridAudio.DoDragDrop(selectedaudio, DragDropEffects.Copy)
            End If
        End If
    End Sub
End Class
