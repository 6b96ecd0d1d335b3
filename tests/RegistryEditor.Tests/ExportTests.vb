Imports Xunit
Imports Microsoft.Win32
Imports DevExpress.XtraEditors
Imports jalnemex_regedit

Public Class ExportTests
    <Fact>
    Public Sub AKeyExportedToARegFileIsImportedBackByRegedit()
        Dim key As String = MakeKey("Export")
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey(TestRoot & "\Export\Sub")
            k.SetValue("Count", 42, RegistryValueKind.DWord)
            k.SetValue("Lines", {"a", "b"}, RegistryValueKind.MultiString)
        End Using
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N"))).FullName
        Dim file As String = IO.Path.Combine(folder, "export.reg")
        Dim f As MainForm = Open()
        Reveal(f, key)
        ' Export (the form the menu opens is filled with the selected key).
        WhenShown(Of RegistryExportForm)(Sub(d)
                                              Assert.Equal(key, Part(Of ComboBoxEdit)(d, "FormatCombo").Text)
                                              Part(Of ButtonEdit)(d, "PathEdit").Text = file
                                              AnswerNext("OK")
                                              Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                          End Sub)
        Click(f, "SixthButton")
        Dim text As String = IO.File.ReadAllText(file)
        Assert.StartsWith("REGEDIT4" & vbCrLf & vbCrLf & "[" & key & "]" & vbCrLf & """Planted""=""needle Export""", text)
        Assert.Contains(vbCrLf & "[" & key & "\sub]" & vbCrLf, text)
        Assert.Contains(vbCrLf & """Count""=dword:0000002a" & vbCrLf, text)
        Assert.Contains("""Lines""=hex(7):61,00,62,00,00", text)
        ' The Home menu's export writes the selected key as a version 5 file.
        Dim file5 As String = IO.Path.Combine(folder, "export5.reg")
        Part(Of SaveFileDialog)(f, "SaveDialog").FileName = file5
        ChooseFile("Save")
        Click(f, "ScanButtonItem")
        Assert.StartsWith("Windows Registry Editor Version 5.00" & vbCrLf & vbCrLf & "[" & key & "]", IO.File.ReadAllText(file5))
        ' Import: regedit (from the Windows folder) writes the file into the registry. Another
        ' process's writes reach only keys this process has not read, so the file is pointed at a
        ' new key first.
        IO.File.WriteAllText(file, text.Replace(key, key & "\imported"))
        Part(Of OpenFileDialog)(f, "OpenDialog").FileName = file
        ChooseFile("Open")
        Click(f, "ToolButtonTwelve")
        Assert.Equal("needle Export", Fresh(key & "\imported").GetValue("Planted"))
        Assert.Equal(42, Fresh(key & "\imported\sub").GetValue("Count"))
        Assert.Equal(New String() {"a", "b"}, Fresh(key & "\imported\sub").GetValue("Lines"))
        f.Close()
    End Sub
End Class
