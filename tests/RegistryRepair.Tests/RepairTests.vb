Imports Xunit
Imports Microsoft.Win32
Imports jalnemex5_regrepair

Public Class RepairTests
    <Fact>
    Public Sub FixErrorsWithAWrongKeyRefusesAndChangesNothing()
        Seed()
        Registry.SetValue("HKEY_CURRENT_USER\" & Suite, "soid", "someone@example.com")
        Registry.SetValue("HKEY_CURRENT_USER\" & Suite, "sreg", "0000-1111-2222")
        Dim scanner As frm_scanner = Scan()
        AnswerNext("No")
        scanner.btn_next.PerformClick()
        Assert.Equal("Fix Errors", scanner.btn_next.Text)
        Assert.NotNull(Registry.LocalMachine.OpenSubKey(Uninstall & "\OrphanApp"))
        Assert.Null(Registry.CurrentUser.OpenSubKey(Suite & "\RegistryRepair\Backup"))
        scanner.Close()
    End Sub

    <Fact>
    Public Sub RepairBacksUpAndDeletesEveryBrokenEntry()
        Dim f As String = Seed()
        Dim scanner As frm_scanner = Scan()
        AnswerNext("Repair Errors")
        AnswerNext("OK")
        scanner.RepairErrors()
        Assert.Equal("Begin Scan", scanner.btn_next.Text)
        Dim lm As RegistryKey = Registry.LocalMachine
        Assert.Equal(Sorted({"GoodApp"}), Sorted(lm.OpenSubKey(Uninstall).GetSubKeyNames()))
        Assert.Equal(Sorted({"ok.exe"}), Sorted(lm.OpenSubKey(AppPaths).GetSubKeyNames()))
        Assert.Equal({f & "/exists.dll"}, lm.OpenSubKey(SharedDlls).GetValueNames())
        Assert.Equal({"ok.hlp", "exists.dll"}, lm.OpenSubKey(Help).GetValueNames())
        Assert.Empty(lm.OpenSubKey(Clsid & "\{BAD0}\InProcServer32").GetValueNames())
        Assert.Null(Registry.ClassesRoot.OpenSubKey(".brk"))
        Assert.Null(Registry.ClassesRoot.OpenSubKey("brk.obj"))
        Assert.Equal({"ok.lnk"}, IO.Directory.GetFiles(f & "/Recent").Select(Function(p) IO.Path.GetFileName(p)))
        ' One multi-string per entry: key, value, data and the category by the name RecoveryCenter's restore reads.
        Dim backups As RegistryKey = Registry.CurrentUser.OpenSubKey(Suite & "\RegistryRepair\Backup")
        Dim backup As RegistryKey = backups.OpenSubKey(backups.GetSubKeyNames().Single())
        Dim entries = backup.GetValueNames().Select(Function(n) DirectCast(backup.GetValue(n), String())).ToArray()
        Assert.Equal(Sorted({"ActiveXDLLCOM", "AddRemoveProgramEntries", "SharedFilesAssemblies", "RecentlyUsedShortcuts", _
                             "FileTypesReferences", "FileTypesReferences", "ApplicationPaths", "HelpFiles"}), _
                     Sorted(entries.Select(Function(e) e(3).Replace("Category:" & vbTab, ""))))
        Dim orphan As String() = entries.Single(Function(e) e(3).EndsWith("AddRemoveProgramEntries"))
        Assert.Equal("Key:" & vbTab & "HKEY_LOCAL_MACHINE\" & Uninstall & "\OrphanApp", orphan(0), ignoreCase:=True)
        Assert.Contains("""DisplayName""=""Orphan App""", orphan(2))
        scanner.Close()
    End Sub
End Class
