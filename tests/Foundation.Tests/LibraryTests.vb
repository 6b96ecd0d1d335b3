Imports Xunit
Imports BradeLor.VALDETIA

Public Class RegistryHelperTests
    <Fact>
    Public Sub ValuesWrittenUnderTheSuiteKeyReadBack()
        Registry.RegIntegerWrite("FoundationTest", "Width", 640)
        Registry.RegStringWrite("FoundationTest", "Skin", "Black")
        Assert.Equal(640, Registry.RegIntegerRead("FoundationTest", "Width", 0))
        Assert.Equal("Black", Registry.RegStringRead("FoundationTest", "Skin", "x"))
        Assert.Equal(7, Registry.RegIntegerRead("FoundationTest", "Missing", 7))
        Assert.Equal("d", Registry.RegStringRead("NoSuchKey", "Skin", "d"))
        Assert.True(Registry.DeleteValue(Microsoft.Win32.Registry.CurrentUser, Registry.SevenFixRegistry(False) & "FoundationTest", "Width"))
        Assert.False(Registry.DeleteValue(Microsoft.Win32.Registry.CurrentUser, Registry.SevenFixRegistry(False) & "FoundationTest", "Width"))
        Assert.Equal(0, Registry.RegIntegerRead("FoundationTest", "Width", 0))
    End Sub
End Class

Public Class ExecuteTests
    <Fact>
    Public Sub LaunchCodesAndAliasesStartTheSiblingProgramWithItsArgument()
        Dim log As String = PlantProgram("RegistryRepair.exe", "DiskDefrag.exe", "RecoveryCenter.exe")
        Registry.Execute(Declares.Executable.RegRepair, "/oneclick")
        ReadLog(log, 1)
        Functions.Execute(Declares.Executable.cleanmgr, "RunAs")
        ReadLog(log, 2)
        Registry.Execute(Declares.Executable.RecoveryCenter, "")
        Assert.Equal(New String() {"RegistryRepair.exe /oneclick", "DiskDefrag.exe RunAs", "RecoveryCenter.exe"}, ReadLog(log, 3))
    End Sub
End Class

Public Class FormattingTests
    <Fact>
    Public Sub SizesAndNumbers()
        Assert.Equal("1,234,567", Common.CommaInteger(1234567))
        Assert.Equal("0", Common.CommaInteger(0, 2))
        Assert.Equal("2 KB (1,536 bytes)", Functions.ConvertSize(1536))
        Assert.Equal("100 bytes (100 bytes)", Functions.ConvertSize(100))
        Assert.Equal("1.5 MB", Functions.ConvertSizeShort(1572864))
        Assert.Equal("1.50 MB", Common.ConvertBytes(1572864, Declares.convTo.MB, True))
        Assert.Equal(-1, Functions.ConvertBytes(1, CType(9, Declares.convTo)))
    End Sub

    <Fact>
    Public Sub PathHelpers()
        Assert.Equal("C:\a\", Functions.GetDirFromPath("C:\a\b.txt"))
        Assert.Equal("b.txt", Functions.GetFileNameFromPath("C:\a\b.txt"))
        Assert.Equal("arch.tar", Functions.GetFileNameWithoutExtFromPath("C:\a\arch.tar.gz"))
        Assert.Equal(".txt", Functions.GetExtensionFromPath("C:\a\b.txt"))
        Assert.Equal("", Functions.GetExtensionFromPath("C:\a.b\c"))
        Assert.Equal("a\", Common.RemoveBackSlash("a\\"))
    End Sub

    <Fact>
    Public Sub Md5AndUnixTime()
        Assert.Equal("900150983CD24FB0D6963F7D28E17F72", Common.MD5("abc"))
        Assert.Equal(946684800, Common.UNIX_Timestamp(#1/1/2000#))
        Assert.Equal(#1/1/2000#, Common.UNIX_ToDate(946684800))
    End Sub
End Class
