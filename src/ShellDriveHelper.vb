Module ShellDriveHelper
  Public Sub ResolveDriveRoot()
    Try
      Dim TypeofShell = Type.GetTypeFromCLSID(New Guid(ResourceStrings.DecodeString(-1519636346)))
      Dim Shell = CType(Activator.CreateInstance(TypeofShell), Shell32.Shell)
      ' Shell namespace 10 is the Recycle Bin. An empty bin gives Nothing here, and the catch then
      ' sets the fallback title.
      Dim ShellNamespace = CType(Shell.NameSpace(10), Shell32.Folder2)

      Dim MyComputerItem As Shell32.FolderItem2 = CType(ShellNamespace.Items().Cast(Of Object)().ElementAtOrDefault(0), Shell32.FolderItem2)
      Dim s = MyComputerItem.Path.ToString()

      ' This takes the text between the 3-character drive root and the next backslash, so
      ' "C:\Bin\x" gives "Bin".
      Dim _positionOf_BackslashBefore_3Char = s.IndexOf("\"c, 3)
      Dim _charactersCount As Integer = _positionOf_BackslashBefore_3Char - 3
      AppHelpers.Title = s.Substring(3, _charactersCount)

    Catch ex As Exception
      AppHelpers.Title = ResourceStrings.DecodeString(-1519602965)
    End Try
  End Sub

  Public Function StartsWithDriveRoot(ByVal fullpath As String) As Boolean
    Try
      Dim _systemDrive As String = fullpath.Substring(0, 3) & AppHelpers.Title
      If fullpath.StartsWith(_systemDrive, True, AppHelpers.Culture) Then Return True Else Return False

    Catch ex As Exception
      ' Any failure, such as a path shorter than 3 characters, counts as a match.
      Return True
    End Try
  End Function

End Module
