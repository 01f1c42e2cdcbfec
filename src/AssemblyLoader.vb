' Loads a library stored as a manifest resource of the running assembly and records it by full
' name so that FindLoadedAssembly can return it later. It first tries to load straight from the
' resource bytes. Only if that throws are the bytes copied to a file in the temp folder and loaded
' from there. Any other failure ends the call silently.
Imports System.IO
Imports System.Reflection

Public NotInheritable Class AssemblyLoader
    Private Shared assemblies As Dictionary(Of String, Assembly) = Nothing

    Public Shared Sub LoadEmbeddedAssembly(ByVal libraryName As String, ByVal fileName As String)
        Try
            ' Created on the first call and shared by every later call.
            If assemblies Is Nothing Then assemblies = New Dictionary(Of String, Assembly)()
            Dim bytes As Byte() = Nothing
            Dim loaded As Assembly = Nothing
            Dim executingAssembly As Assembly = Assembly.GetExecutingAssembly()
            Using resourceStream As Stream = executingAssembly.GetManifestResourceStream(libraryName)
                If resourceStream Is Nothing Then Throw New Exception(libraryName & MessageText.NotAmongEmbeddedResources())
                bytes = New Byte(CInt(resourceStream.Length) - 1) {}
                resourceStream.Read(bytes, 0, CInt(resourceStream.Length))

                Try
                    loaded = Assembly.Load(bytes)
                    ' Dictionary.Add throws on a full name already recorded. That lands in the
                    ' catch below and sends the call down the file path, where the second Add
                    ' throws again, so a repeat call changes nothing.
                    assemblies.Add(loaded.FullName, loaded)
                    Return
                Catch
                End Try
            End Using

            ' A temp copy is reused only when its SHA1 digest matches the resource's, so a file
            ' with different content is overwritten before loading.
            Dim loadFromFile As Boolean = False
            Dim filePath As String = String.Empty
            Using sha1 As New System.Security.Cryptography.SHA1CryptoServiceProvider()
                Dim txtHash As String = BitConverter.ToString(sha1.ComputeHash(bytes)).Replace(ResourceStrings.DecodeString(-1519610273), String.Empty)
                filePath = Path.GetTempPath() & fileName

                If File.Exists(filePath) Then
                    Dim fileBytes As Byte() = File.ReadAllBytes(filePath)
                    Dim fileTxtHash As String = BitConverter.ToString(sha1.ComputeHash(fileBytes)).Replace(ResourceStrings.DecodeString(-1519610273), String.Empty)

                    If txtHash = fileTxtHash Then
                        loadFromFile = True
                    Else
                        loadFromFile = False
                    End If
                Else
                    loadFromFile = False
                End If
            End Using

            If (Not loadFromFile) Then File.WriteAllBytes(filePath, bytes)
            loaded = Assembly.LoadFile(filePath)
            assemblies.Add(loaded.FullName, loaded)
        Catch ex As System.Exception
        End Try
    End Sub

    Public Shared Function FindLoadedAssembly(ByVal name As String) As Assembly
        If assemblies Is Nothing OrElse assemblies.Count = 0 Then Return Nothing
        ' Keys are Assembly.FullName, so name must be the full display name, not just the simple
        ' name.
        If assemblies.ContainsKey(name) Then Return assemblies(name)
        Return Nothing
    End Function
End Class
