Imports Xunit
Imports jalnemex5_regrepair
Imports BradeLor
Imports BradeLor.VALDETIA

Public Class LinkTests
    <Fact>
    Public Sub ExportWritesEveryEntryToTheChosenFile()
        Dim f As String = Seed()
        Dim scanner As frm_scanner = Scan()
        scanner.ExporttoFile.FileName = IO.Path.Combine(f, "results.csv")
        scanner.ExporttoFile.FilterIndex = 2
        AnswerNext("Save")
        Click(scanner.linklabel_export)
        Assert.Contains(vbCrLf & "9,HKEY_LOCAL_MACHINE\" & Help & ",missing.hlp," & f & "/nohelp/,Help File:  missing.hlp  Points to the missing Help File  (" & f & "/nohelp/)" & vbCrLf, _
                        vbCrLf & IO.File.ReadAllText(IO.Path.Combine(f, "results.csv")))
        scanner.Close()
    End Sub

    <Fact>
    Public Sub LinksStartTheirProgramsAndPages()
        Dim log As String = PlantProgram("StartCenter.exe", "RecoveryCenter.exe")
        Dim scanner As frm_scanner = OpenScanner()
        Click(scanner.LinkLabel7)
        Click(scanner.LinkLabel4)
        Assert.Equal({"RecoveryCenter.exe RunAs", "StartCenter.exe RunAs"}, ReadLog(log, 2).OrderBy(Function(l) l))
        Dim pages As String = ClearedLog("xdg-open.log")
        Click(scanner.LinkLabel2)
        Assert.Equal(Functions.Domain("support"), ReadLog(pages).Last())
        Dim shown As Boolean
        WhenShown(Of frm_about)(Sub(about) shown = True)
        Click(scanner.LinkLabel8)
        Assert.True(shown)
        scanner.Close()
    End Sub

    <Fact>
    Public Sub TheWindowComesBackWhereItWasClosed()
        Dim scanner As frm_scanner = OpenScanner()
        scanner.Close()
        scanner = OpenScanner()
        scanner.SetBounds(123, 45, 900, 500)
        scanner.Close()
        scanner = OpenScanner()
        Assert.Equal(New Rectangle(123, 45, 900, 500), scanner.Bounds)
        scanner.Close()
    End Sub
End Class
