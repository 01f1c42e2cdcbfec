' Shows a file inside a Windows Forms control through the shell preview handler registered for the
' file's extension. Module fields keep one handler object, its class id and any open file stream
' across calls. ShowPreview releases the previous preview, looks up the class id in the registry
' and creates the handler. It then initialises the handler with the file path, or with a
' ComStreamAdapter over the opened file, and binds it to the control's window to draw.
' RefreshPreview resizes and redraws the live handler, and ReleasePreview unloads it and closes
' the stream.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Module PreviewHost

    ''' <summary>
    ''' This field outlives each call so that RefreshPreview and ReleasePreview can reach the
    ''' handler. It is fully released only when ShowPreview replaces it.
    ''' </summary>
    Public _previewObject As Object
    ''' <summary>
    ''' The stream handed to a stream-initialised handler. It must stay open while the handler reads
    ''' from it.
    ''' </summary>
    Public _previewStream As Stream
    Public _handlerClsid As Guid

    ''' <summary>
    ''' Show the preview of a file inside the specified control.
    ''' </summary>
    ''' <param name="fileName">The file to preview.</param>
    ''' <param name="host">The control that hosts the preview.</param>
    ''' <returns><c>true</c> if the preview is shown; otherwise, <c>false</c>.</returns>
    Public Function ShowPreview(ByVal fileName As String, ByVal host As Control) As Boolean
        Try
            ' Runs first so the old handler is unloaded and its stream closed. It also empties
            ' _handlerClsid, so the id test below is true for any handler found, and each call
            ' builds a new handler object.
            ReleasePreview()
            If String.IsNullOrEmpty(fileName) Then
                Return False
            End If

            Dim clsid As Guid = GetPreviewHandlerClsid(fileName)
            If clsid <> Guid.Empty Then
                Try
                    If clsid <> _handlerClsid Then
                        _handlerClsid = clsid
                        If _previewObject IsNot Nothing Then
                            ' Drops every runtime reference to the old handler so its COM object
                            ' is freed before the replacement is created.
                            Marshal.FinalReleaseComObject(_previewObject)
                        End If
                        Dim handlerType As Type = Type.GetTypeFromCLSID(_handlerClsid)
                        _previewObject = Activator.CreateInstance(handlerType)
                    End If

                    ' A handler that takes a path is preferred, and the stream route is tried only
                    ' when the file exists on disk. A handler that supports neither route still
                    ' goes on to be shown without being initialised.
                    If TypeOf _previewObject Is IInitializeWithFile Then
                        DirectCast(_previewObject, IInitializeWithFile).Initialize(fileName, 0UI)
                    ElseIf TypeOf _previewObject Is IInitializeWithStream AndAlso File.Exists(fileName) Then
                        ' The file is opened for reading only, sharing it with programs that hold it
                        ' open; the stream stays open until ReleasePreview closes it.
                        _previewStream = File.Open(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                        Dim adapter As New ComStreamAdapter(_previewStream)
                        DirectCast(_previewObject, IInitializeWithStream).Initialize(adapter, 0UI)
                    End If

                    If TypeOf _previewObject Is IPreviewHandler Then
                        ' SetWindow places the preview in the control's window within its client
                        ' rectangle, and DoPreview then draws it.
                        Dim rect As Rectangle = host.ClientRectangle
                        DirectCast(_previewObject, IPreviewHandler).SetWindow(host.Handle, rect)
                        DirectCast(_previewObject, IPreviewHandler).DoPreview()
                        Return True
                    End If
                Catch ex As Exception
                    ' Any failure while creating, initialising or showing the handler gives False,
                    ' and _previewObject is left as it stands for the next call.
                    Return False
                End Try
                ' Reached when the created object is not an IPreviewHandler.
                Return False
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resize and redraw the preview inside the specified control.
    ''' </summary>
    ''' <param name="host">The control that hosts the preview.</param>
    Public Sub RefreshPreview(ByVal host As Control)
        ' With no handler loaded only the control is refreshed. COM errors from a handler that can
        ' no longer resize are ignored.
        If TypeOf _previewObject Is IPreviewHandler Then
            Dim rect As Rectangle = host.ClientRectangle
            Try
                DirectCast(_previewObject, IPreviewHandler).SetRect(rect)
                DirectCast(_previewObject, IPreviewHandler).DoPreview()
            Catch ex As COMException
            End Try
        End If
        host.Refresh()
    End Sub

    ''' <summary>
    ''' Unload the current preview and close its stream.
    ''' </summary>
    Public Sub ReleasePreview()
        Try
            ' Errors from Unload are ignored so the stream is still closed and the id reset. The
            ' object itself stays referenced until ShowPreview replaces it.
            If TypeOf _previewObject Is IPreviewHandler Then
                Try
                    DirectCast(_previewObject, IPreviewHandler).Unload()
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
        If _previewStream IsNot Nothing Then
            _previewStream.Close()
            _previewStream = Nothing
        End If
        _handlerClsid = Guid.Empty
    End Sub

    ''' <summary>
    ''' Find the preview handler registered for the extension of a file.
    ''' </summary>
    ''' <param name="fileName">The file name.</param>
    ''' <returns>The class id of the handler, or an empty guid.</returns>
    Private Function GetPreviewHandlerClsid(ByVal fileName As String) As Guid
        Try
            ' The lookup tries three places in order: a subkey under the extension key, then a
            ' subkey under the class named by the extension's default value, then one under a name
            ' formed from the extension. The first hit wins, and an unparsable value or any
            ' registry error gives Guid.Empty.
            Dim extensionKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(Path.GetExtension(fileName))
            If extensionKey IsNot Nothing Then
                Dim handlerKey As RegistryKey = extensionKey.OpenSubKey(ResourceStrings.DecodeString(-1519625645))
                If handlerKey IsNot Nothing Then
                    Return New Guid(Convert.ToString(handlerKey.GetValue(Nothing)))
                End If

                Dim className As String = Convert.ToString(extensionKey.GetValue(Nothing))
                If className IsNot Nothing Then
                    handlerKey = Registry.ClassesRoot.OpenSubKey(className & ResourceStrings.DecodeString(-1519625618))
                    If handlerKey IsNot Nothing Then
                        Return New Guid(Convert.ToString(handlerKey.GetValue(Nothing)))
                    End If
                End If

                className = Replace(Path.GetExtension(fileName), ResourceStrings.DecodeString(-1519625564), String.Empty) & ResourceStrings.DecodeString(-1519625556)
                If className IsNot Nothing Then
                    handlerKey = Registry.ClassesRoot.OpenSubKey(className & ResourceStrings.DecodeString(-1519625618))
                    If handlerKey IsNot Nothing Then
                        Return New Guid(Convert.ToString(handlerKey.GetValue(Nothing)))
                    End If
                End If
            End If
            Return Guid.Empty
        Catch ex As Exception
            Return Guid.Empty
        End Try
    End Function

    ''' <summary>
    ''' These interfaces bind by vtable slot, so the methods must stay in the same order as the
    ''' native declarations.
    ''' </summary>
    <ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIUnknown), Guid("b7d14566-0509-4cce-a71f-0a554233bd9b")> _
    Friend Interface IInitializeWithFile
        Sub Initialize(<MarshalAs(UnmanagedType.LPWStr)> ByVal pszFilePath As String, ByVal grfMode As UInteger)
    End Interface

    <ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIUnknown), Guid("b824b49d-22ac-4161-ac8a-9916e8fa3f7f")> _
    Friend Interface IInitializeWithStream
        Sub Initialize(ByVal pstream As System.Runtime.InteropServices.ComTypes.IStream, ByVal grfMode As UInteger)
    End Interface

    <ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIUnknown), Guid("8895b1c6-b41f-4c1c-a562-0d564250836f")> _
    Friend Interface IPreviewHandler
        Sub SetWindow(ByVal hwnd As IntPtr, ByRef rect As Rectangle)
        Sub SetRect(ByRef rect As Rectangle)
        Sub DoPreview()
        Sub Unload()
        Sub SetFocus()
        Sub QueryFocus(ByRef phwnd As IntPtr)
        ''' <summary>
        ''' PreserveSig hands back the handler's HRESULT as the result instead of turning a failure
        ''' into an exception.
        ''' </summary>
        <PreserveSig()> _
        Function TranslateAccelerator(ByRef pmsg As Message) As UInteger
    End Interface

End Module
