Imports System.Data.SqlClient

''' <summary>
''' Sets up one button of the large (BigButton = True) or the small button box: what it plays
''' (an audio item, a collection, an event or a link to another page), its text and colours.
''' The box that opened it reads the result from GridButton1 and the radio buttons after OK.
''' </summary>
Public Class ButtonConfig
    Public BigButton As Boolean

    ''' <summary>
    ''' Fills the page, collection and event lists. Called before ShowDialog, so the caller can
    ''' then select the button's current page, collection or event.
    ''' </summary>
    Public Sub PopulatePageList()
        Dim pages As New DataTable
        Dim collections As New DataTable
        Dim events As New DataTable
        Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
        conn.Open()
        Dim adap As New SqlDataAdapter("SELECT ButtonBoxPageNumber, ButtonBoxName FROM " & If(BigButton, "BigButtonBoxNames", "ButtonBoxNames"), conn)
        adap.Fill(pages)
        adap.SelectCommand.CommandText = "SELECT ID, Name FROM Collections"
        adap.Fill(collections)
        adap.SelectCommand.CommandText = "SELECT id, description FROM EventsUserDef"
        adap.Fill(events)
        conn.Close()

        buttoncombobox.DisplayMember = "ButtonBoxName"
        buttoncombobox.ValueMember = "ButtonBoxPageNumber"
        buttoncombobox.DataSource = pages
        CollectionComboBox.DisplayMember = "Name"
        CollectionComboBox.ValueMember = "ID"
        CollectionComboBox.DataSource = collections
        ' Event items read "E" and a 3-digit number first; the boxes take the number from there.
        ComboBox_Events.Items.Clear()
        For Each r As DataRow In events.Rows
            ComboBox_Events.Items.Add("E" & CInt(r("id")).ToString("000") & " - " & r("description").ToString)
        Next
    End Sub

    Private Sub ButtonConfig_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then FileListControl1.fillaudio()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        GridButton1.ButtonDisplayText = TextBox1.Text
    End Sub

    Private Sub Radios_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButFile.CheckedChanged, RadButColl.CheckedChanged, RadButEvent.CheckedChanged, RadButBox.CheckedChanged
        ' The three flags share one icon and setting one False clears it, so the True one goes last.
        GridButton1.ButtonIsCollection = False
        GridButton1.ButtonIsEvent = False
        GridButton1.ButtonIsAnotherPage = False
        If RadButColl.Checked Then GridButton1.ButtonIsCollection = True
        If RadButEvent.Checked Then GridButton1.ButtonIsEvent = True
        If RadButBox.Checked Then GridButton1.ButtonIsAnotherPage = True
    End Sub

    ''' <summary>
    ''' Pressing an item in the library makes it the button's audio.
    ''' </summary>
    Private Sub FileListControl1_DragDropStart(ByVal sender As Object) Handles FileListControl1.DragDropStart
        RadButFile.Checked = True
        GridButton1.ButtonFilePath = FileListControl1.SelectedID
        Dim row As DataGridViewRow = FileListControl1.DataGridAudio.CurrentRow
        TextBox1.Text = row.Cells("Artist").Value.ToString & " - " & row.Cells("Title").Value.ToString
    End Sub

    Private Sub CollectionComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollectionComboBox.SelectionChangeCommitted
        RadButColl.Checked = True
        TextBox1.Text = CollectionComboBox.Text
    End Sub

    Private Sub ComboBox_Events_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Events.SelectionChangeCommitted
        RadButEvent.Checked = True
        TextBox1.Text = ComboBox_Events.Text.Substring(7)
    End Sub

    Private Sub buttoncombobox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttoncombobox.SelectionChangeCommitted
        RadButBox.Checked = True
        TextBox1.Text = buttoncombobox.Text
    End Sub

    Private Sub BackColourButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackColourButton.Click, ForeColourButton.Click
        Dim dlg As New ColorDialog
        dlg.Color = If(sender Is BackColourButton, GridButton1.ButtonBackColour, GridButton1.ButtonForeColour)
        If dlg.ShowDialog <> DialogResult.OK Then Exit Sub
        If sender Is BackColourButton Then GridButton1.ButtonBackColour = dlg.Color Else GridButton1.ButtonForeColour = dlg.Color
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        RadButFile.Checked = True
        GridButton1.ButtonFilePath = 0
        TextBox1.Text = ""
        GridButton1.ButtonBackColour = Color.Black
        GridButton1.ButtonForeColour = Color.White
    End Sub

    ''' <summary>
    ''' Opens the page dialog; a name typed there and confirmed with OK becomes a new page.
    ''' </summary>
    Private Sub NewPageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPageButton.Click
        If ButtonMakeNewPage.ShowDialog = DialogResult.OK And ButtonMakeNewPage.TxtNewBox.Text.Trim <> "" Then
            Dim conn As New SqlConnection(My.Settings.PlayoutConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("INSERT INTO " & If(BigButton, "BigButtonBoxNames", "ButtonBoxNames") & " (ButtonBoxName) VALUES (@name)", conn)
            cmd.Parameters.AddWithValue("@name", ButtonMakeNewPage.TxtNewBox.Text.Trim)
            cmd.ExecuteNonQuery()
            conn.Close()
        End If
        ' The page dialog can also delete pages, so the list is read again either way.
        PopulatePageList()
    End Sub

    ''' <summary>
    ''' Puts the chosen collection (as -id), page, or event (as -(n + 1000000)) into GridButton1.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If (RadButColl.Checked And CollectionComboBox.SelectedIndex < 0) Or (RadButBox.Checked And buttoncombobox.SelectedIndex < 0) Or (RadButEvent.Checked And ComboBox_Events.SelectedIndex < 0) Then
            MsgBox("Choose what the button should play first.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If RadButColl.Checked Then GridButton1.ButtonFilePath = -CInt(CollectionComboBox.SelectedValue)
        If RadButBox.Checked Then GridButton1.ButtonFilePath = CInt(buttoncombobox.SelectedValue)
        If RadButEvent.Checked Then GridButton1.ButtonFilePath = -CInt(ComboBox_Events.Text.Substring(1, 3)) - 1000000
        If RadButFile.Checked And GridButton1.ButtonFilePath < 0 Then GridButton1.ButtonFilePath = 0
        GridButton1.ButtonIsCollection = RadButColl.Checked
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
