Imports BradeLor.VALDETIA
Imports System.Security.Cryptography
Imports BradeLor

Module register

    ''' <summary>
    ''' Succeeds only when both stored values are non-empty and the dash-free key equals the code
    ''' derived from the stored id and the MD5 of the free secret; any read or derivation exception
    ''' counts as unregistered.
    ''' </summary>
    Public Function isREGISTEREDFree() As Boolean
        Dim checkSreg As String
        Dim checkCurrentSOID As String
        Try
            ' Dashes are stripped so a key entered in dash-separated groups can still equal the
            ' plain hex string that GenerateRegCode returns.
            checkSreg = Replace(Registry.RegStringRead("", "sreg", ""), "-", "")
            checkCurrentSOID = Registry.RegStringRead("", "soid", "")
            If checkSreg = "" Then
                Return False
            ElseIf checkCurrentSOID = "" Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If GenerateRegCode(LCase(checkCurrentSOID), LCase(Common.MD5(SecretFree()))) = checkSreg Then
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Same check as isREGISTEREDFree but keyed with SecretPro, so a key built from one secret is
    ''' accepted only by the check that uses the same secret.
    ''' </summary>
    Public Function isREGISTEREDFull() As Boolean
        Dim checkSreg As String
        Dim checkCurrentSOID As String
        Try
            checkSreg = Replace(Registry.RegStringRead("", "sreg", ""), "-", "")
            checkCurrentSOID = Registry.RegStringRead("", "soid", "")
            If checkSreg = "" Then
                Return False
            ElseIf checkCurrentSOID = "" Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If GenerateRegCode(LCase(checkCurrentSOID), LCase(Common.MD5(SecretPro()))) = checkSreg Then
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try

        Return False
    End Function
    Public Function SecretFree()
        Return "FREE_EDITION_SECRET_PLACEHOLDER"
    End Function

    Public Function SecretPro()
        Return "PRO_EDITION_SECRET_PLACEHOLDER"
    End Function

    ''' <summary>
    ''' Returns a 24-character hex string, or the literal "INVALID EMAIL" for names under five
    ''' characters; an empty Password makes Asc throw, which both callers catch as unregistered.
    ''' </summary>
    Public Function GenerateRegCode(ByVal UserName As String, ByVal Password As String) As String
        Dim i As Long, tmpChar As String, NewCode As Long
        Dim EncryptedName As String, EncryptedCode As String
        Dim MyProcessor As Long
        NewCode = 1
        EncryptedName = ""
        EncryptedCode = ""
        MyProcessor = 0

        If Len(UserName) < 5 Then
            Return "INVALID EMAIL"
        End If

        UserName = UCase$(UserName)
        Password = UCase$(Password)

        ' Names are truncated or padded with X to exactly twelve characters, so the output length
        ' is fixed.
        If Len(UserName) > 12 Then
            UserName = Left$(UserName, 12)
        Else
            Select Case Len(UserName)
                Case Is = 5
                    UserName = UserName & "XXXXXXX"
                Case Is = 6
                    UserName = UserName & "XXXXXX"
                Case Is = 7
                    UserName = UserName & "XXXXX"
                Case Is = 8
                    UserName = UserName & "XXXX"
                Case Is = 9
                    UserName = UserName & "XXX"
                Case Is = 10
                    UserName = UserName & "XX"
                Case Is = 11
                    UserName = UserName & "X"
                Case Is = 12
                    UserName = UserName & ""
                Case Else
                    UserName = UserName & ""
            End Select
        End If

        For i = 1 To Len(UserName)
            ' Each name character is XORed with the next password character; for example 'A'
            ' (0x41) XOR '3' (0x33) gives 0x72, and "0" padding keeps every byte at two hex
            ' digits.
            tmpChar = Hex$(Asc(Mid$(UserName, i, 1)) Xor Asc(Mid$(Password, NewCode, 1)))
            If Len(tmpChar) < 2 Then tmpChar = "0" & tmpChar
            EncryptedName = EncryptedName & tmpChar
            NewCode = NewCode + 1
            ' The password index wraps back to its first character, so a password shorter than
            ' twelve characters is reused cyclically.
            If NewCode > Len(Password) Then NewCode = 1
        Next

        ' Swaps the two hex digits of each byte, turning "72" into "27"; the loop ends because
        ' EncryptedName always has an even length.
        While Not Len(EncryptedCode) = Len(EncryptedName)
            MyProcessor = MyProcessor + 1
            EncryptedCode = EncryptedCode + Mid$(EncryptedName, (MyProcessor * 2), 1) + Mid$(EncryptedName, (MyProcessor * 2) - 1, 1)
        End While

        Return EncryptedCode
    End Function

End Module
