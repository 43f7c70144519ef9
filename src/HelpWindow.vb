''' <summary>
''' Shows the help page stored beside the executable when the form loads.
''' </summary>
Public Class HelpWindow

    Private Sub HelpWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(Application.StartupPath + "/help.htm")
    End Sub
End Class
