''' <summary>
''' The special folders Functions asks for.
''' </summary>
Public Module modSpecialFolders
    Public Enum enuCSIDLPhysical
        Profile
        ProgramFilesX86
    End Enum

    Public Function GetSpecialFolderPath(ByVal Folder As enuCSIDLPhysical) As String
        If Folder = enuCSIDLPhysical.Profile Then Return Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Return Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86)
    End Function
End Module
