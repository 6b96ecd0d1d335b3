Imports ddx.functions
Imports ddx.registry
Imports ddx.registry.hex
Imports CrackSoft.RegExplore.Registry
Imports LidorSystems.IntegralUI
Imports LidorSystems.IntegralUI.Lists

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Exports the key behind the current tree node to the chosen file. Any failure is swallowed by
    ''' the empty Catch.
    ''' </summary>
    Private Sub ExportSelectedKeyClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ScanButtonItem.ItemClick

32:
        Dim RootKey As Microsoft.Win32.RegistryKey
        Dim SubKeyPath As String

65:
        Try
80:
            Dim DialogResult As System.Windows.Forms.DialogResult
85:
            DialogResult = SaveDialog.ShowDialog
87:
            If (DialogResult = Windows.Forms.DialogResult.OK) Then
119:
                ' An empty file name ends the handler before anything is written.
                If SaveDialog.FileName.Length = 0 Then Exit Sub
121:
                RegistryHelper.GetRegistryStringKeys(_currentNode.FullPath, RootKey, SubKeyPath)
127:
                RegistryHelper.ExportKey(RootKey, SubKeyPath, SaveDialog.FileName)
            End If
128:
        Catch ex As Exception

        End Try
158:
    End Sub

    Private Sub ExportValueClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

176:
        Dim RootKey As Microsoft.Win32.RegistryKey
        Dim SubKeyPath As String

215:
        Try
228:
            Dim DialogResult As System.Windows.Forms.DialogResult
233:
            DialogResult = SaveDialog.ShowDialog
238:
            If (DialogResult = Windows.Forms.DialogResult.OK) Then
279:
                ' An empty file name ends the handler before the export call.
                If SaveDialog.FileName.Length = 0 Then Exit Sub
285:
                RegistryHelper.GetRegistryStringKeys(_currentNode.FullPath, RootKey, SubKeyPath)
294:
                RegistryHelper.ExportValue("", SaveDialog.FileName)
            End If
327:
        Catch ex As Exception

        End Try
361:
    End Sub

    ''' <summary>
    ''' Moves the tree selection one level up. The root node is the stop point, and On Error Resume
    ''' Next covers the case where there is no current node.
    ''' </summary>
    Private Sub NavigateToParentNode(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonOne.ItemClick

        On Error Resume Next
374:
        If _currentNode.Text = UiStrings.MyComputer Then Exit Sub
379:
        KeyTreeView.SelectedNode = _currentNode.Parent
380:
    End Sub

    Private Sub HandleStatusClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles StatusBarItem.ItemClick

392:
    End Sub

    ''' <summary>
    ''' Copies the text of column 1 of the focused row. Clipboard.SetText rejects an empty string,
    ''' and the Catch absorbs that.
    ''' </summary>
    Private Sub CopyValueDataToClipboard()

429:
        Dim ValueData As String = ValueListView.FocusedItem.SubItems(2).Text
430:
        Dim NotUsed As Integer = 0
432:
        Try
436:
            Dim ValueName As String = ValueListView.FocusedItem.SubItems(1).Text
441:
            Clipboard.SetText(ValueData)

469:
        Catch ex As Exception

        End Try
603:
    End Sub

    Private Sub OnCopyDataEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)

613:
        CopyValueDataToClipboard()
614:
    End Sub


    Private Sub BeginRenameItem(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameValueMenuItem.Click

630:
        ValueListView.LabelEdit = True
635:
        ValueListView.FocusedItem.BeginEdit()
636:
    End Sub


    Private Sub LogEventArgsText(ByVal sender As System.Object, ByVal e As System.EventArgs)

659:
        Dim Output As String = e.ToString
660:
    End Sub

    Private Sub OnDeleteValueMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteValueMenuItem.Click

676:
        DeleteFocusedSelection()
677:
    End Sub

#End Region

#Region " Private Functions "

    ''' <summary>
    ''' Routes the action by which control has focus. With neither the tree nor the list focused,
    ''' nothing happens.
    ''' </summary>
    Private Sub DeleteFocusedSelection()

692:
        If Me.ActiveControl Is KeyTreeView Then
694:
            DeleteTreeSelection()
695:
        ElseIf Me.ActiveControl Is ValueListView Then
697:
            DeleteListSelection()
        End If
703:
    End Sub

    ''' <summary>
    ''' Returns False if any registry delete fails. A row leaves the list only when its value was
    ''' actually deleted, so failed rows stay visible.
    ''' </summary>
    Private Function DeleteSelectedValues() As Boolean

734:
        Dim AllDeleted As Boolean = True
735:
        For Each lvi As System.Windows.Forms.ListViewItem In ValueListView.SelectedItems

743:
            If RegUtility.DeleteValue(lvi.Tag.ToString, lvi.Name) Then
745:
                lvi.Remove()
            Else
747:
                AllDeleted = False
            End If
748:
        Next

753:
        Return AllDeleted
754:
    End Function

    Private Sub DeleteListSelection()

        DeleteSelectedValues()
    End Sub

    Private Sub DeleteTreeSelection()

        DeleteSelectedKey()
    End Sub

    Private Sub DeleteSelection()

        DeleteFocusedSelection()
    End Sub

    ''' <summary>
    ''' The key path comes from _currentNode, not from the edited list item. The rename only works
    ''' while the tree still shows the key that owns the list.
    ''' </summary>
    Private Sub AfterLabelEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles ValueListView.AfterLabelEdit

        Dim RootKey As Microsoft.Win32.RegistryKey
        Dim SubKeyPath As String

        On Error Resume Next
        Dim NewName As String
        Dim Node As System.Windows.Forms.TreeNode = _currentNode
        ' A Nothing label means the edit was cancelled, so neither the registry nor the list is
        ' touched.
        If e.Label IsNot Nothing Then
            If e.Label.Length > 0 Then
                RegistryHelper.GetRegistryStringKeys(Node.FullPath, RootKey, SubKeyPath)
                ' If the key was removed outside this program, the user may drop its tree node.
                ' The rename is abandoned in both cases.
                If Not BradeLor.VALDETIA.Registry.IsKey(RootKey, SubKeyPath) Then
                    If RegistryHelper.Confirm(RegistryHelper.MissingKeyMessage(SubKeyPath), True) Then
                        KeyTreeView.Nodes.Remove(Node)
                    End If
                    Exit Sub
                End If
                Dim OldName As String = ValueListView.Items(e.Item).Name
                ' An unchanged name is not renamed, so no needless write happens.
                If e.Label = OldName Then Exit Sub
                NewName = RegistryHelper.CreateValueName(RootKey, SubKeyPath, e.Label, False)
                ' The list text is set to the adjusted name before the registry rename. If
                ' RenameValue fails, On Error Resume Next leaves the list showing the new name.
                ValueListView.Items(e.Item).Text = NewName
                ValueListView.Items(e.Item).Name = NewName
                ' The adjusted name stays: the label the user typed is not applied over it.
                e.CancelEdit = True
                RegistryHelper.RenameValue(RootKey, SubKeyPath, OldName, NewName)
                ValueListView.Refresh()
            Else
                ' An empty name is refused: the edit is cancelled and reopened so the user must
                ' type a name or cancel.
                e.CancelEdit = True
                MessageBox.Show(UiStrings.EmptyNameMessage, UiStrings.WarningCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ValueListView.Items(e.Item).BeginEdit()
            End If
            KeyTreeView.LabelEdit = False
        End If
    End Sub

    Private Sub OnEditValueRequestedEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccessRegistryItem.Click

        EditSelectedValue()
    End Sub

    ''' <summary>
    ''' Decides between the item menu and the background menu for the point under the mouse.
    ''' </summary>
    Private Sub UpdateContextMenuForItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ValueListView.MouseDown

        Dim Location As System.Drawing.Point
        Location.X = e.X
        Location.Y = e.Y
        Try
            ' GetItemAt returns Nothing over empty space. The resulting exception is what selects
            ' the background branch.
            Dim ItemText As String = ValueListView.GetItemAt(Location.X, Location.Y).Text
            ValueListView.ContextMenuStrip = ValueContextMenu
            ToolButtonEleven.Enabled = True
            ToolButtonNine.Enabled = True
            ToolButtonFourteen.Enabled = True
            SecondButton.Enabled = True
        Catch ex As Exception
            ' Clears focus and disables the item-only buttons, so edit and related actions cannot
            ' act on a stale row.
            ValueListView.FocusedItem = Nothing
            ValueListView.ContextMenuStrip = ContextMenu
            ToolButtonEleven.Enabled = False
            ToolButtonNine.Enabled = False
            ToolButtonFourteen.Enabled = False
            SecondButton.Enabled = False
        End Try
    End Sub

    Private Sub OnEditValueItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonNine.ItemClick

        EditSelectedValue()
    End Sub

    Private Sub EditSelectedValue()

        ' Only a single selected value opens an editor. Zero or several selected values do
        ' nothing.
        If ValueListView.SelectedItems.Count = 1 Then
            Dim ByteProvider As Be.Windows.Forms.DynamicByteProvider
            Dim ValueTag As Object = ValueListView.SelectedItems(0).SubItems(2).Tag
            ' Column 2's Tag must hold a RegValue. Any other object makes this cast throw.
            Dim Value As CrackSoft.RegExplore.Registry.RegValue = CType(ValueListView.SelectedItems(0).SubItems(2).Tag, CrackSoft.RegExplore.Registry.RegValue)
            ' The row's Tag is the key that holds the value; what the dialog returns with OK is
            ' written back there.
            Dim RootKey As Microsoft.Win32.RegistryKey
            Dim SubKeyPath As String
            RegistryHelper.GetRegistryStringKeys(ValueListView.SelectedItems(0).Tag.ToString, RootKey, SubKeyPath)
            Select Case Value.Kind
                Case Microsoft.Win32.RegistryValueKind.Binary
                    My.Forms.BinaryValueForm.ValueNameBox.Text = Value.Name
                    ' The dialog's hex editor works on a DynamicByteProvider built from the
                    ' value's bytes.
                    ByteProvider = New Be.Windows.Forms.DynamicByteProvider(CType(Value.Data, Byte()))
                    My.Forms.BinaryValueForm.HexEditor.ByteProvider = ByteProvider
                    If My.Forms.BinaryValueForm.ShowDialog() = DialogResult.OK Then
                        RootKey.OpenSubKey(SubKeyPath, True).SetValue(Value.Name, ByteProvider.Bytes.ToArray, Microsoft.Win32.RegistryValueKind.Binary)
                    End If
                Case Microsoft.Win32.RegistryValueKind.MultiString
                    My.Forms.TextInputDialog.InputEdit.Text = Value.Name
                    ' The strings are joined into one text block with
                    ' UiStrings.MultiStringSeparator between them.
                    My.Forms.TextInputDialog.ContentTextBox.Text = String.Join(UiStrings.MultiStringSeparator, CType(Value.Data, String()))
                    If My.Forms.TextInputDialog.ShowDialog() = DialogResult.OK Then
                        RegistryHelper.MakeRegString(RootKey, SubKeyPath, Value.Name, My.Forms.TextInputDialog.ContentTextBox.Text, RegistryHelper.RegValueType.REG_MULTI_SZ)
                    End If
                Case Microsoft.Win32.RegistryValueKind.DWord
                    My.Forms.NumberConverterForm.ResultText.Text = Value.Name
                    My.Forms.NumberConverterForm.ModeRadio.SelectedIndex = 0
                    ' Shown as lowercase hex without a prefix, e.g. 255 becomes "ff" and -1
                    ' becomes "ffffffff".
                    My.Forms.NumberConverterForm.InputText.Text = CInt(Value.Data).ToString("x")
                    ' The number is read as hex or decimal, as the dialog shows it last; its low 32
                    ' bits are the DWORD.
                    If My.Forms.NumberConverterForm.ShowDialog() = DialogResult.OK Then
                        RegistryHelper.SaveSettingEmptyInteger(RootKey, SubKeyPath, Value.Name, BitConverter.ToInt32(BitConverter.GetBytes(Convert.ToInt64(My.Forms.NumberConverterForm.InputText.Text, If(My.Forms.NumberConverterForm.ModeRadio.SelectedIndex = 1, 10, 16))), 0))
                    End If
                ' REG_SZ and REG_EXPAND_SZ share one dialog. Other kinds such as QWord open no
                ' dialog.
                Case Microsoft.Win32.RegistryValueKind.String, Microsoft.Win32.RegistryValueKind.ExpandString
                    My.Forms.InputDialog.ValueBox.Text = Value.Name
                    My.Forms.InputDialog.InputBox.Text = Value.Data.ToString()
                    If My.Forms.InputDialog.ShowDialog() = DialogResult.OK Then
                        RegistryHelper.MakeRegString(RootKey, SubKeyPath, Value.Name, My.Forms.InputDialog.InputBox.Text, CType(Value.Kind, RegistryHelper.RegValueType))
                    End If
            End Select
            ReloadSelectedKeyValues()
        End If
    End Sub

    Private Sub OnEditValueEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueListView.DoubleClick

        EditSelectedValue()
    End Sub

    Private Sub OnDeleteItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonEleven.ItemClick

        DeleteSelection()
    End Sub

    Private Sub OnOpenFocusedItemEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' If no result is focused, the error in the argument skips the whole call.
        On Error Resume Next
        CopyAndShowKey(ResultsList.FocusedItem.Text)
    End Sub

    Private Sub OnOpenItemInTabEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextFirstItem.Click

        On Error Resume Next
        ' The first tab page is selected before the key is shown.
        MainTabControl.SelectedTabPageIndex = 0
        ' With no focused result, the error is skipped and KeyPath stays Nothing, which is still
        ' passed to CopyAndShowKey.
        Dim KeyPath As String = ResultsList.FocusedItem.Text
        CopyAndShowKey(KeyPath)
    End Sub

    Private Sub OnNewKeyItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonThree.ItemClick

        CreateNewKey()
    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Adds a child key under the current node, writes it to the registry, and opens its label for
    ''' editing.
    ''' </summary>
    Public Sub CreateNewKey()
818:
        Dim RootKey As Microsoft.Win32.RegistryKey
        Dim SubKeyPath As String

        On Error Resume Next
        Dim ParentNode As System.Windows.Forms.TreeNode = _currentNode
        ' No key can be created directly under the root node.
        If KeyTreeView.SelectedNode.Text = "My Computer" Then Exit Sub
        RegistryHelper.GetRegistryStringKeys(ParentNode.FullPath, RootKey, SubKeyPath)
        ' The parent's subkeys are listed before the new key is made, so it is not listed twice.
        ParentNode.Expand()
        ' If the parent key is gone from the registry, the user may drop the stale node. Creation
        ' stops either way.
        If Not BradeLor.VALDETIA.Registry.IsKey(RootKey, SubKeyPath) Then
            If RegistryHelper.Confirm(RegistryHelper.MissingKeyMessage(SubKeyPath), True) Then
                KeyTreeView.Nodes.Remove(ParentNode)
            End If
            Exit Sub
        End If

843:
        Dim NewName As String = RegistryHelper.CreateKeyName(RootKey, SubKeyPath, "New Key", True)
844:
        BradeLor.VALDETIA.Registry.CreateKey(RootKey, SubKeyPath, NewName)

847:
        ' Writes an empty REG_SZ string under the empty value name of the new key.
        RegistryHelper.MakeRegString(RootKey, SubKeyPath & "\" & NewName, "", "", RegistryHelper.RegValueType.REG_SZ)

852:
        ' TreeNode.BeginEdit throws unless LabelEdit is True, so it is set before the edit starts.
        KeyTreeView.LabelEdit = True
853:
        Dim newChild As System.Windows.Forms.TreeNode = ParentNode.Nodes.Add(NewName)
        newChild.Name = ParentNode.Name & "\" & NewName
        newChild.Tag = RegKey.Parse(newChild.Name).Key

862:
867:
        newChild.ImageIndex = 1
868:
        newChild.SelectedImageIndex = 1
871:
        newChild.BeginEdit()
    End Sub

    ''' <summary>
    ''' Creates a value of the given kind in the current key, reloads the list, then starts renaming
    ''' the new row.
    ''' </summary>
    Public Sub CreateNewValue(ByVal Types As NewValueKind)
899:
        Dim RootKey As Microsoft.Win32.RegistryKey
        Dim SubKeyPath As String

        On Error Resume Next
        Dim Node As System.Windows.Forms.TreeNode = _currentNode
943:
        ' Built from _currentNode before any change, so OnNodeSelected reloads the same key.
        Dim args As New System.Windows.Forms.TreeViewEventArgs(Node)
        RegistryHelper.GetRegistryStringKeys(Node.FullPath, RootKey, SubKeyPath)
        ' A key missing from the registry ends here, with an offer to remove its node.
        If Not BradeLor.VALDETIA.Registry.IsKey(RootKey, SubKeyPath) Then
            If RegistryHelper.Confirm(RegistryHelper.MissingKeyMessage(SubKeyPath), True) Then
                KeyTreeView.Nodes.Remove(Node)
            End If
            Exit Sub
        End If
958:
        Dim NewName As String = RegistryHelper.CreateValueName(RootKey, SubKeyPath, "New Value", True)

961:
        Select Case Types
            Case NewValueKind.REG_BINARY
981:
                BradeLor.VALDETIA.Registry.SaveSettingEmptyByte(RootKey, SubKeyPath, NewName)
983:
            Case NewValueKind.REG_DWORD
987:
                RegistryHelper.SaveSettingEmptyInteger(RootKey, SubKeyPath, NewName, 0)
989:
            Case NewValueKind.REG_EXPAND_SZ
1003:
                RegistryHelper.MakeRegString(RootKey, SubKeyPath, NewName, "", RegistryHelper.RegValueType.REG_EXPAND_SZ)
1005:
            Case NewValueKind.REG_MULTI_SZ
1021:
                RegistryHelper.MakeRegString(RootKey, SubKeyPath, NewName, "", RegistryHelper.RegValueType.REG_MULTI_SZ)
1023:
            Case NewValueKind.REG_SZ
1045:
                RegistryHelper.MakeRegString(RootKey, SubKeyPath, NewName, "", RegistryHelper.RegValueType.REG_SZ)
        End Select

1053:
        ' The list is reloaded so the new value appears as a row before it is searched for.
        OnNodeSelected(KeyTreeView, args)

1055:
        ' The row is found by name. If no row matches, no rename starts.
        For i As Integer = 0 To ValueListView.Items.Count - 1
1057:
            Dim CheckName As String = ValueListView.Items(i).Text
1058:
            If CheckName = NewName Then
1060:
                ' ListViewItem.BeginEdit requires LabelEdit to be True.
                ValueListView.LabelEdit = True
1061:
                ValueListView.Items(i).BeginEdit()
1062:
                Exit Sub
            End If
1064:
        Next
1065:
    End Sub

#End Region

#Region " Handles "

    Private Sub OnNewKeyEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuItemThree.Click

        CreateNewKey()
    End Sub

    Private Sub OnNewKeyItemClickAlt(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonFifteen.ItemClick

1099:
        CreateNewKey()
1100:
    End Sub

    Private Sub OnNewStringValueItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonFour.ItemClick

1113:
        CreateNewValue(NewValueKind.REG_SZ)
1114:
    End Sub

    Private Sub OnNewBinaryValueItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonFive.ItemClick

1127:
        CreateNewValue(NewValueKind.REG_BINARY)
1128:
    End Sub

    Private Sub OnNewDWordValueItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonSix.ItemClick

1141:
        CreateNewValue(NewValueKind.REG_DWORD)
1142:
    End Sub

    Private Sub OnNewMultiStringValueItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonSeven.ItemClick

1155:
        CreateNewValue(NewValueKind.REG_MULTI_SZ)
1156:
    End Sub

    Private Sub OnNewExpandStringValueItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonEight.ItemClick

1169:
        CreateNewValue(NewValueKind.REG_EXPAND_SZ)
1170:
    End Sub

    Private Sub OnNewStringValueEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateStringMenuItem.Click

1183:
        CreateNewValue(NewValueKind.REG_SZ)
1184:
    End Sub

    Private Sub OnNewBinaryValueEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateBinaryMenuItem.Click

1197:
        CreateNewValue(NewValueKind.REG_BINARY)
1198:
    End Sub

    Private Sub OnNewDWordValueEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateDwordMenuItem.Click

1211:
        CreateNewValue(NewValueKind.REG_DWORD)
1212:
    End Sub

    Private Sub OnNewMultiStringValueEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)

1225:
        CreateNewValue(NewValueKind.REG_MULTI_SZ)
1226:
    End Sub

    Private Sub OnNewExpandStringValueEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateExpandableMenuItem.Click

1309:
        CreateNewValue(NewValueKind.REG_EXPAND_SZ)
1310:
    End Sub

    Private Sub OnNewStringValueAltEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemTwo.Click

        CreateNewValue(NewValueKind.REG_SZ)
    End Sub

    Private Sub OnNewBinaryValueAltEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOne.Click

1365:
        CreateNewValue(NewValueKind.REG_BINARY)
1366:
    End Sub

    Private Sub OnNewDWordValueAltEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuItem.Click

        CreateNewValue(NewValueKind.REG_DWORD)
    End Sub

    Private Sub OnNewMultiStringValueAltEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMenuItem.Click

        CreateNewValue(NewValueKind.REG_MULTI_SZ)
    End Sub

    Private Sub OnNewExpandStringValueAltEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemThree.Click

        CreateNewValue(NewValueKind.REG_EXPAND_SZ)
    End Sub

    Private Sub OnNewStringValueAltItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonSixteen.ItemClick

1498:
        CreateNewValue(NewValueKind.REG_SZ)
1499:
    End Sub

    Private Sub OnNewBinaryValueAltItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonSeventeen.ItemClick

1512:
        CreateNewValue(NewValueKind.REG_BINARY)
1513:
    End Sub

    Private Sub OnNewDWordValueAltItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonEighteen.ItemClick

1526:
        CreateNewValue(NewValueKind.REG_DWORD)
1527:
    End Sub

    Private Sub OnNewMultiStringValueAltItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonNineteen.ItemClick

1540:
        CreateNewValue(NewValueKind.REG_MULTI_SZ)
1541:
    End Sub

    Private Sub OnNewExpandStringValueAltItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FirstButton.ItemClick

1554:
        CreateNewValue(NewValueKind.REG_EXPAND_SZ)
1555:
    End Sub

    Private Sub OnCreateKeyEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateKeyMenuItem.Click

        CreateNewKey()
    End Sub

    Private Sub OnRefreshMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuItemOne.Click
1582:
        ReloadSelectedKeyValues()
1583:
    End Sub

    Private Sub OnRefreshItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonTen.ItemClick

        ReloadSelectedKeyValues()
    End Sub

    Private Sub OnDeleteMenuItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SecondButton.ItemClick

        DeleteSelection()
    End Sub


#End Region

End Class
