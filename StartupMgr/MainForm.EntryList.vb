' Shows the detected startup entries in a list and lets the user turn each one on or off.
' PopulateList fills the list from the parallel lists in EntryStore. Rows are added in store
' order, so row position and store position must stay in step. A change to a row's check box is
' handled by OnItemCheckChanged. That handler rewrites the Run registry value or startup link and
' keeps a file of disabled entries in the application folder. Selecting a row fills the status
' area and toolbar, and the toolbar buttons only change check boxes.
Imports Microsoft.Win32
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds every row from EntryStore in store order, so a row's Index, its Tag and its store
    ''' index are the same number, which the check and selection handlers rely on. Each EntryStore
    ''' list read here must hold at least EntryList.Count items, or Item throws.
    ''' </summary>
    Private Sub PopulateList()

        'Loads the listview with startup items
        ItemList.Items.Clear()
        ' Don't draw as items are being loaded...
        ItemList.SuspendLayout()

        'Loop through the entries
        Dim Loop1 As Integer
        Dim nItem As LidorSystems.IntegralUI.Lists.ListViewItem
        Dim nSubItem As LidorSystems.IntegralUI.Lists.ListViewSubItem

        ' With an empty EntryList the body never runs and the status caption shows a count of
        ' zero.
        For Loop1 = 0 To EntryStore.EntryList.Count - 1
            nItem = New LidorSystems.IntegralUI.Lists.ListViewItem
            nSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem

            Me.Tag = Me.Tag - 1
            nItem.Tag = Loop1

            ' Columns are filled in this order: name, publisher, a fixed location text, file path,
            ' then type and section joined by a separator. The icon index is used for both the
            ' normal and the selected image.
            nSubItem.Text = EntryStore.NameList.Item(Loop1)
            nItem.ImageIndex = EntryStore.ImageList.Item(Loop1)
            nItem.SelectedImageIndex = EntryStore.ImageList.Item(Loop1)

            ' A stored value equal to 1 shows the row checked; any other value shows it unchecked.
            If EntryStore.CheckList(Loop1) = "1" Then
                nItem.Checked = True
            Else
                nItem.Checked = False
            End If

            nItem.SubItems.Add(nSubItem)

            nSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
            nSubItem.Text = EntryStore.PublisherList(Loop1)
            nItem.SubItems.Add(nSubItem)

            nSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
            nSubItem.Text = Messages._LOCATION_NO_CONTEXT
            nItem.SubItems.Add(nSubItem)

            nSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
            nSubItem.Text = EntryStore.FilePathList.Item(Loop1)
            nItem.SubItems.Add(nSubItem)

            nSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
            nSubItem.Text = EntryStore.TypeList.Item(Loop1) & Messages._LIST_TYPE_SEPARATOR & EntryStore.SectionList.Item(Loop1)
            nItem.SubItems.Add(nSubItem)

            ItemList.Items.Add(nItem)
        Next

        'Resume drawing
        ItemList.ResumeLayout()

        StatusItem2.Caption = ItemList.Items.Count & Messages._ITEM_

    End Sub

    ''' <summary>
    ''' e.Object's Index is used directly as the EntryStore index, so this depends on the row order
    ''' PopulateList builds. If Checked or Index cannot be read from the event object, the handler
    ''' does nothing.
    ''' </summary>
    Private Sub OnItemCheckChanged(ByVal sender As System.Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles ItemList.AfterCheck

        'Disable or enable the selected entry

        Dim bChecked As Boolean
        Dim nIndex As Integer

        Try
            bChecked = e.Object.Checked
            nIndex = e.Object.Index
        Catch ex As Exception
            Exit Sub
        End Try

        Select Case bChecked
            Case True
                ' Enabling restores the entry from stored data. A registry type writes the saved
                ' command back as ValueName under its Run key plus section. A folder type creates
                ' a link named from section and value name that points at the file path. A type
                ' matching no case writes nothing but is still marked enabled below.
                Select Case EntryStore.TypeList.Item(nIndex)
                    Case Messages._TYPE_HKCU
                        Registry.SetValue(EntryStore.RUN_USER & EntryStore.SectionList.Item(nIndex), EntryStore.ValueNameList.Item(nIndex), EntryStore.CommandList.Item(nIndex))
                    Case Messages._TYPE_HKLM
                        Registry.SetValue(EntryStore.RUN_MACHINE & EntryStore.SectionList.Item(nIndex), EntryStore.ValueNameList.Item(nIndex), EntryStore.CommandList.Item(nIndex))
                    Case Messages._TYPE_HKLM_WOW
                        Registry.SetValue(EntryStore.RUN_MACHINE_WOW & EntryStore.SectionList.Item(nIndex), EntryStore.ValueNameList.Item(nIndex), EntryStore.CommandList.Item(nIndex))
                    Case Messages._TYPE_FOLDER
                        EntryStore.AddStartupLink(EntryStore.SectionList.Item(nIndex) & Messages._LINK_PATH_SEPARATOR & EntryStore.ValueNameList.Item(nIndex), EntryStore.FilePathList.Item(nIndex), EntryStore.FilePathList.Item(nIndex), "")
                End Select
                EntryStore.CheckList.Item(nIndex) = 1

                Dim FileLoc As String = BradeLor.VALDETIA.Functions.AppPath & Messages._LOCATION_APPMGR_DISABLED
                Dim AppMgrLoop As Integer
                Dim NewReportText As String

                ' The disabled file is rebuilt from scratch (append is False) with one
                ' CRLF-terminated line per entry still marked 0, so the newly enabled entry drops
                ' out. Example: with entries marked 1, 0, 0 after this change, the file ends with
                ' two lines.
                For AppMgrLoop = 0 To EntryStore.NameList.Count - 1
                    If EntryStore.CheckList(AppMgrLoop) = 0 Then
                        NewReportText = NewReportText + (EntryStore.TypeList.Item(AppMgrLoop) & Messages._ENABLED_REPORT_SEP_1 & EntryStore.SectionList.Item(AppMgrLoop) & Messages._ENABLED_REPORT_SEP_2 & EntryStore.ValueNameList.Item(AppMgrLoop) & Messages._ENABLED_REPORT_SEP_3 & EntryStore.CommandList.Item(AppMgrLoop) & Messages._ENABLED_REPORT_SEP_4 & EntryStore.FilePathList.Item(AppMgrLoop) & Messages._ENABLED_REPORT_SEP_5 & EntryStore.PublisherList.Item(AppMgrLoop) & Chr(13) & Chr(10))
                    End If
                Next

                ' On a write failure the restored registry value or link and the CheckList mark
                ' stay enabled; only the toolbar refresh is skipped.
                Try
                    My.Computer.FileSystem.WriteAllText(FileLoc, NewReportText, False)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

                ' Refresh Toolbar Context
                Try
                    ' SelectedItem is Nothing when no row is selected; the empty Catch then just
                    ' skips the toolbar refresh.
                    If nIndex = ItemList.SelectedItem.Index Then
                        'OK, it means we are enabling the one we selected on the toolbar.  Toggle the buttons
                        ToolbarButton11.Glyph = ImageResources.ToggleEnabledImage
                        ToolbarButton11.Caption = Messages._PAGE_OPTIONS_STARTUP_CONTEXT_ENABLED
                        HelpLink.Text = Messages._STATUS_ENABLED
                    End If
                Catch ex As Exception
                End Try
            Case False
                Dim FileLoc As String = BradeLor.VALDETIA.Functions.AppPath & Messages._LOCATION_APPMGR_DISABLED
                ' Disabling first appends one record for this entry to the disabled file, so its
                ' command and location are saved before the registry value or link is removed.
                Dim nText As String = EntryStore.TypeList.Item(nIndex) & Messages._DISABLED_REPORT_SEP_1 & EntryStore.SectionList.Item(nIndex) & Messages._DISABLED_REPORT_SEP_2 & EntryStore.ValueNameList.Item(nIndex) & Messages._DISABLED_REPORT_SEP_3 & EntryStore.CommandList.Item(nIndex) & Messages._DISABLED_REPORT_SEP_5 & EntryStore.FilePathList.Item(nIndex) & Messages._DISABLED_REPORT_SEP_6 & EntryStore.PublisherList.Item(nIndex) & Chr(13) & Chr(10)

                Try
                    My.Computer.FileSystem.WriteAllText(FileLoc, nText, True)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' If the record cannot be saved, the row is checked again and nothing is
                    ' deleted, so the entry stays active.
                    ItemList.Items.Item(nIndex).Checked = True
                    Exit Sub
                End Try
                ' The entry is marked 0 before the delete runs. If the delete fails, only a
                ' message is shown, and the entry stays marked disabled with its record in the
                ' file.
                EntryStore.CheckList.Item(nIndex) = 0

                Try
                    ' For folder entries the link path is built from section, separator, value
                    ' name and link suffix.
                    Select Case EntryStore.TypeList.Item(nIndex)
                        Case Messages._TYPE_HKCU
                            CrackSoft.RegExplore.Registry.RegUtility.DeleteValue(EntryStore.RUN_USER & EntryStore.SectionList.Item(nIndex), EntryStore.ValueNameList.Item(nIndex))
                        Case Messages._DELETE_TYPE_HKLM
                            CrackSoft.RegExplore.Registry.RegUtility.DeleteValue(EntryStore.RUN_MACHINE & EntryStore.SectionList.Item(nIndex), EntryStore.ValueNameList.Item(nIndex))
                        Case Messages._DELETE_TYPE_HKLM_WOW
                            CrackSoft.RegExplore.Registry.RegUtility.DeleteValue(EntryStore.RUN_MACHINE_WOW & EntryStore.SectionList.Item(nIndex), EntryStore.ValueNameList.Item(nIndex))
                        Case Messages._TYPE_FOLDER
                            My.Computer.FileSystem.DeleteFile(EntryStore.SectionList.Item(nIndex) & Messages._DELETE_PATH_SEPARATOR & EntryStore.ValueNameList.Item(nIndex) & Messages._LINK_SUFFIX)
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Refresh Toolbar Context
                Try
                    If nIndex = ItemList.SelectedItem.Index Then
                        'OK, it means we are disabling the one we selected on the toolbar.  Toggle the buttons
                        ToolbarButton11.Glyph = ImageResources.ToggleDisabledImage
                        ToolbarButton11.Caption = Messages._PAGE_OPTIONS_STARTUP_CONTEXT_DISABLED
                        HelpLink.Text = Messages._STATUS_DISABLED
                    End If
                Catch ex As Exception
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' The selected index is read by late binding through a property whose name is held in
    ''' Messages. If that read fails, nothing is updated, including AboutButton's visibility.
    ''' </summary>
    Private Sub OnItemSelectionChanged(ByVal sender As System.Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles ItemList.AfterSelect

        'check what is selected in the listview, and set toolbar context.

        Dim bIsPrimary As Boolean
        Dim nSelect As Integer
        Try
            nSelect = CInt(CallByName(e.Object, Messages._PROP_SELECTED_INDEX, CallType.Get))
        Catch ex As Exception
            Exit Sub
        End Try

        Dim ImageCheck As Integer
        Dim bIsKey As Boolean

        ' Any failure in this block, such as an index beyond a list, silently skips the remaining
        ' status updates; the _rawEntries lookup below still runs.
        Try
            ImageCheck = EntryStore.ImageList.Item(nSelect)

            StatusLabel1.Text = EntryStore.NameList.Item(nSelect)
            ' A publisher equal to the empty-location text is shown as unknown.
            If EntryStore.PublisherList.Item(nSelect) = Messages._LOCATION_EMPTY Then
                StatusLabel2.Text = Messages._PUBLISHER_UNKNOWN
            Else
                StatusLabel2.Text = EntryStore.PublisherList.Item(nSelect)
            End If

            If ItemList.Items.Item(nSelect).Checked = True Then
                HelpLink.Text = Messages._STATUS_ENABLED
                ToolbarButton11.Caption = Messages._SELECT_CONTEXT_ENABLED
            Else
                HelpLink.Text = Messages._STATUS_DISABLED
                ToolbarButton11.Caption = Messages._SELECT_CONTEXT_DISABLED
            End If

            StatusLabel9.Text = EntryStore.appUsersList.Item(nSelect)

            imgIcon.Image = SmallImageList.Images(ImageCheck)

            StatusItem1.Caption = Messages._MAIN_CONTEXT_DETAILS & EntryStore.CommandList.Item(nSelect)

            ' Type and section decide the banner. HKLM or HKCU keys give key and primary, and the
            ' WOW key gives key but not primary. Other types are treated as folders: the common
            ' startup folder is not primary and the user folder is. A folder section matching
            ' neither leaves bIsPrimary at its default False.
            Select Case EntryStore.TypeList.Item(nSelect)
                Case Messages._KEY_HKLM, Messages._TYPE_HKCU
                    bIsKey = True
                    bIsPrimary = True
                Case Messages._KEY_HKLM_WOW
                    bIsKey = True
                    bIsPrimary = False
                Case Else
                    bIsKey = False
                    Select Case EntryStore.SectionList.Item(nSelect)
                        Case EntryStore.STARTUP_FOLDER_COMMON
                            bIsPrimary = False
                        Case EntryStore.STARTUP_FOLDER_USER
                            bIsPrimary = True
                    End Select
            End Select

            UpdateBanner(bIsKey, bIsPrimary)

            ' Lets the updated labels and icon paint before the _rawEntries scan runs.
            Application.DoEvents()
        Catch ex As Exception
        End Try

        Try
            Dim LOOP1 As Integer
            ' Each raw entry is split on Messages._SYMBOL_AT. Field 0 minus its name prefix must
            ' equal the entry name, and field 2 minus its item prefix must equal the publisher. On
            ' the first match, field 3 minus its users prefix replaces the stored users text. The
            ' status line then gets a suspected-entry notice, and AboutButton is hidden before
            ' returning.
            For LOOP1 = 0 To _rawEntries.GetUpperBound(0)
                _entryFields = Split(_rawEntries(LOOP1), Messages._SYMBOL_AT, , CompareMethod.Binary)
                Dim temp1 As String = Replace(_entryFields(0), Messages._PREFIX_NAME, "")

                If temp1 = EntryStore.NameList.Item(nSelect) Then
                    Dim temp2 As String = Replace(_entryFields(2), Messages._PREFIX_ITEM, "")
                    If temp2 = EntryStore.PublisherList.Item(nSelect) Then
                        EntryStore.appUsersList.Item(nSelect) = Replace(_entryFields(3), Messages._PREFIX_USERS, "")
                        StatusLabel9.Text = EntryStore.appUsersList.Item(nSelect) & Messages._PREFIX_BADAPP_SUSPECTED & Messages._BA_GREP_INFO_BADAPP_DETECTED & Messages._BADAPP_DETECTED_SUFFIX

                        ' Refresh Toolbar Context
                        AboutButton.Visibility = BarItemVisibility.Never
                        Exit Sub
                    End If
                End If
            Next

        Catch ex As Exception
        End Try
        ' Reached when no raw entry matches, or when the scan throws into the empty Catch, for
        ' example when _rawEntries is Nothing or a record has too few fields.
        AboutButton.Visibility = BarItemVisibility.Always
    End Sub

    ''' <summary>
    ''' Only the check boxes of currently checked rows are changed here, after a Yes answer. The
    ''' registry, link and file work for each change belongs to OnItemCheckChanged, which handles
    ''' AfterCheck.
    ''' </summary>
    Private Sub OnUncheckAllClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tbareDisableAll.ItemClick
        Dim nResult As Microsoft.VisualBasic.MsgBoxResult = MsgBox(Messages._GREP_INFO_MGR_DISABLE_ALL_ENTRIES, MsgBoxStyle.YesNo, Messages._GREP_CONTEXT_MGR_DISABLE_ALL_ENTRIES)
        If nResult = MsgBoxResult.Yes Then
            'Uncheck all entries
            Dim nLoop As Integer
            For nLoop = 0 To ItemList.Items.Count - 1
                If ItemList.Items.Item(nLoop).Checked = True Then
                    ItemList.Items.Item(nLoop).Checked = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mirrors OnUncheckAllClick: after a Yes answer, only unchecked rows have their check box set.
    ''' </summary>
    Private Sub OnCheckAllClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tbareEnableAll.ItemClick
        Dim nResult As Microsoft.VisualBasic.MsgBoxResult = MsgBox(Messages._GREP_INFO_MGR_ENABLE_ALL_ENTRIES, MsgBoxStyle.YesNo, Messages._GREP_CONTEXT_MGR_ENABLE_ALL_ENTRIES)
        If nResult = MsgBoxResult.Yes Then
            'Check all entries
            Dim nLoop As Integer
            For nLoop = 0 To ItemList.Items.Count - 1
                If ItemList.Items.Item(nLoop).Checked = False Then
                    ItemList.Items.Item(nLoop).Checked = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Decides by the button caption text set by the selection and check handlers, not by the row's
    ''' check state. A caption equal to Messages._TOGGLE_CONTEXT_ENABLED unchecks the selected row;
    ''' any other caption checks it.
    ''' </summary>
    Private Sub OnToggleItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton11.ItemClick
        Dim Checked As Boolean
        Dim Index As Integer
        ' Exits when no row is selected, because SelectedItem is then Nothing.
        Try
            Checked = ItemList.SelectedItem.Checked
            Index = ItemList.SelectedItem.Tag
        Catch ex As Exception
            Exit Sub
        End Try
        Dim tValue As String = ToolbarButton11.Caption
        Select Case tValue
            Case Messages._TOGGLE_CONTEXT_ENABLED
                ItemList.SelectedItem.Checked = False
            Case Else
                ItemList.SelectedItem.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Shows frmAppDetailsPopup modally and reloads the entries only on OK. DoEvents lets the busy
    ''' cursor appear before LoadEntries runs, and the arrow cursor is restored afterwards.
    ''' </summary>
    Private Sub OnOptionsClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SettingsButton.ItemClick
        Dim dlg As System.Windows.Forms.DialogResult
        dlg = frmAppDetailsPopup.ShowDialog
        If dlg = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.AppStarting
            Application.DoEvents()
            LoadEntries()
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

End Class
