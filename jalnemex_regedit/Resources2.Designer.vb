Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module Resources2
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("jalnemex_regedit.Resources", GetType(Resources2).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property GnomeKeyringManager() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("1337036567_gnome-keyring-manager1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property Refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("1338268106_refresh", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property HighlightedIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("16x16_highlighted", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DbDownload() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("db-download", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DbUpload() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("db-upload", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property CloseIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_close", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DefragIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_defrag", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DeleteIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_delete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property FolderClosedIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_folder_closed", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property FolderOpenIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_folder_open", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property OneClickIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_oneclick1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property RegOptIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_regopt", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property StartupMgrIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_startupmgr", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property WinRepairIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16_winrepair", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property AddBookmarkIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_addbookmark", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property AppPathIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_apppath", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property BinaryValueIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_binaryvalue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property BookmarkIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_bookmark", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DeepIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_deep", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DiskRepairIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_diskrepair", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property DwordValueIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_dwordvalue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ExpandableStringIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_expandablestring", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property HelpRoundIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_help_round", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property JumpToIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_jumpto", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property MultiStringIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_multistring", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property RegeditIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_regedit", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ScanIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_scan", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property StarAddIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_staradd", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property StarDeleteIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_stardelete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property StringValueIcon16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_16x16_stringvalue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property JumpToIcon32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("res_32x32_jumpto", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend ReadOnly Property RegeditIcon() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("res_regedit", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property StarIcon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("star", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property UpOneIcon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("upone", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property AppLogo16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jalnemex6_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Module
