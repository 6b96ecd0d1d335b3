' Shows the files gathered in six cleanup groups in one checked list, and keeps the window's
' always-on-top state in line with a stored registry setting. Load reads each group's parallel
' lists from ShellApi, builds one row per file and appends the rows in group order. Activated
' reads the on-top setting again each time the form gains focus, so a changed setting takes effect
' without reopening the form.
Imports BradeLor

Public Class StatisticsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub StatisticsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' get on top state
        Me.TopMost = DDX.Registry.RegIntegerRead(UiText.ActivatedSettingsKey, UiText.ActivatedTopMostValue, 0) <> 0
    End Sub

    Private Sub StatisticsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' get on top state
        Me.TopMost = DDX.Registry.RegIntegerRead(UiText.LoadSettingsKey, UiText.LoadTopMostValue, 0) <> 0

        ' set form's icon
        Me.Icon = AppResources.DiskCleanIcon

        ' From here on, a failing statement is skipped and the next one runs, so one bad entry
        ' does not stop the load.
        On Error Resume Next

        ' clear the listview
        FileList.Items.Clear()

        ' set the cursor
        FileList.Cursor = Cursors.WaitCursor
        ' The wait cursor is set on both the list and the form, and both are reset to the arrow at
        ' the end.
        Me.Cursor = Cursors.WaitCursor

        Dim item As LidorSystems.IntegralUI.Lists.ListViewItem
        Dim subItem As LidorSystems.IntegralUI.Lists.ListViewSubItem

        Dim fileNames As ArrayList
        Dim folders As ArrayList
        Dim sizes As ArrayList
        Dim details As ArrayList
        Dim extraValues As ArrayList

        ' Layout is suspended so that adding many rows causes a single layout pass when
        ' ResumeLayout runs.
        FileList.SuspendLayout()

        ' There are six groups in a fixed order: temp, backup, log, leftover, old and system temp.
        ' Rows from all groups go into the same list, so each group's rows follow the previous
        ' group's rows.
        For groupIndex As Integer = 0 To 5

            Select Case groupIndex
                Case 0
                    fileNames = ShellApi.TempFileNames
                    folders = ShellApi.TempFileFolders
                    sizes = ShellApi.TempFileSizes
                    details = ShellApi.TempFileTypes
                    extraValues = ShellApi.TempFileFlags
                Case 1
                    fileNames = ShellApi.BackupFileNames
                    folders = ShellApi.BackupFileFolders
                    sizes = ShellApi.BackupFileSizes
                    details = ShellApi.BackupFileTypes
                    extraValues = ShellApi.BackupFileFlags
                Case 2
                    fileNames = ShellApi.LogFileNames
                    folders = ShellApi.LogFileFolders
                    sizes = ShellApi.LogFileSizes
                    details = ShellApi.LogFileTypes
                    extraValues = ShellApi.LogFileFlags
                Case 3
                    fileNames = ShellApi.LeftoverFileNames
                    folders = ShellApi.LeftoverFileFolders
                    sizes = ShellApi.LeftoverFileSizes
                    details = ShellApi.LeftoverFileTypes
                    extraValues = ShellApi.LeftoverFileFlags
                Case 4
                    fileNames = ShellApi.OldFileNames
                    folders = ShellApi.OldFileFolders
                    sizes = ShellApi.OldFileSizes
                    details = ShellApi.OldFileTypes
                    extraValues = ShellApi.OldFileFlags
                Case 5
                    fileNames = ShellApi.SystemTempFileNames
                    folders = ShellApi.SystemTempFileFolders
                    sizes = ShellApi.SystemTempFileSizes
                    details = ShellApi.SystemTempFileTypes
                    extraValues = ShellApi.SystemTempFileFlags
            End Select

            ' The row count comes from fileNames alone. The folders, sizes and details lists are
            ' read at the same index, so they must line up entry for entry with fileNames.
            For itemIndex As Integer = 0 To fileNames.Count - 1
                item = New LidorSystems.IntegralUI.Lists.ListViewItem
                ' Every row starts checked.
                item.Checked = True
                subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                ' The file icon is looked up from the full path, built as the folder, the
                ' separator and the file name.
                item.Image = ShellApi.GetFileIcon(folders(itemIndex) & UiText.PathSeparator & fileNames(itemIndex), DDX.Declares.PixelDimension.Pixels16)
                item.SelectedImage = item.Image
                subItem.Text = fileNames(itemIndex)
                ' Subitems are added in this order: name, size, type, folder. That order decides
                ' which column each value shows in.
                item.SubItems.Add(subItem)
                subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                ' The raw byte count is turned into readable size text before it is shown.
                subItem.Text = DDX.Common.ConvertBytes(sizes(itemIndex), 2, True)
                item.SubItems.Add(subItem)
                subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                subItem.Text = details(itemIndex)
                item.SubItems.Add(subItem)
                subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                subItem.Text = folders(itemIndex)
                item.SubItems.Add(subItem)
                FileList.Items.Add(item)
            Next
        Next

        FileList.ResumeLayout()

        ' return cursor to normal state
        Me.Cursor = Cursors.Arrow
        FileList.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' This only closes the form and does not change the list's check states.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        ' close window when cancel button is clicked
        Me.Close()

    End Sub

End Class
