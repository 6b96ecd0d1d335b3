' Exports a registry key to a file the user picks. The browse button fills the path from the save
' dialog. OK parses the key from the combo text and picks the export format from the dialog's
' filter index: 1 gives RegEdit4, 2 gives RegEditNT, and any other value gives RegEditNT5. It then
' creates the file, writes the key tree through ExportKey and reports the outcome in a message
' box.
Imports CrackSoft.RegExplore

Partial Public Class RegistryExportForm

  ''' <summary>Browse click</summary>
  Private Sub PathEditButtonClick(ByVal inSender As Object, ByVal inE As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles PathEdit.ButtonClick
    ' Show dialog
    If Me.SaveDialog.ShowDialog(Me) = DialogResult.OK Then
      ' Set path
      Me.PathEdit.Text = Me.SaveDialog.FileName
    End If

  End Sub

  ''' <summary>Path text change</summary>
  Private Sub PathEditValueChanged(ByVal inSender As Object, ByVal inE As EventArgs) Handles PathEdit.EditValueChanged
  End Sub

  ''' <summary>
  ''' Stores value into target and returns it, so an assignment can be used inside an expression.
  ''' </summary>
  Private Shared Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
    target = value
    Return value
  End Function

  ''' <summary> Return selected format </summary>
  Private Function GetExportFormatIndex() As CrackSoft.RegExplore.Export.RegExportFormat

    ' Check index
    Return CType(IIf(Me.SaveDialog.FilterIndex = 1, CrackSoft.RegExplore.Export.RegExportFormat.RegEdit4, IIf(Me.SaveDialog.FilterIndex = 2, CrackSoft.RegExplore.Export.RegExportFormat.RegEditNT, _
                CrackSoft.RegExplore.Export.RegExportFormat.RegEditNT5)), CrackSoft.RegExplore.Export.RegExportFormat)

  End Function

  ''' <summary>Export key</summary>
  Private Function ExportKey(ByVal inKey As Registry.RegKey, ByVal inFormat As CrackSoft.RegExplore.Export.RegExportFormat, ByVal inStream As System.IO.Stream) As Boolean
    ' Result
    Dim lResult As Boolean = True

    ' ExportKey takes ownership of the stream passed in and disposes it whether the export
    ' succeeds or fails.
    Using inStream
      ' Any exception thrown while writing is swallowed and turned into a False result.
      Try
        ' Set cursor
        Me.Cursor = Cursors.WaitCursor
        ' Writer
        Using lWriter As New IO.StreamWriter(inStream)
          ' Save tree
          CrackSoft.RegExplore.Export.RegExporter.Export(inKey, CrackSoft.RegExplore.Export.ExportProvider.Create(inFormat, lWriter))
        End Using ' Free resources
        ' Clear cursor
        Me.Cursor = Cursors.Arrow
      Catch
        ' Set result as failed
        lResult = False
      End Try
    End Using

    ' Return
    Return lResult
  End Function

  ''' <summary>OK click</summary>
  Private Sub OkButtonClick(ByVal inSender As Object, ByVal inE As EventArgs) Handles OkButton.Click
    ' Check key
    Dim lKey As Registry.RegKey = InlineAssignHelper(lKey, Registry.RegKey.Parse(Me.FormatCombo.Text))
    ' An unparsable key ends the click silently, before any file is created.
    If lKey Is Nothing Then Exit Sub

    ' Export format
    Dim lFormat As CrackSoft.RegExplore.Export.RegExportFormat = Me.GetExportFormatIndex()
    Dim lFileStream As System.IO.Stream

    ' Open file stream
    Try
      ' File.Create overwrites an existing file at this path.
      lFileStream = System.IO.File.Create(Me.PathEdit.Text)
    Catch
      ' A path that cannot be opened ends the click with no message shown.
      Exit Sub
    End Try

    ' Export key
    Dim lResult As Boolean = ExportKey(lKey, lFormat, lFileStream)
    ' On failure the form stays open so the user can retry.
    If (Not lResult) Then  ' Error
      MsgBox(UiStrings.ExportFailedMessage, MsgBoxStyle.Critical, UiStrings.ExportFailedTitle)
    Else  ' Done
      ' The form closes only after a successful export.
      MsgBox(UiStrings.ExportDoneMessage, MsgBoxStyle.Information, UiStrings.ExportDoneTitle)
      ' Save complete, close
      Me.Close()
    End If

  End Sub

End Class
