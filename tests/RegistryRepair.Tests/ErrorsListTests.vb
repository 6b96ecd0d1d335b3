Imports Xunit
Imports jalnemex5_regrepair
Imports BradeLor.VALDETIA

Public Class ErrorsListTests
    <Fact>
    Public Sub ARowsLinkListsItsEntriesAndTheMenuWorksOnThem()
        Dim f As String = Seed()
        Dim log As String = PlantProgram("RegistryEditor.exe")
        Dim csv As String = IO.Path.Combine(f, "errors.csv")
        Dim scanner As frm_scanner = Scan()
        Dim rows As Integer, copied As String = ""
        WhenShown(Of frm_errors)(Sub(errors)
                                     rows = errors.RichListView1.Items.Count
                                     errors.RichListView1.Items(0).Selected = True
                                     errors.ToolStripMenuItem2.PerformClick()
                                     errors.CM_ErrorList_Button04_Drop05.PerformClick()
                                     copied = Clipboard.GetText()
                                     errors.ExporttoFile.FileName = csv
                                     errors.ExporttoFile.FilterIndex = 2
                                     AnswerNext("Save")
                                     errors.CM_ErrorList_Button04_Drop02.PerformClick()
                                 End Sub)
        scanner.RichListView1.ClickSubItem(scanner.RichListView1.Items(1), 2)
        Assert.Equal(1, rows)
        Assert.Equal("HKEY_LOCAL_MACHINE\" & Uninstall & "\OrphanApp", copied, ignoreCase:=True)
        Assert.Equal("RegistryEditor.exe RunAs /jumpto " & copied, ReadLog(log)(0))
        Dim text As String = IO.File.ReadAllText(csv)
        Assert.StartsWith("Error Name,Threat,Error Value,Location" & vbCrLf, text)
        Assert.Contains(vbCrLf & "9,HKEY_LOCAL_MACHINE\" & Help & ",missing.hlp," & f & "/nohelp/" & vbCrLf & "Help File:  missing.hlp    Points", text)
        scanner.Close()
    End Sub
End Class
