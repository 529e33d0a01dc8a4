Imports System.IO

''' <summary>
''' Plays audio files straight from a folder, outside the library: a file is dragged to a deck
''' or instant-played on port 4. "Artist - Title.mp3" gives the artist and title shown.
''' </summary>
Public Class DirectFilePlayBox
    ''' <summary>
    ''' The full path of the chosen file, built from the folder and the listed file name.
    ''' </summary>
    Dim selectedfilename As String = ""
    Dim artisttext As String = ""
    Dim titletext As String = ""
    ''' <summary>
    ''' Where the mouse was pressed; MouseMove starts the drag only once the pointer has moved
    ''' beyond the system drag distance from here.
    ''' </summary>
    Dim dragstart As Point
    Public Event InstantPlay()

    Public Property SelectedFile() As String
        Get
            Return selectedfilename
        End Get
        Set(ByVal Value As String)
            selectedfilename = Value
        End Set
    End Property

    Public ReadOnly Property SelectedArtistText() As String
        Get
            Return artisttext
        End Get
    End Property

    Public ReadOnly Property SelectedTitleText() As String
        Get
            Return titletext
        End Get
    End Property

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        Dim dlg As New FolderBrowserDialog
        dlg.SelectedPath = FolderBox.Text
        If dlg.ShowDialog = DialogResult.OK Then FolderBox.Text = dlg.SelectedPath
    End Sub

    Private Sub FolderBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderBox.TextChanged
        FileList.Items.Clear()
        ' A folder that does not exist, including one typed partway, leaves the list empty.
        If Not Directory.Exists(FolderBox.Text) Then Exit Sub
        For Each f As String In Directory.GetFiles(FolderBox.Text)
            ' The extension is compared in lower case, so "Song.MP3" is listed too.
            Select Case Path.GetExtension(f).ToLower
                Case ".mp3", ".wav", ".ogg", ".wma", ".flac", ".m4a", ".aac"
                    FileList.Items.Add(Path.GetFileName(f))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Choosing a file selects it for a deck or for instant play.
    ''' </summary>
    Private Sub FileList_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles FileList.MouseDown
        Dim index As Integer = FileList.IndexFromPoint(e.Location)
        ' A press below the last item gives -1 and leaves the previous selection in place.
        If index < 0 Then Exit Sub
        FileList.SelectedIndex = index
        Dim name As String = Path.GetFileNameWithoutExtension(FileList.Items(index).ToString)
        selectedfilename = Path.Combine(FolderBox.Text, FileList.Items(index).ToString)
        ' The name is split at the first " - ", e.g. "Artist - Title.mp3" gives artist "Artist"
        ' and title "Title"; a name without the separator, or starting with it, becomes the title
        ' with an empty artist.
        Dim split As Integer = name.IndexOf(" - ")
        If split > 0 Then
            artisttext = name.Substring(0, split)
            titletext = name.Substring(split + 3)
        Else
            artisttext = ""
            titletext = name
        End If
        dragstart = e.Location
    End Sub

    Private Sub FileList_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles FileList.MouseMove
        If e.Button = MouseButtons.Left And selectedfilename <> "" Then
            If Math.Abs(e.X - dragstart.X) > SystemInformation.DragSize.Width Or Math.Abs(e.Y - dragstart.Y) > SystemInformation.DragSize.Height Then
                Form1.dragdropsource = "DirectPlay"
                FileList.DoDragDrop(selectedfilename, DragDropEffects.Copy)
            End If
        End If
    End Sub

    Private Sub PlayButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayButton.Click
        ' Listeners read SelectedFile, SelectedArtistText and SelectedTitleText after this event;
        ' with no file chosen nothing is raised.
        If selectedfilename <> "" Then RaiseEvent InstantPlay()
    End Sub
End Class
