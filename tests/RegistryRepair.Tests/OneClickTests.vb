Imports Xunit
Imports Microsoft.Win32

Public Class OneClickTests
    <Fact>
    Public Sub OneclickFromTheHubScansRepairsAndBacksUp()
        Dim f As String = Seed()
        ' The program runs as its own process over this process's registry store and home.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(jalnemex5_regrepair.frm_scanner).Assembly.Location & """ /oneclick") With {.UseShellExecute = False})
        Try
            WaitFor(Function() Not IO.File.Exists(IO.Path.Combine(f, "Recent", "dangling.lnk")))
            ' Mono writes registry changes to disk a few seconds after they are made.
            Threading.Thread.Sleep(5000)
            Using lm As RegistryKey = Registry.LocalMachine.OpenSubKey(Uninstall), dlls As RegistryKey = Registry.LocalMachine.OpenSubKey(SharedDlls)
                Assert.Equal(Sorted({"GoodApp"}), Sorted(lm.GetSubKeyNames()))
                Assert.Equal({f & "/exists.dll"}, dlls.GetValueNames())
            End Using
            Using backups As RegistryKey = Registry.CurrentUser.OpenSubKey(Suite & "\RegistryRepair\Backup"), _
                  backup As RegistryKey = backups.OpenSubKey(backups.GetSubKeyNames().Single())
                Assert.Equal(8, backup.ValueCount)
            End Using
            Assert.False(program.HasExited)
        Finally
            program.Kill()
        End Try
    End Sub
End Class
