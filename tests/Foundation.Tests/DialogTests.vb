Imports Xunit
Imports BradeLor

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
