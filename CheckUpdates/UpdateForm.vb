Imports System.IO
Imports DevExpress.XtraEditors

Public Class UpdateForm

#Region "Declares"
    Public _config As New IniFile
    Public _latestVersion As String
    Public _downloadLink As String
    Public _notesUrl As String
    Private UpdateAvailable As Boolean
    Private silentRun As Boolean
    Dim WithEvents downloader As Downloader
    Dim WithEvents ManifestClient As New Net.WebClient
#End Region

    Public Function ReadSetting(ByVal sSection As String, ByVal sKey As String) As Object
        Return _config.GetKeyValue(sSection, sKey)
    End Function

    Public Sub WriteSetting(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)
        _config.SetKeyValue(sSection, sKey, sValue)
    End Sub

#Region "Compare Versions Function"
    Private Function NeedsUpdating(ByVal CompareVersion As String) As Boolean
        On Error Resume Next
        Dim ThisVersion As New Version(BradeLor.VALDETIA.Functions.AppVersion())
        Dim VersionToCompare As New Version(CompareVersion)
        If VersionToCompare > ThisVersion Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region "Form functions"
    Private Sub UpdateForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If File.Exists(BradeLor.VALDETIA.Functions.AppPath() & "Updater.exe") Then Process.Start(BradeLor.VALDETIA.Functions.AppPath() & "Updater.exe")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub UpdateForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Function GenRandomString(ByVal Length As Integer) As String
        Dim s As String = ""
        While s.Length < Length
            s = System.Guid.NewGuid().ToString().Replace("-", "")
        End While
        Return Microsoft.VisualBasic.Left(System.Guid.NewGuid.ToString(), Length)
    End Function
    Private Sub UpdateForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Icon = AppResources.ddx

            _config.Load(BradeLor.VALDETIA.Functions.AppPath() & "Update.ddx", False)

            VersionLabel.Text = BradeLor.VALDETIA.Functions.AppVersion()
            Dim code As String = BradeLor.VALDETIA.Platform.Tracking.strLinkId & GenRandomString(5)
            If BradeLor.VALDETIA.Declares.is32Bit Then
                ManifestClient.DownloadStringAsync(New Uri(BradeLor.VALDETIA.Functions.Domain("") & BradeLor.VALDETIA.Platform.Tracking.Paths.Path & code))
            Else
                ManifestClient.DownloadStringAsync(New Uri(BradeLor.VALDETIA.Functions.Domain("") & BradeLor.VALDETIA.Platform.Tracking.Paths.Path & code))
            End If

            AutoUpdateCheckItem.Checked = BradeLor.VALDETIA.Registry.RegIntegerRead(BradeLor.VALDETIA.Platform.Tracking.Content.updates.update.Name, BradeLor.VALDETIA.Platform.Tracking.Content.updates.update.checkAutomatically, 1)
            Dim param As String
            Dim args() As String = Environment.GetCommandLineArgs
            For Each param In args
                If param = "/silent" Then
                    silentRun = True
                End If
            Next param
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ManifestClient_DownloadStringCompleted(ByVal sender As Object, ByVal e As System.Net.DownloadStringCompletedEventArgs) Handles ManifestClient.DownloadStringCompleted
        Try
            UpdateAvailable = ParseXMLData(e.Result, _latestVersion, _downloadLink, _notesUrl)
            If UpdateAvailable = True Then
                DownloadButton.Enabled = True
                MessageLabel.Text = "Release Notes" & ControlChars.NewLine & ControlChars.NewLine & _latestVersion & vbNewLine & "Current Version: " & BradeLor.VALDETIA.Functions.AppVersion()
                NotesBrowser.Navigate(_notesUrl)
                NeverAskButton.Enabled = True

                If ReadSetting(BradeLor.VALDETIA.Platform.Tracking.Content.updates.ignored, BradeLor.VALDETIA.Platform.Tracking.Content.updates.ignored & _latestVersion) = "1" Then
                    If silentRun = False Then
                    Else
                        BradeLor.VALDETIA.Registry.RegIntegerWrite(BradeLor.VALDETIA.Platform.Tracking.Content.updates.Name, BradeLor.VALDETIA.Platform.Tracking.Content.updates.lastcheck, BradeLor.VALDETIA.Functions.UNIX_Timestamp(Now))
                        Application.Exit()
                    End If
                Else
                    Dim downloadnow As MsgBoxResult = MsgBox(BradeLor.VALDETIA.Platform.Tracking.Content.updates.update.msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, BradeLor.VALDETIA.Platform.Tracking.Content.updates.update.Title)
                    If downloadnow = MsgBoxResult.Yes Then
                        DownloadButton.PerformClick()
                    End If
                End If
            Else
                If silentRun = False Then
                    NotesBrowser.Navigate(BradeLor.VALDETIA.Functions.Domain("") & BradeLor.VALDETIA.Platform.Tracking.Paths.Location)
                    MsgBox(BradeLor.VALDETIA.Platform.Tracking.Content.updates.latest.Msg, vbInformation, BradeLor.VALDETIA.Platform.Tracking.Content.updates.latest.Title)
                    MessageLabel.Text = BradeLor.VALDETIA.Platform.Tracking.Content.updates.release
                    CloseButton.Text = BradeLor.VALDETIA.Platform.Tracking.Content.updates.close
                Else
                    BradeLor.VALDETIA.Registry.RegIntegerWrite(BradeLor.VALDETIA.Platform.Tracking.Content.updates.Name, BradeLor.VALDETIA.Platform.Tracking.Content.updates.lastcheck, BradeLor.VALDETIA.Functions.UNIX_Timestamp(Now))
                    Application.Exit()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Function ParseXMLData(ByVal data As String, ByRef latestVersion As String, ByRef downloadLink As String, ByRef notesUrl As String) As Boolean
        Try
            Dim codehold As String = data
            codehold = Microsoft.VisualBasic.Mid(codehold, InStr(codehold, BradeLor.VALDETIA.Platform.Tracking.StringQuery.StartVersion) + 8)
            latestVersion = Microsoft.VisualBasic.Left(codehold, InStr(codehold, BradeLor.VALDETIA.Platform.Tracking.StringQuery.FinishVersion) - 3)
            codehold = Microsoft.VisualBasic.Mid(codehold, InStr(codehold, BradeLor.VALDETIA.Platform.Tracking.StringQuery.StartDownload) + 4)
            downloadLink = Microsoft.VisualBasic.Left(codehold, InStr(codehold, BradeLor.VALDETIA.Platform.Tracking.StringQuery.FinishDownload) - 3)
            codehold = Microsoft.VisualBasic.Mid(codehold, InStr(codehold, BradeLor.VALDETIA.Platform.Tracking.StringQuery.StartNotes) + 7)
            notesUrl = Microsoft.VisualBasic.Left(codehold, InStr(codehold, BradeLor.VALDETIA.Platform.Tracking.StringQuery.FinishNotes) - 1)
            Me.DownloadButton.Tag = downloadLink
            If NeedsUpdating(latestVersion) = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
        End Try
    End Function
#End Region

#Region "Buttons"
    Private Sub WebsiteButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebsiteButton.Click
        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & BradeLor.VALDETIA.Platform.Tracking.Paths.DirectURL, "")
    End Sub
    Private Sub NeverAskButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeverAskButton.Click
        Dim addversion As MsgBoxResult = MsgBox(BradeLor.VALDETIA.Platform.Tracking.Content.updates.ignore.msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, BradeLor.VALDETIA.Platform.Tracking.Content.updates.ignore.Title)
        If addversion = MsgBoxResult.Yes Then
            WriteSetting(BradeLor.VALDETIA.Platform.Tracking.Content.updates.ignored, BradeLor.VALDETIA.Platform.Tracking.Content.updates.ignored & _latestVersion, "1")
            BradeLor.VALDETIA.Registry.RegIntegerWrite(BradeLor.VALDETIA.Platform.Tracking.Content.updates.Name, BradeLor.VALDETIA.Platform.Tracking.Content.updates.lastcheck, BradeLor.VALDETIA.Functions.UNIX_Timestamp(Now))
            Application.Exit()
        End If
    End Sub
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        If CloseButton.Text = "Close" Then
            Application.Exit()
        Else
            MsgBox(BradeLor.VALDETIA.Platform.Tracking.Content.updates.cancel.Msg, vbInformation, BradeLor.VALDETIA.Platform.Tracking.Content.updates.cancel.Title)
            BradeLor.VALDETIA.Registry.RegIntegerWrite(BradeLor.VALDETIA.Platform.Tracking.Content.updates.Name, BradeLor.VALDETIA.Platform.Tracking.Content.updates.lastcheck, BradeLor.VALDETIA.Functions.UNIX_Timestamp(Now))
            Application.Exit()
        End If
    End Sub
    Private Function GetFilename(ByVal url As String) As String
        If url.IndexOf("/"c) = -1 Then Return String.Empty
        Return Path.DirectorySeparatorChar & "FenreLor" & Path.DirectorySeparatorChar & Path.GetFileName(url.Substring(url.LastIndexOf("/"c) + 1))
    End Function
    Private Sub DownloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadButton.Click

        If (DownloadButton.Text = "Downloading...") Then
            Try
                GetType(System.Diagnostics.Process).InvokeMember("CancelAsync", Reflection.BindingFlags.InvokeMethod, Nothing, Nothing, New Object() {ProgressBar1.Tag})
                Try
                    Dim Proc() As Process
                    Proc = System.Diagnostics.Process.GetProcessesByName("DDZipOrganizer64")
                    Proc(0).Kill()
                Catch ex As Exception
                End Try
                Try
                    Dim Proc() As Process
                    Proc = System.Diagnostics.Process.GetProcessesByName("DDZipOrganizer")
                    Proc(0).Kill()
                Catch ex As Exception
                End Try
                End
            Catch ex As Exception
                Return
            End Try
        End If

        Try
            DownloadButton.Enabled = False
            _downloadLink = DownloadButton.Tag
            ProgressBar1.Visible = True
            ProgressInfoLabel.Visible = True
            downloader = New Downloader
            StatusItem.Caption = " Downloading..."
            Application.DoEvents()
            Application.DoEvents()
            Dim savepath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & GetFilename(_downloadLink)
            ProgressBar1.Tag = savepath
            downloader.DownloadAsync(_downloadLink, savepath)
        Catch ex As Exception
            DownloadButton.Enabled = True
            ProgressInfoLabel.Text = "Download failed!"
            ProgressBar1.Visible = False
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Update Manager")
        End Try
    End Sub
#End Region

#Region "Update download actions"
    Private Sub downloader_FileDownloadSizeObtained(ByVal iFileSize As Long) Handles downloader.FileDownloadSizeObtained
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = Convert.ToInt32(iFileSize)
    End Sub
    Private Sub downloader_FileDownloadComplete() Handles downloader.FileDownloadComplete
        ProgressBar1.Value = ProgressBar1.Maximum
        StatusItem.Caption = " Download Succeded!"
        Application.DoEvents()
        Dim doTheExitThing As MsgBoxResult = MsgBox("You can now open the contents of the update archives file into the folder with your Money Twins files." & ControlChars.NewLine & "Ready to open the file location?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "MoneyTwins Updates")
        If doTheExitThing = MsgBoxResult.Yes Then

            Try
                BradeLor.VALDETIA.Functions.Browse(My.Computer.FileSystem.SpecialDirectories.MyDocuments & GetFilename(_downloadLink))
                Try
                    Dim Proc() As Process
                    Proc = System.Diagnostics.Process.GetProcessesByName("MoneyTwins")
                    Proc(0).Kill()
                Catch ex As Exception
                End Try
                Try
                    Dim Proc() As Process
                    Proc = System.Diagnostics.Process.GetProcessesByName("MoneyTwins_updates")
                    Proc(0).Kill()
                Catch ex As Exception
                End Try
                End
            Catch ex As Exception
                Return
            End Try
            ProgressBar1.Visible = False
            DownloadButton.Enabled = True
            End
        Else
            DownloadButton.Enabled = True
            DownloadButton.Text = "Try again..."
        End If
    End Sub
    Private Sub downloader_FileDownloadFailed(ByVal ex As System.Exception) Handles downloader.FileDownloadFailed
        DownloadButton.Enabled = True
        ProgressInfoLabel.Text = "Download failed!"
        ProgressBar1.Visible = False
        MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Update Manager")
    End Sub
    Private Sub downloader_AmountDownloadedChanged(ByVal iBytesReceived As Integer) Handles downloader.AmountDownloadedChanged
        ProgressBar1.Value = iBytesReceived
        ProgressInfoLabel.Text = BradeLor.VALDETIA.Functions.ConvertSizeShort(iBytesReceived) & " of " & BradeLor.VALDETIA.Functions.ConvertSizeShort(ProgressBar1.Maximum) & " downloaded..."
        Application.DoEvents()
    End Sub
#End Region

    Private Sub AutoUpdateCheckItem_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles AutoUpdateCheckItem.CheckedChanged
        Dim ischecked As Integer = 0
        If AutoUpdateCheckItem.Checked = True Then
            ischecked = 1
        End If
        BradeLor.VALDETIA.Registry.RegIntegerWrite(BradeLor.VALDETIA.Platform.Tracking.Content.updates.update.Name, BradeLor.VALDETIA.Platform.Tracking.Content.updates.update.checkAutomatically, ischecked)
    End Sub
End Class
