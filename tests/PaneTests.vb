Imports System.Reflection

Public Class PaneTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and disposes it afterwards, so every
    ''' test starts from a fresh Form1 whose panes have empty histories.
    ''' </summary>
    Private ReadOnly form As Form1

    Public Sub New()
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        form = New Form1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Shared Sub Raise(control As Control, handler As String, e As EventArgs)
        ' Invokes the control's protected On... method by reflection, so the event fires as it
        ' would from user input; each name used here matches exactly one method on Control, which
        ' lets GetMethod find it by name alone.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ' The panes that navigate while the action runs, in order.
    Private Function PanesNavigatedBy(action As Action) As List(Of WebBrowser)
        Dim navigated As New List(Of WebBrowser)
        ' One delegate instance is both added and removed, so RemoveHandler detaches it from each
        ' pane and handlers do not pile up across calls.
        Dim seen As WebBrowserNavigatedEventHandler = Sub(sender, e) navigated.Add(sender)
        Dim panes = {form.WebBrowser1, form.WebBrowser2, form.WebBrowser3, form.WebBrowser4}
        For Each pane In panes : AddHandler pane.Navigated, seen : Next
        action()
        For Each pane In panes : RemoveHandler pane.Navigated, seen : Next
        Return navigated
    End Function

    Private Sub AddressBarRules(box As TextBox, go As PictureBox, back As PictureBox, pane As WebBrowser)
        box.Text = "example.org/page"
        Assert.Equal({pane}, PanesNavigatedBy(Sub() Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.Equal("http://example.org/page", box.Text)
        box.Text = "https://example.org/secure"
        Assert.Equal({pane}, PanesNavigatedBy(Sub() Raise(go, "OnClick", EventArgs.Empty)))
        Assert.Equal("https://example.org/secure", box.Text)

        ' An empty address, about:blank and an unparsable address must each navigate no pane, and
        ' the pane must stay on the secure page.
        For Each ignored In {"", "about:blank", "exa[mple"}
            box.Text = ignored
            Assert.Empty(PanesNavigatedBy(Sub() Raise(go, "OnClick", EventArgs.Empty)))
            Assert.Equal("https://example.org/secure", pane.Url.ToString())
        Next

        ' Only two addresses entered the history, because the ignored ones never started a load;
        ' Back therefore moves from the secure page to the first one, and the bar shows that page
        ' again.
        Raise(back, "OnClick", EventArgs.Empty)
        Assert.Equal("http://example.org/page", box.Text)
    End Sub

    <Fact>
    Public Sub LeftAddressBarGoesAndBacksInTheLeftPane()
        AddressBarRules(form.TextBoxAddress, form.goButton, form.backButton, form.WebBrowser1)
    End Sub

    <Fact>
    Public Sub RightAddressBarGoesAndBacksInTheRightPane()
        AddressBarRules(form.TextBoxAddress2, form.goButton1, form.backButton2, form.WebBrowser2)
    End Sub

    ' Clicks each item and checks that it opens a page in the given pane alone and that the pane's
    ' address bar shows it; returns the addresses opened.
    Private Function OpenEach(pane As WebBrowser, bar As TextBox, items As IEnumerable(Of ToolStripItem)) As List(Of Uri)
        Dim opened As New List(Of Uri)
        For Each item In items
            ' AddressOf binds the current item's PerformClick, so each pass clicks that item
            ' alone.
            Assert.Equal({pane}, PanesNavigatedBy(AddressOf item.PerformClick))
            Assert.Equal(pane.Url.ToString(), bar.Text)
            opened.Add(pane.Url)
        Next
        Return opened
    End Function

    <Fact>
    Public Sub PortalPagesOpenInTheLeftPane()
        ' ToolStripButton1 and every item in ToolStripButton2's menu must open in the left pane,
        ' and together they must give exactly seven different addresses, all on the portal.example
        ' host.
        Dim portal = OpenEach(form.WebBrowser1, form.TextBoxAddress, New ToolStripItem() {form.ToolStripButton1}.Concat(form.ToolStripButton2.DropDownItems.Cast(Of ToolStripItem)))
        Assert.Equal(7, portal.Distinct().Count())
        Assert.All(portal, Sub(page) Assert.Equal("portal.example", page.Host))
        ' This item is clicked separately because it sits in ToolStripButton3's menu, which the
        ' next test excludes from its right-pane set.
        OpenEach(form.WebBrowser1, form.TextBoxAddress, {form.BarbadosSandalsToolStripMenuItem})
    End Sub

    <Fact>
    Public Sub SitesOpenInTheRightPane()
        ' Every other item in ToolStripButton3's menu, plus every item of the five listed menus,
        ' must open in the right pane and appear in its address bar.
        Dim sites = form.ToolStripButton3.DropDownItems.Cast(Of ToolStripItem).Except({form.INSTRUCTIONSToolStripMenuItem1, form.BarbadosSandalsToolStripMenuItem})
        Dim menus = {form.ToolStripButton7, form.ToolStripButton9, form.ToolStripButton11, form.ToolStripButton14, form.ToolStripButton15}
        OpenEach(form.WebBrowser2, form.TextBoxAddress2, sites.Concat(menus.SelectMany(Function(menu) menu.DropDownItems.Cast(Of ToolStripItem))))
    End Sub

    <Fact>
    Public Sub TrainingAndPadPagesOpenInTheLowerPanes()
        ' The two buttons and the two restore items must each navigate one lower pane only,
        ' WebBrowser3 or WebBrowser4.
        Assert.Equal({form.WebBrowser3}, PanesNavigatedBy(AddressOf form.ToolStripDropDownButton1.PerformClick))
        Assert.Equal({form.WebBrowser4}, PanesNavigatedBy(AddressOf form.ToolStripButton4.PerformClick))
        Assert.Equal({form.WebBrowser3}, PanesNavigatedBy(AddressOf form.RestoreBrowser3PADToolStripMenuItem.PerformClick))
        Assert.Equal({form.WebBrowser4}, PanesNavigatedBy(AddressOf form.RestoreBrowser4PadToolStripMenuItem.PerformClick))
    End Sub
End Class
