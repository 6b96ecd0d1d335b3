Imports Xunit
Imports Microsoft.Win32
Imports jalnemex5_regrepair

Public Class ScanTests
    <Fact>
    Public Sub TheScanFindsExactlyTheBrokenEntries()
        Dim f As String = Seed()
        Dim scanner As frm_scanner = Scan()
        For row As Integer = 0 To 10
            Assert.Contains(">" & Expected(row) & " Errors</a>", RowResult(scanner, row))
        Next
        Assert.Equal("Fix Errors", scanner.btn_next.Text)
        Assert.Equal(Sorted({"(Default)", ".brk", "brk.obj", "OrphanApp", "dangling.lnk", f & "/gone.dll", "gone.exe", "missing.hlp"}), _
                     Sorted(mod_regrepair_arrays.Category_Values.Cast(Of String)()))
        scanner.Close()
    End Sub
End Class

Public Class ScanControlTests
    <Fact>
    Public Sub NoCheckedCategoryRefusesAndStopThrowsTheScanAway()
        Seed()
        Dim scanner As frm_scanner = OpenScanner()
        scanner.CheckEdit2.Checked = Not scanner.CheckEdit2.Checked
        Assert.True(scanner.RichListView1.Items.All(Function(i) Not i.Checked))
        AnswerNext("OK")
        scanner.btn_next.PerformClick()
        Assert.Equal("Begin Scan", scanner.btn_next.Text)
        scanner.CheckEdit1.Checked = Not scanner.CheckEdit1.Checked
        Assert.True(scanner.RichListView1.Items.All(Function(i) i.Checked))
        scanner.btn_next.PerformClick()
        scanner.btn_next.PerformClick()
        WaitFor(Function() scanner.btn_next.Text = "Begin Scan", 60)
        Assert.Equal(0, mod_regrepair_arrays.Category_Keys.Count)
        scanner.Close()
    End Sub
End Class
