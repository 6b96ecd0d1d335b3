' Checks a registry path typed by the user before the dialog reports success. The OK button and
' the Enter key run the same check. It closes the dialog with DialogResult.OK only when the path
' resolves to an existing key. Otherwise the text stays selected and a warning box appears.
Imports DevExpress.XtraEditors
Imports BradeLor.VALDETIA.Registry
Imports Microsoft.Win32

Public Class RegistryKeyDialog

    ''' <summary>
    ''' The text is selected first, so after a failed check the user can retype the whole path.
    ''' </summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        KeyPathEdit.Focus()

        KeyPathEdit.SelectAll()

        Dim hKey As Microsoft.Win32.RegistryKey
        Dim KeyName As String

        ' hKey and KeyName start as Nothing and are read afterwards as the root key and the key
        ' name for the typed path.
        RegistryHelper.GetRegistryStringKeys(KeyPathEdit.Text, hKey, KeyName)

        ' If hKey is still Nothing, or IsKey returns False, control falls through to the error
        ' message.
        If Not hKey Is Nothing Then
            If Not BradeLor.VALDETIA.Registry.IsKey(hKey, KeyName) Then

            Else
                Me.DialogResult = DialogResult.OK

                Me.Close()

                Exit Sub
            End If

        End If

        ' This is reached on every failure path, because only the success branch exits early.
        MsgBox("Error: Cannot find the specified path.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Open Registry Key")

    End Sub

    ''' <summary>
    ''' This only refocuses and selects the text and does not close the dialog or set a result.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        KeyPathEdit.Focus()

        KeyPathEdit.SelectAll()

    End Sub

    Private Sub KeyPathEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KeyPathEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter runs the same validation as clicking OK.
            OkButton_Click(Me, e)
        End If
    End Sub

    Private Sub FormSplash_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.TopMost = True
    End Sub

    Private Sub OpenKeyForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.TopMost = True
    End Sub
End Class
