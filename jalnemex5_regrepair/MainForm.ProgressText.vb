' Handles display and link events for the main form. Ten editor controls each get a
' CustomDisplayText handler that scales the stored number down by 100 and formats it. Three more
' handlers open a help topic or a browser page. None of the handlers share state: each one reads
' only its event arguments and constant strings from CipherStrings.
Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub FormatPercentText1(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣱᙂ.CustomDisplayText
        ' e.Value arrives as Object, so the division is late-bound, and VB's / always gives a
        ' floating result: a stored 45 becomes 0.45 before it is formatted with the CipherStrings
        ' entry. The nine handlers below repeat this exactly, changing only the control they
        ' handle and the format string.
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ᢧᙃ)
    End Sub

    Private Sub FormatPercentText2(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles xe.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.tn)
    End Sub

    Private Sub FormatPercentText3(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣵᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.tp)
    End Sub

    Private Sub FormatPercentText4(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣇᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.tr)
    End Sub

    Private Sub FormatPercentText5(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣍᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ts)
    End Sub

    Private Sub FormatPercentText6(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣓᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ᢱᙃ)
    End Sub

    Private Sub FormatPercentText7(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣳᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ᣵᙃ)
    End Sub

    Private Sub FormatPercentText8(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣟᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ᣃᙃ)
    End Sub

    Private Sub FormatPercentText9(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣥᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ᣅᙃ)
    End Sub

    Private Sub FormatPercentText10(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles ᣫᙂ.CustomDisplayText
        e.DisplayText = Convert.ToDouble(e.Value / 100).ToString(CipherStrings.ᣇᙃ)
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached to a bar item's
    ''' ItemClick elsewhere. Help.ShowHelp takes the parent form, then the help file location, then
    ''' a keyword to look up.
    ''' </summary>
    Private Sub ShowHelpFromBarItem(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Help.ShowHelp(Me, CipherStrings.ᣉᙃ, CipherStrings.ᣋᙃ)
    End Sub


    Private Sub BrowseDomainLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ᙍᙂ.LinkClicked
        ' The address is built by appending a fixed string to what Domain("") returns. Browse then
        ' receives that address with an empty second argument.
        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & CipherStrings.ᣍᙃ, "")
    End Sub

    Private Sub ShowHelpFromLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ᙥᙂ.LinkClicked
        ' This makes the same ShowHelp call as the bar item handler, but with its own file and
        ' keyword pair.
        Help.ShowHelp(Me, CipherStrings.ᣏᙃ, CipherStrings.ᣑᙃ)
    End Sub

End Class
