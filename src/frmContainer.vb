'The browser's window: each of its tabs holds a frmBrowser.
Public Class frmContainer
    Inherits EasyTabs.TitleBarTabs

End Class
