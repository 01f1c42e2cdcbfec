' Stand-in for the Shell32 COM types Shell, Folder2 and FolderItem2: there is no COM here.
' NameSpace(10), the Recycle Bin, lists the files of the desktop trash folder.
Namespace Shell32

    Public Class Shell
        Public Function [NameSpace](ByVal vDir As Object) As Folder2
            If CInt(vDir) <> 10 Then Return Nothing
            Dim home As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
            Return New Folder2(IO.Path.Combine(home, ".local", "share", "Trash", "files"))
        End Function
    End Class

    Public Class Folder2
        Private ReadOnly _path As String

        Friend Sub New(ByVal path As String)
            _path = path
        End Sub

        Public Function Items() As IEnumerable
            Dim list As New List(Of FolderItem2)
            If IO.Directory.Exists(_path) Then
                For Each entry As String In IO.Directory.GetFileSystemEntries(_path)
                    list.Add(New FolderItem2(entry))
                Next
            End If
            Return list
        End Function
    End Class

    Public Class FolderItem2
        Public ReadOnly Property Path As String

        Friend Sub New(ByVal path As String)
            _Path = path
        End Sub
    End Class

End Namespace
