Imports CefSharp
Imports CefSharp.WinForms
Imports EasyTabs
Public Class frmBrowser


    ''' <summary>
    ''' Assigned once in setup and used by every navigation handler, so those handlers expect setup
    ''' to have run.
    ''' </summary>
    Public browser As ChromiumWebBrowser
    Public stat As String = "Status"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        setup()
    End Sub

    ''' <summary>
    ''' Builds the page view from the saved home page and docks it across the body panel. It then
    ''' subscribes the two handlers that keep the address box and status label in step.
    ''' </summary>
    Public Sub setup()
        Try
            browser = New ChromiumWebBrowser(My.Settings.HomePage)

            pnlBody.Controls.Add(browser)
            browser.Dock = DockStyle.Fill

            AddHandler browser.LoadingStateChanged, AddressOf browser_LoadingStateChanged
            AddHandler browser.AddressChanged, AddressOf browser_AddressChanged

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CefSharp can raise this off the UI thread, so the new address is marshalled through Invoke
    ''' before the text box is written.
    ''' </summary>
    Private Sub browser_AddressChanged(ByVal sender As Object, ByVal e As AddressChangedEventArgs)
        If tbSearch.InvokeRequired Then
            tbSearch.Invoke(Sub() tbSearch.Text = e.Address)
        Else
            tbSearch.Text = e.Address
        End If
    End Sub

    ''' <summary>
    ''' Shows "Loading..." while a page loads and "Status" once loading stops. tbSearch's
    ''' InvokeRequired decides the thread switch for lblStatus because both controls sit on the same
    ''' form.
    ''' </summary>
    Private Sub browser_LoadingStateChanged(ByVal sender As Object, ByVal e As LoadingStateChangedEventArgs)
        If e.IsLoading = False Then
            If tbSearch.InvokeRequired Then
                lblStatus.Invoke(Sub() lblStatus.Text = "Status")
            Else
                lblStatus.Text = "Status"
            End If
        Else
            If tbSearch.InvokeRequired Then
                lblStatus.Invoke(Sub() lblStatus.Text = "Loading...")
            Else
                lblStatus.Text = "Loading..."
            End If
        End If
    End Sub

    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        FormPopUp(New frmBrowserSettings)
    End Sub

    Private Sub tbSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbSearch.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Enter submits the box as a search query. The text is escaped, so "a&b c" becomes
            ' "a%26b%20c" and cannot add query parameters.
            browser.Load("http://www.search.example/search?q=" & Uri.EscapeDataString(tbSearch.Text))
        End If
    End Sub

    Private Sub btmSearch_Click(sender As Object, e As EventArgs) Handles btmSearch.Click
        browser.Load("http://www.search.example/search?q=" & Uri.EscapeDataString(tbSearch.Text))
    End Sub

    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        browser.Load(My.Settings.HomePage)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' Checking first makes a click at the start of history do nothing.
        If (browser.CanGoBack) Then
            browser.Back()
        End If
    End Sub

    Private Sub btnForword_Click(sender As Object, e As EventArgs) Handles btnForword.Click
        If (browser.CanGoForward) Then
            browser.Forward()
        End If
    End Sub

    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        browser.Reload()
    End Sub


End Class

Module PopUp
    ''' <summary>
    ''' Places the FormBlurry default instance over the container window with the same size, then
    ''' shows the given form owned by it so the popup stays in front of that overlay.
    ''' </summary>
    Public Sub FormPopUp(ByVal Form As Form)

        FormBlurry.Size = frmContainer.Size
        FormBlurry.Location = frmContainer.Location
        FormBlurry.ShowInTaskbar = False
        FormBlurry.Show()
        Form.Show(FormBlurry)

    End Sub
End Module
Module Program


    Sub Main()

        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        Dim settings = New CefSettings()

        settings.CefCommandLineArgs.Add("enable-media-stream", "1")

        ' Screen sharing
        settings.CefCommandLineArgs.Add("enable-usermedia-screen-capturing", "1")

        ' Webrtc P2P API
        settings.CefCommandLineArgs.Add("enable-p2papi", "1")

        settings.CefCommandLineArgs.Add("enable-experimental-web-platform-features", "1")
        settings.CefCommandLineArgs.Add("allow-http-screen-capture", "1")

        ' Must run before any frmBrowser is constructed, because setup creates a
        ' ChromiumWebBrowser; here that happens just below.
        Cef.Initialize(settings)

        ' Uses the default instance, the same one FormPopUp reads for size and location.
        Dim frmcont As frmContainer = frmContainer
        Dim Tab1 As New TitleBarTab(frmcont)
        Tab1.Content = New frmBrowser With {
            .Text = ""
        }
        frmcont.Tabs.Add(Tab1)
        frmcont.SelectedTabIndex = 0
        frmcont.WindowState = FormWindowState.Maximized
        frmcont.ControlBox = True
        frmcont.FormBorderStyle = FormBorderStyle.Sizable

        ' The tabs application context runs the message loop for the container and its tabs.
        Dim con = New TitleBarTabsApplicationContext()
        con.Start(frmcont)
        Application.Run(con)
    End Sub

End Module
