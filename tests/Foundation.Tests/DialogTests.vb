Imports Xunit
Imports BradeLor

Public Class SettingsFileTests
    <Fact>
    Public Sub ValuesSetAfterLoadAreInTheFileAtOnce()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ini" & Guid.NewGuid.ToString & ".ini")
        Dim ini As New IniFile
        ini.Load(file, False)
        ini.SetKeyValue("Updates", "Ignored", "6.1")
        Dim again As New IniFile
        again.Load(file, False)
        Assert.Equal("6.1", again.GetKeyValue("updates", "IGNORED"))
        Assert.Equal("", again.GetKeyValue("updates", "missing"))
    End Sub
End Class

Public Class MessageBoxTests
    <Fact>
    Public Sub TheSecondButtonAnswersNo()
        AnswerNext("Restart Now")
        Assert.Equal(DialogResult.No, ddxMsg.DisplayLocal("Done.", "Recovery", ddxMsg.DDXButtons.YesNo, Nothing, MessageBoxDefaultButton.Button1, "Done", "Restart Now", "OK"))
    End Sub
End Class

Public Class RegistrationTests
    <Fact>
    Public Sub AWrongKeyIsRefusedAndNothingIsSaved()
        Dim about As New frm_about
        about.Show()
        Assert.False(Find(Of Control)(about, "btn_close").Visible)
        Find(Of Control)(about, "text_orderid").Text = "someone@example.com"
        Find(Of Control)(about, "text_registration").Text = "0000-1111-2222"
        AnswerNext("No")
        Find(Of Button)(about, "btn_activate").PerformClick()
        Assert.Equal(DialogResult.Cancel, about.DialogResult)
        Assert.Equal("", about.ini.GetKeyValue(frm_about.registration, frm_about.registration_key))
        Assert.False(IO.File.Exists(BradeLor.VALDETIA.Functions.AppPath() & frm_about.settingfile))
        about.Close()
    End Sub
End Class
