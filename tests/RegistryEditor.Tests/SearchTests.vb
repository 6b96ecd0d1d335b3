Imports Xunit
Imports Microsoft.Win32
Imports DevExpress.XtraEditors
Imports jalnemex_regedit
Imports Lidor = LidorSystems.IntegralUI.Lists

Public Class SearchTests
    ' The search posts its results to the form's thread; the test's thread pumps them.
    Private Shared Sub WaitForEnd(ByVal f As MainForm)
        WaitFor(Function() Part(Of SimpleButton)(f, "SearchButton").Text = "SEARCH" AndAlso Part(Of SimpleButton)(f, "SearchButton").Enabled)
    End Sub

    <Fact>
    Public Sub ASearchListsTheMatchesUnderItsKeyAndAResultOpensTheKey()
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext)
        Dim key As String = MakeKey("Search")
        Registry.CurrentUser.CreateSubKey(TestRoot & "\Search\Inner").SetValue("Other", "a needle in data")
        Registry.CurrentUser.CreateSubKey(TestRoot & "\Search\Needles").Close()
        Dim f As MainForm = Open()
        Part(Of DevExpress.XtraTab.XtraTabControl)(f, "MainTabControl").SelectedTabPageIndex = 1
        Part(Of ComboBoxEdit)(f, "RootKeyCombo").Text = "HKEY_CURRENT_USER"
        Part(Of TextEdit)(f, "SearchTextBox").Text = TestRoot & "\Search"
        Part(Of TextEdit)(f, "StartKeyEdit").Text = "needle"
        Part(Of CheckEdit)(f, "SearchKeysCheck").Checked = True
        Part(Of SimpleButton)(f, "SearchButton").PerformClick()
        Assert.Equal("STOP", Part(Of SimpleButton)(f, "SearchButton").Text)
        WaitForEnd(f)
        Dim results As Lidor.ListView = Part(Of Lidor.ListView)(f, "ResultsList")
        Assert.Equal(New String() {key, key & "\inner", key & "\needles"}, results.Items.Select(Function(i) i.Text).OrderBy(Function(t) t).ToArray)
        Assert.StartsWith("Found 3 ", Part(Of DevExpress.XtraBars.BarStaticItem)(f, "StatusLabel").Caption)
        ' Each row shows the key, the value and the data; a hit on a key's name shows that key.
        Dim rows = results.ContentPanel.Controls.OfType(Of ListView).Single.Items.Cast(Of ListViewItem).Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))).ToArray
        Assert.Contains(key & "\inner|Other|a needle in data", rows)
        Assert.Contains(key & "\needles||", rows)
        ' Open a result (its menu's first item): the editor's tab shows its key.
        Dim inner As Lidor.ListViewItem = results.Items.First(Function(i) i.Text.EndsWith("inner"))
        inner.Selected = True
        Part(Of ToolStripMenuItem)(f, "ContextFirstItem").PerformClick()
        Assert.Equal(key & "\inner", Part(Of TreeView)(f, "KeyTreeView").SelectedNode.Name)
        ' Remove one, then clear.
        Part(Of ToolStripMenuItem)(f, "ContextSecondItem").PerformClick()
        Assert.Equal(2, results.Items.Count)
        Part(Of ToolStripMenuItem)(f, "ContextThirdItem").PerformClick()
        Assert.Equal(0, results.Items.Count)
        ' All roots (the empty choice); the second click stops the search.
        Part(Of ComboBoxEdit)(f, "RootKeyCombo").SelectedIndex = 0
        Assert.False(Part(Of TextEdit)(f, "SearchTextBox").Enabled)
        Part(Of TextEdit)(f, "StartKeyEdit").Text = "e"
        Part(Of SimpleButton)(f, "SearchButton").PerformClick()
        Part(Of SimpleButton)(f, "SearchButton").PerformClick()
        WaitForEnd(f)
        Assert.Equal("SEARCH", Part(Of SimpleButton)(f, "SearchButton").Text)
        Assert.True(Part(Of TextEdit)(f, "StartKeyEdit").Enabled)
        f.Close()
    End Sub
End Class
