<Assembly: WatchDialogs>

''' <summary>
''' Answering the modal dialogs the programs open. The answers wait on the test's thread (a timer
''' that ticks in the dialog's message loop), so they are set up before the action that opens the
''' dialog.
''' </summary>
Public Module Dialogs

    ''' <summary>What failed inside an answer or a dialog nobody answered (thrown after the test).</summary>
    Friend Failure As Exception
    ''' <summary>The answers set up on this thread that may still be waiting.</summary>
    <ThreadStatic> Friend Waiting As List(Of Timer)

    ''' <summary>
    ''' Clicks, as soon as it shows, the button captioned Caption ("&amp;" ignored) on the next modal
    ''' dialog (message boxes included); gives that dialog's title once it was answered.
    ''' </summary>
    Public Function AnswerNext(ByVal Caption As String) As Func(Of String)
        Dim title As String = Nothing
        OnModal(Function(f) FindButton(f, Caption) IsNot Nothing, Sub(f)
                                                                      title = f.Text
                                                                      FindButton(f, Caption).PerformClick()
                                                                  End Sub, True)
        Return Function() title
    End Function

    ''' <summary>
    ''' Runs Check on the next modal form of type T once it shows, then closes it if Check did not.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal Check As Action(Of T))
        OnShown(Check, True)
    End Sub

    ''' <summary>
    ''' Runs Answer on each modal form of type T that shows from now on in this test, then closes it
    ''' if Answer did not.
    ''' </summary>
    Public Sub WhenEverShown(Of T As Form)(ByVal Answer As Action(Of T))
        OnShown(Answer, False)
    End Sub

    Private Sub OnShown(Of T As Form)(ByVal Act As Action(Of T), ByVal Once As Boolean)
        OnModal(Function(f) TypeOf f Is T, Sub(f)
                                               Act(CType(f, T))
                                               If f.Visible Then f.Close()
                                           End Sub, Once)
    End Sub

    ''' <summary>
    ''' Runs Act on the next (Once) or on every visible modal form that Matches, each form once. What
    ''' fails in Act closes the form and fails the test at its end.
    ''' </summary>
    Private Sub OnModal(ByVal Matches As Func(Of Form, Boolean), ByVal Act As Action(Of Form), ByVal Once As Boolean)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        If Waiting Is Nothing Then Waiting = New List(Of Timer)
        Waiting.Add(timer)
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If Not (f.Modal AndAlso f.Visible AndAlso Matches(f) AndAlso answered.Add(f)) Then Continue For
                                       If Once Then timer.Dispose()
                                       Try
                                           Act(f)
                                       Catch ex As Exception
                                           If Failure Is Nothing Then Failure = ex
                                           If f.Visible Then f.Close()
                                       End Try
                                       If Once Then Exit Sub
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Private Function FindButton(ByVal parent As Control, ByVal caption As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then Return CType(c, Button)
            Dim inner As Button = FindButton(c, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function
End Module

''' <summary>
''' Around every test of the assembly: a modal dialog left unanswered for 30 seconds is closed, so
''' that a test meeting a dialog it does not expect fails instead of hanging the run; answers an
''' earlier test left waiting (kept through its Dispose) are dropped; what failed in an answer
''' fails the test.
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class WatchDialogsAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    <ThreadStatic> Private Shared watchdog As Timer
    <ThreadStatic> Private Shared earlier As List(Of Timer)

    Public Overrides Sub Before(ByVal methodUnderTest As Reflection.MethodInfo)
        If earlier IsNot Nothing Then earlier.ForEach(Sub(t) t.Dispose())
        earlier = Nothing
        Failure = Nothing
        If watchdog IsNot Nothing Then Exit Sub
        Dim seen As New Dictionary(Of Form, Date)
        watchdog = New Timer With {.Interval = 1000}
        AddHandler watchdog.Tick, Sub()
                                      Dim modal As Form() = Application.OpenForms.Cast(Of Form).Where(Function(d) d.Modal AndAlso Not d.InvokeRequired).ToArray()
                                      For Each gone As Form In seen.Keys.Except(modal).ToArray()
                                          seen.Remove(gone)
                                      Next
                                      For Each f As Form In modal
                                          If Not seen.ContainsKey(f) Then seen(f) = Now
                                          If Now < seen(f).AddSeconds(30) Then Continue For
                                          If Failure Is Nothing Then Failure = New TimeoutException("Nobody answered the " & f.GetType().Name & " """ & f.Text & """.")
                                          f.Close()
                                      Next
                                  End Sub
        watchdog.Start()
    End Sub

    Public Overrides Sub After(ByVal methodUnderTest As Reflection.MethodInfo)
        earlier = Waiting
        Waiting = Nothing
        Dim ex As Exception = Failure
        Failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("In a dialog: " & ex.Message, ex)
    End Sub
End Class
