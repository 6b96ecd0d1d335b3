''' <summary>
''' The tray icon and the tray menu's images, read from AppImages.resx (blank placeholders).
''' </summary>
Friend Module AppImages

    Private ReadOnly Images As New Resources.ResourceManager("OneClick.AppImages", GetType(AppImages).Assembly)

    Friend ReadOnly Property InfoIcon() As Icon
        Get
            Return CType(Images.GetObject("InfoIcon"), Icon)
        End Get
    End Property

    Friend ReadOnly Property taskbar_add() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_add"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_dbupdate() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_dbupdate"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_help() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_help"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_sched() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_sched"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_skype() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_skype"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_sms() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_sms"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_sqllocal() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_sqllocal"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_sqlstatus() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_sqlstatus"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_sqlupgrade() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_sqlupgrade"), Bitmap)
        End Get
    End Property

    Friend ReadOnly Property taskbar_time() As Bitmap
        Get
            Return CType(Images.GetObject("taskbar_time"), Bitmap)
        End Get
    End Property

End Module
