' Holds the shared scan-category table and the helpers used around a registry scan. LoadCategories
' fills ScanCategory with names, images and descriptions. GetCategoryImage and
' ReturnCategoryStringFromIndex read those names back, so LoadCategories has to run before either
' of them. GetRootKeyAndPath and PopulateRootKeyList turn hive names into RegistryKey objects.
' ExportOneKey walks a key and all its subkeys into .reg text, using the shared Out buffer and the
' hex formatters at the end of the module. GetPathFromString pulls an existing file or folder path
' out of a command-like string.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports BradeLor.VALDETIA.Declares
Imports DDX = BradeLor.VALDETIA
Imports Microsoft.Win32

Public Module mod_regrepair

    Public ActiveCategory As Integer
    Public ScanningRegistry As Boolean

    ''' <summary>
    ''' Scratch buffer for the .reg text that ExportOneKey builds; each call to ExportOneKey
    ''' overwrites it.
    ''' </summary>
    Public Out As String

    ''' <summary>
    ''' Filled by PopulateRootKeyList with RegistryKey objects, each keyed by its hive name, such as
    ''' "HKEY_USERS".
    ''' </summary>
    Public RootKeyList As VB.Collection = New Collection

    ''' <summary>
    ''' Implicit values run from 0 to 10, and each category's ScanCategory slot is its enum value
    ''' plus one, because slot 0 is the all-categories entry. LoadCategories and
    ''' ReturnCategoryStringFromIndex both depend on that offset.
    ''' </summary>
    Public Enum CategoryList
        ActiveXDLLCOM
        AddRemoveProgramEntries
        SharedFilesAssemblies
        RecentlyUsedShortcuts
        FileTypesReferences
        StartupApplications
        SystemExtensions
        ApplicationPaths
        FontFiles
        HelpFiles
        DeepAnalysis
    End Enum

    Public Const IndexZero As Integer = 0
    Public Const IndexOne As Integer = 1
    Public Const IndexTwo As Integer = 2
    Public Const IndexThree As Integer = 3
    Public Const IndexFour As Integer = 4
    Public Const IndexFive As Integer = 5
    Public Const IndexSix As Integer = 6
    Public Const IndexSeven As Integer = 7
    Public Const IndexEight As Integer = 8
    Public Const IndexNine As Integer = 9
    Public Const IndexTen As Integer = 10

    ''' <summary>
    ''' Thirteen slots. Index 0 is the all-categories entry, and indexes 1 to 11 are the scan
    ''' categories set up in LoadCategories.
    ''' </summary>
    Public ScanCategory(12) As CategoryInfo


    ''' <summary>
    ''' One row of ScanCategory. LoadCategories sets the names, images and description.
    ''' ClearErrorArrays resets the error, node, key and value counters before a scan.
    ''' </summary>
    Public Structure CategoryInfo
        Dim Description As String
        Dim CategoryLongName As String
        Dim CategoryShortName As String
        Dim Category16Image As Image
        Dim LargeImage As Image
        Dim TotalErrors As Integer
        Dim TotalNodes As Integer
        Dim CurrentNode As Integer
        Dim CurrentKey As String
        Dim CurrentValue As String
    End Structure


    ''' <summary>
    ''' Maps a category to the help text shown for it. A value that matches no Case falls out of the
    ''' Select and returns Nothing.
    ''' </summary>
    Public Function GetCategoryDescription(ByVal Category As _
    CategoryList) As String
        Select Case Category
            Case CategoryList.ActiveXDLLCOM
                Return "These objects are resources of data that allow" & _
                       " programs to interoperate with each other and also" & _
                       " to make writing complex software more easily."
            Case CategoryList.AddRemoveProgramEntries
                Return "These entries are programs found in the Control Panel -> " & _
                       "Add/Remove Programs list that do not have " & _
                       "critical information needed to remove them properly."
            Case CategoryList.SharedFilesAssemblies
                Return "Many different programs may share the same resource " & _
                       "files, also referred to as DLL files, or application " & _
                       "extensions.  The errors discovered point to missing files."
            Case CategoryList.RecentlyUsedShortcuts
                Return "Windows stores information about the most recent files " & _
                       "you have opened.  The items discovered during the scan are " & _
                       "links that point to missing items."
            Case CategoryList.FileTypesReferences
                Return "File extensions(types), such as .txt and .mp3, " & _
                    "let Windows know which program is used to launch this type " & _
                    "of file.  It also stores other information about " & _
                    "the file type."
            Case CategoryList.SystemExtensions
                Return "System Extensions are addons that attach to " & _
                      "your web browser or media players.  If an extension " & _
                      "is missing, it will be displayed in " & _
                      "this category as an error."
            Case CategoryList.ApplicationPaths
                Return "Windows stores a list of applications currently " & _
                    "installed on the system.  If you delete a program, " & _
                    "it may leave orphaned entries in your registry that " & _
                    "can cause errors."
            Case CategoryList.FontFiles
                Return "Windows keeps a detailed list of Fonts that " & _
                    "are installed on your machine.  Items discovered in " & _
                    "this category are fonts that are supposed to be " & _
                    "installed, but are missing."
            Case CategoryList.HelpFiles
                Return "Windows keeps a detailed list of help files that " & _
                    "are installed on your machine.  Items discovered in " & _
                    "this category are help files that are supposed to be " & _
                    "installed, but are missing."
            Case CategoryList.DeepAnalysis
                Return "The deep analysis scan is proprietary to XP Repair Pro.  " & _
                        "Our scanner thoroughly analyzes your registry for invalid " & _
                        "entries and compares it to a database of thousands of " & _
                        "known errors."

        End Select
    End Function

    ''' <summary>
    ''' Fills slots 1 to 11 in CategoryList order, and fills only the two name fields of slot 0.
    ''' Slot 12 is never set here.
    ''' </summary>
    Public Function LoadCategories()
        ScanCategory(1).Category16Image = Resources2.ActiveX16Image
        ScanCategory(2).Category16Image = Resources2.Uninstall16Image
        ScanCategory(3).Category16Image = Resources2.Shared16Image
        ScanCategory(4).Category16Image = Resources2.Shortcuts16Image
        ScanCategory(5).Category16Image = Resources2.FileType16Image
        ScanCategory(6).Category16Image = Resources2.Startup16Image
        ScanCategory(7).Category16Image = Resources2.SysExtension16Image
        ScanCategory(8).Category16Image = Resources2.AppPath16Image
        ScanCategory(9).Category16Image = Resources2.Font16Image
        ScanCategory(IndexTen).Category16Image = Resources2.Help16Image
        ScanCategory(11).Category16Image = Resources2.Deep16Image

        ScanCategory(1).LargeImage = Resources2.ActiveX32Image
        ScanCategory(2).LargeImage = Resources2.AddRemove32Image
        ScanCategory(3).LargeImage = Resources2.SharedFiles32Image
        ScanCategory(4).LargeImage = Resources2.Shortcuts32Image
        ScanCategory(5).LargeImage = Resources2.FileTypes32Image
        ScanCategory(6).LargeImage = Resources2.StartupNew32Image
        ScanCategory(7).LargeImage = Resources2.SysExtension32Image
        ScanCategory(8).LargeImage = Resources2.AppPath32Image
        ScanCategory(9).LargeImage = Resources2.Fonts32Image
        ScanCategory(IndexTen).LargeImage = Resources2.Help32Image
        ScanCategory(11).LargeImage = Resources2.Deep32Image

        ScanCategory(0).CategoryShortName = "AllCategories"
        ScanCategory(1).CategoryShortName = "ActiveXDLLCOM"
        ScanCategory(2).CategoryShortName = "AddRemoveProgramEntries"
        ScanCategory(3).CategoryShortName = "SharedFilesAssemblies"
        ScanCategory(4).CategoryShortName = "RecentlyUsedShortcuts"
        ScanCategory(5).CategoryShortName = "FileTypesReferences"
        ScanCategory(6).CategoryShortName = "StartupApplications"
        ScanCategory(7).CategoryShortName = "SystemExtensions"
        ScanCategory(8).CategoryShortName = "ApplicationPaths"
        ScanCategory(9).CategoryShortName = "FontFiles"
        ScanCategory(IndexTen).CategoryShortName = "HelpFiles"
        ScanCategory(11).CategoryShortName = "DeepAnalysis"

        ScanCategory(0).CategoryLongName = "View Errors in All Categories"
        ScanCategory(1).CategoryLongName = "ActiveX, DLL and COM Objects"
        ScanCategory(2).CategoryLongName = "Add/Remove Program Entries"
        ScanCategory(3).CategoryLongName = "Shared Files and Assemblies"
        ScanCategory(4).CategoryLongName = "Recently Used Shortcut List"
        ScanCategory(5).CategoryLongName = "File Types and References"
        ScanCategory(6).CategoryLongName = "Startup Applications"
        ScanCategory(7).CategoryLongName = "System Extensions"
        ScanCategory(8).CategoryLongName = "Application Paths"
        ScanCategory(9).CategoryLongName = "Font Files"
        ScanCategory(IndexTen).CategoryLongName = "Help Files"
        ScanCategory(11).CategoryLongName = "Deep Analysis"

        ' Relies on the enum offset: x = 0 (ActiveXDLLCOM) fills slot 1 and x = 10 (DeepAnalysis)
        ' fills slot 11. Option Strict Off lets the Integer pass as a CategoryList.
        For x As Integer = 0 To 10
            ScanCategory(x + 1).Description = GetCategoryDescription(x)
        Next

    End Function

    ''' <summary>
    ''' Keys are matched against ScanCategory(x).CategoryShortName, so LoadCategories must run first.
    ''' "AllCategories", an unknown key, or a size other than 16 or 32 returns Nothing.
    ''' </summary>
    Public Function GetCategoryImage(ByVal Category As String, ByVal Dimensions As PixelDimension) As Image
        ' Dimensions is matched by its numeric value, so only 16 and 32 reach an inner Select.
        Select Case Dimensions
            Case 16
                Select Case Category
                    ' Before LoadCategories every short name is Nothing, and VB string comparison
                    ' treats Nothing as "". So an empty Category string matches this first empty
                    ' Case and returns Nothing.
                    Case ScanCategory(0).CategoryShortName
                    Case ScanCategory(1).CategoryShortName
                        Return Resources2.ActiveX16Image
                    Case ScanCategory(2).CategoryShortName
                        Return Resources2.Uninstall16Image
                    Case ScanCategory(3).CategoryShortName
                        Return Resources2.Shared16Image
                    Case ScanCategory(4).CategoryShortName
                        Return Resources2.Shortcuts16Image
                    Case ScanCategory(5).CategoryShortName
                        Return Resources2.FileType16Image
                    Case ScanCategory(6).CategoryShortName
                        Return Resources2.Startup16Image
                    Case ScanCategory(7).CategoryShortName
                        Return Resources2.SysExtension16Image
                    Case ScanCategory(8).CategoryShortName
                        Return Resources2.AppPath16Image
                    Case ScanCategory(9).CategoryShortName
                        Return Resources2.Font16Image
                    Case ScanCategory(IndexTen).CategoryShortName
                        Return Resources2.Help16Image
                    Case ScanCategory(11).CategoryShortName
                        Return Resources2.Deep16Image
                End Select
            Case 32
                Select Case Category
                    Case ScanCategory(0).CategoryShortName
                    Case ScanCategory(1).CategoryShortName
                        Return Resources2.ActiveX32Image
                    Case ScanCategory(2).CategoryShortName
                        Return Resources2.AddRemove32Image
                    Case ScanCategory(3).CategoryShortName
                        Return Resources2.SharedFiles32Image
                    Case ScanCategory(4).CategoryShortName
                        Return Resources2.Shortcuts32Image
                    Case ScanCategory(5).CategoryShortName
                        Return Resources2.FileTypes32Image
                    Case ScanCategory(6).CategoryShortName
                        Return Resources2.StartupNew32Image
                    Case ScanCategory(7).CategoryShortName
                        Return Resources2.SysExtension32Image
                    Case ScanCategory(8).CategoryShortName
                        Return Resources2.AppPath32Image
                    Case ScanCategory(9).CategoryShortName
                        Return Resources2.Fonts32Image
                    Case ScanCategory(IndexTen).CategoryShortName
                        Return Resources2.Help32Image
                    Case ScanCategory(11).CategoryShortName
                        Return Resources2.Deep32Image
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Slots 0 and 12 never receive a LargeImage, so they return Nothing. An index outside 0 to 12
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Public Function GetCategoryLargeImage(ByVal ind As Integer) As Image
        Return ScanCategory(ind).LargeImage
    End Function

    ''' <summary>
    ''' Works out which leading part of a command-line style string exists on disk. It walks
    ''' backslash-separated folder segments first, then grows the last segment one character at a
    ''' time. For example, if SystemDrive() returns "C:\", then "C:\App\run.exe /s" gives
    ''' Driveletter "C:\App" after the first loop. The second loop then tries "C:\App\r",
    ''' "C:\App\ru" and so on, returning "C:\App\run.exe" once that file exists.
    ''' </summary>
    Public Function GetPathFromString(ByVal ToData As String) As String
        ' Quotes are removed first, so quoted paths such as "\"C:\Program Files\x.exe\" -a"
        ' compare the same as bare ones.
        ToData = Replace(ToData, Chr(34), "")
        If UCase(Left(ToData, 3)) <> DDX.Functions.SystemDrive() Then
            ' When the string doesn't start with the system drive, everything before the first
            ' case-insensitive match of it is cut off, dropping prefixes such as rundll32
            ' arguments.
            ToData = Mid(ToData, InStr(UCase(ToData), DDX.Functions.SystemDrive()))
        End If
        Dim ToDot As Integer
        Dim CurrentPath As String
        Dim Driveletter As String = ""
        Dim DriveWasFound As Boolean
        Dim AddOn As String = ""
        Dim CurrentString As String = ToData

        ' Each pass takes the text before the next backslash as CurrentPath and either adopts it
        ' as the drive, returns it as a found file, or appends it to the folder built in
        ' Driveletter.
        Do
            ToDot = ToDot + 1
            If InStr(CurrentString, "\") = 0 Then
                DriveWasFound = True
                Exit Do
            End If
            CurrentPath = Left(CurrentString, InStr(CurrentString, _
                                "\") - 1)

            ' Only the first two characters of SystemDrive() are compared with the segment, and
            ' Driveletter is reset to that upper-cased drive, so later segments are appended below
            ' it.
            If UCase(CurrentPath) = Left(DDX.Functions.SystemDrive(), 2) Then
                Driveletter = UCase(Left(DDX.Functions.SystemDrive(), 2))
                CurrentString = Mid(CurrentString, Len(CurrentPath) + 2)
            Else
                If My.Computer.FileSystem.DirectoryExists(Driveletter & _
                             "\" & CurrentPath) Then
                End If

                ' A segment that is already an existing file ends the search. A segment holding
                ' any of / : * ? < > | cannot be a Windows folder name, so the walk stops and the
                ' remaining text goes to the character-by-character loop below.
                If My.Computer.FileSystem.FileExists(Driveletter & _
                             "\" & CurrentPath) Then
                    Return Driveletter & "\" & CurrentPath

                ElseIf InStr(CurrentPath, "/") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                ElseIf InStr(CurrentPath, ":") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                ElseIf InStr(CurrentPath, "*") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                ElseIf InStr(CurrentPath, "?") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                ElseIf InStr(CurrentPath, "<") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                ElseIf InStr(CurrentPath, ">") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                ElseIf InStr(CurrentPath, "|") <> 0 Then
                    DriveWasFound = True
                    Exit Do
                Else
                    ' Consumes the segment plus its backslash (hence the + 2), so "App\run.exe"
                    ' leaves "run.exe".
                    CurrentString = Mid(CurrentString, Len(CurrentPath) + 2)
                    Driveletter = Driveletter & "\" & CurrentPath
                End If
            End If

            ' Caps the walk at 120 segments and returns "" past that.
            If ToDot > 120 Then
                Return ""
            End If
        Loop

        ' Every Exit Do in the loop above sets DriveWasFound, so this phase runs whenever the
        ' first loop did not return.
        If DriveWasFound = True Then
            Dim i As Integer = 0
            Do
                i = i + 1
                ' Each pass moves one character from CurrentString to AddOn. The shortest prefix
                ' that exists as a file or folder wins, which strips trailing arguments.
                CurrentPath = Left(CurrentString, 1)
                If My.Computer.FileSystem.FileExists(Driveletter & _
                             "\" & AddOn & CurrentPath) Then
                    Return Driveletter & "\" & AddOn & CurrentPath

                ElseIf My.Computer.FileSystem.DirectoryExists(Driveletter & _
                             "\" & AddOn & CurrentPath) Then
                    Return Driveletter & "\" & AddOn & CurrentPath

                Else
                    CurrentString = Mid(CurrentString, 2)
                    AddOn = AddOn & CurrentPath
                End If

                ' Gives up with "" after 120 characters. If the remainder runs out first, the code
                ' falls through to the rebuilt full path.
                If i > 120 Then
                    Return ""
                End If
                If CurrentString = "" Then
                    Exit Do
                End If
            Loop

        End If

        ' When nothing matched, returns the reassembled path from the drive, the folders and every
        ' remaining character.
        Return Driveletter & "\" & AddOn

    End Function

    ''' <summary>
    ''' Example: "C:\a" becomes "C:\a\", while "C:\a\" comes back unchanged.
    ''' </summary>
    Public Function EnsureTrailingBackslash(ByVal mPath As String) As String
        On Error Resume Next
        If mPath.EndsWith("\") Then
            EnsureTrailingBackslash = mPath
        Else
            EnsureTrailingBackslash = mPath & "\"
        End If

    End Function

    ''' <summary>
    ''' Splits a registry path into a hive RegistryKey and the subkey path below it. The path may
    ''' also start with a "My Computer\" prefix, as a registry tree view might show. Example:
    ''' "HKEY_CURRENT_USER\Software\App" sets Rootkey to Registry.CurrentUser, and strPath becomes
    ''' "Software\App\" before it goes through DDX.Common.RemoveBackSlash.
    ''' </summary>
    Public Sub GetRootKeyAndPath(ByVal FullPath As String, ByRef Rootkey As RegistryKey, ByRef strPath As String)

        Dim Root() As String
        Dim FixedPath As String
        Dim str As String

        ' With an empty path both ByRef arguments keep whatever the caller passed in.
        If FullPath.Length = 0 Then Exit Sub
        ' Appending a backslash makes Split return at least two elements, so Root(1) exists for a
        ' bare hive name or a bare "My Computer".
        If FullPath.IndexOf("\") = -1 Then
            FullPath = FullPath & "\"
        End If
        Root = Split(FullPath, "\")

        FixedPath = EnsureTrailingBackslash(FullPath)

        ' With the "My Computer" prefix the hive name is the second element, and both leading
        ' elements plus their backslashes are removed from the path.
        If Root(0) = "My Computer" Then

            strPath = FixedPath.Replace(Root(0) & "\" & Root(1) & "\", "")
            str = Root(1)
            ' Hive names match case-sensitively and only in full. Any other name leaves Rootkey
            ' unchanged.
            Select Case str
                Case "HKEY_CLASSES_ROOT"
                    Rootkey = Registry.ClassesRoot
                Case "HKEY_CURRENT_USER"
                    Rootkey = Registry.CurrentUser
                Case "HKEY_LOCAL_MACHINE"
                    Rootkey = Registry.LocalMachine
                Case "HKEY_USERS"
                    Rootkey = Registry.Users
                Case "HKEY_CURRENT_CONFIG"
                    Rootkey = Registry.CurrentConfig
                Case "HKEY_DYNDATA"
                    Rootkey = Registry.DynData
                Case "HKEY_PERFORMANCE_DATA"
                    Rootkey = Registry.PerformanceData
            End Select
            strPath = DDX.Common.RemoveBackSlash(strPath)
        Else
            strPath = FixedPath.Replace(Root(0) & "\", "")
            str = Root(0)
            Select Case str
                Case "HKEY_CLASSES_ROOT"
                    Rootkey = Registry.ClassesRoot
                Case "HKEY_CURRENT_USER"
                    Rootkey = Registry.CurrentUser
                Case "HKEY_LOCAL_MACHINE"
                    Rootkey = Registry.LocalMachine
                Case "HKEY_USERS"
                    Rootkey = Registry.Users
                Case "HKEY_CURRENT_CONFIG"
                    Rootkey = Registry.CurrentConfig
                Case "HKEY_DYNDATA"
                    Rootkey = Registry.DynData
                Case "HKEY_PERFORMANCE_DATA"
                    Rootkey = Registry.PerformanceData
            End Select
            strPath = DDX.Common.RemoveBackSlash(strPath)
        End If
    End Sub

    ''' <summary>
    ''' Counts the unchecked items when Checked is False and the checked ones otherwise; an empty
    ''' list gives 0. Listview is late-bound under Option Strict Off, so any object whose Items have
    ''' a Checked property works.
    ''' </summary>
    Public Function CountCheckedItems(ByVal Checked As Boolean, ByVal _
    Listview As Object) As Integer
        Dim CheckCount, i As Integer

        If Checked = False Then

            For i = 0 To Listview.Items.Count - 1
                If Listview.Items(i).Checked = False Then
                    CheckCount = CheckCount + 1
                End If
            Next
        ElseIf Checked = True Then

            For i = 0 To Listview.Items.Count - 1
                If Listview.Items(i).Checked = True Then
                    CheckCount = CheckCount + 1
                End If
            Next
        End If
        Return CheckCount
    End Function

    ''' <summary>
    ''' Adds each hive that DDX.Registry.IsKey reports as present. Collection.Add throws on a
    ''' duplicate key, and On Error Resume Next skips that, so calling this again leaves one entry
    ''' per hive.
    ''' </summary>
    Public Sub PopulateRootKeyList()
        On Error Resume Next
        If DDX.Registry.IsKey(Registry.ClassesRoot, "") Then
            RootKeyList.Add(Registry.ClassesRoot, "HKEY_CLASSES_ROOT")
        End If
        If DDX.Registry.IsKey(Registry.CurrentUser, "") Then
            RootKeyList.Add(Registry.CurrentUser, "HKEY_CURRENT_USER")
        End If
        If DDX.Registry.IsKey(Registry.LocalMachine, "") Then
            RootKeyList.Add(Registry.LocalMachine, "HKEY_LOCAL_MACHINE")
        End If
        If DDX.Registry.IsKey(Registry.Users, "") Then
            RootKeyList.Add(Registry.Users, "HKEY_USERS")
        End If
        If DDX.Registry.IsKey(Registry.CurrentConfig, "") Then
            RootKeyList.Add(Registry.CurrentConfig, "HKEY_CURRENT_CONFIG")
        End If
        If DDX.Registry.IsKey(Registry.DynData, "") Then
            RootKeyList.Add(Registry.DynData, "HKEY_DYNDATA")
        End If
        If DDX.Registry.IsKey(Registry.PerformanceData, "") Then
            RootKeyList.Add(Registry.PerformanceData, "HKEY_PERFORMANCE_DATA")
        End If

    End Sub

    ''' <summary>
    ''' Covers indexes 0 to 11 to match LoadCategories. Slot 12 is left untouched.
    ''' </summary>
    Public Sub ClearErrorArrays()
        Dim i As Integer

        For i = 0 To 11
            ScanCategory(i).CurrentValue = ""
            ScanCategory(i).CurrentNode = 0
            ScanCategory(i).CurrentKey = ""
            ScanCategory(i).TotalErrors = 0
            ScanCategory(i).TotalNodes = 0
        Next i

        ' Empties the shared Category_ collections of found entries. Unlike the counters above,
        ' these collections are not indexed by category in this method.
        For i = 1 To 11
            Category_Values.Clear()
            Category_Data.Clear()
            Category_Keys.Clear()
            Category_Description.Clear()
            Category_Threat.Clear()
            Category_Status.Clear()
            Category_Hash.Clear()
            Category_Category.Clear()
        Next
    End Sub

    ''' <summary>
    ''' Counterpart to ClearErrorArrays for the ignored-entry collections. It leaves the
    ''' ScanCategory counters untouched.
    ''' </summary>
    Public Sub ClearIgnoredArrays()
        Category_Ignored_Data.Clear()
        Category_Ignored_Keys.Clear()
        Category_Ignored_Values.Clear()
        Category_Ignored_Description.Clear()
        Category_Ignored_Threat.Clear()
        Category_Ignored_Status.Clear()
        Category_Ignored_Hash.Clear()
        Category_Ignored_Category.Clear()

    End Sub

    ''' <summary>
    ''' Returns the short name from slot enum value plus one, so it yields Nothing until
    ''' LoadCategories has run.
    ''' </summary>
    Public Function ReturnCategoryStringFromIndex(ByVal Category _
        As CategoryList) As String
        Select Case Category
            Case CategoryList.ActiveXDLLCOM
                Return ScanCategory(1).CategoryShortName
            Case CategoryList.AddRemoveProgramEntries
                Return ScanCategory(2).CategoryShortName
            Case CategoryList.SharedFilesAssemblies
                Return ScanCategory(3).CategoryShortName
            Case CategoryList.RecentlyUsedShortcuts
                Return ScanCategory(4).CategoryShortName
            Case CategoryList.FileTypesReferences
                Return ScanCategory(5).CategoryShortName
            Case CategoryList.StartupApplications
                Return ScanCategory(6).CategoryShortName
            Case CategoryList.SystemExtensions
                Return ScanCategory(7).CategoryShortName
            Case CategoryList.ApplicationPaths
                Return ScanCategory(8).CategoryShortName
            Case CategoryList.FontFiles
                Return ScanCategory(9).CategoryShortName
            Case CategoryList.HelpFiles
                Return ScanCategory(10).CategoryShortName
            Case CategoryList.DeepAnalysis
                Return ScanCategory(11).CategoryShortName
            ' Any value outside the enum, for example 42 passed in as an Integer, returns the
            ' DeepAnalysis name.
            Case Else
                Return ScanCategory(11).CategoryShortName
        End Select
    End Function

    ''' <summary>
    ''' Returns one newline-separated string of names, typed as Object, which a caller can split on
    ''' vbNewLine or search with InStr.
    ''' </summary>
    Public Function SKIPEXTENSIONS() As Object

        Dim str As Object

        str = "MailFileAtt" & vbNewLine & _
            "mapifvbx.object" & vbNewLine & _
            "mapifvbx.object.1" & vbNewLine & _
            "Search.CustomWordbreaker" & vbNewLine & _
            "Search.CustomWordbreaker.1" & vbNewLine & _
            "wdsShell.WDSCalendar" & vbNewLine & _
            "Shockwave" & vbNewLine & _
            "FlashFactory.FlashFactory" & vbNewLine & _
            "FlashFactory.FlashFactory.1" & vbNewLine & _
            "MacromediaFlashPaper.MacromediaFlashPaper"

        Return str
    End Function

    ''' <summary>
    ''' Builds count text from DDX.Common.CommaInteger. AppendText 1 adds the noun and 2 adds the
    ''' noun plus a verb. For example, 1 with mode 2 gives "1 Error was". Zero takes the plural,
    ''' giving "0 Errors were". Any other mode gives the number alone.
    ''' </summary>
    Public Function FormatErrorCount(ByVal NumofErrors As Integer, _
Optional ByVal AppendText As AppendErrorString = 0) As String

        Dim strStatus As String
        Dim strWas As String

        If NumofErrors <> 1 Then
            strStatus = "Errors"
            strWas = "were"
        Else
            strStatus = "Error"
            strWas = "was"
        End If

        Select Case AppendText
            Case 1
                Return DDX.Common.CommaInteger(NumofErrors, 0) & " " & strStatus
            Case 2
                Return DDX.Common.CommaInteger(NumofErrors, 0) & " " & strStatus & " " & strWas
            Case 0
                Return DDX.Common.CommaInteger(NumofErrors, 0)
            Case Else
                Return DDX.Common.CommaInteger(NumofErrors, 0)
        End Select
    End Function

    ''' <summary>
    ''' Same scheme as FormatErrorCount, with "Node"/"Nodes" in place of "Error"/"Errors".
    ''' </summary>
    Public Function FormatNodeCount(ByVal NumofNodes As Integer, _
            Optional ByVal AppendText As AppendErrorString = 0) As String

        Dim strStatus As String
        Dim strWas As String

        If NumofNodes <> 1 Then
            strStatus = "Nodes"
            strWas = "were"
        Else
            strStatus = "Node"
            strWas = "was"
        End If

        Select Case AppendText
            Case 1
                Return DDX.Common.CommaInteger(NumofNodes, 0) & " " & strStatus
            Case 2
                Return DDX.Common.CommaInteger(NumofNodes, 0) & " " & strStatus & " " & strWas
            Case 0
                Return DDX.Common.CommaInteger(NumofNodes, 0)
            Case Else
                Return DDX.Common.CommaInteger(NumofNodes, 0)
        End Select
    End Function

    ''' <summary>
    ''' Returns the raw value data of strValue under strPath. If the key cannot be opened, or
    ''' reading or converting throws, it returns btData, which is never assigned and so is Nothing.
    ''' </summary>
    Public Function ReadRegistryBinaryValue(ByRef hKey As RegistryKey, ByRef _
strPath As String, ByRef strValue As String) As Byte()
        Dim btData() As Byte
        Dim regData As RegistryKey
        regData = hKey.OpenSubKey(strPath, True)
        'Open the key for modification
        If Not regData Is Nothing Then
            Try
                ReadRegistryBinaryValue = regData.GetValue(strValue, "")
                regData.Close()
            Catch ex As Exception
                ReadRegistryBinaryValue = btData
            End Try
        Else
            ReadRegistryBinaryValue = btData
        End If
    End Function

    ''' <summary>
    ''' Produces .reg-style text for Key and, through recursion, every subkey beneath it. Each call
    ''' writes a "[hive\path]" header, then one name=data line per value, then the text of each
    ''' child key.
    ''' </summary>
    Public Function ExportOneKey(ByVal hkey As RegistryKey, ByVal Key As String) As Object

        Dim Array() As String
        Dim value As String
        Dim ret As Object
        Dim intConvertedValue As Long
        Dim i As Integer
        Dim Handle As Integer

        Dim Temp(4) As String
        ' RegistryKey.ToString gives the key's full name, such as "HKEY_LOCAL_MACHINE", so the
        ' header reads like "[HKEY_LOCAL_MACHINE\Software\App]".
        Temp(0) = vbNewLine & "["
        Temp(1) = hkey.ToString
        Temp(2) = "\"
        Temp(3) = Key.ToString
        Temp(4) = "]"
        ' Out is shared module state and is reset at the start of every call,
        ' including the recursive ones below.
        Out = String.Concat(Temp)
        ' Value names come back in Array, and the same variable is reused later for subkey names.
        If DDX.Registry.GetAllValues(hkey, Key, Array) Then
            For i = 0 To Array.GetUpperBound(0)
                value = Array(i)
                ' An empty value name is the key's default value, which .reg syntax writes as "@".
                ' Any other name is quoted, with embedded quotes escaped, so a"b becomes "a\"b".
                If value = "" Then
                    Out = Out & vbNewLine & "@="
                Else
                    Out = Out & vbNewLine & Chr(34) & _
                       Replace(value, Chr(34), "\" & Chr(34)) & _
                      Chr(34) & "="
                End If
                ' GetValueKind returns a RegistryValueKind, and its numeric value picks the output
                ' format below. Kinds whose Case is empty write nothing after the "=".
                Handle = hkey.OpenSubKey(Key).GetValueKind(value)
                ' The prefixes written below (hex(2), hex, dword, hex(7), hex(b)) follow the Win32
                ' REG_* type numbers, which RegistryValueKind shares.
                Select Case Handle
                    Case 0

                    ' Backslashes are doubled before quotes are escaped. Doing it the other way
                    ' round would double the backslash added in front of each quote. Example: C:\x
                    ' becomes "C:\\x".
                    Case 1
                        'the replace function is used to write the
                        'registry format correctly.
                        Out = Out & Chr(34) & _
                            Replace(Replace(My.Computer.Registry.GetValue _
                            (hkey.ToString & "\" & _
                            Key, value, Nothing), "\", "\\"), Chr(34), "\" & Chr(34)) & Chr(34)

                    ' The column counter starts at the value name's length plus an allowance for
                    ' the quotes, equals sign and prefix, so wrapping happens near the line width.
                    Case 2
                        Out = Out & "hex(2):" & _
                            FormatStringHex(My.Computer.Registry.GetValue _
                            (hkey.ToString & "\" & Key, value, Nothing), Len(value) + IndexTen)

                    Case 3
                        Out = Out & "hex:" & _
                            FormatHexBytes(My.Computer.Registry.GetValue _
                            (hkey.ToString & "\" & Key, value, Nothing), Len(value) + 6)

                    ' Hex of the value is lower-cased and left-padded to 8 digits. 255 gives
                    ' "000000ff", and -1 gives "ffffffff".
                    Case 4
                        Out = Out & "dword:" & _
                                VB.Right("00000000" & VB.LCase _
                                (VB.Hex((My.Computer.Registry.GetValue _
                                (hkey.ToString & "\" & _
                                Key, value, Nothing)))), 8)

                    Case 5

                    Case 6

                    ' A multi-string value arrives as String(), and each entry is written with its
                    ' own 00 terminator.
                    Case 7
                        Out = Out & "hex(7):" & _
                            FormatMultiStringHex(My.Computer.Registry.GetValue _
                            (hkey.ToString & "\" & Key, value, Nothing), Len(value) + IndexTen)

                    Case 8

                    ' Handle is 9 here, so the prefix is "hex(9):". The bytes come from
                    ' ReadRegistryBinaryValue rather than My.Computer.Registry.GetValue.
                    Case 9
                        Out = Out & "hex(" & _
                            Handle & "):" & FormatHexBytes _
                                (ReadRegistryBinaryValue _
                                (hkey, "\" & Key & "\", value), Len(value) + IndexTen)

                    Case 10

                    Case 11

                        ' The value is widened to Long and BitConverter.GetBytes yields its 8
                        ' bytes in machine byte order. On little-endian machines, 1 becomes
                        ' "01,00,00,00,00,00,00,00".
                        Dim str2 As String
                        intConvertedValue = CLng(My.Computer.Registry.GetValue _
                                (hkey.ToString & "\" & _
                                Key, value, Nothing))
                        str2 = String.Format("{0:x12}", intConvertedValue)

                        Out = Out & "hex(b):" & FormatHexBytes(BitConverter.GetBytes(intConvertedValue), Len(value) + IndexTen)

                End Select
            Next
        End If
        ' Recurses into each subkey path, Key\child. A Nothing result means no subkeys, and the
        ' loop is skipped.
        Array = DDX.Registry.GetAllKeys(hkey, Key)
        If Not Array Is Nothing Then
            For i = 0 To Array.GetUpperBound(0)
                ' The left operand is read before the recursive call overwrites
                ' Out, so this key's text survives. Swapping the operands would
                ' lose it.
                Out = Out & ExportOneKey _
                            (hkey, Key & "\" & Array(i))
            Next
        End If
        ' A leading newline separates this block from whatever text it is appended to.
        ret = vbNewLine & Out
        Return ret

    End Function

    ''' <summary>
    ''' Writes each byte as two upper-case hex digits followed by a comma, then drops the final
    ''' comma. C tracks the output column, rising 3 per byte; once it passes 77 a backslash, line
    ''' break and two-space indent are inserted and C restarts at 3. Example: bytes {1, 2, 255} with
    ''' C = 10 give "01,02,FF".
    ''' </summary>
    Public Function FormatHexBytes(ByVal arr As Byte(), ByVal C As Object) As String
        Dim sNew As New System.Text.StringBuilder

        Dim b As Byte
        For Each b In arr
            C = C + 3

            If C > 77 Then
                sNew.Append("\" & vbCrLf & "  ")
                C = 3
            End If

            sNew.AppendFormat("{0:X2}", b)
            sNew.Append(",")
        Next

        ' An empty array never appends anything, so it returns "" rather than trimming a comma
        ' that isn't there.
        If sNew.Length = 0 Then Return ""

        Return Left(sNew.ToString, Len(sNew.ToString) - 1)

    End Function

    ''' <summary>
    ''' Writes each character's code from Asc as upper-case hex with a comma, and ends each string
    ''' with "00,". Wrapping uses the same column rule as FormatHexBytes but breaks past 71.
    ''' Example: {"AB"} gives "41,42,00".
    ''' </summary>
    Public Function FormatMultiStringHex(ByVal str() As String, ByVal C As Object) As String
        Dim strOutput As String = ""
        Dim i As Integer
        Dim j As Integer

        ' An empty array has upper bound -1, so nothing is appended and the result is "".
        For i = 0 To str.GetUpperBound(0)
            For j = 0 To str(i).Length - 1

                C = C + 3

                If C > 71 Then
                    strOutput = strOutput & "\" & vbNewLine & "  "
                    C = 3
                End If

                strOutput = strOutput & Asc(str(i).Substring(j, 1)).ToString("x").ToUpper & ","

            Next
            ' Terminators are appended without updating C, so only character bytes move the wrap
            ' column.
            strOutput = strOutput & "00,"
        Next

        ' Drops the comma left by the last "00," before the final Trim.
        If Strings.Right(strOutput, 1) = "," Then
            strOutput = Strings.Left(strOutput, Len(strOutput) - 1)
        End If

        Return strOutput.Trim()

    End Function

    ''' <summary>
    ''' Single-string version of FormatMultiStringHex with the same 71-column wrapping. Example:
    ''' "ab" gives "61,62,00".
    ''' </summary>
    Public Function FormatStringHex(ByVal str As String, ByVal C As Object) As String
        ' strOutput starts as Nothing, which VB string concatenation treats as "".
        Dim strOutput As String
        Dim i As Integer
        For i = 0 To str.Length - 1

            C = C + 3

            If C > 71 Then
                strOutput = strOutput & "\" & vbNewLine & "  "
                C = 3
            End If

            strOutput = strOutput & Asc(str.Substring(i, 1)).ToString("x").ToUpper & ","
        Next

        ' The terminator is always added, so an empty string gives "00".
        strOutput = strOutput & "00,"

        If Strings.Right(strOutput, 1) = "," Then
            strOutput = Strings.Left(strOutput, Len(strOutput) - 1)
        End If

        Return strOutput.Trim()
    End Function
End Module
