Imports DevExpress.XtraEditors

Partial Public Class MainForm
    Inherits XtraForm

    Public Ini As New IniFile

#Region "Declarations"

    Dim ScheduledRun As Boolean
    Dim RegistryRepairPending As Boolean
    Dim RegistryDefragPending As Boolean
    Dim DiskDefragPending As Boolean
    Dim exit_manual As Boolean
#End Region


    ' Application.Exit raises FormClosing (under Mono not FormClosed); an icon left showing a balloon
    ' fails the exit there.
    Private Sub BalloonFormClosing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        TrayIcon.Visible = False  'Hide
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = AppImages.InfoIcon
        TrayIcon.Icon = Me.Icon

        ' Hidden once the window has shown (a Hide during Load is undone by the Show that follows).
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))

        ' Must run before the ReadSetting calls below, which read through the same Ini.
        Ini.Load(BradeLor.VALDETIA.Functions.AppPath() & UiText.SettingsFile, False)


        ' A flag is only set when the stored value equals 1. Any other value, or a missing key,
        ' leaves it False.
        If ReadSetting(UiText.SchedulerSection, UiText.SchedulerRunKey) = 1 Then ScheduledRun = True
        If ReadSetting(UiText.RegistryRepairSection, UiText.RegistryRepairRunKey) = 1 Then RegistryRepairPending = True
        If ReadSetting(UiText.RegistryDefragSection, UiText.RegistryDefragRunKey) = 1 Then RegistryDefragPending = True
        If ReadSetting(UiText.DiskDefragSection, UiText.DiskDefragRunKey) = 1 Then DiskDefragPending = True

        If ScheduledRun = False Then TrayIcon.ShowBalloonTip(2500, UiText.Startup_Title, UiText.Startup_Body, ToolTipIcon.Info)


    End Sub

    Private Sub tsi_about_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutItem.Click
        tsi_about_Clicked()
    End Sub

    Private Sub tsi_about_Clicked()

        Dim f As New BradeLor.frm_about

        ' The form starts minimized, so the dialog is usually centered on the screen. It is only
        ' centered on the parent when the form is Normal.
        If Me.WindowState = FormWindowState.Minimized Then
            f.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            f.StartPosition = FormStartPosition.CenterParent
        Else
            f.StartPosition = FormStartPosition.CenterScreen
        End If

        f.ShowDialog()

    End Sub


    Public Sub LaunchProcess(ByVal ProcessPath As String, ByVal CommandArg As String)

        Try
            Dim ActProcess As New Process

            ' The system's separator: Mono loads a started program's assemblies from the folder its path names.
            ActProcess.StartInfo.FileName = ProcessPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
            ActProcess.StartInfo.Arguments = CommandArg

            ActProcess.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
            ActProcess.Start()

        Catch : End Try
    End Sub

    Public Sub KillProcessByName(ByVal processname As String)

        For Each prog As Process In Process.GetProcesses()

            ' ProcessName has no ".exe" extension, so processname must be passed without it.
            If prog.ProcessName = processname Then
                prog.Kill()
            End If

        Next

    End Sub

    Public Function ReadSetting(ByVal sSection As String, ByVal sKey As String) As Object

        ' A missing key reads as "", which must compare as no number rather than fail.
        Return Val(Ini.GetKeyValue(sSection, sKey))

    End Function


    Public Sub WriteSetting(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)

        ' Maps Boolean text to 0/1 so ReadSetting's "= 1" checks match values saved from a
        ' Boolean. Only the exact spellings "True" and "False" are converted.
        If sValue = "False" Then sValue = CStr(0)
        If sValue = "True" Then sValue = CStr(1)

        Ini.SetKeyValue(sSection, sKey, sValue)

    End Sub

    ''' <summary>
    ''' Runs every 3000 ms. Each tick starts at most one program and clears its flag, so each
    ''' flagged program starts once. Nothing happens while a UiText.DiskDefragProcess process is running.
    ''' </summary>
    Private Sub ServiceTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ServiceTimer.Tick

        ' Set by StopAllItem. Only the first process found for each name is killed. The Try blocks
        ' absorb the index error when none is running, so one missing process does not stop the
        ' rest or the exit.
        If exit_manual = True Then
            Try
                Dim registryRepairProcesses() As Process = Process.GetProcessesByName(UiText.RegistryRepairProcess)
                registryRepairProcesses(0).Kill()
            Catch ex As Exception
            End Try

            Try
                Dim registryDefragProcesses() As Process = Process.GetProcessesByName(UiText.RegistryDefragProcess)
                registryDefragProcesses(0).Kill()
            Catch ex As Exception
            End Try

            Try
                Dim diskDefragProcesses() As Process = Process.GetProcessesByName(UiText.DiskDefragProcess)
                diskDefragProcesses(0).Kill()
            Catch ex As Exception
            End Try

            Application.Exit()

            Exit Sub
        End If

        If Process.GetProcessesByName(UiText.DiskDefragProcess).Length = 0 Then

            ' This program starts without checking for blocking applications. The next two wait
            ' until no UiText.RegistryRepairProcess process exists, and the last also waits for
            ' UiText.RegistryDefragProcess.
            If RegistryRepairPending = True Then

                ' The 100 ms timeout keeps these tips brief. Like the startup tip, they only show
                ' when the scheduler flag is off.
                If ScheduledRun = False Then TrayIcon.ShowBalloonTip(100, UiText.RegistryRepair_Title, UiText.RegistryRepair_Body, ToolTipIcon.Info)

                ' LaunchProcess swallows start failures. A missing program still clears its flag,
                ' and the sequence moves on.
                LaunchProcess(BradeLor.VALDETIA.Functions.AppPath() & UiText.RegistryRepairProgram, UiText.OneClickArgument)

                RegistryRepairPending = False


            ElseIf Process.GetProcessesByName(UiText.RegistryRepairProcess).Length = 0 Then

                If RegistryDefragPending = True Then

                    If ScheduledRun = False Then TrayIcon.ShowBalloonTip(100, UiText.RegistryDefrag_Title, UiText.RegistryDefrag_Body, ToolTipIcon.Info)

                    LaunchProcess(BradeLor.VALDETIA.Functions.AppPath() & UiText.RegistryDefragProgram, UiText.OneClickArgument)

                    RegistryDefragPending = False

                ElseIf Process.GetProcessesByName(UiText.RegistryDefragProcess).Length = 0 Then

                    If DiskDefragPending = True Then

                        If ScheduledRun = False Then TrayIcon.ShowBalloonTip(100, UiText.DiskDefrag_Title, UiText.DiskDefrag_Body, ToolTipIcon.Info)

                        LaunchProcess(BradeLor.VALDETIA.Functions.AppPath() & UiText.DiskDefragProgram, UiText.OneClickArgument)

                        DiskDefragPending = False

                    Else

                        ' Reached only after all three flags are cleared and no blocking
                        ' application is running, so the tray exits once its work is done.
                        Application.Exit()

                    End If

                End If

            End If

        End If

    End Sub

#Region "Tray Menu"

    Private Sub tmi_ExitApp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitItem.Click

        Application.Exit()

    End Sub

    ''' <summary>
    ''' The Help item opens the same about box as AboutItem.
    ''' </summary>
    Private Sub ContactItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ContactItem.Click

        tsi_about_Clicked()

    End Sub

    Private Sub ForumItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ForumItem.Click

        'Launches browser and opens the web page.
        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & UiText.ForumPage, "")

    End Sub

    Private Sub SupportItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SupportItem.Click

        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & UiText.SupportPage, "")

    End Sub


    Private Sub WebsiteItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WebsiteItem.Click

        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & UiText.HomePage, "")

    End Sub


    Private Sub FirstToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FirstToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.StartCenter, "")

    End Sub

    Private Sub SecondToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SecondToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.RegRepair, "")

    End Sub

    Private Sub ThirdToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ThirdToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.RegOptimize, "")

    End Sub

    Private Sub FourthToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FourthToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.DiskDefrag, "")

    End Sub

    Private Sub HiddenToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HiddenToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.StartupMgr, "")

    End Sub

    Private Sub SeventhToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SeventhToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.RegEditor, "")

    End Sub

    Private Sub EighthToolItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EighthToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.ī, "")

    End Sub

    Private Sub StopAllItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopAllItem.Click

        exit_manual = True

    End Sub


#End Region

End Class
