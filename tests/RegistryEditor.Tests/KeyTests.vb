Imports Xunit
Imports Microsoft.Win32
Imports jalnemex_regedit

Public Class KeyTests
    <Fact>
    Public Sub ANewKeyIsNamedByEditingItsLabelAndARenameMovesIt()
        Dim key As String = MakeKey("Keys")
        Dim f As MainForm = Open()
        Dim parent As TreeNode = Reveal(f, key)
        Click(f, "ToolButtonThree")
        Dim made As TreeNode = parent.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "New Key #1")
        Assert.True(made.IsEditing)
        TypeLabel(made, "Named")
        Dim keys As RegistryKey = Fresh(key)
        Assert.Equal(New String() {"named"}, keys.GetSubKeyNames)
        Assert.Equal("", keys.OpenSubKey("named").GetValue(""))
        ' Rename (F2 on the tree's menu) right after a value's rename: the key and its values move.
        keys.Close()
        Registry.CurrentUser.OpenSubKey(TestRoot & "\Keys\Named", True).SetValue("Kept", "yes")
        Registry.CurrentUser.OpenSubKey(TestRoot & "\Keys\Named", True).SetValue("Empty", "", RegistryValueKind.ExpandString)
        Part(Of TreeView)(f, "KeyTreeView").SelectedNode = made
        EndLabelEdit(Values(f), Values(f).Items("Kept"), "Held")
        Part(Of ToolStripMenuItem)(f, "ListItemTenth").PerformClick()
        TypeLabel(made, "Moved")
        Assert.Equal(New String() {"moved"}, Fresh(key).GetSubKeyNames)
        Assert.Equal("yes", Fresh(key & "\moved").GetValue("Held"))
        Assert.Equal(RegistryValueKind.ExpandString, Fresh(key & "\moved").GetValueKind("Empty"))
        ' The keys the move opened are closed, so Mono's store on disk has the moved value already.
        Assert.Contains("Held", IO.File.ReadAllText(Environ("HOME") & "/.mono/registry/CurrentUser/software/regedtest/keys/moved/values.xml"))
        ' Delete asks first.
        Part(Of TreeView)(f, "KeyTreeView").SelectedNode = made
        f.ActiveControl = Part(Of TreeView)(f, "KeyTreeView")
        AnswerNext("OK")
        Click(f, "SecondButton")
        Assert.Empty(Fresh(key).GetSubKeyNames)
        Assert.Empty(parent.Nodes)
        f.Close()
    End Sub
End Class
