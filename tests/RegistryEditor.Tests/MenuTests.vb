Imports Xunit
Imports BradeLor.VALDETIA
Imports jalnemex_regedit

Public Class MenuTests
    <Fact>
    Public Sub ToolsWebPagesAboutAndExit()
        Dim log As String = PlantProgram("RegistryRepair.exe")
        Dim web As String = ClearedLog("xdg-open.log")
        Dim f As MainForm = Open()
        Click(f, "FourteenthButton")
        Assert.Equal(New String() {"RegistryRepair.exe"}, ReadLog(log))
        Click(f, "ButtonItemThree")
        Assert.Equal(New String() {"http://localhost:8765/"}, ReadLog(web))
        ' Help: Mono hands the help file and its keyword to the viewer MONO_HELP_VIEWER names.
        PlantProgram("helpviewer")
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", IO.Path.Combine(Functions.AppPath().TrimEnd("\"c), "helpviewer"))
        Click(f, "ButtonItemTwo")
        Assert.Equal(New String() {"helpviewer userguide.html::/Registry Editor"}, ReadLog(log))
        Dim about As Boolean
        WhenShown(Of BradeLor.frm_about)(Sub(d) about = True)
        Click(f, "ButtonItemSix")
        Assert.True(about)
        Click(f, "ToolButtonThirteen")
        Assert.False(f.Visible)
    End Sub
End Class
