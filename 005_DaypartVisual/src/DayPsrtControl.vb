Option Explicit On
Public Class DayPsrtControl
    Public Event DaypartChanged()
    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A dialog that is shown again loads its controls again; the 24 hours are made once.
        If HourGrid.Rows.Count = 0 Then HourGrid.Rows.Add(24)
        ClearGrid()
        HourGrid.ClearSelection()
    End Sub

    Private Sub HourGrid_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles HourGrid.CellMouseClick
        ' Both indexes -1 is the top-left corner; any mouse button counts here.
        If e.ColumnIndex = -1 And e.RowIndex = -1 Then 'header clicked
            ' Only cell (0,0) decides: if it is on, every cell goes off, otherwise every cell goes
            ' on.
            If HourGrid.Rows(0).Cells(0).Style.BackColor = Color.LimeGreen Then
                Dim c As DataGridViewCell
                For i As Integer = 0 To HourGrid.Rows.Count - 1
                    HourGrid.Rows(i).HeaderCell.Value = i.ToString("00") 'label the rows with the hour - hack to set the width of the rowheader but if was empty:
                    For Each c In HourGrid.Rows(i).Cells
                        c.Style.BackColor = Color.Red
                    Next
                Next
            Else 'else clear
                ClearGrid()
            End If
            RaiseEvent DaypartChanged() 'generated when the grid cells are all automatically selected and cleared but not when the row/column headers are selected.
        End If

        If e.Button = Windows.Forms.MouseButtons.Left And e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If HourGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.Red Then
                HourGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LimeGreen
            Else
                HourGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.Red
            End If
            ' A selected cell is painted in the selection colour, which would hide the red or
            ' green just set.
            HourGrid.ClearSelection()
            RaiseEvent DaypartChanged() 'generated when the grid cells are selected and cleared but not when the row/column headers are selected.
        End If
    End Sub

  

    ''' <summary>
    ''' Get daypart string in MTWTFSS order.  Each character represents one hour.
    ''' </summary>
    ''' <returns>0 = not selected</returns>
    Public Function GetDaypartString()
        Dim TempString As String = ""

        ' Day-major order with 24 characters per column, so character 25 is column 1 at hour 01.
        ' Cells(iColumn) uses the column index, not the position the user may drag a column to.
        For iColumn As Integer = 0 To 6 'Showday
            For Each row As DataGridViewRow In HourGrid.Rows
                ' Only red counts as off; any other colour reads as "1".
                If row.Cells(iColumn).Style.BackColor = Color.Red Then
                    TempString = TempString & "0"
                Else
                    TempString = TempString & "1"
                End If
            Next row
        Next
        Return TempString
    End Function 'GetDaypartString
    ''' <summary>
    ''' Load the dayparts to the UI
    ''' </summary>
    ''' <param name="HourString">String in MTWTFSS order with each character representing an hour.  Values: 0=not selected; 1=selected</param>
    Public Sub SetDayPartString(ByVal HourString As String)
        Try
            Dim iDay As Integer
            Dim iHour As Integer

            ' Any character other than "0" turns an hour on. Past 168 characters Cells(7) throws,
            ' and the catch resets the whole grid to on. The hours a shorter (or empty) string
            ' leaves out stay on. No DaypartChanged is raised here.
            ClearGrid()
            For Each TestChar As Char In HourString
                If TestChar = "0" Then
                    HourGrid.Rows(iHour).Cells(iDay).Style.BackColor = Color.Red
                Else
                    HourGrid.Rows(iHour).Cells(iDay).Style.BackColor = Color.LimeGreen
                End If

                iHour += 1
                If iHour = 24 Then
                    iHour = 0
                    iDay += 1
                End If
            Next

        Catch
            ClearGrid()
        End Try
        ' Mono's grid does not repaint a cell when its style changes; Windows' does.
        HourGrid.Invalidate()
    End Sub

    ''' <summary>
    ''' Green means on, so a cleared grid reads back as 168 "1" characters.
    ''' </summary>
    Public Sub ClearGrid()
        Dim c As DataGridViewCell
        For i As Integer = 0 To HourGrid.Rows.Count - 1
            HourGrid.Rows(i).HeaderCell.Value = i.ToString("00")
            For Each c In HourGrid.Rows(i).Cells
                c.Style.BackColor = Color.LimeGreen
            Next
        Next
    End Sub
    Private Sub HourGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HourGrid.CellContentClick

    End Sub

    ' Mono's DataGridView raises neither CellMouseClick for the top-left corner nor RowHeaderMouseClick,
    ' only MouseClick; Windows raises them itself.
    Private Sub HourGrid_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HourGrid.MouseClick
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        Dim hit As DataGridView.HitTestInfo = HourGrid.HitTest(e.X, e.Y)
        Dim args As New DataGridViewCellMouseEventArgs(hit.ColumnIndex, hit.RowIndex, e.X, e.Y, e)
        If hit.Type = DataGridViewHitTestType.TopLeftHeader Then HourGrid_CellMouseClick(sender, args)
        If hit.Type = DataGridViewHitTestType.RowHeader Then HourGrid_RowHeaderMouseClick(sender, args)
    End Sub

    Private Sub HourGrid_RowHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles HourGrid.RowHeaderMouseClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.RowIndex >= 0 Then
            ' Each cell is inverted on its own, so a mixed row stays mixed.
            For Each col As DataGridViewColumn In HourGrid.Columns
                If HourGrid.Rows(e.RowIndex).Cells(col.Index).Style.BackColor = Color.Red Then
                    HourGrid.Rows(e.RowIndex).Cells(col.Index).Style.BackColor = Color.LimeGreen
                Else
                    HourGrid.Rows(e.RowIndex).Cells(col.Index).Style.BackColor = Color.Red
                End If
            Next
            HourGrid.ClearSelection()
            RaiseEvent DaypartChanged()
        End If
    End Sub
End Class
