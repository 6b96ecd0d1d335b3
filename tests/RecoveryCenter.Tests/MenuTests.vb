Imports Xunit
Imports BradeLor.VALDETIA
Imports jalnemex_recoverycenter

Public Class MenuTests

    <Fact>
    Public Sub ViewChoicesAndWindowBoundsComeBackNextTime()
        Clean()
        Using form As backup = Open()
            form.BarCheckItem1.Checked = False
            form.BarCheckItem3.Checked = False
            form.Bounds = New Rectangle(40, 50, 700, 500)
            form.Close()
        End Using
        Using form As backup = Open()
            Assert.False(form.Bar1.Visible)
            Assert.False(form.PanelControl3.Visible)
            Assert.True(form.Bar3.Visible)
            Assert.Equal(New Rectangle(40, 50, 700, 500), form.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub UtilitiesStartTheSuitesPrograms()
        Clean()
        Dim folder As String = Functions.AppPath().TrimEnd("\"c)
        Dim log As String = PlantProgram(folder, "StartupMgr.exe")
        IO.File.Delete(log)
        PlantProgram(folder, "RegistryDefrag.exe")
        Using form As backup = Open()
            form.BarButtonItem21.PerformClick()
            ReadLog(log)
            form.BarButtonItem22.PerformClick()
        End Using
        Assert.Equal({"StartupMgr.exe RunAs", "RegistryDefrag.exe RunAs"}, ReadLog(log, 2))
    End Sub

    <Fact>
    Public Sub SupportOpensThePagesTheUpdaterAndTheRegistration()
        Clean()
        Dim pages As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")
        IO.File.Delete(pages)
        Dim log As String = PlantProgram(Functions.AppPath().TrimEnd("\"c), "CheckUpdates.exe")
        IO.File.Delete(log)
        Dim shown As Boolean = False
        WhenShown(Of BradeLor.frm_about)(Sub(d) shown = True)
        Using form As backup = Open()
            form.BarButtonItem9.PerformClick()
            form.BarButtonItem7.PerformClick()
            form.BarButtonItem10.PerformClick()
        End Using
        Checked()
        Assert.True(shown)
        Assert.Equal({Declares.Website & "support"}, ReadLog(pages))
        Assert.Equal({"CheckUpdates.exe"}, ReadLog(log))
    End Sub
End Class
