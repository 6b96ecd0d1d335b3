Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private _registryCheck As DevExpress.XtraEditors.CheckEdit
    Private _fileCheck As DevExpress.XtraEditors.CheckEdit
    Private _aboutItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel

    Public FileText As String
    Public CancelRequested As Boolean
    Public SkipReport As Boolean
    Public DdxHost As DdxClient

    Private Sub CleanerItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        'execute cleaner
        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.CLEAN, "")
    End Sub
    Private Sub ShowAbout()
        Dim oAbout As New BradeLor.frm_about
        If Me.WindowState = FormWindowState.Minimized Then
            oAbout.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            oAbout.StartPosition = FormStartPosition.CenterParent
        Else
            oAbout.StartPosition = FormStartPosition.CenterScreen
        End If
        Select Case oAbout.ShowDialog
            Case Windows.Forms.DialogResult.OK
                lnkRevertback.Visible = False
                Me.lfbCloud1.Visible = False
                Me.Text = "System and Registry Repair -  XP Repair Pro 6"
                Me.xDashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.xAdvanced.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.xSpyware.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End Select
    End Sub


    Private Sub LicenseItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        'check licensing
        Me.ShowAbout()
    End Sub

    Private Sub StepCheck8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StepCheck8.CheckedChanged
        SetAllChecks(True)
        StepCheck9.Checked = True
    End Sub


    Private Sub StepCheck9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StepCheck9.CheckedChanged
        SetAllChecks(False)
        StepCheck8.Checked = False
    End Sub
    Public Sub SetAllChecks(ByVal Checked As Boolean)
        'set toggle all values

        StepCheck10.Checked = Checked
        StepCheck4.Checked = Checked
        StepCheck3.Checked = Checked
        StepCheck5.Checked = Checked
        StepCheck2.Checked = Checked
        StepCheck6.Checked = Checked
        StepCheck1.Checked = Checked

        StepCheck1.Checked = Checked
        StepCheck7.Checked = Checked
        StepCheck11.Checked = Checked
        StepCheck12.Checked = Checked
    End Sub
    Private Sub ForumItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        'check forums
        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & CipherStrings.ForumPath, "")
    End Sub

    Private Sub UpdateItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        'check updates 
        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & CipherStrings.UpdatePath, "")
    End Sub


    Private Sub ExitItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Application.Exit()
    End Sub

    Private Sub CheckItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        BradeLor.VALDETIA.Functions.Browse(CipherStrings.CheckLinkUrl, "")
    End Sub

    Private Function IsInLog(ByVal category As ScanHelpers.ErrorCategory, ByVal data As String, ByVal name As String, ByVal path As String) As Boolean
        If InStr(FileText, category & CipherStrings.LogSeparator1 & path & CipherStrings.LogSeparator2 & name & CipherStrings.LogSeparator3 & data) <> 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub ScanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case xSingle.Text
            Case CipherStrings.StartScanText
                InitProgress()
                lbRegHead.Text = CipherStrings.ScanningHeader
                xSingle.Text = CipherStrings.StopScanText

                BusyIndicator.Visible = True
                ScanTimer.Enabled = True
                StartScanStep(ScanHelpers.PendingCount)

            Case CipherStrings.StopScanMatch
                Me.CancelRequested = True
                lbRegHead.Text = CipherStrings.StoppingHeader
                xSingle.Text = CipherStrings.StoppingText

            Case CipherStrings.RepairText
                RepairAll()
                Exit Sub

        End Select
    End Sub

    Public Function GetIniValue(ByVal sSection As String, ByVal sKey As String)
        'get ini key val
        Return DdxHost.ReadValue(sSection, sKey)
    End Function

    Public Sub SetIniValue(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)
        'set ini key val
        If sValue = "False" Then sValue = 0
        If sValue = "True" Then sValue = 1

        DdxHost.WriteValue(sSection, sKey, sValue)
    End Sub

    Public Sub RepairAll()
        'test and fix
        If Not LicenseChecker.ValidateRegistration(GetIniValue("main", "regid"), GetIniValue("main", "regkey")) Then
            MsgBox("You must be a registered user to repair system errors.", MsgBoxStyle.Information, "Unregistered User")
            Dim oAbout As New BradeLor.frm_about
            Select Case oAbout.ShowDialog
                Case Windows.Forms.DialogResult.Cancel
                    If Me.SkipReport Then End
                    Exit Sub
                Case Windows.Forms.DialogResult.OK

                Case Else
                    Exit Sub
            End Select
        End If

        If Me.SkipReport Then
            RepairEntries()
            End

        Else
            Application.DoEvents()
            My.Forms.RepairProgressForm.ProgressMarquee.Properties.Stopped = False
            My.Forms.RepairProgressForm.Left = Me.Left + Me.Width / 2 - My.Forms.RepairProgressForm.Width / 2
            My.Forms.RepairProgressForm.Top = Me.Top + Me.Height / 2 - My.Forms.RepairProgressForm.Height / 2
            My.Forms.RepairProgressForm.Show()
            'scan and repair
            RepairEntries()
            My.Forms.RepairProgressForm.ProgressMarquee.Properties.Stopped = True
            My.Forms.RepairProgressForm.Hide()

            TrayIcon.ShowBalloonTip(1500, "System and Registry Repair Complete", "The repair operation has completed successfully." & vbNewLine & vbNewLine & "You should restart your computer in order for the changes to take full effect.", ToolTipIcon.Info)
            MsgBox("XP Repair Pro has repaired the errors discovered on your machine.  We recommend that you reboot your system for the changes to take full effect.", MsgBoxStyle.Exclamation, "Repair Complete")

        End If
    End Sub

    Private Sub RepairEntries()
        'repair engine
        StatusItem.Caption = CipherStrings.RestorePointCaption
        My.Forms.RepairProgressForm.StatusLabel.Text = CipherStrings.RestorePointStatus
        Application.DoEvents()
        Application.DoEvents()
        Application.DoEvents()
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()
        BradeLor.VALDETIA.Functions.CreateRestorePoint(CipherStrings.RestorePointName, False)
        StatusItem.Caption = CipherStrings.RepairingCaption
        My.Forms.RepairProgressForm.StatusLabel.Text = CipherStrings.RepairingStatus
        Application.DoEvents()
        Application.DoEvents()
        Application.DoEvents()


        Dim szTemp As String
        Dim bStartup As Boolean
        Dim bSetting As Boolean
        Dim bFolder As Boolean

        For i = 0 To ItemLists.SecondList.Count - 1
            bStartup = False
            bSetting = False
            bFolder = False

            Select Case ItemLists.EighthList(i)
                Case 1, 3, 7
                    bStartup = True
                Case 4
                    bFolder = True
                Case 8
                    bSetting = True
                Case Else
                    bSetting = True
            End Select
            If bStartup Then
                'registry startup entry
                If InStr(ItemLists.SecondList.Item(i), CipherStrings.HiveSeparator) Then
                    szTemp = Strings.Left(ItemLists.SecondList.Item(i), InStr(ItemLists.SecondList.Item(i), CipherStrings.HiveSeparatorCut) - 1)
                Else
                    szTemp = ItemLists.SecondList.Item(i)
                End If

                Dim tempsubkey As String = Mid(ItemLists.SecondList.Item(i), InStr(ItemLists.SecondList.Item(i), CipherStrings.SubkeySeparator) + 1)
                BradeLor.VALDETIA.Registry.DeleteKey(BradeLor.VALDETIA.Registry.ConvertHive(szTemp), tempsubkey)

            ElseIf bSetting Then
                'registry entry
                Dim sName As String = ItemLists.FirstList.Item(i)

                If InStr(ItemLists.SecondList.Item(i), CipherStrings.ValueHiveSeparator) Then
                    szTemp = Strings.Left(ItemLists.SecondList.Item(i), InStr(ItemLists.SecondList.Item(i), CipherStrings.ValueHiveSeparatorCut) - 1)
                Else
                    szTemp = ItemLists.SecondList.Item(i)
                End If

                If ItemLists.ThirdList.Item(i) = CipherStrings.DefaultValueName Then
                    sName = ""
                Else
                    sName = ItemLists.ThirdList.Item(i)
                End If

                Dim szVol0 As String = CipherStrings.GrantCommand1Prefix & ItemLists.SecondList.Item(i) & CipherStrings.GrantCommand1Middle & Environment.UserName & CipherStrings.GrantCommand1Suffix
                Dim szVol1 As String = CipherStrings.GrantCommand2Prefix & ItemLists.SecondList.Item(i) & CipherStrings.GrantCommand2Middle & Environment.UserName & CipherStrings.GrantCommand2Suffix

                Shell(szVol0, AppWinStyle.Hide, True)
                Shell(szVol1, AppWinStyle.Hide, True)

                Try
                    My.Computer.Registry.SetValue(ItemLists.SecondList.Item(i), sName, "")
                Catch ex As Exception
                End Try
                Try
                    CrackSoft.RegExplore.Registry.RegUtility.DeleteValue(ItemLists.SecondList.Item(i), sName)
                Catch ex1 As Exception
                End Try

            ElseIf bFolder Then
                'startup folder
                bStartup = bStartup
                Kill(ItemLists.SecondList.Item(i) & CipherStrings.PathSeparator & ItemLists.ThirdList.Item(i))

            End If

        Next

        StatusItem.Caption = CipherStrings.RepairDoneCaption
        ScanHelpers.PendingCount = 0
        ScanTimer.Enabled = False
        BusyIndicator.Visible = False
        ScanHelpers.ScanRunning = False
        Me.CancelRequested = False
        InitProgress()

        ScanHelpers.ClearScanCounts()
        OptionsPanel.Enabled = True

        lbRegHead.Text = CipherStrings.RepairDoneHeader
        xSingle.Text = CipherStrings.RepairDoneText
        xSingle.Enabled = True
        Me.Cursor = Cursors.Arrow
        Application.DoEvents()
    End Sub
    Private Sub CancelScan()
        'cancel processes

        bwTrend.CancelAsync()
        bwFailure.CancelAsync()
        bwFind.CancelAsync()
        bwRescan.CancelAsync()
        bwAnalysis.CancelAsync()
        bwReg.CancelAsync()
        bwFirewall.CancelAsync()
        bwTest.CancelAsync()
        bwFix.CancelAsync()
        bwFixReg.CancelAsync()

        lbRegHead.Text = CipherStrings.CancelledHeader
        xSingle.Text = CipherStrings.CancelledText

        ScanHelpers.PendingCount = 0
        ScanTimer.Enabled = False
        BusyIndicator.Visible = False
        ScanHelpers.ScanRunning = False

        StatusItem.Caption = CipherStrings.CancelledCaption
        ScanHelpers.ClearScanCounts()
        CancelRequested = False

        InitProgress()
    End Sub

    Private Sub InitProgress()
        'init progress
        ScanHelpers.ScanRunning = True
        ScanHelpers.PendingCount = 0
        ScanHelpers.ClearScanCounts()
        lbNonCore.Visible = False
        lbNonCore.Text = ""

        lbWinlogon.Visible = False
        lbWinlogon.Text = ""

        lbUninstall.Visible = False
        lbUninstall.Text = ""

        lbStartupFix.Visible = False
        lbStartupFix.Text = ""

        lbFirewall.Visible = False
        lbFirewall.Text = ""

        lbRun.Visible = False
        lbRun.Text = ""

        lbServices.Visible = False
        lbServices.Text = ""

        lbFileAss.Visible = False
        lbFileAss.Text = ""

        lbTypeLibs.Visible = False
        lbTypeLibs.Text = ""

        lbClsid.Visible = False
        lbClsid.Text = ""

        ProgressBar1.Position = 0
        ProgressBar1.Visible = False

        ProgressBar10.Position = 0
        ProgressBar10.Visible = False

        ProgressBar9.Position = 0
        ProgressBar9.Visible = False

        ProgressBar8.Position = 0
        ProgressBar8.Visible = False

        ProgressBar7.Position = 0
        ProgressBar7.Visible = False

        ProgressBar6.Position = 0
        ProgressBar6.Visible = False

        ProgressBar5.Position = 0
        ProgressBar5.Visible = False

        ProgressBar4.Position = 0
        ProgressBar4.Visible = False

        ProgressBar3.Position = 0
        ProgressBar3.Visible = False

        ProgressBar2.Position = 0
        ProgressBar2.Visible = False

        DetailItem.Caption = ""
    End Sub

End Class
