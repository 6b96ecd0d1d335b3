''' <summary>
''' The texts, registry names, file names and extensions MainForm, StatisticsForm and ShellApi use.
''' Names that must agree share a value: NetworkDriveValue = NetworkDriveTag, LocalDriveValue =
''' LocalDriveTag, CleanupGroupName = CleanupGroupHeader, and the two group names are the headers of
''' SummaryListView's groups (MainForm.Designer.vb). Every setting lives under
''' the DiskCleanup key under the suite's registry key (SevenFixRegistry), one name for each value whoever writes or reads it.
''' </summary>
Public Module UiText

#Region "Registry"
    Public Const SettingsKey As String = "DiskCleanup"
    Public Const PositionKey1 As String = SettingsKey
    Public Const PositionKey2 As String = SettingsKey
    Public Const PositionKey3 As String = SettingsKey
    Public Const PositionKey4 As String = SettingsKey
    Public Const PositionKey5 As String = SettingsKey
    Public Const PositionSavedValue1 As String = "Position Saved"
    Public Const PositionSavedValue2 As String = PositionSavedValue1
    Public Const WindowKey1 As String = SettingsKey
    Public Const WindowKey2 As String = SettingsKey
    Public Const WindowKey3 As String = SettingsKey
    Public Const WindowKey4 As String = SettingsKey
    Public Const WindowKey5 As String = SettingsKey
    Public Const TopMostKey1 As String = SettingsKey
    Public Const TopMostKey2 As String = SettingsKey
    Public Const TopMostValue As String = "TopMost"
    Public Const ActivatedSettingsKey As String = SettingsKey
    Public Const ActivatedTopMostValue As String = TopMostValue
    Public Const LoadSettingsKey As String = SettingsKey
    Public Const LoadTopMostValue As String = TopMostValue
    Public Const ThemeKey1 As String = SettingsKey
    Public Const ThemeKey2 As String = SettingsKey
    Public Const ThemeValue1 As String = "Theme"
    Public Const ThemeValue2 As String = ThemeValue1
    Public Const DefaultSkin1 As String = "VS2005"
    Public Const DefaultSkin2 As String = DefaultSkin1
    ' RememberSettingsCheck writes "Enable Wipe"; it is also the flag that brings the drive choices back.
    Public Const RememberSettingsKey As String = SettingsKey
    Public Const ScanSettingsKey As String = SettingsKey
    Public Const ScanSettingsValue As String = "Enable Wipe"
    Public Const DriveCheckKey As String = SettingsKey
    Public Const DriveCheckMarkValue As String = ScanSettingsValue
    Public Const ComboKey1 As String = SettingsKey
    Public Const ComboKey2 As String = SettingsKey
    Public Const ComboValue1 As String = "Scan Mode"
    Public Const ComboValue2 As String = ComboValue1
    Public Const RememberChoiceKey1 As String = SettingsKey
    Public Const RememberChoiceKey2 As String = SettingsKey
    Public Const RememberChoiceValue As String = "Timer"
    ' One value per drive label: 1 checked, 0 not.
    Public Const DriveSelectionKey1 As String = SettingsKey & "\Drives"
    Public Const DriveSelectionKey2 As String = DriveSelectionKey1
    Public Const DriveCheckboxKey As String = DriveSelectionKey1
#End Region

#Region "Drives"
    Public Const NetworkDriveTag As String = "Network"
    Public Const NetworkDriveValue As String = NetworkDriveTag
    Public Const LocalDriveTag As String = "Local"
    Public Const LocalDriveValue As String = LocalDriveTag
    Public Const LocalDiskText As String = "Local Disk"
    Public Const DriveNameSeparator As String = " ("
    Public Const NetworkNameSeparator As String = " ("
    Public Const MinimizedArgument As String = "/oneclick"
#End Region

#Region "Scan rules"
    ' GetOSVersion's names; the Windows temp folder under the system drive for each.
    Public Const OsVersion1 As String = "Windows 2000"
    Public Const OsVersion2 As String = "Windows XP"
    Public Const OsVersion3 As String = "Windows 2003"
    Public Const OsVersion4 As String = "Windows Vista"
    Public Const OsVersion5 As String = "Windows 7"
    Public Const OsVersion6 As String = "Windows 8"
    Public Const WindowsTempPath1 As String = "WINDOWS\Temp"
    Public Const WindowsTempPath2 As String = "Windows\Temp"
    Public Const WindowsTempPath3 As String = "Windows\Temp"
    ' Files in the Windows temp folder that are kept.
    Public Const ExcludedFile1 As String = "desktop.ini"
    Public Const ExcludedFile2 As String = "index.dat"
    Public Const ExcludedFile3 As String = ExcludedFile1
    Public Const ExcludedFile4 As String = ExcludedFile2
    Public Const ExcludedFile5 As String = ExcludedFile1
    Public Const ExcludedFile6 As String = ExcludedFile2
    ' Extensions as FileInfo.Extension gives them (lower case, with the dot).
    Public Const TempExtension1 As String = ".tmp"
    Public Const TempExtension2 As String = ".temp"
    Public Const TempExtension3 As String = "._mp"
    Public Const BackupExtension As String = ".bak"
    Public Const LogExtension As String = ".log"
    Public Const OldExtension As String = ".old"
    Public Const LeftoverExtension1 As String = ".chk"
    Public Const LeftoverExtension2 As String = ".gid"
    Public Const LeftoverExtension3 As String = ".dmp"
    ' Lower-case names the backup rule skips (none).
    Public Const ShellShortcut_Target_XP As String = ""
    Public Const BackupSkipNames As String = ""
    Public Const PathSeparator As String = "\"
#End Region

#Region "MainForm"
    Public Const ProgramTitle As String = "DiskCleanup - Clean Up Temp, Recycle Bin and Logs (Registered)"
    Public Const AdministratorTitle As String = "DiskCleanup - Run as administrator to clean every folder"
    Public Const ScanAppsText As String = "Scan Apps"
    Public Const PurifyText As String = "Purify"
    Public Const ScanText As String = "Start Here"
    Public Const ResultsOptionsText As String = "Start Here"
    Public Const ResultsOptionsSkin As String = "Office 2007 Black"
    Public Const AppIcon As String = "diskclean"
    Public Const ScanningText As String = "Scanning "
    Public Const FreedFormat As String = "Freed: {0:N0} KB"
    Public Const EstimatedFreeFormat As String = "Estimated: {0:N2}"
    Public Const ScanStatusFirst As String = "Scanning..."
    Public Const ScanStatusCurrent As String = "Scanning..."
    Public Const ScanStatusDone As String = "Done"
    Public Const FolderStatusPrefix As String = "Scanning: "
    Public Const BytesPerSectorLabel As String = "   Bytes per sector: "
    Public Const TotalSizeLabel As String = "   Total size: "
    Public Const TotalSizeSuffix As String = " sectors"
    Public Const CleanupGroupHeader As String = "Files pending removal after reboot"
    Public Const CleanupGroupName As String = CleanupGroupHeader
    Public Const DriveGroupName As String = "Removed Files"
    Public Const FilesSuffix As String = " files"
    Public Const SizeSuffix As String = " in total"
    Public Const SummaryIcon1 As String = "cleanup_selected"
    Public Const SummaryIcon2 As String = "cleanup"
    Public Const ManyFilesMessage As String = "The scan found 5,000 files or more; listing them all takes a while." & vbNewLine & vbNewLine & "Show the list anyway?"
    Public Const ManyFilesTitle As String = "Files Found"
    Public Const NoSelectionMessage As String = "Please check at least one drive to scan."
    Public Const NoSelectionTitle As String = "No Drive Selected"
    Public Const NoSelectionIcon As String = "warning"
    Public Const NoSelectionButton As String = "OK"
    Public Const NoSelectionNoButton As String = "No"
    Public Const NoSelectionCancelButton As String = "Cancel"
    Public Const StopMessage As String = "Stop and close DiskCleanup?"
    Public Const StopTitle As String = "Stop"
    Public Const StopIcon As String = "question"
    Public Const StopButtonText As String = "Yes"
    Public Const StopNoButton As String = "No"
    Public Const StopCancelButton As String = "Cancel"
    Public Const CleanupMessage As String = "Clear these results and go back to the start page?"
    Public Const CleanupTitle As String = "Main Page"
    Public Const CleanupIcon As String = "question"
    Public Const CleanupButtonText As String = "Yes"
    Public Const CleanupNoButton As String = "No"
    Public Const CleanupCancelButton As String = "Cancel"
    Public Const DetailsPrefix As String = "Details of "
    Public Const DetailsIcon As String = "information"
    Public Const DetailsNoButton As String = "No"
    Public Const DetailsCancelButton As String = "Cancel"
    Public Const DetailsErrorMessage As String = "Please select a row of the summary first."
    Public Const DetailsErrorTitle As String = "Details"
    Public Const DoneMessage As String = "The cleanup and the defragmentation are done."
    Public Const DoneTitle As String = "Done"
    Public Const UnsupportedMessage As String = "Cleaning and defragmenting need the registered version." & vbNewLine & vbNewLine & "Would you like to visit the purchase page?"
    Public Const UnsupportedTitle As String = "Registered Version Required"
    Public Const PurchasePage As String = BradeLor.frm_about.page_purchase
    Public Const WebsitePage As String = ""
    Public Const WarningMessage As String = "Thank you for your support! Our website opens in your browser."
    Public Const WarningTitle As String = "Our Website"
#End Region

#Region "StatisticsForm"
    Public Const StatisticsFormName As String = "StatisticsForm"
    Public Const StatisticsFormTitle As String = "DiskCleanup - Files Found"
    Public Const StatusBarName As String = "StatusBar"
    Public Const StatusBarText As String = "Status"
    Public Const LeftStatusItemName As String = "LeftStatusItem"
    Public Const LeftStatusCaption As String = "Files found by the scan"
    Public Const RightStatusItemName As String = "RightStatusItem"
    Public Const RightStatusCaption As String = ""
    Public Const ContentPanelName As String = "ContentPanel"
    Public Const ContentPanelSkinName As String = "Office 2007 Blue"
    Public Const HeaderPanelName As String = "HeaderPanel"
    Public Const SeparatorLabelName As String = "SeparatorLabel"
    Public Const IconBoxName As String = "IconBox"
    Public Const TitleLabelName As String = "TitleLabel"
    Public Const TitleFontName As String = "Microsoft Sans Serif"
    Public Const TitleLabelText As String = "Files found by the scan"
    Public Const DescriptionLabelName As String = "DescriptionLabel"
    Public Const DescriptionLabelText As String = "The temporary, backup, log and old files the scan found. The clean removes them."
    Public Const FooterLabelName As String = "FooterLabel"
    Public Const FooterFontName As String = "Microsoft Sans Serif"
    Public Const FooterLabelText As String = ""
    Public Const CloseButtonName As String = "CloseButton"
    Public Const CloseButtonSkinName As String = "Office 2007 Blue"
    Public Const CloseButtonText As String = "Close"
    Public Const ListPanelName As String = "ListPanel"
    Public Const ListPanelSkinName As String = "Office 2007 Blue"
    Public Const FileListName As String = "FileList"
    Public Const FileListText As String = "FileList"
    Public Const NameColumnHeader As String = "File Name"
    Public Const NameColumnFooter As String = ""
    Public Const SizeColumnHeader As String = "Size"
    Public Const SizeColumnFooter As String = ""
    Public Const DetailColumnHeader As String = "Type"
    Public Const DetailColumnFooter As String = ""
    Public Const FolderColumnHeader As String = "Folder"
    Public Const FolderColumnFooter As String = ""
#End Region

End Module
