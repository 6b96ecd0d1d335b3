Imports Xunit
Imports Microsoft.Win32
Imports jalnemex_regedit

Public Class BrowseTests
    <Fact>
    Public Sub TheHivesShowAndAKeyListsItsSubkeysAndValues()
        Dim key As String = MakeKey("Browse")
        Registry.CurrentUser.CreateSubKey(TestRoot & "\Browse\Child").Close()
        Dim f As MainForm = Open()
        Dim tree As TreeView = Part(Of TreeView)(f, "KeyTreeView")
        Assert.Equal(New String() {"HKEY_CLASSES_ROOT", "HKEY_CURRENT_USER", "HKEY_LOCAL_MACHINE", "HKEY_USERS", "HKEY_CURRENT_CONFIG"},
                     tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray)
        Dim node As TreeNode = Reveal(f, key)
        node.Expand()
        Assert.Equal("child", node.Nodes(0).Text.ToLower)
        Dim rows = Values(f).Items.Cast(Of ListViewItem).Select(Function(r) r.Text & "|" & r.SubItems(1).Text & "|" & r.SubItems(2).Text).ToArray
        Assert.Equal(New String() {"Planted|REG_SZ|needle Browse", "(Default)|REG_SZ|(value not set)"}, rows)
        ' Parent key, then refresh shows a value added meanwhile.
        Click(f, "TwentyFirstButton")
        Assert.Equal(node.Parent, tree.SelectedNode)
        Reveal(f, key)
        Registry.CurrentUser.OpenSubKey(TestRoot & "\Browse", True).SetValue("Later", 1)
        Click(f, "TwentiethButton")
        Assert.NotNull(Values(f).Items("Later"))
        f.Close()
    End Sub
End Class
