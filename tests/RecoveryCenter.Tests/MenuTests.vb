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
        Dim log As String = PlantProgram("StartupMgr.exe", "RegistryDefrag.exe")
        Using form As backup = Open()
            Assert.Equal({"StartupMgr.exe RunAs", "RegistryDefrag.exe RunAs"}, ClickEach(log, form.BarButtonItem21, form.BarButtonItem22))
        End Using
    End Sub

    <Fact>
    Public Sub SupportOpensThePagesTheUpdaterAndTheRegistration()
        Clean()
        Dim pages As String = ClearedLog("xdg-open.log")
        Dim log As String = PlantProgram("CheckUpdates.exe")
        Dim shown As Boolean = False
        WhenShown(Of BradeLor.frm_about)(Sub(d) shown = True)
        Using form As backup = Open()
            form.BarButtonItem9.PerformClick()
            form.BarButtonItem7.PerformClick()
            form.BarButtonItem10.PerformClick()
        End Using
        Assert.True(shown)
        Assert.Equal({Declares.Website & "support"}, ReadLog(pages))
        Assert.Equal({"CheckUpdates.exe"}, ReadLog(log))
    End Sub
End Class
