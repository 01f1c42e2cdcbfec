''' <summary>
''' Holds the program's shared settings and lookup values: decoded strings for renaming, backup and
''' downloads, file-type masks, byte-size units, default option values and the preview categories.
''' Every field is initialized once, on first use of the module. _machineKey starts empty and is
''' filled in by LicenseManager when the machine key is computed.
''' </summary>
Module AppConstants
    Public _renamePrefix As String = ResourceStrings.DecodeString(-1519611772)
    ''' <summary>
    ''' Now.Date is read when the module initializes, so a run that passes midnight keeps the
    ''' earlier date in the suffix.
    ''' </summary>
    Public _renameSuffix As String = ResourceStrings.DecodeString(-1519611767) & Now.Date.ToString(ResourceStrings.DecodeString(-1519611727))
    Public _backupFolder As String = ResourceStrings.DecodeString(-1519611738)
    Public _downloadUrl As String = ResourceStrings.DecodeString(-1519611688)
    Public _machineKey As String = String.Empty
    Public _productTag As String = ResourceStrings.DecodeString(-1519610064)
    Public _licenseFileName As String = ResourceStrings.DecodeString(-1519610066)
    Public _defaultLimit As Integer
    Public _musicExtensions As String = ResourceStrings.DecodeString(-1519610000)
    Public _imageExtensions As String = ResourceStrings.DecodeString(-1519610337)
    Public _invalidNameChars As New List(Of Char)
    ''' <summary>
    ''' Six system locations, read once at startup; GetFolderPath returns an empty string for a
    ''' folder that doesn't exist on the machine.
    ''' </summary>
    Public _specialFolderPaths As String() = {Environment.GetFolderPath(Environment.SpecialFolder.Windows), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)}

    ''' <summary>
    ''' Each mask is a two-element array: the display name from MessageText at index 0 and a decoded
    ''' pattern string at index 1. The arrays are Shared, so every use reads the same instances.
    ''' </summary>
    Public Structure FileTypeMasks
        Public Shared AllFilesMask As String() = {MessageText.AllFilesMaskName(), ResourceStrings.DecodeString(-1519610951)}
        Public Shared DocumentsMask As String() = {MessageText.DocumentsMaskName(), ResourceStrings.DecodeString(-1519610973)}
        Public Shared ArchivesMask As String() = {MessageText.ArchivesMaskName(), ResourceStrings.DecodeString(-1519610921)}
        Public Shared SystemFilesMask As String() = {MessageText.SystemFilesMaskName(), ResourceStrings.DecodeString(-1519611320)}
        Public Shared TextFilesMask As String() = {MessageText.TextFilesMaskName(), ResourceStrings.DecodeString(-1519611176)}
        Public Shared TempFilesMask As String() = {MessageText.TempFilesMaskName(), ResourceStrings.DecodeString(-1519611602)}
        Public Shared AudioFilesMask As String() = {MessageText.AudioFilesMaskName(), ResourceStrings.DecodeString(-1519611444)}
        Public Shared ImageFilesMask As String() = {MessageText.ImageFilesMaskName(), ResourceStrings.DecodeString(-1519611820)}
        Public Shared VideoFilesMask As String() = {MessageText.VideoFilesMaskName(), ResourceStrings.DecodeString(-1519611802)}

        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field or event, and every
        ''' mask here is Shared, so this field is what lets the structure compile.
        ''' </summary>
        Private _reserved As Integer
    End Structure

    ''' <summary>
    ''' Multipliers for converting byte counts, each 1024 times the one before; for example 5242880
    ''' bytes divided by Megabytes gives 5.
    ''' </summary>
    Public Enum EnumFileSizes
        [Byte] = 1
        Kilobytes = 1024
        Megabytes = 1048576
        Gigabytes = 1073741824
    End Enum

    ''' <summary>
    ''' Default values for user options, where -1 is what CInt(True) gives in Visual Basic and 0 is
    ''' False. Because many members share a value, converting a value back to a member name cannot
    ''' tell them apart, so these members only carry meaning when read by name.
    ''' </summary>
    Public Enum ProgSettings
        s_ScanSubFolders = -1
        s_DoNotScanRecycleBin = -1
        s_SkipTmpFiles = -1
        s_SkipZeroFiles = -1
        s_SkipSystemFolders_Files = -1
        s_SkipHiddenFolders = -1
        s_ConfirmOnExit = 0
        s_AutoUpdateCheck = -1
        s_MaximizeWindowStartup = 0
        s_MinimizeToTray = 0
        s_AutoSaveUserSetting = -1
        s_LoadUserSetting = -1
        s_AppLog = 0
        s_StartHelp = -1
        s_protectSystemFolders_Files = -1
        s_DeleteEmptyFolders = 0
        s_MarkProcessedFilesDifferentColor = -1
        s_DeleteFilesToRecycleBin = -1
        s_MaintainFoldersStructur = -1
        ss_FileSize = 0
        SimilarCrc = -1
        ss_ByteByte = 0
        ss_FileName = 0
        ss_FileExtention = 0
        ss_Album = -1
        ss_Title = 0
        ss_Artist = -1
        ss_MusicFileName = 0
        ss_MusicDataOnly = -1
        ss_MusicTags = 0
        'Image
        ii_Similarity = -1
        ii_AspectRatio = 0
        ii_Resolution = 0
        ii_ImageFileName = 0
        'Files
        f_ScanSizeRange = 0
        f_ScanDateRange = 0
        f_ByFileModifiedDate = -1
        f_ByFileCreateDate = 0
    End Enum

    ''' <summary>
    ''' The preview kinds, valued as the categories that AppHelpers.DetectFileCategory returns.
    ''' </summary>
    Public Enum PreviewKind
        TextFile = 0
        Music = 1
        Graphic = 6
        Video = 7
        Unknown = 8
    End Enum
End Module
