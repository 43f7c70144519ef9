''' <summary>
''' Edits the engine setting: the text box starts from My.Settings.engine on load, and OK writes the
''' text back unchecked and closes.
''' </summary>
Public Class options

    Private Sub options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.engine
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        My.Settings.engine = TextBox1.Text
        Me.Close()
    End Sub
End Class
