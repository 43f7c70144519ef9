''' <summary>
''' BrowseIt's windows, run through its own forms as the program joins them. Addresses are made up:
''' the WebKit stand-in loads nothing from the network.
''' </summary>
Public Class BrowserTests

    ''' <summary>
    ''' These are absolute addresses, which Navigate needs; it ignores any string Uri.TryCreate
    ''' cannot parse as absolute.
    ''' </summary>
    Private Const Home = "http://localhost/home", A = "http://localhost/a", B = "http://localhost/b"

    ''' <summary>
    ''' Runs the message loop, where a page load completes.
    ''' </summary>
    Private Shared Sub Pump()
        ' Navigate queues its completion with BeginInvoke, so nothing loads until the loop runs;
        ' several passes give work queued during a pass a chance to finish too.
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Shared ReadOnly Property Forms As My.MyProject.MyForms
        Get
            ' Default instances live across tests, so state such as the session history list
            ' builds up and tests measure against counts taken first.
            Return My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Flexibles() As List(Of flexible)
        ' Tests diff this list before and after a click to find the window that click created.
        Return Application.OpenForms.OfType(Of flexible)().ToList()
    End Function

    Private Shared Function Open() As flexible
        Dim fl As New flexible
        fl.Show()
        ' Pumping lets the window's first load complete before the test reads its page.
        Pump()
        Return fl
    End Function

    Private Shared Sub Load(fl As flexible, url As String)
        fl.WebKitBrowser1.Navigate(url)
        Pump()
    End Sub

    Private Shared Function Page(fl As flexible) As String
        ' Url stays Nothing until a load completes, so this throws on a window that has loaded
        ' nothing.
        Return fl.WebKitBrowser1.Url.AbsoluteUri
    End Function

    Private Shared Function History() As List(Of String)
        Return Forms.sesshist.ListBox1.Items.Cast(Of String)().ToList()
    End Function

    ''' <summary>
    ''' Runs start, which shows dialog modally; once it is up, runs act and closes it if act has
    ''' not. Returns whether the dialog was up.
    ''' </summary>
    Private Shared Function Modal(dialog As Func(Of Form), start As Action, Optional act As Action = Nothing) As Boolean
        ' start blocks inside ShowDialog until the dialog closes, so the check runs from a timer
        ' tick on the dialog's own loop; stopping the timer first makes the tick run once.
        Dim up = False, timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   up = dialog().Visible
                                   act?.Invoke()
                                   ' This Close lets start return; without it the test would
                                   ' block.
                                   dialog().Close()
                               End Sub
        timer.Start()
        start()
        timer.Dispose()
        ' If start never shows the dialog, it returns before any tick, so up stays False.
        Return up
    End Function

    <Fact>
    Public Sub MainOpensAFlexibleWindowTheSessionHistoryAndHelp()
        Dim before = Flexibles()
        Forms.main.Show()
        Forms.main.FlexibleButton.PerformClick()
        Forms.main.SessionHistoryButton.PerformClick()
        Forms.main.HelpButton1.PerformClick()
        ' Exactly one new flexible window, as the other two buttons reuse default instances.
        Assert.Single(Flexibles().Except(before))
        Assert.True(Forms.sesshist.Visible)
        Assert.True(Forms.HelpWindow.Visible)
    End Sub

    <Fact>
    Public Sub ANewWindowLoadsHomeAndListsIt()
        My.Settings.home = Home
        Assert.Equal(Home, Page(Open()))
        Assert.Equal(Home, History().Last())
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveThroughTheWindowsHistory()
        Dim fl = Open()
        Load(fl, A)
        Load(fl, B)
        ' After home, A and B the position is on B; Back completes to A, then Forward to B, each
        ' only once the loop runs.
        fl.BackToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(A, Page(fl))
        fl.ForwardToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(B, Page(fl))
    End Sub

    <Fact>
    Public Sub ReloadLoadsThePageAgainAndStopHaltsALoad()
        Dim fl = Open()
        Load(fl, A)
        Dim count = History().Count
        fl.ReloadToolStripMenuItem.PerformClick()
        Pump()
        ' count ends at A's entry, so skipping count - 1 leaves A and the reload's A.
        Assert.Equal({A, A}, History().Skip(count - 1))
        fl.WebKitBrowser1.Navigate(B)
        ' Stop clears the pending load before the loop runs, so B's completion returns early: the
        ' page stays A and the list gains only the reload.
        fl.StopToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(A, Page(fl))
        Assert.Equal(count + 1, History().Count)
    End Sub

    <Fact>
    Public Sub HomeGoesToTheHomeSetting()
        My.Settings.home = Home
        Dim fl = Open()
        Load(fl, A)
        fl.HomeToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(Home, Page(fl))
    End Sub

    <Fact>
    Public Sub NavigateSearchOpensTheDialog()
        Dim fl = Open()
        ' Only checks that the dialog came up; with no act, Modal just closes it.
        Assert.True(Modal(Function() Forms.flexiblens, Sub() fl.NavigateSearchToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub PlusWindowOpensAnotherWindowAtHome()
        My.Settings.home = Home
        Dim fl = Open()
        Load(fl, A)
        Dim before = Flexibles()
        fl.ToolStripStatusLabel1.PerformClick()
        Pump()
        ' The new window loads home while the original stays on A.
        Assert.Equal(Home, Page(Flexibles().Except(before).Single()))
        Assert.Equal(A, Page(fl))
    End Sub

    <Fact>
    Public Sub EveryLoadInAnyWindowIsListedRepeatsIncluded()
        ' Both windows' first loads happen before the count is taken, so Skip(count) keeps exactly
        ' the three loads, the repeat of A included.
        Dim one = Open(), two = Open()
        Dim count = History().Count
        Load(one, A)
        Load(two, B)
        Load(one, A)
        Assert.Equal({A, B, A}, History().Skip(count))
    End Sub

    <Fact>
    Public Sub ANewWindowRequestLoadsInTheSameWindow()
        Dim fl = Open(), before = Flexibles()
        ' WebKitBrowser holds no RaiseEvent for NewWindowRequest, so the test reads the backing
        ' field Visual Basic generates for the event and invokes its delegate directly.
        Dim request = CType(GetType(WebKit.WebKitBrowser).GetField("NewWindowRequestEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(fl.WebKitBrowser1), [Delegate])
        request.DynamicInvoke(fl.WebKitBrowser1, New WebKit.NewWindowRequestEventArgs(A))
        Pump()
        Assert.Equal(A, Page(fl))
        ' No window was opened.
        Assert.Equal(before, Flexibles())
    End Sub

    <Fact>
    Public Sub GoLoadsTheAddressInANewWindowListsItAndCloses()
        Dim ns = Forms.flexiblens, before = Flexibles()
        ns.Show()
        ns.ComboBox1.Text = B
        ns.GoButton.PerformClick()
        Pump()
        Assert.Equal(B, Page(Flexibles().Except(before).Single()))
        Assert.False(ns.Visible)
        ' The address must appear in each of these lists.
        For Each list In {Forms.main.ComboBox1, Forms.priv.ComboBox1, Forms.split.ComboBox1, Forms.split.ComboBox2, Forms.downloadns.ComboBox1}
            Assert.Contains(B, list.Items.Cast(Of String)())
        Next
    End Sub

    <Fact>
    Public Sub SearchOpensOptionsWithNoEngineElseSearchesInANewWindow()
        ' With an empty engine, search is expected to open options instead of a window.
        My.Settings.engine = ""
        Dim ns = Forms.flexiblens, before = Flexibles()
        ns.Show()
        ns.ComboBox1.Text = "cats"
        ' act sets an engine and presses OK, which closes the dialog, so Modal's own Close meets a
        ' closed dialog.
        Assert.True(Modal(Function() Forms.options, Sub() ns.search.PerformClick(),
                          Sub()
                              Forms.options.TextBox1.Text = "http://localhost/s?q="
                              Forms.options.OKButton.PerformClick()
                          End Sub))
        Assert.Equal(before, Flexibles())
        Assert.Equal("http://localhost/s?q=", My.Settings.engine)
        ns.search.PerformClick()
        Pump()
        Assert.Equal("http://localhost/s?q=cats", Page(Flexibles().Except(before).Single()))
        Assert.False(ns.Visible)
    End Sub

    <Fact>
    Public Sub HelpWindowOpensWithHelpBesideTheExecutable()
        Forms.HelpWindow.Show()
        ' Checks only that help.htm sits beside the assembly holding HelpWindow, found by turning
        ' its CodeBase URI into a local path.
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(New Uri(GetType(HelpWindow).Assembly.CodeBase).LocalPath), "help.htm")))
    End Sub
End Class
