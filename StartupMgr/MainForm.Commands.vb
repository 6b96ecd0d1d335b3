Imports DevExpress.XtraBars
Imports CrackSoft.RegExplore.Registry
Imports BradeLor
Imports BradeLor.VALDETIA.Functions
Imports BradeLor.VALDETIA.Declares
Imports LidorSystems.IntegralUI
Imports LidorSystems.IntegralUI.Lists

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Unchecked rows are disabled entries kept only in the list file, so removing one rewrites
    ''' that file without it. Checked rows are live entries and are deleted from the registry or the
    ''' startup folder.
    ''' </summary>
    Private Sub RemoveEntry_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ot.ItemClick

        Dim entryLines As String
        Dim checkedValue As Boolean = True

        Dim answer As MsgBoxResult = MsgBox(Messages.ᢥᙂ, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Messages.ᢧᙂ)

        If answer = MsgBoxResult.Yes Then

            Dim isChecked As Boolean
            Dim index As Integer
            Dim entryKind As Object

            Try
                ' With no selection, or a Tag that is not an Integer, the cast throws and the
                ' click does nothing.
                isChecked = CType(ItemList.SelectedItem, ListBaseItem).Checked
                ' The Tag is the row's index into every EntryStore list.
                index = CType(CType(ItemList.SelectedItem, ObjectBase).Tag, Integer)
            Catch ex As Exception
                Exit Sub
            End Try

            If isChecked = False Then

                ' The flag is set before the loop so the loop below skips this entry. Only entries
                ' whose flag is still 0 are written back.
                EntryStore.CheckList.Item(index) = 1
                Dim listPath As String = AppPath() & Messages._LOCATION_APPMGR_DISABLED

                Dim i As Integer
                ' The loop runs over the count of NameList, so every other EntryStore list must hold
                ' at least as many items.
                For i = 0 To EntryStore.NameList.Count - 1
                    If EntryStore.CheckList.Item(i) = 0 Then
                        ' One line per kept entry, fields in a fixed order, ending in CR LF.
                        ' Concatenating onto the unassigned string starts from an empty string.
                        entryLines += EntryStore.TypeList.Item(i) & Messages._ENABLED_REPORT_SEP_1 & EntryStore.SectionList.Item(i) & Messages._ENABLED_REPORT_SEP_2 & EntryStore.ValueNameList.Item(i) & Messages._ENABLED_REPORT_SEP_3 & EntryStore.CommandList.Item(i) & Messages._ENABLED_REPORT_SEP_4 & EntryStore.FilePathList.Item(i) & Messages._ENABLED_REPORT_SEP_5 & EntryStore.PublisherList.Item(i) & ControlChars.Cr & ControlChars.Lf
                    End If
                Next

                Try
                    ' False overwrites the file, so it ends up holding only the kept entries.
                    My.Computer.FileSystem.WriteAllText(listPath, entryLines, False)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

                ' DoEvents lets the busy cursor paint before the reload blocks the form.
                Me.Cursor = Cursors.AppStarting
                Application.DoEvents()

                LoadEntries()

                Me.Cursor = Cursors.Arrow

            ElseIf isChecked = checkedValue Then

                Try

                    ' The kind picks the registry prefix to delete under. A folder kind means a
                    ' shortcut in a startup folder: the section, the separator, the name, the suffix.
                    entryKind = EntryStore.TypeList.Item(index)

                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX
                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX
                    If entryKind = Messages._DELETE_TYPE_HKLM Then
                        RegUtility.DeleteValue(EntryStore.RUN_MACHINE & EntryStore.SectionList.Item(index), EntryStore.ValueNameList.Item(index))
                    ElseIf entryKind = Messages._DELETE_TYPE_HKLM_WOW Then
                        RegUtility.DeleteValue(EntryStore.RUN_MACHINE_WOW & EntryStore.SectionList.Item(index), EntryStore.ValueNameList.Item(index))
                    ElseIf entryKind = Messages._TYPE_HKCU Then
                        RegUtility.DeleteValue(EntryStore.RUN_USER & EntryStore.SectionList.Item(index), EntryStore.ValueNameList.Item(index))
                    ElseIf entryKind = Messages._TYPE_FOLDER Then
                        My.Computer.FileSystem.DeleteFile(EntryStore.SectionList.Item(index) & Messages._DELETE_PATH_SEPARATOR & EntryStore.ValueNameList.Item(index) & Messages._LINK_SUFFIX)
                    End If
                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX
                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX

                Catch ex As Exception
                    ' The list is reloaded even after a failed delete, so the view shows what
                    ' actually remains.
                    MsgBox(ex.Message)
                End Try

                Me.Cursor = Cursors.AppStarting
                Application.DoEvents()

                LoadEntries()

                Me.Cursor = Cursors.Arrow

            End If

        End If

    End Sub

    Private Sub ShowDetails_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᝑᙂ.ItemClick

        Dim caption As String
        Dim prForm As EditEntryForm = New EditEntryForm

        prForm.ᝧ.Image = imgIcon.Image
        prForm.pt.Text = StatusLabel1.Text
        caption = StatusItem1.Caption
        ' Mid$ is 1-based, so this drops the first 10 characters. For example, "0123456789abc"
        ' becomes "abc".
        caption = Mid$(caption, 11)
        prForm.ឳ.Text = caption
        prForm.ps.Image = StatusPicture.Image
        prForm.ᙑ.Text = StatusLabel.Text
        prForm.ᙗ.Text = DetailLabel.Text

        Dim pc As DialogResult = prForm.ShowDialog()
        If pc = DialogResult.OK Then

        End If

    End Sub

    Private Sub ShowAboutDialog()

        Dim cForm As frm_about = New frm_about

        ' Only a normal window centers the dialog on the form. Minimized or maximized windows
        ' center it on the screen.
        If Me.WindowState = FormWindowState.Minimized Then
            cForm.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            cForm.StartPosition = FormStartPosition.CenterParent
        Else
            cForm.StartPosition = FormStartPosition.CenterScreen
        End If

        Dim aesR1 As DialogResult = cForm.ShowDialog
        If aesR1 = DialogResult.OK Then
            ' An OK result from the about dialog changes the title and hides three bar items.
            Me.Text = "Startup Manager  -  XP Repair Pro 6"            ' XXXXXXXX Titel ändern XXXXXXXX

            EvalItem1.Visibility = BarItemVisibility.Never                ' XXXXXXXX unsichtbar XXXXXXXX
            EvalItem2.Visibility = BarItemVisibility.Never                ' XXXXXXXX unsichtbar XXXXXXXX
            EvalItem3.Visibility = BarItemVisibility.Never                ' XXXXXXXX unsichtbar XXXXXXXX
        End If
    End Sub

    Private Sub AboutItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᣟ.ItemClick

        ShowAboutDialog()

    End Sub

    Private Sub WebLink1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᤅ.ItemClick

        Browse(Domain("") & Messages.ᣉᙂ, "")

    End Sub
    Private Sub WebLink2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᣱ.ItemClick

        Browse(Domain("") & Messages.ᣋᙂ, "")

    End Sub

    Private Sub EmptyItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᣥ.ItemClick

    End Sub

    Private Sub WebLink3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᝯᙂ.ItemClick

        Browse(Domain("") & Messages.ᣍᙂ, "")

    End Sub
    Private Sub WebLink4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton1.ItemClick

        Browse(Domain("") & Messages.ᣏᙂ, "")

    End Sub

    Private Sub AboutMenuItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton2.ItemClick

        ShowAboutDialog()

    End Sub
    Private Sub AboutButton_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles AboutButton.ItemClick

        ShowAboutDialog()

    End Sub

    Private Sub HomepageItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton3.ItemClick

        Browse(Messages.ᣑᙂ, "")

    End Sub

    Private Sub CmdClipperItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton4.ItemClick

        Execute(Executable.CmdClipper, "")

    End Sub

    Private Sub ComputerMngtItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton5.ItemClick

        Execute(Executable.ComputerMngt, "")

    End Sub

    Private Sub ExplorerItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton6.ItemClick

        Execute(Executable.Explorer, "")

    End Sub

    Private Sub NotepadItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton7.ItemClick

        Execute(Executable.Notepad, "")

    End Sub

    Private Sub RegEditorItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton8.ItemClick

        Execute(Executable.RegEditor, "")

    End Sub

    Private Sub ServiceMngtItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton9.ItemClick

        Execute(Executable.ServiceMngt, "")

    End Sub

    Private Sub StartupMngtItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ឃᙂ.ItemClick

        Execute(Executable.StartupMngt, "")

    End Sub

    Private Sub TweakUIItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton10.ItemClick

        Execute(Executable.TweakUI, "")

    End Sub

    Private Sub TweakUIButton_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolButton.ItemClick

        Execute(Executable.TweakUI, "")

    End Sub

    Private Sub ExitItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton12.ItemClick

        Application.Exit()

    End Sub
    Private Sub HelpBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles HelpBrowser.DocumentCompleted

        Try

            _currentPath = HelpBrowser.DocumentText

            If InStr(_currentPath, Messages.ᣓᙂ) <> 0 Then
                ' The text starts 7 characters after where ᣕᙂ begins.
                _currentPath = Mid$(_currentPath, InStr(_currentPath, Messages.ᣕᙂ) + 7)
                ' Left keeps what lies more than one character before ᣗᙂ. For example, in "abcXYZ"
                ' with ᣗᙂ at position 4, Left(s, 2) keeps "ab". If ᣗᙂ is missing, the length is -2
                ' and Left throws. The empty Catch then leaves _rawEntries as it was.
                _currentPath = Strings.Left(_currentPath, InStr(_currentPath, Messages.ᣗᙂ) - 2)
                _rawEntries = Split(_currentPath, Messages.ᣳᙂ)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ox.Click

    End Sub
    Private Sub EntryInfo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᝋᙂ.ItemClick

        Dim index As Integer
        Try
            index = CType(CType(ItemList.SelectedItem, ObjectBase).Tag, Integer)
        Catch ex As Exception
            Exit Sub
        End Try

        ' The lookup query is built from the name, the bare file name and the publisher, all at
        ' the selected row's index.
        Browse(Domain("") & Messages.ᣛᙂ & EntryStore.NameList.Item(index) & Messages.ᣝᙂ & GetFileNameFromPath(EntryStore.FilePathList.Item(index)) & Messages.ᣟᙂ & EntryStore.PublisherList.Item(index), "")

    End Sub

    Private Sub HelpItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ToolbarButton13.ItemClick

        System.Windows.Forms.Help.ShowHelp(Me, Messages.ᣡᙂ, Messages.ᣣᙂ)

    End Sub

#Region " Declaration "

#End Region

#Region " Componants "

#End Region

End Class
