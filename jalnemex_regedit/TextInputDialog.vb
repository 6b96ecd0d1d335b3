''' <summary>
''' Keeps the dialog topmost and, on the first activation of each showing, focuses the content text
''' box with the caret after its text; clicking either button also returns focus there.
''' </summary>
Public Class TextInputDialog
  Private _activated As Boolean

  Private Sub TextInputDialog_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    Me.TopMost = True
    If Not Me._activated Then
      Me.ContentTextBox.Select()
      ' A zero-length selection at the text length puts the caret at the end; for "abc" this is
      ' Select(3, 0).
      Me.ContentTextBox.Select(Len(Me.ContentTextBox.Text), 0)
      Me.ContentTextBox.Focus()
      Me._activated = True
    End If
  End Sub

  Private Sub TextInputDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Resetting lets a reused instance place the caret again.
    Me._activated = False
  End Sub

  Private Sub FocusContent(ByVal sender As Object, ByVal e As System.EventArgs)
    Me.TopMost = True
    Me.ContentTextBox.Focus()
  End Sub

  Private Sub AbortButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AbortButton.Click
    Me.ContentTextBox.Focus()
  End Sub

  Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
    Me.ContentTextBox.Focus()
  End Sub

End Class
