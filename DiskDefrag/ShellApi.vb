' Wraps shell32 and user32 calls that look up a file's type name, a mapped drive's label and a
' file or folder icon, and that empty the Recycle Bin. It also keeps public module state: lists in
' groups of five per category (names, folders, types, flags, sizes), plus counters and path
' fields. ClearLists empties those groups together, while ItemList01, the counters and the path
' fields keep their values. Failures inside these functions are caught and turned into a fallback
' result ("Unknown" or Nothing) rather than raised.
Imports System.Runtime.InteropServices

Module ShellApi

    ''' <summary>
    ''' Mirrors the shell's file-info record. The shell writes the icon handle, icon index and
    ''' attribute flags into the first three fields, and the display and type names into two
    ''' fixed-size inline text buffers of 260 and 80 characters.
    ''' </summary>
    Public Structure ShFileInfo
        Public IconHandle As Integer            ' : icon
        Public IconIndex As Integer            ' : icoIndex
        Public Attributes As Integer     ' : SFGAO_ flags
        <VBFixedString(MAX_PATH), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=MAX_PATH)> Public DisplayName As String
        <VBFixedString(80), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=80)> Public TypeName As String
    End Structure

    Private Const MAX_PATH As Integer = 260

    ''' <summary>
    ''' GetFileIcon ORs IconFlags with FlagOne in its Sixteen case and with FlagZero in its
    ''' ThirtyTwo case. FileInfoFlagsLarge is the only flag GetShellDisplayName passes before it
    ''' reads TypeName.
    ''' </summary>
    Public Const IconFlags As Integer = &H100
    Public Const FileInfoFlagsLarge As Integer = &H400
    Public Const FlagOne As Integer = &H1
    Public Const FlagZero As Integer = &H0


    Public Const RecycleBinNoConfirmation As Long = 1
    Public Const RecycleBinNoProgress As Long = 2
    Public Const RecycleBinNoSound As Long = 4

    ''' <summary>
    ''' ClearLists empties every list but ItemList01, so ItemList01 keeps its contents across
    ''' calls.
    ''' </summary>
    Public ItemList01 As ArrayList = New ArrayList
    Public PendingFileNames As ArrayList = New ArrayList
    Public PendingFileFolders As ArrayList = New ArrayList
    Public PendingFileTypes As ArrayList = New ArrayList
    Public PendingFileFlags As ArrayList = New ArrayList
    Public PendingFileSizes As ArrayList = New ArrayList
    Public TempFileNames As ArrayList = New ArrayList
    Public TempFileFolders As ArrayList = New ArrayList
    Public TempFileTypes As ArrayList = New ArrayList
    Public TempFileFlags As ArrayList = New ArrayList
    Public TempFileSizes As ArrayList = New ArrayList
    Public BackupFileNames As ArrayList = New ArrayList
    Public BackupFileFolders As ArrayList = New ArrayList
    Public BackupFileTypes As ArrayList = New ArrayList
    Public BackupFileFlags As ArrayList = New ArrayList
    Public BackupFileSizes As ArrayList = New ArrayList
    Public LogFileNames As ArrayList = New ArrayList
    Public LogFileFolders As ArrayList = New ArrayList
    Public LogFileTypes As ArrayList = New ArrayList
    Public LogFileFlags As ArrayList = New ArrayList
    Public LogFileSizes As ArrayList = New ArrayList
    Public OldFileNames As ArrayList = New ArrayList
    Public OldFileFolders As ArrayList = New ArrayList
    Public OldFileTypes As ArrayList = New ArrayList
    Public OldFileFlags As ArrayList = New ArrayList
    Public OldFileSizes As ArrayList = New ArrayList
    Public LeftoverFileNames As ArrayList = New ArrayList
    Public LeftoverFileFolders As ArrayList = New ArrayList
    Public LeftoverFileTypes As ArrayList = New ArrayList
    Public LeftoverFileFlags As ArrayList = New ArrayList
    Public LeftoverFileSizes As ArrayList = New ArrayList
    Public SystemTempFileNames As ArrayList = New ArrayList
    Public SystemTempFileFolders As ArrayList = New ArrayList
    Public SystemTempFileTypes As ArrayList = New ArrayList
    Public SystemTempFileFlags As ArrayList = New ArrayList
    Public SystemTempFileSizes As ArrayList = New ArrayList

    Public RemovedFileCount As Int64
    Public RemovedByteCount As Int64
    Public PendingFileCount As Int64
    Public PendingByteCount As Int64

    Public CurrentPathIndex As Integer

    Public CurrentFolder As String
    ''' <summary>
    ''' Both strings are read from UiText when the module is initialised.
    ''' </summary>
    Public TextValue2 As String = UiText.ShellShortcut_Target_XP
    Public BackupSkipNames As String = UiText.BackupSkipNames

    Public Declare Function SHGetFileInfo Lib "shell32.dll" Alias "SHGetFileInfoA" (ByVal pszPath As String, ByVal dwFileAttributes As Integer, ByRef psfi As ShFileInfo, ByVal cbFileInfo As Integer, ByVal uFlags As Integer) As Integer
    Public Declare Function SHEmptyRecycleBin Lib "shell32.dll" Alias "SHEmptyRecycleBinA" (ByVal hWnd As Integer, ByVal pszRootPath As String, ByVal dwFlags As Integer) As Integer
    Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean

#Region " FUNCIONES DLL "

    ' ********************************************************************************************************** 
    ' FUNCION PARA OBTENER EL TIPO DE UN ARCHIVO
    ' ********************************************************************************************************** 
    Function GetShellDisplayName(ByVal Filename As String) As String

        Dim Err As Exception

        Try

            ' Returns the shell's type name for an existing file. A directory or a missing path
            ' fails File.Exists and falls through to "Unknown", as does any exception.
            If IO.File.Exists(Filename) Then

                Dim shfi As ShFileInfo = New ShFileInfo
                ' VB array sizes are upper bounds, so New Char(259) has 260 elements and New
                ' Char(79) has 80, matching the buffer sizes declared on the structure.
                Dim MaxPathSize As Integer = 259
                Dim MaxTypeSize As Integer = 79
                Dim shfiSize As Integer

                shfi.DisplayName = New [String](New Char(MaxPathSize) {})
                shfi.TypeName = New [String](New Char(MaxTypeSize) {})

                ' Marshal.SizeOf measures the marshalled form: with ANSI text that is three 4-byte
                ' fields plus 260 and 80 bytes, 352 in all, which tells the shell how much it may
                ' write.
                shfiSize = System.Runtime.InteropServices.Marshal.SizeOf(shfi)

                SHGetFileInfo(Filename, 0, shfi, shfiSize, FileInfoFlagsLarge)

                ' The buffer comes back padded with NUL characters; trimming them at both ends
                ' leaves just the type text.
                Return New String(shfi.TypeName).Trim(CChar(vbNullChar))

            End If

        Catch Err

        End Try

        Return "Unknown"

    End Function


    ' ********************************************************************************************************** 
    ' FUNCION PARA ELIMINAR LOS DATOS DE LOS ARRAYLIST
    ' ********************************************************************************************************** 
    Public Sub ClearLists()

        ' Clears 35 lists, the five per category for temp, backup, log, old, leftover, system temp
        ' and pending files. The order does not matter, and the counters, CurrentPathIndex and
        ' CurrentFolder are left as they are.
        TempFileNames.Clear()
        TempFileFolders.Clear()
        TempFileTypes.Clear()
        TempFileFlags.Clear()
        TempFileSizes.Clear()
        BackupFileNames.Clear()
        BackupFileFolders.Clear()
        BackupFileTypes.Clear()
        BackupFileFlags.Clear()
        BackupFileSizes.Clear()
        LogFileNames.Clear()
        LogFileFolders.Clear()
        LogFileTypes.Clear()
        LogFileFlags.Clear()
        LogFileSizes.Clear()
        OldFileNames.Clear()
        OldFileFolders.Clear()
        OldFileTypes.Clear()
        OldFileFlags.Clear()
        OldFileSizes.Clear()
        LeftoverFileNames.Clear()
        LeftoverFileFolders.Clear()
        LeftoverFileTypes.Clear()
        LeftoverFileFlags.Clear()
        LeftoverFileSizes.Clear()
        SystemTempFileNames.Clear()
        SystemTempFileFolders.Clear()
        SystemTempFileTypes.Clear()
        SystemTempFileFlags.Clear()
        SystemTempFileSizes.Clear()
        PendingFileNames.Clear()
        PendingFileFolders.Clear()
        PendingFileTypes.Clear()
        PendingFileFlags.Clear()
        PendingFileSizes.Clear()

    End Sub


    ' ********************************************************************************************************** 
    ' FUNCION PARA DETECTAR EL ETIQUETADO EXACTO DE UNA UNIDAD DE RED
    ' ********************************************************************************************************** 
    Public Function GetVolumeLabel(ByVal Drive As IO.DriveInfo) As String

        Dim nDrive As String
        ' Reads the mapped drive's RemotePath under HKCU\Network by drive letter, using "\UNKNOWN"
        ' when that value is absent. It then turns every backslash into "#" so the path can serve
        ' as a single key name under MountPoints2 instead of a chain of subkeys; for drive "Z:\"
        ' mapped to \\server\share the key name becomes ##server#share.
        nDrive = Replace(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Network\" & Left(Drive.Name, 1), "RemotePath", "\UNKNOWN"), "\", "#")

        ' Reads _LabelFromReg from that key, returning "\UNKNOWN" when the value is absent.
        GetVolumeLabel = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\MountPoints2\" & nDrive, "_LabelFromReg", "\UNKNOWN")

    End Function

    ' ********************************************************************************************************** 
    ' FUNCION PARA OBTENER EL ICONO DE UN ELEMENTO DE WINDOWS
    ' ********************************************************************************************************** 
    Public Function GetFileIcon(ByVal Filename As String, ByVal Pixel As BradeLor.VALDETIA.Declares.PixelDimension) As Image

        ' A path that is neither an existing file nor an existing folder yields Nothing before any
        ' shell call.
        If My.Computer.FileSystem.FileExists(Filename) = False Then

            If My.Computer.FileSystem.DirectoryExists(Filename) = False Then

                GetFileIcon = Nothing
                Exit Function

            End If

        End If

        Dim imgLngR As IntPtr
        Dim fi As New ShFileInfo
        Dim Err As Exception

        fi.DisplayName = New String(CChar(vbNullChar), MAX_PATH)
        fi.TypeName = New String(CChar(vbNullChar), 80)

        Try

            ' Pixels16 has the same value as Sixteen and takes the same branch. Any other value
            ' matches no case, so the function returns Nothing while the Finally block still runs.
            Select Case Pixel

                Case BradeLor.VALDETIA.Declares.PixelDimension.Sixteen

                    imgLngR = SHGetFileInfo(Filename, 0, fi, Marshal.SizeOf(fi), FlagOne Or IconFlags)

                    ' Icon.FromHandle does not take ownership of the handle. ToBitmap copies the
                    ' image into a Bitmap that outlives the wrapper, the wrapper is then disposed,
                    ' and the handle itself is released in Finally.
                    Dim imgIcon As Icon = System.Drawing.Icon.FromHandle(New IntPtr(fi.IconHandle))
                    GetFileIcon = imgIcon.ToBitmap
                    imgIcon.Dispose()

                Case BradeLor.VALDETIA.Declares.PixelDimension.ThirtyTwo

                    imgLngR = SHGetFileInfo(Filename, 0, fi, Marshal.SizeOf(fi), FlagZero Or IconFlags)

                    Dim imgIcon As Icon = System.Drawing.Icon.FromHandle(New IntPtr(fi.IconHandle))
                    GetFileIcon = imgIcon.ToBitmap
                    imgIcon.Dispose()
            End Select

        Catch Err

            GetFileIcon = Nothing

        Finally

            ' Runs after success, an exception or an unmatched size, releasing the shell's icon
            ' handle once. A zero handle means none was returned and is skipped.
            If fi.IconHandle <> 0 Then DestroyIcon(New IntPtr(fi.IconHandle))

        End Try

    End Function

    ' ********************************************************************************************************** 
    ' FUNCION PARA VACIAR LA PAPELERA DE RECICLAJE
    ' ********************************************************************************************************** 
    Public Sub EmptyRecycleBin()

        Dim Busy As Object
        Dim sNothing As String
        Dim Err As Exception
        Dim ProcessHandleAsInt32 As Int32

        Try

            ' Uses the main form's window as the owner of any shell UI. If that form or its handle
            ' is unavailable, the exception is swallowed and the bin is left as it was.
            With MainForm.Instance

                ProcessHandleAsInt32 = .Handle.ToInt32()

            End With

            sNothing = ""

            ' ORing the three flags gives 7, so the shell empties the bin with no confirmation
            ' prompt, no progress window and no sound.
            Busy = SHEmptyRecycleBin(ProcessHandleAsInt32, sNothing, RecycleBinNoConfirmation Or RecycleBinNoProgress Or RecycleBinNoSound)

        Catch Err

        End Try


    End Sub


#End Region

End Module
