Imports System.Runtime.InteropServices

Namespace Global.BradeLor.ZED.WinAPI

    ''' <summary>
    ''' The shell32 call Functions.Extract makes for a file's icon.
    ''' </summary>
    Public Module SHELL32
        Public Const SHGFI_ICON As Integer = &H100
        Public Const SHGFI_LARGEICON As Integer = &H0
        Public Const SHGFI_SMALLICON As Integer = &H1

        <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
        Public Structure SHFILEINFO
            Public hIcon As IntPtr
            Public iIcon As Integer
            Public dwAttributes As Integer
            <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> Public szDisplayName As String
            <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> Public szTypeName As String
        End Structure

        Public Declare Ansi Function SHGetFileInfo Lib "shell32.dll" Alias "SHGetFileInfoA" (ByVal pszPath As String, ByVal dwFileAttributes As Integer, ByRef psfi As SHFILEINFO, ByVal cbFileInfo As Integer, ByVal uFlags As UInteger) As IntPtr
    End Module

End Namespace
