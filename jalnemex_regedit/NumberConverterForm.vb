Imports DevExpress.XtraEditors.Mask
Public Class NumberConverterForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private blnOk As Boolean

    Private Sub NumberConverterForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TopMost = True
    End Sub
    Private Sub NumberConverterForm_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        blnOk = False
    End Sub
    Private Sub NumberConverterForm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        InputText.Focus()
        Me.TopMost = True
    End Sub
    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        InputText.Focus()
    End Sub
    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
        InputText.Focus()
    End Sub
    Private Sub Format_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeRadio.SelectedIndexChanged
        Select Case ModeRadio.SelectedIndex
            Case 0
                InputText.Properties.Mask.EditMask = UiStrings.ᝧ
                ' Eight hex digits hold a 32-bit value.
                InputText.Properties.MaxLength = 8
                InputText.Properties.Mask.MaskType = MaskType.RegEx
                Try
                    ' The text is still decimal here; empty or non-numeric text falls back to
                    ' Integer.MaxValue, shown as "7fffffff".
                    InputText.Text = LCase(Hex(InputText.Text))
                Catch ex As Exception
                    InputText.Text = LCase(Hex(Integer.MaxValue))
                End Try
            Case 1
                InputText.Properties.Mask.EditMask = UiStrings.ᝩ
                InputText.Properties.Mask.MaskType = MaskType.RegEx
                ' Zero removes the length limit for decimal entry.
                InputText.Properties.MaxLength = 0
                Try
                    ' The text is still hex here and is read back as a decimal number.
                    InputText.Text = Convert.ToInt64(InputText.Text, 16)
                Catch ex As Exception
                    InputText.Text = Convert.ToInt64(UiStrings.ᝫ, 16)
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Widens the width in steps of 8 bits until the value fits, then writes the bits most
    ''' significant first; 300 becomes "0000000100101100".
    ''' </summary>
    Public Function DecimalToBinary(ByVal DeciValue As Long, Optional ByVal NoOfBits As Integer = 8) As String
        Do While DeciValue > (2 ^ NoOfBits) - 1
            NoOfBits = NoOfBits + 8
        Loop
        Dim result As String = Nothing
        For i As Integer = 0 To NoOfBits - 1
            result = CStr((DeciValue And CLng(2 ^ i)) / (2 ^ i)) & result
        Next
        Return result
    End Function
End Class
