' Gathers the kernel32 drive declarations, a callback signature and two marshalled structures that
' DiskDefrag code calls through this class. It holds no state and has no methods of its own. The A
' aliases pick the ANSI entry points, so string arguments are marshalled as ANSI text.
Imports System.Runtime.InteropServices

Public Class DiskApi
    Public Const HandleOffset As Integer = (-20)
    Public Const FlagFour As Integer = 4
    Public Const FlagNine As Integer = 9
    Public Const FlagFive As Integer = 5
    Public Const FlagOneTwentyEight As Integer = 128
    Public Const LargeFlag As Integer = 262144


#Region "MÉTODOS DECLARADOS"

    ' ********************************************************************************************************** 
    ' MÉTODOS DECLARADOS PARA EL USO DE API
    ' ********************************************************************************************************** 

    Public Declare Function CreateDirectory Lib "kernel32" Alias "CreateDirectoryA" (ByVal lpPathName As String, ByRef lpSecurityAttributes As ClusterInfo) As Boolean
    ''' <summary>
    ''' Reports counts rather than bytes. Total capacity is sectors per cluster times bytes per
    ''' sector times total clusters, so 8 sectors of 512 bytes over 1000 clusters gives 4,096,000
    ''' bytes. These counts are 32-bit.
    ''' </summary>
    Public Declare Function GetDiskFreeSpace Lib "kernel32" Alias "GetDiskFreeSpaceA" (ByVal lpRootPathName As String, ByRef lpSectorsPerCluster As Integer, ByRef lpBytesPerSector As Integer, ByRef lpNumberOfFreeClusters As Integer, ByRef lpTotalNumberOfClusters As Integer) As Integer
    ''' <summary>
    ''' Fills three 64-bit byte counts through ByRef Long, so large drives are not bound by the
    ''' 32-bit counts of GetDiskFreeSpace above.
    ''' </summary>
    Public Declare Function GetDiskFreeSpaceEx Lib "kernel32" Alias "GetDiskFreeSpaceExA" (ByVal lpRootPathName As String, ByRef lpFreeBytesAvailableToCaller As Long, ByRef lpTotalNumberOfBytes As Long, ByRef lpTotalNumberOfFreeBytes As Long) As Integer
    Public Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Integer

    Public Delegate Function WindowEnumProc(ByVal hWnd As Integer, ByVal lParam As Integer) As Boolean

#End Region

#Region "Structures"

    ' **********************************************************************************************************   
    ' STRUTURE DECLARATIONS
    ' **********************************************************************************************************   

    Public Structure VolumeInfo
        ''' <summary>
        ''' Five 32-bit fields are followed by a Label held inline as a fixed 128-character buffer,
        ''' so the structure always has the same marshalled size.
        ''' </summary>
        Public Flags As Int32
        Public Size As Int32
        Public Reserved As Int32
        Public Kind As Int32
        Public Id As Int32
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)> Public Label As String
    End Structure

    ''' <summary>
    ''' Passed by reference as the lpSecurityAttributes argument of CreateDirectory; it holds three
    ''' 32-bit fields, 12 bytes in all.
    ''' </summary>
    Public Structure ClusterInfo
        Dim ValueA As Integer
        Dim ValueB As Integer
        Dim ValueC As Integer
    End Structure


#End Region


End Class
