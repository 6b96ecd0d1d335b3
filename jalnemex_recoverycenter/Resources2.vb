''' <summary>
''' The texts MainForm names only by hidden names (control names and captions, skins, a resource
''' key, an image file name, the registry names of its top-most setting). Each is read from this
''' part's resources under its own name; the resources ship no text for them.
''' </summary>
Friend Module Resources2

    Private resourceMan As Global.System.Resources.ResourceManager

    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("jalnemex_recoverycenter.Resources2", GetType(Resources2).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    Friend ReadOnly Property gc() As String
        Get
            Return ResourceManager.GetString("gc")
        End Get
    End Property

    Friend ReadOnly Property ᙃᙂ() As String
        Get
            Return ResourceManager.GetString("ᙃᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙅᙂ() As String
        Get
            Return ResourceManager.GetString("ᙅᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙇᙂ() As String
        Get
            Return ResourceManager.GetString("ᙇᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙉᙂ() As String
        Get
            Return ResourceManager.GetString("ᙉᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙋᙂ() As String
        Get
            Return ResourceManager.GetString("ᙋᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙍᙂ() As String
        Get
            Return ResourceManager.GetString("ᙍᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙏᙂ() As String
        Get
            Return ResourceManager.GetString("ᙏᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙑᙂ() As String
        Get
            Return ResourceManager.GetString("ᙑᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙓᙂ() As String
        Get
            Return ResourceManager.GetString("ᙓᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙕᙂ() As String
        Get
            Return ResourceManager.GetString("ᙕᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙗᙂ() As String
        Get
            Return ResourceManager.GetString("ᙗᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙛᙂ() As String
        Get
            Return ResourceManager.GetString("ᙛᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙝᙂ() As String
        Get
            Return ResourceManager.GetString("ᙝᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙟᙂ() As String
        Get
            Return ResourceManager.GetString("ᙟᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙡᙂ() As String
        Get
            Return ResourceManager.GetString("ᙡᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙣᙂ() As String
        Get
            Return ResourceManager.GetString("ᙣᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙥᙂ() As String
        Get
            Return ResourceManager.GetString("ᙥᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙧᙂ() As String
        Get
            Return ResourceManager.GetString("ᙧᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙩᙂ() As String
        Get
            Return ResourceManager.GetString("ᙩᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙫᙂ() As String
        Get
            Return ResourceManager.GetString("ᙫᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙳᙂ() As String
        Get
            Return ResourceManager.GetString("ᙳᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᙵᙂ() As String
        Get
            Return ResourceManager.GetString("ᙵᙂ")
        End Get
    End Property

    Friend ReadOnly Property ᥡ() As String
        Get
            Return ResourceManager.GetString("ᥡ")
        End Get
    End Property

    Friend ReadOnly Property ᥣ() As String
        Get
            Return ResourceManager.GetString("ᥣ")
        End Get
    End Property

    Friend ReadOnly Property ᥥ() As String
        Get
            Return ResourceManager.GetString("ᥥ")
        End Get
    End Property

    Friend ReadOnly Property ᥧ() As String
        Get
            Return ResourceManager.GetString("ᥧ")
        End Get
    End Property

    Friend ReadOnly Property ᥩ() As String
        Get
            Return ResourceManager.GetString("ᥩ")
        End Get
    End Property

    Friend ReadOnly Property ᥫ() As String
        Get
            Return ResourceManager.GetString("ᥫ")
        End Get
    End Property

    Friend ReadOnly Property ᥭ() As String
        Get
            Return ResourceManager.GetString("ᥭ")
        End Get
    End Property

    Friend ReadOnly Property ᥱ() As String
        Get
            Return ResourceManager.GetString("ᥱ")
        End Get
    End Property

End Module
