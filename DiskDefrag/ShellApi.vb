Imports System.Runtime.InteropServices

Module ShellApi

    ''' <summary>
    ''' Field order and sizes must stay as they are, because Marshal.SizeOf of this structure is
    ''' passed to SHGetFileInfo as the buffer size.
    ''' </summary>
    Public Structure ShFileInfo
        Public IconHandle As Integer            ' : icon
        Public IconIndex As Integer            ' : icoIndex
        Public Attributes As Integer     ' : SFGAO_ flags
        ''' <summary>
        ''' Declare uses ANSI marshalling, so these ByValTStr fields are filled as single-byte text,
        ''' MAX_PATH and 80 characters wide.
        ''' </summary>
        <VBFixedString(MAX_PATH), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=MAX_PATH)> Public DisplayName As String
        <VBFixedString(80), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=80)> Public TypeName As String
    End Structure

    Private Const MAX_PATH As Integer = 260

    ''' <summary>
    ''' These flags are combined into the uFlags argument of SHGetFileInfo; IconFlags makes the call
    ''' fill IconHandle.
    ''' </summary>
    Public Const IconFlags As Integer = &H100
    Public Const FileInfoFlagsLarge As Integer = &H400
    ''' <summary>
    ''' FlagOne goes with the sixteen-pixel case of GetFileIcon and FlagZero with the
    ''' thirty-two-pixel case.
    ''' </summary>
    Public Const FlagOne As Integer = &H1
    Public Const FlagZero As Integer = &H0


    ''' <summary>
    ''' Bit flags meant to be combined with Or: 1 Or 2 Or 4 gives 7, an empty with no dialog,
    ''' progress or sound.
    ''' </summary>
    Public Const RecycleBinNoConfirmation As Long = 1
    Public Const RecycleBinNoProgress As Long = 2
    Public Const RecycleBinNoSound As Long = 4

    ''' <summary>
    ''' ClearLists empties ItemList02 to ItemList36 only, so ItemList01 keeps its contents across
    ''' calls.
    ''' </summary>
    Public ItemList01 As ArrayList = New ArrayList
    Public ItemList02 As ArrayList = New ArrayList
    Public ItemList03 As ArrayList = New ArrayList
    Public ItemList04 As ArrayList = New ArrayList
    Public ItemList05 As ArrayList = New ArrayList
    Public ItemList06 As ArrayList = New ArrayList
    Public ItemList07 As ArrayList = New ArrayList
    Public ItemList08 As ArrayList = New ArrayList
    Public ItemList09 As ArrayList = New ArrayList
    Public ItemList10 As ArrayList = New ArrayList
    Public ItemList11 As ArrayList = New ArrayList
    Public ItemList12 As ArrayList = New ArrayList
    Public ItemList13 As ArrayList = New ArrayList
    Public ItemList14 As ArrayList = New ArrayList
    Public ItemList15 As ArrayList = New ArrayList
    Public ItemList16 As ArrayList = New ArrayList
    Public ItemList17 As ArrayList = New ArrayList
    Public ItemList18 As ArrayList = New ArrayList
    Public ItemList19 As ArrayList = New ArrayList
    Public ItemList20 As ArrayList = New ArrayList
    Public ItemList21 As ArrayList = New ArrayList
    Public ItemList22 As ArrayList = New ArrayList
    Public ItemList23 As ArrayList = New ArrayList
    Public ItemList24 As ArrayList = New ArrayList
    Public ItemList25 As ArrayList = New ArrayList
    Public ItemList26 As ArrayList = New ArrayList
    Public ItemList27 As ArrayList = New ArrayList
    Public ItemList28 As ArrayList = New ArrayList
    Public ItemList29 As ArrayList = New ArrayList
    Public ItemList30 As ArrayList = New ArrayList
    Public ItemList31 As ArrayList = New ArrayList
    Public ItemList32 As ArrayList = New ArrayList
    Public ItemList33 As ArrayList = New ArrayList
    Public ItemList34 As ArrayList = New ArrayList
    Public ItemList35 As ArrayList = New ArrayList
    Public ItemList36 As ArrayList = New ArrayList

    Public ByteCount1 As Int64
    Public ByteCount2 As Int64
    Public ByteCount3 As Int64
    Public ByteCount4 As Int64

    Public StatusCode As Integer

    Public TextValue1 As String
    Public TextValue2 As String = UiText.ShellShortcut_Target_XP
    Public TextValue3 As String = UiText.ShellShortcut_Target_Vista

    ''' <summary>
    ''' The ANSI entry points fit the ANSI string marshalling of Declare and the ByValTStr fields of
    ''' ShFileInfo.
    ''' </summary>
    Public Declare Function SHGetFileInfo Lib "shell32.dll" Alias "SHGetFileInfoA" (ByVal pszPath As String, ByVal dwFileAttributes As Integer, ByRef psfi As ShFileInfo, ByVal cbFileInfo As Integer, ByVal uFlags As Integer) As Integer
    Public Declare Function SHEmptyRecycleBin Lib "shell32.dll" Alias "SHEmptyRecycleBinA" (ByVal hWnd As Integer, ByVal pszRootPath As String, ByVal dwFlags As Integer) As Integer

#Region " FUNCIONES DLL "

    ' ********************************************************************************************************** 
    ' FUNCION PARA OBTENER EL TIPO DE UN ARCHIVO
    ' ********************************************************************************************************** 
    Function GetShellDisplayName(ByVal Filename As String) As String

        Dim Err As Exception

        ' A missing file or any exception ends in "Unknown", so callers never receive an exception
        ' from here.
        Try

            ' Only files pass this check; a directory returns "Unknown".
            If IO.File.Exists(Filename) Then

                Dim shfi As ShFileInfo = New ShFileInfo
                ' A VB array bound is the last index, so New Char(259) holds 260 chars and New
                ' Char(79) holds 80, matching the SizeConst values.
                Dim MaxPathSize As Integer = 259
                Dim MaxTypeSize As Integer = 79
                Dim shfiSize As Integer

                shfi.DisplayName = New [String](New Char(MaxPathSize) {})
                shfi.TypeName = New [String](New Char(MaxTypeSize) {})

                shfiSize = System.Runtime.InteropServices.Marshal.SizeOf(shfi)

                ' The return value is not checked, and only TypeName is read back.
                SHGetFileInfo(Filename, 0, shfi, shfiSize, FileInfoFlagsLarge)

                ' The type name comes back padded with null characters up to 80, and Trim removes
                ' them from both ends.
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

        ' ItemList01 is left out on purpose, as noted at its declaration.
        ItemList07.Clear()
        ItemList08.Clear()
        ItemList09.Clear()
        ItemList10.Clear()
        ItemList11.Clear()
        ItemList12.Clear()
        ItemList13.Clear()
        ItemList14.Clear()
        ItemList15.Clear()
        ItemList16.Clear()
        ItemList17.Clear()
        ItemList18.Clear()
        ItemList19.Clear()
        ItemList20.Clear()
        ItemList21.Clear()
        ItemList22.Clear()
        ItemList23.Clear()
        ItemList24.Clear()
        ItemList25.Clear()
        ItemList26.Clear()
        ItemList27.Clear()
        ItemList28.Clear()
        ItemList29.Clear()
        ItemList30.Clear()
        ItemList31.Clear()
        ItemList32.Clear()
        ItemList33.Clear()
        ItemList34.Clear()
        ItemList35.Clear()
        ItemList36.Clear()
        ItemList02.Clear()
        ItemList03.Clear()
        ItemList04.Clear()
        ItemList05.Clear()
        ItemList06.Clear()

    End Sub


    ' ********************************************************************************************************** 
    ' FUNCION PARA DETECTAR EL ETIQUETADO EXACTO DE UNA UNIDAD DE RED
    ' ********************************************************************************************************** 
    Public Function GetVolumeLabel(ByVal Drive As IO.DriveInfo) As String

        Dim nDrive As String
        ' Drive "Z:\" reads Network\Z; a RemotePath of "\\host\share" becomes "##host#share", the
        ' key name used under MountPoints2. Without a mapping it becomes "#UNKNOWN".
        nDrive = Replace(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Network\" & Left(Drive.Name, 1), "RemotePath", "\UNKNOWN"), "\", "#")

        ' Returns "\UNKNOWN" when the key has no _LabelFromReg value.
        GetVolumeLabel = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\MountPoints2\" & nDrive, "_LabelFromReg", "\UNKNOWN")

    End Function

    ' ********************************************************************************************************** 
    ' FUNCION PARA OBTENER EL ICONO DE UN ELEMENTO DE WINDOWS
    ' ********************************************************************************************************** 
    Public Function GetFileIcon(ByVal Filename As String, ByVal Pixel As BradeLor.VALDETIA.Declares.PixelDimension) As Image

        ' Files and directories are both accepted; any other path returns Nothing.
        If My.Computer.FileSystem.FileExists(Filename) = False Then

            If My.Computer.FileSystem.DirectoryExists(Filename) = False Then

                GetFileIcon = Nothing
                Exit Function

            End If

        End If

        Dim imgLngR As IntPtr
        Dim fi As New ShFileInfo
        Dim Err As Exception

        ' The buffers are preset to the widths that SizeConst declares for each field.
        fi.DisplayName = New String(CChar(vbNullChar), MAX_PATH)
        fi.TypeName = New String(CChar(vbNullChar), 80)

        ' Any exception, including one from Icon.FromHandle on a bad handle, makes the function
        ' return Nothing.
        Try

            ' A Pixel value other than Sixteen or ThirtyTwo matches no case, and the function
            ' returns Nothing.
            Select Case Pixel

                Case BradeLor.VALDETIA.Declares.PixelDimension.Sixteen

                    imgLngR = SHGetFileInfo(Filename, 0, fi, Marshal.SizeOf(fi), FlagOne Or IconFlags)

                    Dim imgIcon As Icon = System.Drawing.Icon.FromHandle(New IntPtr(fi.IconHandle))
                    GetFileIcon = imgIcon.ToBitmap

                Case BradeLor.VALDETIA.Declares.PixelDimension.ThirtyTwo

                    imgLngR = SHGetFileInfo(Filename, 0, fi, Marshal.SizeOf(fi), FlagZero Or IconFlags)

                    Dim imgIcon As Icon = System.Drawing.Icon.FromHandle(New IntPtr(fi.IconHandle))
                    GetFileIcon = imgIcon.ToBitmap
            End Select

        Catch Err

            GetFileIcon = Nothing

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

        ' Failures are swallowed, so the caller gets no signal when the bin was not emptied.
        Try

            With MainForm.Instance

                ' Reading Handle creates the form's window if it does not exist yet, which gives
                ' the shell a parent window.
                ProcessHandleAsInt32 = .Handle.ToInt32()

            End With

            sNothing = ""

            ' Busy receives the call's result, and it is never inspected.
            Busy = SHEmptyRecycleBin(ProcessHandleAsInt32, sNothing, RecycleBinNoConfirmation Or RecycleBinNoProgress Or RecycleBinNoSound)

        Catch Err

        End Try


    End Sub


#End Region

End Module
