' Builds the startup-entry list shown in the main form and runs the form's load sequence.
' OnFormLoad loads the settings store and paints the window, then calls LoadEntries. LoadEntries
' resets the shared EntryStore and both icon lists, fills them from three Run registry keys and
' from the user and common startup folders, and appends items from a saved list of disabled
' entries before calling PopulateList. Every entry is one item in each of EntryStore's sixteen
' parallel lists, so the same index identifies it everywhere, and AddEntry and the loop in
' LoadEntries keep that alignment. Settings go through ReadSetting and WriteSetting over _state,
' and UpdateBanner sets the banner for an entry's kind and location.
Imports BradeLor
Imports BradeLor.VALDETIA.Functions
Imports LidorSystems.IntegralUI.Lists

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "VARIABLES DECLARATION"

    ''' <summary>
    ''' Declared WithEvents so that handlers in the form can attach to these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanelHost As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockContainer As DevExpress.XtraBars.Docking.ControlContainer

    ''' <summary>
    ''' Banner controls whose image and two texts UpdateBanner replaces together.
    ''' </summary>
    Friend WithEvents BannerPanel As System.Windows.Forms.Panel
    Friend WithEvents StatusPicture As System.Windows.Forms.PictureBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SettingsButton As DevExpress.XtraBars.BarButtonItem


    ''' <summary>
    ''' OnFormLoad points this browser at an address from Messages and ignores any navigation error.
    ''' </summary>
    Friend WithEvents HelpBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AboutButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButton As DevExpress.XtraBars.BarButtonItem

#End Region

#Region "case programming"

    ''' <summary>
    ''' Rebuilds the entry set from scratch: the icon lists and EntryStore are emptied first, so
    ''' scanned entries come before the saved disabled ones. Under On Error Resume Next a failing
    ''' statement is skipped and the next one runs, so a missing saved-list file or an empty list
    ''' does not stop the form from loading.
    ''' </summary>
    Private Sub LoadEntries()
        On Error Resume Next

        SmallImageList.Images.Clear()
        LargeImageList.Images.Clear()
        EntryStore.Reset()
        ' Registry entries are added before folder shortcuts, which fixes their order in the list.
        ScanRegistry()
        ScanDirectories()

        Dim df() As String
        Dim sText As String = AppPath() & Messages._LOCATION_APPMGR_DISABLED
        ' Each line of the saved list is split into fields: 0 type, 1 section, 2 entry name, 3
        ' path, 4 file, 5 location.
        Dim lines() As String = Split(My.Computer.FileSystem.ReadAllText(sText), Messages.AppEnter, , CompareMethod.Binary)
        ' Without a saved list there are no lines, and the loop must not be entered.
        If lines Is Nothing Then lines = New String() {""}

        ' The upper bound minus one leaves out the last piece of the split. For example, two saved
        ' lines that each end in the separator split into three pieces, the last one empty, and
        ' only the first two are read.
        For ik = 0 To lines.GetUpperBound(0) - 1
            df = Split(lines(ik), Messages.AppSep, , CompareMethod.Binary)
            ' The key is added first so that every list filled below takes the same index for this
            ' entry.
            EntryStore.EntryList.Add(MD5File(df(4)))

            With EntryStore

                .FilePathList.Add(df(4))
                .CommandList.Add(df(3))
                ' Fields the saved line does not carry are stored as empty strings so that each
                ' parallel list still grows by one.
                .Argument.Add("")
                .PublisherList.Add(df(5))
                .appUsersList.Add("")

                ' A missing file throws here; the name must not stay from the line before.
                Dim sFileDescription As String = ""
                sFileDescription = FileVersionInfo.GetVersionInfo(df(4)).FileDescription()
                If sFileDescription = "" Then sFileDescription = df(2)
                .NameList.Add(sFileDescription)

                ' The section field fills both the source list and the section list.
                .Sources.Add(df(1))
                .SectionList.Add(df(1))
                ' Only the small list's Extract result is stored. The large list is extracted
                ' right after, in the same order as in both scans.
                .ImageList.Add(Extract(SmallImageList, df(4)))
                Extract(LargeImageList, df(4))
                .Details.Add("")
                ' Saved entries are marked "0", while both scans pass 1 through AddEntry.
                .CheckList.Add("0")
                .ValueNameList.Add(df(2))
                .TypeList.Add(df(0))
                .Comments.Add("")
                .FileNames.Add("")
            End With
        Next

        PopulateList()
        ' With no entries, selecting item 0 fails and On Error Resume Next skips it.
        ItemList.Items.Item(0).Selected = True

    End Sub

    ''' <summary>
    ''' Settings are loaded before anything reads them. Show and DoEvents paint the window with the
    ''' busy cursor before the slower scan in LoadEntries runs.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _state.Load(AppPath() & Messages.SettingsFile, False)
        Me.Icon = ImageResources.AppIcon
        Me.Cursor = Cursors.AppStarting
        Me.Show()
        Application.DoEvents()
        LoadEntries()

        Me.Cursor = Cursors.Arrow
        Try
            HelpBrowser.Navigate(Messages.WebURL)
        Catch ex As Exception
        End Try

        ' The loop repeats only when the about dialog closes with OK, which reruns the
        ' registration check and draws a new random number. A registered copy leaves at once, as
        ' does an unregistered copy whose draw is not 3 or 5, or a dialog closed any other way.
        Do
            If Not LicenseCheck.IsRegistered(CStr(ReadSetting(Messages.AppIDSec, Messages.AppRegID)), CStr(ReadSetting(Messages.AppLicenseSec, Messages.AppRegForm))) Then
                EvalItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                EvalItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                EvalItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                Me.Text = Messages.AppTtlEval
                Me.Show()
                Dim r As Integer = GetRandom()
                ' For example, a draw of 4 skips the dialog and ends the loop, while 3 or 5 shows
                ' it with the shared settings store.
                If r = 3 Or r = 5 Then
                    Dim f As New frm_about()
                    f.ini = _state
                    Select Case f.ShowDialog()
                        Case DialogResult.OK
                        Case DialogResult.Cancel
                            Exit Do
                        Case Else
                            Exit Do
                    End Select
                Else
                    Exit Do
                End If
            Else
                EvalItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                EvalItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                EvalItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                Me.Text = Messages.AppTtl
                Exit Do
            End If

        Loop
    End Sub

    ''' <summary>
    ''' No return type is declared, so the value comes back as Object, and callers such as
    ''' OnFormLoad convert it with CStr.
    ''' </summary>
    Function ReadSetting(ByVal sSection As String, ByVal sKey As String)
        Return _state.GetKeyValue(sSection, sKey)
    End Function

    ''' <summary>
    ''' Boolean text is stored as digits: "True" becomes "1" and "False" becomes "0", with the
    ''' number turned back into text because sValue is a String. Any other value is written
    ''' unchanged.
    ''' </summary>
    Sub WriteSetting(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)
        If sValue = "False" Then sValue = 0
        If sValue = "True" Then sValue = 1
        _state.SetKeyValue(sSection, sKey, sValue)
    End Sub

    ''' <summary>
    ''' The counter runs from 0 to 4, but only 0, 2 and 4 scan, in that order: the current user's
    ''' Run key, the machine Run key, then the machine's Wow6432 Run key with isWowKey set. Counts 1
    ''' and 3 do nothing.
    ''' </summary>
    Private Sub ScanRegistry()
        Dim ftr As Integer = 0
        Do
            Select Case ftr
                Case 0
                    ScanRegistryKey(Microsoft.Win32.Registry.CurrentUser, EntryStore.RunKey)
                Case 2
                    ScanRegistryKey(Microsoft.Win32.Registry.LocalMachine, EntryStore.RunKey)
                Case 4
                    ScanRegistryKey(Microsoft.Win32.Registry.LocalMachine, EntryStore.RunWow6432Key, True)
            End Select
            ftr = ftr + 1
        Loop Until ftr = 5
    End Sub

    ''' <summary>
    ''' Adds one entry for each value under keyPath whose ToString is not empty. If listing the
    ''' values throws, colReg stays Nothing and the key adds nothing.
    ''' </summary>
    Private Sub ScanRegistryKey(ByVal hive As Microsoft.Win32.RegistryKey, ByVal keyPath As String, Optional ByVal isWowKey As Boolean = False)
        Dim folder, fileName, arguments, longCommand, command, description, linkPath, filePath As String

        Dim subkey As String = keyPath   '<- SubKeyName

        Dim colReg As List(Of CrackSoft.RegExplore.Registry.RegValue)
        Try
            colReg = CrackSoft.RegExplore.Registry.RegExplorer.GetSubKeyValues(hive, keyPath)
        Catch ex As Exception
        End Try

        If colReg IsNot Nothing AndAlso colReg.Count <> 0 Then
            Dim pcd As String
            For n As Integer = 0 To colReg.Count - 1
                If colReg(n).ToString <> "" Then   '<- verification if exist data Value
                    ' The value's data is read again through its full key name, which is the hive
                    ' name plus a separator plus the key path. A missing value gives an empty
                    ' string.
                    Dim colValue As String = My.Computer.Registry.GetValue(hive.Name & Messages.AppPathSub & subkey, colReg(n).Name, "")

                    ' The folder, fileName, description, command, linkPath and filePath used below
                    ' are the variables passed to this call.
                    EntryStore.ProcessReg(colValue, folder, fileName, arguments, longCommand, command, description, linkPath, filePath)

                    Dim pth As String = colValue
                    Dim hiveName As String = EntryStore.GetHiveName(hive)
                    Dim subKeyPath As String = subkey
                    Dim lbl As String
                    ' The description is used as the label; with none, the registry value's own
                    ' name is shown.
                    If description <> "" Then lbl = description Else lbl = colReg(n).Name
                    Dim registry_type As String = filePath
                    Dim s1 As String = command

                    ' When the lowercased command holds the AppCmdL text, ProcessReg runs again on
                    ' the trimmed command, so the icon path and file fields below come from that
                    ' inner command.
                    Dim SARGVER = InStr(LCase(s1), Messages.AppCmdL)
                    If SARGVER <> 0 Then
                        If EntryStore.ProcessReg(Trim(s1), folder, fileName, arguments, longCommand, command, description, linkPath, filePath) = True Then
                            pcd = ""
                        End If
                    End If
                    ' Small and large icons use different separators between folder and file name,
                    ' and the small list's index is what gets stored.
                    Dim fileIDI As Integer = Extract(SmallImageList, folder & Messages.AppNameSep & fileName)
                    Extract(LargeImageList, folder & Messages.AppNameSepLarge & fileName)
                    Dim extPort As String = Messages.AppNone
                    Dim registry_desc As String = linkPath
                    Dim svc As String = MD5File(registry_type)
                    Dim entryType As String = Messages.AppCMDReg
                    ' The current-user check comes last, so it decides the type for that hive.
                    ' isWowKey only changes the type of a machine key.
                    If isWowKey Then entryType = Messages._TYPE_HKLM_WOW
                    If hive Is Microsoft.Win32.Registry.CurrentUser Then entryType = Messages._TYPE_HKCU
                    ' In the AddEntry call below, the raw value data goes in as the command and
                    ' the processed command as the argument. linkPath is the publisher, AppNone
                    ' fills users, the hive name is the source, the key path is the section, and
                    ' the value name is the entry name.
                    Dim paths As String = ""
                    Dim extSize As String = ""
                    Dim extLnk As String = colReg(n).Name


                    '====FILL DATA
                    AddEntry(fileName, registry_type, pth, s1, registry_desc, extPort, lbl, hiveName, subKeyPath, CStr(fileIDI), extSize, extLnk, 1, entryType, paths, svc)

                End If
            Next n
        End If

    End Sub

    ''' <summary>
    ''' Scans the user startup folder, then the common one, and adds an entry for each file whose
    ''' lowercased path contains the AppLnkFilter text.
    ''' </summary>
    Private Sub ScanDirectories()
        Dim folder, fileName, arguments, longCommand, command, description, linkPath, filePath As String
        Dim pcd As String

        Dim strPfad As String = EntryStore.UserStartupFolder    '<-- User Startup INICIO

        Me.Cursor = Cursors.WaitCursor

        Try
            ' The loop runs twice: after the user folder it switches to the common folder, and
            ' after that it exits.
            Do

                For Each File As String In My.Computer.FileSystem.GetFiles(strPfad)
                    ' A file that throws anywhere, such as a target whose version info cannot be
                    ' read, is skipped. AddEntry is the last call, so a skipped file adds nothing
                    ' to any list.
                    Try
                        If InStr(LCase(File), Messages.AppLnkFilter) <> 0 Then
                            ' The target, extra text and arguments come from late-bound calls on
                            ' the COM object named by Messages.AppShell. pth is the target joined
                            ' by a space to the second call's result.
                            Dim objWSHShell = CreateObject(Messages.AppShell, "")
                            Dim target = CallByName(CallByName(objWSHShell, Messages.LinkMethodA, CallType.Get, File), Messages.LinkPropertyA, CallType.Get)
                            Dim pth As String = target & " " & CallByName(CallByName(objWSHShell, Messages.LinkMethodB, CallType.Get, File), Messages.LinkPropertyB, CallType.Get)
                            Dim linkName As String = IO.Path.GetFileNameWithoutExtension(File)
                            Dim lnkTarget As String = CStr(target)
                            Dim args As String = CStr(CallByName(CallByName(objWSHShell, Messages.LinkMethodC, CallType.Get, File), Messages.LinkPropertyC, CallType.Get))
                            Dim v_Section As String = strPfad

                            Dim SARGVER = 0
                            SARGVER = InStr(LCase(args), Messages.LinkCmdMarker)
                            ' Arguments holding the LinkCmdMarker text are parsed in place of the
                            ' target, as with the Run values above.
                            If SARGVER <> 0 Then
                                If EntryStore.ProcessReg(Trim(args), folder, fileName, arguments, longCommand, command, description, linkPath, filePath) = True Then
                                    pcd = ""
                                End If
                            Else
                                EntryStore.ProcessReg(lnkTarget, folder, fileName, arguments, longCommand, command, description, linkPath, filePath)
                            End If
                            Dim lbl As String = If(description <> "", description, linkName)
                            Dim fileIDI As Integer = Extract(SmallImageList, lnkTarget)
                            Extract(LargeImageList, lnkTarget)

                            Dim extLnk As String = strPfad
                            Dim extSize As String = ""
                            Dim type1 As String = FileVersionInfo.GetVersionInfo(lnkTarget).CompanyName
                            Dim svc As String = MD5File(lnkTarget)

                            ' fileName is the target's text after the last AppPathSep. With no
                            ' separator, InStrRev returns 0, and Mid from position 1 keeps the
                            ' whole target.
                            fileName = Mid(lnkTarget, InStrRev(lnkTarget, Messages.AppPathSep) + 1)

                            Dim entryType As String = Messages.AppLnkType
                            Dim registry_desc As String = ""
                            Dim registry_res As String = ""

                            ' Here the company name from the target's version info is the
                            ' publisher, and the startup folder path fills both the source and the
                            ' section.
                            AddEntry(fileName, lnkTarget, pth, args, type1, extSize, lbl, extLnk, v_Section, CStr(fileIDI), registry_res, linkName, 1, entryType, registry_desc, svc)

                        End If
                    Catch ignore As Exception
                    End Try
                Next

                If strPfad = EntryStore.UserStartupFolder Then
                    strPfad = EntryStore.CommonStartupFolder
                Else
                    Exit Do
                End If
            Loop

        Catch ignore As Exception
        End Try

        ' A folder that cannot be listed ends the scan through the outer handler, and the cursor
        ' is still reset here.
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Appends one item to each of EntryStore's sixteen lists. Any entry added another way must
    ''' touch all the same lists, or indexes would stop matching across them.
    ''' </summary>
    Private Sub AddEntry(ByVal fileName As String, ByVal filePath As String, ByVal command As String, ByVal argument As String, ByVal publisher As String, ByVal users As String, ByVal label As String, ByVal source As String, ByVal section As String, ByVal iconIndex As String, ByVal detail As String, ByVal entryName As String, ByVal enabled As Integer, ByVal entryType As String, ByVal comment As String, ByVal key As String)
        EntryStore.CommandList.Add(command)
        EntryStore.FilePathList.Add(filePath)
        EntryStore.appUsersList.Add(users)
        EntryStore.PublisherList.Add(publisher)
        EntryStore.NameList.Add(label)
        EntryStore.Sources.Add(source)
        EntryStore.SectionList.Add(section)
        EntryStore.Argument.Add(argument)
        EntryStore.ImageList.Add(iconIndex)
        EntryStore.Details.Add(detail)
        EntryStore.ValueNameList.Add(entryName)
        EntryStore.CheckList.Add(enabled)
        EntryStore.TypeList.Add(entryType)
        EntryStore.Comments.Add(comment)
        EntryStore.EntryList.Add(key)
        EntryStore.FileNames.Add(fileName)
    End Sub


    Private Sub UpdateBanner(ByVal isKey As Boolean, ByVal isPrimary As Boolean)
        ' iniciado is always True, so the ElseIf below is just the isPrimary case, and every
        ' combination of the two flags sets the image and both texts.
        Dim iniciado = True
        Dim img As Image
        Dim sDesc As String
        Dim locationText As String
        ' A secondary location's entry gets the secondary texts, a primary one the primary texts;
        ' isKey then picks the shortcut or the Run value's image and description.
        If Not isPrimary Then
            locationText = Messages.SecondaryLocationText
            If isKey = False Then
                sDesc = Messages.CommonShortcutText
                img = ImageResources.AmdLiteImage
            ElseIf isKey = True Then
                sDesc = Messages.RunValue32Text
                img = ImageResources.AmdExpertImage
            End If
        ElseIf isPrimary = iniciado Then
            locationText = Messages.PrimaryLocationText
            If isKey = False Then
                sDesc = Messages.UserShortcutText
                img = ImageResources.IntelLiteImage
            ElseIf isKey = True Then
                sDesc = Messages.RunValueText
                img = ImageResources.IntelExpertImage
            End If
        End If
        ' For example, isKey True with isPrimary False shows AmdExpertImage with RunValue32Text
        ' and the secondary location text.
        StatusPicture.Image = img
        StatusLabel.Text = sDesc
        DetailLabel.Text = locationText
    End Sub

#End Region

End Class
