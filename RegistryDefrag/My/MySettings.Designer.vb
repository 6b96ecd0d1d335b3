Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property bar_main_settings_autoanalyze() As Boolean
            Get
                Return CType(Me("bar_main_settings_autoanalyze"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_main_settings_autoanalyze") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property bar_main_settings_ontop() As Boolean
            Get
                Return CType(Me("bar_main_settings_ontop"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_main_settings_ontop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property bar_main_settings_mintotray() As Boolean
            Get
                Return CType(Me("bar_main_settings_mintotray"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_main_settings_mintotray") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property bar_main_settings_startminimized() As Boolean
            Get
                Return CType(Me("bar_main_settings_startminimized"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_main_settings_startminimized") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property bar_main_settings_reboot() As Boolean
            Get
                Return CType(Me("bar_main_settings_reboot"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_main_settings_reboot") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property form_position() As Global.System.Drawing.Point
            Get
                Return CType(Me("form_position"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("form_position") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property LastNodeCountMax() As Integer
            Get
                Return CType(Me("LastNodeCountMax"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LastNodeCountMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property bar_misabex_registerdefrag_setstandard() As Boolean
            Get
                Return CType(Me("bar_misabex_registerdefrag_setstandard"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_misabex_registerdefrag_setstandard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property bar_defragwindows_registry_backup_full() As Boolean
            Get
                Return CType(Me("bar_defragwindows_registry_backup_full"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bar_defragwindows_registry_backup_full") = value
            End Set
        End Property
    End Class
End Namespace
