' Turns shell icons and thumbnails into managed images. AddIconToImageList asks SHGetFileInfo for
' a file's icon by name alone, stores it in an ImageList under the system icon index and returns
' that index as the key. GetThumbnail resolves a path to a shell item, asks its image factory for
' a bitmap of the requested size and copies it into a Bitmap. Both release the native handle they
' receive and give back an empty result, an empty string or Nothing, instead of throwing.
Option Strict On
Imports System.Runtime.InteropServices

Partial Module ShellIcons

    ''' <summary>
    ''' The return value is ignored by the callers; the result is read from the ShellFileInfo filled
    ''' by reference.
    ''' </summary>
    Private Declare Auto Function SHGetFileInfo Lib "shell32" ( _
    ByVal pszPath As String, _
    ByVal dwFileAttributes As Integer, _
    ByRef psfi As ShellFileInfo, _
    ByVal cbFileInfo As Integer, _
    ByVal uFlags As SHGFIFlags _
    ) As IntPtr

    Private Declare Auto Function DestroyIcon Lib "user32" (ByVal hIcon As IntPtr) As Boolean

    Private Declare Auto Function DeleteObject Lib "gdi32" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' PreserveSig False turns a failing HRESULT into an exception, which GetThumbnail's Catch
    ''' turns into Nothing.
    ''' </summary>
    <DllImport("shell32.dll", _
    CallingConvention:=CallingConvention.StdCall, CharSet:=CharSet.Unicode, _
    EntryPoint:="SHCreateItemFromParsingName", PreserveSig:=False)> _
    Public Sub SHCreateItemFromParsingName( _
     <MarshalAs(UnmanagedType.LPWStr)> ByVal path As String, _
     ByVal bc As IntPtr, _
     <MarshalAs(UnmanagedType.LPStruct)> ByVal iid As Guid, _
     <MarshalAs(UnmanagedType.Interface)> ByRef shellItem As IShellItem)
    End Sub

    ''' <summary>
    ''' With SHGFI_USEFILEATTRIBUTES the file need not exist; the name alone, chiefly its extension,
    ''' decides the icon.
    ''' </summary>
    Public Function AddIconToImageList(ByVal imageList As ImageList, ByVal FullFileName As String, ByVal iconSize As ShellIconSizes, ByVal Attributes As String) As String
        Dim cbfileinfo As Integer
        Dim flags As SHGFIFlags
        Dim fileIcon As Icon
        Dim fileinfo As New ShellFileInfo(True)
        cbfileinfo = Marshal.SizeOf(fileinfo)
        flags = SHGFIFlags.SHGFI_ICON Or SHGFIFlags.SHGFI_USEFILEATTRIBUTES

        fileIcon = Nothing

        Try

            ' The size is added to the flag set: SHGFI_ICON &H100 plus SHGFI_USEFILEATTRIBUTES
            ' &H10 gives &H110, and SmallIcon makes it &H111.
            flags = CType((flags + iconSize), SHGFIFlags)
            ' 128 is FILE_ATTRIBUTE_NORMAL: the name is taken as an ordinary file.
            SHGetFileInfo(FullFileName, _
            128, _
            fileinfo, _
            cbfileinfo, _
            flags)

            fileIcon = System.Drawing.Icon.FromHandle(fileinfo.IconHandle)
            ' The key is the system icon index, so files sharing an icon add it to the list only
            ' once. The list keeps its own copy, so the shell's icon handle is destroyed.
            If imageList.Images.ContainsKey(CStr(fileinfo.IconIndex)) Then

                DestroyIcon(fileinfo.IconHandle)
                Return CStr(fileinfo.IconIndex)
            Else
                imageList.Images.Add(CStr(fileinfo.IconIndex), fileIcon)
                DestroyIcon(fileinfo.IconHandle)
                Return CStr(fileinfo.IconIndex)
            End If

        Catch ex As Exception
            ' Any failure, including a Nothing image list, yields an empty key rather than an
            ' exception.
            Return String.Empty
        End Try
    End Function

    Public Function GetThumbnail(ByVal fileName As String, ByVal width As Integer, ByVal height As Integer) As Image

        Try

            '### Get ShellItem from FileName

            Dim shellItem As IShellItem = Nothing
            Dim hBitmap As IntPtr = IntPtr.Zero
            Dim iid As New Guid(ResourceStrings.DecodeString(-1519610389))
            ' The interface ID comes from ResourceStrings. The item is then cast to
            ' IShellItemImageFactory, and a failing cast also ends in the Catch.
            SHCreateItemFromParsingName(fileName, IntPtr.Zero, iid, shellItem)

            Dim imageFactory As IShellItemImageFactory = CType(shellItem, IShellItemImageFactory)

            Dim size As New Drawing.Size(width, height)

            ' RESIZETOFIT scales the image to fit inside width by height, so one side may come out
            ' smaller than asked.
            imageFactory.GetImage(size, SIIGBF.SIIGBF_RESIZETOFIT, hBitmap)
            ' returns an HBITMAP that can be 32 bits (with alpha), 24 bits or black and white with 1 bit color depth.

            '### Create an Image from the returned HBITMAP (hBitmap)
            Dim bmp As Bitmap = Bitmap.FromHbitmap(hBitmap)
            ' FromHbitmap copies the pixels, so the shell's bitmap handle is deleted.
            DeleteObject(hBitmap)
            ' Pixels that are exactly black become transparent wherever they occur in the image.
            bmp.MakeTransparent(Color.Black)
            Return bmp

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' A plain pair of integers set through its constructor.
    ''' </summary>
    Public Structure IntPair
        Public X As Integer

        Public Y As Integer

        Public Sub New(ByVal xValue As Integer, ByVal yValue As Integer)
            Me.X = xValue
            Me.Y = yValue
        End Sub

    End Structure

    ''' <summary>
    ''' Filled by SHGetFileInfo; IconHandle and IconIndex are the fields the code reads. The
    ''' constructor's Boolean is not used; the constructor just zeroes every field.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Public Structure ShellFileInfo
        Public IconHandle As IntPtr
        Public IconIndex As Integer
        Public Attributes As Integer
        <MarshalAs(UnmanagedType.LPStr)> Public DisplayName As String
        <MarshalAs(UnmanagedType.LPStr)> Public TypeName As String
        Public Sub New(ByVal b As Boolean)
            Me.IconHandle = IntPtr.Zero
            Me.IconIndex = 0
            Me.Attributes = 0
            Me.DisplayName = Nothing
            Me.TypeName = Nothing
        End Sub
    End Structure

    ''' <summary>
    ''' COM calls these methods by slot position after IUnknown, so their declaration order must
    ''' stay as it is.
    ''' </summary>
    <ComImport()> _
    <Guid("43826D1E-E718-42EE-BC55-A1E261C37BFE")> _
    <InterfaceType(ComInterfaceType.InterfaceIsIUnknown)> _
    Public Interface IShellItem

        Sub BindToHandler( _
    ByVal pbc As IntPtr, _
    <MarshalAs(UnmanagedType.LPStruct)> ByVal bhid As Guid, _
    <MarshalAs(UnmanagedType.LPStruct)> ByVal riid As Guid, _
    ByRef ppv As IntPtr)

        Sub GetParent( _
     ByRef ppsi As IShellItem)

        Sub GetDisplayName( _
    ByVal sigdnName As SIGDN, _
    ByRef ppszName As IntPtr)

        Sub GetAttributes( _
    ByVal sfgaoMask As UInteger, _
    ByRef psfgaoAttribs As UInteger)

        Sub Compare( _
    ByVal psi As IShellItem, _
    ByVal hint As UInteger, _
    ByRef piOrder As Integer)

    End Interface

    <ComImport()> _
    <Guid("bcc18b79-ba16-442f-80c4-8a59c30c463b")> _
    <InterfaceType(ComInterfaceType.InterfaceIsIUnknown)> _
    Public Interface IShellItemImageFactory

        Sub GetImage( _
    ByVal size As Drawing.Size, _
    ByVal flags As SIIGBF, _
    ByRef phbm As IntPtr)
        ' Returns an HBITMAP
    End Interface

    ''' <summary>
    ''' Bit values passed to SHGetFileInfo; SHGFI_LARGEICON is zero, so choosing it sets no bit.
    ''' </summary>
    <Flags()> _
    Public Enum SHGFIFlags As Integer
        SHGFI_LARGEICON = &H0
        SHGFI_SMALLICON = &H1
        SHGFI_USEFILEATTRIBUTES = &H10
        SHGFI_ICON = &H100
    End Enum

    ' Added to SHGFIFlags by AddIconToImageList: the shell's large and small icon flags.
    Public Enum ShellIconSizes As Integer
        LargeIcon = &H0
        SmallIcon = &H1
    End Enum

    Public Enum SIGDN As UInteger
        SIGDN_NORMALDISPLAY = &H0UI
        SIGDN_FILESYSPATH = &H80058000UI
    End Enum

    <Flags()> _
    Public Enum SIIGBF As Integer
        SIIGBF_RESIZETOFIT = &H0
    End Enum

End Module
