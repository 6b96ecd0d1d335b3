Namespace My.Resources

    ''' <summary>
    ''' The images Functions.Extract falls back on.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("BradeLor.VALDETIA.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _16x16_file_types() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_16x16_file_types"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property res_16x16_xdelete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("res_16x16_xdelete"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
