Imports Microsoft.Win32

Friend Module EntryStoreHolder
    ''' <summary>The one store the window works on.</summary>
    Friend ReadOnly EntryStore As New StartupEntries
End Module

''' <summary>
''' The startup entries the window lists: parallel lists, one item per entry at the same index
''' (the list's row). The scan, the saved disabled list, the list and the enable, disable and remove
''' handlers all read and write these, with the type codes of Messages (_TYPE_*): a Run value lives at
''' its type's root (RUN_*) followed by its section and value name, a shortcut at its section (the
''' startup folder), the path separator, its value name and the shortcut suffix.
''' </summary>
Friend NotInheritable Class StartupEntries

    Public Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    ' The Run key 32-bit programs use on 64-bit Windows.
    Public Const RunWow6432Key As String = "Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run"
    Public Const RUN_USER As String = "HKEY_CURRENT_USER\"
    Public Const RUN_MACHINE As String = "HKEY_LOCAL_MACHINE\"
    ' The 32-bit programs' key is in the machine hive too; its section names it.
    Public Const RUN_MACHINE_WOW As String = RUN_MACHINE

    Public ReadOnly UserStartupFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Microsoft\Windows\Start Menu\Programs\Startup"
    Public ReadOnly CommonStartupFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Microsoft\Windows\Start Menu\Programs\StartUp"
    Public ReadOnly STARTUP_FOLDER_USER As String = UserStartupFolder
    Public ReadOnly STARTUP_FOLDER_COMMON As String = CommonStartupFolder

    ' Key (MD5 of the file), name shown, icon index, 1 enabled / 0 disabled, publisher, file,
    ' command, type, section, value or shortcut name, users (from the bad-app list).
    Public ReadOnly EntryList As New List(Of String)
    Public ReadOnly NameList As New List(Of String)
    Public ReadOnly ImageList As New List(Of String)
    Public ReadOnly CheckList As New List(Of String)
    Public ReadOnly PublisherList As New List(Of String)
    Public ReadOnly FilePathList As New List(Of String)
    Public ReadOnly CommandList As New List(Of String)
    Public ReadOnly TypeList As New List(Of String)
    Public ReadOnly SectionList As New List(Of String)
    Public ReadOnly ValueNameList As New List(Of String)
    Public ReadOnly appUsersList As New List(Of String)
    ' Kept by the scan, read by nothing yet: arguments, where it was found, details, comments and
    ' the program's file name.
    Public ReadOnly Argument As New List(Of String)
    Public ReadOnly Sources As New List(Of String)
    Public ReadOnly Details As New List(Of String)
    Public ReadOnly Comments As New List(Of String)
    Public ReadOnly FileNames As New List(Of String)

    Public Sub Reset()
        For Each list As List(Of String) In New List(Of String)() {EntryList, NameList, ImageList, CheckList, PublisherList, FilePathList, CommandList, TypeList, SectionList, ValueNameList, appUsersList, Argument, Sources, Details, Comments, FileNames}
            list.Clear()
        Next
    End Sub

    Public Function GetHiveName(ByVal Hive As RegistryKey) As String
        Return Hive.Name
    End Function

    ''' <summary>
    ''' Splits a command line into its program and the rest: the program is the quoted text at the
    ''' start, else the text up to the first ".exe", else the first word. FilePath is the program,
    ''' Folder and FileName its parts, Command the rest as written, Arguments the rest without
    ''' quotes, LongCommand the whole line; Description and Company come from the program's version
    ''' information ("" when it has none). True when the line names a program.
    ''' </summary>
    Public Function ProcessReg(ByVal CommandLine As String, ByRef Folder As String, ByRef FileName As String, ByRef Arguments As String, ByRef LongCommand As String, ByRef Command As String, ByRef Description As String, ByRef Company As String, ByRef FilePath As String) As Boolean
        LongCommand = Trim(CommandLine)
        Dim programEnd As Integer
        If LongCommand.StartsWith("""") Then
            programEnd = LongCommand.IndexOf(""""c, 1) + 1
            If programEnd = 0 Then programEnd = LongCommand.Length
        ElseIf LongCommand.ToLower.Contains(".exe") Then
            programEnd = LongCommand.ToLower.IndexOf(".exe") + 4
        Else
            programEnd = LongCommand.IndexOf(" "c)
            If programEnd < 0 Then programEnd = LongCommand.Length
        End If
        FilePath = LongCommand.Substring(0, programEnd).Trim(""""c)
        Command = LongCommand.Substring(programEnd).Trim
        Arguments = Command.Replace("""", "")
        Dim separator As Integer = FilePath.LastIndexOfAny(New Char() {"\"c, "/"c})
        Folder = If(separator < 0, "", FilePath.Substring(0, separator))
        FileName = FilePath.Substring(separator + 1)
        Description = ""
        Company = ""
        Try
            Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo(FilePath)
            Description = If(info.FileDescription, "")
            Company = If(info.CompanyName, "")
        Catch ex As Exception
        End Try
        Return FilePath <> ""
    End Function

    ''' <summary>
    ''' Writes the shortcut LinkPath (without its suffix) to TargetPath.
    ''' </summary>
    Public Sub AddStartupLink(ByVal LinkPath As String, ByVal TargetPath As String, ByVal IconLocation As String, ByVal Arguments As String)
        Dim shortcut As Object = CreateObject(Messages.AppShell).CreateShortcut(LinkPath & Messages._LINK_SUFFIX)
        shortcut.TargetPath = TargetPath
        shortcut.IconLocation = IconLocation
        shortcut.Arguments = Arguments
        shortcut.Save()
    End Sub

End Class
