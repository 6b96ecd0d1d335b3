' Exports a registry branch to a file the user picks. The file box's button opens a save dialog.
' The export button parses the branch text into a key, picks a format from the dialog's filter
' index, creates the file and passes all three to the library exporter. ExportToFile reports
' failure as True instead of throwing, and the click handler shows a message, closing the form
' only on failure.
#Region "Import"

Imports System.IO
Imports CrackSoft.RegExplore

#End Region


Public Class export

#Region "Private Methods/Functions"

    Private Sub ButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFile.ButtonClick
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then txtFile.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub ButtonEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFile.EditValueChanged

    End Sub

    ''' <summary>
    ''' FilterIndex is 1-based: 1 gives Reg, 2 gives Xml, and any other value, such as 3, gives
    ''' Text.
    ''' </summary>
    Private Function GetExportFormat() As CrackSoft.RegExplore.Export.RegExportFormat
        Select Case SaveFileDialog1.FilterIndex
            Case 1 :
                Return CrackSoft.RegExplore.Export.RegExportFormat.Reg
            Case 2 :
                Return CrackSoft.RegExplore.Export.RegExportFormat.Xml
            Case Else
                Return CrackSoft.RegExplore.Export.RegExportFormat.Text
        End Select
    End Function

    ''' <summary>
    ''' Returns True on failure. Any exception from the writer or exporter is caught, and the outer
    ''' Using disposes the stream either way.
    ''' </summary>
    Private Function ExportToFile(ByVal key As Registry.RegKey, ByVal format As CrackSoft.RegExplore.Export.RegExportFormat, ByVal output As Stream) As Boolean
        Dim bFailed As Boolean = False
        Using stream As Stream = output
            Try
                Cursor = Cursors.WaitCursor

                Using w As New System.IO.StreamWriter(output)
                    CrackSoft.RegExplore.Export.RegExporter.Export(key, CrackSoft.RegExplore.Export.ExportProvider.Create(format, w))
                End Using

                Cursor = Cursors.Arrow
            Catch
                bFailed = True
            End Try
        End Using
        Return bFailed
    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim key As Registry.RegKey
        ' Parses the branch and stores it in key in one step, leaving silently when Parse returns
        ' Nothing.
        If (InlineAssignHelper(key, Registry.RegKey.Parse(cmbBranch.Text)) Is Nothing) Then Exit Sub

        Dim format As CrackSoft.RegExplore.Export.RegExportFormat = GetExportFormat()

        Dim outFile As Stream
        Try
            ' File.Create overwrites an existing file. Any error here, such as an empty path, ends
            ' the click without a message.
            outFile = File.Create(txtFile.Text)
        Catch
            Exit Sub
        End Try

        Dim bFailed As Boolean = ExportToFile(key, format, outFile)

        If Not bFailed Then
            MsgBox("Export was successful", MsgBoxStyle.Information, "Success")
        Else
            MsgBox("The export did not succeed.", MsgBoxStyle.Critical, "Failure")
            Close()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Assigns and returns the same value so that an assignment can sit inside an expression.
    ''' </summary>
    Private Shared Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function

End Class
