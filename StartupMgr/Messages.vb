''' <summary>
''' The texts, names, separators and type codes the startup manager uses. Names that stand for one
''' value share it: one disabled-list file, one record field separator, one path separator, one type
''' code per place an entry lives. The members with hidden names read their text from the part's
''' resources under their own names.
''' </summary>
Friend NotInheritable Class Messages

    ' Titles and the registration, which BradeLor's frm_about keeps in its settings file.
    Public Const AppTtl As String = "Startup Manager"
    Public Const AppTtlEval As String = "Startup Manager - Unregistered"
    Public Const SettingsFile As String = frm_about.settingfile
    Public Const AppIDSec As String = frm_about.registration
    Public Const AppLicenseSec As String = frm_about.registration
    Public Const AppRegID As String = frm_about.registration_orderid
    Public Const AppRegForm As String = frm_about.registration_key
    Public Shared ReadOnly WebURL As String = BradeLor.VALDETIA.Declares.Website & "badapps.html"

    ' The disabled entries, one record a line: type, section, value name, command, file, publisher.
    Public Const _LOCATION_APPMGR_DISABLED As String = "StartupMgr.disabled"
    Public Const AppEnter As String = vbCrLf
    Public Const AppSep As String = "|"
    Public Const _ENABLED_REPORT_SEP_1 As String = AppSep
    Public Const _ENABLED_REPORT_SEP_2 As String = AppSep
    Public Const _ENABLED_REPORT_SEP_3 As String = AppSep
    Public Const _ENABLED_REPORT_SEP_4 As String = AppSep
    Public Const _ENABLED_REPORT_SEP_5 As String = AppSep
    Public Const _DISABLED_REPORT_SEP_1 As String = AppSep
    Public Const _DISABLED_REPORT_SEP_2 As String = AppSep
    Public Const _DISABLED_REPORT_SEP_3 As String = AppSep
    Public Const _DISABLED_REPORT_SEP_5 As String = AppSep
    Public Const _DISABLED_REPORT_SEP_6 As String = AppSep

    ' Where an entry lives (TypeList): a Run value of the user, of the machine or of the machine's
    ' 32-bit programs, or a shortcut in a startup folder.
    Public Const _TYPE_HKCU As String = "HKCU"
    Public Const _TYPE_HKLM As String = "HKLM"
    Public Const _TYPE_HKLM_WOW As String = "HKLM32"
    Public Const _TYPE_FOLDER As String = "Folder"
    Public Const _KEY_HKLM As String = _TYPE_HKLM
    Public Const _KEY_HKLM_WOW As String = _TYPE_HKLM_WOW
    Public Const _DELETE_TYPE_HKLM As String = _TYPE_HKLM
    Public Const _DELETE_TYPE_HKLM_WOW As String = _TYPE_HKLM_WOW
    Public Const AppCMDReg As String = _TYPE_HKLM
    Public Const AppLnkType As String = _TYPE_FOLDER

    ' Paths, shortcuts and the shortcut object (stubs/WScript stands in for it).
    Public Const AppPathSep As String = "\"
    Public Const AppPathSub As String = AppPathSep
    Public Const AppNameSep As String = AppPathSep
    Public Const AppNameSepLarge As String = AppPathSep
    Public Const _LINK_PATH_SEPARATOR As String = AppPathSep
    Public Const _DELETE_PATH_SEPARATOR As String = AppPathSep
    Public Const _LINK_SUFFIX As String = ".lnk"
    Public Const AppLnkFilter As String = _LINK_SUFFIX
    Public Const AppShell As String = "WScript.Shell"
    Public Const LinkMethodA As String = "CreateShortcut"
    Public Const LinkMethodB As String = LinkMethodA
    Public Const LinkMethodC As String = LinkMethodA
    Public Const LinkPropertyA As String = "TargetPath"
    Public Const LinkPropertyB As String = "Arguments"
    Public Const LinkPropertyC As String = LinkPropertyB
    ' Arguments holding a program of their own: that program's icon is shown.
    Public Const LinkCmdMarker As String = ".exe"
    Public Const AppCmdL As String = LinkCmdMarker
    Public Const AppNone As String = "None"

    ' The list, the selected entry and the toolbar's toggle (its caption says what a click does).
    Public Const _PROP_SELECTED_INDEX As String = "Index"
    Public Const _ITEM_ As String = " item(s)"
    Public Const _LIST_TYPE_SEPARATOR As String = " | "
    Public Const _LOCATION_NO_CONTEXT As String = "None"
    Public Const _LOCATION_EMPTY As String = ""
    Public Const _PUBLISHER_UNKNOWN As String = "Unknown publisher"
    ' Ten characters: the details dialog shows the command after them.
    Public Const _MAIN_CONTEXT_DETAILS As String = "Command:  "
    Public Const _STATUS_ENABLED As String = "This entry starts with Windows."
    Public Const _STATUS_DISABLED As String = "This entry is disabled and does not start with Windows."
    Public Const _TOGGLE_CONTEXT_ENABLED As String = "Disable"
    Public Const _SELECT_CONTEXT_ENABLED As String = _TOGGLE_CONTEXT_ENABLED
    Public Const _PAGE_OPTIONS_STARTUP_CONTEXT_ENABLED As String = _TOGGLE_CONTEXT_ENABLED
    Public Const _SELECT_CONTEXT_DISABLED As String = "Enable"
    Public Const _PAGE_OPTIONS_STARTUP_CONTEXT_DISABLED As String = _SELECT_CONTEXT_DISABLED
    Public Const _GREP_CONTEXT_MGR_DISABLE_ALL_ENTRIES As String = "Disable All"
    Public Const _GREP_INFO_MGR_DISABLE_ALL_ENTRIES As String = "Disable every startup entry?"
    Public Const _GREP_CONTEXT_MGR_ENABLE_ALL_ENTRIES As String = "Enable All"
    Public Const _GREP_INFO_MGR_ENABLE_ALL_ENTRIES As String = "Enable every startup entry?"

    ' The banner: primary (Run key, user folder) or not, Run value or shortcut.
    Public Const PrimaryLocationText As String = "Primary startup location"
    Public Const SecondaryLocationText As String = "Secondary startup location"
    Public Const RunValueText As String = "Run value in the registry"
    Public Const RunValue32Text As String = "Run value for 32-bit programs"
    Public Const UserShortcutText As String = "Shortcut in your startup folder"
    Public Const CommonShortcutText As String = "Shortcut in the common startup folder"

    ' The bad-app list: each entry's fields split on _SYMBOL_AT, each field after its prefix.
    Public Const _SYMBOL_AT As String = "@"
    Public Const _PREFIX_NAME As String = "name="
    Public Const _PREFIX_ITEM As String = "item="
    Public Const _PREFIX_USERS As String = "users="
    Public Const _PREFIX_BADAPP_SUSPECTED As String = " - "
    Public Const _BA_GREP_INFO_BADAPP_DETECTED As String = "reported as a bad app"
    Public Const _BADAPP_DETECTED_SUFFIX As String = "!"

    Public Shared ReadOnly ᢥᙂ As String = Hidden("ᢥᙂ")
    Public Shared ReadOnly ᢧᙂ As String = Hidden("ᢧᙂ")
    Public Shared ReadOnly ᣉᙂ As String = Hidden("ᣉᙂ")
    Public Shared ReadOnly ᣋᙂ As String = Hidden("ᣋᙂ")
    Public Shared ReadOnly ᣍᙂ As String = Hidden("ᣍᙂ")
    Public Shared ReadOnly ᣏᙂ As String = Hidden("ᣏᙂ")
    Public Shared ReadOnly ᣑᙂ As String = Hidden("ᣑᙂ")
    Public Shared ReadOnly ᣓᙂ As String = Hidden("ᣓᙂ")
    Public Shared ReadOnly ᣕᙂ As String = Hidden("ᣕᙂ")
    Public Shared ReadOnly ᣗᙂ As String = Hidden("ᣗᙂ")
    Public Shared ReadOnly ᣳᙂ As String = Hidden("ᣳᙂ")
    Public Shared ReadOnly ᣛᙂ As String = Hidden("ᣛᙂ")
    Public Shared ReadOnly ᣝᙂ As String = Hidden("ᣝᙂ")
    Public Shared ReadOnly ᣟᙂ As String = Hidden("ᣟᙂ")
    Public Shared ReadOnly ᣡᙂ As String = Hidden("ᣡᙂ")
    Public Shared ReadOnly ᣣᙂ As String = Hidden("ᣣᙂ")

    Private Shared Function Hidden(ByVal name As String) As String
        Return ImageResources.ResourceManager.GetString(name)
    End Function

End Class
