' Stand-in for CrackSoft.RegExplore (registry explorer library): a registry value as the library
' hands it out, and the kind names it shows. Written from its callers in this suite.
Imports System.Runtime.CompilerServices
Imports Microsoft.Win32

Namespace CrackSoft.RegExplore.Registry

    ''' <summary>
    ''' One value of a key: its name ("" for the default value), its kind and its data as
    ''' Microsoft.Win32 reads it (String, Integer, Long, Byte(), String()).
    ''' </summary>
    Public Class RegValue
        Public ReadOnly Property Name As String
        Public ReadOnly Property Kind As RegistryValueKind
        Public ReadOnly Property Data As Object

        Public Sub New(ByVal name As String, ByVal kind As RegistryValueKind, ByVal data As Object)
            Me.Name = name
            Me.Kind = kind
            Me.Data = data
        End Sub

        ''' <summary>
        ''' The data as a registry editor shows it: "0x0000000a (10)" for a DWORD, "01 ff" for
        ''' binary, the strings of a multi-string joined by spaces.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Data Is Nothing Then Return String.Empty
            Select Case Kind
                Case RegistryValueKind.DWord
                    Dim n As Long = CLng(Data) And &HFFFFFFFFL
                    Return String.Format("0x{0:x8} ({1})", n, n)
                Case RegistryValueKind.QWord
                    Dim n As ULong = BitConverter.ToUInt64(BitConverter.GetBytes(CLng(Data)), 0)
                    Return String.Format("0x{0:x16} ({1})", n, n)
                Case RegistryValueKind.Binary
                    Return BitConverter.ToString(CType(Data, Byte())).Replace("-", " ").ToLowerInvariant
                Case RegistryValueKind.MultiString
                    Return String.Join(" ", CType(Data, String()))
                Case Else
                    Return Data.ToString
            End Select
        End Function
    End Class

    Public Module Extensions
        ''' <summary>
        ''' The Windows type name of a kind ("REG_SZ", "REG_DWORD", ...).
        ''' </summary>
        <Extension()>
        Public Function ToDataType(ByVal kind As RegistryValueKind) As String
            Select Case kind
                Case RegistryValueKind.String : Return "REG_SZ"
                Case RegistryValueKind.ExpandString : Return "REG_EXPAND_SZ"
                Case RegistryValueKind.Binary : Return "REG_BINARY"
                Case RegistryValueKind.DWord : Return "REG_DWORD"
                Case RegistryValueKind.MultiString : Return "REG_MULTI_SZ"
                Case RegistryValueKind.QWord : Return "REG_QWORD"
                Case Else : Return "REG_NONE"
            End Select
        End Function
    End Module

End Namespace
