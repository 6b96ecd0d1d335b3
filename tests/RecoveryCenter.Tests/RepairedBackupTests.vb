Imports Xunit
Imports Microsoft.Win32
Imports jalnemex5_regrepair
Imports jalnemex_recoverycenter

''' <summary>A backup that the registry repair wrote, restored here.</summary>
Public Class RepairedBackupTests
    <Fact>
    Public Sub AQuotedTextAndA64BitValueRepairedAndRestoredComeBackWhole()
        Clean()
        Dim key As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\gone" & Guid.NewGuid.ToString("N") & ".exe"
        Registry.SetValue(key, "", """C:\gone\gone.exe""")
        Registry.SetValue(key, "Size", 5000000000L, RegistryValueKind.QWord)
        ' The registry repair scans its Application Paths row alone and repairs behind the licence check.
        Dim scanner As New frm_scanner
        scanner.Show()
        Dim rows = Find(Of LidorSystems.IntegralUI.Lists.ListView)(scanner, "RichListView1").Items
        For i As Integer = 0 To rows.Count - 1
            rows(i).Checked = (i = 7)
        Next
        Dim scan As Control = Find(Of Control)(scanner, "btn_next")
        Click(scan)
        WaitFor(Function() scan.Text <> "Stop", 60)
        AnswerNext("Repair Errors")
        AnswerNext("OK")
        scanner.RepairErrors()
        scanner.Close()
        Assert.Null(Registry.GetValue(key, "", Nothing))
        Using form As backup = Open(0)
            AnswerNext("Restore")
            AnswerNext("Done")
            Click(form.LinkLabel1)
        End Using
        Assert.Equal("""C:\gone\gone.exe""", Registry.GetValue(key, "", Nothing))
        Assert.Equal(5000000000L, Registry.GetValue(key, "Size", Nothing))
    End Sub
End Class
