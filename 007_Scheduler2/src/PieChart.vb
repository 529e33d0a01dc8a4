' Draws a pie chart of items against their durations on a form. A caller passes parallel arrays of
' labels and values to LoadData, which stores them and rebuilds the chart from scratch, so each
' call replaces the previous series and title. Slice colours come from each label's leading word.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class PieChart
    ''' <summary>
    ''' Slice labels, in the same order as ChartDurations, so element i of each array forms one
    ''' point.
    ''' </summary>
    Dim Chartitems() As String
    Dim ChartDurations() As Integer

    Private Sub PieChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub LoadData(ByVal Items As String(), ByVal Duration As Integer())
        Chartitems = Items
        ChartDurations = Duration
        SetupChart()
    End Sub
    Private Sub SetupChart()
        Dim seriesName As String = Nothing

        With Chrt
            ' Clearing first lets LoadData run repeatedly without stacking a second series or
            ' title.
            .Series.Clear()
            .Titles.Clear()
            seriesName = "ChartInv"
            .Series.Add(seriesName)

            ' Each label becomes a point's X value and the matching duration its Y value, which
            ' sets the slice size; durations 30 and 10 give slices of 75% and 25%.
            .Series(seriesName).Points.DataBindXY(Chartitems, ChartDurations)


            With .ChartAreas(0)
                .BackColor = Color.Azure
                .ShadowColor = Color.Red
                .Area3DStyle.Enable3D = False
            End With
            Dim seriesIndex As Integer = 0

            ' seriesIndex assumes one bound point per label, in array order; labels with none of
            ' the four prefixes keep the default palette colour.
            For Each item As String In Chartitems
                If item.TrimEnd(New Char() {" "c}).StartsWith("Category") = True Then
                    .Series(seriesName).Points(seriesIndex).Color = Color.Red
                End If
                If item.TrimEnd(New Char() {" "c}).StartsWith("Audio") = True Then
                    .Series(seriesName).Points(seriesIndex).Color = Color.Green
                End If
                If item.TrimEnd(New Char() {" "c}).StartsWith("Event") = True Then
                    .Series(seriesName).Points(seriesIndex).Color = Color.Blue
                End If
                If item.TrimEnd(New Char() {" "c}).StartsWith("Genre") = True Then
                    .Series(seriesName).Points(seriesIndex).Color = Color.Gold
                End If
                seriesIndex += 1
            Next

            .Series(seriesName).ChartType = SeriesChartType.Pie
            .ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            With .Titles.Add("Clock Analysis")
                .ForeColor = Color.Black
                .BackColor = Color.LightBlue
                .Font = New Drawing.Font("Times New Roman", 11, FontStyle.Bold)
                .BorderColor = Color.Black
            End With
            .Legends(0).Enabled = False
            ' Slice labels are drawn outside the pie.
            .Series(seriesName)("PieLabelStyle") = "Outside"

            ' Make sure value isn't shown as label and set Pie Chart to show legend items
            Chrt.Series("ChartInv").IsValueShownAsLabel = False
            Chrt.Series("ChartInv").IsVisibleInLegend = True

        End With
    End Sub

    Private Sub Chrt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chrt.Click

    End Sub
End Class
