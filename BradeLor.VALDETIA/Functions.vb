' Gathers shared helpers for the application's tools: starting its own executables or Windows
' programs, creating System Restore points through WMI, splitting paths, loading shell icons into
' an ImageList, formatting byte counts, hashing with MD5, converting Unix times and checking
' e-mail text. Almost every member is Shared, and the only state kept between calls is one locked
' Random. Execute picks a program by enum value and either starts it from the application folder
' or hands off to LaunchWindowsTool or LaunchRestoreTool, which rely on GetWinDir, is32BitOn64 and
' FileExists. ConvertSize and ConvertSizeShort pick a unit by range and divide through
' ConvertBytes. Failures are mostly swallowed and turned into an empty string, "0", False or
' Nothing.
Imports System.Runtime.InteropServices
Imports BradeLor.ZED.WinAPI.SHELL32, BradeLor, System.IO
Imports Microsoft.Win32
Imports System.Text, System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports System.Drawing, System.Windows.Forms
Public Class Functions

#Region "Executables"

    ''' <summary>
    ''' Reports a 32-bit process on 64-bit Windows by checking, case-insensitively, whether the path
    ''' returned for the x86 Program Files folder contains "(x86)". When is32Bit is not True the
    ''' function falls through and returns the default False.
    ''' </summary>
    Public Shared Function is32BitOn64() As Boolean
        If is32Bit = True Then
            If InStr(LCase(Get64ProgramFilesFolder), "(x86)") <> 0 Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Maps the enum value to a file name in the application folder, or starts a Windows tool
    ''' directly and leaves early; only the first group of cases reaches the Process start at the
    ''' end.
    ''' </summary>
    Public Shared Sub Execute(ByVal Which As Executable, ByVal Parameter As String)

        Dim ExeFile As String

        Select Case Which
            Case Executable.StartCenter
                ExeFile = "StartCenter.exe"
            Case Executable.DiskDefrag
                ExeFile = "DiskDefrag.exe"
            Case Executable.RegRepair
                ExeFile = "RegistryRepair.exe"
            Case Executable.StartupMgr
                ExeFile = "StartupMgr.exe"
            Case Executable.RegOptimize
                ExeFile = "RegistryDefrag.exe"
            Case Executable.OneClick
                ExeFile = "OneClick.exe"
            Case Executable.RegEditor
                ExeFile = "RegistryEditor.exe"
            Case Executable.CheckUpdates
                ExeFile = "CheckUpdates.exe"
            Case Executable.RecoveryWizard
                ExeFile = "SysRestore.exe"
            Case Executable.Settings
                ExeFile = "Configure.exe"
            Case Executable.RecoveryCenter
                ExeFile = "RecoveryCenter.exe"
            Case Executable.SystemRestore
                ' System Restore needs its own path lookup (Sysnative versus System32), so it
                ' cannot share LaunchWindowsTool.
                LaunchRestoreTool() : Exit Sub
            Case Executable.msinfo32 : LaunchWindowsTool("msinfo32.exe", Parameter) : Exit Sub
            ' These cases ignore Parameter and pass a fixed rundll32 or mmc argument instead.
            Case Executable.RunApp : LaunchWindowsTool("rundll32.exe", "shell32.dll,#61") : Exit Sub
            Case Executable.EnvVars : LaunchWindowsTool("rundll32.exe", "sysdm.cpl,EditEnvironmentVariables") : Exit Sub
            Case Executable.Task_Manager : LaunchWindowsTool("taskmgr.exe", Parameter) : Exit Sub
            Case Executable.Performance_Monitor : LaunchWindowsTool("perfmon.exe", Parameter) : Exit Sub
            Case Executable.Help : LaunchWindowsTool("HelpPane.exe", Parameter) : Exit Sub
            Case Executable.ComputerMngt : LaunchWindowsTool("mmc.exe", "compmgmt.msc") : Exit Sub
            Case Executable.ServiceMngt : LaunchWindowsTool("mmc.exe", "services.msc") : Exit Sub
            Case Executable.Explorer : LaunchWindowsTool("explorer.exe", Parameter) : Exit Sub
            Case Executable.Notepad : LaunchWindowsTool("notepad.exe", Parameter) : Exit Sub
            Case Executable.TweakUI : LaunchWindowsTool("tweakui.exe", Parameter) : Exit Sub
            Case Else
                ' A name with no program behind it starts nothing.
                Exit Sub
        End Select

        Try
            Dim sp As New System.Diagnostics.Process()
            ' The program's own folder joined to the file name the system's way (Mono loads a
            ' started program's assemblies from the folder its path names). Start failures are ignored.
            sp.StartInfo.FileName = IO.Path.Combine(My.Application.Info.DirectoryPath, ExeFile)
            sp.StartInfo.Arguments = Parameter
            sp.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            sp.Start()
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Starts one of Windows' own tools from the System32 folder. Start failures are ignored.
    ''' </summary>
    Public Shared Sub LaunchWindowsTool(ByVal FileName As String, ByVal Parameter As String)
        Try
            ' The path is built from the windir variable, e.g. "C:\Windows" gives
            ' "C:\Windows\System32\notepad.exe".
            Process.Start(GetWinDir() & "\System32\" & FileName, Parameter)
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' One Random shared by all callers, so quick successive calls do not repeat the same seed.
    ''' </summary>
    Private Shared sharedRnd As New Random

    ''' <summary>
    ''' Random is not thread-safe, so every draw happens under the lock. Next(1, 8) excludes its
    ''' upper bound and yields 1 through 7.
    ''' </summary>
    Public Shared Function GetRandom() As Integer
        SyncLock sharedRnd : Return sharedRnd.Next(1, 8) : End SyncLock
    End Function

    Public Shared Sub LaunchRestoreTool()
        Dim getPath As String, correctPath As String, x64Path As String
        ' A 32-bit process on 64-bit Windows is redirected away from the real System32, so the
        ' Sysnative alias is used to reach the 64-bit rstrui.exe.
        If is32BitOn64() = True Then
            x64Path = Environment.ExpandEnvironmentVariables("%windir%\Sysnative\rstrui.exe")
            correctPath = Environment.ExpandEnvironmentVariables("%windir%\Sysnative\restore\rstrui.exe")
        Else
            x64Path = Environment.ExpandEnvironmentVariables("%windir%\System32\rstrui.exe")
            correctPath = Environment.ExpandEnvironmentVariables("%windir%\System32\restore\rstrui.exe")
        End If

        Try
            ' The top-level rstrui.exe is preferred over the one in the restore subfolder.
            ' FileExists also accepts a directory of that name.
            If FileExists(x64Path) Then
                getPath = x64Path
            ElseIf FileExists(correctPath) Then
                getPath = correctPath
            End If
        Catch ex As Exception : Exit Sub : End Try

        ' When neither path exists, getPath stays Nothing, Start throws, and the exception is
        ' swallowed, so nothing is launched.
        Try
            Dim sp As New System.Diagnostics.Process()
            sp.StartInfo.FileName = getPath
            sp.StartInfo.Arguments = ""
            sp.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            sp.Start()
        Catch ex As Exception : End Try
    End Sub

#End Region

#Region "Creates"


    ''' <summary>
    ''' Creates a restore point through the WMI SystemRestore class and returns True when the call
    ''' reports 0. On a nonzero result or an error it offers to enable System Restore on the system
    ''' drive and then calls itself again. A No answer, or a failure to reach the WMI service,
    ''' returns the default False.
    ''' </summary>
    Public Shared Function CreateRestorePoint(ByVal Title As String, ByVal Notice As Boolean) As Boolean

        Dim objService, objItem, objResult

        Try
            objService = GetObject("winmgmts:\\.\root\default:Systemrestore")
        Catch ex As Exception : Exit Function : End Try


        Try
            If objService.CreateRestorePoint(Title, 12, 100) = 0 Then
                ' The success box appears only when Notice is True; the failure prompt below
                ' appears either way.
                If Notice = True Then MsgBox("Restore Point created successfully", MsgBoxStyle.Exclamation, "Restore Point Created")
                Return True
            End If
        Catch ex As Exception : End Try

        Dim msg As String = "It appears that the Recovery Wizard is disabled." & vbNewLine
        msg &= vbNewLine & "Would you like to enable it?"

        Select Case MsgBox(msg, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "System Restore Disabled")

            Case MsgBoxResult.Yes
                Try
                    objItem = GetObject("winmgmts:\\.\root\default:SystemRestore")
                    objResult = objItem.enable(SystemDrive)
                Catch ex As Exception : Exit Function : End Try
                ' The retry runs the whole function again, so every further failure asks the user
                ' again until they answer No.
                Return CreateRestorePoint(Title, Notice)

        End Select
    End Function

    ''' <summary>
    ''' Keeps the trailing backslash, e.g. "C:\a\b.txt" gives "C:\a\". With no backslash,
    ''' LastIndexOf returns -1, so Substring(0, 0) gives "". A Nothing path is caught and also gives
    ''' "".
    ''' </summary>
    Public Shared Function GetDirFromPath(ByVal path As String) As String
        Try
            Return path.Substring(0, path.LastIndexOf("\") + 1)
        Catch ex As Exception
            Return ""
        End Try
    End Function


#End Region

#Region "Retreives"


    ''' <summary>
    ''' Any failure in the special-folder lookup falls out of the Try and returns Nothing.
    ''' </summary>
    Public Shared Function GetUserProfile() As String
        Try : Return modSpecialFolders.GetSpecialFolderPath(enuCSIDLPhysical.Profile) : Catch ex As Exception : End Try
    End Function

    Public Shared Function Get64ProgramFilesFolder() As String
        Try : Return modSpecialFolders.GetSpecialFolderPath(enuCSIDLPhysical.ProgramFilesX86) : Catch ex As Exception : End Try
    End Function


    ''' <summary>
    ''' With no backslash the whole string is returned, since LastIndexOf gives -1 and the substring
    ''' starts at 0.
    ''' </summary>
    Public Shared Function GetFileNameFromPath(ByVal path As String) As String
        Try
            Return path.Substring(path.LastIndexOf("\") + 1)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Only the last dot is removed, e.g. "C:\a\b.tar.gz" gives "b.tar", and ".profile" gives "".
    ''' </summary>
    Public Shared Function GetFileNameWithoutExtFromPath(ByVal path As String) As String
        Try
            Dim filename As String = path.Substring(path.LastIndexOf("\") + 1)
            Dim ExtensionIndex As Integer = filename.LastIndexOf(".")
            If ExtensionIndex = -1 Then
                Return filename
            Else
                Return filename.Substring(0, ExtensionIndex)
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Shared Function GetExtensionFromPath(ByVal path As String) As String
        Try
            ' Only a dot after the last backslash counts, and the returned
            ' extension keeps the dot, e.g. "C:\a\b.txt" gives ".txt".
            Dim extensionINdex As Integer = path.LastIndexOf(".")
            If extensionINdex <> -1 AndAlso extensionINdex > path.LastIndexOf("\") Then
                Return path.Substring(extensionINdex)
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try

    End Function


#End Region

#Region "Assistants"



    ''' <summary>
    ''' The return value is never assigned, so it is always False. On Error Resume Next hides any
    ''' failure to open the target.
    ''' </summary>
    Public Shared Function Browse(ByVal myTargetURL As String, Optional ByVal DisplayURL As String = "") As Boolean
        On Error Resume Next
        Dim launchNavigate As New Process
        ' Mono hands a page or file to the desktop's opener only when that opener is started by name.
        If Environment.OSVersion.Platform = PlatformID.Unix Then launchNavigate = Process.Start("xdg-open", ControlChars.Quote & myTargetURL & ControlChars.Quote) : Exit Function
        ' Off Unix, the URL or file path is given straight to Process.Start and opened by the
        ' shell's association.
        launchNavigate = Process.Start(myTargetURL)
    End Function

    ''' <summary>
    ''' Maps the NT major and minor version to a name, e.g. 6.1 gives "Windows 7". Any other
    ''' platform or version falls through and returns Nothing.
    ''' </summary>
    Public Shared Function GetOSVersion() As String

        Dim osInfo As OperatingSystem = Environment.OSVersion
        Dim ver As Version = osInfo.Version
        Dim versionString As String = "UN"

        Select Case osInfo.Platform
            Case PlatformID.Win32NT
                Select Case ver.Major
                    Case 5
                        If ver.Minor = 0 Then Return "Windows 2000"
                        If ver.Minor = 1 Then Return "Windows XP"
                        If ver.Minor = 2 Then Return "Windows 2003"
                    Case 6
                        If ver.Minor = 0 Then Return "Windows Vista"
                        If ver.Minor = 1 Then Return "Windows 7"
                        If ver.Minor = 2 Then Return "Windows 8"
                End Select
        End Select

    End Function

    Public Shared Function AppPath() As String
        ' Appends a backslash so callers can concatenate a file name directly.
        Return My.Application.Info.DirectoryPath & "\"
    End Function

    ''' <summary>
    ''' Releases the icon handle that SHGetFileInfo hands back.
    ''' </summary>
    <DllImport("user32.dll")> Protected Shared Function DestroyIcon(ByVal hIcon As IntPtr) As Boolean
    End Function

    ' Extracts an icon for a given file
    Public Shared Function Extract(ByVal ImgList As ImageList, ByVal Path As String) As Integer

        Dim img16 As Image

        If My.Computer.FileSystem.FileExists(Path) = False Then
            img16 = My.Resources._16x16_file_types
            ImgList.Images.Add(Path, img16)
            Return ImgList.Images.Count - 1
        Else

            Dim Icon As Icon
            Dim lIcon As IntPtr
            Dim fiShell As New SHFILEINFO

            fiShell.szDisplayName = New String(Chr(0), 260)
            fiShell.szTypeName = New String(Chr(0), 80)

            Try
                With ImgList.ImageSize
                    ' The image list width picks the small or large shell icon. Widths other than
                    ' 16 or 32 skip the shell call, leaving hIcon unset.
                    Select Case .Width
                        Case 16 : lIcon = SHGetFileInfo(Path, 0, fiShell, Marshal.SizeOf(fiShell), CUInt(SHGFI_ICON Or SHGFI_SMALLICON))
                        Case 32 : lIcon = SHGetFileInfo(Path, 0, fiShell, Marshal.SizeOf(fiShell), CUInt(SHGFI_ICON Or SHGFI_LARGEICON))
                    End Select
                End With

                Icon = Icon.FromHandle(fiShell.hIcon)
                ImgList.Images.Add(Path, Icon)
            Catch ex As Exception
                img16 = My.Resources.res_16x16_xdelete
                ImgList.Images.Add(Path, img16)
            End Try

            ' The shell-allocated handle is freed only after the icon has been added, and only
            ' when one was returned.
            If fiShell.hIcon <> IntPtr.Zero Then DestroyIcon(fiShell.hIcon)

            Return ImgList.Images.Count - 1
        End If
    End Function

#End Region

#Region "Converters"


    ''' <summary>
    ''' Divides by 1024 raised to the enum member's underlying value. An undefined convTo value
    ''' returns -1, which the callers treat as a failure.
    ''' </summary>
    Public Shared Function ConvertBytes(ByVal bytes As Long, ByVal convertTo As convTo) As Double
        If [Enum].IsDefined(GetType(convTo), convertTo) Then
            Return bytes / Math.Pow(1024, convertTo)
        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Picks the unit by range and appends the exact count, e.g. 1536 falls in the KB branch and
    ''' ends with "(1,536 bytes)" under a comma-grouping culture. KB and bytes are rounded to whole
    ''' numbers, and MB through TB to one decimal with Math.Round's default round-half-to-even.
    ''' Sizes of one petabyte or more return Nothing.
    ''' </summary>
    Public Shared Function ConvertSize(ByVal fileSize As Long) As String

        Dim Kilo As Long = 1024, Mega As Long = 1048576, Giga As Long = 1073741824
        Dim Tera As Long = 1099511627776, Peta As Long = 1125899906842624
        Dim conversion As Double

        ' Negative sizes are also below Kilo, so they take the bytes branch.
        If fileSize < Kilo Then

            conversion = ConvertBytes(fileSize, convTo.B)
            If conversion = -1 Then
                Return Nothing
            Else
                ' The "#,##0" format adds the culture's group separator and no decimals.
                Dim text As String = Format(fileSize, "#,##0")
                Return Math.Round(conversion) & " bytes" & " (" & text & " bytes)"
            End If

        ElseIf fileSize >= Kilo And fileSize < Mega Then

            conversion = ConvertBytes(fileSize, convTo.KB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "#,##0")
                Return Math.Round(conversion) & " KB" & " (" & text & " bytes)"
            End If

        ElseIf fileSize >= Mega And fileSize < Giga Then

            conversion = ConvertBytes(fileSize, convTo.MB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "#,##0")
                Return Math.Round(conversion, 1) & " MB" & " (" & text & " bytes)"
            End If

        ElseIf fileSize >= Giga And fileSize < Tera Then

            conversion = ConvertBytes(fileSize, convTo.GB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "#,##0")
                Return Math.Round(conversion, 1) & " GB" & " (" & text & " bytes)"
            End If

        ElseIf fileSize >= Tera And fileSize < Peta Then

            conversion = ConvertBytes(fileSize, convTo.TB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "#,##0")
                Return Math.Round(conversion, 1) & " TB" & " (" & text & " bytes)"
            End If

        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Uses the same ranges and rounding as ConvertSize but returns only the rounded value and
    ''' unit. The Standard-formatted text is built but not put into the result.
    ''' </summary>
    Public Shared Function ConvertSizeShort(ByVal fileSize As Long) As String

        Dim trimCharacters() As Char = {"0"c, "."c}
        Dim Kilo As Long = 1024, Mega As Long = 1048576, Giga As Long = 1073741824
        Dim Tera As Long = 1099511627776, Peta As Long = 1125899906842624
        Dim conversion As Double

        If fileSize < Kilo Then

            conversion = ConvertBytes(fileSize, convTo.B)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "Standard").TrimEnd(trimCharacters)
                Return Math.Round(conversion) & " bytes"
            End If

        ElseIf fileSize >= Kilo And fileSize < Mega Then

            conversion = ConvertBytes(fileSize, convTo.KB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "Standard").TrimEnd(trimCharacters)
                Return Math.Round(conversion) & " KB"
            End If

        ElseIf fileSize >= Mega And fileSize < Giga Then

            conversion = ConvertBytes(fileSize, convTo.MB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "Standard").TrimEnd(trimCharacters)
                Return Math.Round(conversion, 1) & " MB"
            End If

        ElseIf fileSize >= Giga And fileSize < Tera Then

            conversion = ConvertBytes(fileSize, convTo.GB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "Standard").TrimEnd(trimCharacters)
                Return Math.Round(conversion, 1) & " GB"
            End If

        ElseIf fileSize >= Tera And fileSize < Peta Then

            conversion = ConvertBytes(fileSize, convTo.TB)
            If conversion = -1 Then
                Return Nothing
            Else
                Dim text As String = Format(fileSize, "Standard").TrimEnd(trimCharacters)
                Return Math.Round(conversion, 1) & " TB"
            End If

        Else
            Return Nothing
        End If

    End Function


    Public Shared Function Domain(Optional ByVal AppendPage As String = "") As String
        ' The base comes from Website, and any page text is appended as-is with no separator
        ' added.
        Return Website & AppendPage
    End Function


#End Region

#Region "Utilities"

    Public Shared Function GetWinDir() As String
        On Error Resume Next ' // This should never create an exception !
        ' Returns Nothing if the windir variable is not set.
        Return Environment.GetEnvironmentVariable("windir")
    End Function

    Public Shared Function SystemDrive() As String
        On Error Resume Next
        ' Takes the drive root from the Windows folder, e.g. "C:\Windows" gives "C:\".
        ' CreateRestorePoint passes this to the WMI enable call.
        Return Microsoft.VisualBasic.Left(GetWinDir(), 3)
    End Function


#End Region

#Region "Checkers"

    ''' <summary>
    ''' True for an existing file or directory of that name; otherwise it falls through to the
    ''' default False.
    ''' </summary>
    Public Shared Function FileExists(ByVal Path As String) As Boolean
        On Error Resume Next

        If My.Computer.FileSystem.FileExists(Path) = True Then : Return True : End If
        If My.Computer.FileSystem.DirectoryExists(Path) = True Then : Return True
        Else : End If
    End Function
#End Region

#Region "Gets"
    ''' <summary>
    ''' Hashes the ASCII bytes of the text, so non-ASCII characters are first turned into "?". Each
    ''' byte becomes two uppercase hex digits with no separators. Any error returns "0".
    ''' </summary>
    Public Shared Function MD5(ByVal InputStr As String) As String

        Try

            Dim fMD5 As New MD5CryptoServiceProvider
            Dim b() As Byte = Encoding.ASCII.GetBytes(InputStr)
            Dim hashValue() As Byte = fMD5.ComputeHash(b)

            Dim strArray As Integer
            Dim nspace As Integer
            ' This is only a capacity hint: 16 hash bytes give 16 * 2 + 16 / 8 = 34.
            nspace = hashValue.Length * 2 + (hashValue.Length / 8)
            Dim hash As New StringBuilder(nspace)

            For strArray = 0 To hashValue.Length - 1
                ' BitConverter.ToString on a single byte gives two hex digits with no dash, e.g.
                ' 171 gives "AB".
                hash.Append(BitConverter.ToString(hashValue, strArray, 1))
            Next

            Return hash.ToString.TrimEnd(" "c)

        Catch ex As Exception
            Return "0"
        End Try


    End Function

    Public Shared Function MD5File(ByVal Filename As String) As String

        ' Note that streams are now buffered!
        ' This improves performance by minimizing reads and writes 
        ' from the disk

        Try

            Dim md5Provider As New System.Security.Cryptography.MD5CryptoServiceProvider
            ' FileShare.Read lets other readers keep the file open while it is hashed, and 8192 is
            ' the stream buffer size.
            Dim fs As New  _
                System.IO.FileStream(Filename, System.IO.FileMode.Open,  _
                                     System.IO.FileAccess.Read, System.IO.FileShare.Read, 8192)

            md5Provider.ComputeHash(fs)
            fs.Close()
            Dim hash As Byte() = md5Provider.Hash
            Dim sb As New System.Text.StringBuilder()
            Dim b As Byte
            For Each b In hash
                ' Uppercase hex, two digits per byte, so the result matches MD5 for the same
                ' bytes.
                sb.Append(String.Format("{0:X2}", b))
            Next
            Return sb.ToString
        Catch ex As Exception
            Return "0"
        End Try

    End Function


    Public Shared Function AppVersion() As String

        Return My.Application.Info.Version.Major.ToString _
        & "." & My.Application.Info.Version.Minor.ToString _
        & "." & My.Application.Info.Version.Build.ToString

    End Function

    Public Shared Function UNIX_Timestamp(ByVal CalcDate As Date) As Int32

        Dim epoch As New DateTime(1970, 1, 1, 0, 0, 0)
        ' Duration takes the absolute span, so a date before the epoch counts forward the same
        ' way. Midnight on 2 January 1970 gives 1 day, which is 86400.
        Dim span As TimeSpan = CalcDate.Subtract(epoch).Duration
        Dim unix_stamp As Int32 = (span.Days * (86400)) + (span.Hours * 3600) + (span.Minutes * 60) + (span.Seconds)
        Return CInt(unix_stamp)

    End Function

    Public Shared Function UNIX_ToDate(ByVal netdate As Long) As Date

        Dim vbdate As Date

        vbdate = DateTime.FromOADate(UNIX_ToVBTime(netdate))
        Return vbdate

    End Function


    Public Shared Function UNIX_ToVBTime(ByVal NetDate As Long) As Double
        ' OLE Automation day 25569 is 1 January 1970, and each 86400 seconds adds one day, e.g.
        ' 86400 gives 25570, which is 2 January 1970.
        Return CDbl(25569 + NetDate / 86400)
    End Function
#End Region

#Region "Validate Email"
    Public Function EmailAddressCheck(ByVal emailAddress As String) As Boolean
        Dim pattern As String = "^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"
        Dim emailAddressMatch As Match = Regex.Match(emailAddress, pattern)
        Return emailAddressMatch.Success
    End Function
#End Region
End Class
