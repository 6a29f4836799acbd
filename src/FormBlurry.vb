'The dimmed backdrop that FormPopUp shows behind a popup.
Public Class FormBlurry

End Class
