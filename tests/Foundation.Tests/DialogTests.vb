Imports Xunit
Imports BradeLor

Public Class RegistrationTests
    <Theory>
    <InlineData("someone@example.com", "0000-1111-2222")>
    <InlineData("", "")>
    <InlineData("abc", "")>
    Public Sub AWrongOrEmptyKeyIsRefusedAndNothingIsSaved(ByVal email As String, ByVal key As String)
        Dim about As New frm_about
        about.Show()
        Assert.False(Find(Of Control)(about, "btn_close").Visible)
        Find(Of Control)(about, "text_orderid").Text = email
        Find(Of Control)(about, "text_registration").Text = key
        AnswerNext("No")
        Find(Of Button)(about, "btn_activate").PerformClick()
        Assert.Equal(DialogResult.Cancel, about.DialogResult)
        Assert.Equal("", about.ini.GetKeyValue(frm_about.registration, frm_about.registration_key))
        Assert.False(IO.File.Exists(BradeLor.VALDETIA.Functions.AppPath() & frm_about.settingfile))
        about.Close()
    End Sub
End Class
