' Shows a dialog that lists button pages and lets the user delete one. On load, FillButtonPages
' fills the page list from either the big-button or the normal button tables, chosen by
' ButtonConfig.BigButton. The delete handler checks the same flag, so the list and the delete
' always use the same set of tables. OK and Cancel only set the dialog result and close.
Imports System.Data.SqlClient

Public Class ButtonMakeNewPage

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The result is set before Close so the code that opened the dialog can read which button
        ' was used.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
    End Sub

    Private Sub ButtonMakeNewPage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FillButtonPages()
        TxtNewBox.Text = ""

    End Sub

    Private Sub FillButtonPages()
        If ButtonConfig.BigButton Then
            Me.BigButtonBoxNamesTableAdapter.Fill(Me.PlayoutDataSet1.BigButtonBoxNames)
            ButtonCombo.DataSource = BigButtonBoxNamesBindingSource
        Else
            Me.ButtonBoxNamesTableAdapter.Fill(Me.PlayoutDataSet1.ButtonBoxNames)
        End If
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If MsgBox("Are you sure ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' A selected id of 1 or below is refused, so the page with id 1 is kept as the front
            ' page.
            If ButtonCombo.SelectedValue > 1 Then
                If ButtonConfig.BigButton Then
                    Dim SCon As New SqlConnection(My.Settings.PlayoutConnectionString)
                    Try
                    SCon.Open()
                    ' The page's own buttons are removed first. Then any button that links to this
                    ' page is removed, matched by IsAnotherPage = 1 and AudioID equal to the page
                    ' id, so no link is left pointing at a missing page.
                    Dim dcmd As New SqlCommand("DELETE FROM BigButtonBoxDetails where MemberOfPage = @mop", SCon)
                    dcmd.Parameters.AddWithValue("@mop", ButtonCombo.SelectedValue)
                    dcmd.ExecuteNonQuery()

                    Dim dcmd1 As New SqlCommand("DELETE FROM BigButtonBoxDetails where IsAnotherPage = 1 and AudioID = @mop", SCon)
                    dcmd1.Parameters.AddWithValue("@mop", ButtonCombo.SelectedValue)
                    dcmd1.ExecuteNonQuery()

                    Finally
                        ' The connection closes even if a delete fails. The error still
                        ' propagates, so the name-row delete below is skipped.
                        SCon.Close()
                    End Try
                    Me.BigButtonBoxNamesTableAdapter.Delete(ButtonCombo.SelectedValue)
                Else
                    Dim SCon As New SqlConnection(My.Settings.PlayoutConnectionString)
                    Try
                    SCon.Open()
                    Dim dcmd As New SqlCommand("DELETE FROM ButtonBoxDetails where MemberOfPage = @mop", SCon)
                    dcmd.Parameters.AddWithValue("@mop", ButtonCombo.SelectedValue)
                    dcmd.ExecuteNonQuery()

                    Dim dcmd1 As New SqlCommand("DELETE FROM ButtonBoxDetails where IsAnotherPage = 1 and AudioID = @mop", SCon)
                    dcmd1.Parameters.AddWithValue("@mop", ButtonCombo.SelectedValue)
                    dcmd1.ExecuteNonQuery()

                    Finally
                        SCon.Close()
                    End Try
                    Me.ButtonBoxNamesTableAdapter.Delete(ButtonCombo.SelectedValue)

                End If

            Else
                MsgBox("You can't delete the Front Page", MsgBoxStyle.Exclamation)
            End If

            ' The list is reloaded so a deleted page drops out. This also runs after the
            ' front-page refusal.
            Call FillButtonPages()
        End If
    End Sub
End Class
