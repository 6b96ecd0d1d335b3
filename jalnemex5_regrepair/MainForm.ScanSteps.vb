' Runs a ten-step scan as a chain of BackgroundWorker runs. StartScanStep either starts the worker
' for a category or, when that step's box is unchecked, calls AdvanceScanStep at once. Each
' worker's completed handler also calls AdvanceScanStep, which paints the step's progress bar and
' label, increments ScanHelpers.PendingCount and starts the next category; after slot 9 it calls
' ShowScanResult. The worker bodies reset their slot's counts, walk registry keys or shortcut
' files, and add each broken entry to the slot's count, to the running total in Categories(0) and
' to all eight ItemLists. PendingCount picks both the controls and the Categories slot, so it must
' stay fixed while a worker runs.
Imports Microsoft.Win32

Imports BradeLor

Partial Public Class MainForm
	Inherits DevExpress.XtraEditors.XtraForm

	Public ItemIndex As Integer
	''' <summary>
	''' Index of the key ScanClassesRoot is examining, written from the worker thread on each pass
	''' of its loop.
	''' </summary>
	Public CurrentScanIndex As Integer

#Region "  SCAN MODE  "

	''' <summary>
	''' Called after the last step. It resets PendingCount so the next scan starts at slot 0, then
	''' uses the total in Categories(0) to choose between running the repair with no report,
	''' auto-repairing after a balloon, showing a warning balloon, or showing an info balloon when
	''' nothing was found.
	''' </summary>
	Private Sub ShowScanResult()

		ScanHelpers.PendingCount = 0

		' The total is formatted and then converted back to Double, and only whether it is above
		' zero matters here.
		If CDbl(DDX.Common.CommaInteger(ScanHelpers.Categories(0).ErrorCount, 0)) > 0 Then

			' This exits before the stop button and action bar are hidden at the end of the
			' method.
			If SkipReport = True Then
				DoRepairProcedure()
				Exit Sub
			End If

			lblScanResult.Text = CipherStrings.ScanCompleteResults
			lblScanProgress.Text = CipherStrings.ScanCompleteProgress

			If My.Settings.check_autorepair = True Then

				rbg_ScanType.Caption = CipherStrings.AutoRepairCaptionPrefix & DDX.Common.CommaInteger(ScanHelpers.Categories(0).ErrorCount, 0) & CipherStrings.AutoRepairCaptionSuffix

				NotifyIcon1.Visible = True
				' The balloon timeout is 5000 ms, and the repair starts right after the balloon is
				' shown.
				NotifyIcon1.ShowBalloonTip(5000, DDX.Common.CommaInteger(ScanHelpers.Categories(0).ErrorCount, 0) & CipherStrings.AutoRepairBalloonText, CipherStrings.AutoRepairBalloonTitle, ToolTipIcon.Warning)
				DoRepairProcedure()

			Else

				rbg_ScanType.Caption = CipherStrings.ProblemsCaptionPrefix & DDX.Common.CommaInteger(ScanHelpers.Categories(0).ErrorCount, 0) & CipherStrings.ProblemsCaptionSuffix
				NotifyIcon1.Visible = True
				NotifyIcon1.ShowBalloonTip(5000, DDX.Common.CommaInteger(ScanHelpers.Categories(0).ErrorCount, 0) & CipherStrings.ProblemsBalloonText, CipherStrings.ProblemsBalloonTitle, ToolTipIcon.Warning)

			End If

		Else
			lblScanProgress.Text = CipherStrings.NoProblemsProgress
			lblScanResult.Text = CipherStrings.NoProblemsResult
			rbg_ScanType.Caption = CipherStrings.NoProblemsCaption
			NotifyIcon1.Visible = True
			NotifyIcon1.ShowBalloonTip(5000, CipherStrings.NoProblemsBalloonText, CipherStrings.NoProblemsBalloonTitle, ToolTipIcon.Info)

		End If

		' Runs for every outcome except SkipReport: it disables stop, hides the step progress
		' label and hides the actions group.
		annStopProcess_bar.Enabled = False
		lblProc_SelectedScanActionProgress.Visible = False
		r_actions.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

	End Sub

	''' <summary>
	''' Closes the step at PendingCount and starts the next one. The Select maps each slot to a
	''' checkbox, progress bar and label, and the order is not numeric (slot 0 uses StepCheck8 and
	''' ProgressBar1). Each slot's checkbox must be the same one StartScanStep tests for that
	''' category. The controls are reached by late binding through CallByName, with member names
	''' taken from CipherStrings.
	''' </summary>
	Private Sub AdvanceScanStep()

		Dim oButton, lblScan, oProgressBar As Object

		' Checked before any control is touched; StopScanProcedure replaces the advance, so no
		' further step starts.
		If CancelRequested = True Then
			StopScanProcedure()
			Exit Sub
		End If

		Select Case ScanHelpers.PendingCount
			Case 0 : oButton = StepCheck8 : oProgressBar = ProgressBar1 : lblScan = StepLabel1
			Case 1 : oButton = StepCheck4 : oProgressBar = ProgressBar10 : lblScan = StepLabel2
			Case 2 : oButton = StepCheck3 : oProgressBar = ProgressBar9 : lblScan = StepLabel3
			Case 3 : oButton = StepCheck5 : oProgressBar = ProgressBar8 : lblScan = StepLabel4
			Case 4 : oButton = StepCheck2 : oProgressBar = ProgressBar7 : lblScan = StepLabel5
			Case 5 : oButton = StepCheck6 : oProgressBar = ProgressBar6 : lblScan = StepLabel6
			Case 6 : oButton = StepCheck1 : oProgressBar = ProgressBar5 : lblScan = StepLabel7
			Case 7 : oButton = StepCheck7 : oProgressBar = ProgressBar4 : lblScan = StepLabel8
			Case 8 : oButton = StepCheck9 : oProgressBar = ProgressBar3 : lblScan = StepLabel9
			Case 9 : oButton = StepCheck10 : oProgressBar = ProgressBar2 : lblScan = StepLabel10
			' Only a PendingCount outside 0 to 9 reaches this case, and no controls are mapped for
			' it.
			Case Else : MsgBox(CipherStrings.UnknownScanType)
		End Select

		' On a checked step, a value is copied from a source member of the progress bar to its
		' target member, and the label shows the error count in chocolate. On an unchecked step,
		' it gets the same kind of copy and shows NoErrorsText in black.
		If CallByName(oButton, CipherStrings.StepStateMember, CallType.Get) = True Then

			CallByName(oProgressBar, CipherStrings.ProgressTargetMember, CallType.Let, CallByName(CallByName(oProgressBar, CipherStrings.ProgressSourceMember, CallType.Get), CipherStrings.ProgressSourceValueMember, CallType.Get))
			CallByName(oProgressBar, CipherStrings.ProgressFlagMember, CallType.Let, False)
			CallByName(lblScan, CipherStrings.LabelFlagMember, CallType.Let, True)
			CallByName(lblScan, CipherStrings.LabelColorMember, CallType.Let, System.Drawing.Color.Chocolate)
			CallByName(lblScan, CipherStrings.LabelSecondFlagMember, CallType.Let, True)
			' With ErrorCount 3, for example, the label reads "3" followed by ErrorCountSuffix.
			CallByName(lblScan, CipherStrings.LabelTextMember, CallType.Let, ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount & CipherStrings.ErrorCountSuffix)

		Else

			CallByName(oProgressBar, CipherStrings.ProgressTargetMember2, CallType.Let, CallByName(CallByName(oProgressBar, CipherStrings.ProgressSourceMember2, CallType.Get), CipherStrings.ProgressSourceValueMember2, CallType.Get))
			CallByName(oProgressBar, CipherStrings.ProgressFlagMember2, CallType.Let, False)
			CallByName(lblScan, CipherStrings.LabelFlagMember2, CallType.Let, True)
			CallByName(lblScan, CipherStrings.LabelSecondFlagMember2, CallType.Let, False)
			CallByName(lblScan, CipherStrings.LabelColorMember2, CallType.Let, System.Drawing.Color.Black)
			CallByName(lblScan, CipherStrings.LabelTextMember2, CallType.Let, CipherStrings.NoErrorsText)

		End If

		' Slot 9 is the tenth and last. Otherwise the next slot is cast to ErrorCategory, which
		' relies on the enum's numeric values following the order of the Select above.
		If ScanHelpers.PendingCount = 9 Then

			ShowScanResult()

		Else

			ScanHelpers.PendingCount = ScanHelpers.PendingCount + 1
			' An unchecked step advances synchronously through StartScanStep, so several skipped
			' steps in a row nest calls on the current thread.
			StartScanStep(CType(ScanHelpers.PendingCount, ScanHelpers.ErrorCategory))

		End If

	End Sub

	''' <summary>
	''' Each case tests the checkbox AdvanceScanStep uses for that slot. If it is checked, the
	''' category's worker starts and its completed handler advances later; otherwise the chain
	''' advances right away. RunWorkerAsync throws if that worker is already busy, and the Catch
	''' then asks all ten workers to cancel.
	''' </summary>
	Private Sub StartScanStep(ByVal scanCategory As ScanHelpers.ErrorCategory)

		Try

			Select Case scanCategory
				Case ScanHelpers.ErrorCategory.ActiveXDLLCOM
					If StepCheck8.Checked Then
						backgroundWorker1.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.AddRemoveProgramEntries
					If StepCheck4.Checked Then
						bgADDREMOVE.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.SharedFilesAssemblies
					If StepCheck3.Checked Then
						bgSharedFiles.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.FileTypesReferences
					If StepCheck5.Checked Then
						bgFileTypesReferences.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.RecentlyUsedShortcuts
					If StepCheck2.Checked Then
						bgRUKeys.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.SystemExtensions
					If StepCheck6.Checked Then
						bgSystemExtensions.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.ApplicationPaths
					If StepCheck1.Checked Then
						bgAPP.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.FontFiles
					If StepCheck7.Checked Then
						bgFONTS.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.HelpFiles
					If StepCheck9.Checked Then
						bgHelp1.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
				Case ScanHelpers.ErrorCategory.DeepAnalysis
					If StepCheck10.Checked Then
						bgDeep.RunWorkerAsync()
					Else
						AdvanceScanStep()
					End If
			End Select

		Catch ex As Exception

			' Cancellation is requested on every worker, because the handler cannot tell which one
			' was running.
			backgroundWorker1.CancelAsync()
			bgADDREMOVE.CancelAsync()
			bgAPP.CancelAsync()
			bgDeep.CancelAsync()
			bgFileTypesReferences.CancelAsync()
			bgFONTS.CancelAsync()
			bgHelp1.CancelAsync()
			bgRUKeys.CancelAsync()
			bgSharedFiles.CancelAsync()
			bgSystemExtensions.CancelAsync()

		End Try

	End Sub

	''' <summary>
	''' Worker body for the file-type check. It lists the subkeys of the root held in HKLM (here
	''' Registry.ClassesRoot). For each one it reads the default value at ClassesTypeKeyPrefix plus
	''' the subkey name, and flags the subkey when its name starts with "." and that value names no
	''' key under the root.
	''' </summary>
	Private Sub ScanClassesRoot(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

		Dim sActiveXFilePath As String
		Dim HKLM As RegistryKey = Registry.ClassesRoot

		' This slot's counts are cleared so a rerun does not add to them; the total in
		' Categories(0) is not cleared here.
		ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
		ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0

		Dim sFullRegKey As String
		Dim sArr_iC_Results() As String = DDX.Registry.GetAllKeys(HKLM, "")
		' When the root has no subkeys, the method returns before adding anything to the total or
		' calling the final CancelAsync.
		If sArr_iC_Results.Length = 0 Then : Exit Sub : End If

		ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = sArr_iC_Results.Length
		ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = sArr_iC_Results.Length

		' Categories(0) keeps the node total across all steps of the scan.
		ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount

		If sArr_iC_Results.Length > 0 Then

			Dim sFileName As String

			For iC_Results As Integer = 0 To sArr_iC_Results.GetUpperBound(0)

				CurrentScanIndex = iC_Results

				If CancelRequested = True Then Exit For

				Try

					sFullRegKey = CipherStrings.ClassesTypeKeyPrefix + sArr_iC_Results(iC_Results)
					sActiveXFilePath = CStr(My.Computer.Registry.GetValue(sFullRegKey, "", ""))

					sFileName = CStr(My.Computer.Registry.GetValue(CipherStrings.ClassesRootKeyPrefix + sArr_iC_Results(iC_Results), "", ""))

					' Values that are Nothing or empty are skipped.
					If sActiveXFilePath <> Nothing And sActiveXFilePath <> "" Then

						' Plain And evaluates both the IsKey test and the leading-"." test; only
						' VerifyInBrokenreg is short-circuited, so it runs just when both hold.
						' For example, ".abc" whose value names a key that does not exist is
						' counted unless VerifyInBrokenreg returns True.
						If Not DDX.Registry.IsKey(HKLM, sActiveXFilePath) And Strings.Left(sArr_iC_Results(iC_Results), 1) = "." AndAlso Not VerifyInBrokenreg(CType(ScanHelpers.PendingCount, ScanHelpers.ErrorCategory), sArr_iC_Results(iC_Results), ScanHelpers.RegistryExportText, HKLM.ToString) Then

							' Each finding adds one to this slot and one to the total, then
							' appends exactly one entry to each of the eight lists, so a single
							' index refers to the same finding in every list.
							ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
							ScanHelpers.Categories(0).ErrorCount += 1

							ItemLists.ThirdList.Add(sArr_iC_Results(iC_Results))
							ItemLists.SecondList.Add(HKLM.ToString + CipherStrings.KeySeparator + sArr_iC_Results(iC_Results))
							ItemLists.FirstList.Add(sActiveXFilePath)
							ItemLists.FourthList.Add(CipherStrings.FileTypeDisplayPrefix + sArr_iC_Results(iC_Results) + CipherStrings.FileTypeDisplayOpen + sActiveXFilePath + ")")
							ItemLists.FifthList.Add(CipherStrings.FileTypeValue)
							' Three RndNum results are joined into one string per finding.
							ItemLists.SeventhList.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())
							ItemLists.SixthList.Add(CipherStrings.FileTypeImage)
							' Records the slot, so each finding can be traced back to the category
							' that produced it.
							ItemLists.EighthList.Add(ScanHelpers.PendingCount)

						End If

					End If

				Catch ex As Exception

				End Try

				' Progress is updated after every key, including keys whose lookup threw, because
				' the empty Catch above skips only that one key.
				ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = iC_Results
				ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = sArr_iC_Results(iC_Results)

			Next

		End If

		' At the end of the run, this requests cancellation on bgFileTypesReferences.
		bgFileTypesReferences.CancelAsync()

	End Sub

	''' <summary>
	''' Continues the chain once the worker finishes, whether it completed or was cancelled.
	''' </summary>
	Private Sub OnClassesRootScanCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

		AdvanceScanStep()

	End Sub

	''' <summary>
	''' Worker body for the shortcut check. It sets the process-wide current directory to a folder
	''' path read from the registry and counts the files there. Each file whose path contains
	''' ShortcutExtension is loaded through an object made by CreateObject, its target path is read,
	''' and the file is flagged when that target does not exist.
	''' </summary>
	Private Sub ScanFolderFiles(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

		ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
		ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0

		Dim ActivexPath As String
		Dim Validat As Object
		Dim oShortcut As Object
		Dim iC_Results As Integer
		Dim iFileIndex As Integer
		Dim outputdesc As String

		Try

			' Any failure reading the folder ends in the outer Catch, which skips the loop and
			' adds no node count.
			My.Computer.FileSystem.CurrentDirectory = CStr(My.Computer.Registry.GetValue(CipherStrings.FolderRegistryKey, CipherStrings.FolderRegistryValue, ""))

			iC_Results = My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.CurrentDirectory).Count

			ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = iC_Results

			ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount

			For Each switem As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.CurrentDirectory)

				If CancelRequested = True Then : Exit For : End If

				Try

					' InStr returns a position, and any nonzero position counts as True, so the
					' extension text may appear anywhere in the path.
					If InStr(switem, CipherStrings.ShortcutExtension) Then

						Validat = CreateObject(CipherStrings.ShortcutObjectClass)
						oShortcut = CallByName(Validat, CipherStrings.ShortcutLoadMember, CallType.Get, switem)

						ActivexPath = CStr(CallByName(oShortcut, CipherStrings.ShortcutTargetMember, CallType.Get))

						If DDX.Functions.FileExists(ActivexPath) = False Then

							' The name after the last ShortcutNameSeparator and the path before
							' the last ShortcutExtensionSeparator identify the entry to
							' VerifyInBrokenreg.
							If VerifyInBrokenreg(CType(ScanHelpers.PendingCount, ScanHelpers.ErrorCategory), Mid(switem, InStrRev(switem, CipherStrings.ShortcutNameSeparator) + 1), ActivexPath, Strings.Left(switem, InStrRev(switem, CipherStrings.ShortcutExtensionSeparator) - 1)) = False Then

								ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
								ScanHelpers.Categories(0).ErrorCount += 1

								ItemLists.ThirdList.Add(Mid(switem, InStrRev(switem, CipherStrings.ShortcutNameSeparator2) + 1))
								ItemLists.SecondList.Add(Strings.Left(switem, InStrRev(switem, CipherStrings.ShortcutExtensionSeparator2) - 1))

								ItemLists.FirstList.Add(ActivexPath)

								outputdesc = CipherStrings.ShortcutDisplayPrefix + Mid(switem, InStrRev(switem, CipherStrings.ShortcutNameSeparator3) + 1) + CipherStrings.ShortcutDisplayOpen
								outputdesc = outputdesc + CipherStrings.ShortcutDisplayTarget + ActivexPath

								ItemLists.FifthList.Add(CipherStrings.ShortcutValue)
								ItemLists.FourthList.Add(outputdesc)

								ItemLists.SeventhList.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())
								ItemLists.SixthList.Add(CipherStrings.ShortcutImage)
								ItemLists.EighthList.Add(ScanHelpers.PendingCount)

							End If

						End If

					End If

					' iFileIndex counts every file in the folder, not only shortcuts. It is
					' incremented outside the Try, so it still advances when a file throws.
					ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = iFileIndex

					ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = switem

				Catch ex As Exception
				End Try

				iFileIndex += 1

			Next switem

		Catch ex As Exception

		End Try

		' At the end of the run, this requests cancellation on bgRUKeys.
		bgRUKeys.CancelAsync()

	End Sub

	Private Sub OnFolderScanCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

		AdvanceScanStep()

	End Sub

	''' <summary>
	''' Does nothing, so a worker running it finishes at once and its completed handler advances the
	''' chain.
	''' </summary>
	Private Sub RunIdleStep(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

	End Sub

	Private Sub OnStepWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

		AdvanceScanStep()

	End Sub

	''' <summary>
	''' Worker body for the application-path check. It chooses AppPathsKey64 or AppPathsKey under
	''' LocalMachine and reads each subkey's default value. The value has surrounding quotes
	''' removed, is resolved against a folder when it has no drive colon, and is remapped to the
	''' other program-files path on 32-bit-on-64. The key is exported and flagged when the resulting
	''' file does not exist.
	''' </summary>
	Private Sub ScanApplicationPaths(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

		ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount = 0
		ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = 0

		Dim sAppPathsKey As String

		If DDX.Functions.is32BitOn64() = True Then
			sAppPathsKey = CipherStrings.AppPathsKey64
		Else
			sAppPathsKey = CipherStrings.AppPathsKey
		End If

		Dim sSoftPath As String
		Dim HKLM As RegistryKey
		Dim sSoftKey As String
		Dim sKey() As String
		Dim outputdesc As String

		Try

			HKLM = Registry.LocalMachine

			sKey = DDX.Registry.GetAllKeys(HKLM, sAppPathsKey)

			ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount = sKey.Length

			ScanHelpers.Categories(0).NodeCount += ScanHelpers.Categories(ScanHelpers.PendingCount).NodeCount

			If sKey.Length > 0 Then

				For iC_Results As Integer = 0 To sKey.GetUpperBound(0)

					If CancelRequested = True Then Exit For

					Try

					sSoftKey = CipherStrings.LocalMachinePrefix + sAppPathsKey + sKey(iC_Results)

					sSoftPath = CStr(My.Computer.Registry.GetValue(sSoftKey, "", ""))

					' Drops the last and then the first character, so a 10-character value
					' starting with QuoteText keeps its middle 8.
					If Strings.Left(sSoftPath, 1) = CipherStrings.QuoteText Then
						sSoftPath = Strings.Left(sSoftPath, Len(sSoftPath) - 1)
						sSoftPath = Strings.Right(sSoftPath, Len(sSoftPath) - 1)
					End If

					If sSoftPath <> "" Then

						' Without a colon the value is treated as relative. Values containing "%"
						' are skipped by Continue For, which also skips the progress update at the
						' end of the loop. Only the non-64 branch inserts AppPathsFolderSeparator.
						If InStr(sSoftPath, ":") = 0 Then

							If InStr(sSoftPath, "%") <> 0 Then Continue For

							If DDX.Functions.is32BitOn64() = True Then
								sSoftPath = System.Environment.ExpandEnvironmentVariables(CipherStrings.AppPathsFolder64) & sSoftPath
							Else
								sSoftPath = System.Environment.ExpandEnvironmentVariables(CipherStrings.AppPathsFolder) & CipherStrings.AppPathsFolderSeparator & sSoftPath
							End If

						ElseIf DDX.Functions.is32BitOn64() = True AndAlso InStr(LCase(sSoftPath), LCase(System.Environment.ExpandEnvironmentVariables(CipherStrings.ProgramFilesVariable) + CipherStrings.ProgramFilesSuffix)) <> 0 Then

							' Replace runs on the lowercased path and changes every match, so the
							' result is lowercase apart from the inserted replacement text.
							sSoftPath = Replace(LCase(sSoftPath), LCase(System.Environment.ExpandEnvironmentVariables(CipherStrings.ProgramFilesVariable2) + CipherStrings.ProgramFilesSuffix2), System.Environment.ExpandEnvironmentVariables(CipherStrings.ProgramFilesReplacement), 1, -1, CompareMethod.Binary)

						End If

						If DDX.Functions.FileExists(sSoftPath) = False Then

							' RegistryExportText is cleared and then filled by ExportRegistryKey
							' for the key with its root prefix removed. That text goes to
							' VerifyInBrokenreg and FirstList, where the other scans store a
							' target path.
							ScanHelpers.RegistryExportText = ""
							ScanHelpers.ExportRegistryKey(HKLM, Mid(sSoftKey, InStr(sSoftKey, CipherStrings.KeyRootSeparator) + 1))

							If VerifyInBrokenreg(CType(ScanHelpers.PendingCount, ScanHelpers.ErrorCategory), sKey(iC_Results), ScanHelpers.RegistryExportText, sSoftKey) = False Then

								ScanHelpers.Categories(ScanHelpers.PendingCount).ErrorCount += 1
								ScanHelpers.Categories(0).ErrorCount += 1

								ItemLists.ThirdList.Add(sKey(iC_Results))
								ItemLists.SecondList.Add(sSoftKey)
								ItemLists.FirstList.Add(ScanHelpers.RegistryExportText)

								outputdesc = sKey(iC_Results) + CipherStrings.AppPathDisplaySeparator
								outputdesc += sSoftPath

								ItemLists.FourthList.Add(outputdesc)
								ItemLists.FifthList.Add(CipherStrings.AppPathValue)
								ItemLists.SeventhList.Add(DDX.Common.RndNum() & DDX.Common.RndNum() & DDX.Common.RndNum())
								ItemLists.SixthList.Add(CipherStrings.AppPathImage)
								ItemLists.EighthList.Add(ScanHelpers.PendingCount)

							End If

						End If

					End If

					Catch ex As Exception

					End Try

					' Progress is recorded for every key that was not skipped, even when the Try
					' above threw.
					ScanHelpers.Categories(ScanHelpers.PendingCount).SelectedCount = iC_Results
					ScanHelpers.Categories(ScanHelpers.PendingCount).SearchText = sKey(iC_Results)

				Next

			End If

		Catch ex As Exception

		End Try

		' At the end of the run, this requests cancellation on bgAPP.
		bgAPP.CancelAsync()

	End Sub

#End Region

End Class
