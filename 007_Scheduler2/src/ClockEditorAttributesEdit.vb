''' <summary>
''' Dialog that edits a |-separated string of Key=Value pairs: up to three tempo, theme, mood and
''' year choices, each group with an optional flag, plus an ending type and a chart type with its
''' position and optional flag. SetupData fills the lists from Form1.GetExternalString and puts
''' every list on Don't Mind. LoadDetails then writes an existing string into the controls, so it
''' must run after SetupData, whose SelectedIndex = 0 and unticking steps would otherwise wipe the
''' loaded values. ReturnSettings reads the controls back into a string and leaves out every field
''' still at Don't Mind. The OK and Cancel buttons set DialogResult and close the form.
''' </summary>
Public Class ClockEditorAttributesEdit

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Under Mono the up-down box can take the first edit typed after it rewrote its own text for its
        ' own and never parse it (it shows 7, its Value stays 0), so the position is taken from the text
        ' the box shows, within its limits.
        NumericUpDown_Chart.Value = Math.Max(NumericUpDown_Chart.Minimum, Math.Min(NumericUpDown_Chart.Maximum, CDec(Val(NumericUpDown_Chart.Text))))
        ' When the form is shown with ShowDialog, this value is returned to the caller, which is
        ' how the caller tells OK from Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Sub LoadDetails(ByVal Attributes As String)
        ' Each piece is Key=Value, and each Remove count is the key's length plus one for the =
        ' sign, so Mood2=Happy loses 6 characters and leaves Happy. A piece that starts with no
        ' known key is ignored, such as the empty first piece that comes from the leading |
        ' ReturnSettings writes.
        Dim thedetail() As String = Attributes.Split("|")

        For Each detail As String In thedetail
            If detail.StartsWith("Tempo1") Then ComboBox_Tempo.Text = detail.Remove(0, 7)  ' remove the preceding Tempo1=
            If detail.StartsWith("Theme1") Then ComboBox_Theme.Text = detail.Remove(0, 7)
            If detail.StartsWith("Mood1") Then ComboBox_Mood.Text = detail.Remove(0, 6)
            If detail.StartsWith("Year1") Then ComboBox_Year.Text = detail.Remove(0, 6)

            If detail.StartsWith("Tempo2") Then ComboBox_Tempo2.Text = detail.Remove(0, 7)
            If detail.StartsWith("Theme2") Then ComboBox_Theme2.Text = detail.Remove(0, 7)
            If detail.StartsWith("Mood2") Then ComboBox_Mood2.Text = detail.Remove(0, 6)
            If detail.StartsWith("Year2") Then ComboBox_Year2.Text = detail.Remove(0, 6)

            If detail.StartsWith("Tempo3") Then ComboBox_Tempo3.Text = detail.Remove(0, 7)
            If detail.StartsWith("Theme3") Then ComboBox_Theme3.Text = detail.Remove(0, 7)
            If detail.StartsWith("Mood3") Then ComboBox_Mood3.Text = detail.Remove(0, 6)
            If detail.StartsWith("Year3") Then ComboBox_Year3.Text = detail.Remove(0, 6)

            If detail.StartsWith("EndingType") Then ComboBox_EndType.Text = detail.Remove(0, 11)
            If detail.StartsWith("ChartType") Then ComboBox_Chart.Text = detail.Remove(0, 10)
            ' The position is written from NumericUpDown_Chart.Value, so ChartPos=7 gives 7 here.
            If detail.StartsWith("ChartPos") Then NumericUpDown_Chart.Value = CInt(detail.Remove(0, 9))

            ' ReturnSettings writes these flags as the text True or False, and that text is
            ' converted to Boolean when it is assigned to Checked.
            If detail.StartsWith("TempoOptional") Then CheckBox_TempoOptional.Checked = detail.Remove(0, 14)
            If detail.StartsWith("ThemeOptional") Then CheckBox_ThemeOptional.Checked = detail.Remove(0, 14)
            If detail.StartsWith("MoodOptional") Then CheckBox_MoodOptional.Checked = detail.Remove(0, 13)
            If detail.StartsWith("YearOptional") Then CheckBox_YearOptional.Checked = detail.Remove(0, 13)
            If detail.StartsWith("ChartOptional") Then CheckBox_ChartOptional.Checked = detail.Remove(0, 14)

        Next
    End Sub

    Function ReturnSettings()
        ' Each chosen field is appended as |Key=Value. The result therefore starts with |, or it
        ' is empty when every box says Don't Mind. A group's Optional flag is written only when at
        ' least one of its three boxes is set. For example, only Theme1 set to Rock with its box
        ' unticked gives |Theme1=Rock|ThemeOptional=False.
        Dim result As String = ""

        If ComboBox_Theme.Text <> "Don't Mind" Then result = result & "|Theme1=" & ComboBox_Theme.Text
        If ComboBox_Theme2.Text <> "Don't Mind" Then result = result & "|Theme2=" & ComboBox_Theme2.Text
        If ComboBox_Theme3.Text <> "Don't Mind" Then result = result & "|Theme3=" & ComboBox_Theme3.Text
        If ComboBox_Theme.Text <> "Don't Mind" Or ComboBox_Theme2.Text <> "Don't Mind" Or ComboBox_Theme3.Text <> "Don't Mind" Then result = result & "|ThemeOptional=" & CheckBox_ThemeOptional.Checked

        If ComboBox_Tempo.Text <> "Don't Mind" Then result = result & "|Tempo1=" & ComboBox_Tempo.Text
        If ComboBox_Tempo2.Text <> "Don't Mind" Then result = result & "|Tempo2=" & ComboBox_Tempo2.Text
        If ComboBox_Tempo3.Text <> "Don't Mind" Then result = result & "|Tempo3=" & ComboBox_Tempo3.Text
        If ComboBox_Tempo.Text <> "Don't Mind" Or ComboBox_Tempo2.Text <> "Don't Mind" Or ComboBox_Tempo3.Text <> "Don't Mind" Then result = result & "|TempoOptional=" & CheckBox_TempoOptional.Checked

        If ComboBox_Mood.Text <> "Don't Mind" Then result = result & "|Mood1=" & ComboBox_Mood.Text
        If ComboBox_Mood2.Text <> "Don't Mind" Then result = result & "|Mood2=" & ComboBox_Mood2.Text
        If ComboBox_Mood3.Text <> "Don't Mind" Then result = result & "|Mood3=" & ComboBox_Mood3.Text
        If ComboBox_Mood.Text <> "Don't Mind" Or ComboBox_Mood2.Text <> "Don't Mind" Or ComboBox_Mood3.Text <> "Don't Mind" Then result = result & "|MoodOptional=" & CheckBox_MoodOptional.Checked

        If ComboBox_Year.Text <> "Don't Mind" Then result = result & "|Year1=" & ComboBox_Year.Text
        If ComboBox_Year2.Text <> "Don't Mind" Then result = result & "|Year2=" & ComboBox_Year2.Text
        If ComboBox_Year3.Text <> "Don't Mind" Then result = result & "|Year3=" & ComboBox_Year3.Text
        If ComboBox_Year.Text <> "Don't Mind" Or ComboBox_Year2.Text <> "Don't Mind" Or ComboBox_Year3.Text <> "Don't Mind" Then result = result & "|YearOptional=" & CheckBox_YearOptional.Checked

        If ComboBox_EndType.Text <> "Don't Mind" Then result = result & "|EndingType=" & ComboBox_EndType.Text
        ' The chart position and chart optional flag go out only together with a chart type. With
        ' the chart at Don't Mind, none of the three keys is written.
        If ComboBox_Chart.Text <> "Don't Mind" Then result = result & "|ChartType=" & ComboBox_Chart.Text & "|ChartPos=" & NumericUpDown_Chart.Value & "|ChartOptional=" & CheckBox_ChartOptional.Checked


        ' Decade entries such as 201* from SetupData leave here as 201%, and each single quote is
        ' doubled, so Rock 'n' Roll becomes Rock ''n'' Roll.
        result = result.Replace("*", "%")
        result = result.Replace("'", "''")

        Return result
    End Function


    Sub SetupData()
        ' Each list comes from one |-separated string. An empty string splits into one empty
        ' entry, which then becomes a blank item after Don't Mind.
        Dim TheTempo() As String = Form1.GetExternalString("Names_Tempo", "").ToString.Split("|")
        Dim theTheme() As String = Form1.GetExternalString("Names_Theme", "").ToString.Split("|")
        Dim theMood() As String = Form1.GetExternalString("Names_Mood", "").ToString.Split("|")

        ComboBox_Tempo.Items.Clear()
        ComboBox_Theme.Items.Clear()
        ComboBox_Mood.Items.Clear()

        ComboBox_Tempo2.Items.Clear()
        ComboBox_Theme2.Items.Clear()
        ComboBox_Mood2.Items.Clear()

        ComboBox_Tempo3.Items.Clear()
        ComboBox_Theme3.Items.Clear()
        ComboBox_Mood3.Items.Clear()


        ComboBox_Year.Items.Clear()
        ComboBox_Year2.Items.Clear()
        ComboBox_Year3.Items.Clear()


        ' Don't Mind is added before the names in each of these lists, so index 0, selected at the
        ' end, means no preference.
        ComboBox_Tempo.Items.Add("Don't Mind")
        ComboBox_Tempo2.Items.Add("Don't Mind")
        ComboBox_Tempo3.Items.Add("Don't Mind")

        CheckBox_MoodOptional.Checked = False
        CheckBox_TempoOptional.Checked = False
        CheckBox_ThemeOptional.Checked = False
        CheckBox_YearOptional.Checked = False

        For Each temp As String In TheTempo
            ComboBox_Tempo.Items.Add(temp)
            ComboBox_Tempo2.Items.Add(temp)
            ComboBox_Tempo3.Items.Add(temp)
        Next

        ComboBox_Theme.Items.Add("Don't Mind")
        ComboBox_Theme2.Items.Add("Don't Mind")
        ComboBox_Theme3.Items.Add("Don't Mind")

        For Each temp As String In theTheme
            ComboBox_Theme.Items.Add(temp)
            ComboBox_Theme2.Items.Add(temp)
            ComboBox_Theme3.Items.Add(temp)
        Next

        ComboBox_Mood.Items.Add("Don't Mind")
        ComboBox_Mood2.Items.Add("Don't Mind")
        ComboBox_Mood3.Items.Add("Don't Mind")

        For Each temp As String In theMood
            ComboBox_Mood.Items.Add(temp)
            ComboBox_Mood2.Items.Add(temp)
            ComboBox_Mood3.Items.Add(temp)

        Next

        Dim year As Integer
        ' The four-digit year text is converted to Integer. The loop adds the year, subtracts one
        ' and then tests, so starting from 2024 the lists get 2024 down to 1950.
        year = Now.ToString("yyyy")
        ComboBox_Year.Items.Add("Don't Mind")
        ComboBox_Year2.Items.Add("Don't Mind")
        ComboBox_Year3.Items.Add("Don't Mind")

        ComboBox_Year.Items.Add("Random")
        ComboBox_Year2.Items.Add("Random")
        ComboBox_Year3.Items.Add("Random")

        Do
            ComboBox_Year.Items.Add(year)
            ComboBox_Year2.Items.Add(year)
            ComboBox_Year3.Items.Add(year)
            year -= 1
        Loop Until year = 1949

        ' Decade entries are the first three digits of the year plus *. Starting from 2024 this
        ' gives 202*, 201* and so on down to 195*, and it stops once the prefix reaches 194.
        year = Now.ToString("yyyy")
        Do
            ComboBox_Year.Items.Add(year.ToString.Substring(0, 3) & "*")
            ComboBox_Year2.Items.Add(year.ToString.Substring(0, 3) & "*")
            ComboBox_Year3.Items.Add(year.ToString.Substring(0, 3) & "*")
            year -= 10
        Loop Until year.ToString.Substring(0, 3) = 194


        ' Index 0 puts every list filled above on Don't Mind. EndType and Chart are not filled
        ' here, so they take whatever their first item is.
        ComboBox_Mood.SelectedIndex = 0
        ComboBox_Mood2.SelectedIndex = 0
        ComboBox_Mood3.SelectedIndex = 0
        ComboBox_Theme.SelectedIndex = 0
        ComboBox_Theme2.SelectedIndex = 0
        ComboBox_Theme3.SelectedIndex = 0
        ComboBox_Tempo.SelectedIndex = 0
        ComboBox_Tempo2.SelectedIndex = 0
        ComboBox_Tempo3.SelectedIndex = 0
        ComboBox_Year.SelectedIndex = 0
        ComboBox_Year2.SelectedIndex = 0
        ComboBox_Year3.SelectedIndex = 0
        ComboBox_EndType.SelectedIndex = 0

        ComboBox_Chart.SelectedIndex = 0

    End Sub

    Private Sub ClockEditorAttributesEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
