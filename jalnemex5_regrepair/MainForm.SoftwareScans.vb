' Runs three registry scans as BackgroundWorker DoWork handlers and shows their progress on the
' form. Each scan opens a key under HKEY_LOCAL_MACHINE, choosing the Wow64 key name whenever
' is32BitOn64 returns True, and checks every entry in it. For each finding that IsExcluded does
' not reject, the scan appends one element to each of the eight ItemLists lists, which keeps the
' lists index-aligned. Progress is shared through ScanHelpers.Categories, indexed by
' ScanHelpers.PendingCount, and through the three public bar-position fields that
' UpdateProgressDisplay reads. Each DoWork handler calls CancelAsync on its worker, and each
' completion handler calls AdvanceScanStep.
Imports BradeLor
Imports BradeLor.VALDETIA.Functions
Imports System.ComponentModel
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each field is written as a loop index by one scan: First by ScanInstalledSoftware, Second by
    ''' ScanUninstallEntries, Third by ScanSharedDlls. UpdateProgressDisplay reads them for steps 0,
    ''' 1 and 2 respectively.
    ''' </summary>
    Public FirstBarPosition, SecondBarPosition, ThirdBarPosition As Integer

    ''' <summary>
    ''' Shows the SearchText of the current category and the combined error count held in
    ''' Categories(0). It then reveals the bar for the step in PendingCount and scales that bar to
    ''' the category's NodeCount. The outer empty Catch means any failure, such as PendingCount
    ''' lying outside Categories, leaves the display unchanged for this call.
    ''' </summary>
    Private Sub UpdateProgressDisplay(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CurrentKeyItem.Caption = ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText
            ErrorCountItem.Caption = DDX.Common.CommaInteger(ScanHelpers.Categories(0).ErrorCount, 0) & CipherStrings.ErrorCountSuffix
            Select Case ScanHelpers.PendingCount
                Case 0
                    ProgressBar1.Visible = True
                    Try
                        ProgressBar1.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar1.Position = FirstBarPosition
                    Catch ex As Exception
                        ' If either assignment throws, the bar is drawn full rather than left at a
                        ' stale position.
                        ProgressBar1.Position = ProgressBar1.Properties.Maximum
                    End Try
                Case 1
                    ProgressBar10.Visible = True
                    Try
                        ProgressBar10.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar10.Position = SecondBarPosition
                    Catch ex As Exception
                        ProgressBar10.Position = ProgressBar10.Properties.Maximum
                    End Try
                Case 2
                    ProgressBar9.Visible = True
                    Try
                        ProgressBar9.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar9.Position = ThirdBarPosition
                    Catch ex As Exception
                        ProgressBar9.Position = ProgressBar9.Properties.Maximum
                    End Try
                Case 3
                    ProgressBar8.Visible = True
                    Try
                        ProgressBar8.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ' From step 3 to step 8 the position comes from the category's
                        ' SelectedCount instead of one of the form's position fields.
                        ProgressBar8.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount
                    Catch ex As Exception
                        ProgressBar8.Position = ProgressBar8.Properties.Maximum
                    End Try
                Case 4
                    ProgressBar7.Visible = True
                    Try
                        ProgressBar7.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar7.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount
                    Catch ex As Exception
                        ProgressBar7.Position = ProgressBar7.Properties.Maximum
                    End Try
                Case 5
                    ProgressBar6.Visible = True
                    Try
                        ProgressBar6.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar6.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount
                    Catch ex As Exception
                        ProgressBar6.Position = ProgressBar6.Properties.Maximum
                    End Try
                Case 6
                    ProgressBar5.Visible = True
                    Try
                        ProgressBar5.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar5.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount
                    Catch ex As Exception
                        ProgressBar5.Position = ProgressBar5.Properties.Maximum
                    End Try
                Case 7
                    ProgressBar4.Visible = True
                    Try
                        ProgressBar4.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar4.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount
                    Catch ex As Exception
                        ProgressBar4.Position = ProgressBar4.Properties.Maximum
                    End Try
                Case 8
                    ProgressBar3.Visible = True
                    Try
                        ProgressBar3.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                        ProgressBar3.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount
                    Catch ex As Exception
                        ProgressBar3.Position = ProgressBar3.Properties.Maximum
                    End Try
                Case 9
                    ProgressBar2.Visible = True
                    Try
                        ' The final step measures NodeCount against the TotalDeep setting. For
                        ' example, a TotalDeep of 2000 and a NodeCount of 500 gives a bar one
                        ' quarter full.
                        ProgressBar2.Properties.Maximum = My.Settings.TotalDeep
                        ProgressBar2.Position = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                    Catch ex As Exception
                        ProgressBar2.Properties.Maximum = ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                    End Try
            End Select
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resets the current category's counters and lists the subkeys of the software key. For each
    ''' subkey it builds a registry path and reads that key's default value. A string value is
    ''' treated as a file path, and when neither a file nor a directory exists there, a finding is
    ''' recorded.
    ''' </summary>
    Private Sub ScanInstalledSoftware(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim rootKey As RegistryKey
        Dim filePath As String
        rootKey = Registry.LocalMachine
        ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0
        Dim baseKey As RegistryKey
        If is32BitOn64() Then
            baseKey = rootKey.OpenSubKey(CipherStrings.SoftwareKeyWow64)
        Else
            baseKey = rootKey.OpenSubKey(CipherStrings.SoftwareKey)
        End If
        Dim subKeys
        ' The result is late-bound because subKeys has no declared type, so its count, total,
        ' length and item members are read through CallByName using names held in CipherStrings.
        subKeys = CrackSoft.RegExplore.Registry.RegExplorer.GetSubKeys(baseKey)
        ' With a count of zero nothing is scanned, NodeCount stays 0, and control goes straight to
        ' closing the key.
        If CallByName(subKeys, CipherStrings.CountMember, CallType.Get) = 0 Then
        Else
            ' NodeCount for progress comes from one member while the loop bound comes from
            ' another, so the two are read independently.
            ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = CallByName(subKeys, CipherStrings.TotalMember, CallType.Get)
            For index As Integer = 0 To CallByName(subKeys, CipherStrings.LengthMember, CallType.Get) - 1
                ' The position is set before the cancel check, so the display still reflects the
                ' index reached when the loop stops.
                FirstBarPosition = index
                ' Cancellation is polled once per subkey. Leaving the loop still closes baseKey
                ' and calls CancelAsync.
                If CancelRequested = True Then Exit For
                Dim keyPath As Object
                If is32BitOn64() Then
                    keyPath = CipherStrings.Wow64PathPrefix & CallByName(subKeys(index), CipherStrings.Wow64NameMember, CallType.Get) & CipherStrings.Wow64PathSuffix
                Else
                    keyPath = CipherStrings.PathPrefix & CallByName(subKeys(index), CipherStrings.NameMember, CallType.Get) & CipherStrings.PathSuffix
                End If
                Dim keyValue As Object
                ' An empty value name reads the key's default value, and "" is returned when that
                ' value is absent.
                keyValue = My.Computer.Registry.GetValue(keyPath, "", "")
                Try
                    ' The subkey is chosen by the runtime type name of the value. The skipped type
                    ' moves on to the next subkey, a string jumps to CheckPath, and any other type
                    ' or exception also reaches CheckPath after the Select.
                    Select Case keyValue.GetType.FullName
                        Case CipherStrings.SkippedTypeName
                            Continue For
                        Case CipherStrings.StringTypeName
                            GoTo CheckPath
                        Case Else
                            Err()
                            filePath = keyValue.GetType.FullName
                    End Select
                Catch ex As Exception
                    filePath = keyValue
                End Try
CheckPath:
                Try
                    ' Quotes are removed from the path. An empty result skips the subkey without
                    ' touching the progress fields.
                    filePath = Replace(keyValue, CipherStrings.QuoteText, "")
                    If filePath = "" Then Continue For
                    ' A path with no colon has no drive, so it is prefixed with the expanded
                    ' system folder. That folder is Wow64SystemFolder, or SystemRootVariable plus
                    ' System32Folder. For example, a bare file name becomes that folder followed
                    ' by the name.
                    If InStr(filePath, ":") = 0 Then
                        If is32BitOn64() Then
                            filePath = Environment.ExpandEnvironmentVariables(CipherStrings.Wow64SystemFolder) & filePath
                        Else
                            filePath = Environment.ExpandEnvironmentVariables(CipherStrings.SystemRootVariable) & CipherStrings.System32Folder & filePath
                        End If
                    ElseIf is32BitOn64() AndAlso InStr(LCase(filePath), LCase(Environment.ExpandEnvironmentVariables(CipherStrings.ProgramFilesVariable) & CipherStrings.ProgramFilesSeparator)) Then
                        ' Under 32-bit-on-64 the program files prefix is swapped for the expanded
                        ' x86 folder. Because the replace runs on LCase(filePath), the rest of the
                        ' path comes back lowercased.
                        filePath = Replace(LCase(filePath), LCase(Environment.ExpandEnvironmentVariables(CipherStrings.ProgramFilesLookup) & CipherStrings.ProgramFilesLookupSeparator), Environment.ExpandEnvironmentVariables(CipherStrings.ProgramFilesX86Variable))
                    End If
                    ' A finding needs both a missing file and a missing directory. The progress
                    ' fields below are updated only when no file exists at the path, even if a
                    ' directory does.
                    If Not My.Computer.FileSystem.FileExists(filePath) Then
                        If My.Computer.FileSystem.DirectoryExists(filePath) = False Then
                            If IsExcluded(ScanHelpers.PendingCount, CipherStrings.ExclusionName, keyValue, keyPath) = False Then
                                ' Only the combined count in Categories(0) is incremented here,
                                ' while the other two scans also increment the current category's
                                ' count.
                                ScanHelpers.Categories(0).ErrorCount += 1
                                ItemLists.ThirdList.Add(CipherStrings.MissingFileName)
                                ItemLists.SecondList.Add(keyPath)
                                ItemLists.FirstList.Add(keyValue)
                                ItemLists.FifthList.Add(CipherStrings.MissingFileType)
                                Dim fixCommand As String
                                ' The fix command combines the subkey's FixKeyMember with fixed
                                ' CipherStrings parts and ends with the rewritten filePath, not
                                ' the raw registry value.
                                fixCommand = CipherStrings.FixCommandPrefix & CallByName(subKeys(index), CipherStrings.FixKeyMember, CallType.Get) & CipherStrings.FixCommandMiddle & CipherStrings.FixCommandValue
                                fixCommand += CipherStrings.FixCommandData & filePath
                                ItemLists.FourthList.Add(fixCommand)
                                ' Three RndNum results are concatenated into one string per
                                ' finding.
                                ItemLists.SeventhList.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())
                                ItemLists.SixthList.Add(CipherStrings.MissingFileNote)
                                ' Storing PendingCount lets every finding be traced back to the
                                ' scan step that produced it.
                                ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                            End If
                        End If
                        ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = index
                        ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = keyPath
                        ScanHelpers.Categories(ScanHelpers.PendingCount).StatusText = CallByName(subKeys(index), CipherStrings.StatusMember, CallType.Get)
                    End If
                Catch ex As Exception
                End Try
            Next
        End If
        ' Only the subkey opened here is closed. The Registry.LocalMachine root is left open.
        If baseKey IsNot Nothing Then baseKey.Close()
        InstalledSoftwareWorker.CancelAsync()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Runs after the DoWork handler returns and hands control to AdvanceScanStep.
    ''' </summary>
    Private Sub OnInstalledSoftwareScanCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        AdvanceScanStep()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Lists the uninstall subkeys and skips names that start with HiddenKeyPrefix or
    ''' SystemKeyPrefix. Each remaining entry is scored by validity, which starts at 3. An entry is
    ''' reported only if its score ends below 3.
    ''' </summary>
    Private Sub ScanUninstallEntries(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim rootKey As RegistryKey
        Dim keyPath As String
        Dim keyNames As String()
        Dim validity As Integer = 3
        rootKey = Registry.LocalMachine
        ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0
        If is32BitOn64() Then
            keyNames = DDX.Registry.GetAllKeys(rootKey, CipherStrings.UninstallKeyWow64)
        Else
            keyNames = DDX.Registry.GetAllKeys(rootKey, CipherStrings.UninstallKey)
        End If
        ' With no subkeys the method returns before CancelAsync is reached, and both NodeCount
        ' totals stay unchanged.
        If keyNames.Length = 0 Then Exit Sub
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = keyNames.GetUpperBound(0)
        ' Length overwrites the upper bound set just above. This value is also added to
        ' Categories(0).NodeCount.
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = keyNames.Length
        ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
        If keyNames.Length > 0 Then
            Dim index As Integer
            For index = 0 To keyNames.GetUpperBound(0)
                SecondBarPosition = index
                If CancelRequested = True Then Exit For
                ' The score must be reset for every key because an earlier key may have lowered
                ' it.
                validity = 3
                Try
                    ' Keys skipped by these prefix checks also skip the progress updates at the
                    ' bottom of the loop.
                    If Left(keyNames(index), 2) = CipherStrings.HiddenKeyPrefix Then Continue For
                    If Left(keyNames(index), 3) = CipherStrings.SystemKeyPrefix Then Continue For
                    If is32BitOn64() Then
                        keyPath = CipherStrings.UninstallPathWow64 & keyNames(index)
                    Else
                        keyPath = CipherStrings.UninstallPath & keyNames(index)
                    End If
                    Dim displayIcon As String
                    Dim displayName As String
                    ' displayName first holds the UninstallStringValue. If that value starts with
                    ' QuoteChar, its first and last characters are dropped, so a 12-character
                    ' value becomes 10 characters.
                    displayName = My.Computer.Registry.GetValue(keyPath, CipherStrings.UninstallStringValue, "")
                    If Left(displayName, 1) = CipherStrings.QuoteChar Then
                        displayName = Left(displayName, Len(displayName) - 1)
                        displayName = Right(displayName, Len(displayName) - 1)
                    End If
                    If InStr(displayName, CipherStrings.ExeMarker) Then
                        ' The string is cut just past ExeMarkerEnd. If that marker is found at
                        ' position 10, the first 14 characters are kept.
                        displayName = Left(displayName, InStr(displayName, CipherStrings.ExeMarkerEnd) + 4)
                    End If
                    If displayName = "" Then
                        displayName = My.Computer.Registry.GetValue(keyPath, CipherStrings.DisplayNameValue, "")
                    End If
                    ' The entry loses a point only when both the uninstall string and
                    ' DisplayNameValue are empty.
                    If displayName = "" Then
                        displayName = CipherStrings.UnknownProgram
                        validity -= 1
                    End If
                    displayIcon = My.Computer.Registry.GetValue(keyPath, CipherStrings.DisplayIconValue, "")
                    If displayIcon = "" Then
                        ' With no DisplayIconValue, the key name stands in as the icon text for
                        ' the marker test below.
                        displayIcon = keyNames(index)
                    End If
                    ' A "{" in the key name, or InstallerMarker in the icon text, restores the
                    ' score to 3. Such entries are never reported even when they have no name.
                    If InStr(1, keyNames(index), "{") Then
                        validity = 3
                    End If
                    If InStr(LCase(displayIcon), CipherStrings.InstallerMarker) Then
                        validity = 3
                    End If
                    If validity < 3 Then
                        ' The export text is cleared before IsExcluded runs for this entry.
                        ScanHelpers.RegistryExportText = ""
                        If IsExcluded(ScanHelpers.PendingCount, keyNames(index), keyPath, keyPath) = False Then
                            ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                            ScanHelpers.Categories(0).ErrorCount += 1
                            ItemLists.ThirdList.Add(keyNames(index))
                            ItemLists.SecondList.Add(keyPath)
                            ItemLists.FirstList.Add(keyPath)
                            ItemLists.FifthList.Add(CipherStrings.UninstallEntryType)
                            Dim fixCommand As String
                            fixCommand = CipherStrings.UninstallFixPrefix & keyNames(index) & CipherStrings.UninstallFixSuffix
                            fixCommand += CipherStrings.UninstallFixEnd
                            ItemLists.FourthList.Add(fixCommand)
                            ItemLists.SeventhList.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())
                            ItemLists.SixthList.Add(CipherStrings.UninstallEntryNote)
                            ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                        End If
                    End If
                    ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = index
                    ' SearchText keeps keyPath up to, but not including, its last KeySeparator,
                    ' which is the parent key path.
                    ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = Left(keyPath, InStrRev(keyPath, CipherStrings.KeySeparator) - 1)
                    ScanHelpers.Categories(ScanHelpers.PendingCount).StatusText = keyNames(index)
                Catch ex As Exception
                End Try
            Next
        End If
        ' Reached after the loop finishes or is cancelled, but not after the early return for an
        ' empty list.
        UninstallWorker.CancelAsync()
    End Sub
    ''' <summary>
    ''' Runs after the uninstall scan finishes and calls AdvanceScanStep.
    ''' </summary>
    Private Sub OnUninstallScanCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        AdvanceScanStep()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Reads every value name under the shared DLLs key, each one a file path. If no file exists
    ''' there, a finding is recorded with the value's data as the reference count. The counters are
    ''' reset before the read, so a failed read leaves them at 0.
    ''' </summary>
    Private Sub ScanSharedDlls(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim rootKey As Microsoft.Win32.RegistryKey
        Dim keyName As String
        Dim valueNames As String()
        rootKey = Microsoft.Win32.Registry.LocalMachine
        If is32BitOn64() Then
            keyName = CipherStrings.SharedDllsKeyWow64
        Else
            keyName = CipherStrings.SharedDllsKey
        End If
        ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
        ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0
        Try
            ' When this returns True, valueNames holds the value names the loop walks. When it
            ' returns False, nothing is counted.
            If DDX.Registry.GetAllValues(rootKey, keyName, valueNames) = True Then
                ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = valueNames.Length
                ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount
                For index As Integer = 0 To valueNames.GetUpperBound(0)
                    ThirdBarPosition = index
                    ' Exit Try leaves the outer Try, which ends the whole loop and goes on to
                    ' CancelAsync.
                    If CancelRequested = True Then Exit Try
                    Try
                        If FileExists(valueNames(index)) = False Then
                            Dim fileName As String
                            Dim refCount As Long
                            Dim fixCommand As String
                            ' Only the first character is uppercased, so "c:\x.dll" becomes
                            ' "C:\x.dll". An empty name makes Right throw, and the inner Catch
                            ' skips that entry.
                            fileName = UCase(Left(valueNames(index), 1)) & Right(valueNames(index), Len(valueNames(index)) - 1)
                            ' Falls back to 1 when the value cannot be read, and the result is
                            ' stored as a Long.
                            refCount = My.Computer.Registry.GetValue(CipherStrings.LocalMachineRoot & keyName, valueNames(index), 1)
                            ' The reference count is passed to IsExcluded as the value being
                            ' checked, along with the full key path.
                            If IsExcluded(ScanHelpers.PendingCount, fileName, refCount, CipherStrings.ExclusionRoot & keyName) = False Then
                                ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
                                ScanHelpers.Categories(0).ErrorCount += 1
                                fixCommand = CipherStrings.SharedDllFixPrefix & fileName & CipherStrings.SharedDllFixMiddle
                                fixCommand += CipherStrings.SharedDllFixEnd
                                ItemLists.ThirdList.Add(fileName)
                                ItemLists.SecondList.Add(CipherStrings.SharedDllKeyRoot & keyName)
                                ItemLists.FirstList.Add(refCount)
                                ItemLists.FourthList.Add(fixCommand)
                                ItemLists.FifthList.Add(CipherStrings.SharedDllType)
                                ItemLists.SeventhList.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())
                                ItemLists.SixthList.Add(CipherStrings.SharedDllNote)
                                ItemLists.EighthList.Add(ScanHelpers.PendingCount)
                            End If
                        End If
                        ' Progress is updated for every entry that did not throw, whether or not
                        ' it was reported.
                        ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = index
                        ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = valueNames(index)
                    Catch ex As Exception
                    End Try
                Next
            End If
        Catch ex As Exception
        End Try
        ' Also reached after a cancellation or a failure in GetAllValues.
        SharedDllWorker.CancelAsync()
    End Sub
    ''' <summary>
    ''' Runs after the shared DLL scan finishes and calls AdvanceScanStep.
    ''' </summary>
    Private Sub OnSharedDllScanCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        AdvanceScanStep()
        Exit Sub
    End Sub

End Class
