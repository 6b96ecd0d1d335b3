Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("jalnemex_regedit.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _16x16_highlighted() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16x16_highlighted", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _7_fix_register() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("7-fix-register", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property db_download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("db-download", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property db_upload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("db-upload", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_addbookmark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_addbookmark", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_apppath() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_apppath", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_binaryvalue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_binaryvalue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_bookmark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_bookmark", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_deep() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_deep", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_dwordvalue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_dwordvalue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_expandablestring() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_expandablestring", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_folderclosed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_folderclosed", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_folderopen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_folderopen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_jumpto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_jumpto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_multistring() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_multistring", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_scan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_scan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_staradd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_staradd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_stardelete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_stardelete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_16x16_stringvalue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_16x16_stringvalue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_32x32_jumpto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("res_32x32_jumpto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property res_regedit() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("res_regedit", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property upone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upone", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
