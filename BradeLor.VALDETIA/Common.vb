Imports System.Drawing
Public Class Common
    ' The older call forms (Common.Domain, MD5, FileExists, GetWinDir, ...) reach Functions' members.
    Inherits Functions

    Public Shared Function SevenFixRegistry(ByVal FullPath As Boolean) As String
        Return Registry.SevenFixRegistry(FullPath)
    End Function

    ''' <summary>
    ''' The size in the unit convertTo names, with two decimals, and the unit's name when ShowUnit is
    ''' set: 1572864 bytes in MB gives "1.50 MB".
    ''' </summary>
    Public Overloads Shared Function ConvertBytes(ByVal bytes As Long, ByVal convertTo As convTo, ByVal ShowUnit As Boolean) As String
        ConvertBytes = Format(ConvertBytes(bytes, convertTo), "#,##0.00")
        If ShowUnit Then ConvertBytes &= " " & convertTo.ToString
    End Function

    Public Shared Sub BrowseTo(ByVal myTargetURL As String, ByVal DisplayURL As String, ByVal NewWindow As Boolean)
        Browse(myTargetURL, DisplayURL)
    End Sub

    ''' <summary>
    ''' Loads an image file that ships next to the program; a name without an extension is a .png.
    ''' A missing or unreadable file gives Nothing.
    ''' </summary>
    Public Shared Function GetFileImage(ByVal FileName As String) As Image
        If Not IO.Path.HasExtension(FileName) Then FileName &= ".png"
        Try
            Return Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, FileName))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Opens the user guide that ships next to the program.
    ''' </summary>
    Public Shared Sub LaunchHelpfile()
        Browse(IO.Path.Combine(My.Application.Info.DirectoryPath, "userguide.html"))
    End Sub

    Public Shared Function CommaInteger(ByVal Int As Int64, Optional ByVal Deciml As Byte = 0) As String
        ' Zero returns early so it shows as "0" even when Deciml asks for decimals.
        If Int = 0 Then Return "0"
        ' Digits are grouped, and negatives get a minus sign rather than parentheses: 1234567 with
        ' Deciml 2 gives "1,234,567.00" under a culture that uses commas.
        Return FormatNumber(Int, Deciml, TriState.False, TriState.False, TriState.True)
    End Function

    Public Shared Function RemoveBackSlash(ByVal mPath As String) As String
        On Error Resume Next
        ' Only one trailing backslash is removed: "a\\" gives "a\".
        If mPath.EndsWith("\") Then
            Return mPath.Remove(mPath.Length - 1, 1)
        Else
            Return mPath
        End If
    End Function
    'Returns Icon of an Image.
    Public Shared Function ReturnIcon(ByVal Img As Image) As Icon
        Try
            Using bmp As New Bitmap(Img)
                Dim hIcon As IntPtr = bmp.GetHicon
                Try
                    Using tmp As Icon = Icon.FromHandle(hIcon)
                        Return CType(tmp.Clone(), Icon)
                    End Using
                Finally
                    DestroyIcon(hIcon)
                End Try
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ' One generator for every thread: Rnd keeps its seed per thread and Randomize takes it from the
    ' clock, so scan workers starting on fresh threads in one clock tick drew the same numbers.
    Private Shared ReadOnly Generator As New Random

    Public Shared Function RndNum() As Integer
        Dim Num As Integer
        Dim ln As Integer
        Dim uN As Integer
        ln = 10 : uN = 10000000
        ' Next's upper bound is exclusive, so the result runs from 10 to 10000000 inclusive.
        SyncLock Generator
            Num = Generator.Next(ln, uN + 1)
        End SyncLock
        Return Num
    End Function

    Public Shared Function ShellFile(ByVal mfile As String, ByVal mParams As String, ByVal ShowStyle As Integer) As Integer
        Try
            Dim retval As Integer
            ' An empty verb uses the file's default action, and the current directory is the
            ' working directory. On an exception a message box is shown and 0 is returned.
            retval = Declares.ShellExecute(0, "", mfile, mParams, CurDir, ShowStyle)
            Return retval
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Function
    ' Removes the null characters (vbNullChar) from vstrStringWithNulls
    Public Shared Function StripNullCharacters(ByVal vstrStringWithNulls As String) As String
        Dim intNullCharacterLocation As Integer
        Dim strStringWithoutNulls As String
        intNullCharacterLocation = 1
        strStringWithoutNulls = vstrStringWithNulls
        Do While intNullCharacterLocation > 0   'While Nulls are found
            ' The search restarts at the removed position, because the next character moves into
            ' it. "a" & vbNullChar & vbNullChar & "b" gives "ab".
            intNullCharacterLocation = InStr(intNullCharacterLocation, strStringWithoutNulls, vbNullChar)
            If intNullCharacterLocation > 0 Then
                strStringWithoutNulls = Left(strStringWithoutNulls, intNullCharacterLocation - 1) & _
                   Right(strStringWithoutNulls, Len(strStringWithoutNulls) - intNullCharacterLocation)
            End If
            ' Past the end there is nothing left to search.
            If intNullCharacterLocation > strStringWithoutNulls.Length Then Exit Do
        Loop
        Return strStringWithoutNulls
    End Function
End Class
