' Stand-in for Be.Windows.Forms (the HexBox control and its byte providers), written from the suite's
' callers (RegistryEditor's binary value dialog): a HexBox shows the bytes of its ByteProvider as hex pairs in a
' text box and writes what the user types back into the provider; DynamicByteProvider holds the bytes
' in a list that grows and shrinks with the edits.
Imports System.Text
Imports System.Windows.Forms

Namespace Be.Windows.Forms

    ''' <summary>Bytes kept in memory; Bytes is the current content.</summary>
    Public Class DynamicByteProvider
        Public Sub New(ByVal data As Byte())
            Bytes = New List(Of Byte)(If(data, New Byte() {}))
        End Sub

        Public ReadOnly Property Bytes As List(Of Byte)
    End Class

    ''' <summary>
    ''' Shows the provider's bytes as "00 1f ff" and takes typed hex digits (two per byte; other
    ''' characters are ignored, a last lone digit is the byte's high half) back into the provider.
    ''' </summary>
    Public Class HexBox
        Inherits Control

        Private ReadOnly _text As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill,
            .ScrollBars = ScrollBars.Vertical, .Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9.0F)}
        Private _provider As DynamicByteProvider
        Private _showing As Boolean

        Public Sub New()
            Controls.Add(_text)
            AddHandler _text.TextChanged, AddressOf OnTextEdited
        End Sub

        Public Property ByteProvider As DynamicByteProvider
            Get
                Return _provider
            End Get
            Set(ByVal value As DynamicByteProvider)
                _provider = value
                Dim shown As New StringBuilder
                If value IsNot Nothing Then
                    For i As Integer = 0 To value.Bytes.Count - 1
                        If i > 0 Then shown.Append(If(i Mod 16 = 0, vbCrLf, " "))
                        shown.Append(value.Bytes(i).ToString("x2"))
                    Next
                End If
                _showing = True
                _text.Text = shown.ToString
                _showing = False
            End Set
        End Property

        Private Sub OnTextEdited(ByVal sender As Object, ByVal e As EventArgs)
            If _showing OrElse _provider Is Nothing Then Return
            Dim digits As New StringBuilder
            For Each c As Char In _text.Text
                If Uri.IsHexDigit(c) Then digits.Append(c)
            Next
            If digits.Length Mod 2 = 1 Then digits.Append("0"c)
            Dim bytes(digits.Length \ 2 - 1) As Byte
            For i As Integer = 0 To bytes.Length - 1
                bytes(i) = Convert.ToByte(digits.ToString(i * 2, 2), 16)
            Next
            _provider.Bytes.Clear()
            _provider.Bytes.AddRange(bytes)
        End Sub
    End Class

End Namespace
