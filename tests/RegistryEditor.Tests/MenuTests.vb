Imports Xunit
Imports BradeLor.VALDETIA
Imports jalnemex_regedit

Public Class MenuTests
    <Fact>
    Public Sub ToolsWebPagesAboutAndExit()
        Dim folder As String = Functions.AppPath().TrimEnd("\"c)
        Dim log As String = PlantProgram(folder, "RegistryRepair.exe")
        If IO.File.Exists(log) Then IO.File.Delete(log)
        Dim web As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")
        If IO.File.Exists(web) Then IO.File.Delete(web)
        Dim f As MainForm = Open()
        Click(f, "FourteenthButton")
        Assert.Equal(New String() {"RegistryRepair.exe"}, ReadLog(log))
        Click(f, "ButtonItemThree")
        Assert.Equal(New String() {"http://localhost:8765/"}, ReadLog(web))
        ' Help: Mono hands the help file and its keyword to the viewer MONO_HELP_VIEWER names.
        PlantProgram(folder, "helpviewer")
        IO.File.Delete(log)
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", IO.Path.Combine(folder, "helpviewer"))
        Click(f, "ButtonItemTwo")
        Assert.Equal(New String() {"helpviewer userguide.html::/Registry Editor"}, ReadLog(log))
        Dim about As Boolean
        WhenShown(Of BradeLor.frm_about)(Sub(d)
                                             about = True
                                             d.Close()
                                         End Sub)
        Click(f, "ButtonItemSix")
        Assert.True(about)
        Click(f, "ToolButtonThirteen")
        Assert.False(f.Visible)
    End Sub
End Class
