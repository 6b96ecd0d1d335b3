Imports Xunit
Imports Microsoft.Win32
Imports jalnemex5_regrepair

Public Class IgnoreTests
    <Fact>
    Public Sub AnIgnoredEntryIsSavedAndSkippedByLaterScans()
        Seed()
        Dim scanner As frm_scanner = Scan()
        WhenShown(Of frm_errors)(Sub(errors)
                                     errors.RichListView1.Items(0).Selected = True
                                     errors.CM_ErrorList_Button02.PerformClick()
                                     Assert.Equal(0, errors.RichListView1.Items.Count)
                                 End Sub)
        scanner.RichListView1.ClickSubItem(scanner.RichListView1.Items(1), 2)
        Dim ignored As RegistryKey = Registry.CurrentUser.OpenSubKey(Suite & "\RegistryRepair\Ignored\AddRemoveProgramEntries")
        Dim entry As RegistryKey = ignored.OpenSubKey(ignored.GetSubKeyNames().Single())
        Assert.Equal("HKEY_LOCAL_MACHINE\" & Uninstall & "\OrphanApp", CStr(entry.GetValue("Key")), ignoreCase:=True)
        Assert.Equal("AddRemoveProgramEntries", entry.GetValue("Location"))
        scanner.Close()

        ' A new start loads the list: the entry is skipped and shown locked.
        scanner = Scan()
        Assert.Contains(">0 Errors</a>", RowResult(scanner, 1))
        Assert.Contains(">1 Errors</a>", RowResult(scanner, 7))
        Dim image As Integer = -1
        WhenShown(Of frm_errors)(Sub(errors) image = errors.RichListView1.Items.Single().ImageIndex)
        scanner.RichListView1.ClickSubItem(scanner.RichListView1.Items(1), 2)
        Assert.Equal(11, image)
        scanner.Close()
    End Sub
End Class
