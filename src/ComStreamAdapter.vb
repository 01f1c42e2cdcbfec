' Wraps a .NET Stream as a COM IStream so native code can read, write, seek and query the size of
' the wrapped stream. Only Read, Write, Seek and Stat reach the stream. Every other member throws
' NotSupportedException, which COM interop returns to the caller as a failed HRESULT. The adapter
' never opens or closes the stream, so whoever passes it in must keep it open while native code
' holds the adapter.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes

<ClassInterface(ClassInterfaceType.AutoDispatch)> _
Friend NotInheritable Class ComStreamAdapter
    Implements IStream

    ''' <summary>
    ''' Every Read, Write and Seek moves this stream's own position, and that position is shared
    ''' with the owner of the stream.
    ''' </summary>
    Private _stream As Stream

    Public Sub New(ByVal stream As Stream)
        _stream = stream
    End Sub

    Public Sub Clone(ByRef ppstm As IStream) Implements IStream.Clone
        Throw New NotSupportedException()
    End Sub

    Public Sub Commit(ByVal grfCommitFlags As Integer) Implements IStream.Commit
        Throw New NotSupportedException()
    End Sub

    Public Sub CopyTo(ByVal pstm As IStream, ByVal cb As Long, ByVal pcbRead As IntPtr, ByVal pcbWritten As IntPtr) Implements IStream.CopyTo
        Throw New NotSupportedException()
    End Sub

    Public Sub LockRegion(ByVal libOffset As Long, ByVal cb As Long, ByVal dwLockType As Integer) Implements IStream.LockRegion
        Throw New NotSupportedException()
    End Sub

    Public Sub Read(ByVal pv() As Byte, ByVal cb As Integer, ByVal pcbRead As IntPtr) Implements IStream.Read
        ' Reads at most cb bytes into the start of pv. Fewer bytes may come back, or zero at end
        ' of stream, and that actual count is the one reported.
        Dim bytesRead As Integer = _stream.Read(pv, 0, cb)
        ' The read count is a four-byte ULONG.
        If pcbRead <> IntPtr.Zero Then
            Marshal.WriteInt32(pcbRead, bytesRead)
        End If
    End Sub

    Public Sub Revert() Implements IStream.Revert
        Throw New NotSupportedException()
    End Sub

    Public Sub Seek(ByVal dlibMove As Long, ByVal dwOrigin As Integer, ByVal plibNewPosition As IntPtr) Implements IStream.Seek
        ' The COM origins 0, 1 and 2 (set, current, end) match SeekOrigin Begin, Current and End,
        ' so the cast maps them directly. For example, dwOrigin 2 with dlibMove -4 lands four
        ' bytes before the end.
        Dim newPosition As Long = _stream.Seek(dlibMove, CType(dwOrigin, SeekOrigin))
        If plibNewPosition <> IntPtr.Zero Then
            Marshal.WriteInt64(plibNewPosition, newPosition)
        End If
    End Sub

    Public Sub SetSize(ByVal libNewSize As Long) Implements IStream.SetSize
        Throw New NotSupportedException()
    End Sub

    Public Sub Stat(ByRef pstatstg As System.Runtime.InteropServices.ComTypes.STATSTG, ByVal grfStatFlag As Integer) Implements IStream.Stat
        pstatstg = New System.Runtime.InteropServices.ComTypes.STATSTG()
        ' grfStatFlag is ignored. The size is the stream's current Length, and the name is a path
        ' only when the stream is a FileStream.
        pstatstg.cbSize = _stream.Length
        pstatstg.type = 2
        pstatstg.pwcsName = If(TypeOf _stream Is FileStream, DirectCast(_stream, FileStream).Name, String.Empty)
    End Sub

    Public Sub UnlockRegion(ByVal libOffset As Long, ByVal cb As Long, ByVal dwLockType As Integer) Implements IStream.UnlockRegion
        Throw New NotSupportedException()
    End Sub

    Public Sub Write(ByVal pv() As Byte, ByVal cb As Integer, ByVal pcbWritten As IntPtr) Implements IStream.Write
        _stream.Write(pv, 0, cb)
        If pcbWritten <> IntPtr.Zero Then
            ' Stream.Write either writes all cb bytes or throws, so cb is reported as the count
            ' written, in the four-byte ULONG the caller passes.
            Marshal.WriteInt32(pcbWritten, cb)
        End If
    End Sub
End Class
