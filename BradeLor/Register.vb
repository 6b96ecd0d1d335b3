Public Module register
    Public Function isREGISTEREDFull(ByVal regID As String, ByVal regkey As String) As Boolean
        Try
            If regID = "" Then
                isREGISTEREDFull = False
                Exit Function
            End If
            If regkey = "" Then
                isREGISTEREDFull = False
                Exit Function
            End If
        Catch ex As Exception
            isREGISTEREDFull = False
            Exit Function
        End Try
        Try
            If GenerateRegCode(LCase(regID), LCase(VALDETIA.Functions.MD5(SecretPro))) = regkey Then
                isREGISTEREDFull = True
                Exit Function
            End If
        Catch ex As Exception
            isREGISTEREDFull = False
            Exit Function
        End Try
        isREGISTEREDFull = False
    End Function

    Public Function SecretPro() As String
        SecretPro = "VALDETIA_APP_VB6_ProOr"
    End Function

    Public Function GenerateRegCode(ByVal UserName As String, ByVal Password As String) As String
        Dim CharPos As Long
        Dim PassPos As Long
        Dim HexStr As String
        Dim Res As String
        Dim ResLen As Long
        If Len(UserName) < 5 Then GenerateRegCode = "": Exit Function
        PassPos = 1
        Res = ""
        GenerateRegCode = ""
        UserName = UCase$(UserName)
        Password = UCase$(Password)
        If Len(UserName) > 12 Then UserName = Left$(UserName, 12)
        Select Case Len(UserName)
            Case 5
                UserName = UserName & "YOUNG"
            Case 6
                UserName = UserName & "GUOLI"
            Case 7
                UserName = UserName & "IS"
            Case 8
                UserName = UserName & "CURRENT"
            Case 9
                UserName = UserName & "BEST"
            Case 10
                UserName = UserName & "STAR"
            Case 11
                UserName = UserName & "X"
            Case 12
                UserName = UserName & ""
        End Select
        For CharPos = 1 To Len(UserName)
            HexStr = Hex(Asc(Mid$(UserName, CharPos, 1)) Xor Asc(Mid(Password, PassPos, 1)))
            If Len(HexStr) < 2 Then HexStr = "0" & HexStr
            Res = Res & HexStr
            PassPos = PassPos + 1
            If PassPos > Len(Password) Then PassPos = 1
        Next
        Do While Len(GenerateRegCode) <> Len(Res)
            ResLen = ResLen + 1
            GenerateRegCode = GenerateRegCode & Mid$(Res, ResLen * 2, 1) & Mid$(Res, ResLen * 2 - 1, 1)
        Loop
    End Function
End Module
