'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources2

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("jalnemex5_regrepair.Resources", GetType(Resources2).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend ReadOnly Property KeyringManagerImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("1337036567_gnome-keyring-manager1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property WindowsIcon() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("_1337064054_Windows", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property ControlCenterTopImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("control_center_top2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property FileReplaceImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kfilereplace", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property SysGuardImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ksysguard", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property LayerSpyImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("main_x16_layerspy", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Close16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_close", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Defrag16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_defrag", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property OneClick16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_oneclick", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RegOpt16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_regopt", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RightArrowBlue16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_rightarrow_blue", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property StartupMgr16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_startupmgr", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property WinRepair16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_winrepair", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ActiveX16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_activex", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property AppPath16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_apppath", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Deep16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_deep", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DiskRepair16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_diskrepair", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property FileType16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_filetype", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Font16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_font", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Help16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_help", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property HelpRound16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_help_round", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RegEdit16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_regedit", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Scan16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_scan", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Shared16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_shared", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Shortcuts16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_shortcuts", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Startup16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_startup", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property SysExtension16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_sysextension", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Uninstall16Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_uninstall", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ActiveX32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_activex", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property AddRemove32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_addremove", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property AppPath32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_apppath", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Deep32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_deep", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DeepClean32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_deepclean", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property FileTypes32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_filetypes", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Fonts32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_fonts", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Help32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_help", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property SharedFiles32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_sharedfiles", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Shortcuts32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_shortcuts", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property StartupNew32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_startupnew", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property SysExtension32Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_sysextension", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property UnlockImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("unlock", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Jalnemex6Image16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jalnemex6_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Jalnemex6HorizBrokenImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jalnemex6_horiz_broken", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Jalnemex6Repair1Image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jalnemex6_repair1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Jalnemex6VertBrokenImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jalnemex6_vert_broken", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module
