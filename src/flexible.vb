''' <summary>
''' A browser window that loads the home setting on start and drives its WebKit control from the
''' menu items. After each navigation it appends the current address to the session history list on
''' sesshist. Pages asking for a new window load in this same window instead. Clicking the status
''' label opens another independent instance of this form.
''' </summary>
Public Class flexible

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        WebKitBrowser1.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        WebKitBrowser1.GoForward()
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        WebKitBrowser1.Reload()
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        WebKitBrowser1.Stop()

    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        WebKitBrowser1.Navigate(My.Settings.home)
    End Sub

    Private Sub NavigateSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigateSearchToolStripMenuItem.Click
        ' The dialog is modal, so this window waits until it closes; the dialog opens its result
        ' in a new flexible window, not in this one.
        flexiblens.ShowDialog()
    End Sub

    Private Sub WebKitBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebKitBrowser1.Navigated
        ' Nothing checks for existing entries, so revisiting an address adds it again.
        sesshist.ListBox1.Items.Add(WebKitBrowser1.Url.AbsoluteUri)

    End Sub

    Private Sub WebKitBrowser1_NewWindowRequest(ByVal sender As Object, ByVal e As WebKit.NewWindowRequestEventArgs) Handles WebKitBrowser1.NewWindowRequest
        ' The request is served here rather than in a new form, so the current page is replaced.
        WebKitBrowser1.Navigate(e.Url)
    End Sub

    Private Sub flexible_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebKitBrowser1.Navigate(My.Settings.home)
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        ' Each click creates a separate form with its own browser, and its Load handler opens the
        ' home setting.
        Dim fl As New flexible
        fl.Show()
    End Sub
End Class
