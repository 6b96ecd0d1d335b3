Imports Microsoft.Win32
Imports CrackSoft.RegExplore.Registry
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class MainForm
    Inherits XtraForm

#Region " Declarations "
#End Region

#Region " Form Functions "
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim OpenKeyArg As Boolean
        Dim RecentFiles() As String
        Dim StartNode As TreeNode
        ' An X position of 0 means no saved position, so the form is centred in the primary
        ' working area. For example, a width of 1920 and a form width of 800 give Left = 560.
        If My.Settings.Position.X = 0 Then
            Left = CInt((Screen.PrimaryScreen.WorkingArea.Width - Width) / 2)
            Top = CInt((Screen.PrimaryScreen.WorkingArea.Height - Height) / 2)
        End If
        Icon = Resources2.RegeditIcon
        ItemImages.Images.Add(UiStrings.s_Value_String_ImageKey, CType(Resources2.StringValueIcon16, Image))
        ItemImages.Images.Add(UiStrings.s_Binary_ImageKey, CType(Resources2.BinaryValueIcon16, Image))
        ItemImages.Images.Add(UiStrings.s_DWord_ImageKey, CType(Resources2.DwordValueIcon16, Image))
        ItemImages.Images.Add(UiStrings.s_Multi_ImageKey, CType(Resources2.MultiStringIcon16, Image))
        ItemImages.Images.Add(UiStrings.s_Expand_ImageKey, CType(Resources2.ExpandableStringIcon16, Image))
        TreeImages.Images.Add(UiStrings.s_KeyClosedImageKey, CType(Resources2.FolderClosedIcon16, Image))
        TreeImages.Images.Add(UiStrings.s_KeyOpenImageKey, CType(Resources2.FolderOpenIcon16, Image))
        ' Load Root Nodes
        LoadRootKeys()
        ' The search reports its matches and its end to this window.
        _searcher = New RegSearcher
        AddHandler _searcher.MatchFound, AddressOf OnMatchFound
        AddHandler _searcher.SearchComplete, AddressOf OnSearchComplete
        ResultsList.ContextMenuStrip = ItemContextMenu
        KeyTreeView.SelectedNode = StartNode

        ' Load Favorites 
        If BradeLor.VALDETIA.Registry.GetAllValues(Registry.CurrentUser, BradeLor.VALDETIA.Registry.SevenFixRegistry(False) & UiStrings.s_Favorites, RecentFiles) Then
            For i As Integer = 0 To RecentFiles.GetUpperBound(0)
                AddFavorite(RecentFiles(i))
            Next
        End If

        ' The argument right after JumpToArgument is treated as a key path. Only the first such path is
        ' handled. If the marker is the last argument, nothing happens.
        For Each arg As String In Environment.GetCommandLineArgs
            If OpenKeyArg Then
                CopyAndShowKey(arg)
                Exit Sub
            End If
            If arg = UiStrings.JumpToArgument Then OpenKeyArg = True
        Next
    End Sub

    Private Sub OnNodeLabelEdit(ByVal sender As Object, ByVal e As NodeLabelEditEventArgs) Handles KeyTreeView.AfterLabelEdit
        ' Label editing is switched off again after every edit. It is enabled only by the rename
        ' menu item.
        KeyTreeView.LabelEdit = False
        Dim strName As String
        ' Label is Nothing when the edit ends without a change, so the key keeps the
        ' node's current text.
        If e.Label Is Nothing Then
            strName = e.Node.Text
        Else
            strName = e.Label
        End If
        Try
            Dim key As RegKey
            Dim rkKey As RegistryKey = CType(e.Node.Parent.Tag, RegistryKey)
            key = RegKey.Parse(rkKey.Name, True)
            ' The key (a new one is made under its first name) moves to the new name.
            RegistryHelper.RenameKey(key.Key, e.Node.Text, strName)
            ' The node Name holds the full registry path and the Tag holds the opened key, which
            ' is what later lookups and selection read.
            e.Node.Name = key.Key.Name & UiStrings.s_ChrSlash & strName
            e.Node.Tag = RegKey.Parse(e.Node.Name).Key
        Catch
            ' On any failure the node is removed, so the tree never shows a key that was not
            ' created.
            e.Node.Remove()
            MessageBox.Show(UiStrings.s_CantCreateKey, UiStrings.s_MsgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
#End Region

#Region " Tree Functions "
    Private Shared Function CreateEmptyValue() As RegValue
        Return New RegValue(String.Empty, RegistryValueKind.String, UiStrings.s_NewKeyValue)
    End Function

    Private Function GetValueImageKey(ByVal Type As RegistryValueKind) As String
        Select Case Type
            Case RegistryValueKind.Binary
                Return UiStrings.s_Value_Binary_ImageKey
            Case RegistryValueKind.DWord
                Return UiStrings.s_Value_Int_ImageKey
            Case RegistryValueKind.ExpandString
                Return UiStrings.s_Value_Expand_ImageKey
            Case RegistryValueKind.MultiString
                Return UiStrings.s_Value_Multi_ImageKey
            Case RegistryValueKind.QWord
                Return UiStrings.s_Value_QWORD_ImageKey
            Case Else : Return UiStrings.s_Value_Unknown_ImageKey
        End Select
    End Function

    Private Function AddValueItem(ByVal KeyTag As RegistryKey, ByVal nValue As RegValue) As ListViewItem
        Dim NewItem As ListViewItem = ValueListView.Items.Add(RegUtility.GetRegValueName(nValue.Name))
        With NewItem
            .ImageKey = GetValueImageKey(nValue.Kind)
            .Name = nValue.Name
            .Tag = KeyTag
            .SubItems.Add(CrackSoft.RegExplore.Registry.Extensions.ToDataType(nValue.Kind))
            With .SubItems.Add(nValue.ToString)
                .Tag = nValue
            End With
        End With
        Return NewItem
    End Function

    Private Sub ShowKeyValues(ByVal KeyTag As RegistryKey)
        StatusLabel.Caption = KeyTag.Name
        ValueListView.Items.Clear()  ' Clear list
        Dim values As List(Of RegValue) = RegExplorer.GetValues(KeyTag)
        ' A Nothing result leaves the list empty. An empty result shows only the default-value row
        ' and exits before SuspendLayout, so suspend and resume stay paired.
        If Not values Is Nothing Then
            If values.Count = 0 Then
                AddValueItem(KeyTag, CreateEmptyValue())
                Exit Sub
            End If

            ValueListView.SuspendLayout()
            Dim NewValue As RegValue = CreateEmptyValue()
            Dim DefaultExists As Boolean = False

            For Each v As RegValue In values
                ' The default value has an empty name, like CreateEmptyValue. When no listed value
                ' has that name, a placeholder row is appended so the default entry is always
                ' shown.
                If v.Name = NewValue.Name Then DefaultExists = True
                AddValueItem(KeyTag, v)
            Next

            If Not DefaultExists Then AddValueItem(KeyTag, NewValue)
            ValueListView.ResumeLayout()
        End If
    End Sub

    ''' <summary>
    ''' The location changed so update the value list.
    ''' </summary>
    ''' <param name="sender">The key tree.</param>
    ''' <param name="e">Event args.</param>
    Private Sub OnNodeSelected(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles KeyTreeView.AfterSelect
        Dim treeKey As RegistryKey

        _currentNode = e.Node
        treeKey = TryCast(e.Node.Tag, RegistryKey)

        ShowKeyValues(treeKey)
    End Sub

    ''' <summary>
    ''' Loads the subkeys of a node before it expands, if they are not loaded yet.
    ''' </summary>
    Private Sub OnNodeExpanding(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles KeyTreeView.BeforeExpand
        On Error Resume Next
        KeyTreeView.SuspendLayout()
        Cursor = Cursors.WaitCursor
        Dim Node As TreeNode = e.Node
        ' A child whose Tag is Nothing is the placeholder added by AddKeyNode, so subkeys are
        ' enumerated only on the first expand. With On Error Resume Next, a failed load still
        ' resumes layout and restores the cursor.
        If Node.FirstNode.Tag Is Nothing Then
            LoadSubKeys(Node)
        End If
        KeyTreeView.ResumeLayout()
        Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Create a new subnode under Node for SubKey.
    ''' </summary>
    ''' <param name="Node">The Node to create a new child node under.</param>
    ''' <param name="SubKey">The registry key object used to create a new node.</param>
    Private Sub AddKeyNode(ByVal Node As TreeNode, ByVal SubKey As RegKey)
        Dim CurrentKey As RegistryKey = SubKey.Key
        Dim NewNode As TreeNode = CreateNamedTreeNode(CurrentKey.Name, SubKey.Name, CurrentKey)
        Node.Nodes.Add(NewNode)
        ' A placeholder child gives the node an expand glyph without enumerating its subkeys now.
        ' OnNodeExpanding swaps it for the real children.
        If CurrentKey.SubKeyCount > 0 Then NewNode.Nodes.Add(CreateTreeNode())
    End Sub

    ''' <summary>
    ''' Enumerate all subkeys of the key in Node.Tag.
    ''' </summary>
    ''' <param name="Node">The Node to build the child nodes under.</param>
    Private Sub LoadSubKeys(ByVal Node As TreeNode)
        KeyTreeView.SuspendLayout()
        ' Clearing first drops the placeholder or stale children before the current subkeys are
        ' added.
        Node.Nodes.Clear()
        Dim key As RegistryKey = CType(Node.Tag, RegistryKey)
        Dim regsubkeys As Object = RegExplorer.GetSubKeys(key)
        For Each SubKey As RegKey In regsubkeys
            AddKeyNode(Node, SubKey)
        Next
        KeyTreeView.ResumeLayout()
    End Sub

#Region " Context Functions "
    Private Sub OnDisableItemsLoad(ByVal sender As Object, ByVal e As EventArgs)
        ToolButtonEleven.Enabled = False
    End Sub

    Private Sub OnTreeMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KeyTreeView.MouseDown
        ' A right-click selects the node under the pointer so menu actions act on it. GetNodeAt
        ' returns Nothing over empty space.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            KeyTreeView.SelectedNode = KeyTreeView.GetNodeAt(e.X, e.Y)
        End If
    End Sub

    Private Sub OnTreeRightClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles KeyTreeView.MouseUp
        Dim p As Point
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p.X = e.X : p.Y = e.Y
            _currentNode = KeyTreeView.GetNodeAt(p.X, p.Y)
            If Not _currentNode Is Nothing Then
                ' Show All Items
                ListItemFirst.Visible = True
                ListItemNinth.Visible = True
                ListItemTenth.Visible = True
                ListItemTwelfth.Visible = True
                ListSeparatorFour.Visible = True
                ListSeparatorThree.Visible = True
            End If
        End If
    End Sub

    Private Sub OnDeleteClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemNinth.Click
        DeleteFocusedSelection()
    End Sub

    Public Sub DeleteSelectedKey()
        On Error Resume Next
        If MessageBox.Show("Are you sure you wish to delete the key" & vbCr & KeyTreeView.SelectedNode.Tag.ToString() & vbCr & "and any and all of it's subkeys and values?", "XP Repair Pro", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.Cancel Then
            Exit Sub
        End If
        ' The node is removed from the tree only after DeleteKey reports success.
        If RegUtility.DeleteKey(KeyTreeView.SelectedNode.Tag.ToString()) Then
            KeyTreeView.SelectedNode.Remove()
            Exit Sub
        End If
        MessageBox.Show("The following key could not be removed.  You most likely don't have the appropriate persmissions to delete this key." & vbCr & KeyTreeView.SelectedNode.Tag.ToString() & vbCr & "and any and all of it's subkeys and values?", "XP Repair Pro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub OnRenameClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemTenth.Click
        ' The s_MyComputer node and the keys directly under it are not renamed; nor are
        ' the hives, which have no parent node.
        If _currentNode.Parent Is Nothing OrElse _currentNode.Parent.Text = UiStrings.s_MyComputer Then
            Exit Sub
        End If
        If _currentNode.Text = UiStrings.s_MyComputer Then
            Exit Sub
        End If
        KeyTreeView.LabelEdit = True
        _currentNode.BeginEdit()
    End Sub

    Private Sub OnCopyKeyNameClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListItemTwelfth.Click
        Dim Key As String
        Key = _currentNode.FullPath
        ' The text before the first s_ChrSemiColon2, followed by s_RootSeparator, is removed. The
        ' clipboard then holds the path without the tree's root node text.
        Dim s() As String = Split(Key, UiStrings.s_ChrSemiColon2, -1)
        Key = Key.Replace(s(0) & UiStrings.s_RootSeparator, "")
        Clipboard.SetText(Key)
    End Sub

    Private Sub OnAddFavoriteClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListItemEleventh.Click
        AddFavorite(_currentNode.FullPath)
    End Sub

    ''' <summary>
    ''' Add element to favorites list and update the favorites menu.
    ''' </summary>
    ''' <param name="i_aszPath">Path to be added.</param>
    Private Sub AddFavorite(ByVal i_aszPath As String)
        Try
            Dim aszPathNodes() As String = Split(i_aszPath, UiStrings.s_FavoriteSeparator)

            Dim FavoriteItem As New BarButtonItem
            AddHandler FavoriteItem.ItemClick, AddressOf OnFavoriteItemClick
            FavoriteItem.Caption = i_aszPath
            ' False means no group separator is drawn before the new link.
            SecondSubMenu.ItemLinks.Add(FavoriteItem, False)
            ' Every added favourite is saved, including the ones read back at startup.
            RegistryHelper.SaveFavorite(i_aszPath)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnModifyItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonFourteen.ItemClick
        EditSelectedValue()
    End Sub

    Private Sub OnClearListClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles EighthButton.ItemClick
        ResultsList.Items.Clear()
        StatusLabel.Caption = UiStrings.BarItem_NoKeySelected_Caption
    End Sub

#Region " Value List "

    Private Function GetSelectedValueName() As String
        ' Only a single selection yields a name. Otherwise the empty string is returned, and a
        ' ListView key lookup with it finds no item.
        If ValueListView.SelectedItems.Count = 1 Then
            Return ValueListView.SelectedItems.Item(0).Name
        Else
            Return String.Empty
        End If
    End Function

    Private Sub ExpandSelectedNode()
        If KeyTreeView.SelectedNode Is Nothing Then
            Exit Sub
        End If
        Dim Node As TreeNode
        ' An expanded node is reloaded itself. A collapsed one is reloaded through its parent, and
        ' a collapsed top-level node is left alone.
        If KeyTreeView.SelectedNode.IsExpanded Then
            Node = KeyTreeView.SelectedNode
        Else
            If KeyTreeView.SelectedNode.Level = 0 Then
                Exit Sub
            Else
                Node = KeyTreeView.SelectedNode.Parent
            End If
        End If
        Dim Failed As Boolean = False
        ' If reloading fails, retry on the parent and keep climbing. The loop stops once the node
        ' reaches level 0, so a failure at level 1 moves to the root but never reloads it.
        Do
            Failed = False
            Try
                LoadSubKeys(Node)
            Catch Ex As Exception
                Failed = True
                Node = Node.Parent
            End Try
        Loop While Failed AndAlso Node.Level > 0
    End Sub

    Private Sub OnSelectParentClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles TwentyFirstButton.ItemClick
        On Error Resume Next
        If _currentNode.Text = UiStrings.s_RootKeyText Then
            Exit Sub
        End If
        KeyTreeView.SelectedNode = _currentNode.Parent
    End Sub

    Private Sub RefreshSelection()
        If KeyTreeView.SelectedNode Is Nothing Then
            Exit Sub
        End If
        ' Refreshing only happens while the tree or the value list has focus.
        If Me.ActiveControl Is KeyTreeView OrElse Me.ActiveControl Is ValueListView Then

            ' Path and value name are taken before reloading, because LoadSubKeys replaces the
            ' nodes and SelectedNode may no longer be the same object.
            Dim strLocation As String = KeyTreeView.SelectedNode.FullPath
            Dim strValue As String = GetSelectedValueName()

            Dim FoundNodes() As TreeNode

            ExpandSelectedNode()
            FoundNodes = KeyTreeView.Nodes.Find(strLocation, True)

            If FoundNodes.Length > 0 Then

                KeyTreeView.SelectedNode = FoundNodes(0)
                ' The same node stays selected when it was expanded, so its values are reloaded here.
                ReloadSelectedKeyValues()
                SelectListItem(strValue)
            End If
        End If
    End Sub

    Private Sub SelectListItem(ByVal Value As String)
        Dim lstItem As ListViewItem
        ' Looks the item up by Name, which AddValueItem sets to the value name.
        lstItem = ValueListView.Items.Item(Value)

        If Not lstItem Is Nothing Then
            lstItem.Selected = True
        End If
    End Sub

    Private Sub RevealNode(ByVal Node As TreeNode)
        Node.EnsureVisible()
        KeyTreeView.SelectedNode = Node
        Node.Expand()
    End Sub
#End Region
#End Region
#End Region

    Private Sub OnRefreshSelectionClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles TwentiethButton.ItemClick
        RefreshSelection()
    End Sub

#Region " Adding Dynamic LVI "

    Private Sub OnAddFavoriteItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles NinthButton.ItemClick
        Try
            AddFavorite(KeyTreeView.SelectedNode.Tag.ToString())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DisableMenuItems(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolButtonEleven.Enabled = False
        ToolButtonNine.Enabled = False
        ToolButtonFourteen.Enabled = False
        SecondButton.Enabled = False
    End Sub

#Region " Favorites "
    Private Sub OnFavoriteItemClick(ByVal i_Sender As System.Object, ByVal i_e As DevExpress.XtraBars.ItemClickEventArgs)
        CopyAndShowKey(i_e.Item.Caption)
    End Sub
#End Region
#End Region

#Region " Search "

    Private Sub OnFindClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonItemOne.ItemClick, ToolButtonTwo.ItemClick
        Dim FoundKey As RegistryKey
        Dim FoundValue As String
        My.Forms.RegistryKeyDialog.KeyPathEdit.Focus()
        My.Forms.RegistryKeyDialog.KeyPathEdit.SelectAll()
        Dim Result As DialogResult = My.Forms.RegistryKeyDialog.ShowDialog()
        If Result = DialogResult.OK Then
            Application.DoEvents()
            My.Forms.ProgressSplash.ProgressBar.Properties.Stopped = False
            ' Centres the progress form on this window. For example, Left 100, Width 800 and a
            ' form width of 300 give 100 + 400 - 150 = 350.
            My.Forms.ProgressSplash.Left = CInt(Me.Left + Me.Width / 2 - My.Forms.ProgressSplash.Width / 2)
            My.Forms.ProgressSplash.Top = CInt(Me.Top + Me.Height / 2 - My.Forms.ProgressSplash.Height / 2)
            My.Forms.ProgressSplash.Show()
            RegistryHelper.GetRegistryStringKeys(My.Forms.RegistryKeyDialog.KeyPathEdit.Text, FoundKey, FoundValue)
            ' Navigation happens only when the path splits into a key that IsKey accepts.
            If FoundKey IsNot Nothing AndAlso BradeLor.VALDETIA.Registry.IsKey(FoundKey, FoundValue) Then
                RegistryHelper.NavigateToKey(My.Forms.RegistryKeyDialog.KeyPathEdit.Text, KeyTreeView)
            End If
            My.Forms.ProgressSplash.ProgressBar.Properties.Stopped = True
            My.Forms.ProgressSplash.Hide()
        End If
    End Sub

    Private Sub ReloadSelectedKeyValues()
        Dim e As New TreeViewEventArgs(KeyTreeView.SelectedNode)
        On Error Resume Next
        OnNodeSelected(Me, e)
    End Sub

    Private Sub CopyAndShowKey(ByVal KeyPath As String)
        Dim FoundKey As RegistryKey
        Dim FoundValue As String
        ' The path is put on the clipboard before the lookup, whether or not the key is found.
        Clipboard.SetText(KeyPath)
        My.Forms.ProgressSplash.ProgressBar.Properties.Stopped = False
        My.Forms.ProgressSplash.Left = CInt(Me.Left + Me.Width / 2 - My.Forms.ProgressSplash.Width / 2)
        My.Forms.ProgressSplash.Top = CInt(Me.Top + Me.Height / 2 - My.Forms.ProgressSplash.Height / 2)
        My.Forms.ProgressSplash.Show()
        RegistryHelper.GetRegistryStringKeys(KeyPath, FoundKey, FoundValue)
        If FoundKey IsNot Nothing AndAlso BradeLor.VALDETIA.Registry.IsKey(FoundKey, FoundValue) Then
            RegistryHelper.NavigateToKey(KeyPath, KeyTreeView)
        End If
        My.Forms.ProgressSplash.ProgressBar.Properties.Stopped = True
        My.Forms.ProgressSplash.Hide()
    End Sub

    Private Sub OnImportFileClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButtonTwelve.ItemClick
        Dim FileName As String
        Dim WinDir As String = BradeLor.VALDETIA.Functions.GetWinDir()
        Try
            Dim Result As DialogResult = OpenDialog.ShowDialog()
            If Result = DialogResult.OK Then
                ' An empty file name runs nothing.
                If OpenDialog.FileName.Length = 0 Then
                    Exit Sub
                End If
                ' Quoting keeps a path with spaces as one argument to the import command.
                FileName = RegistryHelper.QuoteFileName(OpenDialog.FileName)
                Cursor = Cursors.WaitCursor
                ' The import runs hidden. A wait of True with a timeout of -1 blocks until the
                ' process exits, so the wait cursor stays up until the import finishes.
                Shell(WinDir & UiStrings.s_RegImportCommand & FileName, AppWinStyle.Hide, True, -1)
                Cursor = Cursors.Arrow
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region
End Class
