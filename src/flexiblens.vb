''' <summary>
''' A dialog that opens the typed address, or a search for the typed terms, in a new flexible window
''' and then closes itself.
''' </summary>
Public Class flexiblens

    Private Sub GoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoButton.Click
        Dim fl As New flexible
        fl.Show()
        fl.WebKitBrowser1.Navigate(ComboBox1.Text)
        ' The typed text is added to this list and to the address lists of the other forms,
        ' without checking for duplicates.
        ComboBox1.Items.Add(ComboBox1.Text)
        main.ComboBox1.Items.Add(ComboBox1.Text)
        priv.ComboBox1.Items.Add(ComboBox1.Text)
        split.ComboBox1.Items.Add(ComboBox1.Text)
        split.ComboBox2.Items.Add(ComboBox1.Text)
        downloadns.ComboBox1.Items.Add(ComboBox1.Text)
        Me.Close()
    End Sub

    Private Sub search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search.Click
        ' With no engine set, the options dialog is shown instead and no window opens.
        If My.Settings.engine = "" Then
            options.ShowDialog()
            Exit Sub

        End If
        Dim flexs As New flexible
        flexs.Show()
        ' The terms are escaped and appended, so engine must end where they go.
        flexs.WebKitBrowser1.Navigate(My.Settings.engine + Uri.EscapeDataString(ComboBox1.Text))
        Me.Close()
    End Sub
End Class
