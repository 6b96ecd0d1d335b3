Imports Microsoft.Win32
Imports jalnemex5_regrepair

''' <summary>
''' What the tests scan: a machine-wide registry store of this test process's own (OwnStore), a
''' windir, and one broken and one sound entry per category, in folders the tests make.
''' </summary>
Public Module Fixture
    Public Const Clsid As String = "SOFTWARE\Wow6432Node\Classes\CLSID"
    Public Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
    Public Const SharedDlls As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\SharedDLLs"
    Public Const AppPaths As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths"
    Public Const Help As String = "Software\Microsoft\Windows\Help"
    ''' <summary>The errors each row of the scanner finds in the seeded registry, in row order.</summary>
    Public ReadOnly Expected As Integer() = {1, 1, 1, 1, 2, 0, 0, 1, 0, 1, 0}
    ''' <summary>The windir the run was given, where the regedit stand-in is (Seed points windir at the store).</summary>
    Public Windir As String

    Private Sub Put(ByVal hive As RegistryKey, ByVal path As String, ByVal name As String, ByVal value As Object)
        Using key As RegistryKey = hive.CreateSubKey(path)
            If name IsNot Nothing Then key.SetValue(name, value)
            key.Flush()
        End Using
    End Sub

    ''' <summary>
    ''' Wipes what earlier tests left (seeded keys, ignore lists, licence values) and seeds the
    ''' registry and a fresh folder, which it returns. Windir is the store's folder (lower-case, so
    ''' the deep scan's drive text matches no upper-cased data).
    ''' </summary>
    Public Function Seed() As String
        Dim f As String = IO.Path.Combine(OwnStore(), Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(f, "Recent"))
        IO.Directory.CreateDirectory(IO.Path.Combine(OwnStore(), "system32"))
        If Windir Is Nothing Then Windir = Environment.GetEnvironmentVariable("windir")
        Environment.SetEnvironmentVariable("windir", OwnStore())
        For Each k As String In {Clsid, Uninstall, SharedDlls, AppPaths, Help}
            Registry.LocalMachine.DeleteSubKeyTree(k, False)
        Next
        For Each k As String In {".brk", ".okx", "okxfile", "brk.obj"}
            Registry.ClassesRoot.DeleteSubKeyTree(k, False)
        Next
        Registry.CurrentUser.DeleteSubKeyTree(Suite, False)
        IO.File.WriteAllText(IO.Path.Combine(OwnStore(), "system32", "good.dll"), "")
        IO.File.WriteAllText(IO.Path.Combine(f, "exists.dll"), "")
        IO.File.WriteAllText(IO.Path.Combine(f, "ok.hlp"), "")
        Dim lm As RegistryKey = Registry.LocalMachine
        Put(lm, Clsid & "\{600D}\InProcServer32", "", "good.dll")
        Put(lm, Clsid & "\{BAD0}\InProcServer32", "", "C:\gone\bad.dll")
        Put(lm, Uninstall & "\OrphanApp", "DisplayName", "Orphan App")
        Put(lm, Uninstall & "\GoodApp", "UninstallString", "C:\good\uninst.exe")
        Put(lm, SharedDlls, f & "/exists.dll", 1)
        Put(lm, SharedDlls, f & "/gone.dll", 1)
        Put(lm, AppPaths & "\gone.exe", "", "C:\gone\gone.exe")
        Put(lm, AppPaths & "\ok.exe", "", "ok.exe")
        Put(lm, Help, "missing.hlp", f & "/nohelp/")
        Put(lm, Help, "ok.hlp", f & "/")
        Put(lm, Help, "exists.dll", f) ' a folder without its closing separator
        Put(Registry.ClassesRoot, ".brk", "", "brkfile")
        Put(Registry.ClassesRoot, ".okx", "", "okxfile")
        Put(Registry.ClassesRoot, "okxfile", Nothing, Nothing)
        Put(Registry.ClassesRoot, "brk.obj\CLSID", "", "{MISSING}")
        Put(Registry.CurrentUser, "Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Recent", f & "/Recent")
        IO.File.WriteAllText(IO.Path.Combine(f, "Recent", "dangling.lnk"), "TargetPath=" & f & "/gone.txt")
        IO.File.WriteAllText(IO.Path.Combine(f, "Recent", "ok.lnk"), "TargetPath=" & f & "/exists.dll")
        Return f
    End Function

    ''' <summary>
    ''' The program's main form as the program has it (the default instance frm_errors reads), shown.
    ''' </summary>
    Public Function OpenScanner() As frm_scanner
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        jalnemex5_regrepair.My.MyProject.Forms.frm_scanner.Show()
        Return jalnemex5_regrepair.My.MyProject.Forms.frm_scanner
    End Function

    ''' <summary>The program's main form (OpenScanner) after a scan of every category ran to its end.</summary>
    Public Function Scan() As frm_scanner
        Dim form As frm_scanner = OpenScanner()
        form.btn_next.PerformClick()
        WaitFor(Function() form.btn_next.Text <> "Stop", 60)
        Return form
    End Function

    ''' <summary>The "N Errors" link text of a scanner row.</summary>
    Public Function RowResult(ByVal scanner As frm_scanner, ByVal row As Integer) As String
        Return scanner.RichListView1.Items(row).SubItems(2).Content
    End Function

    ''' <summary>The names in lower case (Mono's registry gives key names so), sorted.</summary>
    Public Function Sorted(ByVal names As IEnumerable(Of String)) As String()
        Return names.Select(Function(n) n.ToLower).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
    End Function
End Module
