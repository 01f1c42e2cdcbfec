''' <summary>
''' Finds the name of the Recycle Bin folder by taking the path of the bin's first item through the
''' Windows Shell, and stores it in AppHelpers.RecycleBinFolderName. IsInRecycleBin uses that name
''' to test whether a path lies in the bin, so ResolveRecycleBinFolder must run first.
''' </summary>
Module ShellDriveHelper
  Public Sub ResolveRecycleBinFolder()
    Try
      Dim shellType = Type.GetTypeFromCLSID(New Guid(ResourceStrings.DecodeString(-1519636346)))
      Dim Shell = CType(Activator.CreateInstance(shellType), Shell32.Shell)
      ' Shell namespace 10 is the Recycle Bin. An empty bin gives Nothing here, and the catch then
      ' sets the fallback name.
      Dim recycleBin = CType(Shell.NameSpace(10), Shell32.Folder2)

      Dim firstItem As Shell32.FolderItem2 = CType(recycleBin.Items().Cast(Of Object)().ElementAtOrDefault(0), Shell32.FolderItem2)
      Dim itemPath = firstItem.Path.ToString()

      ' The name is the text between the drive root and the next backslash: for D:\Bin\a.txt the
      ' backslash is at index 6, so 3 characters from index 3 give Bin.
      Dim backslashIndex = itemPath.IndexOf("\"c, 3)
      Dim nameLength As Integer = backslashIndex - 3
      AppHelpers.RecycleBinFolderName = itemPath.Substring(3, nameLength)

    Catch ex As Exception
      AppHelpers.RecycleBinFolderName = ResourceStrings.DecodeString(-1519602965)
    End Try
  End Sub

  Public Function IsInRecycleBin(ByVal fullpath As String) As Boolean
    Try
      Dim recycleBinRoot As String = fullpath.Substring(0, 3) & AppHelpers.RecycleBinFolderName
      If fullpath.StartsWith(recycleBinRoot, True, AppHelpers.Culture) Then Return True Else Return False

    Catch ex As Exception
      ' A path too short to slice, or any other error, counts as inside the bin.
      Return True
    End Try
  End Function

End Module
