Imports Xunit
Imports Microsoft.Win32
Imports Common = BradeLor.VALDETIA.Common
Imports jalnemex_recoverycenter

Public Class BackupTests
    Private Const Help As String = "HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\Help"

    <Fact>
    Public Sub BackupsAreListedWithDateAndEntryCountAndRefreshShowsNewOnes()
        Clean()
        WriteBackup("1600000000", {Help, "a.hlp", "C:\a\", "HelpFiles"}, {Help, "b.hlp", "C:\b\", "HelpFiles"})
        Using form As backup = Open()
            Dim content As String = form.RichListView1.Items(0).SubItems(1).Content
            Assert.Contains("Repair Operation on " & Common.UNIX_ToDate(1600000000), content)
            Assert.Contains("2 Repaired Errors", content)
            WriteBackup("1700000000", {Help, "c.hlp", "C:\c\", "HelpFiles"})
            form.BarButtonItem5.PerformClick()
            Assert.Equal(2, form.RichListView1.Items.Count)
            Assert.Equal("2 Backups", form.BarStaticItem1.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub DetailsShowEachEntryUnderItsCategoryWithItsImage()
        Clean()
        WriteBackup("1600000000", {Help, "a.hlp", "C:\a\", "HelpFiles"}, _
                    {"C:\Recent", "gone.lnk", "C:\gone.txt", "RecentlyUsedShortcuts"})
        Dim rows As String() = Nothing
        Dim status As String = Nothing
        WhenShown(Of MainForm)(Sub(d)
                                   rows = d.PageListView.Items.Cast(Of ListViewItem).Select(Function(i) String.Join("|", i.Text, i.Group.Header, i.SubItems(1).Text, i.SubItems(2).Text, d.IconImageList.Images.ContainsKey(i.ImageKey))).OrderBy(Function(r) r).ToArray()
                                   status = d.StatusItem.Caption
                               End Sub)
        Using form As backup = Open(0)
            form.BarButtonItem3.PerformClick()
        End Using
        Assert.Equal({"a.hlp|Help Files|C:\a\|" & Help & "|True", "gone.lnk|Recently Used Shortcut List|C:\gone.txt|C:\Recent|True"}, rows)
        Assert.Equal("2 Items", status)
    End Sub

    <Fact>
    Public Sub RestorePutsValuesBackWithTheirKindsImportsTheRegPartRebuildsShortcutsAndAsksForTheRestart()
        Clean()
        Dim f As String = IO.Path.Combine(OwnStore(), Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(f, "Recent"))
        Dim sharedDlls As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\SharedDLLs"
        Dim orphan As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Orphan" & Guid.NewGuid.ToString("N")
        Dim reg As String = vbNewLine & vbNewLine & "[HKEY_LOCAL_MACHINE\" & orphan & "]" & vbNewLine & """DisplayName""=""Orphan App""" & vbNewLine & """Size""=dword:00000005"
        WriteBackup("1600000000", {sharedDlls, f & "/gone.dll", "3", "SharedFilesAssemblies"}, {Help, "gone.hlp", f & "/help/", "HelpFiles"}, _
                    {"HKEY_LOCAL_MACHINE\" & orphan, "(Default)", reg, "AddRemoveProgramEntries"}, _
                    {(f & "/Recent").Replace("/", "\"), "gone.lnk", f & "/gone.txt", "RecentlyUsedShortcuts"})
        ' When regedit cannot be started, the wizard says so, not that all was recovered.
        Dim windir As String = Environment.GetEnvironmentVariable("windir")
        Environment.SetEnvironmentVariable("windir", f)
        Try
            Using form As backup = Open(0)
                AnswerNext("Restore")
                Dim failed As Func(Of String) = AnswerNext("OK")
                Click(form.LinkLabel1)
                Assert.Equal("Recovery Failed", failed())
                form.Close()
            End Using
        Finally
            Environment.SetEnvironmentVariable("windir", windir)
        End Try
        Dim restarts As String = ClearedLog("shutdown.log")
        Using form As backup = Open(0)
            AnswerNext("Restore")
            AnswerNext("Restart Now")
            Click(form.LinkLabel1)
        End Using
        Assert.Equal(3, Registry.GetValue(sharedDlls, f & "/gone.dll", Nothing))
        Assert.Equal(RegistryValueKind.DWord, Registry.LocalMachine.OpenSubKey(sharedDlls.Substring(19)).GetValueKind(f & "/gone.dll"))
        Assert.Equal(RegistryValueKind.String, Registry.LocalMachine.OpenSubKey(Help.Substring(19)).GetValueKind("gone.hlp"))
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(orphan)
            Assert.Equal("Orphan App", key.GetValue("DisplayName"))
            Assert.Equal(5, key.GetValue("Size"))
        End Using
        Assert.Contains("TargetPath=" & f & "/gone.txt", IO.File.ReadAllLines(IO.Path.Combine(f, "Recent", "gone.lnk")))
        Assert.Equal({"-r -t 05"}, ReadLog(restarts))
    End Sub

    <Fact>
    Public Sub RestoreWithNothingSelectedOrOfABackupGoneDoesNothing()
        Clean()
        WriteBackup("1600000000", {Help, "a.hlp", "C:\a\", "HelpFiles"})
        Using form As backup = Open()
            form.BarButtonItem2.PerformClick()
            form.RichListView1.Items(0).Selected = True
            Registry.CurrentUser.DeleteSubKeyTree(Backups)
            AnswerNext("Restore")
            form.BarButtonItem2.PerformClick()
        End Using
        Assert.Null(Registry.GetValue(Help, "a.hlp", Nothing))
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheSelectedBackupAndRefreshesTheList()
        Clean()
        WriteBackup("1600000000", {Help, "a.hlp", "C:\a\", "HelpFiles"})
        WriteBackup("1700000000", {Help, "b.hlp", "C:\b\", "HelpFiles"})
        Using form As backup = Open()
            Dim item = form.RichListView1.Items.Cast(Of LidorSystems.IntegralUI.Lists.ListViewItem).Single(Function(i) CStr(i.Tag) = "1600000000")
            item.Selected = True
            AnswerNext("Delete")
            form.BarButtonItem4.PerformClick()
            Assert.Equal({"1700000000"}, form.RichListView1.Items.Cast(Of LidorSystems.IntegralUI.Lists.ListViewItem).Select(Function(i) CStr(i.Tag)).ToArray())
        End Using
        Assert.Equal({"1700000000"}, Registry.CurrentUser.OpenSubKey(Backups).GetSubKeyNames())
    End Sub

    <Fact>
    Public Sub DeleteWithNothingSelectedAfterARefreshSaysSoAndDeletesNothing()
        Clean()
        WriteBackup("1600000000", {Help, "a.hlp", "C:\a\", "HelpFiles"})
        Using form As backup = Open(0)
            form.BarButtonItem5.PerformClick()
            AnswerNext("Delete")
            Dim title As Func(Of String) = AnswerNext("OK")
            form.BarButtonItem4.PerformClick()
            Assert.Equal("No Backup Selected", title())
        End Using
        Assert.Equal({"1600000000"}, Registry.CurrentUser.OpenSubKey(Backups).GetSubKeyNames())
    End Sub

    <Fact>
    Public Sub ARestorePointIsCreatedUnderTheTitleGiven()
        Clean()
        WhenShown(Of TopMostDialog)(Sub(d)
                                        d.InputEdit.Text = "Before the test"
                                        d.OkButton.PerformClick()
                                    End Sub)
        Using form As backup = Open()
            form.BarButtonItem14.PerformClick()
            Assert.Equal("Restore Point Created", form.BarStaticItem2.Caption)
        End Using
        Assert.Contains(IO.File.ReadAllLines(IO.Path.Combine(Home, ".systemrestore", "points.txt")), Function(l) l.EndsWith(vbTab & "Before the test"))
    End Sub
End Class
