' Lets a user enter a name and key, normalizes the key, and compares it with two values computed
' by LicenseChecker.ᡓ. A match is saved through Registry and ends the application. On load,
' LicenseChecker.ᡕ and LicenseChecker.ᡗ decide which saved details are prefilled and which
' controls stay usable.
Imports BradeLor.VALDETIA
Imports BradeLor
Public Class ActivationForm

    Private Sub HomeLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Common.BrowseTo(Common.Domain("") & ImageResources2.ញ, "", True)
    End Sub
    Private Sub PurchaseLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PurchaseLink.LinkClicked
        Common.BrowseTo(Common.Domain("") & ImageResources2.ឋ, "", True)
    End Sub
    Private Sub ActivationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If neither flag is set, every control keeps its designer state.
        If LicenseChecker.ᡕ Then
            ActivateLink.Text = ImageResources2.ឍ
            StatusLabel.Text = ImageResources2.ត
            PurchaseLink.Enabled = True
            ActivateButton.Enabled = True
            NameTextBox.Text = Registry.RegStringRead("", ImageResources2.ទ, "")
            KeyTextBox.Text = Replace(Registry.RegStringRead("", ImageResources2.ន, ""), "-", "")
            PurchaseLink.Visible = False
        ElseIf LicenseChecker.ᡗ Then
            ActivateLink.Visible = False
            SuccessLabel.Visible = True
            StatusLabel.Text = ImageResources2.ផ
            PurchaseLink.Enabled = True
            ActivateButton.Enabled = True
            NameTextBox.Text = Registry.RegStringRead("", ImageResources2.ភ, "")
            KeyTextBox.Text = Replace(Registry.RegStringRead("", ImageResources2.ឳ, ""), "-", "")
            ' Fields become read-only and the button is disabled, so saved details cannot be
            ' edited here.
            NameTextBox.Properties.ReadOnly = True
            KeyTextBox.Properties.ReadOnly = True
            SubtitleLabel.Text = ImageResources2.ល
            ActivateButton.Enabled = False
            PurchaseLink.Visible = False
        End If
    End Sub
    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        ' Any error silently continues with the next statement.
        On Error Resume Next
        Dim s As String = NameTextBox.Text
        Dim Ps As String = KeyTextBox.Text
        ' Normalization example: "12-O4 5" becomes "12045", since dashes and spaces are removed
        ' and both cases of the letter O become zero.
        Ps = Replace(Ps, "-", "")
        Ps = Replace(Ps, "o", "0")
        Ps = Replace(Ps, "O", "0")
        Ps = Replace(Ps, " ", "")

        ' Names under five characters, such as "Bob", are rejected before any check.
        If Len(s) < 5 Then MsgBox(ImageResources2.ឝ, MsgBoxStyle.Exclamation, ImageResources2.ស) : Exit Sub

        ' The name and the Common.MD5 result are lowercased, so the name's case never matters, but
        ' the key is compared as typed.
        If LicenseChecker.ᡓ(LCase(s), LCase(Common.MD5(LicenseChecker.ᡳ))) = Ps Then
            Registry.RegStringWrite("", ImageResources2.ឡ, Ps)
            Registry.RegStringWrite("", ImageResources2.ឣ, s)
            MsgBox(ImageResources2.ឥ, MsgBoxStyle.Information, ImageResources2.ឧ)
            ' After closing, End stops the whole application, so the Exit Sub below is never
            ' reached.
            Me.Close()
            End
            Exit Sub
        End If

        ' The same check with LicenseChecker.ᡛ, saving to different registry values.
        If LicenseChecker.ᡓ(LCase(s), LCase(Common.MD5(LicenseChecker.ᡛ))) = Ps Then
            Registry.RegStringWrite("", ImageResources2.ឩ, Ps)
            Registry.RegStringWrite("", ImageResources2.ឫ, s)
            MsgBox(ImageResources2.ឭ, MsgBoxStyle.Information, ImageResources2.ឯ)
            Me.Close()
            End
            Exit Sub
        End If

        ' Reached only when neither check matched. Yes opens a page, and No does nothing.
        Select Case MsgBox(ImageResources2.ឱ, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, ImageResources2.ex)
            Case MsgBoxResult.Yes : Common.BrowseTo(Common.Domain(ImageResources2.ez), "", True)
            Case MsgBoxResult.No
        End Select

    End Sub
    Private Sub ActivateLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ActivateLink.LinkClicked
        Common.BrowseTo(Common.Domain(ImageResources2.fb), "", True)
    End Sub
End Class
