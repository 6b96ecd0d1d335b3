Imports Microsoft.Win32
Imports CrackSoft.RegExplore.Registry

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents ScanButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RootKeyCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents RootKeyLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchKeysCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SearchValuesCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SearchDataCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SearchTextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ResultsLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StartKeyEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents MatchWholeCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MatchCaseCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ButtonPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SearchButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResultsList As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents StatusBarItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CollapseItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CopyItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RefreshItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExitItem As DevExpress.XtraBars.BarButtonItem

#Region "   Code Region: Fields   "
#End Region

#Region "   Code Region: Private Methods   "
    Private Sub OnSearchComplete(ByVal sender As Object, ByVal e As SearchCompleteEventArgs)
        Dim i As Integer
        Dim secs As Double
        Dim d As New TimeSpan
        ' Elapsed time counts from _searchStartTime, so that field must be set when the search
        ' starts.
        d = Date.Now.Subtract(_searchStartTime)
        secs = d.TotalSeconds
        i = ResultsList.Items.Count
        SearchButton.Enabled = True

        EnableOptions()
        ContextFourthItem.Enabled = False
        ' The count gets digit grouping, e.g. 1234 shows as "1,234". Seconds get two decimals with
        ' no leading zero, so 0.5 shows as ".50".
        StatusLabel.Caption = UiStrings.StatusFoundPrefix & _
            FormatNumber(i, 0, TriState.False, TriState.False, TriState.True) & _
            UiStrings.StatusFoundMiddle & _
            FormatNumber(secs, 2, TriState.False, TriState.False, TriState.True) & _
            UiStrings.StatusFoundSuffix
        SearchProgressBar.Visible = False
        ' The busy flag is cleared only after the button, options and progress bar are reset.
        _isSearching = False
    End Sub

    Private Sub OnMatchFound(ByVal sender As Object, ByVal e As MatchFoundEventArgs)
        AddMatchToList(e.Match)
    End Sub

    Private Sub AddMatchToList(ByVal match As RegSearchMatch)
        Dim item As Object
        item = ResultsList.Items.Add(match.Key)
        ' The item is typed Object and its members are named by UiStrings, so a wrong name fails
        ' only at run time.
        CallByName(item, UiStrings.MatchMemberName, CallType.Let, match)
        ' The value name and the data are each added by a late-bound Add call on the item's lists.
        CallByName(CallByName(item, UiStrings.ValueListMemberName, CallType.Get), _
            UiStrings.ValueAddMethodName, CallType.Method, _
            CrackSoft.RegExplore.Registry.RegUtility.GetRegValueName(match.Value))
        CallByName(CallByName(item, UiStrings.DataListMemberName, CallType.Get), _
            UiStrings.DataAddMethodName, CallType.Method, _
            match.Data.ToString)
    End Sub

    Private Sub AddRootKey(ByVal key As RegistryKey)
        Dim node As TreeNode
        node = CreateNamedTreeNode(key.Name, key.Name, key)
        KeyTreeView.Nodes.Add(node)
        ' The empty child gives each root node an expand button before any real subkeys are added.
        node.Nodes.Add(CreateTreeNode())

    End Sub

    ''' <summary>
    ''' The five roots appear in the tree in the order of these calls.
    ''' </summary>
    Private Sub LoadRootKeys()
        AddRootKey(Microsoft.Win32.Registry.ClassesRoot)
        AddRootKey(Microsoft.Win32.Registry.CurrentUser)
        AddRootKey(Microsoft.Win32.Registry.LocalMachine)
        AddRootKey(Microsoft.Win32.Registry.Users)
        AddRootKey(Microsoft.Win32.Registry.CurrentConfig)
    End Sub

    Private Function CreateTreeNode() As TreeNode
        Dim node As New TreeNode
        Return node
    End Function

    Private Function CreateNamedTreeNode(ByVal name As String, ByVal text As String, ByVal tag As Object) As TreeNode
        Dim node As TreeNode
        node = CreateTreeNode()
        node.Text = text
        node.Name = name
        node.Tag = tag
        Return node
    End Function

    Private Sub OnFormClosing(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a minimized window is changed. A maximized window keeps its state.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
        My.Settings.Position = Location
        My.Settings.Save()
    End Sub
#End Region

End Class
