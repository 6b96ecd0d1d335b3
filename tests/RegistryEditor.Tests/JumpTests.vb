Imports Xunit
Imports DevExpress.XtraEditors
Imports jalnemex_regedit

Public Class JumpTests
    <Fact>
    Public Sub TheOpenKeyDialogJumpsToAKeyAndRefusesAMissingOne()
        Dim key As String = MakeKey("Jump")
        Dim f As MainForm = Open()
        AnswerNext("OK")
        WhenShown(Of RegistryKeyDialog)(Sub(d)
                                            Part(Of TextEdit)(d, "KeyPathEdit").Text = "HKCU\Software\RegEdTest\NoSuchKey"
                                            Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                            Assert.True(d.Visible)
                                            Part(Of TextEdit)(d, "KeyPathEdit").Text = "HKCU\Software\RegEdTest\Jump"
                                            Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                        End Sub)
        Click(f, "ButtonItemOne")
        Dim tree As TreeView = Part(Of TreeView)(f, "KeyTreeView")
        Assert.Equal(key, tree.SelectedNode.Name)
        Assert.Equal("Planted", Values(f).Items(0).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheKeyNameAndAValuesDataAreCopied()
        Dim key As String = MakeKey("Copy")
        Dim f As MainForm = Open()
        Reveal(f, key)
        Part(Of ToolStripMenuItem)(f, "ListItemTwelfth").PerformClick()
        Assert.Equal(key, Clipboard.GetText)
        SelectValue(f, "Planted")
        Click(f, "FifthButton")
        Assert.Equal("needle Copy", Clipboard.GetText)
        f.Close()
    End Sub
End Class
