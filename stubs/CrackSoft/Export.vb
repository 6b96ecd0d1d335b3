' Stand-in for CrackSoft.RegExplore.Export (the registry library's exporter): writes a key with all
' its subkeys and values as a registry script (.reg, REGEDIT4 or "Windows Registry Editor Version
' 5.00"), as XML or as text, over Microsoft.Win32.Registry. Written from its callers in this suite.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports Microsoft.Win32
Imports CrackSoft.RegExplore.Registry

Namespace CrackSoft.RegExplore.Export

    ''' <summary>
    ''' Reg, RegEditNT and RegEditNT5 write "Windows Registry Editor Version 5.00" scripts (strings
    ''' inside hex(2)/hex(7) as UTF-16); RegEdit4 writes "REGEDIT4" scripts (those strings in the
    ''' system's ANSI code page).
    ''' </summary>
    Public Enum RegExportFormat
        Reg
        RegEdit4
        RegEditNT
        RegEditNT5
        Xml
        Text
    End Enum

    ''' <summary>
    ''' Writes one export to a TextWriter; RegExporter walks the keys and hands them to it.
    ''' </summary>
    Public MustInherit Class ExportProvider
        Protected ReadOnly Writer As TextWriter

        Protected Sub New(ByVal writer As TextWriter)
            Me.Writer = writer
        End Sub

        Public Shared Function Create(ByVal format As RegExportFormat, ByVal writer As TextWriter) As ExportProvider
            Select Case format
                Case RegExportFormat.RegEdit4 : Return New RegFileProvider(writer, False)
                Case RegExportFormat.Reg, RegExportFormat.RegEditNT, RegExportFormat.RegEditNT5 : Return New RegFileProvider(writer, True)
                Case RegExportFormat.Xml : Return New XmlProvider(writer)
                Case RegExportFormat.Text : Return New TextProvider(writer)
            End Select
            Throw New ArgumentOutOfRangeException(NameOf(format))
        End Function

        Friend MustOverride Sub BeginExport()
        Friend MustOverride Sub BeginKey(ByVal path As String)
        Friend MustOverride Sub WriteValue(ByVal value As RegValue)
        Friend MustOverride Sub EndKey()
        Friend MustOverride Sub EndExport()
    End Class

    Public Class RegExporter
        ''' <summary>
        ''' Writes key, its values and all its subkeys (depth first) through provider.
        ''' </summary>
        Public Shared Sub Export(ByVal key As RegKey, ByVal provider As ExportProvider)
            provider.BeginExport()
            ExportKey(key.Key, provider)
            provider.EndExport()
        End Sub

        Private Shared Sub ExportKey(ByVal key As RegistryKey, ByVal provider As ExportProvider)
            provider.BeginKey(key.Name)
            For Each value As RegValue In RegExplorer.GetValues(key)
                provider.WriteValue(value)
            Next
            For Each subKey As RegKey In RegExplorer.GetSubKeys(key)
                ExportKey(subKey.Key, provider)
                subKey.Key.Close()
            Next
            provider.EndKey()
        End Sub
    End Class

    ''' <summary>
    ''' A registry script as Windows' regedit writes it: CRLF lines, "[key]" then its values, "@" for
    ''' the default value, dword:, hex:, hex(2)/hex(7)/hex(b) lines wrapped with "\" at 80 columns.
    ''' </summary>
    Friend Class RegFileProvider
        Inherits ExportProvider
        Private ReadOnly _unicode As Boolean

        Friend Sub New(ByVal writer As TextWriter, ByVal unicode As Boolean)
            MyBase.New(writer)
            _unicode = unicode
            writer.NewLine = vbCrLf
        End Sub

        Friend Overrides Sub BeginExport()
            Writer.WriteLine(If(_unicode, "Windows Registry Editor Version 5.00", "REGEDIT4"))
        End Sub

        Friend Overrides Sub BeginKey(ByVal path As String)
            Writer.WriteLine()
            Writer.WriteLine("[" & path & "]")
        End Sub

        Friend Overrides Sub WriteValue(ByVal value As RegValue)
            Dim name As String = If(value.Name = "", "@", Quote(value.Name))
            Select Case value.Kind
                Case RegistryValueKind.String
                    Dim s As String = CStr(value.Data)
                    ' A string with line breaks or NULs would break the line: regedit writes it as hex(1).
                    If s.IndexOfAny(New Char() {ChrW(10), ChrW(13), ChrW(0)}) < 0 Then
                        Writer.WriteLine(name & "=" & Quote(s))
                    Else
                        WriteHex(name & "=hex(1):", StringBytes(s & ChrW(0)))
                    End If
                Case RegistryValueKind.DWord
                    Writer.WriteLine(name & "=dword:" & CInt(value.Data).ToString("x8"))
                Case RegistryValueKind.ExpandString
                    WriteHex(name & "=hex(2):", StringBytes(CStr(value.Data) & ChrW(0)))
                Case RegistryValueKind.MultiString
                    Dim all As New StringBuilder
                    For Each s As String In CType(value.Data, String())
                        all.Append(s).Append(ChrW(0))
                    Next
                    WriteHex(name & "=hex(7):", StringBytes(all.Append(ChrW(0)).ToString))
                Case RegistryValueKind.QWord
                    WriteHex(name & "=hex(b):", BitConverter.GetBytes(CLng(value.Data)))
                Case RegistryValueKind.Binary
                    WriteHex(name & "=hex:", CType(value.Data, Byte()))
                Case Else
                    Dim bytes As Byte() = TryCast(value.Data, Byte())
                    If bytes Is Nothing Then bytes = StringBytes(value.ToString & ChrW(0))
                    WriteHex(name & "=hex(0):", bytes)
            End Select
        End Sub

        Friend Overrides Sub EndKey()
        End Sub

        Friend Overrides Sub EndExport()
            Writer.WriteLine()
            Writer.Flush()
        End Sub

        Private Function StringBytes(ByVal s As String) As Byte()
            Return If(_unicode, Encoding.Unicode, Encoding.Default).GetBytes(s)
        End Function

        Private Shared Function Quote(ByVal s As String) As String
            Return """" & s.Replace("\", "\\").Replace("""", "\""") & """"
        End Function

        Private Sub WriteHex(ByVal head As String, ByVal bytes As Byte())
            Dim line As New StringBuilder(head)
            For i As Integer = 0 To bytes.Length - 1
                If line.Length + 3 > 79 Then
                    Writer.WriteLine(line.Append("\").ToString)
                    line.Clear().Append("  ")
                End If
                line.Append(bytes(i).ToString("x2"))
                If i < bytes.Length - 1 Then line.Append(",")
            Next
            Writer.WriteLine(line.ToString)
        End Sub
    End Class

    ''' <summary>
    ''' Nested &lt;key name="full path"&gt; elements holding &lt;value name type&gt; elements; a
    ''' multi-string's strings are &lt;string&gt; elements, other data is the text regedit shows.
    ''' </summary>
    Friend Class XmlProvider
        Inherits ExportProvider
        Private ReadOnly _xml As XmlWriter

        Friend Sub New(ByVal writer As TextWriter)
            MyBase.New(writer)
            _xml = XmlWriter.Create(writer, New XmlWriterSettings With {.Indent = True, .CloseOutput = False})
        End Sub

        Friend Overrides Sub BeginExport()
            _xml.WriteStartDocument()
            _xml.WriteStartElement("registry")
        End Sub

        Friend Overrides Sub BeginKey(ByVal path As String)
            _xml.WriteStartElement("key")
            _xml.WriteAttributeString("name", path)
        End Sub

        Friend Overrides Sub WriteValue(ByVal value As RegValue)
            _xml.WriteStartElement("value")
            _xml.WriteAttributeString("name", value.Name)
            _xml.WriteAttributeString("type", value.Kind.ToDataType)
            If value.Kind = RegistryValueKind.MultiString Then
                For Each s As String In CType(value.Data, String())
                    _xml.WriteElementString("string", s)
                Next
            Else
                _xml.WriteString(value.ToString)
            End If
            _xml.WriteEndElement()
        End Sub

        Friend Overrides Sub EndKey()
            _xml.WriteEndElement()
        End Sub

        Friend Overrides Sub EndExport()
            _xml.WriteEndElement()
            _xml.WriteEndDocument()
            _xml.Flush()
        End Sub
    End Class

    ''' <summary>
    ''' The text layout of regedit's "Text files" export: "Key Name:" lines, then "Value n" blocks
    ''' with Name, Type and Data.
    ''' </summary>
    Friend Class TextProvider
        Inherits ExportProvider
        Private _keys As Integer
        Private _index As Integer

        Friend Sub New(ByVal writer As TextWriter)
            MyBase.New(writer)
        End Sub

        Friend Overrides Sub BeginExport()
        End Sub

        Friend Overrides Sub BeginKey(ByVal path As String)
            If _keys > 0 Then Writer.WriteLine()
            Writer.WriteLine("Key Name:          " & path)
            _keys += 1
            _index = 0
        End Sub

        Friend Overrides Sub WriteValue(ByVal value As RegValue)
            Writer.WriteLine("Value " & _index)
            Writer.WriteLine("  Name:            " & RegUtility.GetRegValueName(value.Name))
            Writer.WriteLine("  Type:            " & value.Kind.ToDataType)
            Writer.WriteLine("  Data:            " & value.ToString)
            _index += 1
        End Sub

        Friend Overrides Sub EndKey()
        End Sub

        Friend Overrides Sub EndExport()
            Writer.Flush()
        End Sub
    End Class

End Namespace
