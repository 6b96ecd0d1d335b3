''' <summary>
''' The texts, names, settings, programs and pages MainForm uses. The three steps are the suite's
''' one-click runs (the hub's one-click links: RegistryRepair, RegistryDefrag and DiskDefrag with
''' "/oneclick"); each step waits until the program of the step before it is gone, and the runner
''' exits once the last one is gone. The flags live in oneclick.ini next to the programs, one
''' section for each ("Run=1" is on); [Scheduler] Run=1 (a scheduled run) keeps the balloons quiet.
''' The Other Tools items follow the suite's tools menu (SysRestore's): this program's own item is the
''' disabled one.
''' </summary>
Public Module UiText

#Region "Window and tray"
    Public Const FormName As String = "MainForm"
    Public Const ProgramName As String = "One-Click Maintenance"
    Public Const Tray_Text As String = "One-Click Maintenance"
    Public Const TrayMenuName As String = "TrayMenu"
    Public Const StopAllName As String = "StopAllItem"
    Public Const StopAll_Text As String = "&Stop All"
    Public Const SeparatorTopName As String = "SeparatorTop"
    Public Const SeparatorBottomName As String = "SeparatorBottom"
    Public Const ExitName As String = "ExitItem"
    Public Const Exit_Text As String = "E&xit"
#End Region

#Region "Help menu"
    Public Const HelpMenuName As String = "HelpMenu"
    Public Const HelpMenu_Text As String = "&Help"
    Public Const ManualName As String = "ManualItem"
    Public Const Manual_Text As String = "User &Manual"
    Public Const SeparatorHelpOneName As String = "SeparatorHelpOne"
    Public Const AboutName As String = "AboutItem"
    Public Const About_Text As String = "&About"
    Public Const WebsiteName As String = "WebsiteItem"
    Public Const Website_Text As String = "&Homepage"
    Public Const SeparatorHelpTwoName As String = "SeparatorHelpTwo"
    Public Const SupportName As String = "SupportItem"
    Public Const Support_Text As String = "&Online Support"
    Public Const ForumName As String = "ForumItem"
    Public Const Forum_Text As String = "&Forum"
    Public Const SeparatorHelpThreeName As String = "SeparatorHelpThree"
    Public Const ContactName As String = "ContactItem"
    Public Const Contact_Text As String = "&Contact"
#End Region

#Region "Web pages, after the site address"
    Public Const HomePage As String = ""
    Public Const SupportPage As String = "support.html"
    Public Const ForumPage As String = "forum.html"
#End Region

#Region "Other Tools menu"
    Public Const ToolsMenuName As String = "ToolsMenu"
    Public Const ToolsMenu_Text As String = "&Other Tools"
    Public Const FirstToolName As String = "FirstToolItem"
    Public Const StartCenter_Text As String = "&Start Center"
    Public Const DisabledToolName As String = "DisabledToolItem"
    Public Const OneClick_Text As String = "&One-Click Maintenance"
    Public Const SeparatorToolsOneName As String = "SeparatorToolsOne"
    Public Const SecondToolName As String = "SecondToolItem"
    Public Const RegistryRepair_Text As String = "System and &Registry Repair"
    Public Const ThirdToolName As String = "ThirdToolItem"
    Public Const RegistryDefrag_Text As String = "Registry &Optimizer and Defrag"
    Public Const FourthToolName As String = "FourthToolItem"
    Public Const DiskDefrag_Text As String = "&Hard Drive Defragment"
    Public Const HiddenToolName As String = "HiddenToolItem"
    Public Const StartupMgr_Text As String = "Startup &Program Manager"
    Public Const SeparatorToolsTwoName As String = "SeparatorToolsTwo"
    Public Const SeventhToolName As String = "SeventhToolItem"
    Public Const RegistryEditor_Text As String = "Registry &Editor"
    Public Const EighthToolName As String = "EighthToolItem"
    Public Const RecoveryWizard_Text As String = "Recovery &Wizard"
#End Region

#Region "Settings file and flags"
    Public Const SettingsFile As String = "oneclick.ini"
    Public Const SchedulerSection As String = "Scheduler"
    Public Const SchedulerRunKey As String = "Run"
    Public Const RegistryRepairSection As String = "RegistryRepair"
    Public Const RegistryRepairRunKey As String = "Run"
    Public Const RegistryDefragSection As String = "RegistryDefrag"
    Public Const RegistryDefragRunKey As String = "Run"
    Public Const DiskDefragSection As String = "DiskDefrag"
    Public Const DiskDefragRunKey As String = "Run"
#End Region

#Region "Steps: program, argument, balloon"
    Public Const RegistryRepairProgram As String = "RegistryRepair.exe"
    Public Const OneClickArgument As String = "/oneclick"
    Public Const RegistryDefragProgram As String = "RegistryDefrag.exe"
    Public Const DiskDefragProgram As String = "DiskDefrag.exe"
    Public Const Startup_Title As String = "One-Click Maintenance"
    Public Const Startup_Body As String = "One-Click Maintenance runs its steps one after another. Right-click this icon to stop them."
    Public Const RegistryRepair_Title As String = "System and Registry Repair"
    Public Const RegistryRepair_Body As String = "Scanning and repairing system and registry errors."
    Public Const RegistryDefrag_Title As String = "Registry Optimizer and Defrag"
    Public Const RegistryDefrag_Body As String = "Defragmenting and optimizing the registry."
    Public Const DiskDefrag_Title As String = "Hard Drive Defragment"
    Public Const DiskDefrag_Body As String = "Defragmenting and optimizing the drives."
#End Region

#Region "Process names, without the extension"
    ' The waits: nothing starts while the last step runs, and the second and third steps wait for
    ' the step before. Stop All ends the three. Under Mono a managed program's process bears Mono's
    ' name, so the waits find none there and the steps start one per tick.
    Public Const RegistryRepairProcess As String = "RegistryRepair"
    Public Const RegistryDefragProcess As String = "RegistryDefrag"
    Public Const DiskDefragProcess As String = "DiskDefrag"
#End Region

End Module
