Imports Xunit
Imports Microsoft.Win32
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports jalnemex_regedit

Public Class FavoriteTests
    Private Shared ReadOnly Favorites As String = Suite & "\Favorites"

    Private Shared Function Links(ByVal f As MainForm) As String()
        Return Part(Of BarSubItem)(f, "SecondSubMenu").ItemLinks.Select(Function(l) l.Caption).ToArray
    End Function

    <Fact>
    Public Sub AFavouriteIsSavedListedOpenedAndRemoved()
        Dim key As String = MakeKey("Favorite")
        Dim other As String = MakeKey("Elsewhere")
        Registry.CurrentUser.DeleteSubKeyTree(Favorites, False)
        Registry.CurrentUser.CreateSubKey(Favorites).SetValue(other, "")
        Dim f As MainForm = Open()
        Assert.Contains(other, Links(f))
        ' Add the current key (Ctrl+B in the Favorites menu).
        Reveal(f, key)
        Click(f, "NinthButton")
        Assert.Contains(key, Registry.CurrentUser.OpenSubKey(Favorites).GetValueNames)
        ' Open a favourite: the tree jumps to its key.
        Part(Of BarSubItem)(f, "SecondSubMenu").ItemLinks.First(Function(l) l.Caption = other).Item.PerformClick()
        Assert.Equal(other, Part(Of TreeView)(f, "KeyTreeView").SelectedNode.Name)
        ' Manage Items: the checked favourite goes from the menu and the registry.
        WhenShown(Of ManageFavoritesForm)(Sub(d)
                                               Dim list As CheckedListBoxControl = Part(Of CheckedListBoxControl)(d, "ItemsList")
                                               Assert.Equal("2 keys in favorites", Part(Of BarStaticItem)(d, "StatusLabel").Caption)
                                               list.Items.First(Function(i) CStr(i.Value) = other).CheckState = CheckState.Checked
                                               Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                           End Sub)
        Click(f, "TenthButton")
        Assert.Equal(New String() {key}, Registry.CurrentUser.OpenSubKey(Favorites).GetValueNames)
        Assert.DoesNotContain(other, Links(f))
        Assert.Contains(key, Links(f))
        f.Close()
    End Sub
End Class
