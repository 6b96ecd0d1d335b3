' Scans registry areas on background workers and records each suspected problem in a set of
' parallel lists (values, keys, data, threat, description, hash, status, category), all appended
' in the same order so that one index addresses one finding across every list. The ActiveX and
' uninstall scans reset the active category's counters, walk their subtree, skip anything
' isIgnored finds in the ignored lists, and update the progress fields of ScanCategory. Every
' RunWorkerCompleted handler hands off to WorkerCompleted. IgnoreSelectedItem moves the selected
' finding from the active lists into the ignored lists, writes it under an Ignored registry subkey
' named by its hash, and takes it off the list view and the error counts. Scans check StopScanning
' to end early.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports LidorSystems
Imports BradeLor.VALDETIA.Registry
Imports BradeLor.VALDETIA.ErrorHandler
Imports BradeLor.VALDETIA.Common
Imports Microsoft.Win32
Imports System.IO
Imports LidorSystems.IntegralUI.Lists


Partial Public Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm


    '*******************************************************************
    'NAME: IgnoreSelectedItem
    'DATE: 9/17/2008
    'DESCRIPTION: Adds the objects to the Ignored array
    '*******************************************************************
    Public Sub IgnoreSelectedItem()
        Dim SelectedIndex As Integer
        Dim Hash As String
        Dim SavePath As String
        Dim ActiveCategory As Integer
        Dim ActivescanCategoryName As String

        ' SelectedIndex starts as the list row index but is replaced by the position in
        ' Category_Hash whose hash matches column 11, so the row and the finding lists need not
        ' share order; if no hash matches, the row index is kept.
        SelectedIndex = Me.RichListView1.SelectedItem.Index
        Hash = DirectCast(Me.RichListView1.Items(SelectedIndex).SubItems(11), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text
        ' The category short name in column 10 serves both to find ActiveCategory and as the
        ' Ignored subkey name.
        ActivescanCategoryName = DirectCast(Me.RichListView1.FocusedItem.SubItems(10), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text

        ' The loop keeps the last match; hashes are three random numbers concatenated, so
        ' duplicates are unlikely but not excluded.
        For i As Integer = 0 To Category_Hash.Count - 1
            If Category_Hash(i) = Hash Then
                SelectedIndex = i
            End If
        Next

        ' Only categories 1 through 11 are searched because slot 0 holds the overall totals; with
        ' no match ActiveCategory stays 0.
        For c As Integer = 1 To 11
            If ActivescanCategoryName = ScanCategory(c).CategoryShortName Then
                ActiveCategory = c
            End If
        Next


        ' The ignored copy stores the category as its short name string rather than the numeric
        ' Category_Category entry, because isIgnored compares against
        ' ReturnCategoryStringFromIndex.
        Category_Ignored_Data.Add(Category_Data.Item(SelectedIndex))
        Category_Ignored_Values.Add(Category_Values.Item(SelectedIndex))
        Category_Ignored_Keys.Add(Category_Keys.Item(SelectedIndex))
        Category_Ignored_Description.Add(Category_Description.Item(SelectedIndex))
        Category_Ignored_Threat.Add(Category_Threat.Item(SelectedIndex))
        Category_Ignored_Status.Add(Category_Status.Item(SelectedIndex))
        Category_Ignored_Category.Add(ActivescanCategoryName)
        Category_Ignored_Hash.Add(Category_Hash.Item(SelectedIndex))

        ' All eight lists are removed at the same index to keep them aligned; dropping from only
        ' some would shift later findings onto the wrong keys and data.
        Category_Data.RemoveAt(SelectedIndex)
        Category_Values.RemoveAt(SelectedIndex)
        Category_Keys.RemoveAt(SelectedIndex)
        Category_Description.RemoveAt(SelectedIndex)
        Category_Threat.RemoveAt(SelectedIndex)
        Category_Status.RemoveAt(SelectedIndex)
        Category_Category.RemoveAt(SelectedIndex)
        Category_Hash.RemoveAt(SelectedIndex)

        Dim keyPath As RegistryKey
        keyPath = Registry.CurrentUser

        ' If this hash already names a key under Ignored for the category, random numbers are
        ' drawn until an unused name appears, and the last ignored hash is overwritten so the list
        ' and the registry use the same name.
        If (IsKey(keyPath, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Ignored\" & ActivescanCategoryName & "\" & Hash)) Then
            Do
                Hash = RndNum()
                keyPath = Registry.CurrentUser
            Loop While (IsKey(keyPath, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Ignored\" & ActivescanCategoryName & "\" & Hash) = True)
            Category_Ignored_Hash(Category_Ignored_Hash.Count - 1) = Hash
        End If

        ' The True form of SevenFixRegistry is used here because My.Computer.Registry.SetValue
        ' takes a full key name starting with the hive, whereas IsKey above is given a path
        ' relative to Registry.CurrentUser.
        SavePath = DDX.Common.SevenFixRegistry(True) & "RegistryRepair\Ignored\" & CType(RichListView1.FocusedItem.SubItems(10), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text & "\" & Hash

        ' Columns 4, 5, 6, 7, 9 and 10 supply key, value, data, threat, description and location;
        ' SetValue creates the key if it does not exist, and Status is written as "Ignored"
        ' regardless of the row.
        My.Computer.Registry.SetValue(SavePath, "Key", CType(RichListView1.FocusedItem.SubItems(4), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text, RegistryValueKind.String)
        My.Computer.Registry.SetValue(SavePath, "Value", CType(RichListView1.FocusedItem.SubItems(5), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text, RegistryValueKind.String)
        My.Computer.Registry.SetValue(SavePath, "Data", CType(RichListView1.FocusedItem.SubItems(6), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text, RegistryValueKind.String)
        My.Computer.Registry.SetValue(SavePath, "Threat", CType(RichListView1.FocusedItem.SubItems(7), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text, RegistryValueKind.String)
        My.Computer.Registry.SetValue(SavePath, "Status", "Ignored", RegistryValueKind.String)
        My.Computer.Registry.SetValue(SavePath, "Description", CType(RichListView1.FocusedItem.SubItems(9), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text, RegistryValueKind.String)
        My.Computer.Registry.SetValue(SavePath, "Location", CType(RichListView1.FocusedItem.SubItems(10), LidorSystems.IntegralUI.Lists.ListBaseSubItem).Text, RegistryValueKind.String)

        ' The row is removed and both the overall count (slot 0) and the category count drop by
        ' one.
        RichListView1.Items.RemoveAt(RichListView1.SelectedItem.Index)
        ScanCategory(0).TotalErrors = Val(ScanCategory(0).TotalErrors - 1)
        ScanCategory(ActiveCategory).TotalErrors = Val(ScanCategory(ActiveCategory).TotalErrors - 1)
    End Sub
    '*******************************************************************
    'NAME: isIgnored
    'DATE: 8/11/2008
    'DESCRIPTION: Returns true if item passed can be found in the ignored
    'registry path
    '*******************************************************************
    Private Function isIgnored(ByVal Category As mod_regrepair.CategoryList, ByVal Value As String, ByVal Data As String, ByVal Key As String) As Boolean
        ' A finding counts as ignored only when category name, value, key and data all match the
        ' same ignored entry; with an empty ignored list the result is False.
        For i As Integer = 0 To Category_Ignored_Data.Count - 1
            'look to see if this object is in the Ignored Array
            If Category_Ignored_Category(i) = ReturnCategoryStringFromIndex(Category) Then
                If Category_Ignored_Values(i) = Value And Category_Ignored_Keys(i) = Key And Category_Ignored_Data(i) = Data Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function


    Private Sub Scan_ActiveXDLLCOM_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_ActiveXDLLCOM.DoWork
        Dim keyPath As RegistryKey
        Dim Values, keys As Object
        Dim FilePath1 As String
        Dim TempErr As String

        ' Reads the 32-bit COM class registrations kept under Wow6432Node on 64-bit Windows.
        keyPath = Registry.LocalMachine
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0
        Dim _SubKey = keyPath.OpenSubKey("SOFTWARE\Wow6432Node\Classes\CLSID")
        Dim SubKeys = CrackSoft.RegExplore.Registry.RegExplorer.GetSubKeys(_SubKey)
        If SubKeys.count = 0 Then
            If _SubKey IsNot Nothing Then _SubKey.Close()
            Exit Sub
        End If


        ' TotalNodes is set to the number of CLSID subkeys so progress can be shown as CurrentNode
        ' against it.
        ScanCategory(ActiveCategory).TotalNodes = SubKeys.count

        For i As Integer = 0 To (SubKeys.count - 1)
            If Me.StopScanning = True Then Exit For
            ' The key path includes the hive name because My.Computer.Registry.GetValue needs it;
            ' a missing InProcServer32 key makes GetValue return Nothing, so GetType throws and
            ' the catch falls back to CStr.
            keys = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Classes\CLSID\" & SubKeys(i).name & "\InProcServer32"
            Values = My.Computer.Registry.GetValue(keys, "", "")
            Try
                ' Byte-array defaults are skipped; string defaults fall through unchanged to the
                ' path handling below.
                Select Case Values.GetType().FullName
                    Case "System.Byte[]"
                        Continue For
                    Case "System.String"
                    Case Else
                        Err()
                        FilePath1 = Values.GetType().FullName
                End Select
            Catch ex As Exception
                FilePath1 = CStr(Values)
            End Try

            Try
                ' Quotes are stripped, and a name without a colon is taken as relative to
                ' system32, so "foo.dll" becomes the Windows folder plus "\system32\foo.dll";
                ' empty values and imjpapi.dll entries are skipped.
                FilePath1 = Replace(Values, Chr(34), "")

                If FilePath1 = "" Then Continue For
                If InStr(LCase(Values), "imjpapi.dll") Then Continue For
                If InStr(FilePath1, ":") = 0 Then
                    FilePath1 = BradeLor.VALDETIA.Common.GetWinDir & "\system32\" & FilePath1
                End If

                ' An entry is reported only when the path is neither an existing file nor an
                ' existing directory and isIgnored finds no match; only the overall TotalErrors in
                ' slot 0 is incremented here.
                If My.Computer.FileSystem.FileExists(FilePath1) = False Then
                    If My.Computer.FileSystem.DirectoryExists(FilePath1) = False Then
                        If isIgnored(ActiveCategory, "(Default)", CStr(Values), CStr(keys)) = False Then
                            ScanCategory(0).TotalErrors = ScanCategory(0).TotalErrors + 1
                            Category_Values.Add("(Default)")
                            Category_Keys.Add(keys)
                            Category_Data.Add(Values)
                            Category_Threat.Add("Critical")
                            TempErr = "The Registry Value:  " & SubKeys(i).name & vbCrLf & vbCrLf
                            TempErr &= "Points to a missing file:  " & FilePath1
                            Category_Description.Add(TempErr)
                            ' Each finding gets a hash of three random numbers joined as strings,
                            ' which IgnoreSelectedItem later uses to locate it.
                            Category_Hash.Add(CStr(RndNum()) & CStr(RndNum()) & CStr(RndNum()))
                            Category_Status.Add("Active")
                            Category_Category.Add(ActiveCategory)
                        End If
                    End If
                    ' The progress fields are updated only for entries whose path was not found as
                    ' a file.
                    ScanCategory(ActiveCategory).CurrentNode = i
                    ScanCategory(ActiveCategory).CurrentKey = keys
                    ScanCategory(ActiveCategory).CurrentValue = SubKeys(i).name
                End If
            Catch ex As Exception
            End Try
        Next
        ' The CLSID key is closed after the loop whether it ran to the end or stopped on
        ' StopScanning.
        If _SubKey IsNot Nothing Then _SubKey.Close()
        Me.Scan_ActiveXDLLCOM.CancelAsync()
    End Sub

    Private Sub Scan_ActiveXDLLCOM_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_ActiveXDLLCOM.RunWorkerCompleted
        ' Every worker's completion handler calls WorkerCompleted, so end-of-scan handling lives
        ' in one place.
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_AddRemoveProgramEntries_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_AddRemoveProgramEntries.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_SharedFilesAssemblies_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_SharedFilesAssemblies.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_RecentShortcuts_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_RecentShortcuts.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_FileTypes_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_FileTypes.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_ApplicationPaths_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_ApplicationPaths.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_FontFiles_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_FontFiles.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_HelpFiles_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_HelpFiles.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_StartupApps_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_StartupApps.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_SystemExtensions_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_SystemExtensions.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_DeepAnalysis_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_DeepAnalysis.DoWork
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0
        ' PopulateRootKeyList fills RootKeyList, and DeepAnalysis is called for each root with an
        ' empty subpath and the root's name.
        PopulateRootKeyList()

        ' RootKeyList is indexed from 1. HKEY_USERS is skipped.
        For i As Integer = 1 To RootKeyList.Count
            If RootKeyList(i).ToString = "HKEY_USERS" Then Continue For
            DeepAnalysis(RootKeyList(i), "", RootKeyList(i).ToString, True)
            ' StopScanning is checked here only between roots, after each DeepAnalysis call
            ' returns.
            If Me.StopScanning = True Then
                Me.Scan_DeepAnalysis.CancelAsync()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Scan_DeepAnalysis_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Scan_DeepAnalysis.RunWorkerCompleted
        Call WorkerCompleted()
    End Sub

    Private Sub Scan_AddRemoveProgramEntries_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Scan_AddRemoveProgramEntries.DoWork
        Dim FilePath, UninsPath, DisplayName As String
        Dim TempErr As String
        ' Domain starts each entry at 3 and drops to 2 only when neither UninstallString nor
        ' QuietUninstallString gives a path; a subkey containing "{" or a display name containing
        ' "installshield" resets it to 3, and only entries left below 3 are reported. Example:
        ' "FooApp" with no uninstall strings ends at 2 and is reported, while "{ABC}" with none
        ' ends at 3 and is skipped.
        Const DomainHive = 3
        Dim Domain As Integer = DomainHive
        Dim keyPath As RegistryKey
        Dim SubKeys() As String

        keyPath = Registry.LocalMachine
        ScanCategory(ActiveCategory).TotalErrors = 0
        ScanCategory(ActiveCategory).TotalNodes = 0
        ' GetAllKeys lists the subkeys of the machine-wide Uninstall key; an empty result ends the
        ' scan before any counters change.
        SubKeys = GetAllKeys(keyPath, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\")
        If SubKeys.Length = 0 Then Exit Sub
        ScanCategory(ActiveCategory).TotalNodes = SubKeys.GetUpperBound(0)
        ScanCategory(ActiveCategory).TotalNodes = SubKeys.Length
        ' This scan adds its node count to the overall total in slot 0.
        ScanCategory(0).TotalNodes = ScanCategory(0).TotalNodes + ScanCategory(ActiveCategory).TotalNodes
        If SubKeys.Length > 0 Then
            For i As Integer = 0 To SubKeys.GetUpperBound(0)
                If Me.StopScanning = True Then Exit For
                Domain = DomainHive
                ' Any exception inside the loop body skips only the current entry.
                Try
                    ' Subkeys starting with "KB" or "MSI" are never examined.
                    If Strings.Left(SubKeys(i), 2) = "KB" Then Continue For
                    If Strings.Left(SubKeys(i), 3) = "MSI" Then Continue For
                    UninsPath = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\" & SubKeys(i)

                    FilePath = CStr(My.Computer.Registry.GetValue(UninsPath, "UninstallString", ""))
                    ' A leading quote causes the first and last characters to be dropped; the
                    ' ".exe" cut then keeps text up to one character past the first ".exe", and
                    ' only whether an uninstall string is present is tested, not whether the file
                    ' exists.
                    If Strings.Left(FilePath, 1) = Chr(34) Then
                        FilePath = Strings.Left(FilePath, Len(FilePath) - 1)
                        FilePath = Strings.Right(FilePath, Len(FilePath) - 1)
                    End If
                    If InStr(FilePath, ".exe") Then
                        FilePath = Strings.Left(FilePath, InStr(FilePath, ".exe") + 4)
                    End If
                    If FilePath = "" Then
                        FilePath = CStr(My.Computer.Registry.GetValue(UninsPath, "QuietUninstallString", ""))
                    End If
                    If FilePath = "" Then
                        FilePath = "No Uninstall File Located"
                        Domain -= 1
                    End If

                    ' The subkey name stands in as display name when DisplayName is empty, so the
                    ' InstallShield check always has text to search.
                    DisplayName = My.Computer.Registry.GetValue(UninsPath, "DisplayName", "")
                    If DisplayName = "" Then
                        DisplayName = SubKeys(i)
                    End If
                    If InStr(1, SubKeys(i), "{") Then
                        Domain = DomainHive
                    End If
                    If InStr(LCase(DisplayName), "installshield") Then
                        Domain = DomainHive
                    End If

                    If Domain < DomainHive Then
                        ' Out is cleared before ExportOneKey and then used as the finding's data
                        ' and in the isIgnored check; Mid strips the hive prefix so the path is
                        ' relative to keyPath.
                        Out = ""
                        ExportOneKey(keyPath, Mid(UninsPath, InStr(UninsPath, "\") + 1))
                        If isIgnored(ActiveCategory, SubKeys(i), Out, UninsPath) = False Then
                            ' Unlike the ActiveX scan, this one increments both the category and
                            ' the overall error counts.
                            ScanCategory(ActiveCategory).TotalErrors = ScanCategory(ActiveCategory).TotalErrors + 1
                            ScanCategory(0).TotalErrors = ScanCategory(0).TotalErrors + 1
                            Category_Values.Add(SubKeys(i))
                            Category_Keys.Add(UninsPath)
                            Category_Data.Add(Out)
                            Category_Threat.Add("Critical")
                            TempErr = "Application:  " & SubKeys(i) & vbCrLf & vbCrLf
                            TempErr &= "The necessary files needed to remove this program are missing"
                            Category_Description.Add(TempErr)
                            Category_Hash.Add(CStr(RndNum()) & CStr(RndNum()) & CStr(RndNum()))
                            Category_Status.Add("Active")
                            Category_Category.Add(ActiveCategory)
                        End If
                    End If
                    ScanCategory(ActiveCategory).CurrentNode = i
                    ' CurrentKey is UninsPath with its last segment removed, which is the
                    ' Uninstall key itself, while CurrentValue holds the subkey name.
                    ScanCategory(ActiveCategory).CurrentKey = Strings.Left(UninsPath, InStrRev(UninsPath, "\", -1, CompareMethod.Binary) - 1)
                    ScanCategory(ActiveCategory).CurrentValue = SubKeys(i)
                Catch ex As Exception
                End Try
            Next
        End If
        ' CancelAsync is called once the loop ends, whether it finished or stopped on
        ' StopScanning.
        Me.Scan_AddRemoveProgramEntries.CancelAsync()
    End Sub

End Class
