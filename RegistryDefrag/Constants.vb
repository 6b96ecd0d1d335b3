''' <summary>
''' The main window's texts, page names, settings names and command line switch. The registration
''' is read where BradeLor's frm_about writes it (its settings file, section and keys).
''' </summary>
Friend Module Constants
    Public Const ProgramName As String = "zaldeTec™ Drive Management (Unregistered)"
    Public Const ProgramVersionTitle As String = "zaldeTec™ Drive Management"
    Public Const ProgramAliasUI As String = "Drive Management"
    Public Const AboutPrefix As String = "Version "
    Public Const CommandLineSwitchMinimize As String = "/oneclick"
    Public Const UiSummaryHtml As String = "summary.html"

    Public Const SettingsFileName As String = BradeLor.frm_about.settingfile
    Public Const DeveloperSubKey As String = BradeLor.frm_about.registration
    Public Const AcceptedSubKey As String = BradeLor.frm_about.registration_orderid
    Public Const LicenseSubKey As String = BradeLor.frm_about.registration
    Public Const AcceptedSubKeyValue As String = BradeLor.frm_about.registration_key

    ' The tray's show/hide item.
    Public Const ShowText As String = "Show Drive Management"
    Public Const HideText As String = "Hide Drive Management"

    ' Pages of the web site, after Domain("").
    Public Const PrivacyInfoUri As String = "privacy.html"
    Public Const SoftwareInfoUri As String = "software.html"
    Public Const ProductInfoUri As String = "product.html"
    Public Const SupportUri As String = "support.html"

    ' The run: the analyse button's caption, the results, and what follows a defrag.
    Public Const AnalyzeCaption As String = "Analyze"
    Public Const AnalysisDoneText As String = "Analysis complete: {0:0.#}% of the files are fragmented"
    Public Const DefragDoneText As String = "Defragmentation complete"
    Public Const NoticeTitle As String = "Drive Management"
    Public Const NoticeShortText As String = "The system volumes have been defragmented."
    Public Const RebootCommand As String = "shutdown"
    Public Const RebootArguments As String = "-r -t 60"
End Module
