Imports Xunit
Imports Microsoft.Win32
Imports DevExpress.XtraEditors
Imports jalnemex_regedit
Imports Lidor = LidorSystems.IntegralUI.Lists

Public Class SearchTests
    ' The search posts its results to the form's thread; the test's thread pumps them.
    Private Shared Sub WaitForEnd(ByVal f As MainForm)
        Dim until As Date = Now.AddSeconds(30)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop Until Item(Of SimpleButton)(f, "SearchButton").Text = "SEARCH" AndAlso Item(Of SimpleButton)(f, "SearchButton").Enabled OrElse Now > until
    End Sub

    <Fact>
    Public Sub ASearchListsTheMatchesUnderItsKeyAndAResultOpensTheKey()
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext)
        Dim key As String = MakeKey("Search")
        Registry.CurrentUser.CreateSubKey(TestRoot & "\Search\Inner").SetValue("Other", "a needle in data")
        Dim f As MainForm = Open()
        Item(Of DevExpress.XtraTab.XtraTabControl)(f, "MainTabControl").SelectedTabPageIndex = 1
        Item(Of ComboBoxEdit)(f, "RootKeyCombo").Text = "HKEY_CURRENT_USER"
        Item(Of TextEdit)(f, "SearchTextBox").Text = TestRoot & "\Search"
        Item(Of TextEdit)(f, "StartKeyEdit").Text = "needle"
        Item(Of SimpleButton)(f, "SearchButton").PerformClick()
        Assert.Equal("STOP", Item(Of SimpleButton)(f, "SearchButton").Text)
        WaitForEnd(f)
        Dim results As Lidor.ListView = Item(Of Lidor.ListView)(f, "ResultsList")
        Assert.Equal(New String() {key, key & "\inner"}, results.Items.Select(Function(i) i.Text).OrderBy(Function(t) t).ToArray)
        Assert.StartsWith("Found 2 ", Item(Of DevExpress.XtraBars.BarStaticItem)(f, "StatusLabel").Caption)
        ' Open a result (its menu's first item): the editor's tab shows its key.
        Dim inner As Lidor.ListViewItem = results.Items.First(Function(i) i.Text.EndsWith("inner"))
        Assert.Equal({"Other", "a needle in data"}, inner.SubItems.Select(Function(s) s.Text).ToArray)
        inner.Selected = True
        Item(Of ToolStripMenuItem)(f, "ContextFirstItem").PerformClick()
        Assert.Equal(key & "\inner", Item(Of TreeView)(f, "KeyTreeView").SelectedNode.Name)
        ' Remove one, then clear.
        Item(Of ToolStripMenuItem)(f, "ContextSecondItem").PerformClick()
        Assert.Equal(1, results.Items.Count)
        Item(Of ToolStripMenuItem)(f, "ContextThirdItem").PerformClick()
        Assert.Equal(0, results.Items.Count)
        ' All roots (the empty choice); the second click stops the search.
        Item(Of ComboBoxEdit)(f, "RootKeyCombo").SelectedIndex = 0
        Assert.False(Item(Of TextEdit)(f, "SearchTextBox").Enabled)
        Item(Of TextEdit)(f, "StartKeyEdit").Text = "e"
        Item(Of SimpleButton)(f, "SearchButton").PerformClick()
        Item(Of SimpleButton)(f, "SearchButton").PerformClick()
        WaitForEnd(f)
        Assert.Equal("SEARCH", Item(Of SimpleButton)(f, "SearchButton").Text)
        Assert.True(Item(Of TextEdit)(f, "StartKeyEdit").Enabled)
        f.Close()
    End Sub
End Class
