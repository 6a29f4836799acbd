Namespace My.Resources

    'Strongly-typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WebFormFiller.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property IconGoBackColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IconGoBackColor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IconGoForwordColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IconGoForwordColor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IconHomeColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IconHomeColor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IconRefreshColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IconRefreshColor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IconSearchColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IconSearchColor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IconSettingColor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IconSettingColor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
