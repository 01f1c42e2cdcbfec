' Declares the Windows Shell preview-handler COM interface, so managed code can attach a handler
' to a window, size it, render, then unload it.
Imports System.Runtime.InteropServices

''' <summary>
''' Keep the members in this order, because an IUnknown-based COM interface binds methods by vtable
''' slot.
''' </summary>
<ComImport(), Guid("8895b1c6-b41f-4c1c-a562-0d564250836f"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)> _
Friend Interface IPreviewHandler
    Sub SetWindow(ByVal hwnd As IntPtr, ByRef rect As Rectangle)
    Sub SetRect(ByRef rect As Rectangle)
    Sub DoPreview()
    Sub Unload()
    Sub SetFocus()
    Sub QueryFocus(ByRef phwnd As IntPtr)
    ''' <summary>
    ''' PreserveSig returns the raw HRESULT, so a result such as "not handled" does not become an
    ''' exception.
    ''' </summary>
    <PreserveSig()> Function TranslateAccelerator(ByRef pmsg As Message) As UInteger
End Interface
