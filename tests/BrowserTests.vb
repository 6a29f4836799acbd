Public Class BrowserTests
    Implements IDisposable

    Private ReadOnly settings As WebFormFiller.My.MySettings = WebFormFiller.My.MySettings.Default
    Private ReadOnly container As frmContainer = WebFormFiller.My.MyProject.Forms.frmContainer
    Private b As frmBrowser

    'A page of the given text on disk, and its file:// address.
    Private Shared Function Page(text As String) As String
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, text)
        ' The test later compares tbSearch against this AbsoluteUri string, so the browser has to
        ' show the address in the same escaped form.
        Return New Uri(path).AbsoluteUri
    End Function

    'The window as Program.Main builds it, its home page pointed at home.
    Private Sub Open(home As String)
        settings.HomePage = home
        Dim tab As New EasyTabs.TitleBarTab(container)
        b = New frmBrowser With {.Text = ""}
        tab.Content = b
        container.Tabs.Add(tab)
        ' Setting the index is what parents the browser form to the container, which
        ' StartOpensTheHomePage checks.
        container.SelectedTabIndex = 0
    End Sub

    'Shows the window and pumps the UI thread until the browser shows address, done loading, with the page's text if one is given.
    Private Sub Wait(address As String, Optional text As String = Nothing)
        container.Show()
        ' After ten seconds the loop gives up, and the asserts below report whichever condition
        ' still fails.
        Dim limit = DateTime.Now.AddSeconds(10)
        ' "Status" is the idle label text. While a load runs the label reads "Loading...", as the
        ' status list in StartOpensTheHomePage shows.
        Do Until DateTime.Now > limit OrElse (b.tbSearch.Text = address AndAlso b.lblStatus.Text = "Status" AndAlso (text Is Nothing OrElse Shown() = text))
            ' Pumping messages lets the BeginInvoke'd first Reload and the worker's page.Invoke
            ' run. Without it, the worker thread would block on Invoke.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.Equal(address, b.tbSearch.Text)
        Assert.Equal("Status", b.lblStatus.Text)
        If text IsNot Nothing Then Assert.Equal(text, Shown())
    End Sub

    Private Function Shown() As String
        ' The first child is the text box the browser shows the downloaded text in.
        Return b.browser.Controls(0).Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        container.Dispose()
    End Sub

    <Fact>
    Public Sub StartOpensTheHomePage()
        Dim home = Page("home")
        Dim statuses As New List(Of String)
        Open(home)
        ' The handler is added before Wait shows the container, which is when the first load
        ' starts, so both label changes of that load are recorded.
        AddHandler b.lblStatus.TextChanged, Sub() statuses.Add(b.lblStatus.Text)
        Wait(home, "home")
        Assert.Same(container, b.Parent)
        Assert.Equal({"Loading...", "Status"}, statuses)
    End Sub

    <Fact>
    Public Sub SearchLoadsTheEscapedQueryByEnterAndByButton()
        Dim home = Page("home")
        Open(home)
        Wait(home, "home")
        b.tbSearch.Text = "a b&c"
        ' OnKeyPress is protected, so it is called by reflection. Chr(13) is the Enter key.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(b.tbSearch, {New KeyPressEventArgs(Chr(13))})
        ' The expected query escapes the space as %20 and & as %26.
        Wait("http://www.search.example/search?q=a%20b%26c")
        b.tbSearch.Text = "x/y"
        b.btmSearch.PerformClick()
        ' The slash is expected as %2F.
        Wait("http://www.search.example/search?q=x%2Fy")
    End Sub

    <Fact>
    Public Sub HomeLoadsTheHomePageAgain()
        Dim home = Page("home"), other = Page("other")
        Open(home)
        Wait(home, "home")
        b.browser.Load(other)
        Wait(other, "other")
        b.btnHome.PerformClick()
        Wait(home, "home")
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveThroughTheHistory()
        Dim one = Page("one"), two = Page("two")
        Open(one)
        Wait(one, "one")
        ' This is pressed with nothing to go back to. The Load that follows still has to land on
        ' page two.
        b.btnBack.PerformClick()
        b.browser.Load(two)
        Wait(two, "two")
        b.btnBack.PerformClick()
        Wait(one, "one")
        b.btnForword.PerformClick()
        Wait(two, "two")
    End Sub

    <Fact>
    Public Sub ReloadShowsThePageAsItIsNow()
        Dim home = Page("old")
        Open(home)
        Wait(home, "old")
        ' LocalPath turns the address back into the temp file's path, so the same address now
        ' serves new text.
        IO.File.WriteAllText(New Uri(home).LocalPath, "new")
        b.btnReload.PerformClick()
        Wait(home, "new")
    End Sub

    <Fact>
    Public Sub SettingsPopupChangesTheHomePage()
        Dim home = Page("home"), other = Page("other")
        Open(home)
        Wait(home, "home")
        ' PerformClick raises Click only when the button can be selected, which needs it to be
        ' visible.
        b.btnSettings.Visible = True
        b.btnSettings.PerformClick()
        Dim blurry As FormBlurry = WebFormFiller.My.MyProject.Forms.FormBlurry
        Assert.True(blurry.Visible)
        Assert.Equal(container.Bounds, blurry.Bounds)
        ' The popup must be the only form owned by the backdrop.
        Dim popup = DirectCast(blurry.OwnedForms.Single(), frmBrowserSettings)
        Assert.Equal(home, popup.tbHomePage.Text)
        popup.tbHomePage.Text = other
        popup.btnSave.PerformClick()
        Assert.Equal(other, settings.HomePage)
        ' Saving closes the popup, and its FormClosed handler hides the backdrop.
        Assert.False(blurry.Visible)
        b.btnHome.PerformClick()
        ' Home must now follow the saved setting, not the address it started with.
        Wait(other, "other")
    End Sub

End Class
