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
    Public Const Form_Tray As String = "MainForm"
    Public Const ProgramName As String = "One-Click Maintenance"
    Public Const Tray_Text As String = "One-Click Maintenance"
    Public Const ContextMenu As String = "TrayMenu"
    Public Const AboutLogo As String = "StopAllItem"
    Public Const About_Text As String = "&Stop All"
    Public Const SchedulerSeparator1 As String = "SeparatorTop"
    Public Const SupportSeparator1 As String = "SeparatorBottom"
    Public Const Support As String = "ExitItem"
    Public Const Support_Text As String = "E&xit"
#End Region

#Region "Help menu"
    Public Const SchedulerLabel As String = "HelpMenu"
    Public Const Scheduler_Text As String = "&Help"
    Public Const SchedulerView As String = "ManualItem"
    Public Const ViewScheduler_Text As String = "User &Manual"
    Public Const SchedulerSeparator2 As String = "SeparatorHelpOne"
    Public Const SchedulerAdd As String = "AboutItem"
    Public Const AddEditDevices_Text As String = "&About"
    Public Const SchedulerEdit As String = "WebsiteItem"
    Public Const AddEditWebsites_Text As String = "&Homepage"
    Public Const SchedulerSeparator3 As String = "SeparatorHelpTwo"
    Public Const SchedulerOpenDashboard As String = "SupportItem"
    Public Const AddEditDashboard_Text As String = "&Online Support"
    Public Const SchedulerOpenFolder As String = "ForumItem"
    Public Const OpenSchedulerFolder_Text As String = "&Forum"
    Public Const SchedulerSeparator4 As String = "SeparatorHelpThree"
    Public Const SchedulerHelp As String = "ContactItem"
    Public Const SchedulerHelp_Text As String = "&Contact"
#End Region

#Region "Web pages, after the site address"
    Public Const sp As String = ""
    Public Const sv As String = "support.html"
    Public Const bv As String = "forum.html"
#End Region

#Region "Other Tools menu"
    Public Const SynchronizeID As String = "ToolsMenu"
    Public Const Synchronizer_Text As String = "&Other Tools"
    Public Const ExchangeParames As String = "FirstToolItem"
    Public Const SychronizeExchange_Text As String = "&Start Center"
    Public Const AutoSync_SwitchID As String = "DisabledToolItem"
    Public Const AutoSync_Text As String = "&One-Click Maintenance"
    Public Const SynchronizeSeparator1 As String = "SeparatorToolsOne"
    Public Const SQLAzure_ON As String = "SecondToolItem"
    Public Const SQLAzure_Text As String = "System and &Registry Repair"
    Public Const SQLExpress_OFF As String = "ThirdToolItem"
    Public Const SQLLocal_Text As String = "Registry &Optimizer and Defrag"
    Public Const SQLUpgrade As String = "FourthToolItem"
    Public Const SQLUpgrade_Text As String = "&Hard Drive Defragment"
    Public Const AutoSync_TruckGPS As String = "HiddenToolItem"
    Public Const TruckGPS_Text As String = "Startup &Program Manager"
    Public Const SynchronizeSeparator2 As String = "SeparatorToolsTwo"
    Public Const SchedulerSyncScript As String = "SeventhToolItem"
    Public Const SyncScript_Text As String = "Registry &Editor"
    Public Const SyncSMSDevice As String = "EighthToolItem"
    Public Const SMS_Text As String = "Recovery &Wizard"
#End Region

#Region "Settings file and flags"
    Public Const USM As String = "oneclick.ini"
    Public Const KiTSM As String = "Scheduler"
    Public Const KiTSMRunStatus As String = "Run"
    Public Const PSQ As String = "RegistryRepair"
    Public Const PSQRunStatus As String = "Run"
    Public Const ESQ As String = "RegistryDefrag"
    Public Const ESQRunStatus As String = "Run"
    Public Const QB As String = "DiskDefrag"
    Public Const QBRunStatus As String = "Run"
#End Region

#Region "Steps: program, argument, balloon"
    Public Const RunPSQ As String = "RegistryRepair.exe"
    Public Const Silent As String = "/oneclick"
    Public Const RunESQ As String = "RegistryDefrag.exe"
    Public Const EES As String = "/oneclick"
    Public Const RunQB As String = "DiskDefrag.exe"
    Public Const QBES As String = "/oneclick"
    Public Const Scheduler_Title As String = "One-Click Maintenance"
    Public Const Scheduler_Body As String = "One-Click Maintenance runs its steps one after another. Right-click this icon to stop them."
    Public Const PlatformServer_Title As String = "System and Registry Repair"
    Public Const PlatformServer_Body As String = "Scanning and repairing system and registry errors."
    Public Const EnterpriseServer_Title As String = "Registry Optimizer and Defrag"
    Public Const EnterpriseServer_Body As String = "Defragmenting and optimizing the registry."
    Public Const QBConnector_Title As String = "Hard Drive Defragment"
    Public Const QBConnector_Body As String = "Defragmenting and optimizing the drives."
#End Region

#Region "Process names, without the extension"
    ' Nothing starts while the last step runs; the second and third steps wait for the step before.
    ' Under Mono a managed program's process bears Mono's name, so these waits find none there and
    ' the steps start one per tick.
    Public Const USetupClient As String = "DiskDefrag"
    Public Const outlook As String = "RegistryRepair"
    Public Const Quickbooks As String = "RegistryDefrag"
    ' Stop All ends the three steps.
    Public Const SQLProcess As String = "RegistryRepair"
    Public Const KiTSMProcess As String = "RegistryDefrag"
    Public Const DS_Desktop As String = "DiskDefrag"
#End Region

End Module
