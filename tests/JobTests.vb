Public Class JobTests

    ''' <summary>
    ''' Runs the message loop, where a page load completes.
    ''' </summary>
    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Shared Function Flexibles() As List(Of flexible)
        Return Application.OpenForms.OfType(Of flexible)().ToList()
    End Function

    <Fact>
    Public Sub GoLoadsTheAddressInANewWindowAndListsIt()
        Dim ns = My.MyProject.Forms.flexiblens, before = Flexibles()
        ns.Show()
        ns.ComboBox1.Text = "http://localhost/go"
        ns.GoButton.PerformClick()
        Pump()
        Dim opened = Flexibles().Except(before).Single()
        Assert.Equal("http://localhost/go", opened.WebKitBrowser1.Url.AbsoluteUri)
        Assert.False(ns.Visible)
        For Each list In {My.MyProject.Forms.main.ComboBox1, My.MyProject.Forms.priv.ComboBox1, My.MyProject.Forms.split.ComboBox1, My.MyProject.Forms.split.ComboBox2, My.MyProject.Forms.downloadns.ComboBox1}
            Assert.Contains("http://localhost/go", list.Items.Cast(Of String)())
        Next
    End Sub
End Class
