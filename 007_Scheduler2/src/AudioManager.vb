Imports System.IO
Imports System.Xml.Serialization

Partial Public Class AudioManager
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Restores each grid column's width, visibility and display order from the first table in
    ''' config.xml, found relative to the current working directory. Any failure, such as a missing
    ''' file or an unknown column name, is silently ignored, and rows after the failing one are not
    ''' applied.
    ''' </summary>
    Private Sub DeSerialiseColumnSettings()

        Try
            Dim myDataSet As New DataSet
            Dim mySerializer As New XmlSerializer(myDataSet.GetType)

            Dim myFileStream As New FileStream("config.xml", FileMode.Open)


            myDataSet = mySerializer.Deserialize(myFileStream)
            myFileStream.Close()

            Dim Table As DataTable
            Table = myDataSet.Tables.Item(0)

            ' Rows are applied in file order. Setting a column's DisplayIndex shifts the other
            ' columns, so the row order affects the final layout.
            For Each row As DataRow In Table.Rows
                DataGridView1.Columns.Item(row.Item("Name")).width = row.Item("Width")
                DataGridView1.Columns.Item(row.Item("Name")).visible = row.Item("Visible")
                DataGridView1.Columns.Item(row.Item("Name")).displayindex = row.Item("Display Index")
            Next

        Catch ex As Exception
        End Try


    End Sub

    Private Sub CatagoryCombo_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CatagoryCombo.TextChanged

        ' This is an exact, case-sensitive match, so "music" leaves the genre pickers disabled.
        If CatagoryCombo.Text = "Music" Then
            GenreCombo.Enabled = True
            GenreCombo2.Enabled = True
            GenreCombo3.Enabled = True
        Else
            GenreCombo.Enabled = False
            GenreCombo2.Enabled = False
            GenreCombo3.Enabled = False
        End If

    End Sub

    Private Sub TriggerEventTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriggerEventTextBox.TextChanged
        somethingchanged()
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked

        For Each column As DataGridViewColumn In DataGridView1.Columns
            ' Columns are matched by header text, so every column sharing that header is toggled.
            If column.HeaderText = e.ClickedItem.Text Then
                column.Visible = Not column.Visible
            End If
        Next
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' The menu is rebuilt on every opening so the ticks match the current column visibility.
        ContextMenuStrip1.Items.Clear()

        For Each column As DataGridViewColumn In DataGridView1.Columns
            Dim Tempitem As New ToolStripMenuItem

            Tempitem.Text = column.HeaderText
            Tempitem.Checked = column.Visible

            ContextMenuStrip1.Items.Add(Tempitem)
        Next
    End Sub

    Private Sub Button_ExportList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveFileDialog1.FileName = "Audio.txt"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim mystream As New IO.StreamWriter(SaveFileDialog1.FileName)
                For Each row As DataGridViewRow In DataGridView1.Rows
                    ' Artist and title are joined by one space, e.g. "Adele" and "Hello" give
                    ' "Adele Hello".
                    mystream.WriteLine(row.Cells("Artist").Value & " " & row.Cells("Title").Value)
                Next
                mystream.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub FadeDurationComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        somethingchanged()
    End Sub

    Private Sub AudioManager_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub AudioManager_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The grid keeps 430 pixels clear, e.g. a 600-pixel-high control gives a 170-pixel grid.
        DataGridView1.Height = Me.Height - 430

    End Sub
End Class
