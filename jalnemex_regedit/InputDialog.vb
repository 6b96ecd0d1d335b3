''' <summary>
''' Keeps the form topmost and, on the first activation after each showing, selects and focuses all
''' of InputBox's text so typing replaces it; closing clears the flag so the next showing selects
''' again.
''' </summary>
Public Class InputDialog

    Private Sub InputDialog_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        TopMost = True
        If Not _textSelected Then
            InputBox.Select()
            InputBox.SelectAll()
            InputBox.Focus()
            _textSelected = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps later activations, such as returning from another window, from reselecting text while
    ''' it is being edited.
    ''' </summary>
    Private _textSelected As Boolean
    Private Sub InputDialog_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        _textSelected = False
    End Sub

    Private Sub InputDialog_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        TopMost = True
        InputBox.Focus()
    End Sub
    Private Sub OkButton_Click(sender As Object, e As System.EventArgs) Handles OkButton.Click
        InputBox.Focus()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As System.EventArgs) Handles CancelButton.Click
        InputBox.Focus()
    End Sub

End Class
