' Runs background scans that look for registry values pointing at files that are missing or
' zero-length. Each scan is a BackgroundWorker DoWork handler, and each completion handler calls
' AdvanceScanStep to move on to the next step. Every finding adds one entry to each of the eight
' ItemLists lists in a single pass, so one index identifies one finding across all of them, and
' EighthList records which category produced it. Counters go into ScanHelpers.Categories at index
' PendingCount, and index 0 accumulates totals across categories. Loops poll CancelRequested
' between values and, when it is set, call CancelAsync on their own worker.
Imports BradeLor
Imports Microsoft.VisualBasic.CompilerServices
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ends a path scan by handing control back to the shared step sequence.
    ''' </summary>
    Private Sub OnPathScanCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        AdvanceScanStep()
    End Sub

    ''' <summary>
    ''' Checks every value under one LocalMachine key whose data is a file path, and reports a path
    ''' when the file is absent or has zero length. Both outcomes are recorded the same way but with
    ''' different key roots, fix text, type and note.
    ''' </summary>
    Private Sub ScanInstalledPaths(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim filePath As String
        Dim hive As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        ' Resets only this category's counters. Category 0 is added to, not reset, so it keeps its
        ' running totals from earlier steps.
        ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0
        Dim keyPath As String = CipherStrings.InstalledPathsKey
        ' Makes the install folder the working directory, so relative paths in the scanned values
        ' resolve against it. A failed lookup or change is swallowed and leaves the previous
        ' directory in place.
        Try : My.Computer.FileSystem.CurrentDirectory = CStr(My.Computer.Registry.GetValue(CipherStrings.InstallFolderKey, CipherStrings.InstallFolderValue, "")) : Catch : End Try
        Dim valueNames() As String
        Try
            ' GetAllValues fills valueNames and returns False when the key cannot be listed, in
            ' which case nothing is counted.
            If DDX.Registry.GetAllValues(hive, keyPath, valueNames) Then
                ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = valueNames.Length
                ' Adds this key's value count to the grand total kept in category 0.
                ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                For i As Integer = 0 To valueNames.GetUpperBound(0)
                    If CancelRequested Then GoTo Stop_scan
                    Try
                        filePath = CStr(My.Computer.Registry.GetValue(CipherStrings.InstalledPathsRoot + keyPath, valueNames(i), ""))
                        ' Any path without a colon is treated as relative. For example,
                        ' "app\x.dll" becomes the current directory, then the separator, then
                        ' "app\x.dll".
                        If InStr(filePath, ":", CompareMethod.Binary) = 0 Then filePath = My.Computer.FileSystem.CurrentDirectory + CipherStrings.InstalledPathSeparator + filePath
                        If Not DDX.Functions.FileExists(filePath) Then
                            ' IsIgnored receives the category, value name, path and an ignore-key
                            ' root. When it returns True the value is neither counted nor listed.
                            If Not IsIgnored(ScanHelpers.PendingCount, valueNames(i), filePath, CipherStrings.InstalledMissingIgnoreRoot + keyPath) Then
                                ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                                ScanHelpers.Categories(0).ErrorCount += 1
                                ' The eight Add calls must stay together and all run, because the
                                ' lists are read by shared index and one missing Add would
                                ' misalign every later finding.
                                ItemLists.ThirdList.Add(valueNames(i))
                                ItemLists.SecondList.Add(CipherStrings.InstalledMissingKeyRoot + keyPath)
                                ItemLists.FirstList.Add(filePath)
                                ' The fix text is built from the value name and path, and a
                                ' literal closing parenthesis is appended.
                                ItemLists.FourthList.Add(CipherStrings.InstalledMissingFixStart + valueNames(i) + CipherStrings.InstalledMissingFixMiddle + filePath + ")")
                                ItemLists.FifthList.Add(CipherStrings.InstalledMissingType)
                                ' Three RndNum results are concatenated into a single string
                                ' entry.
                                ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                ItemLists.SixthList.Add(CipherStrings.InstalledMissingNote)
                                ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                            End If
                        Else
                            ' Reached only when the file exists; a zero-length file is reported as
                            ' a separate kind of finding.
                            If My.Computer.FileSystem.GetFileInfo(filePath).Length = 0 Then
                                If Not IsIgnored(ScanHelpers.PendingCount, valueNames(i), filePath, CipherStrings.InstalledEmptyIgnoreRoot + keyPath) Then
                                    ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                                    ScanHelpers.Categories(0).ErrorCount += 1
                                    ItemLists.ThirdList.Add(valueNames(i))
                                    ItemLists.SecondList.Add(CipherStrings.InstalledEmptyKeyRoot + keyPath)
                                    ItemLists.FirstList.Add(filePath)
                                    ItemLists.FourthList.Add(CipherStrings.InstalledEmptyFixStart + valueNames(i) + CipherStrings.InstalledEmptyFixMiddle + filePath + ")")
                                    ItemLists.FifthList.Add(CipherStrings.InstalledEmptyType)
                                    ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                    ItemLists.SixthList.Add(CipherStrings.InstalledEmptyNote)
                                    ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                                End If
                            End If
                        End If
                        ' Publishes progress as the current index and path. These lines sit inside
                        ' the Try, so an exception on this value leaves the previous progress
                        ' showing.
                        ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = i
                        ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = filePath
                    Catch
                    End Try
                Next
            End If
        Catch
        End Try
' Reached both on cancel and after a normal finish, so CancelAsync is called on this worker either
' way.
Stop_scan:
        InstalledPathsWorker.CancelAsync()
    End Sub

    ''' <summary>
    ''' Scans two LocalMachine keys in turn. In each, the value name is a file name and the data is
    ''' its folder, and the joined path is reported when the file is missing or empty.
    ''' </summary>
    Private Sub ScanRegistryPaths(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim folderPath As String
        Dim hive As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Dim keyPath As String = CipherStrings.SharedPathsKey
        ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0
        Dim valueNames() As String
        Try
            If DDX.Registry.GetAllValues(hive, keyPath, valueNames) Then
                ' The node count comes only from the first key's value list; the second key's
                ' values are not added to it.
                ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = valueNames.Length
                ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                For i As Integer = 0 To valueNames.GetUpperBound(0)
                    If CancelRequested Then GoTo Stop_scan
                    Try
                        folderPath = CStr(My.Computer.Registry.GetValue(CipherStrings.SharedPathsRoot + keyPath, valueNames(i), ""))
                        ' The value name is the file name and the data is its folder; a separator
                        ' is added when the folder lacks one. Empty data falls back to a folder
                        ' under the Windows directory.
                        If folderPath = "" Then folderPath = DDX.Functions.GetWinDir & CipherStrings.SharedDefaultFolder
                        ' EnsureTrailingBackslash keeps the folder and file name from running
                        ' together, e.g. "C:\Lib" plus "a.dll" gives "C:\Lib\a.dll".
                        If Not DDX.Functions.FileExists(ScanHelpers.EnsureTrailingBackslash(folderPath) + valueNames(i)) Then
                            ' An ignored value jumps to skip, past all eight list additions but
                            ' still inside the Try, so progress is still updated.
                            If IsIgnored(ScanHelpers.PendingCount, valueNames(i), folderPath, CipherStrings.SharedMissingIgnoreRoot + keyPath) Then GoTo skip
                            ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                            ScanHelpers.Categories(0).ErrorCount += 1
                            ItemLists.ThirdList.Add(valueNames(i))
                            ItemLists.SecondList.Add(CipherStrings.SharedMissingKeyRoot + keyPath)
                            ItemLists.FirstList.Add(folderPath)
                            ItemLists.FourthList.Add(CipherStrings.SharedMissingFixStart + valueNames(i) + CipherStrings.SharedMissingFixMiddle + folderPath + ")")
                            ItemLists.FifthList.Add(CipherStrings.SharedMissingType)
                            ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                            ItemLists.SixthList.Add(CipherStrings.SharedMissingNote)
                            ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                        Else
                            If My.Computer.FileSystem.GetFileInfo(ScanHelpers.EnsureTrailingBackslash(folderPath) + valueNames(i)).Length = 0 Then
                                If Not IsIgnored(ScanHelpers.PendingCount, valueNames(i), folderPath, CipherStrings.SharedEmptyIgnoreRoot + keyPath) Then
                                    ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                                    ScanHelpers.Categories(0).ErrorCount += 1
                                    ItemLists.ThirdList.Add(valueNames(i))
                                    ItemLists.SecondList.Add(CipherStrings.SharedEmptyKeyRoot + keyPath)
                                    ItemLists.FirstList.Add(folderPath)
                                    ItemLists.FourthList.Add(CipherStrings.SharedEmptyFixStart + valueNames(i) + CipherStrings.SharedEmptyFixMiddle + folderPath + ")")
                                    ItemLists.FifthList.Add(CipherStrings.SharedEmptyType)
                                    ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                    ItemLists.SixthList.Add(CipherStrings.SharedEmptyNote)
                                    ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                                End If
                            End If
                        End If
skip:
                    Catch
                    End Try
                    ' These progress lines sit after the Try, so they run even when the value
                    ' threw. In that case folderPath can still hold the previous value's folder.
                    ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = i
                    ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = folderPath
                Next
            End If
            ' The second key is scanned even when the first could not be listed, but an exception
            ' escaping the first loop jumps past it to the outer Catch.
            keyPath = CipherStrings.SecondPathsKey
            ' Reuses valueNames; GetAllValues refills it for the second key.
            If DDX.Registry.GetAllValues(hive, keyPath, valueNames) Then
                For i As Integer = 0 To valueNames.GetUpperBound(0)
                    If CancelRequested Then GoTo Stop_scan
                    Try
                        folderPath = CStr(My.Computer.Registry.GetValue(CipherStrings.SecondPathsRoot + keyPath, valueNames(i), ""))
                        ' Empty data falls back to this key's own default folder under the Windows
                        ' directory.
                        If folderPath = "" Then folderPath = DDX.Functions.GetWinDir & CipherStrings.SecondDefaultFolder
                        If Not DDX.Functions.FileExists(ScanHelpers.EnsureTrailingBackslash(folderPath) + valueNames(i)) Then
                            ' Jumps to skip2 rather than skip, because each label belongs to its
                            ' own loop.
                            If IsIgnored(ScanHelpers.PendingCount, valueNames(i), folderPath, CipherStrings.SecondMissingIgnoreRoot + keyPath) Then GoTo skip2
                            ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                            ScanHelpers.Categories(0).ErrorCount += 1
                            ItemLists.ThirdList.Add(valueNames(i))
                            ItemLists.SecondList.Add(CipherStrings.SecondMissingKeyRoot + keyPath)
                            ItemLists.FirstList.Add(folderPath)
                            ItemLists.FourthList.Add(CipherStrings.SecondMissingFixStart + valueNames(i) + CipherStrings.SecondMissingFixMiddle + folderPath + ")")
                            ItemLists.FifthList.Add(CipherStrings.SecondMissingType)
                            ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                            ItemLists.SixthList.Add(CipherStrings.SecondMissingNote)
                            ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                        Else
                            If My.Computer.FileSystem.GetFileInfo(ScanHelpers.EnsureTrailingBackslash(folderPath) + valueNames(i)).Length = 0 Then
                                If Not IsIgnored(ScanHelpers.PendingCount, valueNames(i), folderPath, CipherStrings.SecondEmptyIgnoreRoot + keyPath) Then
                                    ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                                    ScanHelpers.Categories(0).ErrorCount += 1
                                    ItemLists.ThirdList.Add(valueNames(i))
                                    ItemLists.SecondList.Add(CipherStrings.SecondEmptyKeyRoot + keyPath)
                                    ItemLists.FirstList.Add(folderPath)
                                    ItemLists.FourthList.Add(CipherStrings.SecondEmptyFixStart + valueNames(i) + CipherStrings.SecondEmptyFixMiddle + folderPath + ")")
                                    ItemLists.FifthList.Add(CipherStrings.SecondEmptyType)
                                    ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                    ItemLists.SixthList.Add(CipherStrings.SecondEmptyNote)
                                    ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                                End If
                            End If
                        End If
skip2:
                    Catch
                    End Try
                    ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = i
                    ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = folderPath
                Next
            End If
        Catch
        End Try
' Reached on cancel and also after both loops finish normally.
Stop_scan:
        RegistryPathsWorker.CancelAsync()
    End Sub

    ''' <summary>
    ''' Completion of the registry path scan just advances the step sequence.
    ''' </summary>
    Private Sub OnRegistryPathsScanCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        AdvanceScanStep()
    End Sub

    Private Sub OnInstalledPathsScanCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        AdvanceScanStep()
    End Sub

    ''' <summary>
    ''' Deep scan: walks every root key returned by PopulateRootKeys except the one matching
    ''' SkippedRootKey, recursing through each root's whole subtree.
    ''' </summary>
    Private Sub ScanSubKeys(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0
        ScanHelpers.PopulateRootKeys()
        ' The loop runs from 1 to Count inclusive, so RootKeyList is indexed from 1.
        For i As Integer = 1 To ScanHelpers.RootKeyList.Count
            If ScanHelpers.RootKeyList(i).ToString = CipherStrings.SkippedRootKey Then
                Continue For
            End If
            ' An empty keyPath starts at the root itself, and the root's ToString text is used as
            ' its display name in findings.
            ScanKeyValues(CType(ScanHelpers.RootKeyList(i), Microsoft.Win32.RegistryKey), "", ScanHelpers.RootKeyList(i).ToString, True)
            If CancelRequested Then GoTo Stop_scan
        Next
        ' A normal finish returns here, so CancelAsync is called only when a cancel was seen.
        Return
Stop_scan:
        DeepScanWorker.CancelAsync()
    End Sub

    ''' <summary>
    ''' Checks the values of one key, then recurses into each subkey. keyPath is relative to hive
    ''' and grows by one name per level.
    ''' </summary>
    Private Sub ScanKeyValues(ByVal hive As Microsoft.Win32.RegistryKey, ByVal keyPath As String, ByVal rootName As String, ByVal isRoot As Boolean)
        Dim prefix As String
        Dim valueNames() As String
        Dim valueData As String
        Dim subKeys As Object
        ' At the root the prefix stays empty, so children get bare names instead of a leading
        ' backslash.
        If keyPath.Length > 0 Then
            prefix = ScanHelpers.EnsureTrailingBackslash(keyPath)
        Else
            prefix = ""
        End If
        If DDX.Registry.GetAllValues(hive, keyPath, valueNames) Then
            For i As Integer = 0 To valueNames.GetUpperBound(0)
                If CancelRequested Then Return
                Try
                    valueData = DDX.Registry.GetSettingString(hive, keyPath, valueNames(i), False)
                    ' Any value whose data contains the marker is skipped outright.
                    If InStr(valueData, CipherStrings.IgnoredValueMarker, CompareMethod.Binary) Then GoTo exit_loop2
                    ' Only data that mentions the system drive, compared after uppercasing, is
                    ' treated as a possible file path.
                    If InStr(UCase(valueData), DDX.Functions.SystemDrive) Then
                        valueData = ScanHelpers.ResolveExistingPath(valueData)
                        ' Anything shorter than four characters after resolution is skipped, e.g.
                        ' a bare "C:\" of length 3.
                        If Len(valueData) < 4 Then GoTo exit_loop2
                        ' When a 32-bit process runs on 64-bit Windows, paths under the search
                        ' folder are rewritten to the target folder before checking existence. The
                        ' Replace works on the lowercased data, so the stored path becomes
                        ' lowercase too.
                        If DDX.Functions.is32BitOn64 AndAlso InStr(LCase(valueData), LCase(Environment.ExpandEnvironmentVariables(CipherStrings.WowSearchRoot) + CipherStrings.WowSearchFolder)) Then
                            valueData = Replace(LCase(valueData), LCase(Environment.ExpandEnvironmentVariables(CipherStrings.WowReplaceRoot) + CipherStrings.WowReplaceFolder), Environment.ExpandEnvironmentVariables(CipherStrings.WowTargetFolder))
                        End If
                        If Not DDX.Functions.FileExists(ScanHelpers.ResolveExistingPath(valueData)) Then
                            ' Wildcard paths and the excluded key or path fragments leave the Try
                            ' without a finding. Because the text is lowercased first, these
                            ' fragments match only if written in lowercase.
                            If InStr(valueData, "*") > 0 Then Exit Try
                            If InStr(LCase(keyPath), CipherStrings.ExcludedKeyFragment) > 0 Then Exit Try
                            If InStr(LCase(valueData), CipherStrings.ExcludedPathFragment) > 0 Then Exit Try
                            Dim valueName As String
                            ' An empty value name is the key's default value and is shown under
                            ' the default name.
                            If valueNames(i) = "" Then valueName = CipherStrings.DefaultValueName Else valueName = valueNames(i)
                            If Not IsIgnored(ScanHelpers.PendingCount, valueName, valueData, rootName + CipherStrings.IgnoreKeySeparator + keyPath) Then
                                ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1 : ScanHelpers.Categories(0).ErrorCount += 1
                                ' NodeCount here counts findings as well as keys visited (see
                                ' below), so it differs from the value counts used by the other
                                ' scans.
                                ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount += 1
                                ItemLists.ThirdList.Add(valueName)
                                ItemLists.SecondList.Add(rootName + CipherStrings.KeySeparator + keyPath)
                                ItemLists.FirstList.Add(valueData)
                                Dim fixCommand As String = CipherStrings.DeepFixStart + valueName + CipherStrings.DeepFixMiddle + valueData
                                ItemLists.FourthList.Add(fixCommand)
                                ItemLists.FifthList.Add(CipherStrings.DeepType)
                                ItemLists.SeventhList.Add(DDX.Common.RndNum & DDX.Common.RndNum & DDX.Common.RndNum)
                                ItemLists.SixthList.Add(CipherStrings.DeepNote)
                                ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                            End If
                        End If
                    End If
exit_loop2:
                Catch
                End Try
                ' Shows the data of the value just examined as status.
                ScanHelpers.Categories(ScanHelpers.PendingCount).StatusText = valueData
            Next
        End If
        Try
            ' Each key visited adds one node, whether or not it has values or subkeys.
            ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount += 1
            ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = prefix
            ' The key is opened only to list its children and is closed in Finally even when
            ' listing fails.
            Dim subKey As Microsoft.Win32.RegistryKey = hive.OpenSubKey(keyPath)
            Try
                subKeys = CrackSoft.RegExplore.Registry.RegExplorer.GetSubKeys(subKey)
            Finally
                If subKey IsNot Nothing Then subKey.Close()
            End Try
            ' Returns when there is no subkey collection or its checked member reads zero, so leaf
            ' keys end the recursion here.
            If subKeys Is Nothing Then Return
            If CallByName(subKeys, CipherStrings.EmptyCheckMember, CallType.Get) = 0 Then Return
        Catch : End Try
        Try
            ' Subkeys are read through late-bound members named in CipherStrings, counting from 0
            ' to the count minus 1.
            For i As Integer = 0 To CInt(CallByName(subKeys, CipherStrings.LoopCountMember, CallType.Get) - 1)
                If CancelRequested Then Return
                ' A late-bound call to a Strings function is applied to each subkey's name, and
                ' the subkey whose result equals the excluded name is not descended into.
                If NewLateBinding.LateGet(Nothing, GetType(Strings), CipherStrings.NameFunction, New Object() {CallByName(subKeys(i), CipherStrings.NameMember, CallType.Get)}, Nothing, Nothing, Nothing) <> CipherStrings.ExcludedSubKeyName Then
                    ' Recurses with the same hive and root name. The child path is the prefix plus
                    ' the subkey name, e.g. "Software\" plus "Foo".
                    ScanKeyValues(hive, CStr(prefix & CallByName(subKeys(i), CipherStrings.RecurseNameMember, CallType.Get)), rootName, False)
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Saves the deep-scan node count to TotalDeep only after an uncancelled run, so a partial
    ''' count never replaces the stored total.
    ''' </summary>
    Private Sub OnDeepScanCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If Not CancelRequested Then My.Settings.TotalDeep = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
        AdvanceScanStep()
    End Sub

End Class
