''' <summary>
''' The texts, names and keys the registry editor's forms use. The members with hidden names read
''' their text from the part's resources under their own names.
''' </summary>
Friend NotInheritable Class UiStrings

    ' Registry: where favourites are kept (under SevenFixRegistry), the jump-to argument and the
    ' import command that follows the Windows folder.
    Friend Const s_Favorites As String = "Favorites"
    Friend Const FavoritesKey As String = s_Favorites
    Friend Const JumpToArgument As String = "/jumpto"
    Friend Const s_RegImportCommand As String = "\regedit.exe /S "

    ' The root node text of the tree the guards look for, and path separators.
    Friend Const s_MyComputer As String = "My Computer"
    Friend Const MyComputer As String = s_MyComputer
    Friend Const s_RootKeyText As String = s_MyComputer
    Friend Const s_rename_root_parent As String = s_MyComputer
    Friend Const s_rename_root_node As String = s_MyComputer
    Friend Const s_ChrSemiColon2 As String = ";"
    Friend Const s_path_separator As String = s_ChrSemiColon2
    Friend Const s_RootSeparator As String = "\"
    Friend Const s_path_root_separator As String = s_RootSeparator
    Friend Const s_ChrSlash As String = "\"
    Friend Const s_FavoriteSeparator As String = "\"

    ' Image keys: the same key where an image is added and where it is looked up.
    Friend Const s_Value_String_ImageKey As String = "String"
    Friend Const s_Value_Unknown_ImageKey As String = s_Value_String_ImageKey
    Friend Const s_Binary_ImageKey As String = "Binary"
    Friend Const s_Value_Binary_ImageKey As String = s_Binary_ImageKey
    Friend Const s_DWord_ImageKey As String = "DWord"
    Friend Const s_Value_Int_ImageKey As String = s_DWord_ImageKey
    Friend Const s_Value_QWORD_ImageKey As String = s_DWord_ImageKey
    Friend Const s_Multi_ImageKey As String = "Multi"
    Friend Const s_Value_Multi_ImageKey As String = s_Multi_ImageKey
    Friend Const s_Expand_ImageKey As String = "Expand"
    Friend Const s_Value_Expand_ImageKey As String = s_Expand_ImageKey
    Friend Const s_KeyClosedImageKey As String = "KeyClosed"
    Friend Const s_KeyOpenImageKey As String = "KeyOpen"

    ' Values and messages.
    Friend Const s_NewKeyValue As String = "(value not set)"
    Friend Const MultiStringSeparator As String = vbCrLf
    Friend Const s_MsgBoxCaption As String = "Registry Editor"
    Friend Const WarningCaption As String = s_MsgBoxCaption
    Friend Const s_CantCreateKey As String = "The key could not be created."
    Friend Const EmptyNameMessage As String = "A value name cannot be empty."
    Friend Const KeysInFavoritesText As String = " keys in favorites"
    Friend Const BarItem_NoKeySelected_Caption As String = "Ready"

    ' Search.
    Friend Const s_all_root_keys As String = ""
    Friend Const s_button_search As String = "SEARCH"
    Friend Const str_search As String = s_button_search
    Friend Const s_button_stop As String = "STOP"
    Friend Const str_searching As String = "Searching..."
    Friend Const str_list_cleared As String = "List cleared"
    Friend Const s_status_search_failed As String = "The search could not be started."
    Friend Const StatusFoundPrefix As String = "Found "
    Friend Const StatusFoundMiddle As String = " matches in "
    Friend Const StatusFoundSuffix As String = " seconds"
    ' A result row keeps its match in Tag; the value name and the data go into its sub-items.
    Friend Const MatchMemberName As String = "Tag"
    Friend Const ValueListMemberName As String = "SubItems"
    Friend Const DataListMemberName As String = ValueListMemberName
    Friend Const ValueAddMethodName As String = "Add"
    Friend Const DataAddMethodName As String = ValueAddMethodName

    ' Help and web pages (after Functions.Domain).
    Friend Const s_help_file As String = "userguide.html"
    Friend Const s_help_full As String = "Registry Editor"
    Friend Const s_website_page As String = ""
    Friend Const s_software_page As String = "software"
    Friend Const str_codeproject As String = "codeproject"

    ' Dialogs.
    Friend Const SkinName As String = "Office 2007 Blue"
    Friend Const MainPanelSkinName As String = SkinName
    Friend Const MainPanelName As String = "MainPanel"
    Friend Const OkButtonName As String = "OkButton"
    Friend Const OkButtonText As String = "OK"
    Friend Const CancelButtonName As String = "CancelButton"
    Friend Const CancelButtonText As String = "Cancel"
    Friend Const AbortButtonName As String = "AbortButton"
    Friend Const AbortButtonText As String = CancelButtonText
    Friend Const DialogName As String = "TextInputDialog"
    Friend Const DialogText As String = "Edit Multi-String"
    Friend Const TitleLabelName As String = "TitleLabel"
    Friend Const TitleLabelText As String = "Value name:"
    Friend Const CaptionLabelName As String = "CaptionLabel"
    Friend Const CaptionLabelText As String = "Value data:"
    Friend Const TextPanelName As String = "TextPanel"
    Friend Const ContentTextBoxName As String = "ContentTextBox"
    Friend Const InputPanelName As String = "InputPanel"
    Friend Const InputEditName As String = "InputEdit"
    Friend Const FormName As String = "RegistryExportForm"
    Friend Const FormTitle As String = "Export Registry Key"
    Friend Const PathPanelName As String = "PathPanel"
    Friend Const PathEditName As String = "PathEdit"
    Friend Const PathLabelName As String = "PathLabel"
    Friend Const PathLabelText As String = "File:"
    Friend Const BrowseButtonCaption As String = "Browse"
    Friend Const FormatPanelName As String = "FormatPanel"
    Friend Const FormatComboName As String = "FormatCombo"
    Friend Const FormatLabelName As String = "FormatLabel"
    Friend Const FormatLabelText As String = "Key:"
    Friend Const SaveDialogFilter As String = "Win9x/NT4 Registration Files (REGEDIT4) (*.reg)|*.reg|Registration Files (*.reg)|*.reg|Windows 2000/XP Registration Files (*.reg)|*.reg"
    Friend Const ExportDoneMessage As String = "Export was successful"
    Friend Const ExportDoneTitle As String = "Success"
    Friend Const ExportFailedMessage As String = "The export did not succeed."
    Friend Const ExportFailedTitle As String = "Failure"

    ' Hidden names (the number converter's masks and designer texts): text from the resources only.
    Friend Shared ReadOnly ᝧ As String = Hidden("ᝧ")
    Friend Shared ReadOnly ᝩ As String = Hidden("ᝩ")
    Friend Shared ReadOnly ᝫ As String = Hidden("ᝫ")
    Friend Shared ReadOnly ᙯ As String = Hidden("ᙯ")
    Friend Shared ReadOnly ᙱ As String = Hidden("ᙱ")
    Friend Shared ReadOnly ᝃ As String = Hidden("ᝃ")
    Friend Shared ReadOnly ᝅ As String = Hidden("ᝅ")
    Friend Shared ReadOnly ᝇ As String = Hidden("ᝇ")
    Friend Shared ReadOnly ᝉ As String = Hidden("ᝉ")
    Friend Shared ReadOnly ᝋ As String = Hidden("ᝋ")
    Friend Shared ReadOnly ᝍ As String = Hidden("ᝍ")
    Friend Shared ReadOnly ᝏ As String = Hidden("ᝏ")
    Friend Shared ReadOnly ᝑ As String = Hidden("ᝑ")
    Friend Shared ReadOnly ᝡ As String = Hidden("ᝡ")
    Friend Shared ReadOnly ᝣ As String = Hidden("ᝣ")
    Friend Shared ReadOnly ᝥ As String = Hidden("ᝥ")
    Friend Shared ReadOnly en As String = Hidden("en")
    Friend Shared ReadOnly eo As String = Hidden("eo")
    Friend Shared ReadOnly et As String = Hidden("et")
    Friend Shared ReadOnly ev As String = Hidden("ev")
    Friend Shared ReadOnly ew As String = Hidden("ew")
    Friend Shared ReadOnly ey As String = Hidden("ey")
    Friend Shared ReadOnly fa As String = Hidden("fa")
    Friend Shared ReadOnly fc As String = Hidden("fc")
    Friend Shared ReadOnly fd As String = Hidden("fd")

    Private Shared Function Hidden(ByVal name As String) As String
        Return Resources2.ResourceManager.GetString(name)
    End Function

End Class
