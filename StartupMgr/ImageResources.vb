''' <summary>
''' The startup manager's images (blank placeholders in ImageResources.resx) and the resources the
''' hidden texts of Messages are read from.
''' </summary>
<Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module ImageResources
    Private resourceMan As Global.System.Resources.ResourceManager

    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("StartupMgr.ImageResources", GetType(ImageResources).Assembly)
            Return resourceMan
        End Get
    End Property

    Friend ReadOnly Property AppIcon() As Global.System.Drawing.Icon
        Get
            Return CType(ResourceManager.GetObject("AppIcon"), Global.System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property AmdLiteImage() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("AmdLiteImage"), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property AmdExpertImage() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("AmdExpertImage"), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property IntelLiteImage() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("IntelLiteImage"), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property IntelExpertImage() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("IntelExpertImage"), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ToggleEnabledImage() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ToggleEnabledImage"), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ToggleDisabledImage() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ToggleDisabledImage"), Global.System.Drawing.Bitmap)
        End Get
    End Property
End Module
