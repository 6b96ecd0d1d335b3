Option Explicit On

Imports Microsoft.VisualBasic
Imports BradeLor

''' <summary>
''' Checks registration by reading a stored code and an owner identifier from the registry and
''' recomputing the code. Both edition checks read the same two values. Each lowercases the
''' identifier and an MD5 of its edition secret, passes both to GenerateRegCode, and compares the
''' result with the stored code. They differ only in which secret they hash, and any exception makes
''' a check return False.
''' </summary>
Module register

    Public Function isREGISTEREDFree() As Boolean
        Dim geFree As String
        Dim geOID As String
        Try
            ' Dashes are stripped so that a code entered in grouped form still compares equal to
            ' the plain hex string that GenerateRegCode builds.
            geFree = Replace(DDX.Registry.RegStringRead("", "sreg", ""), "-", "")
            geOID = DDX.Registry.RegStringRead("", "soid", "")
            If (geFree = "") Then
                Return False
            End If
            If (geOID = "") Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If (GenerateRegCode(LCase(geOID), LCase(DDX.Common.MD5(SecretFree))) = geFree) Then
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    Public Function isREGISTEREDFull() As Boolean
        Dim geFree As String
        Dim geOID As String
        Try
            geFree = Replace(DDX.Registry.RegStringRead("", "sreg", ""), "-", "")
            geOID = DDX.Registry.RegStringRead("", "soid", "")
            If (geFree = "") Then
                Return False
            End If
            If (geOID = "") Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If (GenerateRegCode(LCase(geOID), LCase(DDX.Common.MD5(SecretPro))) = geFree) Then
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    Public Function SecretFree() As Object
        Return "YOUR_FREE_EDITION_SECRET"
    End Function
    Public Function SecretPro() As Object
        Return "YOUR_PRO_EDITION_SECRET"
    End Function
    Public Function GenerateRegCode(ByVal UserName As String, ByVal Password As String) As String
        Dim Code As Long
        Dim PassCount As Long = 1
        Dim Total As Long
        Dim HexValue As String
        Dim CodeTemp As String = ""
        Dim CompleteCode As String = ""

        If Len(UserName) < 5 Then GenerateRegCode = "INVALID EMAIL" : Exit Function

        UserName = UCase(UserName)
        Password = UCase(Password)

        ' Names are fitted to exactly 12 characters: longer ones are cut and jump past the
        ' padding, and shorter ones are filled with X's, so "ab123" becomes "AB123XXXXXXX".
        If Len(UserName) > 12 Then UserName = Left(UserName, 12) : GoTo sl
        Select Case Len(UserName)
            Case 5
                UserName = UserName & "XXXXXXX"
            Case 6
                UserName = UserName & "XXXXXX"
            Case 7
                UserName = UserName & "XXXXX"
            Case 8
                UserName = UserName & "XXXX"
            Case 9
                UserName = UserName & "XXX"
            Case 10
                UserName = UserName & "XX"
            Case 11
                UserName = UserName & "X"
            Case 12
                UserName = UserName & ""
        End Select
sl:
        For Code = 1 To Len(UserName)
            ' Each name character is XORed with the password character at the cycling index
            ' PassCount and written as two uppercase hex digits, so 12 characters give 24.
            HexValue = Hex(Asc(Mid$(UserName, CInt(Code), 1)) Xor Asc(Mid$(Password, CInt(PassCount), 1)))
            If Len(HexValue) < 2 Then
                HexValue = "0" & HexValue
            End If

            CodeTemp = CodeTemp & HexValue
            PassCount = PassCount + 1
            If PassCount > Len(Password) Then PassCount = 1
        Next

        ' Swaps the two digits within each hex pair, reading position 2 then 1, then 4 then 3, and
        ' so on, so "4F1A" becomes "F4A1".
        Do While Len(CompleteCode) <> Len(CodeTemp)
            Total = Total + 1
            CompleteCode = CompleteCode & Mid$(CodeTemp, CInt(Total * 2), 1) & Mid$(CodeTemp, CInt((Total * 2) - 1), 1)
        Loop

        GenerateRegCode = CompleteCode
    End Function

End Module
