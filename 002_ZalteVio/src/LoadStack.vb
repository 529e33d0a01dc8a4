''' <summary>
''' Dialog that loads stack names into its data set when it opens and reports the user's OK or
''' Cancel choice through DialogResult.
''' </summary>
Public Class LoadStack

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' ShowDialog returns this value to the caller after Close.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LoadStack_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.StackNamesTableAdapter.Fill(Me.PlayoutDataSet1.StackNames)

    End Sub

End Class
