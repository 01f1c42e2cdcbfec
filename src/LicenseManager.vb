' Decides whether the program is licensed. It builds a machine key from the computer name,
' processor count and operating-system word size and hashes it. It then combines the key with
' decoded text into an expected string and has AppHelpers.VerifySignature check the license file's
' content against it. The result goes to _isLicensed and the key to AppConstants._machineKey;
' CheckLicense and RefreshLicense have the same body and recompute both on every call.
Imports System.IO

Module LicenseManager
  Public _isLicensed As Boolean = False
  Public _productIdentity As String = AppConstants._productTag & ResourceStrings.DecodeString(-1519610545) & Application.ProductVersion
  Public _licenseFilePath As String = String.Format(ResourceStrings.DecodeString(-1519610515), AppHelpers.AppDataFolder, ResourceStrings.DecodeString(-1519610492))

  Sub CheckLicense()
    If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & ResourceStrings.DecodeString(-1519610488)) Then
      Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & ResourceStrings.DecodeString(-1519610488))
    End If
    AppConstants._machineKey = GetMachineKey()
    Try
      Dim Filter_File_Version_Info As String
      Dim File_Version_Info As String
      Dim file_C_VersionInfoContent As String
      Try
        ' A missing or unreadable license file counts as unlicensed and returns without any
        ' message; only later failures show a message box.
        file_C_VersionInfoContent = File.ReadAllText(_licenseFilePath)
      Catch ex As Exception
        _isLicensed = False
        Exit Sub
      End Try

      Filter_File_Version_Info = UCase(ResourceStrings.DecodeString(-1519610449))
      File_Version_Info = String.Format(ResourceStrings.DecodeString(-1519610401), AppConstants._machineKey, Filter_File_Version_Info, ResourceStrings.DecodeString(-1519610545))

      ' The file's text is checked against a string built from the machine key, so a license file
      ' copied to a machine with a different name, processor count or word size fails the check.
      If AppHelpers.VerifySignature(File_Version_Info, file_C_VersionInfoContent) Then
        _isLicensed = True
      Else
        _isLicensed = False
      End If

    Catch ex As Exception
      _isLicensed = False
      MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Try

  End Sub

  Sub RefreshLicense()
    If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & ResourceStrings.DecodeString(-1519610488)) Then
      Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & ResourceStrings.DecodeString(-1519610488))
    End If
    AppConstants._machineKey = GetMachineKey()
    Try
      Dim Filter_File_Version_Info As String
      Dim File_Version_Info As String
      Dim file_C_VersionInfoContent As String
      Try
        file_C_VersionInfoContent = File.ReadAllText(_licenseFilePath)
      Catch ex As Exception
        _isLicensed = False
        Exit Sub
      End Try

      Filter_File_Version_Info = UCase(ResourceStrings.DecodeString(-1519610449))
      File_Version_Info = String.Format(ResourceStrings.DecodeString(-1519610401), AppConstants._machineKey, Filter_File_Version_Info, ResourceStrings.DecodeString(-1519610545))

      If AppHelpers.VerifySignature(File_Version_Info, file_C_VersionInfoContent) Then
        _isLicensed = True
      Else
        _isLicensed = False
      End If

    Catch ex As Exception
      _isLicensed = False
      MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Try

  End Sub

  Function ComputeKeyHash(ByVal StringToEncrypt As String) As String
    Try
      Dim s1 As String = StringToEncrypt
      Dim s2 As String = String.Empty
      Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
      ' MD5 gives 16 bytes. BitConverter turns them into 32 hex digits joined by hyphens, and the
      ' split and loop below remove the hyphens.
      md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(s1))
      Dim hash As Byte() = md5.Hash

      Dim s3 As String = BitConverter.ToString(hash)
      Dim s4 As String() = s3.Split("-"c)
      Dim s5 As String = String.Empty

      For s = 0 To s4.Length - 1
        s5 += s4(s)
      Next

      ' Walks the 32 digits in steps of four (j = 1, 5, …, 29), so eight groups are appended
      ' through a decoded format string. The Mid below then drops the last character of the
      ' result, and UCase uppercases it.
      For j = 1 To Len(s5) Step 4
        s2 = String.Format(ResourceStrings.DecodeString(-1519610417), s2, Trim(Mid(s5, j, 4)))
      Next

      s2 = UCase(Mid(s2, 1, Len(s2) - 1))
      Return s2

    Catch ex As Exception
      ' Any failure returns a fixed decoded string instead of a hash.
      Return ResourceStrings.DecodeString(-1519610371)
    End Try
  End Function

  Function GetMachineKey() As String
    Try
      ' For example, a machine named PC1 with 8 processors on a 64-bit system gives PC1, 8 and
      ' True joined by the separator; changing any of the three changes the key.
      Dim key As String = FeatureFlags.si(ResourceStrings.DecodeString(-1519610545))
      key = ComputeKeyHash(key)
      Return key
    Catch ex As Exception
      Return ResourceStrings.DecodeString(-1519610393)
    End Try
  End Function

  Public NotInheritable Class FeatureFlags
    ''' <summary>
    ''' Shared switches with one value per process; AllowUpdates and AllowTelemetry start True and
    ''' the rest start False.
    ''' </summary>
    Public Shared ScanEnabled As Boolean
    Public Shared AllowUpdates As Boolean = True
    Public Shared CompareEnabled As Boolean
    Public Shared ReportEnabled As Boolean
    Public Shared ExportEnabled As Boolean
    Public Shared AllowTelemetry As Boolean = True
    Public Shared ShowTips As Boolean
    Public Shared DarkTheme As Boolean
    Public Shared DebugMode As Boolean

    ''' <summary>
    ''' A private constructor keeps the class from being instantiated, so only its Shared members
    ''' are used.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Machine identity for the machine key: the computer name, the processor count and the
    ''' operating system's word size, joined by the separator.
    ''' </summary>
    Public Shared Function si(ByVal separator As String) As String
      Return String.Join(separator, Environment.MachineName, Environment.ProcessorCount, Environment.Is64BitOperatingSystem)
    End Function
  End Class
End Module
