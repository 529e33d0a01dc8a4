' Dialog that closes with OK or Cancel as its result, and on load fills the category and genre
' tables and lists years, newest first, in the year combo box.
Imports System.Windows.Forms

Public Class AudioManager_BulkChange

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AudioManager_BulkChange_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.CatagoriesTableAdapter.Fill(Me.PlayoutDataSet.Catagories)
        Me.GenresTableAdapter.Fill(Me.PlayoutDataSet.Genres)


        Dim y As Integer = Now.ToString("yyyy")
        ' The check runs after each add, so 1950 itself is never listed; for example, in 2024 the
        ' list runs 2024 down to 1951.
        Do
            ComboBox_Year.Items.Add(y)
            y = y - 1
        Loop Until y = 1950

    End Sub
End Class
