''' <summary>
''' A stream with the file name that TagLib uses to pick the file's format.
''' </summary>
Public NotInheritable Class NamedStream
    Public ReadOnly Name As String
    Public ReadOnly Stream As IO.Stream

    Public Sub New(ByVal name As String, ByVal stream As IO.Stream)
        Me.Name = name
        Me.Stream = stream
    End Sub
End Class

''' <summary>
''' Lets TagLib read and write a file held in a stream: CalcFileMusicMd5 strips the tags of an
''' in-memory copy, so the file on disk stays as it is.
''' </summary>
Public NotInheritable Class StreamFileAbstraction
    Implements TagLib.File.IFileAbstraction

    Private ReadOnly _source As NamedStream

    Public Sub New(ByVal source As NamedStream)
        _source = source
    End Sub

    Public ReadOnly Property Name As String Implements TagLib.File.IFileAbstraction.Name
        Get
            Return _source.Name
        End Get
    End Property

    Public ReadOnly Property ReadStream As IO.Stream Implements TagLib.File.IFileAbstraction.ReadStream
        Get
            Return _source.Stream
        End Get
    End Property

    Public ReadOnly Property WriteStream As IO.Stream Implements TagLib.File.IFileAbstraction.WriteStream
        Get
            Return _source.Stream
        End Get
    End Property

    ' The stream belongs to the caller, which disposes of it.
    Public Sub CloseStream(ByVal stream As IO.Stream) Implements TagLib.File.IFileAbstraction.CloseStream
    End Sub
End Class
