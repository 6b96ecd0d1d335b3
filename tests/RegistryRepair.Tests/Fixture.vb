Imports Microsoft.Win32
Imports jalnemex5_regrepair

''' <summary>
''' What the tests scan: a machine-wide registry store of this test process's own, a windir, and one
''' broken and one sound entry per category, in folders the tests make.
''' </summary>
Public Module Fixture
    Public Const Clsid As String = "SOFTWARE\Wow6432Node\Classes\CLSID"
    Public Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
    Public Const SharedDlls As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\SharedDLLs"
    Public Const AppPaths As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths"
    Public Const Help As String = "Software\Microsoft\Windows\Help"
    Public ReadOnly Suite As String = BradeLor.VALDETIA.Registry.SevenFixRegistry(False).TrimEnd("\"c)
    ''' <summary>The errors each row of the scanner finds in the seeded registry, in row order.</summary>
    Public ReadOnly Expected As Integer() = {1, 1, 1, 1, 2, 0, 0, 1, 0, 1, 0}

    Private _dir As String

    ''' <summary>
    ''' A folder of this test process. Its first use sends HKLM and HKCR to a store in it (Mono reads
    ''' MONO_REGISTRY_PATH at the first machine-wide access; children inherit it) and points windir at
    ''' it (lower-case, so the deep scan's drive text matches no upper-cased data).
    ''' </summary>
    Public Function Dir() As String
        If _dir Is Nothing Then
            _dir = IO.Path.Combine(IO.Path.GetTempPath(), "regrepair" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(IO.Path.Combine(_dir, "system32"))
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(_dir, "registry"))
            Environment.SetEnvironmentVariable("windir", _dir)
        End If
        Return _dir
    End Function

    Private Sub Put(ByVal hive As RegistryKey, ByVal path As String, ByVal name As String, ByVal value As Object)
        Using key As RegistryKey = hive.CreateSubKey(path)
            If name IsNot Nothing Then key.SetValue(name, value)
            key.Flush()
        End Using
    End Sub

    ''' <summary>
    ''' Wipes what earlier tests left (seeded keys, ignore lists, licence values) and seeds the
    ''' registry and a fresh folder, which it returns.
    ''' </summary>
    Public Function Seed() As String
        Dim f As String = IO.Path.Combine(Dir(), Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(f, "Recent"))
        For Each k As String In {Clsid, Uninstall, SharedDlls, AppPaths, Help}
            Registry.LocalMachine.DeleteSubKeyTree(k, False)
        Next
        For Each k As String In {".brk", ".okx", "okxfile", "brk.obj"}
            Registry.ClassesRoot.DeleteSubKeyTree(k, False)
        Next
        Registry.CurrentUser.DeleteSubKeyTree(Suite, False)
        IO.File.WriteAllText(IO.Path.Combine(Dir(), "system32", "good.dll"), "")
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
        Put(Registry.ClassesRoot, ".brk", "", "brkfile")
        Put(Registry.ClassesRoot, ".okx", "", "okxfile")
        Put(Registry.ClassesRoot, "okxfile", Nothing, Nothing)
        Put(Registry.ClassesRoot, "brk.obj\CLSID", "", "{MISSING}")
        Put(Registry.CurrentUser, "Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Recent", f & "/Recent")
        IO.File.WriteAllText(IO.Path.Combine(f, "Recent", "dangling.lnk"), "TargetPath=" & f & "/gone.txt")
        IO.File.WriteAllText(IO.Path.Combine(f, "Recent", "ok.lnk"), "TargetPath=" & f & "/exists.dll")
        Return f
    End Function

    ''' <summary>Pumps the test's messages until Done is true (or a minute passed).</summary>
    Public Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim until As Date = Now.AddMinutes(1)
        Do Until Done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The program's main form as the program has it (the default instance frm_errors reads),
    ''' shown, after a scan of every category ran to its end.
    ''' </summary>
    Public Function Scan() As frm_scanner
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim scanner As frm_scanner = jalnemex5_regrepair.My.MyProject.Forms.frm_scanner
        scanner.Show()
        scanner.btn_next.PerformClick()
        WaitFor(Function() scanner.btn_next.Text <> "Stop")
        Return scanner
    End Function

    ''' <summary>The "N Errors" link text of a scanner row.</summary>
    Public Function RowResult(ByVal scanner As frm_scanner, ByVal row As Integer) As String
        Return scanner.RichListView1.Items(row).SubItems(2).Content
    End Function

    ''' <summary>What failed inside the last WhenShown check (thrown again by Checked).</summary>
    Private Failure As Exception

    Public Sub Checked()
        Dim ex As Exception = Failure
        Failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("In the dialog: " & ex.Message, ex)
    End Sub

    ''' <summary>
    ''' Runs Check on the next modal form of type T once it shows, then closes it. Call it before the
    ''' action that opens the form.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal Check As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Modal AndAlso f.Visible Then
                                           timer.Stop()
                                           timer.Dispose()
                                           Try
                                               Check(DirectCast(f, T))
                                           Catch ex As Exception
                                               Failure = ex
                                           Finally
                                               f.Close()
                                           End Try
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>The names in lower case (Mono's registry gives key names so), sorted.</summary>
    Public Function Sorted(ByVal names As IEnumerable(Of String)) As String()
        Return names.Select(Function(n) n.ToLower).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
    End Function

    ''' <summary>What a click on the link label does.</summary>
    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub
End Module
