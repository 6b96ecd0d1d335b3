Namespace Global.BradeLor

    ''' <summary>
    ''' The suite's message box: an image, the text and up to three buttons whose captions the caller
    ''' gives. Button1 answers Yes (OK when there is one button), Button2 No and Button3 Cancel.
    ''' </summary>
    Public Class ddxMsg
        Inherits Form

        Public Enum DDXButtons
            OK
            YesNo
            YesNoCancel
        End Enum

        Public Shared Function DisplayLocal(ByVal Text As String, ByVal Title As String, ByVal Buttons As DDXButtons, _
           ByVal Image As Image, ByVal DefaultButton As MessageBoxDefaultButton, Optional ByVal Button1 As String = "OK", _
           Optional ByVal Button2 As String = "No", Optional ByVal Button3 As String = "Cancel") As DialogResult
            Using box As New ddxMsg
                box.Text = Title
                box.FormBorderStyle = FormBorderStyle.FixedDialog
                box.StartPosition = FormStartPosition.CenterScreen
                box.MinimizeBox = False : box.MaximizeBox = False
                box.ClientSize = New Size(420, 150)
                box.Controls.Add(New PictureBox With {.Image = Image, .Location = New Point(12, 12), .Size = New Size(32, 32), .SizeMode = PictureBoxSizeMode.Zoom})
                box.Controls.Add(New Label With {.Text = Text, .Location = New Point(56, 12), .Size = New Size(352, 90)})
                Dim answers As New List(Of KeyValuePair(Of String, DialogResult))
                If Buttons = DDXButtons.OK Then
                    answers.Add(New KeyValuePair(Of String, DialogResult)(Button1, DialogResult.OK))
                Else
                    answers.Add(New KeyValuePair(Of String, DialogResult)(Button1, DialogResult.Yes))
                    answers.Add(New KeyValuePair(Of String, DialogResult)(Button2, DialogResult.No))
                    If Buttons = DDXButtons.YesNoCancel Then answers.Add(New KeyValuePair(Of String, DialogResult)(Button3, DialogResult.Cancel))
                End If
                For i As Integer = 0 To answers.Count - 1
                    Dim button As New Button With {.Text = answers(i).Key, .DialogResult = answers(i).Value, .Size = New Size(100, 26)}
                    button.Location = New Point(box.ClientSize.Width - (answers.Count - i) * 108, 112)
                    box.Controls.Add(button)
                    If i = DefaultButton \ &H100 Then box.AcceptButton = button
                    box.CancelButton = button
                Next
                Return box.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
