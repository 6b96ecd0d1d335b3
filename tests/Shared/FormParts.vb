Imports System.Reflection
Imports Xunit

''' <summary>
''' Reaching the parts of a program's forms (the designer keeps them Friend, and bar items are not
''' controls, so they are found by name) and using them as the user would.
''' </summary>
Public Module FormParts

    ''' <summary>The control named Name on Form.</summary>
    Public Function Find(Of T As Control)(ByVal Form As Control, ByVal Name As String) As T
        Return CType(Form.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' The designer item (or any property) named Name of Owner; the form's own before the one it
    ''' shadows (a button named CancelButton or HelpButton).
    ''' </summary>
    Public Function Part(Of T)(ByVal Owner As Object, ByVal Name As String) As T
        Const flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly
        Dim declaring As Type = Owner.GetType()
        Do While declaring.GetProperty(Name, flags) Is Nothing
            declaring = declaring.BaseType
        Loop
        Return CType(declaring.GetProperty(Name, flags).GetValue(Owner, Nothing), T)
    End Function

    ''' <summary>Does what the user's click on each of Owner's items named Names does.</summary>
    Public Sub Click(ByVal Owner As Object, ByVal ParamArray Names As String())
        For Each name As String In Names
            Click(Part(Of Object)(Owner, name))
        Next
    End Sub

    ''' <summary>
    ''' Does what the user's click on Target does: a bar or menu item, a button, a link label (its
    ''' first link) or any other control.
    ''' </summary>
    Public Sub Click(ByVal Target As Object)
        If TypeOf Target Is LinkLabel Then
            Raise(Target, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(CType(Target, LinkLabel).Links(0)))
        ElseIf Target.GetType().GetMethod("PerformClick", Type.EmptyTypes) IsNot Nothing Then
            Target.PerformClick()
        Else
            Raise(Target, "OnClick")
        End If
    End Sub

    ''' <summary>Calls Target's protected On... method (OnClick, OnMouseEnter...) with e (none: EventArgs.Empty).</summary>
    Public Sub Raise(ByVal Target As Object, ByVal Method As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = EventArgs.Empty
        Target.GetType().GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(Target, New Object() {e})
    End Sub

    ''' <summary>
    ''' Lets the test's thread handle its messages (the forms' timers, workers and dialogs) until
    ''' Done, for up to Seconds; fails the test when Done never came.
    ''' </summary>
    Public Sub WaitFor(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Integer = 30)
        Dim until As Date = Now.AddSeconds(Seconds)
        Do Until Done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(Done(), "Waited " & Seconds & " seconds in vain.")
    End Sub
End Module
