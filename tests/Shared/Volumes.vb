''' <summary>
''' The volume the udefrag engine stand-in works on: UDEFRAG_ROOT names a folder, so the bare root
''' volume the programs list is that folder.
''' </summary>
Public Module Volumes

    ''' <summary>
    ''' A fresh folder that UDEFRAG_ROOT names, holding a small file under each of Names (its name as
    ''' its text; sub folders made) and two files, frag1.dat and frag2.dat, in pieces.
    ''' </summary>
    Public Function MakeVolume(ByVal ParamArray Names As String()) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "vol" & Guid.NewGuid.ToString("N"))
        For Each name As String In Names
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(folder, name)))
            IO.File.WriteAllText(IO.Path.Combine(folder, name), name)
        Next
        ' Appends to two files in turn, each synced, leave both in pieces on most file systems.
        Using one As New IO.FileStream(IO.Path.Combine(folder, "frag1.dat"), IO.FileMode.Create), two As New IO.FileStream(IO.Path.Combine(folder, "frag2.dat"), IO.FileMode.Create)
            For i As Integer = 1 To 8
                one.Write(New Byte(4095) {}, 0, 4096) : one.Flush(True)
                two.Write(New Byte(4095) {}, 0, 4096) : two.Flush(True)
            Next
        End Using
        Environment.SetEnvironmentVariable("UDEFRAG_ROOT", folder)
        Return folder
    End Function
End Module
