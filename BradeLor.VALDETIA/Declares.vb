''' <summary>
''' The names, enums and API declarations that Common, Functions and Registry use unqualified, and
''' that the suite's programs reach as DDX.Declares.
''' </summary>
Public Module Declares

    ''' <summary>
    ''' Where Domain() points: the maker's web site, which this machine serves from stubs/update-server.
    ''' </summary>
    Public Website As String = "http://localhost:8765/"

    ''' <summary>
    ''' The registry root that SevenFixRegistry(True) starts with.
    ''' </summary>
    Public Const HKCU As String = "HKEY_CURRENT_USER\"

    ''' <summary>
    ''' True when this process runs as a 32-bit process.
    ''' </summary>
    Public ReadOnly Property is32Bit() As Boolean
        Get
            Return IntPtr.Size = 4
        End Get
    End Property

    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Int32, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Int32) As Int32

    ''' <summary>
    ''' Each value is the power of 1024 that ConvertBytes divides by.
    ''' </summary>
    Public Enum convTo
        B = 0
        KB = 1
        MB = 2
        GB = 3
        TB = 4
    End Enum

    Public Enum PixelDimension
        Sixteen = 16
        ThirtyTwo = 32
        Pixels16 = Sixteen
    End Enum

    ''' <summary>
    ''' What FormatErrorCount adds after the number: 1 the noun.
    ''' </summary>
    Public Enum AppendErrorString
        Errors = 1
    End Enum

    ''' <summary>
    ''' The programs Functions.Execute and Registry.Execute start. 1 to 6 are the hub's launch codes;
    ''' a name that another part uses for the same program is an alias of its value.
    ''' </summary>
    Public Enum Executable
        RegRepair = 1
        StartupMgr = 2
        RegOptimize = 3
        RegEditor = 4
        RecoveryCenter = 5
        DiskDefrag = 6
        StartCenter = 10
        OneClick = 11
        CheckUpdates = 12
        RecoveryWizard = 13
        Settings = 14
        ' Windows' own tools, started from the Windows folder.
        SystemRestore = 20
        msinfo32 = 21
        RunApp = 22
        EnvVars = 23
        Task_Manager = 24
        Performance_Monitor = 25
        Help = 26
        ComputerMngt = 27
        Explorer = 28
        Notepad = 29
        ServiceMngt = 30
        TweakUI = 31
        CmdClipper = 32
        ' Named by ControlCenter, which is not built: no program stands behind them.
        Register = 40
        About = 41
        Browser = 42
        ' Aliases.
        JALNEMEX6_SystemRepair = RegRepair
        JALNEMEX6_StartupMthd = StartupMgr
        StartupMngt = StartupMgr
        msconfig = StartupMgr
        regdefrag = RegOptimize
        JALNEMEX6_RegOptimize = RegOptimize
        regedit = RegEditor
        Registry_Editor = RegEditor
        JALNEMEX6_RegEdit = RegEditor
        RegistryBackup = RecoveryCenter
        cleanmgr = DiskDefrag
        CLEAN = DiskDefrag ' RegistryRepair's v6 cleaner item, not built
        JALNEMEX6_DiskDefrag = DiskDefrag
        jalnemex = StartCenter
        JALNEMEX6_Main = StartCenter
        JALNEMEX6_OneClick = OneClick
        Configuration = Settings
        Registry = RegRepair
        ' OneClick's last tool item.
        ī = RecoveryWizard
    End Enum

End Module
