''' <summary>
''' Each of three buttons shows one window: every click builds a new flexible window, while session
''' history and help show the project's default form instances.
''' </summary>
Public Class main

    ''' <summary>
    ''' Opens the windows that nothing else opens.
    ''' </summary>
    Private Sub FlexibleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlexibleButton.Click
        ' A fresh instance per click, so several can be open at once.
        Dim fl As New flexible
        fl.Show()
    End Sub

    Private Sub SessionHistoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionHistoryButton.Click
        sesshist.Show()
    End Sub

    Private Sub HelpButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton1.Click
        HelpWindow.Show()
    End Sub
End Class
