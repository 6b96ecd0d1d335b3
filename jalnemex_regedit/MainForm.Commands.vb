Imports CrackSoft.RegExplore.Registry
Imports BradeLor

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The list is tried first: with no focused item, FocusedItem is Nothing and the call throws,
    ''' so the catch falls back to renaming the tree node instead.
    ''' </summary>
    Private Sub RenameSelected(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ThirdButton.ItemClick
        Try
            ValueListView.LabelEdit = True
            ValueListView.FocusedItem.BeginEdit()
        Catch ex As Exception
            Try
                ' A node under the s_rename_root_parent node, or the s_rename_root_node node
                ' itself, is never put into edit mode. If _currentNode or its Parent is Nothing,
                ' the exception is swallowed and nothing is edited.
                If _currentNode.Parent.Text = UiStrings.s_rename_root_parent Then
                    Return
                End If
                If _currentNode.Text = UiStrings.s_rename_root_node Then
                    Return
                End If
                KeyTreeView.LabelEdit = True
                _currentNode.BeginEdit()
            Catch ex2 As Exception
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Drops the first path segment and the root separator that follows it, so the clipboard gets
    ''' the path below the top node.
    ''' </summary>
    Private Sub CopyRelativePath(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FourthButton.ItemClick
        Dim parts() As String
        Dim path As String = _currentNode.FullPath
        parts = Split(path, UiStrings.s_path_separator)
        path = path.Replace(parts(0) & UiStrings.s_path_root_separator, "")
        Clipboard.SetText(path)
    End Sub

    Private Sub CopyDataClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FifthButton.ItemClick
        CopyValueDataToClipboard()
    End Sub

    ' Help...
    Private Sub ShowHelpClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonItemTwo.ItemClick
        Help.ShowHelp(Me, UiStrings.s_help_file, UiStrings.s_help_full)
    End Sub

    Private Sub RunTool12Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SecondCheckItem.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.Help, "")
    End Sub

    Private Sub BrowseSiteOneClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RefreshItem.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & UiStrings.str_codeproject, "")
    End Sub
    Private Sub BrowseSiteTwoClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CollapseItem.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & UiStrings.s_software_page, "")
    End Sub

    ''' <summary>
    ''' Centres on the parent only in the Normal state. A minimized owner has no visible area to
    ''' centre on, so minimized and maximized both centre on the screen.
    ''' </summary>
    Private Sub ShowAboutDialog()
        Dim objhelp_about As New frm_about()

        If Me.WindowState = FormWindowState.Minimized Then
            objhelp_about.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            objhelp_about.StartPosition = FormStartPosition.CenterParent
        Else
            objhelp_about.StartPosition = FormStartPosition.CenterScreen
        End If
        objhelp_about.ShowDialog()
    End Sub
    Private Sub AboutClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonItemSix.ItemClick
        ShowAboutDialog()
    End Sub

    Private Sub BrowseSiteThreeClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonItemThree.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & UiStrings.s_website_page, "")
    End Sub

    ' File...
    Private Sub RunTool0Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles TwelfthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.RunApp, "")
    End Sub
    Private Sub ExitClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonThirteen.ItemClick
        Close()
    End Sub

    ' Edit...
    Private Sub UpdateItemState(ByVal sender As Object, ByVal e As EventArgs) Handles PopupContainerItem.Popup

        ' Every item starts enabled. Only the two that act on a selected value are turned off
        ' again below.
        ToolButtonFourteen.Enabled = True
        SubMenuThree.Enabled = True
        SecondButton.Enabled = True
        ThirdButton.Enabled = True
        FifthButton.Enabled = True
        Dim str_string As String
        ' With no selected value, SelectedItems(0) throws. The catch is how the selection check is
        ' made.
        Try
            str_string = ValueListView.SelectedItems(0).Text
        Catch ex As Exception
            ToolButtonFourteen.Enabled = False
            FifthButton.Enabled = False
        End Try
    End Sub
    Private Sub OnItemMenuOpening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ListContextMenu.Opening

    End Sub

    Private Sub OnNewKeyClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemSecond.Click
        CreateNewKey()
    End Sub
    Private Sub NewStringValue(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemFifth.Click
        CreateNewValue(NewValueKind.REG_SZ)
    End Sub
    Private Sub NewBinaryValue(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemThird.Click
        CreateNewValue(NewValueKind.REG_BINARY)
    End Sub
    Private Sub NewDwordValue(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemSixth.Click
        CreateNewValue(NewValueKind.REG_DWORD)
    End Sub
    Private Sub NewMultiStringValue(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemSeventh.Click
        CreateNewValue(NewValueKind.REG_MULTI_SZ)
    End Sub
    Private Sub NewExpandStringValue(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemFourth.Click
        CreateNewValue(NewValueKind.REG_EXPAND_SZ)
    End Sub
    Private Sub RunTool8Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles NineteenthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.EnvVars, "")
    End Sub
    Private Sub RunTool2Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SixteenthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.Task_Manager, "")
    End Sub
    Private Sub RunTool6Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles EighteenthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.Performance_Monitor, "")
    End Sub
    Private Sub RunTool3Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FifteenthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.Configuration, "")
    End Sub
    Private Sub RunTool4Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FourteenthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.Registry, "")
    End Sub
    Private Sub RunTool1Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SeventeenthButton.ItemClick
        DDX.Functions.Execute(DDX.Declares.Executable.Registry_Editor, "")
    End Sub

    ' Registry...
    Private Sub SelectNodeOnRightClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles KeyTreeView.NodeMouseClick

        ' A right click does not change the selected node by itself. Selecting it here makes
        ' context menu commands act on the clicked node.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            KeyTreeView.SelectedNode = e.Node
        End If

    End Sub
    Private Function GetSelectedName() As String

        ' Returns an empty string when there is no selection, so the search dialog opens with an
        ' empty field.
        If Me.ActiveControl Is KeyTreeView AndAlso KeyTreeView.SelectedNode IsNot Nothing Then
            Return KeyTreeView.SelectedNode.Name
        ElseIf Me.ActiveControl Is ValueListView AndAlso ValueListView.SelectedItems.Count > 0 Then
            Return ValueListView.SelectedItems(0).Tag.ToString
        End If

        Return String.Empty
    End Function
    Private Sub ShowExportDialog()
        Dim keyname As String = GetSelectedName()
        Dim exportForm As New RegistryExportForm()
        exportForm.FormatCombo.Text = keyname
        exportForm.ShowDialog(Me)
    End Sub
    Private Sub ExportClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SixthButton.ItemClick
        ShowExportDialog()
    End Sub

    Private Sub OnSearchMenuClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub UpdateSearchBoxState(ByVal sender As Object, ByVal e As EventArgs) Handles RootKeyCombo.SelectedIndexChanged

        ' The s_all_root_keys choice takes no start subkey. The box is cleared as well as disabled, so
        ' older text cannot narrow a later search.
        If RootKeyCombo.Text = UiStrings.s_all_root_keys Then
            SearchTextBox.Text = String.Empty
            SearchTextBox.Enabled = False
        Else
            SearchTextBox.Enabled = True
        End If
    End Sub

    Private Function GetLookAtOptions() As RegSearchLookAt
        ' The flags are ORed together. With no box checked the result is zero, and the search
        ' button stays disabled in that case.
        Dim criteria As RegSearchLookAt = 0

        If SearchKeysCheck.Checked Then
            criteria = criteria Or RegSearchLookAt.Keys
        End If
        If SearchValuesCheck.Checked Then
            criteria = criteria Or RegSearchLookAt.Values
        End If
        If SearchDataCheck.Checked Then
            criteria = criteria Or RegSearchLookAt.Data
        End If
        Return criteria
    End Function
    Private Function BuildSearchArgs(ByVal regkeys() As Microsoft.Win32.RegistryKey) As RegSearchArgs
        Dim criteria As RegSearchLookAt = GetLookAtOptions()
        Dim args As New RegSearchArgs(regkeys, StartKeyEdit.Text, MatchCaseCheck.Checked, criteria, MatchWholeCheck.Checked)
        Return args
    End Function

    Private Sub DisableOptions()
        SearchButton.Text = UiStrings.s_button_stop
        ' Each call assigns its value and returns it to the call around it, so all eight controls
        ' end up False together.
        StartKeyEdit.Enabled = InlineAssignHelper(SearchDataCheck.Enabled, InlineAssignHelper(SearchTextBox.Enabled, InlineAssignHelper(SearchValuesCheck.Enabled, InlineAssignHelper(SearchKeysCheck.Enabled, InlineAssignHelper(RootKeyCombo.Enabled, InlineAssignHelper(MatchCaseCheck.Enabled, InlineAssignHelper(MatchWholeCheck.Enabled, False)))))))
    End Sub
    Private Sub ResetSearchUi()
        DisableOptions()

        ' clear view
        ResultsList.Items.Clear()
        StatusLabel.Caption = UiStrings.str_searching
        _searchStartTime = Date.Now
    End Sub

    ''' <summary>
    ''' Passing a property ByRef makes Visual Basic write the value back through its setter, so
    ''' control Enabled properties can be chained.
    ''' </summary>
    Private Shared Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function

    Private Sub EnableOptions()
        SearchButton.Text = UiStrings.s_button_search
        StartKeyEdit.Enabled = InlineAssignHelper(SearchDataCheck.Enabled, InlineAssignHelper(SearchTextBox.Enabled, InlineAssignHelper(SearchValuesCheck.Enabled, InlineAssignHelper(SearchKeysCheck.Enabled, InlineAssignHelper(RootKeyCombo.Enabled, InlineAssignHelper(MatchCaseCheck.Enabled, InlineAssignHelper(MatchWholeCheck.Enabled, True)))))))
    End Sub

    Private Sub UpdateSearchButtonEnabled(ByVal sender As Object, ByVal e As EventArgs) Handles StartKeyEdit.EditValueChanged
        ' Needs at least one of keys, values or data checked and non-empty StartKeyEdit text,
        ' because a search without a target or a scope has nothing to match.
        SearchButton.Enabled = (SearchDataCheck.Checked OrElse SearchValuesCheck.Checked OrElse SearchKeysCheck.Checked) AndAlso StartKeyEdit.Text <> String.Empty
    End Sub
    Private Sub UpdateSearchButtonEnabledOnCheck(ByVal sender As Object, ByVal e As EventArgs) Handles SearchKeysCheck.CheckedChanged, SearchValuesCheck.CheckedChanged, SearchDataCheck.CheckedChanged
        SearchButton.Enabled = (SearchDataCheck.Checked OrElse SearchValuesCheck.Checked OrElse SearchKeysCheck.Checked) AndAlso StartKeyEdit.Text <> String.Empty
    End Sub

    Private Sub ToggleSearchClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        ' The button text doubles as the search state: the search caption starts a search, any
        ' other text stops the running one.
        If SearchButton.Text = UiStrings.str_search Then
            ContextFourthItem.Enabled = True
            SearchProgressBar.Visible = True
            Dim regkeys() As Microsoft.Win32.RegistryKey
            Dim args As RegSearchArgs
            Dim i As Integer
            If RootKeyCombo.Text = UiStrings.s_all_root_keys Then
                ' One root key per combo entry, so the array length equals the entry count.
                regkeys = New Microsoft.Win32.RegistryKey(RootKeyCombo.Properties.Items.Count - 1) {}
                For i = 0 To RootKeyCombo.Properties.Items.Count - 1
                    regkeys(i) = RegUtility.ParseRootKey(RootKeyCombo.Properties.Items(i).ToString())
                Next
            Else
                regkeys = New Microsoft.Win32.RegistryKey() {RegUtility.ParseRootKey(RootKeyCombo.Text)}
            End If
            ' The all-roots choice takes no start subkey (its first entry has no root).
            If SearchTextBox.Text <> String.Empty AndAlso regkeys(0) IsNot Nothing Then
                ' OpenSubKey returns Nothing for a missing subkey. The progress bar and menu item
                ' are then reset, and no search starts.
                regkeys(0) = regkeys(0).OpenSubKey(SearchTextBox.Text)
                If regkeys(0) Is Nothing Then
                    SearchProgressBar.Visible = False
                    ContextFourthItem.Enabled = False
                    Return
                End If
            End If
            ' The arguments are read from the options before ResetSearchUi disables those controls
            ' and clears the results.
            args = BuildSearchArgs(regkeys)
            ResetSearchUi()
            Try
                _searcher.Start(args)
            Catch ex As Exception
                SearchProgressBar.Visible = False
                ContextFourthItem.Enabled = False
                StatusLabel.Caption = UiStrings.s_status_search_failed
                EnableOptions()
                Return
            End Try
            _isSearching = True
        Else
            ' The button is disabled while the stop is requested, so it cannot be clicked again
            ' during that time.
            SearchButton.Enabled = False
            _searcher.Stop()
        End If
    End Sub

    Private Sub TriggerSearchClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextFourthItem.Click
        ' The menu item goes through the button, so starting and stopping are handled in one
        ' place.
        SearchButton.PerformClick()
    End Sub

    Private Sub ClearResultsClick(ByVal sender As Object, ByVal e As EventArgs) Handles ContextThirdItem.Click
        ResultsList.Items.Clear()
        StatusLabel.Caption = UiStrings.str_list_cleared
    End Sub

    Private Sub RemoveSelectedResult(ByVal sender As Object, ByVal e As EventArgs) Handles ContextSecondItem.Click
        Try
            ' With nothing selected, SelectedItems(0) throws and the click removes nothing.
            ResultsList.Items.Remove(ResultsList.SelectedItems(0))
        Catch ex As Exception
        End Try
    End Sub
End Class
