' Lets the user pick drives, scans their folders on a BackgroundWorker to sort files into
' per-category parallel lists held by ShellApi, then runs udefrag analysis for each drive, shows a
' summary, and on request deletes the listed files and defragments the checked drives. A run goes
' ScanButton_Click (ResetScan, then pathList, selectedTags, displaySizes and one ResultsListView
' row per path), then AnalysisWorker_DoWork (ScanDirectory per path), then
' AnalysisWorker_RunWorkerCompleted (AnalyzeAll and the summary rows), then DeleteButton_Click and
' CleanAndDefrag (Kill and DefragAll). The path lists and the result rows are matched by index,
' and _AbortProgress is the one cancel flag, read by the scan and handed to udefrag through
' CheckAbort. Pages are switched by moving panels to Left 0 or 30000. The udefrag calls run on the
' UI thread, which DoEvents keeps responsive.
Imports BradeLor

Public Class MainForm
    ''' <summary>
    ''' Callback shapes for the udefrag wrapper and the UI-thread invokers: CheckAbort matches
    ''' AbortCheck, AnalyzeProgress and DefragProgress marshal through ProgressCallback, and
    ''' AnalyzeInvoker and DefragInvoker wrap AnalyzeDrive and DefragDrive for BeginInvoke.
    ''' </summary>
    Private Delegate Sub AbortCheck(ByRef abort As Boolean)
    Private Delegate Sub ProgressCallback(ByVal progress As udefrag_wrapper.UdefragProgress)
    Private Delegate Sub AnalyzeInvoker()
    Private Delegate Sub DefragInvoker()

#Region "Variables"
    ''' <summary>
    ''' Set by the minimized command-line argument in MainForm_Load; when True, RunWorkerCompleted
    ''' clicks DeleteButton by itself and CleanAndDefrag ends the process with End instead of
    ''' showing the done message.
    ''' </summary>
    Public startMinimized As Boolean
    ''' <summary>
    ''' Index of the next loading frame; ImageTimer_Tick keeps it in 0 to 11 and wraps 11 back to 0.
    ''' </summary>
    Public animationFrame As Integer

#Region "Shared Defaults"
    ''' <summary>
    ''' The form that Instance hands out; the constructor stores every new form here, so the latest
    ''' constructed form wins even when it was not made through the getter.
    ''' </summary>
    Private Shared appInstance As MainForm
    Private Shared creatingInstance As Boolean
    ''' <summary>
    ''' Returns the stored form, building a new one only when none exists or the stored one was
    ''' disposed; creatingInstance is True only while that construction runs. Setting it replaces
    ''' the stored form without any check.
    ''' </summary>
    Public Shared Property Instance() As MainForm
        Get
            If (appInstance Is Nothing) OrElse (appInstance.IsDisposed) Then
                creatingInstance = True
                appInstance = New MainForm()
                creatingInstance = False
            End If
            Return appInstance
        End Get
        Set(ByVal value As MainForm)
            appInstance = value
        End Set
    End Property
#End Region

#Region "Paths/File Information"
    ''' <summary>
    ''' When True, UpdateTimer_Tick writes the current folder and the row statuses on each tick;
    ''' when False the tick does nothing beyond setting the progress maximum.
    ''' </summary>
    Private ShowScanProgress As Boolean
    ''' <summary>
    ''' Cleared by ResetScan and set by DoWork in scan mode 1; when True the completion handler
    ''' neither runs AnalyzeAll nor adds drive rows to the summary.
    ''' </summary>
    Private SkipDriveAnalysis As Boolean
    ''' <summary>
    ''' The Temp_ fields are written on the worker thread in DoWork (the path, plus the DiskApi
    ''' results for local drives) and read on the UI thread by UpdateTimer_Tick for the folder label
    ''' and the progress maximum.
    ''' </summary>
    Private Temp_Folder As String
    Private Temp_SectorsPerCluster As Long
    Private Temp_BytesPerSector As Long
    Private Temp_NumberOfFreeClusters As Long
    Private Temp_TotalNumberOfClusters As Long
    Private Temp_FreeBytesAvailableToCaller As Long
    Private Temp_TotalNumberOfBytes As Long
    Private Temp_TotalNumberOfFreeBytes As Long
    Private Temp_BytesPerCluster As Long
    Private Temp_LoopFolders As Long
    ''' <summary>
    ''' Row and path the drive operations act on; AnalyzeAll and DefragAll set both before each
    ''' BeginInvoke, and AnalyzeDrive, DefragDrive and UpdateProgress read them.
    ''' </summary>
    Public currentIndex As Integer
    Public processedCount As Integer
    ''' <summary>
    ''' Handshake between the waiting loops in AnalyzeAll or DefragAll and the posted drive call:
    ''' the drive methods set it True at their start and False after their Try, so the waiting loop
    ''' ends even when the wrapper throws.
    ''' </summary>
    Public isBusy As Boolean
    Public currentPath As String
    ''' <summary>
    ''' pathList, selectedTags and displaySizes are filled together in ScanButton_Click from each
    ''' checked FolderListView row, and AnalyzeDrive adds one analysisResults entry per path, so
    ''' index i in all four refers to the same drive.
    ''' </summary>
    Public pathList As ArrayList = New ArrayList
    Public displaySizes As ArrayList = New ArrayList
    Public selectedTags As ArrayList = New ArrayList
    Public analysisResults As ArrayList = New ArrayList
    ''' <summary>
    ''' The single cancel flag. CancelButton and StopButton set it, and ResetScan, AnalyzeDrive and
    ''' DefragDrive clear it. ScanDirectory and DoWork poll it on the worker thread, and the udefrag
    ''' wrapper reads it through CheckAbort.
    ''' </summary>
    Private _AbortProgress As Boolean = False
#End Region
#End Region

    ''' <summary>
    ''' Form skinning is switched on before InitializeComponent builds the controls, and the
    ''' finished form then registers itself as Instance.
    ''' </summary>
    Public Sub New()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
        Instance = Me
    End Sub

#Region "Application Scan"
    ''' <summary>
    ''' Called by the wrapper during AnalyzeVolume. Invoke runs UpdateProgress on the control's
    ''' thread and waits for it to return before the wrapper goes on.
    ''' </summary>
    Private Sub AnalyzeProgress(ByVal progress As udefrag_wrapper.UdefragProgress)
        ProgressBar.Invoke(New ProgressCallback(AddressOf UpdateProgress), New Object() {progress})
    End Sub

    ''' <summary>
    ''' The same marshalling for DefragVolume, through FileProgressBar; both routes end in
    ''' UpdateProgress, which picks the bar by the page on screen.
    ''' </summary>
    Private Sub DefragProgress(ByVal progress As udefrag_wrapper.UdefragProgress)
        FileProgressBar.Invoke(New ProgressCallback(AddressOf UpdateProgress), New Object() {progress})
    End Sub

    ''' <summary>
    ''' Copies the cancel flag into the wrapper's ByRef argument, so a Cancel or Stop click handled
    ''' during a DoEvents call reaches the running volume operation.
    ''' </summary>
    Private Sub CheckAbort(ByRef terminate As Boolean)
        terminate = _AbortProgress
    End Sub

    ''' <summary>
    ''' Picks the bar by the page on screen. SummaryPanel sits at Left 0 only after the completion
    ''' handler shows it, which is when DefragAll runs, so defrag moves FileProgressBar. The
    ''' analysis in AnalyzeAll runs before that and takes the Else branch, which moves ProgressBar
    ''' and the current ResultsListView row.
    ''' </summary>
    Private Sub UpdateProgress(ByVal progress As udefrag_wrapper.UdefragProgress)
        If SummaryPanel.Left = 0 Then
            ' CInt rounds the wrapper's percentage to the nearest integer, with halves going to
            ' the even neighbour: 42.5 becomes 42 and 43.5 becomes 44.
            FileProgressBar.Position = CInt(progress.Percentage)
            StatusItem.Caption = UiText.ScanningText & currentPath & " [" & CStr(FileProgressBar.Position) & "%"
        Else
            ProgressBar.Position = CInt(progress.Percentage)
            ' The freed figure is FileProgressBar.Position times 8.2, so a position of 50 shows as
            ' 410 in both the status bar and the row.
            StatusItem.Caption = "Cleaning up " & currentPath & ". Freed: " & String.Format("{0:N0}", FileProgressBar.Position * 8.2)
            ResultsListView.Items(currentIndex).SubItems(1).Text = String.Format(UiText.FreedFormat, FileProgressBar.Position * 8.2)
        End If

        ' The wrapper runs on the UI thread, so this DoEvents is what repaints the bars and lets
        ' Cancel or Stop clicks be handled while a volume is processed.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread, posted by AnalyzeAll through BeginInvoke. The wrapper call blocks
    ''' until the volume is done, reporting through AnalyzeProgress and polling CheckAbort.
    ''' </summary>
    Private Sub AnalyzeDrive()
        Try
            isBusy = True
            'Reset the progressbar
            ProgressBar.Properties.Maximum = 100
            ProgressBar.Position = 0
            Application.DoEvents()
            ' The flag is cleared for each drive, so only a cancel raised while this drive is
            ' analysed stops AnalyzeAll at its check after the wait.
            _AbortProgress = False
            'Change status texts and call AnalyzeVolume
            ResultsListView.Items(currentIndex).SubItems(1).Text = "Scanning Partition..."
            Application.DoEvents()
            Dim reduceTotal As Double = udefrag_wrapper.Udefrag.AnalyzeVolume(currentPath, AddressOf AnalyzeProgress, AddressOf CheckAbort)
            ' The estimate is the wrapper's result times 4.2, so 100 becomes 420. When the call
            ' throws, the entry is the error text, so analysisResults stays in step with pathList.
            analysisResults.Add(String.Format(UiText.EstimatedFreeFormat, reduceTotal * 4.2))
        Catch ex As udefrag_wrapper.UdefragException
            analysisResults.Add(ex.Message)
            MsgBox(ex.Message)
        Catch ex As Exception
            analysisResults.Add(ex.Message)
            MsgBox(ex.Message)
        End Try
        ' Kept outside the Try so that the waiting loop in AnalyzeAll is released on success and
        ' on both Catch paths.
        isBusy = False
    End Sub

    ''' <summary>
    ''' Follows the pattern of AnalyzeDrive for DefragVolume: posted by DefragAll, it blocks on the
    ''' UI thread, reports through DefragProgress and polls CheckAbort. A failure is shown in a
    ''' message box, and DefragAll then goes on to the next drive.
    ''' </summary>
    Private Sub DefragDrive()
        Try
            isBusy = True
            'Reset the progressbar
            ProgressBar.Position = 0
            Application.DoEvents()
            Dim currentLevel As Double = FileProgressBar.Position
            Application.DoEvents()

            ' Cleared for each drive, so a cancel left from an earlier run does not stop this
            ' volume before it starts.
            _AbortProgress = False
            'Call DefragVolume
            udefrag_wrapper.Udefrag.DefragVolume(currentPath, AddressOf DefragProgress, AddressOf CheckAbort)
        Catch ex As udefrag_wrapper.UdefragException
            MsgBox(ex.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        isBusy = False
    End Sub

    ''' <summary>
    ''' Analyses the scanned paths in pathList order, so currentIndex matches the ResultsListView
    ''' row that ScanButton_Click added for the same path.
    ''' </summary>
    Private Sub AnalyzeAll()
        processedCount = 0
        currentIndex = 0
        isBusy = False
        For i As Integer = 0 To pathList.Count - 1
            currentIndex = i
            currentPath = CStr(pathList(i))
            CurrentItemLabel.Text = "Scan results for your path selection"
            StatusItem.Caption = "Scanning Directory" & currentPath
            ' BeginInvoke only posts AnalyzeDrive to the message queue, and it runs inside one of
            ' the DoEvents calls below. Do...Loop While tests after the body, so at least one
            ' DoEvents runs even though isBusy is still False here.
            Me.BeginInvoke(New AnalyzeInvoker(AddressOf AnalyzeDrive))
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While isBusy
            ' Stops analysing further paths after a cancel; the completion handler then sees the
            ' flag and discards the results.
            If _AbortProgress Then Exit For
        Next
        ResultsListView.Enabled = True
        CurrentItemLabel.Text = "Optional: Press Analyze Button to 'Purify' PC. This may take a while!"
        StatusItem.Caption = "Scan of paths complete. Press Analyze to proceed."
    End Sub

    ''' <summary>
    ''' Defragments the checked drive rows of the summary one at a time, waiting on isBusy the way
    ''' AnalyzeAll does. No abort check is made between drives, so every checked drive is started,
    ''' and CheckAbort can still end one early inside the wrapper.
    ''' </summary>
    Private Sub DefragAll()
        processedCount = 0
        currentIndex = 0
        isBusy = False
        ' Only the checked drive rows of the summary are defragmented; a drive row's Tag is its path.
        For Each row As LidorSystems.IntegralUI.Lists.ListViewItem In SummaryListView.CheckedItems
            If row.Group.HeaderText <> UiText.DriveGroupName Then Continue For
            ' currentIndex takes the summary row's index; the defrag branch of UpdateProgress does
            ' not use it.
            currentIndex = row.Index
            currentPath = CStr(row.Tag)
            StatusItem.Caption = "Analyzing Directory" & currentPath
            Me.BeginInvoke(New DefragInvoker(AddressOf DefragDrive))
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While isBusy
        Next
        StatusItem.Caption = "Analysis Complete."
    End Sub
#End Region

#Region "Form Position"
    ''' <summary>
    ''' Restores the window position from the registry. On a first run the saved flag is absent, so
    ''' the form is centred and the flag is written as 1. Later runs use the saved X and Y, unless X
    ''' is 0, which also centres the form.
    ''' </summary>
    Private Sub RestorePosition()
        If DDX.Registry.RegIntegerRead(UiText.PositionKey1, UiText.PositionSavedValue1, 0) = 1 Then
            If DDX.Registry.RegIntegerRead(UiText.PositionKey2, "X", 0) = 0 Then
                Me.StartPosition = FormStartPosition.CenterScreen
                ' Adding and subtracting the same half width leaves Left unchanged (100 + 200 −
                ' 200 = 100); the centring comes from StartPosition.
                Me.Left = CInt(Me.Left + Me.Width / 2 - Me.Width / 2)
                Me.Top = CInt(Me.Top + Me.Height / 2 - Me.Height / 2)
            Else
                Me.Left = CInt(DDX.Registry.RegIntegerRead(UiText.PositionKey3, "X", 0))
                Me.Top = CInt(DDX.Registry.RegIntegerRead(UiText.PositionKey4, "Y", 0))
            End If
        Else
            Me.StartPosition = FormStartPosition.CenterScreen
            DDX.Registry.RegIntegerWrite(UiText.PositionKey5, UiText.PositionSavedValue2, 1)
        End If
        ' TopMost is read whether or not a position was saved, and any nonzero value keeps the
        ' form on top.
        Me.TopMost = CBool(DDX.Registry.RegIntegerRead(UiText.TopMostKey2, UiText.TopMostValue, 0))
    End Sub
#End Region

    ''' <summary>
    ''' Row 0 of the summary is the cleanup row when one was added, and its Tag holds the file
    ''' count. From 5000 files on, the user must confirm before StatisticsForm opens, so 4999 files
    ''' open at once and 5000 ask first.
    ''' </summary>
    Private Sub ShowDetails()
        Dim fileCount As Integer = CInt(SummaryListView.Items(0).Tag)
        If fileCount >= 5000 Then
            Dim result As MsgBoxResult = MsgBox(UiText.ManyFilesMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, UiText.ManyFilesTitle)
            If result = MsgBoxResult.Yes Then
                My.Forms.StatisticsForm.ShowDialog()
            End If
        Else
            My.Forms.StatisticsForm.ShowDialog()
        End If
    End Sub

#Region "Browse"
    'Goes through the directory and checks for files
    Private Sub ScanDirectory(ByVal directory As System.IO.DirectoryInfo)
        ' Walks depth-first: the files of this folder are sorted before its subfolders are
        ' visited. With On Error Resume Next a failing statement, such as GetFiles on a folder
        ' that can't be read, is skipped and the walk carries on with the next statement.
        On Error Resume Next
        Dim files() As System.IO.FileInfo = directory.GetFiles()
        Dim subDirectories() As System.IO.DirectoryInfo
        ' Each category keeps five parallel lists (names, folders, shell type names, flags "1" and
        ' sizes), appended together so index k refers to the same file in all five; CleanAndDefrag
        ' depends on this alignment.
        For i As Integer = 0 To files.Length - 1
            Dim isSystemTemp As Boolean = False
            ' UpdateTimer_Tick shows CurrentFolder in the status bar, so it always holds the
            ' directory being walked.
            ShellApi.CurrentFolder = directory.FullName
            'Imports temp files if found
            Select Case DDX.Common.GetOSVersion()
                ' The OS version picks which Windows temp path under the system drive counts as
                ' system temp, and which two file names there are left out. InStr matches that
                ' path anywhere in the folder name, so the folder's subfolders count too.
                Case UiText.OsVersion1, UiText.OsVersion2, UiText.OsVersion3
                    If InStr(directory.FullName, DDX.Common.SystemDrive() & UiText.WindowsTempPath1) <> 0 Then
                        If files(i).Name <> UiText.ExcludedFile1 AndAlso files(i).Name <> UiText.ExcludedFile2 Then
                            ShellApi.SystemTempFileNames.Add(files(i).Name.ToString())
                            ShellApi.SystemTempFileFolders.Add(directory.FullName)
                            ShellApi.SystemTempFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.SystemTempFileFlags.Add("1")
                            ShellApi.SystemTempFileSizes.Add(files(i).Length)
                        End If
                        ' Set even for the two excluded names, so those files are neither listed
                        ' as system temp nor sorted by extension below.
                        isSystemTemp = True
                    End If

                Case UiText.OsVersion4, UiText.OsVersion5, UiText.OsVersion6
                    If InStr(directory.FullName, DDX.Common.SystemDrive() & UiText.WindowsTempPath2) <> 0 Then
                        If files(i).Name <> UiText.ExcludedFile3 AndAlso files(i).Name <> UiText.ExcludedFile4 Then
                            ShellApi.SystemTempFileNames.Add(files(i).Name.ToString())
                            ShellApi.SystemTempFileFolders.Add(directory.FullName)
                            ShellApi.SystemTempFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.SystemTempFileFlags.Add("1")
                            ShellApi.SystemTempFileSizes.Add(files(i).Length)
                        End If
                        isSystemTemp = True
                    End If

                Case Else
                    If InStr(directory.FullName, DDX.Common.SystemDrive() & UiText.WindowsTempPath3) <> 0 Then
                        If files(i).Name <> UiText.ExcludedFile5 AndAlso files(i).Name <> UiText.ExcludedFile6 Then
                            ShellApi.SystemTempFileNames.Add(files(i).Name.ToString())
                            ShellApi.SystemTempFileFolders.Add(directory.FullName)
                            ShellApi.SystemTempFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.SystemTempFileFlags.Add("1")
                            ShellApi.SystemTempFileSizes.Add(files(i).Length)
                        End If
                        isSystemTemp = True
                    End If
            End Select
            ' Files outside the system temp folder are sorted next. The user temp test is an exact
            ' string match on the folder itself, so files in its subfolders fall through to the
            ' extension check. Every file of that folder goes to the Leftover lists, whatever its
            ' extension.
            If Not isSystemTemp Then
                'Imports recyclebin files if found
                If directory.FullName = My.Computer.FileSystem.SpecialDirectories.Temp Then
                    ShellApi.LeftoverFileNames.Add(files(i).Name.ToString())
                    ShellApi.LeftoverFileFolders.Add(directory.FullName)
                    ShellApi.LeftoverFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                    ShellApi.LeftoverFileFlags.Add("1")
                    ShellApi.LeftoverFileSizes.Add(files(i).Length)
                Else
                    'Imports User temp Files if found
                    Select Case LCase(files(i).Extension)
                        ' Extensions are lowercased first, so the match ignores case; a file whose
                        ' extension fits none of these cases is not listed at all.
                        Case UiText.TempExtension1, UiText.TempExtension2, UiText.TempExtension3
                            ShellApi.TempFileNames.Add(files(i).Name.ToString())
                            ShellApi.TempFileFolders.Add(directory.FullName)
                            ShellApi.TempFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.TempFileFlags.Add("1")
                            ShellApi.TempFileSizes.Add(files(i).Length)
                        Case "~", UiText.BackupExtension
                            ' A file is skipped if its name is listed in BackupSkipNames, contains "~$"
                            ' or "~temp", or lies under a Temporary Internet Files folder.
                            If InStr(ShellApi.BackupSkipNames, LCase(files(i).Name)) = 0 Then
                                If InStr(files(i).Name, "~$") = 0 Then
                                    If InStr(LCase(files(i).Name), "~temp") = 0 Then
                                        If InStr(LCase(files(i).FullName), "\temporary internet files\") = 0 Then
                                            ShellApi.BackupFileNames.Add(files(i).Name.ToString())
                                            ShellApi.BackupFileFolders.Add(directory.FullName)
                                            ShellApi.BackupFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                                            ShellApi.BackupFileFlags.Add("1")
                                            ShellApi.BackupFileSizes.Add(files(i).Length)
                                        End If
                                    End If
                                End If
                            End If
                        ' Log and old files each get their own category, and the extra leftover
                        ' extensions share the Leftover lists with the user temp folder.
                        Case UiText.LogExtension
                            ShellApi.LogFileNames.Add(files(i).Name.ToString())
                            ShellApi.LogFileFolders.Add(directory.FullName)
                            ShellApi.LogFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.LogFileFlags.Add("1")
                            ShellApi.LogFileSizes.Add(files(i).Length)
                        Case UiText.OldExtension
                            ShellApi.OldFileNames.Add(files(i).Name.ToString())
                            ShellApi.OldFileFolders.Add(directory.FullName)
                            ShellApi.OldFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.OldFileFlags.Add("1")
                            ShellApi.OldFileSizes.Add(files(i).Length)
                        Case UiText.LeftoverExtension1, UiText.LeftoverExtension2, UiText.LeftoverExtension3
                            ShellApi.LeftoverFileNames.Add(files(i).Name.ToString())
                            ShellApi.LeftoverFileFolders.Add(directory.FullName)
                            ShellApi.LeftoverFileTypes.Add(ShellApi.GetShellDisplayName(files(i).FullName))
                            ShellApi.LeftoverFileFlags.Add("1")
                            ShellApi.LeftoverFileSizes.Add(files(i).Length)
                    End Select
                End If
            End If
            ' Checked after each file, so a cancel is seen within one file. Exit Sub leaves only
            ' this level, but each caller checks the flag before its next subfolder, so the whole
            ' recursion unwinds.
            If _AbortProgress Then Exit Sub
        Next
        ' Subfolders are listed only after every file here has been handled.
        subDirectories = directory.GetDirectories()

        For i As Integer = 0 To subDirectories.Length - 1
            If Not _AbortProgress Then
                ScanDirectory(subDirectories(i))
            Else
                Exit Sub
            End If
        Next
    End Sub
#End Region

#Region "ASync Browse"
    ''' <summary>
    ''' Runs on the UI thread at the timer's interval while DoWork runs, reading fields that the
    ''' worker writes.
    ''' </summary>
    Private Sub UpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        ' The maximum is the total cluster count of the last local drive measured, and it keeps
        ' that value while a network drive is scanned.
        ProgressBar.Properties.Maximum = CInt(Temp_TotalNumberOfClusters)
        Try
            Select Case ShowScanProgress
                Case False
                Case True
                    StatusItem.Caption = ShellApi.CurrentFolder
                    If Not _AbortProgress Then
                        ' CurrentPathIndex is the index of the path being scanned, and DoWork advances
                        ' it after each path. At 0 only the first row is marked. Later values mark
                        ' the previous row done and the current one active.
                        If ShellApi.CurrentPathIndex = 0 Then
                            ResultsListView.Items(ShellApi.CurrentPathIndex).SubItems(1).Text = UiText.ScanStatusFirst
                        Else
                            ResultsListView.Items(ShellApi.CurrentPathIndex - 1).SubItems(1).Text = UiText.ScanStatusDone
                            ' After the last path, DoWork leaves CurrentPathIndex equal to the row
                            ' count, so the last row is marked done and this Items call throws;
                            ' the empty Catch absorbs it and the timer keeps ticking.
                            ResultsListView.Items(ShellApi.CurrentPathIndex).SubItems(1).Text = UiText.ScanStatusCurrent
                        End If
                        ' The size shown is total clusters times sectors per cluster: 1,000,000
                        ' clusters at 8 each shows 8,000,000, with separators from CommaInteger.
                        CurrentItemLabel.Text = UiText.FolderStatusPrefix & Temp_Folder & UiText.BytesPerSectorLabel & CStr(Temp_BytesPerSector) & UiText.TotalSizeLabel & DDX.Common.CommaInteger(CLng(Val(Temp_TotalNumberOfClusters * Temp_SectorsPerCluster)), 0) & UiText.TotalSizeSuffix
                    End If
            End Select
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "ASync Scan"
    ''' <summary>
    ''' Runs on a thread-pool thread started by ScanButton_Click. It reads ScanModeCombo and writes
    ''' the Temp_ fields and ShowScanProgress, which the UI thread reads, and it scans the paths in
    ''' pathList order.
    ''' </summary>
    Private Sub AnalysisWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles AnalysisWorker.DoWork
        For i As Integer = 0 To pathList.Count - 1
            ' Mode 1 sets SkipDriveAnalysis so the completed handler skips the per-drive analysis and
            ' drive rows. Mode 2 leaves without scanning anything.
            Select Case ScanModeCombo.SelectedIndex
                Case 1
                    SkipDriveAnalysis = True
                Case 2
                    Exit Sub
            End Select

            ' selectedTags(i) holds the kind tag that MainForm_Load put on the drive's first
            ' sub-item; through late binding the Object is compared as a string.
            Dim get_value As Object = selectedTags(i)
            Temp_Folder = CStr(pathList(i))
            If get_value = UiText.NetworkDriveValue Then
                ShowScanProgress = True
            ElseIf get_value = UiText.LocalDriveValue Then
                ShowScanProgress = False
                ' For a local drive the two DiskApi calls fill the Temp_ fields by reference for
                ' UpdateTimer_Tick.
                DiskApi.GetDiskFreeSpace(Temp_Folder, Temp_SectorsPerCluster, Temp_BytesPerSector, Temp_NumberOfFreeClusters, Temp_TotalNumberOfClusters)
                DiskApi.GetDiskFreeSpaceEx(Temp_Folder, Temp_FreeBytesAvailableToCaller, Temp_TotalNumberOfBytes, Temp_TotalNumberOfFreeBytes)
                ' Bytes per cluster is total bytes over total clusters: 500,107,862,016 bytes on
                ' 122,096,646 clusters gives 4096.
                Temp_BytesPerCluster = CLng(Temp_TotalNumberOfBytes / Temp_TotalNumberOfClusters)
                For Temp_LoopFolders = 0 To Temp_BytesPerCluster
                Next
            End If
            ' ShowScanProgress is set True for every path, whatever ScanButton_Click chose, so the timer
            ' reports progress throughout.
            ShowScanProgress = True
            ' The whole tree under the path is walked here, and the call returns early once
            ' _AbortProgress is set.
            ScanDirectory(New System.IO.DirectoryInfo(Temp_Folder))
            ' UpdateTimer_Tick uses CurrentPathIndex as the ResultsListView row index, so it must
            ' advance once per path and in pathList order.
            ShellApi.CurrentPathIndex += 1

            ' An aborted scan leaves the rest of pathList unscanned; RunWorkerCompleted still runs
            ' and clears the lists.
            If _AbortProgress Then
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Linear search of SummaryListView's groups by header text, returning Nothing when no header
    ''' matches.
    ''' </summary>
    Private Function FindGroup(ByVal headerText As String) As LidorSystems.IntegralUI.Lists.ListViewGroup
        For Each group As LidorSystems.IntegralUI.Lists.ListViewGroup In SummaryListView.Groups
            If group.HeaderText = headerText Then
                Return group
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "ASync Validate"
    ''' <summary>
    ''' Runs on the UI thread once DoWork returns, whether it finished, stopped on a cancel or left
    ''' at once in mode 2.
    ''' </summary>
    Private Sub AnalysisWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles AnalysisWorker.RunWorkerCompleted
        Dim totalSize As Long
        Dim sizes As ArrayList = Nothing
        StatusItem.Caption = "Initializing packages to remove temp files"
        System.Windows.Forms.Application.DoEvents()
        ' AnalyzeAll runs here on the UI thread, pumping messages while each drive is analysed; an
        ' aborted scan is not analysed.
        If Not SkipDriveAnalysis AndAlso Not _AbortProgress Then
            ' The scan's timer and marquee are stopped before AnalyzeAll, so only the analysis
            ' moves ProgressBar.
            UpdateTimer.Enabled = False
            MarqueeBar.Visible = False
            ProgressBar.Visible = True
            AnalyzeAll()
        End If
        ' ResultsListView is cleared only after AnalyzeAll, which writes its per-path status into
        ' those rows.
        ResultsListView.Items.Clear()
        ImageTimer.Enabled = False
        AnimationBox.Visible = False

        ' A cancelled run discards all category lists and builds no summary; CancelButton has
        ' already moved back to the main page.
        If _AbortProgress Then
            ShellApi.ClearLists()
        Else
            MarqueeBar.Properties.Stopped = True
            StatusItem.Caption = "File scan done. Starting operation..."
            UpdateTimer.Enabled = False
            ' Moving MainPanel to Left 30000 puts it out of view and SummaryPanel at 0 shows the
            ' summary; this is how the whole form switches pages.
            MainPanel.Left = 30000
            SummaryPanel.Left = 0
            DeleteButton.Enabled = True
            ReturnButton.Enabled = True

            Dim item As LidorSystems.IntegralUI.Lists.ListViewItem
            Dim subItem As LidorSystems.IntegralUI.Lists.ListViewSubItem
            ' The number of files in the six categories. totalSize below sums the matching size
            ' lists, so three files of 1024, 2048 and 4096 bytes give 7168.
            Dim fileCount As Long = ShellApi.TempFileNames.Count + ShellApi.BackupFileNames.Count + ShellApi.LogFileNames.Count + ShellApi.LeftoverFileNames.Count + ShellApi.OldFileNames.Count + ShellApi.SystemTempFileNames.Count
            For category As Integer = 0 To 5
                Select Case category
                    Case 0
                        sizes = ShellApi.TempFileSizes
                    Case 1
                        sizes = ShellApi.BackupFileSizes
                    Case 2
                        sizes = ShellApi.LogFileSizes
                    Case 3
                        sizes = ShellApi.LeftoverFileSizes
                    Case 4
                        sizes = ShellApi.OldFileSizes
                    Case 5
                        sizes = ShellApi.SystemTempFileSizes
                End Select
                ' Each category's size list is aligned with its name list, so this loop covers the
                ' same files that fileCount counts.
                For i As Integer = 0 To sizes.Count - 1
                    totalSize = CLng(totalSize + sizes(i))
                Next
            Next
            SummaryListView.Items.Clear()

            ' Scan mode 2 gets no cleanup row, since DoWork scanned nothing in that mode; the
            ' drive rows can still follow.
            If ScanModeCombo.SelectedIndex <> 2 Then
                item = New LidorSystems.IntegralUI.Lists.ListViewItem
                item.SelectedImage = DDX.Common.GetFileImage(UiText.SummaryIcon1)
                item.Image = DDX.Common.GetFileImage(UiText.SummaryIcon2)
                item.Group = FindGroup(UiText.CleanupGroupName)
                item.Checked = True
                ' ShowDetails reads this Tag back as the file count.
                item.Tag = fileCount
                subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                subItem.Text = DDX.Common.CommaInteger(fileCount, 0) & UiText.FilesSuffix
                item.SubItems.Add(subItem)
                subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                subItem.Text = DDX.Common.ConvertBytes(totalSize, 2, True) & UiText.SizeSuffix
                item.SubItems.Add(subItem)
                SummaryListView.Items.Add(item)
            End If

            ' Adds one drive row per pathList entry, using the same index into displaySizes and
            ' analysisResults. Each row's Tag is its path, which DefragAll uses as the volume to
            ' defragment.
            If Not SkipDriveAnalysis Then
                UpdateTimer.Enabled = False
                System.Windows.Forms.Application.DoEvents()
                For i As Integer = 0 To pathList.Count - 1
                    item = New LidorSystems.IntegralUI.Lists.ListViewItem
                    item.Image = ShellApi.GetFileIcon(CStr(pathList(i)), DDX.Declares.PixelDimension.Pixels16)
                    item.SelectedImage = ShellApi.GetFileIcon(CStr(pathList(i)), DDX.Declares.PixelDimension.Pixels16)
                    item.Group = FindGroup(UiText.DriveGroupName)
                    item.Tag = pathList(i)
                    subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                    subItem.Text = CStr(displaySizes(i))
                    item.SubItems.Add(subItem)
                    subItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                    subItem.Text = CStr(analysisResults(i))
                    item.SubItems.Add(subItem)
                    item.Checked = True
                    SummaryListView.Items.Add(item)
                Next
            End If
        End If

        ' For an unattended run the remember-choice item is forced on and DeleteButton is clicked,
        ' so the cleanup and defrag start without user input.
        If startMinimized Then
            RememberChoiceItem.Checked = True
            DeleteButton.PerformClick()
        End If
    End Sub
#End Region

#Region "Form Load/Unload"
    ''' <summary>
    ''' Runs on every activation, so TopMost and skin values written to the registry while another
    ''' window had focus take effect when this form comes back to the front.
    ''' </summary>
    Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Me.TopMost = CBool(DDX.Registry.RegIntegerRead(UiText.TopMostKey1, "TopMost", 0))
        SkinLookAndFeel.LookAndFeel.SetSkinStyle(DDX.Registry.RegStringRead(UiText.ThemeKey2, UiText.ThemeValue2, UiText.DefaultSkin2))
    End Sub

    ''' <summary>
    ''' Writes the window state and bounds for the next start. A maximized close stores 2, and
    ''' minimized and normal closes store 0 (FormWindowState.Normal). A maximized or minimized form
    ''' is first restored, so the stored size and position are its normal bounds.
    ''' </summary>
    Private Sub MainForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim WindowsState As Integer
        Select Case Me.WindowState
            Case FormWindowState.Maximized
                WindowsState = Me.WindowState
                Me.WindowState = FormWindowState.Normal
            Case FormWindowState.Minimized
                Me.Visible = True 'this is so we can make the state change stick in the registry
                WindowsState = FormWindowState.Normal
                Me.WindowState = FormWindowState.Normal
            Case FormWindowState.Normal
                WindowsState = 0
        End Select
        ' DoEvents lets the restore take effect before Height, Width, Left and Top are read.
        System.Windows.Forms.Application.DoEvents()
        DDX.Registry.RegIntegerWrite(UiText.WindowKey1, "Last State", WindowsState)
        DDX.Registry.RegIntegerWrite(UiText.WindowKey2, "Last Height", Me.Height)
        DDX.Registry.RegIntegerWrite(UiText.WindowKey3, "Last Width", Me.Width)
        DDX.Registry.RegIntegerWrite(UiText.WindowKey4, "X", Me.Left)
        DDX.Registry.RegIntegerWrite(UiText.WindowKey5, "Y", Me.Top)
        ' Drops the scanned lists when the form closes.
        ShellApi.ClearLists()
    End Sub

    ''' <summary>
    ''' Sets the title from the elevation and support checks, restores saved options, skin and
    ''' position, lists the drives, and handles the minimized command-line argument.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If OsHelper.NeedsAdministrator() Then
            OptionsButton.Text = UiText.ScanAppsText
            OptionsButton.Text = UiText.PurifyText
            OptionsButton.Text = UiText.ScanText
            Me.Text = UiText.AdministratorTitle
        ElseIf OsHelper.IsSupported() Then
            Me.Text = UiText.ProgramTitle
            OptionsButton.Visible = False
            ResultsOptionsButton.Visible = False
            SummaryOptionsButton.Visible = False
        End If
        ' The remember-settings flag defaults to 1, and only when it is set are the scan mode and
        ' the remember-choice flag read back. Setting SelectedIndex here raises
        ' ScanModeCombo_SelectedIndexChanged when the index changes, which writes the index again.
        RememberSettingsCheck.Checked = CBool(DDX.Registry.RegIntegerRead(UiText.ScanSettingsKey, UiText.ScanSettingsValue, 1))
        If RememberSettingsCheck.Checked Then
            ScanModeCombo.SelectedIndex = CInt(DDX.Registry.RegIntegerRead(UiText.ComboKey1, UiText.ComboValue1, 0))
            RememberChoiceItem.Checked = CBool(DDX.Registry.RegIntegerRead(UiText.RememberChoiceKey1, "Timer", 0))
        End If
        SkinLookAndFeel.LookAndFeel.SetSkinStyle(DDX.Registry.RegStringRead(UiText.ThemeKey1, UiText.ThemeValue1, UiText.DefaultSkin1))
        RestorePosition()
        Me.Icon = DDX.Common.ReturnIcon(DDX.Common.GetFileImage(UiText.AppIcon))
        Dim lvw As LidorSystems.IntegralUI.Lists.ListViewItem
        Dim sub_lvw As LidorSystems.IntegralUI.Lists.ListViewSubItem

        ' Only fixed, removable and network drives are listed; every other drive type is skipped.
        For Each MyDrive As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
            ' Reading VolumeLabel or the sizes can throw for a drive that is not ready; the
            ' per-drive Catch drops that drive and the loop goes on with the next.
            Try
                If MyDrive.DriveType = System.IO.DriveType.Fixed _
                   Or MyDrive.DriveType = System.IO.DriveType.Removable _
                   Or MyDrive.DriveType = System.IO.DriveType.Network Then

                    lvw = New LidorSystems.IntegralUI.Lists.ListViewItem
                    sub_lvw = New LidorSystems.IntegralUI.Lists.ListViewSubItem

                    lvw.Image = ShellApi.GetFileIcon(MyDrive.Name, DDX.Declares.PixelDimension.Pixels16)
                    lvw.SelectedImage = ShellApi.GetFileIcon(MyDrive.Name, DDX.Declares.PixelDimension.Pixels16)
                    Dim objVolLabel As String = MyDrive.VolumeLabel
                    If objVolLabel = "" Then objVolLabel = UiText.LocalDiskText

                    ' The first sub-item's Tag marks the drive as network or local.
                    ' ScanButton_Click copies it into selectedTags, and DoWork compares it to
                    ' decide whether to query DiskApi.
                    If MyDrive.DriveType = System.IO.DriveType.Network Then
                        sub_lvw.Tag = UiText.NetworkDriveTag
                        sub_lvw.Text = ShellApi.GetVolumeLabel(MyDrive) & UiText.NetworkNameSeparator & MyDrive.Name & ")"
                    Else
                        sub_lvw.Tag = UiText.LocalDriveTag
                        sub_lvw.Text = objVolLabel & UiText.DriveNameSeparator & MyDrive.Name & ")"
                    End If
                    lvw.SubItems.Add(sub_lvw)

                    ' When the saved-selection flag is 1, each drive's checked state is read from
                    ' the registry, using its display text as the value name, the name that
                    ' ScanButton_Click writes under.
                    If DDX.Registry.RegIntegerRead(UiText.DriveCheckKey, UiText.DriveCheckMarkValue, 0) = 1 Then
                        ' A drive with no saved choice is checked, as on a first run.
                        lvw.Checked = DDX.Registry.RegIntegerRead(UiText.DriveCheckboxKey, sub_lvw.Text, 1) <> 0
                    Else
                        lvw.Checked = True
                    End If
                    ' Size columns are added for fixed and removable drives only, so a network row
                    ' has just its name sub-item.
                    If MyDrive.DriveType = System.IO.DriveType.Fixed _
                       Or MyDrive.DriveType = System.IO.DriveType.Removable Then

                        sub_lvw = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                        sub_lvw.Text = DDX.Common.ConvertBytes(MyDrive.TotalSize, 2, True)
                        lvw.SubItems.Add(sub_lvw)

                        sub_lvw = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                        sub_lvw.Text = DDX.Common.ConvertBytes(MyDrive.AvailableFreeSpace, 2, True)
                        lvw.SubItems.Add(sub_lvw)
                    End If
                    ' The drive root name, such as "C:\", becomes the scan path in
                    ' ScanButton_Click. A bare volume ("/", "C:\") is the folder UDEFRAG_ROOT names when
                    ' it is set, as for the udefrag engine, so a run can point the drive at its own folder.
                    lvw.Tag = If(MyDrive.Name.Length <= 3 AndAlso Environ("UDEFRAG_ROOT") <> "", Environ("UDEFRAG_ROOT"), MyDrive.Name)

                    FolderListView.Items.Add(lvw)
                End If
            Catch ex As Exception
            End Try
        Next

        Try
            ' With the minimized argument the scan starts from Load and the window is then
            ' minimized; startMinimized drives the rest of the run.
            For Each s As String In System.Environment.GetCommandLineArgs()
                Select Case s
                    Case UiText.MinimizedArgument
                        startMinimized = True
                        ScanButton.PerformClick()
                        Me.WindowState = FormWindowState.Minimized
                End Select
            Next
        Catch ex As Exception
        End Try
    End Sub
#End Region

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
    End Sub

#Region "Arrays"
    ''' <summary>
    ''' This must run before the lists are refilled. It clears the parallel lists and resets
    ''' CurrentPathIndex so row indexes start again at 0.
    ''' </summary>
    Private Sub ResetScan()
        ' Cleared first, so a cancel left from the last run does not stop the new scan at its
        ' first check.
        _AbortProgress = False
        SkipDriveAnalysis = False
        ShellApi.ClearLists()
        pathList.Clear()
        selectedTags.Clear()
        ' Restarts the marquee that the last completion handler stopped.
        MarqueeBar.Properties.Stopped = False
        ResultsListView.Items.Clear()
        analysisResults.Clear()
        displaySizes.Clear()
        ShellApi.CurrentPathIndex = 0
    End Sub
#End Region

#Region "Scan"
    ''' <summary>
    ''' Starts a scan. It needs at least one checked drive, resets state, moves to the progress
    ''' page, builds the path lists and result rows, then starts AnalysisWorker with UpdateTimer
    ''' reporting.
    ''' </summary>
    Private Sub ScanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanButton.Click
        If FolderListView.CheckedItems.Count < 1 Then
            ddxMsg.DisplayLocal(UiText.NoSelectionMessage, UiText.NoSelectionTitle, ddxMsg.DDXButtons.OK, DDX.Common.GetFileImage(UiText.NoSelectionIcon), MessageBoxDefaultButton.Button1, UiText.NoSelectionButton, UiText.NoSelectionNoButton, UiText.NoSelectionCancelButton)
            Exit Sub
        End If
        ResetScan()
        MainPanel.Left = 30000
        ProgressPanel.Left = 0
        ImageTimer.Enabled = True
        AnimationBox.Visible = True

        'populates array from listview selected items
        Dim lvw As LidorSystems.IntegralUI.Lists.ListViewItem
        Dim sub_lvw As LidorSystems.IntegralUI.Lists.ListViewSubItem
        ' Rows are taken in FolderListView order. Each checked row adds one entry to pathList,
        ' selectedTags and displaySizes and one ResultsListView row, so row i and pathList(i) are
        ' the same drive for UpdateTimer_Tick and AnalyzeAll.
        For i As Integer = 0 To FolderListView.Items.Count - 1
            If FolderListView.Items(i).Checked Then
                pathList.Add(FolderListView.Items(i).Tag)
                selectedTags.Add(FolderListView.Items(i).SubItems(0).Tag)
                displaySizes.Add(FolderListView.Items(i).SubItems(0).Text)
                lvw = New LidorSystems.IntegralUI.Lists.ListViewItem
                lvw.Image = ShellApi.GetFileIcon(CStr(FolderListView.Items(i).Tag), DDX.Declares.PixelDimension.Pixels16)
                lvw.SelectedImage = ShellApi.GetFileIcon(CStr(FolderListView.Items(i).Tag), DDX.Declares.PixelDimension.Pixels16)
                sub_lvw = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                sub_lvw.Text = FolderListView.Items(i).SubItems(0).Text
                ' The result row's Tag keeps the first two characters of the path, so "C:\"
                ' becomes "C:".
                lvw.Tag = Strings.Left(CStr(FolderListView.Items(i).Tag), 2)
                lvw.SubItems.Add(sub_lvw)
                sub_lvw = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                sub_lvw.Text = ""
                lvw.SubItems.Add(sub_lvw)
                ResultsListView.Items.Add(lvw)
                ' Each drive's checked state is saved as a DWORD, 1 or 0, named by its display
                ' text, for MainForm_Load to restore.
                My.Computer.Registry.SetValue(DDX.Common.SevenFixRegistry(True) & UiText.DriveSelectionKey1, FolderListView.Items(i).SubItems(0).Text, 1, Microsoft.Win32.RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(DDX.Common.SevenFixRegistry(True) & UiText.DriveSelectionKey2, FolderListView.Items(i).SubItems(0).Text, 0, Microsoft.Win32.RegistryValueKind.DWord)
            End If
        Next

        ' Modes 0 and 1 show the marquee; mode 2 shows the determinate bar, and DoWork returns at
        ' once in that mode.
        Select Case ScanModeCombo.SelectedIndex
            Case 0
                MarqueeBar.Visible = True
                ShowScanProgress = True
            Case 1
                MarqueeBar.Visible = True
                ShowScanProgress = True
            Case 2
                ProgressBar.Visible = True
                ShowScanProgress = False
        End Select
        UpdateTimer.Enabled = True
        ' RunWorkerAsync returns immediately; the completion handler takes over on the UI thread
        ' when DoWork ends.
        AnalysisWorker.RunWorkerAsync()
    End Sub
#End Region

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub HelpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        DDX.Common.LaunchHelpfile()
    End Sub

#Region "ListView"
    ''' <summary>
    ''' Any change of this box checks every drive and forces the box back to checked. Unchecking it
    ''' checks all rows and sets it True, which raises the event once more; that second pass changes
    ''' nothing and raises no further event. Focus moves to the list and back to the box.
    ''' </summary>
    Private Sub SelectAllCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllCheck.CheckedChanged
        For i As Integer = 0 To FolderListView.Items.Count - 1
            FolderListView.Items(i).Checked = True
        Next
        SelectAllCheck.Checked = True
        FolderListView.Focus()
        SelectAllCheck.Focus()
    End Sub

    ''' <summary>
    ''' The mirror of SelectAllCheck_CheckedChanged: any change clears every drive's check and
    ''' forces this box back to unchecked, so it acts as a one-shot button.
    ''' </summary>
    Private Sub SelectNoneCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectNoneCheck.CheckedChanged
        For i As Integer = 0 To FolderListView.Items.Count - 1
            FolderListView.Items(i).Checked = False
        Next
        SelectNoneCheck.Checked = False
        FolderListView.Focus()
        SelectNoneCheck.Focus()
    End Sub
#End Region

    ''' <summary>
    ''' The worker polls the flag, so the scan stops at its next file or folder check while the main
    ''' page is shown at once; RunWorkerCompleted then sees the flag and clears the lists.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        _AbortProgress = True
        MainPanel.Left = 0
        ProgressPanel.Left = 30000
    End Sub

    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        MainPanel.Left = 30000
        SummaryPanel.Left = 0
    End Sub

    ''' <summary>
    ''' Asks only when no abort is pending. Yes sets the flag, so the scan or a running udefrag call
    ''' stops, and closes the form, whose FormClosed handler saves the window state and clears the
    ''' lists.
    ''' </summary>
    Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
        If Not _AbortProgress Then
            Dim result As DialogResult = ddxMsg.DisplayLocal(UiText.StopMessage, UiText.StopTitle, ddxMsg.DDXButtons.YesNo, DDX.Common.GetFileImage(UiText.StopIcon), MessageBoxDefaultButton.Button2, UiText.StopButtonText, UiText.StopNoButton, UiText.StopCancelButton)
            If result = DialogResult.Yes Then
                _AbortProgress = True
                Me.Close()
            End If
        End If
    End Sub

    Private Sub ResultsHelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultsHelpButton.Click
        DDX.Common.LaunchHelpfile()
    End Sub

    ''' <summary>
    ''' After confirmation the scan results are dropped and the main page is shown for a new
    ''' selection.
    ''' </summary>
    Private Sub CleanupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanupButton.Click
        Dim result As DialogResult = ddxMsg.DisplayLocal(UiText.CleanupMessage, UiText.CleanupTitle, ddxMsg.DDXButtons.YesNo, DDX.Common.GetFileImage(UiText.CleanupIcon), MessageBoxDefaultButton.Button2, UiText.CleanupButtonText, UiText.CleanupNoButton, UiText.CleanupCancelButton)
        If result = DialogResult.Yes Then
            ShellApi.ClearLists()
            SummaryPanel.Left = 30000
            ProgressPanel.Left = 30000
            MainPanel.Left = 0
        End If
    End Sub

    Private Sub SummaryCloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryCloseButton.Click
        Me.Close()
    End Sub

    Private Sub SummaryHelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryHelpButton.Click
        DDX.Common.LaunchHelpfile()
    End Sub

    Private Sub NavBarLink_Clicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
    End Sub

    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub HelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        DDX.Common.LaunchHelpfile()
    End Sub

    ''' <summary>
    ''' Does what a confirmed CleanupButton_Click does, without asking.
    ''' </summary>
    Private Sub MainPageButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ShellApi.ClearLists()
        SummaryPanel.Left = 30000
        ProgressPanel.Left = 30000
        MainPanel.Left = 0
    End Sub

    Private Sub EmptyButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

#Region "Column Resize"
    ''' <summary>
    ''' Stretches the last column to fill the client width. Visible columns of 100 and 150 with
    ''' spacing 2 sum to 254, so in a 500-wide area the last column becomes 500 − 254 − 1 = 245.
    ''' Nothing changes when the other columns already fill the width.
    ''' </summary>
    Private Sub FolderListView_ColumnResized(ByVal sender As Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles FolderListView.ColumnResized
        Dim totalFixedWidth As Integer = 0

        '' Loop through all columns except the last one
        For i As Integer = 0 To FolderListView.Columns.Count - 2
            '' Run if & only if current column is visible
            If (FolderListView.Columns(i).Visible = True) Then
                totalFixedWidth += (FolderListView.Columns(i).Width + FolderListView.ColumnSpacing)
            End If
        Next

        '' Get area for listview and adjust based on the last col
        Dim ClientRect As Rectangle = FolderListView.GetClientRect

        '' Fit last column in client area with no horizontal scroll bar
        If ClientRect.Width > totalFixedWidth Then
            FolderListView.Columns(FolderListView.Columns.Count - 1).Width = ClientRect.Width - totalFixedWidth - 1
        End If
    End Sub

    ''' <summary>
    ''' The same fit as FolderListView_ColumnResized, run when the list itself is resized.
    ''' </summary>
    Private Sub FolderListView_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles FolderListView.Resize
        Dim totalFixedWidth As Integer = 0

        '' Loop through all columns except the last one
        For i As Integer = 0 To FolderListView.Columns.Count - 2
            '' Run if & only if current column is visible
            If (FolderListView.Columns(i).Visible = True) Then
                totalFixedWidth += (FolderListView.Columns(i).Width + FolderListView.ColumnSpacing)
            End If
        Next

        '' Get area for listview and adjust based on the last col
        Dim ClientRect As Rectangle = FolderListView.GetClientRect

        '' Fit last column in client area with no horizontal scroll bar
        If ClientRect.Width > totalFixedWidth Then
            FolderListView.Columns(FolderListView.Columns.Count - 1).Width = ClientRect.Width - totalFixedWidth - 1
        End If
    End Sub

    ''' <summary>
    ''' The same last-column fit for ResultsListView after a column is resized.
    ''' </summary>
    Private Sub ResultsListView_ColumnResized(ByVal sender As Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles ResultsListView.ColumnResized
        Dim totalFixedWidth As Integer = 0

        '' Loop through all columns except the last one
        For i As Integer = 0 To ResultsListView.Columns.Count - 2
            '' Run if & only if current column is visible
            If (ResultsListView.Columns(i).Visible = True) Then
                totalFixedWidth += (ResultsListView.Columns(i).Width + ResultsListView.ColumnSpacing)
            End If
        Next

        '' Get area for listview and adjust based on the last col
        Dim ClientRect As Rectangle = ResultsListView.GetClientRect

        '' Fit last column in client area with no horizontal scroll bar
        If ClientRect.Width > totalFixedWidth Then
            ResultsListView.Columns(ResultsListView.Columns.Count - 1).Width = ClientRect.Width - totalFixedWidth - 1
        End If
    End Sub

    ''' <summary>
    ''' The same last-column fit for ResultsListView when the list is resized.
    ''' </summary>
    Private Sub ResultsListView_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles ResultsListView.Resize
        Dim totalFixedWidth As Integer = 0

        '' Loop through all columns except the last one
        For i As Integer = 0 To ResultsListView.Columns.Count - 2
            '' Run if & only if current column is visible
            If (ResultsListView.Columns(i).Visible = True) Then
                totalFixedWidth += (ResultsListView.Columns(i).Width + ResultsListView.ColumnSpacing)
            End If
        Next

        '' Get area for listview and adjust based on the last col
        Dim ClientRect As Rectangle = ResultsListView.GetClientRect

        '' Fit last column in client area with no horizontal scroll bar
        If ClientRect.Width > totalFixedWidth Then
            ResultsListView.Columns(ResultsListView.Columns.Count - 1).Width = ClientRect.Width - totalFixedWidth - 1
        End If
    End Sub

    ''' <summary>
    ''' The same last-column fit for SummaryListView after a column is resized.
    ''' </summary>
    Private Sub SummaryListView_ColumnResized(ByVal sender As Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles SummaryListView.ColumnResized
        Dim totalFixedWidth As Integer = 0

        '' Loop through all columns except the last one
        For i As Integer = 0 To SummaryListView.Columns.Count - 2
            '' Run if & only if current column is visible
            If (SummaryListView.Columns(i).Visible = True) Then
                totalFixedWidth += (SummaryListView.Columns(i).Width + SummaryListView.ColumnSpacing)
            End If
        Next

        '' Get area for listview and adjust based on the last col
        Dim ClientRect As Rectangle = SummaryListView.GetClientRect

        '' Fit last column in client area with no horizontal scroll bar
        If ClientRect.Width > totalFixedWidth Then
            SummaryListView.Columns(SummaryListView.Columns.Count - 1).Width = ClientRect.Width - totalFixedWidth - 1
        End If
    End Sub

    ''' <summary>
    ''' The same last-column fit for SummaryListView when the list is resized.
    ''' </summary>
    Private Sub SummaryListView_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles SummaryListView.Resize
        Dim totalFixedWidth As Integer = 0

        '' Loop through all columns except the last one
        For i As Integer = 0 To SummaryListView.Columns.Count - 2
            '' Run if & only if current column is visible
            If (SummaryListView.Columns(i).Visible = True) Then
                totalFixedWidth += (SummaryListView.Columns(i).Width + SummaryListView.ColumnSpacing)
            End If
        Next

        '' Get area for listview and adjust based on the last col
        Dim ClientRect As Rectangle = SummaryListView.GetClientRect

        '' Fit last column in client area with no horizontal scroll bar
        If ClientRect.Width > totalFixedWidth Then
            SummaryListView.Columns(SummaryListView.Columns.Count - 1).Width = ClientRect.Width - totalFixedWidth - 1
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Stored as the CheckState number, 1 for checked and 0 for unchecked.
    ''' </summary>
    Private Sub RememberSettingsCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RememberSettingsCheck.CheckedChanged
        DDX.Registry.RegIntegerWrite(UiText.RememberSettingsKey, "Enable Wipe", RememberSettingsCheck.CheckState)
    End Sub

    Private Sub ScanModeCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanModeCombo.SelectedIndexChanged
        ' Saves the selected mode index on every change, including the one MainForm_Load triggers
        ' when it restores a saved index.
        DDX.Registry.RegIntegerWrite(UiText.ComboKey2, UiText.ComboValue2, ScanModeCombo.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Row 0 opens the file details through ShowDetails, and any other selected row shows its first
    ''' two sub-item texts in a message box. With no selection, SelectedItems(0) throws and the
    ''' Catch shows the error box instead.
    ''' </summary>
    Private Sub DetailsLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DetailsLink.LinkClicked
        Dim FilePath As String
        Dim TempName As String
        Try
            Dim get_select As Integer = SummaryListView.SelectedItems(0).Index

            If get_select = 0 Then
                ShowDetails()
            Else
                TempName = SummaryListView.SelectedItem.SubItems(0).Text
                FilePath = SummaryListView.SelectedItem.SubItems(1).Text
                ddxMsg.DisplayLocal(UiText.DetailsPrefix & TempName & " located at [" & FilePath, "Disk Cleanup Removal Result", ddxMsg.DDXButtons.OK, DDX.Common.GetFileImage(UiText.DetailsIcon), MessageBoxDefaultButton.Button1, "Close", UiText.DetailsNoButton, UiText.DetailsCancelButton)
            End If
        Catch ex As Exception
            MsgBox(UiText.DetailsErrorMessage, MsgBoxStyle.Information, UiText.DetailsErrorTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the cleanup and defrag only when OsHelper.IsSupported is True; otherwise it offers to
    ''' open the purchase page.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If OsHelper.IsSupported() Then
            CleanAndDefrag()
        Else
            Dim result As MsgBoxResult = MsgBox(UiText.UnsupportedMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, UiText.UnsupportedTitle)
            If result = MsgBoxResult.Yes Then
                DDX.Common.BrowseTo(DDX.Common.Domain(UiText.PurchasePage), "", True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' What DeleteButton does behind the licence check: the clean of the checked cleanup row and
    ''' the defrag of the checked drive rows.
    ''' </summary>
    Public Sub CleanAndDefrag()
            ' Disabled for the rest of the run, so a click handled by one of the DoEvents calls
            ' below can't start a second pass; the next scan's completion handler enables it
            ' again.
            DeleteButton.Enabled = False
            Dim scan_Names As ArrayList = Nothing
            Dim scan_Flags As ArrayList = Nothing
            Dim scan_Location As ArrayList = Nothing
            Dim scan_LocationSize As ArrayList = Nothing
            Dim scan_FileType As ArrayList = Nothing
            ' Walks the checked summary rows in order. The cleanup row deletes the listed files,
            ' and the first checked row of any other group hands over to DefragAll.
            For get_selected As Integer = 0 To SummaryListView.CheckedItems.Count - 1
                Dim get_group As String = SummaryListView.CheckedItems(get_selected).Group.HeaderText
                If get_group = UiText.CleanupGroupHeader Then
                    ' The Pending totals restart for this pass, while the Removed totals are only
                    ' added to here.
                    ShellApi.PendingFileCount = 0
                    ShellApi.PendingByteCount = 0
                    ' The six passes take the categories in the same order the completion handler
                    ' summed them, and each case points the scan_ variables at one category's
                    ' parallel lists.
                    For getCheckedOne As Integer = 0 To 5
                        Select Case getCheckedOne
                            Case 0
                                scan_Names = ShellApi.TempFileNames
                                scan_Location = ShellApi.TempFileFolders
                                scan_LocationSize = ShellApi.TempFileSizes
                                scan_FileType = ShellApi.TempFileTypes
                                scan_Flags = ShellApi.TempFileFlags
                            Case 1
                                scan_Names = ShellApi.BackupFileNames
                                scan_Location = ShellApi.BackupFileFolders
                                scan_LocationSize = ShellApi.BackupFileSizes
                                scan_FileType = ShellApi.BackupFileTypes
                                scan_Flags = ShellApi.BackupFileFlags
                            Case 2
                                scan_Names = ShellApi.LogFileNames
                                scan_Location = ShellApi.LogFileFolders
                                scan_LocationSize = ShellApi.LogFileSizes
                                scan_FileType = ShellApi.LogFileTypes
                                scan_Flags = ShellApi.LogFileFlags
                            Case 3
                                scan_Names = ShellApi.LeftoverFileNames
                                scan_Location = ShellApi.LeftoverFileFolders
                                scan_LocationSize = ShellApi.LeftoverFileSizes
                                scan_FileType = ShellApi.LeftoverFileTypes
                                scan_Flags = ShellApi.LeftoverFileFlags
                            Case 4
                                scan_Names = ShellApi.OldFileNames
                                scan_Location = ShellApi.OldFileFolders
                                scan_LocationSize = ShellApi.OldFileSizes
                                scan_FileType = ShellApi.OldFileTypes
                                scan_Flags = ShellApi.OldFileFlags
                            ' Case 5 empties the recycle bin and deletes the Windows temp files.
                            Case 5
                                ShellApi.EmptyRecycleBin()
                                scan_Names = ShellApi.SystemTempFileNames
                                scan_Location = ShellApi.SystemTempFileFolders
                                scan_LocationSize = ShellApi.SystemTempFileSizes
                                scan_FileType = ShellApi.SystemTempFileTypes
                                scan_Flags = ShellApi.SystemTempFileFlags
                        End Select
                        ' Each path is the stored folder, a backslash and the name, so "C:\Temp"
                        ' and "a.tmp" give "C:\Temp\a.tmp".
                        For getCheckedOnes As Integer = 0 To scan_Names.Count - 1
                            Try
                                ' Kill failures are absorbed. The existence check in Finally
                                ' decides the outcome: files still present are counted in
                                ' PendingFileCount and PendingByteCount and listed, while removed files add to
                                ' RemovedFileCount and RemovedByteCount.
                                Kill(CStr(scan_Location(getCheckedOnes) & "\" & scan_Names(getCheckedOnes)))
                            Catch ex As Exception
                            Finally
                                System.Windows.Forms.Application.DoEvents()
                                System.Windows.Forms.Application.DoEvents()
                                If DDX.Common.FileExists(CStr(scan_Location(getCheckedOnes) & "\" & scan_Names(getCheckedOnes))) Then
                                    ShellApi.PendingFileCount += 1
                                    ShellApi.PendingByteCount = CLng(ShellApi.PendingByteCount + scan_LocationSize(getCheckedOnes))
                                    ShellApi.PendingFileNames.Add(scan_Names(getCheckedOnes))
                                    ShellApi.PendingFileFolders.Add(scan_Location(getCheckedOnes))
                                    ShellApi.PendingFileSizes.Add(scan_LocationSize(getCheckedOnes))
                                    ShellApi.PendingFileTypes.Add(scan_FileType(getCheckedOnes))
                                Else
                                    ShellApi.RemovedFileCount += 1
                                    ShellApi.RemovedByteCount = CLng(ShellApi.RemovedByteCount + scan_LocationSize(getCheckedOnes))
                                End If
                            End Try
                        Next getCheckedOnes
                    Next getCheckedOne
                Else
                    ' DefragAll handles every checked drive row itself, so the loop stops here
                    ' rather than calling it once for each checked drive.
                    DefragAll()
                    Exit For
                End If
            Next

            ' An unattended run ends the process with End as soon as the work is done. Otherwise,
            ' with remember-choice unchecked, the done message is shown and the summary stays up;
            ' with it checked, the process also ends.
            If startMinimized Then
                End
            Else
                If Not RememberChoiceItem.Checked Then
                    MsgBox(UiText.DoneMessage, MsgBoxStyle.Information, UiText.DoneTitle)
                    Exit Sub
                End If
                End
            End If
            SummaryPanel.Left = 30000
            MainPanel.Left = 0
    End Sub

    ''' <summary>
    ''' This handler and WarningLink_LinkClicked both handle WarningLink.LinkClicked, so one click
    ''' opens the web page and shows the warning box.
    ''' </summary>
    Private Sub WebsiteLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WarningLink.LinkClicked
        DDX.Common.BrowseTo(DDX.Common.Domain(UiText.WebsitePage), "", True)
    End Sub

    Private Sub WarningLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WarningLink.LinkClicked
        MsgBox(UiText.WarningMessage, MsgBoxStyle.Exclamation, UiText.WarningTitle)
    End Sub

#Region "Progress Animation"
    ''' <summary>
    ''' Shows one of twelve loading images per tick: frames 0 to 10 show LoadingFrame1 to
    ''' LoadingFrame11, and frame 11 shows LoadingFrame0, after which the counter wraps to 0.
    ''' </summary>
    Private Sub ImageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageTimer.Tick
        Select Case animationFrame
            Case 0
                AnimationBox.Image = AppResources.LoadingFrame1
            Case 1
                AnimationBox.Image = AppResources.LoadingFrame2
            Case 2
                AnimationBox.Image = AppResources.LoadingFrame3
            Case 3
                AnimationBox.Image = AppResources.LoadingFrame4
            Case 4
                AnimationBox.Image = AppResources.LoadingFrame5
            Case 5
                AnimationBox.Image = AppResources.LoadingFrame6
            Case 6
                AnimationBox.Image = AppResources.LoadingFrame7
            Case 7
                AnimationBox.Image = AppResources.LoadingFrame8
            Case 8
                AnimationBox.Image = AppResources.LoadingFrame9
            Case 9
                AnimationBox.Image = AppResources.LoadingFrame10
            Case 10
                AnimationBox.Image = AppResources.LoadingFrame11
            Case 11
                AnimationBox.Image = AppResources.LoadingFrame0
        End Select
        If animationFrame = 11 Then
            animationFrame = 0
        Else
            animationFrame += 1
        End If
    End Sub
#End Region

#Region "Information Bar"
    Private Sub RememberChoiceItem_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RememberChoiceItem.CheckedChanged
    End Sub

    Private Sub RememberChoiceItem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RememberChoiceItem.ItemClick
        DDX.Registry.RegIntegerWrite(UiText.RememberChoiceKey2, UiText.RememberChoiceValue, RememberChoiceItem.Checked)
    End Sub
#End Region

#Region "Options"
    Private Sub OptionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsButton.Click
        ' Each of the three options buttons opens a new about form through frm_about.DisplayAbout.
        frm_about.DisplayAbout(New frm_about)
    End Sub

    Private Sub ResultsOptionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultsOptionsButton.Click
        frm_about.DisplayAbout(New frm_about)
    End Sub

    Private Sub SummaryOptionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryOptionsButton.Click
        frm_about.DisplayAbout(New frm_about)
    End Sub
#End Region

End Class
