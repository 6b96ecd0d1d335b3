Imports Xunit
Imports Microsoft.Win32
Imports DevExpress.XtraEditors
Imports jalnemex_regedit

Public Class ValueTests
    <Fact>
    Public Sub TheNewMenuMakesAValueOfEachKindAndStartsItsRename()
        Dim key As String = MakeKey("NewValues")
        Dim f As MainForm = Open()
        Reveal(f, key)
        ' String, DWORD, Multi-String, Expandable, Binary, from the toolbar's New menu. (Mono keeps
        ' an empty binary value only until the key is read again from its file, so it comes last and
        ' is not renamed; a filled one is, in the next test.)
        For Each button As String In {"ToolButtonFour", "ToolButtonSix", "ToolButtonSeven", "ToolButtonEight", "ToolButtonFive"}
            Click(f, button)
        Next
        Dim k As RegistryKey = Fresh(key)
        Assert.Equal(New RegistryValueKind() {RegistryValueKind.String, RegistryValueKind.DWord, RegistryValueKind.MultiString, RegistryValueKind.ExpandString, RegistryValueKind.Binary},
                     {"New Value #1", "New Value #2", "New Value #3", "New Value #4", "New Value #5"}.Select(Function(n) k.GetValueKind(n)).ToArray)
        Assert.Equal(0, k.GetValue("New Value #2"))
        Assert.Empty(CType(k.GetValue("New Value #3"), String()))
        Assert.Equal("REG_BINARY", Values(f).Items("New Value #5").SubItems(1).Text)
        ' The new value's name is being edited; a typed name replaces a value's name, a taken one
        ' gets a number.
        Assert.True(Values(f).LabelEdit)
        EndLabelEdit(Values(f), Values(f).Items("New Value #2"), "Count")
        EndLabelEdit(Values(f), Values(f).Items("New Value #1"), "Count")
        EndLabelEdit(Values(f), Values(f).Items("New Value #3"), "Lines")
        EndLabelEdit(Values(f), Values(f).Items("New Value #4"), "Path")
        k = Fresh(key)
        Assert.Equal(RegistryValueKind.DWord, k.GetValueKind("Count"))
        Assert.Equal(RegistryValueKind.String, k.GetValueKind("Count #2"))
        Assert.Equal(RegistryValueKind.MultiString, k.GetValueKind("Lines"))
        Assert.Equal(RegistryValueKind.ExpandString, k.GetValueKind("Path"))
        Assert.Equal("Count #2", Values(f).Items("Count #2").Text)
        ' Delete the selected values (Del in the Edit menu) while the list has the focus.
        SelectValue(f, "Count")
        Values(f).Items("Count #2").Selected = True
        Click(f, "SecondButton")
        Assert.Equal(New String() {"Lines", "Path", "Planted"}, Fresh(key).GetValueNames.Where(Function(n) Not n.StartsWith("New Value #5")).OrderBy(Function(n) n).ToArray)
        f.Close()
    End Sub

    <Fact>
    Public Sub ModifyOpensTheDialogOfTheKindAndWritesTheChangeBack()
        Dim key As String = MakeKey("Modify")
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey(TestRoot & "\Modify", True)
            k.SetValue("Text", "%TEMP%\old", RegistryValueKind.ExpandString)
            k.SetValue("Lines", {"a", "b"}, RegistryValueKind.MultiString)
            k.SetValue("Number", 255, RegistryValueKind.DWord)
            k.SetValue("Bytes", New Byte() {1, 2}, RegistryValueKind.Binary)
        End Using
        Dim f As MainForm = Open()
        Reveal(f, key)

        SelectValue(f, "Text")
        WhenShown(Of InputDialog)(Sub(d)
                                      Assert.Equal("%TEMP%\old", Part(Of TextEdit)(d, "InputBox").Text)
                                      Part(Of TextEdit)(d, "InputBox").Text = "%TEMP%\new"
                                      Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                  End Sub)
        Click(f, "ToolButtonFourteen")

        SelectValue(f, "Lines")
        WhenShown(Of TextInputDialog)(Sub(d)
                                          Assert.Equal("a" & vbCrLf & "b", Part(Of TextBox)(d, "ContentTextBox").Text)
                                          Part(Of TextBox)(d, "ContentTextBox").Text = "x" & vbLf & "y" & vbLf & "z"
                                          Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                      End Sub)
        Click(f, "ToolButtonFourteen")

        ' The DWORD dialog is the number converter: hex "ff" reads 255 in decimal; 300 is kept.
        SelectValue(f, "Number")
        WhenShown(Of NumberConverterForm)(Sub(d)
                                              Assert.Equal("Number", Part(Of TextEdit)(d, "ResultText").Text)
                                              Part(Of RadioGroup)(d, "ModeRadio").SelectedIndex = 1
                                              Assert.Equal("255", Part(Of TextEdit)(d, "InputText").Text)
                                              Part(Of TextEdit)(d, "InputText").Text = "300"
                                              Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                          End Sub)
        Click(f, "ToolButtonFourteen")

        SelectValue(f, "Bytes")
        WhenShown(Of BinaryValueForm)(Sub(d)
                                          Dim hex As TextBox = Part(Of Be.Windows.Forms.HexBox)(d, "HexEditor").Controls.OfType(Of TextBox).First
                                          Assert.Equal("01 02", hex.Text)
                                          hex.Text = "0a ff 10"
                                          Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                      End Sub)
        Click(f, "ToolButtonFourteen")

        Assert.Equal("0x0000012c (300)", Values(f).Items("Number").SubItems(2).Text)
        ' Each kind, filled, keeps its data and kind under a new name.
        For Each name As String In {"Planted", "Text", "Lines", "Number", "Bytes"}
            EndLabelEdit(Values(f), Values(f).Items(name), "My " & name)
        Next
        Dim renamed As RegistryKey = Fresh(key)
        Assert.Equal({"My Bytes", "My Lines", "My Number", "My Planted", "My Text"}, renamed.GetValueNames.OrderBy(Function(n) n).ToArray)
        Assert.Equal("needle Modify", renamed.GetValue("My Planted"))
        Assert.Equal("%TEMP%\new", renamed.GetValue("My Text", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames))
        Assert.Equal(RegistryValueKind.ExpandString, renamed.GetValueKind("My Text"))
        Assert.Equal(New String() {"x", "y", "z"}, renamed.GetValue("My Lines"))
        Assert.Equal(300, renamed.GetValue("My Number"))
        Assert.Equal(New Byte() {10, 255, 16}, renamed.GetValue("My Bytes"))
        f.Close()
    End Sub

    <Fact>
    Public Sub AnEmptyExpandableValueReadAgainOpensEmptyAndKeepsItsKind()
        Dim key As String = MakeKey("EmptyExpandable")
        Dim f As MainForm = Open()
        Reveal(f, key)
        Click(f, "ToolButtonEight")
        ' Another key and back: the value list is read again from the store.
        Reveal(f, key.Substring(0, key.LastIndexOf("\"c)))
        Reveal(f, key)
        SelectValue(f, "New Value #1")
        WhenShown(Of InputDialog)(Sub(d)
                                      Assert.Equal("", Part(Of TextEdit)(d, "InputBox").Text)
                                      Part(Of TextEdit)(d, "InputBox").Text = "%TEMP%\typed"
                                      Part(Of SimpleButton)(d, "OkButton").PerformClick()
                                  End Sub)
        Click(f, "ToolButtonFourteen")
        Dim k As RegistryKey = Fresh(key)
        Assert.Equal("%TEMP%\typed", k.GetValue("New Value #1", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames))
        Assert.Equal(RegistryValueKind.ExpandString, k.GetValueKind("New Value #1"))
        f.Close()
    End Sub
End Class
