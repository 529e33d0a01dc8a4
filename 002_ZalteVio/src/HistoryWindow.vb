''' <summary>
''' Keeps a newest-first list of played items in a grid and lets a row be dragged out by its Id.
''' addrow puts each entry at the top and trims the oldest one. SetRowHeight sizes rows for later
''' inserts, and a left mouse press on a row starts a copy drag tagged as coming from the file list.
''' </summary>
Public Class HistoryWindow
    Private Sub HistoryWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub addrow(id As Integer, Playedat As Date, Artist As String, title As String, duration As String)
        ' Any failure is written to the log and swallowed, so the caller is never interrupted.
        Try
            DataGridView1.Rows.Insert(0, id, Playedat.ToString("HH:mm:ss"), Artist, title, duration)
            DataGridView1.Rows(0).Selected = True
            ' Trimming after the insert keeps the grid at no more than 199 rows, and the row
            ' removed is always the oldest one at the bottom.
            If DataGridView1.RowCount >= 200 Then
                DataGridView1.Rows.RemoveAt(DataGridView1.RowCount - 1)
            End If
        Catch ex As Exception
            Form1.WriteLog("Error adding to history window, ignoring - " & ex.Message)
        End Try
    End Sub

    Sub SetRowHeight(points As Integer)
        ' Mono draws a cell's text only in a row some 5 px taller than the font's line.
        DataGridView1.RowTemplate.Height = Math.Max(Form1.fsize * 2, DataGridView1.RowsDefaultCellStyle.Font.Height + 5)
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        Dim index As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If index.RowIndex >= 0 Then
                DataGridView1.Rows(index.RowIndex).Selected = True
                Dim id As String = DataGridView1.SelectedRows(0).Cells("Id").Value

                ' This is set before DoDragDrop because that call blocks until the drop ends, so
                ' the drop target can read the source while it handles the drop.
                Form1.dragdropsource = "Filelist"
                DataGridView1.DoDragDrop(id, DragDropEffects.Copy)
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
