' Stand-in for CrackSoft.RegExplore (registry explorer library): searches key names, value names
' and string data under given keys on a worker thread, over Microsoft.Win32.Registry. Written from
' its callers in this suite.
Imports System.Threading
Imports Microsoft.Win32

Namespace CrackSoft.RegExplore.Registry

    ''' <summary>
    ''' What a search looks at; the flags combine.
    ''' </summary>
    <Flags()>
    Public Enum RegSearchLookAt
        Keys = 1
        Values = 2
        Data = 4
    End Enum

    ''' <summary>
    ''' What to search for and where: the keys to search under (entries that are Nothing are
    ''' skipped), the text, whether case counts, what to look at and whether the whole text must match.
    ''' </summary>
    Public Class RegSearchArgs
        Public ReadOnly Property Keys As RegistryKey()
        Public ReadOnly Property Pattern As String
        Public ReadOnly Property MatchCase As Boolean
        Public ReadOnly Property LookAt As RegSearchLookAt
        Public ReadOnly Property MatchWhole As Boolean

        Public Sub New(ByVal keys As RegistryKey(), ByVal pattern As String, ByVal matchCase As Boolean, ByVal lookAt As RegSearchLookAt, ByVal matchWhole As Boolean)
            Me.Keys = keys
            Me.Pattern = pattern
            Me.MatchCase = matchCase
            Me.LookAt = lookAt
            Me.MatchWhole = matchWhole
        End Sub
    End Class

    ''' <summary>
    ''' One hit: the full path of the key, the value name (Nothing when the key name matched) and the
    ''' value's data as shown (empty when the key name matched).
    ''' </summary>
    Public Class RegSearchMatch
        Public ReadOnly Property Key As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property Data As Object

        Public Sub New(ByVal key As String, ByVal value As String, ByVal data As Object)
            Me.Key = key
            Me.Value = value
            Me.Data = data
        End Sub
    End Class

    Public Class MatchFoundEventArgs
        Inherits EventArgs
        Public ReadOnly Property Match As RegSearchMatch

        Public Sub New(ByVal match As RegSearchMatch)
            Me.Match = match
        End Sub
    End Class

    Public Class SearchCompleteEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' Runs one search at a time on a worker thread. MatchFound is raised for each hit as it is
    ''' found and SearchComplete once at the end (after Stop too). The events are posted to the
    ''' SynchronizationContext of the thread that called Start (a form's UI thread), or raised on the
    ''' worker thread when it has none.
    ''' </summary>
    Public Class RegSearcher
        Public Event MatchFound As EventHandler(Of MatchFoundEventArgs)
        Public Event SearchComplete As EventHandler(Of SearchCompleteEventArgs)

        Private _context As SynchronizationContext
        Private _stopping As Boolean
        Private _busy As Boolean

        ''' <summary>
        ''' Starts a search; throws InvalidOperationException while one is running.
        ''' </summary>
        Public Sub Start(ByVal args As RegSearchArgs)
            If Volatile.Read(_busy) Then Throw New InvalidOperationException("A search is already running.")
            _busy = True
            _stopping = False
            _context = SynchronizationContext.Current
            Dim worker As New Thread(Sub() Search(args))
            worker.IsBackground = True
            worker.Start()
        End Sub

        ''' <summary>
        ''' Asks the running search to end; it raises SearchComplete when it has.
        ''' </summary>
        Public Sub [Stop]()
            Volatile.Write(_stopping, True)
        End Sub

        Private Sub Search(ByVal args As RegSearchArgs)
            Try
                For Each root As RegistryKey In args.Keys
                    If Volatile.Read(_stopping) Then Exit For
                    If root IsNot Nothing Then SearchKey(root, args)
                Next
            Finally
                Volatile.Write(_busy, False)
                Raise(AddressOf RaiseSearchComplete, Nothing)
            End Try
        End Sub

        Private Sub SearchKey(ByVal key As RegistryKey, ByVal args As RegSearchArgs)
            If (args.LookAt And (RegSearchLookAt.Values Or RegSearchLookAt.Data)) <> 0 Then
                Dim values As List(Of RegValue)
                Try
                    values = RegExplorer.GetValues(key)
                Catch
                    values = New List(Of RegValue)
                End Try
                For Each v As RegValue In values
                    If Volatile.Read(_stopping) Then Return
                    If ((args.LookAt And RegSearchLookAt.Values) <> 0 AndAlso IsMatch(v.Name, args)) OrElse
                       ((args.LookAt And RegSearchLookAt.Data) <> 0 AndAlso DataMatches(v, args)) Then
                        Raise(AddressOf RaiseMatchFound, New RegSearchMatch(key.Name, v.Name, v.ToString))
                    End If
                Next
            End If

            Dim names As String()
            Try
                names = key.GetSubKeyNames
            Catch
                Return
            End Try
            For Each name As String In names
                If Volatile.Read(_stopping) Then Return
                If (args.LookAt And RegSearchLookAt.Keys) <> 0 AndAlso IsMatch(name, args) Then
                    Raise(AddressOf RaiseMatchFound, New RegSearchMatch(key.Name & "\" & name, Nothing, String.Empty))
                End If
                Dim subKey As RegistryKey = Nothing
                Try
                    subKey = key.OpenSubKey(name)
                Catch
                End Try
                If subKey IsNot Nothing Then
                    SearchKey(subKey, args)
                    subKey.Close()
                End If
            Next
        End Sub

        ''' <summary>
        ''' String data is searched (each string of a multi-string); other kinds are not.
        ''' </summary>
        Private Shared Function DataMatches(ByVal v As RegValue, ByVal args As RegSearchArgs) As Boolean
            Select Case v.Kind
                Case RegistryValueKind.String, RegistryValueKind.ExpandString
                    Return IsMatch(TryCast(v.Data, String), args)
                Case RegistryValueKind.MultiString
                    For Each s As String In CType(v.Data, String())
                        If IsMatch(s, args) Then Return True
                    Next
            End Select
            Return False
        End Function

        Private Shared Function IsMatch(ByVal text As String, ByVal args As RegSearchArgs) As Boolean
            If text Is Nothing OrElse String.IsNullOrEmpty(args.Pattern) Then Return False
            Dim comparison As StringComparison = If(args.MatchCase, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            If args.MatchWhole Then Return String.Equals(text, args.Pattern, comparison)
            Return text.IndexOf(args.Pattern, comparison) >= 0
        End Function

        Private Sub Raise(ByVal handler As SendOrPostCallback, ByVal state As Object)
            If _context IsNot Nothing Then
                _context.Post(handler, state)
            Else
                handler(state)
            End If
        End Sub

        Private Sub RaiseMatchFound(ByVal state As Object)
            RaiseEvent MatchFound(Me, New MatchFoundEventArgs(CType(state, RegSearchMatch)))
        End Sub

        Private Sub RaiseSearchComplete(ByVal state As Object)
            RaiseEvent SearchComplete(Me, New SearchCompleteEventArgs())
        End Sub
    End Class

End Namespace
