''' <summary>
''' The clock editor tab: lists the lines of the clock chosen from SchedulerClockList (the lines
''' whose MemberOfClock is its ClockID), edits a line's advanced attributes (kept in the line's XML
''' column as ClockEditorAttributesEdit writes them) and shows the clock's pie chart.
''' </summary>
Public Class ClockEditor

    Private Sub ClockEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DesignMode Then Exit Sub
        SchedulerClockListTableAdapter.Fill(PlayoutDataSet.SchedulerClockList)
    End Sub

    Private Sub ComboBox_Clock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Clock.SelectedIndexChanged
        If TypeOf ComboBox_Clock.SelectedValue Is Integer Then SchedulerClockTableAdapter.FillByClockID(PlayoutDataSet.SchedulerClock, ComboBox_Clock.SelectedValue)
    End Sub

    Private Sub Button_Attributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Attributes.Click
        Dim line As DataRowView = SchedulerClockBindingSource.Current
        If line Is Nothing Then Exit Sub
        Using edit As New ClockEditorAttributesEdit
            edit.SetupData()
            edit.LoadDetails(line("XML").ToString)
            If edit.ShowDialog(Me) = DialogResult.OK Then
                line("XML") = edit.ReturnSettings()
                line.EndEdit()
                SchedulerClockTableAdapter.Update(PlayoutDataSet.SchedulerClock)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' One slice a line, named by its type and text and sized by the seconds until the next line
    ''' (the last one until the end of the hour).
    ''' </summary>
    Private Sub Button_PieChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PieChart.Click
        Dim lines As DataRowView() = SchedulerClockBindingSource.Cast(Of DataRowView).ToArray
        If lines.Length = 0 Then Exit Sub
        Dim items(lines.Length - 1) As String
        Dim durations(lines.Length - 1) As Integer
        For i As Integer = 0 To lines.Length - 1
            items(i) = lines(i)("Type").ToString.Trim & " " & lines(i)("DisplayText").ToString
            Dim starts As Integer = SecondsIntoHour(lines(i)("ClockTime"))
            Dim ends As Integer = If(i = lines.Length - 1, 3600, SecondsIntoHour(lines(i + 1)("ClockTime")))
            durations(i) = Math.Max(ends - starts, 0)
        Next
        Dim chart As New PieChart
        chart.LoadData(items, durations)
        chart.Show(Me)
    End Sub

    Private Shared Function SecondsIntoHour(ByVal time As Object) As Integer
        If IsDBNull(time) Then Return 0
        Return CDate(time).Minute * 60 + CDate(time).Second
    End Function

End Class
