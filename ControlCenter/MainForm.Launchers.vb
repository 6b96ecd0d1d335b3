Imports BradeLor.VALDETIA
Imports CrackSoft.RegExplore.Registry
Imports DevExpress.XtraBars

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows 标准事件 "

    ''' <summary>
    ''' Every handler first sets LastExecutable to ExecutionMarker.None and then acts. These four
    ''' differ only in their event signatures, and each starts Configuration with an empty argument
    ''' string.
    ''' </summary>
    Private Sub RunExecutable3Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Configuration, "")
    End Sub
    Private Sub RunExecutable3Repeat(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Configuration, "")
    End Sub
    Private Sub RunExecutable3ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Configuration, "")
    End Sub
    Private Sub RunExecutable3Menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Configuration, "")
    End Sub

    ''' <summary>
    ''' These six handlers all start Help the same way and differ only in their event-argument
    ''' types.
    ''' </summary>
    Private Sub RunExecutable6Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Help, "")
    End Sub
    Private Sub RunExecutable6LinkClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Help, "")
    End Sub
    Private Sub RunExecutable6Menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Help, "")
    End Sub
    Private Sub RunExecutable6Alt(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Help, "")
    End Sub
    Private Sub RunExecutable6ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Help, "")
    End Sub
    Private Sub RunExecutable6Button(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Help, "")
    End Sub

    Private Sub RunExecutable4Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Register, "")
    End Sub
    Private Sub RunExecutable4ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Register, "")
    End Sub

    Private Sub RunExecutable8Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.About, "")
    End Sub

    ''' <summary>
    ''' The subkey name is read outside the Try. Parsing the path and creating the subkey both sit
    ''' inside it, so any exception there is caught and the handler returns with no message.
    ''' </summary>
    Private Sub CreateRegistrySubKey(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Dim subKeyName As String = AppConfig.RegistrySubKeyName
        Try
            Dim regKey As RegKey = RegKey.Parse(AppConfig.RegistryKeyPath, True)
            regKey.Key.CreateSubKey(subKeyName)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RunExecutable13LinkClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Browser, "")
    End Sub

    Private Sub RunExecutable4LinkClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.Register, "")
    End Sub

    ''' <summary>
    ''' The help file and keyword come from AppConfig, with this form passed as the parent of the
    ''' help window.
    ''' </summary>
    Private Sub ShowHelpTopic(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Help.ShowHelp(Me, AppConfig.HelpFile, AppConfig.HelpKeyword)
    End Sub

    ''' <summary>
    ''' Only the marker is cleared here, and no tool is started.
    ''' </summary>
    Private Sub ResetState(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
    End Sub

    ''' <summary>
    ''' The link variant reads its own file and keyword pair, separate from the one ShowHelpTopic
    ''' uses.
    ''' </summary>
    Private Sub ShowLinkHelpTopic(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Help.ShowHelp(Me, AppConfig.LinkHelpFile, AppConfig.LinkHelpKeyword)
    End Sub

    Private Sub RunExecutable8LinkClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
        Functions.Execute(Declares.Executable.About, "")
    End Sub

    Private Sub ResetLinkState(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AppContext.State.LastExecutable = ExecutionMarker.None
    End Sub

#End Region

    ''' <summary>
    ''' Structures default to sequential layout, so the field order here fixes the memory order. The
    ''' two IntPtr fields follow process bitness. In a 64-bit process the fields take 16 + 5*4 = 36
    ''' bytes, padded to 40, while a 32-bit process takes 8 + 20 = 28.
    ''' </summary>
    Public Structure NativeRecord
        Public FirstHandle As IntPtr
        Public SecondHandle As IntPtr
        Public Value1 As Integer
        Public Value2 As Integer
        Public Value3 As Integer
        Public Value4 As Integer
        Public Value5 As Integer
    End Structure

End Class
