''' <summary>
''' The playout's own part of the file list (not compiled into the scheduler): the row menu and
''' double-click that open the item's information and metadata editor.
''' </summary>
Partial Public Class FileListControl
    Private WithEvents FileInfoMenuItem As New ToolStripMenuItem("File Information")
    Private WithEvents EditAudioMenuItem As New ToolStripMenuItem("Edit Audio...")

    Private Sub FileListControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridAudio.ContextMenuStrip = New ContextMenuStrip
        DataGridAudio.ContextMenuStrip.Items.AddRange(New ToolStripItem() {FileInfoMenuItem, EditAudioMenuItem})
    End Sub

    Private Function CurrentAudioID() As Integer
        If DataGridAudio.CurrentRow Is Nothing Then Return 0
        Return DataGridAudio.CurrentRow.Cells("ID").Value
    End Function

    Private Sub FileInfoMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileInfoMenuItem.Click
        If CurrentAudioID() = 0 Then Exit Sub
        FileInfoPopup.Populateinfo(CurrentAudioID())
        FileInfoPopup.Show()
        FileInfoPopup.BringToFront()
    End Sub

    Private Sub DataGridAudio_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridAudio.CellDoubleClick
        If e.RowIndex >= 0 Then FileInfoMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' EditAudio saves to the database itself and refreshes the item in Form1.audiotable; the list
    ''' is read again after OK. The dialog's category list and daypart grid are made as it shows, so
    ''' the item is read in then.
    ''' </summary>
    Private Sub EditAudioMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditAudioMenuItem.Click
        Dim id As Integer = CurrentAudioID()
        If id = 0 Then Exit Sub
        Dim reload As EventHandler = Sub() EditAudio.ReloadData(id)
        AddHandler EditAudio.Shown, reload
        If EditAudio.ShowDialog() = DialogResult.OK Then fillaudio()
        RemoveHandler EditAudio.Shown, reload
    End Sub
End Class
