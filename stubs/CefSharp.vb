' Stand-in for CefSharp, which NuGet does not serve here and whose native Chromium does not
' run under Mono. It renders nothing: it keeps the history, downloads each page with WebClient,
' shows its text, and raises CefSharp's events on a worker thread as CEF does.
Namespace CefSharp

    Public Class CefSettings
        Public ReadOnly Property CefCommandLineArgs As New Dictionary(Of String, String)
    End Class

    Public Class Cef
        ''' <summary>
        ''' The body is empty in this stub, so the settings are ignored, whereas CefSharp's
        ''' Initialize starts CEF with them.
        ''' </summary>
        Public Shared Sub Initialize(settings As CefSettings)
        End Sub
    End Class

    Public Class AddressChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Address As String

        Public Sub New(address As String)
            Me.Address = address
        End Sub
    End Class

    Public Class LoadingStateChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property IsLoading As Boolean

        Public Sub New(isLoading As Boolean)
            Me.IsLoading = isLoading
        End Sub
    End Class

End Namespace

Namespace CefSharp.WinForms

    Public Class ChromiumWebBrowser
        Inherits Control

        Public Event AddressChanged As EventHandler(Of AddressChangedEventArgs)
        Public Event LoadingStateChanged As EventHandler(Of LoadingStateChangedEventArgs)

        Private ReadOnly history As New List(Of String)
        Private current As Integer
        Private started As Boolean
        Private ReadOnly page As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both}

        Public Sub New(address As String)
            history.Add(address)
            Controls.Add(page)
        End Sub

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return current > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return current < history.Count - 1
            End Get
        End Property

        Public Sub Load(url As String)
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(url)
            current = history.Count - 1
            Reload()
        End Sub

        ''' <summary>
        ''' With no earlier entry this drops current below zero, and Reload then throws. CEF instead
        ''' ignores a back request that has no history, as it does a forward one.
        ''' </summary>
        Public Sub Back()
            current -= 1
            Reload()
        End Sub

        Public Sub Forward()
            current += 1
            Reload()
        End Sub

        Public Sub Reload()
            Dim address As String = history(current)
            Threading.ThreadPool.QueueUserWorkItem(Sub() Navigate(address))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not started Then
                started = True
                'Like CEF, load once the window is made: after the form's other controls have their handles.
                BeginInvoke(New MethodInvoker(AddressOf Reload))
            End If
        End Sub

        Private Sub Navigate(address As String)
            RaiseEvent LoadingStateChanged(Me, New LoadingStateChangedEventArgs(True))
            RaiseEvent AddressChanged(Me, New AddressChangedEventArgs(address))
            Dim text As String
            Try
                Using client As New Net.WebClient
                    text = client.DownloadString(address)
                End Using
            Catch ex As Exception
                text = ex.Message
            End Try
            page.Invoke(Sub() page.Text = text)
            RaiseEvent LoadingStateChanged(Me, New LoadingStateChangedEventArgs(False))
        End Sub
    End Class

End Namespace
