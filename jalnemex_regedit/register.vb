' Checks whether a stored registration code matches one derived from a stored identifier and an
' MD5 hash of a tier-specific secret. Both check functions read the same two registry values,
' strip dashes from the stored code and compare it with GenerateRegCode's result. An empty value
' or any exception makes them return False. GenerateRegCode fixes the name at twelve characters,
' XORs each character with the cycling password, and emits the bytes as hex with each digit pair
' swapped.
Imports BradeLor

Module register

#Region "Verify"
    Public Function isREGISTEREDFree() As Boolean
        Dim SREG As String
        Dim SOID As String

        Try
            SREG = Replace(DDX.Registry.RegStringRead("", "sreg", ""), "-", "")
            SOID = DDX.Registry.RegStringRead("", "soid", "")

            If SREG = "" Then Return False
            If SOID = "" Then Return False

        Catch ex As Exception
            Return False
        End Try

        Try
            ' Both inputs are lowercased here, but GenerateRegCode uppercases them again. The only
            ' case-sensitive step is the comparison with SREG, which must be uppercase hex because
            ' Hex returns uppercase digits.
            If GenerateRegCode(LCase(SOID), LCase(BradeLor.VALDETIA.Common.MD5(SecretFree))) = SREG Then Return True Else Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function isREGISTEREDFull() As Boolean
        Dim SREG As String
        Dim SOID As String

        Try
            SREG = Replace(DDX.Registry.RegStringRead("", "sreg", ""), "-", "")
            SOID = DDX.Registry.RegStringRead("", "soid", "")

            If SREG = "" Then Return False
            If SOID = "" Then Return False

        Catch ex As Exception
            Return False
        End Try

        Try
            If GenerateRegCode(LCase(SOID), LCase(BradeLor.VALDETIA.Common.MD5(SecretPro))) = SREG Then Return True Else Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function SecretFree()
        Return "jalnemex5fxsc7wb32raxdcvYh="
    End Function
    Public Function SecretPro()
        Return "8ujkwxcsc7wb32raxdcvYh="
    End Function
#End Region

#Region "Register"
    Public Function GenerateRegCode(ByVal UserName As String, ByVal Password As String) As String
        ' Names shorter than five characters return this marker text instead of a code.
        If Len(UserName) < 5 Then
            Return "INVALID EMAIL"
        End If
        Dim I As Long, K As Long = 1
        Dim CharCode As String, Regcode As String, TempCode As String
        Dim Code() As String, NewCode As Long
        TempCode = "" : Regcode = ""
        UserName = UCase(UserName)
        Password = UCase(Password)
        ' Longer names are truncated and shorter ones padded with X, so every name has twelve
        ' characters. For example, "ABCDE" becomes "ABCDEXXXXXXX".
        If Len(UserName) > 12 Then
            UserName = Left(UserName, 12)
        Else
            Select Case Len(UserName)
                Case 5 : UserName = UserName & "XXXXXXX"
                Case 6 : UserName = UserName & "XXXXXX"
                Case 7 : UserName = UserName & "XXXXX"
                Case 8 : UserName = UserName & "XXXX"
                Case 9 : UserName = UserName & "XXX"
                Case 10 : UserName = UserName & "XX"
                Case 11 : UserName = UserName & "X"
                Case 12 : UserName = UserName & ""
            End Select
        End If

        For I = 1 To Len(UserName)
            ' K steps through the password from 1 and wraps back to 1 after its last character, so
            ' a short password repeats. Single-digit hex results are zero-padded to keep two
            ' digits per character.
            CharCode = Hex(Asc(Mid(UserName, I, 1)) Xor Asc(Mid(Password, K, 1)))
            If Len(CharCode) < 2 Then CharCode = "0" & CharCode
            TempCode = TempCode & CharCode
            K = K + 1
            If K > Len(Password) Then K = 1
        Next

        ' NewCode starts at zero by default. Each pass appends the next digit pair of TempCode in
        ' swapped order, so "4A" becomes "A4".
        Do Until Len(Regcode) = Len(TempCode)
            NewCode = NewCode + 1
            Regcode = Regcode & Mid(TempCode, NewCode * 2, 1) & Mid(TempCode, NewCode * 2 - 1, 1)
        Loop
        Return Regcode
    End Function
#End Region

End Module
