' Stand-in for Windows System Restore as WMI hands it out, written from the suite's callers (BradeLor.VALDETIA
' Functions.CreateRestorePoint, SysRestore frm_restore, RecoveryCenter backup): GetObject("winmgmts:\\.\root\default")
' gives the service (InstancesOf("SystemRestore") lists the restore points), and
' GetObject("winmgmts:\\.\root\default:SystemRestore") gives the SystemRestore class with its methods
' CreateRestorePoint, Enable and Restore. VB's own GetObject can't bind these monikers under Mono; this
' module, in the global namespace, is found before it, and hands every other moniker on to it.
'
' The restore points are kept in this machine's own store, the folder .systemrestore in the user's home
' folder: points.txt holds one point a line (sequence number, type, event, creation time, description,
' separated by tabs). System Restore is on unless that folder holds a file named "off" (as when a user
' has turned it off); Enable turns it back on. Restore only records the request, in restore.log
' (sequence number and time), and never restarts or changes anything.
Imports System.IO

Public Module SystemRestoreMonikers

    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        Select Case LCase(PathName)
            Case "winmgmts:\\.\root\default"
                Return New SystemRestoreStore.WmiService
            Case "winmgmts:\\.\root\default:systemrestore"
                Return New SystemRestoreStore.SystemRestoreClass
        End Select
        Return Microsoft.VisualBasic.Interaction.GetObject(PathName, [Class])
    End Function

End Module

Namespace SystemRestoreStore

    ''' <summary>What winmgmts:\\.\root\default gives: the WMI namespace holding SystemRestore.</summary>
    Public Class WmiService
        Public Function InstancesOf(ByVal strClass As String) As List(Of RestorePoint)
            If LCase(strClass) <> "systemrestore" Then Throw New Runtime.InteropServices.COMException("Invalid class", &H80041010)
            Return Store.ReadPoints()
        End Function
    End Class

    ''' <summary>One restore point, as InstancesOf lists it.</summary>
    Public Class RestorePoint
        Public Property SequenceNumber As Integer
        Public Property Description As String
    End Class

    ''' <summary>What winmgmts:\\.\root\default:SystemRestore gives: the class and its methods.</summary>
    Public Class SystemRestoreClass
        Private Const ERROR_SERVICE_DISABLED As Integer = 1058
        Private Const ERROR_INVALID_PARAMETER As Integer = 87

        ''' <summary>Adds a point; 0 when made, ERROR_SERVICE_DISABLED while System Restore is off.</summary>
        Public Function CreateRestorePoint(ByVal Description As String, ByVal RestorePointType As Integer, ByVal EventType As Integer) As Integer
            If File.Exists(Store.OffFile) Then Return ERROR_SERVICE_DISABLED
            Dim number As Integer = 1
            For Each point As RestorePoint In Store.ReadPoints()
                If point.SequenceNumber >= number Then number = point.SequenceNumber + 1
            Next
            File.AppendAllText(Store.PointsFile, number & vbTab & RestorePointType & vbTab & EventType & vbTab & Now.ToUniversalTime.ToString("yyyyMMddHHmmss.ffffff-000") & vbTab & Description & vbLf)
            Return 0
        End Function

        ''' <summary>Turns System Restore on for Drive; 0.</summary>
        Public Function Enable(ByVal Drive As String) As Integer
            If File.Exists(Store.OffFile) Then File.Delete(Store.OffFile)
            Return 0
        End Function

        ''' <summary>Records a restore to point SequenceNumber (0), or ERROR_INVALID_PARAMETER for no such point.</summary>
        Public Function Restore(ByVal SequenceNumber As Integer) As Integer
            If Not Store.ReadPoints().Exists(Function(p) p.SequenceNumber = SequenceNumber) Then Return ERROR_INVALID_PARAMETER
            File.AppendAllText(Path.Combine(Store.Folder, "restore.log"), SequenceNumber & vbTab & Now.ToString("s") & vbLf)
            Return 0
        End Function
    End Class

    Friend Module Store
        Friend ReadOnly Property Folder As String
            Get
                Dim f As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".systemrestore")
                Directory.CreateDirectory(f)
                Return f
            End Get
        End Property

        Friend ReadOnly Property PointsFile As String
            Get
                Return Path.Combine(Folder, "points.txt")
            End Get
        End Property

        Friend ReadOnly Property OffFile As String
            Get
                Return Path.Combine(Folder, "off")
            End Get
        End Property

        Friend Function ReadPoints() As List(Of RestorePoint)
            Dim points As New List(Of RestorePoint)
            If Not File.Exists(PointsFile) Then Return points
            For Each line As String In File.ReadAllLines(PointsFile)
                Dim fields As String() = line.Split(New Char() {ChrW(9)}, 5)
                If fields.Length = 5 Then points.Add(New RestorePoint With {.SequenceNumber = CInt(fields(0)), .Description = fields(4)})
            Next
            Return points
        End Function
    End Module

End Namespace
