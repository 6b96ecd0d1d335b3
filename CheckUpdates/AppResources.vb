''' <summary>
''' The program's images in AppResources.resx: the window icon and the header logo.
''' </summary>
Friend Module AppResources
    Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("AppResources", GetType(AppResources).Assembly)

    Friend ReadOnly Property ddx() As System.Drawing.Icon
        Get
            Return CType(resourceMan.GetObject("ddx"), System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property logobig() As System.Drawing.Bitmap
        Get
            Return CType(resourceMan.GetObject("logobig"), System.Drawing.Bitmap)
        End Get
    End Property
End Module
