' Background-worker handlers that each scan one kind of system entry for references to things that
' no longer exist: shared-DLL counts, Recent-folder shortcuts, HKEY_CLASSES_ROOT file types, App
' Paths entries and registered fonts. Each handler resets the counters in
' ScanCategory(ActiveCategory), adds its node count to ScanCategory(0) so that index 0 accumulates
' across categories, and then walks its entries. Before each entry it checks StopScanning, and
' after each one it updates CurrentNode and CurrentKey for progress. A broken entry that isIgnored
' does not exclude is appended as one item to each of the eight Category_ lists, keeping them
' parallel by index. Every handler except an early exit in the file-type scan ends by calling
' CancelAsync on its own worker.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Commands
Imports LidorSystems.IntegralUI
Imports LidorSystems.IntegralUI.Lists
Imports LidorSystems.IntegralUI.Lists.ListView
Imports LidorSystems.IntegralUI.Preview
Imports LidorSystems.IntegralUI.Menus
Imports System.Xml.XPath
Imports BradeLor
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Security.Principal

Partial Public Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Scanning Events"


    ''' <summary>
    ''' Each value name under SharedDLLs is a file path and its data is a usage count, so a name
    ''' whose file no longer exists on disk is reported.
    ''' </summary>
    Private Sub Scan_SharedFilesAssemblies_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_SharedFilesAssemblies.DoWork
        Dim keyName As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\SharedDLLs"
        Dim keyHive As RegistryKey = Registry.LocalMachine
        Dim keyValues() As String
        Dim errReport As String
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0

        Try
            ' GetAllValues fills keyValues by reference, so the loop runs only when it reports
            ' success; otherwise the counters stay at zero.
            If DDX.Registry.GetAllValues(keyHive, keyName, keyValues) = True Then
                ScanCategory(ActiveCategory).TotalNodes = keyValues.Length
                ScanCategory(0).TotalNodes += ScanCategory(ActiveCategory).TotalNodes
                Dim i As Integer
                For i = 0 To keyValues.GetUpperBound(0)
                    ' Exit Try leaves both the loop and the outer block, so control goes straight
                    ' to CancelAsync.
                    If StopScanning Then Exit Try

                    Try
                        If DDX.Common.FileExists(keyValues(i)) = False Then
                            ' Only the display copy gets an upper-case first letter, for example
                            ' "c:\x\a.dll" becomes "C:\x\a.dll". The registry lookup below still
                            ' uses the original name.
                            Dim file2use As String = UCase(Strings.Left(keyValues(i), 1)) & Strings.Right(keyValues(i), Len(keyValues(i)) - 1)
                            ' The default 1 is returned when the value is absent. Data that cannot
                            ' convert to Long throws, and the inner Catch skips this entry,
                            ' including its progress update.
                            Dim keyData As Long = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" & keyName, keyValues(i), 1)
                            If isIgnored(ActiveCategory, file2use, keyData, "HKEY_LOCAL_MACHINE\" & keyName) = False Then
                                ScanCategory(ActiveCategory).TotalErrors += 1
                                ScanCategory(0).TotalErrors += 1

                                errReport = "File:  " & file2use & vbNewLine & vbNewLine
                                errReport &= "The Shared File is missing and can cause conflicts."
                                Category_Values.Add(file2use)
                                Category_Keys.Add("HKEY_LOCAL_MACHINE\" & keyName)
                                Category_Data.Add(keyData)
                                Category_Description.Add(errReport)
                                Category_Threat.Add("Critical")
                                ' The finding's hash is the concatenation of three RndNum results.
                                Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                Category_Status.Add("Active")
                                Category_Category.Add(ActiveCategory)
                            End If
                        End If
                        ' Progress is set to the loop index, so after the last entry CurrentNode
                        ' is TotalNodes minus one.
                        ScanCategory(ActiveCategory).CurrentNode = i
                        ScanCategory(ActiveCategory).CurrentKey = keyValues(i)
                    Catch ex As Exception

                    End Try

                Next
            End If
        Catch ex As Exception

        End Try
        Scan_SharedFilesAssemblies.CancelAsync()
    End Sub
    ''' <summary>
    ''' Reads every file in the current user's Recent folder, resolves each shortcut's target and
    ''' reports links whose target file is missing.
    ''' </summary>
    Private Sub Scan_RecentShortcuts_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_RecentShortcuts.DoWork
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0

        Try
            Dim targetFile As String
            Dim keyHive As RegistryKey
            Dim objShellLink As Object
            Dim intCount As Integer
            Dim intRecCount As Integer
            Dim objShortcut As Object

            intCount = 3
            keyHive = Registry.LocalMachine

            ' Set current folder to be recent files.
            My.Computer.FileSystem.CurrentDirectory = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Recent", "")

            ' Count total number of files.
            intRecCount = My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.CurrentDirectory).Count

            ' TotalNodes counts every file in the folder, not only .lnk files, and CurrentNode
            ' below advances for each file either way.
            ScanCategory(ActiveCategory).TotalNodes = intRecCount
            ScanCategory(0).TotalNodes += ScanCategory(ActiveCategory).TotalNodes
            For Each C As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.CurrentDirectory)
                If StopScanning Then Exit Try
                ' The name and folder are split at "\", so the path takes that separator.
                C = C.Replace(IO.Path.DirectorySeparatorChar, "\"c)
                Try
                    ' InStr returns a position, so any nonzero match anywhere in the path counts
                    ' as True.
                    If InStr(C, ".lnk") Then
                        ' WScript.Shell is created through late binding for each shortcut.
                        ' CreateShortcut on an existing .lnk path loads that link, so TargetPath
                        ' is its stored target.
                        objShellLink = CreateObject("WScript.Shell")
                        objShortcut = objShellLink.CreateShortcut(C)
                        targetFile = objShortcut.TargetPath

                        If DDX.Common.FileExists(targetFile) = False Then
                            If isIgnored(ActiveCategory, Mid(C, InStrRev(C, "\") + 1), targetFile, Strings.Left(C, InStrRev(C, "\") - 1)) = False Then
                                ScanCategory(ActiveCategory).TotalErrors += 1
                                ScanCategory(0).TotalErrors += 1
                                Category_Values.Add(Mid(C, InStrRev(C, "\") + 1))
                                Category_Keys.Add(Strings.Left(C, InStrRev(C, "\") - 1))
                                Category_Data.Add(targetFile)
                                Dim errReport As String = "Link:  " & Mid(C, InStrRev(C, "\") + 1) & vbNewLine & vbNewLine
                                errReport &= "Points to the missing file: " & targetFile
                                Category_Threat.Add("Critical")
                                Category_Description.Add(errReport)
                                Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                Category_Status.Add("Active")
                                Category_Category.Add(ActiveCategory)
                            End If
                        End If
                    End If
                    ' Progress is incremented rather than taken from an index. An exception
                    ' earlier in the Try skips this step for that file.
                    ScanCategory(ActiveCategory).CurrentNode += 1
                    ScanCategory(ActiveCategory).CurrentKey = C
                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception

        End Try
        Scan_RecentShortcuts.CancelAsync()
    End Sub
    ''' <summary>
    ''' Walks every top-level key of HKEY_CLASSES_ROOT. It reports classes whose CLSID points to no
    ''' CLSID\{id} key, and extensions whose default ProgID names a missing key.
    ''' </summary>
    Private Sub Scan_FileTypes_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_FileTypes.DoWork
        Dim keyHive As RegistryKey = Registry.ClassesRoot
        Dim shellValue As String
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0

        Dim theKeys() As String
        theKeys = DDX.Registry.GetAllKeys(keyHive, "")
        ' An empty key list returns here, before the node totals are added and before CancelAsync
        ' is called.
        If theKeys.Length = 0 Then
            Exit Sub
        End If

        Dim dflt As String
        ScanCategory(ActiveCategory).TotalNodes = theKeys.Length
        ScanCategory(ActiveCategory).TotalNodes = theKeys.Length
        ScanCategory(0).TotalNodes += ScanCategory(ActiveCategory).TotalNodes
        If theKeys.Length > 0 Then
            For i As Integer = 0 To theKeys.GetUpperBound(0)
                If StopScanning Then Exit For

                ' Keys found as a substring of the SKIPEXTENSIONS() text, or containing
                ' "Shockwave", jump past all checks to the progress update.
                If InStr(SKIPEXTENSIONS(), theKeys(i)) Then

                    GoTo shortcircuit
                ElseIf InStr(theKeys(i), "Shockwave") Then
                    GoTo shortcircuit
                End If
                Try

                    Dim newKey As String = "HKEY_CLASSES_ROOT\" & theKeys(i) & "\CLSID"
                    ' dflt is the default value of the key's CLSID subkey, and shellValue is the
                    ' key's own default value. A missing value yields "".
                    dflt = My.Computer.Registry.GetValue(newKey, "", "")
                    shellValue = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & theKeys(i), "", "")
                    ' In Visual Basic, comparing a String with Nothing treats Nothing as "", so
                    ' this branch runs only for a non-empty CLSID.
                    If dflt <> Nothing Then
                        Dim newClassName As String = "CLSID\" & dflt
                        If DDX.Registry.IsKey(keyHive, newClassName) = True Then
                            GoTo shortcircuit
                        Else
                            ' Out is cleared before ExportOneKey. Its content after the call is
                            ' what isIgnored checks and what is stored as the finding's data.
                            Out = ""
                            ExportOneKey(keyHive, theKeys(i))

                            ' Findings are recorded only when GetOSVersion returns none of the
                            ' three listed names. On those systems the lookup and export still
                            ' run, but nothing is added.
                            If isIgnored(ActiveCategory, theKeys(i), Out, keyHive.ToString) = False AndAlso (DDX.Common.GetOSVersion <> "Windows Vista" And DDX.Common.GetOSVersion <> "Windows 7" And DDX.Common.GetOSVersion <> "Windows 2008") Then
                                ScanCategory(ActiveCategory).TotalErrors += 1
                                ScanCategory(0).TotalErrors += 1
                                Category_Values.Add(theKeys(i))
                                Category_Keys.Add(keyHive.ToString & "\" & theKeys(i))
                                Category_Data.Add(Out)
                                Dim errReport As String = "File Reference:  " & theKeys(i) & vbNewLine & vbNewLine
                                errReport &= "Points to an invalid filetype (" & dflt & ")"
                                Category_Description.Add(errReport)
                                Category_Threat.Add("Critical")
                                Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                Category_Status.Add("Active")
                                Category_Category.Add(ActiveCategory)
                            End If
                            GoTo shortcircuit
                        End If
                    Else
                        ' This branch handles keys with no CLSID. For example, ".abc" with the
                        ' default value "abcfile" is reported when HKEY_CLASSES_ROOT has no
                        ' "abcfile" key. The And operators evaluate all three conditions.
                        If Strings.Left(theKeys(i), 1) = "." And shellValue <> "" And Not DDX.Registry.IsKey(keyHive, shellValue) Then
                            Out = ""
                            ExportOneKey(keyHive, theKeys(i))

                            If isIgnored(ActiveCategory, theKeys(i), Out, keyHive.ToString) = False AndAlso (DDX.Common.GetOSVersion <> "Windows Vista" And DDX.Common.GetOSVersion <> "Windows 7" And DDX.Common.GetOSVersion <> "Windows 2008") Then
                                ScanCategory(ActiveCategory).TotalErrors += 1
                                ScanCategory(0).TotalErrors += 1
                                Category_Values.Add(theKeys(i))
                                Category_Keys.Add(keyHive.ToString & "\" & theKeys(i))
                                Category_Data.Add(Out)
                                Dim errReport As String = "File Reference:  " & theKeys(i) & vbNewLine & vbNewLine
                                errReport &= "Points to an invalid filetype (" & shellValue & ")"

                                Category_Description.Add(errReport)
                                Category_Threat.Add("Critical")
                                Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                Category_Status.Add("Active")
                                Category_Category.Add(ActiveCategory)
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
' Both the skip paths and the normal path reach this label, and so does an exception caught above.
' Progress therefore advances for every key.
shortcircuit:
                ScanCategory(ActiveCategory).CurrentNode = i
                ScanCategory(ActiveCategory).CurrentKey = theKeys(i)
            Next

        End If
        Scan_FileTypes.CancelAsync()
    End Sub

    ''' <summary>
    ''' Checks each App Paths subkey. The default value is taken as an executable path and reported
    ''' when it names a drive but the file is absent.
    ''' </summary>
    Private Sub Scan_ApplicationPaths_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_ApplicationPaths.DoWork
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0
        Dim keyName As String
        Dim keyHive As RegistryKey
        Dim errReport As String
        Dim regData As String
        Try
            keyHive = Registry.LocalMachine
            ' The trailing backslash is part of the path passed to GetAllKeys. The full key name
            ' below is built separately with the HKEY_LOCAL_MACHINE prefix.
            Dim theKeys() As String = DDX.Registry.GetAllKeys(keyHive, "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\")
            ScanCategory(ActiveCategory).TotalNodes = theKeys.Length
            ScanCategory(0).TotalNodes += ScanCategory(ActiveCategory).TotalNodes
            If theKeys.Length > 0 Then
                For q As Integer = 0 To theKeys.GetUpperBound(0)
                    If StopScanning Then Exit For
                    Try
                    keyName = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\" & theKeys(q)
                    regData = My.Computer.Registry.GetValue(keyName, "", "")
                    ' A value that starts with a quote has its first and last characters removed.
                    ' For example, "\"C:\a b\x.exe\"" becomes C:\a b\x.exe. This assumes the
                    ' closing quote is the last character.
                    If Strings.Left(regData, 1) = Chr(34) Then
                        regData = Strings.Left(regData, Len(regData) - 1)
                        regData = Strings.Right(regData, Len(regData) - 1)
                    End If
                    If regData <> "" Then
                        ' Only values containing ":" (drive-qualified paths) are checked. A bare
                        ' file name passes without a file test.
                        If InStr(regData, ":") <> 0 Then
                            If Not DDX.Common.FileExists(regData) Then
                                Out = ""
                                ' Removing everything up to the first "\" turns
                                ' "HKEY_LOCAL_MACHINE\SOFTWARE\..." into a path relative to
                                ' keyHive, which is what ExportOneKey is given.
                                ExportOneKey(keyHive, Mid(keyName, InStr(keyName, "\") + 1))
                                If isIgnored(ActiveCategory, theKeys(q), Out, keyName) = False Then
                                    ScanCategory(ActiveCategory).TotalErrors += 1
                                    ScanCategory(0).TotalErrors += 1
                                    Category_Values.Add(theKeys(q))
                                    Category_Keys.Add(keyName)
                                    Category_Data.Add(Out)
                                    errReport = theKeys(q) & " is missing from path" + vbNewLine + vbNewLine
                                    errReport &= (regData)
                                    Category_Description.Add(errReport)
                                    Category_Threat.Add("Critical")
                                    Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                    Category_Status.Add("Active")
                                    Category_Category.Add(ActiveCategory)
                                End If
                            End If
                        End If
                    End If
                    ' These progress updates sit inside the inner Try, so an exception for this
                    ' key leaves the previous progress in place.
                    ScanCategory(ActiveCategory).CurrentNode = q
                    ScanCategory(ActiveCategory).CurrentKey = theKeys(q)
                    Catch ex As Exception

                    End Try
                Next
            End If
        Catch ex As Exception
        End Try
        Scan_ApplicationPaths.CancelAsync()
    End Sub

    ''' <summary>
    ''' Resolves each registered font file and reports font entries whose file is missing. Bare file
    ''' names are resolved against the Fonts folder.
    ''' </summary>
    Private Sub Scan_FontFiles_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_FontFiles.DoWork
        Dim keyName As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts"
        Dim keyHive As RegistryKey = Registry.LocalMachine
        Dim keyValues() As String
        Dim theFont As String
        Dim errReport As String
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0

        Try
            ' The Fonts folder from the user's Shell Folders becomes the current directory. If
            ' this fails, the error is ignored and relative names resolve against whatever
            ' directory is current.
            My.Computer.FileSystem.CurrentDirectory = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Fonts", "")
        Catch ex As Exception

        End Try

        Try
            If DDX.Registry.GetAllValues(keyHive, keyName, keyValues) = True Then
                ScanCategory(ActiveCategory).TotalNodes = keyValues.Length
                ScanCategory(0).TotalNodes += ScanCategory(ActiveCategory).TotalNodes
                Dim i As Integer
                For i = 0 To keyValues.GetUpperBound(0)
                    ' Exit Try ends the loop, and CancelAsync still runs afterwards.
                    If StopScanning Then Exit Try
                    Try
                        theFont = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" & keyName, keyValues(i), "")
                        ' A value without ":" is a bare file name. For example, "arial.ttf"
                        ' becomes "<Fonts folder>\arial.ttf" before the file test. A value with
                        ' ":" is tested as the full path it already is.
                        If InStr(theFont, ":") = 0 Then
                            theFont = My.Computer.FileSystem.CurrentDirectory & "\" & theFont
                            If DDX.Common.FileExists(theFont) = False Then
                                If isIgnored(ActiveCategory, keyValues(i), theFont, "HKEY_LOCAL_MACHINE\" & keyName) = False Then
                                    ScanCategory(ActiveCategory).TotalErrors += 1
                                    ScanCategory(0).TotalErrors += 1
                                    Category_Values.Add(keyValues(i))
                                    Category_Keys.Add("HKEY_LOCAL_MACHINE\" & keyName)
                                    Category_Data.Add(theFont)
                                    errReport = "Font:  " & keyValues(i) & vbNewLine & vbNewLine
                                    errReport &= "Points to the missing font  (" & theFont & ")"
                                    Category_Description.Add(errReport)
                                    Category_Threat.Add("Critical")
                                    Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                    Category_Status.Add("Active")
                                    Category_Category.Add(ActiveCategory)
                                End If
                            End If
                        Else
                            If DDX.Common.FileExists(theFont) = False Then
                                If isIgnored(ActiveCategory, keyValues(i), theFont, "HKEY_LOCAL_MACHINE\" & keyName) = False Then
                                    ScanCategory(ActiveCategory).TotalErrors += 1
                                    ScanCategory(0).TotalErrors += 1
                                    Category_Values.Add(keyValues(i))
                                    Category_Keys.Add("HKEY_LOCAL_MACHINE\" & keyName)
                                    Category_Data.Add(theFont)
                                    errReport = "Font:  " & keyValues(i) & vbNewLine & vbNewLine
                                    errReport &= "Points to the missing font  (" & theFont & ")"
                                    Category_Description.Add(errReport)
                                    Category_Threat.Add("Critical")
                                    Category_Hash.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                    Category_Status.Add("Active")
                                    Category_Category.Add(ActiveCategory)
                                End If
                            End If
                        End If
                        ScanCategory(ActiveCategory).CurrentNode = i
                        ' CurrentKey shows the resolved font path rather than the value name used
                        ' for CurrentNode's entry.
                        ScanCategory(ActiveCategory).CurrentKey = theFont
                    Catch ex As Exception

                    End Try

                Next
            End If
        Catch ex As Exception

        End Try
        ' This runs after the loop whether it finished, was stopped or hit an error, because it
        ' sits outside both Try blocks.
        Scan_FontFiles.CancelAsync()
    End Sub


#End Region


End Class
