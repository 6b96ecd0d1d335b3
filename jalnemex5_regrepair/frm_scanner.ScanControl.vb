' Scans the registry for entries that point at files or folders that no longer exist, then records
' each finding and drives the category-by-category scan shown in RichListView1. ScanActiveCategory
' starts the background worker for the current category when its row is checked, and otherwise
' goes straight to WorkerCompleted. WorkerCompleted marks that row, advances ActiveCategory and
' calls ScanActiveCategory again, so the categories run one after another until category 10 ends
' the run through ScanCompleted or StopScanning ends it through ScanStopped. Each finding adds one
' entry to every Category_* list, so the lists stay parallel by index. ScanCategory(0) accumulates
' totals across all categories, and Timer_GUIUpdater reads the same state to update the status
' bar.
Imports Microsoft.Win32
Imports System.Security
Imports System.Security.AccessControl

Imports BradeLor
Imports BradeLor.VALDETIA

Imports CrackSoft.RegExplore




Partial Public Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on a background thread and checks the two help-file registry keys in turn. Each value's
    ''' name is the file name and its data is the folder, and every pair whose file is missing and
    ''' not on the ignore list becomes one finding.
    ''' </summary>
    Private Sub Scan_HelpFiles_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_HelpFiles.DoWork
        Dim strValue As String
        Dim strKey As String
        Dim hklmKey As Microsoft.Win32.RegistryKey
        hklmKey = Microsoft.Win32.Registry.LocalMachine
        Dim i As Integer
        Dim strValues() As String

        ' Only this category's counters are reset; ScanCategory(0) keeps the running totals from
        ' earlier categories, and this category's node count is added to it below.
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0

        Try

            strKey = "Software\Microsoft\Windows\Help"


            ' When the key can't be read, the loop is skipped and the second key is still tried.
            If DDX.Registry.GetAllValues(hklmKey, strKey, strValues) Then

                ScanCategory(ActiveCategory).TotalNodes = strValues.Length
                ScanCategory(0).TotalNodes = ScanCategory(0).TotalNodes + ScanCategory(ActiveCategory).TotalNodes

                For i = 0 To strValues.GetUpperBound(0)
                    ' Exit Try leaves the outer Try, so a stop request also skips the second key
                    ' and goes straight to CancelAsync.
                    If StopScanning = True Then Exit Try

                    Try
                        ' The empty-string default covers a value with no data, which the next
                        ' line treats as the system32 folder.
                        strValue = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" & strKey, strValues(i), "")

                        ' For example, if GetWinDir returns C:\Windows, an empty entry for x.hlp
                        ' is checked as C:\Windows\system32\x.hlp.
                        If strValue = "" Then strValue = DDX.Common.GetWinDir & "\system32\"

                        ' The path is data and name joined with a backslash added when missing:
                        ' "C:\Help" & "x.hlp" gives "C:\Help\x.hlp".
                        If DDX.Common.FileExists(EnsureTrailingBackslash(strValue) & strValues(i)) = False Then

                            ' isIgnored returns True for entries the user has chosen to ignore, so
                            ' those are neither counted nor recorded.
                            If isIgnored(ActiveCategory, strValues(i), strValue, "HKEY_LOCAL_MACHINE\" & strKey) = False Then
                                ScanCategory(ActiveCategory).TotalErrors += 1
                                ScanCategory(0).TotalErrors += 1

                                ' One item is added to each of the eight Category_* lists, so
                                ' index n in any list refers to the same finding.
                                Category_Values.Add(strValues(i))
                                Category_Keys.Add("HKEY_LOCAL_MACHINE\" & strKey)
                                Category_Data.Add(strValue)

                                Dim strTemp As String
                                strTemp = "Help File:  " & strValues(i) & vbCrLf & vbCrLf
                                strTemp = strTemp & "Points to the missing Help File  (" & strValue & ")"
                                Category_Description.Add(strTemp)
                                Category_Threat.Add("Critical")
                                ' The hash is three RndNum results joined as text.
                                Category_Hash.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())

                                Category_Status.Add("Active")
                                Category_Category.Add(ActiveCategory)


                            End If

                        End If

                    Catch ex As Exception

                    End Try

                    ' CurrentNode is the loop index, and CurrentKey is the last data read, which
                    ' the GUI timer shows in the status bar.
                    ScanCategory(ActiveCategory).CurrentNode = i
                    ScanCategory(ActiveCategory).CurrentKey = strValue

                Next
            End If

            strKey = "Software\Microsoft\Windows\HTML Help"

            ' strValues is refilled by this call; only this key's values are reported, and its
            ' count is not added to TotalNodes.
            If DDX.Registry.GetAllValues(hklmKey, strKey, strValues) Then

                Dim i2 As Integer
                For i2 = 0 To strValues.GetUpperBound(0)
                    If StopScanning = True Then Exit Try
                    Try
                        strValue = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" & strKey, strValues(i2), "")

                        ' As with the first key, empty data means the Windows system32 folder.
                        If strValue = "" Then strValue = DDX.Common.GetWinDir & "\system32\"
                        If DDX.Common.FileExists(EnsureTrailingBackslash(strValue) & strValues(i2)) = False Then

                            If isIgnored(ActiveCategory, strValues(i2), strValue, "HKEY_LOCAL_MACHINE\" & strKey) = False Then
                                ScanCategory(ActiveCategory).TotalErrors += 1
                                ScanCategory(0).TotalErrors += 1

                                Category_Values.Add(strValues(i2))
                                Category_Keys.Add("HKEY_LOCAL_MACHINE\" & strKey)
                                Category_Data.Add(strValue)

                                Dim strTemp As String
                                strTemp = "Help File:  " & strValues(i2) & vbCrLf & vbCrLf
                                strTemp = strTemp & "Points to the missing Help File  (" & strValue & ")"
                                Category_Description.Add(strTemp)
                                Category_Threat.Add("Critical")
                                Category_Hash.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())

                                Category_Status.Add("Active")
                                Category_Category.Add(ActiveCategory)
                            End If
                        End If

                    Catch ex As Exception

                    End Try
                    ScanCategory(ActiveCategory).CurrentNode = i2
                    ScanCategory(ActiveCategory).CurrentKey = strValue

                Next
            End If

        Catch ex As Exception

        End Try

        Scan_HelpFiles.CancelAsync()
    End Sub

    Private Sub Scan_StartupApps_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_StartupApps.DoWork

    End Sub

    Private Sub Scan_SystemExtensions_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_SystemExtensions.DoWork
    End Sub

    ''' <summary>
    ''' Walks the key at strPath under hKey recursively and reports each value whose data names a
    ''' path on the system drive that exists neither as a file nor as a folder. HiveName is the
    ''' prefix used in the reported key path, such as HKEY_LOCAL_MACHINE.
    ''' </summary>
    Private Sub DeepAnalysis(ByVal hKey As Microsoft.Win32.RegistryKey, ByVal strPath As String, ByVal HiveName As String, ByVal mStartProg As Boolean)


        Dim lpSubKeys() As String
        Dim strValue As String

        Dim strCurrentPath2 As String

        ' strCurrentPath2 is the prefix for child key paths: "Software\A" becomes "Software\A\",
        ' while an empty path stays empty so that children of the root are addressed by name
        ' alone.
        If strPath.Length > 0 Then
            strCurrentPath2 = EnsureTrailingBackslash(strPath)
        Else
            strCurrentPath2 = ""
        End If


        ' lpSubKeys holds value names here, not subkey names; subkeys are fetched later through
        ' RegExplorer.
        If DDX.Registry.GetAllValues(hKey, strPath, lpSubKeys) Then

            Dim i2 As Integer
            For i2 = 0 To lpSubKeys.GetUpperBound(0)

                ' Exit Sub also skips the recursion below, so a stop request unwinds every level
                ' of the walk.
                If StopScanning = True Then Exit Sub
                Try
                    ' An error while reading or checking one value is caught at the bottom of the
                    ' loop, so the walk moves on to the next value.
                    strValue = DDX.Registry.GetSettingString(hKey, strPath, lpSubKeys(i2), False)

                    ' ** IF THE VALUE HAS A NULL CHARACTER IT MAY BREAK THE SCANNING CODE - SKIP
                    If InStr(strValue, vbNullChar) <> 0 Then GoTo nxt_i2

                    ' Only data that contains the system drive string is examined further.
                    If InStr(UCase(strValue), DDX.Common.SystemDrive) Then

                        ' Keys whose path contains any of these substrings, and data that contains
                        ' any of the listed folder or vendor names, are never reported.
                        If InStr(LCase(strPath), "controlset") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "internet settings") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "shell folders") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "sidebyside") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "visualstudio") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "currentversion") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "common files") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "xprepairpro5") Then GoTo nxt_i2
                        If InStr(LCase(strPath), "7fix") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "msocache") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "norton") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "symantec") Then GoTo nxt_i2
                        If InStr(LCase(strCurrentPath2), "windows search") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "mcafee") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "trayapp") Then GoTo nxt_i2
                        If InStr(LCase(strValue), "office12") Then GoTo nxt_i2

                        ' GetPathFromString reduces the data to a path before the existence checks
                        ' below.
                        strValue = GetPathFromString(strValue)


                        ' Paths shorter than four characters are skipped; a bare drive root such
                        ' as "C:\" has three and is never reported.
                        If Len(strValue) < 4 Then GoTo nxt_i2
                        If DDX.Common.FileExists(strValue) = True Then GoTo nxt_i2
                        If My.Computer.FileSystem.DirectoryExists(strValue) = True Then GoTo nxt_i2


                        If lpSubKeys(i2) = "Personal Dictionary Path" Then
                            lpSubKeys(i2) = lpSubKeys(i2)
                        End If

                        Dim strTemp2 As String
                        ' An empty value name is the key's default value and is shown as
                        ' "(Default)".
                        If lpSubKeys(i2) = "" Then
                            strTemp2 = "(Default)"
                        Else
                            strTemp2 = lpSubKeys(i2)
                        End If



                        ' ** Check if the result is on the ignore list.
                        If isIgnored(ActiveCategory, strTemp2, strValue, HiveName & "\" & strPath) = True Then GoTo nxt_i2

                        ' Unlike the help-file scan, CurrentNode here counts findings rather than
                        ' values read.
                        ScanCategory(ActiveCategory).CurrentNode += 1
                        ScanCategory(ActiveCategory).TotalErrors += 1
                        ScanCategory(0).TotalErrors += 1

                        ' The key path is recorded with the hive name, for example
                        ' HKEY_CURRENT_USER\Software\A, in the same parallel layout as the other
                        ' scans.
                        Category_Values.Add(strTemp2)
                        Category_Keys.Add(HiveName & "\" & strPath)
                        Category_Data.Add(strValue)

                        Dim strTemp99 As String
                        strTemp99 = "The Registry Value:  " & strTemp2 & vbCrLf & vbCrLf
                        strTemp99 = strTemp99 & "Points to the missing path:  " & strValue
                        Category_Description.Add(strTemp99)
                        Category_Threat.Add("Critical")
                        Category_Hash.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())

                        Category_Status.Add("Active")
                        Category_Category.Add(ActiveCategory)


                    End If

' Every skip jumps here, which is still inside the Try, so control goes past the Catch to the
' update below.
nxt_i2:
                Catch ex As Exception

                End Try

                ' CurrentValue is set for skipped values too, so it tracks the last value read
                ' rather than the last finding.
                ScanCategory(ActiveCategory).CurrentValue = strValue
            Next
        End If

        ' Declared without a type, so the count and name lookups below are late-bound.
        Dim subkeys

        Dim regKey As RegistryKey = Nothing

        Try

            ' Every key visited adds one node to this category and to the overall total, and
            ' CurrentKey lets the timer show how far the walk has gone.
            ScanCategory(ActiveCategory).TotalNodes += 1
            ScanCategory(0).TotalNodes += 1
            ScanCategory(ActiveCategory).CurrentKey = strCurrentPath2

            regKey = hKey.OpenSubKey(strPath)

            'Open the requested registry key
            subkeys = CrackSoft.RegExplore.Registry.RegExplorer.GetSubKeys(regKey)

            ' A key with no subkeys ends this level; Finally still closes regKey on this path.
            If subkeys Is Nothing Then Exit Sub
            If subkeys.count = 0 Then Exit Sub

        Catch ex As Exception

        Finally
            ' The subkey list is taken before the key is closed, and the recursion reopens each
            ' child by path from hKey, so the handle is not needed afterwards.
            If regKey IsNot Nothing Then regKey.Close()
        End Try

        ' If the first block failed before subkeys was assigned, the count lookup here throws into
        ' the empty Catch and this branch of the walk ends.
        Try
            Dim i As Integer

            For i = 0 To subkeys.count - 1
                If StopScanning = True Then Exit Sub
                ' ** Enumerate Sub Keys
                If UCase(subkeys(i).name) = "CLSID" Then
                    ' Subkeys named CLSID, in any letter case, are not entered.
                    Continue For
                End If

                ' Each child is scanned with its full path from hKey, built from strCurrentPath2
                ' plus the subkey name.
                DeepAnalysis(hKey, strCurrentPath2 & subkeys(i).name, HiveName, False)
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Starts the worker for Category only if its row in RichListView1 is checked. An unchecked row
    ''' goes straight to WorkerCompleted, which marks it Skipped and moves on, so the chain keeps
    ''' running.
    ''' </summary>
    Private Sub ScanActiveCategory(ByVal Category As CategoryList)
        Select Case Category
            Case CategoryList.ActiveXDLLCOM
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_ActiveXDLLCOM.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If

            Case CategoryList.AddRemoveProgramEntries
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_AddRemoveProgramEntries.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If

            Case CategoryList.SharedFilesAssemblies
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_SharedFilesAssemblies.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If

            Case CategoryList.RecentlyUsedShortcuts
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_RecentShortcuts.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.FileTypesReferences
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_FileTypes.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.StartupApplications
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_StartupApps.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.SystemExtensions
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_SystemExtensions.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.ApplicationPaths
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_ApplicationPaths.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.FontFiles
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_FontFiles.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.HelpFiles
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_HelpFiles.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


            Case CategoryList.DeepAnalysis
                If RichListView1.Items.Item(Category).Checked = True Then
                    Scan_DeepAnalysis.RunWorkerAsync()
                Else
                    WorkerCompleted()
                End If


        End Select
    End Sub

    ''' <summary>
    ''' Marks the finished category's row with its error count, or with Skipped when it was
    ''' unchecked, and then starts the next category.
    ''' </summary>
    Private Sub WorkerCompleted()
        ' Category 10 is treated as the last: its row is marked the same way and the run ends in
        ' ScanCompleted without advancing.
        If ActiveCategory = 10 Then
            If RichListView1.Items.Item(ActiveCategory).Checked = True Then
                RichListView1.Items.Item(ActiveCategory).SubItems(1).Value = 100
                CType(RichListView1.Items.Item(ActiveCategory).SubItems(2), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Content = "<div style=""hovertextcolor:Green""><a href=""#1"">" & DDX.Common.CommaInteger(ScanCategory(ActiveCategory).TotalErrors) & " Errors</a></div>"
            Else
                RichListView1.Items.Item(ActiveCategory).SubItems(1).Value = 0
                CType(RichListView1.Items.Item(ActiveCategory).SubItems(2), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Content = "<div style=""hovertextcolor:Green""><a href=""#1"">Skipped</a></div>"
            End If
            ScanCompleted()
            Exit Sub
        End If

        ' A stop request is handled before the row is marked, so the current row keeps its
        ' progress state and ScanStopped resets the whole form.
        If StopScanning = True Then
            ScanStopped()
            Exit Sub
        End If


        If RichListView1.Items.Item(ActiveCategory).Checked = True Then
            RichListView1.Items.Item(ActiveCategory).SubItems(1).Value = 100
            CType(RichListView1.Items.Item(ActiveCategory).SubItems(2), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Content = "<div style=""hovertextcolor:Green""><a href=""#1"">" & DDX.Common.CommaInteger(ScanCategory(ActiveCategory).TotalErrors) & " Errors</a></div>"
        Else
            RichListView1.Items.Item(ActiveCategory).SubItems(1).Value = 0
            CType(RichListView1.Items.Item(ActiveCategory).SubItems(2), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Content = "<div style=""hovertextcolor:Green""><a href=""#1"">Skipped</a></div>"
        End If

        ' The index moves to the next row, whose progress cell is shown and reset to zero before
        ' its scan begins.
        ActiveCategory += 1

        CType(RichListView1.Items.Item(ActiveCategory).SubItems(1), LidorSystems.IntegralUI.ObjectBase).Visible = True

        RichListView1.Items.Item(ActiveCategory).SubItems(1).Value = 0

        ScanActiveCategory(ActiveCategory)
    End Sub

    ''' <summary>
    ''' Returns the form to its ready state after a stop request, discarding all findings gathered
    ''' so far.
    ''' </summary>
    Private Sub ScanStopped()
        ActiveCategory = 0
        Timer_GUIUpdater.Enabled = False
        Gif_LoadTimer.Enabled = False
        LoadingGif.ContentImage = Nothing
        ScanningRegistry = False
        RichListView1.CheckBoxes = True
        btn_next.Text = "Begin Scan"
        BarStaticItem1.Caption = "Ready."
        BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' The findings are cleared before StopScanning is reset, so a new scan starts with empty
        ' lists and can run without stopping at once.
        ClearErrorArrays()
        StopScanning = False

        ' Swaps back from the results column to the progress column and hides every row's progress
        ' cell.
        CType(RichListView1.Columns(2), LidorSystems.IntegralUI.Lists.ListBaseColumn).Visible = False
        CType(RichListView1.Columns(1), LidorSystems.IntegralUI.Lists.ListBaseColumn).Visible = True

        Dim i As Integer
        For i = 0 To RichListView1.Items.Count - 1
            CType(RichListView1.Items(i).SubItems(1), LidorSystems.IntegralUI.ObjectBase).Visible = False
        Next i

    End Sub

    ''' <summary>
    ''' Ends a full run: it stops the timers, reports the total from ScanCategory(0) and, when
    ''' errors were found, switches the button to Fix Errors and shows the results column and export
    ''' link.
    ''' </summary>
    Private Sub ScanCompleted()
        ActiveCategory = 0
        Timer_GUIUpdater.Enabled = False
        Gif_LoadTimer.Enabled = False
        LoadingGif.ContentImage = Nothing

        ScanningRegistry = False

        RichListView1.CheckBoxes = True
        StopScanning = False


        BarStaticItem1.Caption = "The scan completed and " & DDX.Common.CommaInteger(ScanCategory(0).TotalErrors) & " errors were found on your system."
        BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If DDX.Common.CommaInteger(ScanCategory(0).TotalErrors) > 0 Then
            btn_next.Text = "Fix Errors"

            CType(RichListView1.Columns(1), LidorSystems.IntegralUI.Lists.ListBaseColumn).Visible = False
            CType(RichListView1.Columns(2), LidorSystems.IntegralUI.Lists.ListBaseColumn).Visible = True
            linklabel_export.Visible = True
        Else
            btn_next.Text = "Begin Scan"
        End If

        ' In one-click mode, repair starts at once and the notification below is not shown.
        If OneClick = True Then
            RepairErrors()
            Exit Sub
        End If

        ' When the Repair_AutoRepair setting is 1, the form closes instead of showing the balloon
        ' tip.
        If DDX.Registry.RegIntegerRead("Settings", "Repair_AutoRepair", 0) = 1 Then
            Me.Close()
            Exit Sub
        End If


        NotifyIcon1.Icon = DDX.Common.ReturnIcon(DDX.Common.GetFileImage("res_16x16_exists.png"))
        NotifyIcon1.Visible = True
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "Registry Scan Complete"

        NotifyIcon1.BalloonTipText = "The scan has completed successfully." & vbCrLf & vbCrLf & DDX.Common.CommaInteger(ScanCategory(0).TotalErrors) & " errors have been discovered.  Click here for more information."
        NotifyIcon1.ShowBalloonTip(1500000)


    End Sub

    ''' <summary>
    ''' Runs on the UI thread and shows the worker's CurrentKey and the overall error count. Any
    ''' error, for example from reading state while a worker changes it, is swallowed so the timer
    ''' keeps running.
    ''' </summary>
    Private Sub Timer_GUIUpdater_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_GUIUpdater.Tick
        Try
            BarStaticItem1.Caption = ScanCategory(ActiveCategory).CurrentKey
            BarStaticItem2.Caption = DDX.Common.CommaInteger(ScanCategory(0).TotalErrors) & " Errors"

            ' The active row's progress value rises by one each tick and wraps from 100 back to 0,
            ' so it moves without reflecting real progress.
            If RichListView1.Items.Item(ActiveCategory).SubItems(1).Value >= 100 Then
                RichListView1.Items.Item(ActiveCategory).SubItems(1).Value = 0
            Else

                RichListView1.Items.Item(ActiveCategory).SubItems(1).Value += 1

            End If

        Catch ex As Exception
        End Try


    End Sub

End Class
