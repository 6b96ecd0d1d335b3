Imports Xunit
Imports Microsoft.Win32

Public Class OneClickTests
    <Fact>
    Public Sub OneclickFromTheHubScansRepairsAndBacksUp()
        Dim f As String = Seed()
        ' The program runs as its own process over this process's registry store and home.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(jalnemex5_regrepair.frm_scanner).Assembly.Location & """ /oneclick") With {.UseShellExecute = False})
        Try
            WaitFor(Function() Not IO.File.Exists(IO.Path.Combine(f, "Recent", "dangling.lnk")), 60)
            ' Mono writes registry changes to disk a few seconds after they are made: the keys are
            ' read again until they show them (or 30 seconds passed).
            Dim until As Date = Now.AddSeconds(30)
            Do
                Try
                    Using lm As RegistryKey = Registry.LocalMachine.OpenSubKey(Uninstall), dlls As RegistryKey = Registry.LocalMachine.OpenSubKey(SharedDlls)
                        Assert.Equal(Sorted({"GoodApp"}), Sorted(lm.GetSubKeyNames()))
                        Assert.Equal({f & "/exists.dll"}, dlls.GetValueNames())
                    End Using
                    Using backups As RegistryKey = Registry.CurrentUser.OpenSubKey(Suite & "\RegistryRepair\Backup"), _
                          backup As RegistryKey = backups.OpenSubKey(backups.GetSubKeyNames().Single())
                        Assert.Equal(8, backup.ValueCount)
                    End Using
                    Exit Do
                Catch ex As Exception When Now < until
                    Threading.Thread.Sleep(200)
                End Try
            Loop
            Assert.False(program.HasExited)
        Finally
            program.Kill()
        End Try
    End Sub
End Class
