Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

''' <summary>
''' Holds the program's shared state and the helpers around it: global settings fields, a DataSet of
''' persisted tables, and routines for logging, image scaling, update checks, hashing, file
''' comparison and binary save and load. CreateTables must run first: it gives the module's
''' DataTables their columns and registers the persisted ones in AppDataSet, after which the other
''' routines find them by name through AppDataSet.Tables. LoadDataFile either rebuilds factory
''' content through ReloadAll (LoadDefaultMasks, the include/exclude split, WriteDefaultSettings)
''' and saves it, or replaces AppDataSet with a deserialized copy, to which SyncSettingsColumns can
''' add the settings columns it lacks. Many helpers swallow exceptions and return a fallback value
''' instead of raising.
''' </summary>
Module AppHelpers

    Public Culture As CultureInfo

    Public SkippedExtensions As String()

    Public FileScanMasks As String()

    Public MusicScanMasks As String()

    Public ImageScanMasks As String()

    Public IncludedScanFolders As String()

    Public ExcludedScanFolders As String()

    Public DateFilterFrom As DateTime

    Public DateFilterTo As DateTime

    Public SettingsColumnCount As Integer

    'info

    Public RecycleBinFolderName As String = ResourceStrings.DecodeString(-1519602965)

    ''' <summary>
    ''' Starts from the same string as SavedUiCultureName and DefaultUiCultureName, so all three are
    ''' equal until other code changes one; DefaultUiCultureName is the value the settings table's
    ''' culture column is seeded with.
    ''' </summary>
    Public UiCultureName As String = ResourceStrings.DecodeString(-1519608568)

    Public SavedUiCultureName As String = ResourceStrings.DecodeString(-1519608568)

    Public DefaultUiCultureName As String = ResourceStrings.DecodeString(-1519608568)


    'text colors, fonts etc

    Public RegularFont As Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0F, FontStyle.Regular)

    ''' <summary>
    ''' Uses the same family-name string as RegularFont and as StringToFont's fallback; both fonts
    ''' are written to the settings table as text through FontToString.
    ''' </summary>
    Public StrikeoutFont As Font = New Font(ResourceStrings.DecodeString(-1519608572), 9.0F, FontStyle.Strikeout)


    ''' <summary>
    ''' These four colors are stored in the settings table as the decimal text of their ToArgb
    ''' value, e.g. Color.White becomes "-1".
    ''' </summary>
    Public NormalBackColor As Color = Color.White

    Public SelectedBackColor As Color = Color.LightBlue

    Public TextColor As Color = Color.Black

    Public DisabledColor As Color = Color.Gray


    Public ShowAlerts As Boolean = False

    Public AutoSave As Boolean = True

    Public ForceUpdate As Boolean = False

    Public SkipExcludedExtensions As Boolean = False

    'update
    Public WhatsNewText As String = String.Empty

    Public SizeFilterMin As Long = 1

    Public SizeFilterMax As Long = 1

    Public SelectedScanMode As Integer = 1

    Public RunningScanMode As Integer = 1

    Public LatestVersion As Version = Nothing

    Public IsUpdateAvailable As Boolean = False

    Public IsVerbose As Boolean = False

    Public IsBusy As Boolean = False

    Public SizeFilterOn As Boolean = False

    Public DateFilterOn As Boolean = False

    Public IsLoaded As Boolean = False

    Public LastError As String = String.Empty


    'application paths

    Public AppDataFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + ResourceStrings.DecodeString(-1519610488)

    ''' <summary>
    ''' Built by a format string from AppDataFolder and a file name; ReloadAll deletes and rewrites
    ''' this file when asked to save.
    ''' </summary>
    Public DataFilePath As String = String.Format(ResourceStrings.DecodeString(-1519584324), AppDataFolder, ResourceStrings.DecodeString(-1519584304))

    'generic variables
    Public EmptyBytes As Byte() = New Byte() {0, 0}

    Public DefaultName As String = ResourceStrings.DecodeString(-1519598684)

    Public PendingText As String = String.Empty

    Public EditedMaskList As Integer = 1


    'database variables
    Public AppDataSet As DataSet = New DataSet(ResourceStrings.DecodeString(-1519584315))

    ''' <summary>
    ''' Each persisted table is named at construction, and the rest of the module looks tables up by
    ''' that name through AppDataSet.Tables rather than through these fields; this matters once
    ''' LoadDataFile has swapped AppDataSet, because these fields still point at the original
    ''' tables.
    ''' </summary>
    Public DefaultMasksTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519587307))

    Public IncludeMasksTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519599024))

    Public ExcludeMasksTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519598313))

    Public IncludedFoldersTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519598645))

    Public ExcludedFoldersTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519598598))

    ''' <summary>
    ''' Meant to hold a single row of settings: one Boolean column per ProgSettings member plus
    ''' typed columns with defaults, all added in CreateTables; code reads Rows(0) directly, so an
    ''' empty table makes those reads throw.
    ''' </summary>
    Public SettingsTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519609405))

    Public ProtectedFoldersTable As DataTable = New DataTable(ResourceStrings.DecodeString(-1519612968))

    'temp storage

    Public FileTable As New DataTable

    Public ArchiveTable As New DataTable

    Public HistoryTable As New DataTable

    Public EmptyDataSet As New DataSet

    ''' <summary>
    ''' Appends one timestamped entry to the log file named in the settings row, but only when
    ''' logging is switched on there; every error, including a missing settings row, is swallowed
    ''' and nothing is logged.
    ''' </summary>
    Public Sub AppendLog(ByVal title As String, ByVal text As StringBuilder)

        Try

            ' The switch is a Boolean column that CreateTables defaults to False; with no settings
            ' row, Rows(0) throws and the outer Catch drops the entry.
            If AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602776)) = False Then

                Exit Sub
            End If

            Dim logPath As String = AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727))

            If System.IO.File.Exists(logPath) = False Then
                ' When the configured file cannot be created, the setting itself is overwritten
                ' with a fallback file under AppDataFolder, so later calls go straight there; if
                ' that also fails, the outer Catch ends the call.
                Try
                    System.IO.File.Create(logPath).Close()
                Catch ex As Exception

                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727)) = AppDataFolder + ResourceStrings.DecodeString(-1519584266)

                    logPath = AppDataFolder + ResourceStrings.DecodeString(-1519584266)
                    System.IO.File.Create(logPath).Close()
                End Try

            End If

            ' Insert and Append change the caller's StringBuilder itself, so after the call the
            ' builder holds the whole entry: timestamp, separator, title, separator, the text,
            ' then a closing string.
            text.Insert(0, Now() + ResourceStrings.DecodeString(-1519584273) + title + ResourceStrings.DecodeString(-1519608998))

            text.Append(ResourceStrings.DecodeString(-1519584715))


            System.IO.File.AppendAllText(logPath, text.ToString())

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' String overload of the same logger, with the same enable switch and fallback path; the entry
    ''' is built by prepending, so the last piece prepended ends up first.
    ''' </summary>
    Public Sub AppendLog(ByVal title As String, ByVal text As String)

        Try

            If AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602776)) = False Then

                Exit Sub
            End If

            Dim logPath As String = AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727))

            If System.IO.File.Exists(logPath) = False Then
                Try
                    System.IO.File.Create(logPath).Close()
                Catch ex As Exception

                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727)) = AppDataFolder + ResourceStrings.DecodeString(-1519584266)

                    System.IO.File.Create(AppDataFolder + ResourceStrings.DecodeString(-1519584266)).Close()
                    logPath = AppDataFolder + ResourceStrings.DecodeString(-1519584266)
                End Try

            End If

            ' After these three lines the text reads title, separator, timestamp, separator, a
            ' fixed prefix, then the original text; here the title precedes the timestamp, the
            ' reverse of the StringBuilder overload.
            text = ResourceStrings.DecodeString(-1519584685) + text

            text = Now() + ResourceStrings.DecodeString(-1519608998) + text

            text = title + ResourceStrings.DecodeString(-1519608998) + text

            ' The format string then wraps the result, with the same separator string passed as
            ' its second argument.
            text = String.Format(ResourceStrings.DecodeString(-1519584641), text, ResourceStrings.DecodeString(-1519608998))

            System.IO.File.AppendAllText(logPath, text.ToString())

        Catch ex As Exception


        End Try

    End Sub

    'resize image
    Public Function ResizeImage(ByVal imgToResize As Bitmap, ByVal width As Integer, ByVal height As Integer) As Bitmap

        ' Scales the source to fit inside a width by height canvas while keeping its aspect ratio,
        ' centred on the free axis; the canvas is 32bpp ARGB and is never filled, so the margins
        ' stay transparent.
        Try

            Dim resized As New Bitmap(width, height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)

            Dim sourceRatio As Double = CDbl(imgToResize.Width) / CDbl(imgToResize.Height)

            Dim targetRatio As Double = CDbl(resized.Width) / CDbl(resized.Height)

            Dim drawX As Integer = 0
            Dim drawY As Integer = 0
            Dim drawWidth As Integer = resized.Width
            Dim drawHeight As Integer = resized.Height

            If (targetRatio = sourceRatio) Then
            ElseIf (targetRatio > sourceRatio) Then

                ' The canvas is relatively wider, so the image takes the full height and a
                ' narrower width centred horizontally. E.g. a 200×400 source (ratio 0.5) into
                ' 100×100: drawWidth = floor(0.5 × 100) = 50, drawX = floor((100 − 50) / 2) = 25.
                drawWidth = System.Convert.ToInt32(Math.Floor(sourceRatio * drawHeight))
                drawX = System.Convert.ToInt32(Math.Floor(CDbl(resized.Width - drawWidth) / 2))
            Else

                ' The canvas is relatively taller, so the image takes the full width and a smaller
                ' height centred vertically. E.g. a 400×200 source (ratio 2) into 100×100:
                ' drawHeight = floor(0.5 × 100) = 50, drawY = 25.
                drawHeight = System.Convert.ToInt32(Math.Floor((1 / sourceRatio * drawWidth)))
                drawY = System.Convert.ToInt32(Math.Floor(CDbl(resized.Height - drawHeight) / 2))
            End If

            Using g As Graphics = Graphics.FromImage(resized)

                With g
                    .CompositingQuality = CompositingQuality.HighQuality
                    .InterpolationMode = InterpolationMode.HighQualityBicubic
                    .PixelOffsetMode = PixelOffsetMode.HighQuality
                    .SmoothingMode = SmoothingMode.AntiAlias
                    .CompositingMode = CompositingMode.SourceOver

                    .DrawImage(imgToResize, drawX, drawY, drawWidth, drawHeight)
                End With
            End Using

            ' The caller owns the returned bitmap and must dispose it.
            Return resized


        Catch ex As Exception

            ' Any failure, such as a zero or negative size making the Bitmap constructor throw,
            ' yields Nothing, so callers must check the result.
            Return Nothing

        End Try

    End Function

    ' check for update
    Public Function CheckForUpdate() As Boolean

        Dim tempPath As String = String.Empty

        ' Returns True only when the version read from the update XML is newer than this
        ' assembly's version; every failure along the way ends in False.
        Dim reader = New XmlTextReader(ResourceStrings.DecodeString(-1519584627))

        Try

            Try

                reader.MoveToContent()

            Catch ex As Exception

                ' This exception is caught by the enclosing Try, so an unreadable document also
                ' ends as False and the message is discarded.
                Throw New Exception(MessageText.UpdateInfoUnreadable())

            End Try

            Dim currentProperty As String = String.Empty

            ' Only a document whose root element has the expected name is parsed; otherwise
            ' LatestVersion keeps whatever value it had before the call.
            If reader.NodeType = XmlNodeType.Element _
                AndAlso reader.Name = ResourceStrings.DecodeString(-1519584568) Then

                Do While reader.Read()
                    If reader.NodeType = XmlNodeType.Element Then
                        ' Each text node is attributed to the most recently opened element,
                        ' because currentProperty is not reset at end tags; elements not named in
                        ' the Select are read but ignored.
                        currentProperty = reader.Name
                    ElseIf reader.NodeType = XmlNodeType.Text AndAlso reader.HasValue Then

                        Select Case currentProperty
                            Case ResourceStrings.DecodeString(-1519584532)
                                LatestVersion = New Version(reader.Value)

                            Case ResourceStrings.DecodeString(-1519585006)
                                tempPath = reader.Value

                            Case ResourceStrings.DecodeString(-1519585020)
                                WhatsNewText = reader.Value

                            Case ResourceStrings.DecodeString(-1519584971)
                                ' Side effect on shared state: the download address is stored in
                                ' AppConstants for other code to use.
                                AppConstants._downloadUrl = reader.Value

                        End Select
                    End If
                Loop
            End If

            Dim currentVersion As System.Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version

            If currentVersion.CompareTo(LatestVersion) < 0 Then

                Return True
            Else

                Return False
            End If

        Catch ex As Exception

            Return False

        Finally

            ' The reader is closed whether parsing succeeded, failed or returned early.
            If reader IsNot Nothing Then
                reader.Close()
            End If

        End Try

    End Function

    ''' <summary>
    ''' Splits a list entry at the first exact, case-sensitive occurrence of a separator string:
    ''' part 1 returns the trimmed text starting two characters after where the separator begins,
    ''' and any other part returns the trimmed text before it.
    ''' </summary>
    Public Function ParseFieldValue(ByVal listItem As String, ByVal part As Integer) As String

        Try

            Dim separatorPos As Integer = InStr(listItem, ResourceStrings.DecodeString(-1519584986), CompareMethod.Binary)

            ' InStr is 1-based. E.g. if the separator starts at position 5, part 1 takes position
            ' 7 to the end and the other part takes positions 1 to 4.
            separatorPos = separatorPos + 2

            Dim value As String = String.Empty

            If part = 1 Then

                value = (Trim(Mid(listItem, separatorPos, Len(listItem) - separatorPos + 1)))
            Else

                ' If the separator is absent, InStr gives 0, so this asks Mid for a length of −1,
                ' which throws and returns String.Empty; part 1 in that case returns everything
                ' but the first character.
                value = (Trim(Mid(listItem, 1, separatorPos - 3)))
            End If

            Return value

        Catch ex As Exception

            Return String.Empty

        End Try

    End Function

    'restore, backup and data reset
    Public Sub LoadDefaultMasks()

        ' Requires CreateTables to have put the default-masks table into AppDataSet with its two
        ' Boolean and two text columns; each row is the two flags, then the mask's element 0 (the
        ' name FindMaskName returns) and element 1 (the extension text searched).
        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Clear()

        ' The values 0 and 1 convert to False and True in the Boolean columns, so the all-files
        ' row is the only one with the first flag off and the second on; every other row has the
        ' reverse.
        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(0, 1, AppConstants.FileTypeMasks.AllFilesMask(0), AppConstants.FileTypeMasks.AllFilesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.DocumentsMask(0), AppConstants.FileTypeMasks.DocumentsMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.ArchivesMask(0), AppConstants.FileTypeMasks.ArchivesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.SystemFilesMask(0), AppConstants.FileTypeMasks.SystemFilesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.TextFilesMask(0), AppConstants.FileTypeMasks.TextFilesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.TempFilesMask(0), AppConstants.FileTypeMasks.TempFilesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.AudioFilesMask(0), AppConstants.FileTypeMasks.AudioFilesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.ImageFilesMask(0), AppConstants.FileTypeMasks.ImageFilesMask(1))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows.Add(1, 0, AppConstants.FileTypeMasks.VideoFilesMask(0), AppConstants.FileTypeMasks.VideoFilesMask(1))

    End Sub

    ''' <summary>
    ''' Must run once before the other table routines. It adds columns to the module's tables, so a
    ''' second call hits a duplicate column name, throws, and the Catch ends it silently; a failure
    ''' part-way likewise leaves the later tables without columns and unregistered in AppDataSet.
    ''' </summary>
    Public Sub CreateTables()

        Dim names As Array

        Dim i As Integer

        Try

            IncludedFoldersTable.Columns.Add(ResourceStrings.DecodeString(-1519584983), GetType(String))

            ExcludedFoldersTable.Columns.Add(ResourceStrings.DecodeString(-1519584953), GetType(String))

            ProtectedFoldersTable.Columns.Add(ResourceStrings.DecodeString(-1519584899), GetType(String))

            DefaultMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519586821), GetType(Boolean))

            DefaultMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519597876), GetType(Boolean))

            DefaultMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519598982), GetType(String))

            DefaultMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519597831), GetType(String))

            IncludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519586821), GetType(Boolean))

            IncludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519597876), GetType(Boolean))

            IncludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519598982), GetType(String))

            IncludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519597831), GetType(String))

            ExcludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519586821), GetType(Boolean))

            ExcludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519597876), GetType(Boolean))

            ExcludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519598982), GetType(String))

            ExcludeMasksTable.Columns.Add(ResourceStrings.DecodeString(-1519597831), GetType(String))


            ' One Boolean column per ProgSettings member, named after the member;
            ' WriteDefaultSettings and SyncSettingsColumns later derive each value from the
            ' member's number.
            names = [Enum].GetNames(GetType(AppConstants.ProgSettings))

            For i = 0 To names.Length - 1

                SettingsTable.Columns.Add(names(i).ToString(), GetType(Boolean))

            Next

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519584917), GetType(String))

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519584872), GetType(String))

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519584887), GetType(String))

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519602753), GetType(Integer))

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612801), GetType(Integer))

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612777), GetType(Integer))

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519602727), GetType(String))

            ' Column defaults matter: DataTable fills them into every new row, and
            ' SyncSettingsColumns copies them into a loaded settings table that lacks the column.
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519602727)).DefaultValue = AppDataFolder + ResourceStrings.DecodeString(-1519584860)

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519598227), GetType(Integer))

            SettingsTable.Columns(ResourceStrings.DecodeString(-1519598227)).DefaultValue = 0

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519598180), GetType(Integer))

            SettingsTable.Columns(ResourceStrings.DecodeString(-1519598180)).DefaultValue = 0

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519598195), GetType(String))

            SettingsTable.Columns(ResourceStrings.DecodeString(-1519598195)).DefaultValue = ResourceStrings.DecodeString(-1519584815)

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519598152), GetType(String))

            SettingsTable.Columns(ResourceStrings.DecodeString(-1519598152)).DefaultValue = ResourceStrings.DecodeString(-1519584815)

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519598123), GetType(System.DateTime))

            SettingsTable.Columns(ResourceStrings.DecodeString(-1519598123)).DefaultValue = DateTime.Today

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519598140), GetType(System.DateTime))

            SettingsTable.Columns(ResourceStrings.DecodeString(-1519598140)).DefaultValue = DateTime.Today

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612889), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519612889)).DefaultValue = FontToString(RegularFont)

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612882), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519612882)).DefaultValue = FontToString(StrikeoutFont)

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612847), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519612847)).DefaultValue = NormalBackColor.ToArgb().ToString()

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612840), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519612840)).DefaultValue = SelectedBackColor.ToArgb().ToString()

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612861), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519612861)).DefaultValue = TextColor.ToArgb().ToString()

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519612811), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519612811)).DefaultValue = DisabledColor.ToArgb().ToString()

            SettingsTable.Columns.Add(ResourceStrings.DecodeString(-1519602742), GetType(String))
            SettingsTable.Columns(ResourceStrings.DecodeString(-1519602742)).DefaultValue = DefaultUiCultureName

            ' The Boolean settings that the program reads and writes under these keys, with the
            ' defaults of the settings dialog's restore-defaults routines (False where it has none).
            For Each key As Integer In {-1519609834, -1519608149, -1519612643, -1519612475, -1519612636, -1519612910, -1519612919, -1519612430, -1519612584, -1519612213, -1519612189, -1519612511, -1519612558, -1519612714, -1519602877, -1519602887, -1519612686, -1519602928}
                SettingsTable.Columns.Add(ResourceStrings.DecodeString(key), GetType(Boolean)).DefaultValue = True
            Next
            For Each key As Integer In {-1519609347, -1519612195, -1519612566, -1519612536, -1519612790, -1519612764, -1519612731, -1519602838, -1519602817, -1519602810, -1519602858, -1519612701, -1519602944, -1519609684, -1519602776, -1519602689, -1519598255, -1519598262, -1519598277, -1519598323}
                SettingsTable.Columns.Add(ResourceStrings.DecodeString(key), GetType(Boolean)).DefaultValue = False
            Next


            ' The Long column added third is the size column that SumFileSizes totals.
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519609726), GetType(Boolean))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519609491), GetType(Integer))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607971), GetType(Long))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519609677), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607998), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607948), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519609612), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519609449), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607964), GetType(DateTime))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607918), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607922), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607899), GetType(DateTime))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519609389), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607843), GetType(Long))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607870), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607818), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607835), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519607831), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608296), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608310), GetType(Byte()))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608287), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608234), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608252), GetType(String))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519584808), GetType(Integer))
            FileTable.Columns.Add(ResourceStrings.DecodeString(-1519594283), GetType(String))
            FileTable.TableName = ResourceStrings.DecodeString(-1519587044)

            ' ArchiveTable and HistoryTable share their first, third and fourth column names, and
            ' HistoryTable's second column has the same name as one of FileTable's.
            ArchiveTable.Columns.Add(ResourceStrings.DecodeString(-1519609726), GetType(Boolean))
            ArchiveTable.Columns.Add(ResourceStrings.DecodeString(-1519609471), GetType(String))
            ArchiveTable.Columns.Add(ResourceStrings.DecodeString(-1519609421), GetType(Integer))
            ArchiveTable.Columns.Add(ResourceStrings.DecodeString(-1519584777), GetType(String))

            HistoryTable.Columns.Add(ResourceStrings.DecodeString(-1519609726), GetType(Boolean))
            HistoryTable.Columns.Add(ResourceStrings.DecodeString(-1519609389), GetType(String))
            HistoryTable.Columns.Add(ResourceStrings.DecodeString(-1519609421), GetType(Integer))
            HistoryTable.Columns.Add(ResourceStrings.DecodeString(-1519584777), GetType(String))


            ' A table is added only if none of that name is present yet, so a DataSet that already
            ' holds one keeps its own copy.
            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519587307)) = False Then
                AppDataSet.Tables.Add(DefaultMasksTable)
            End If

            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519599024)) = False Then
                AppDataSet.Tables.Add(IncludeMasksTable)
            End If

            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519598313)) = False Then
                AppDataSet.Tables.Add(ExcludeMasksTable)
            End If

            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519598645)) = False Then
                AppDataSet.Tables.Add(IncludedFoldersTable)
            End If

            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519598598)) = False Then
                AppDataSet.Tables.Add(ExcludedFoldersTable)
            End If

            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519609405)) = False Then
                AppDataSet.Tables.Add(SettingsTable)
            End If

            If AppDataSet.Tables.Contains(ResourceStrings.DecodeString(-1519612968)) = False Then
                AppDataSet.Tables.Add(ProtectedFoldersTable)
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the include and exclude mask tables from the default masks: every default row is
    ''' copied into the include table, and every row whose extension text lacks a fixed marker
    ''' string is also copied into the exclude table. ReloadAll repeats the same split inline.
    ''' </summary>
    Public Sub SplitDefaultMasks(ByVal requested_files As Boolean, ByVal requested_folders As Boolean)

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows.Clear()

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519598313)).Rows.Clear()

        For Each r As DataRow In AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows

            ' ItemArray copies the values into a new row, because a DataRow cannot belong to two
            ' tables; edits in one table therefore do not reach the others.
            AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows.Add(r.ItemArray)

            If r.Item(ResourceStrings.DecodeString(-1519597831)).ToString().Contains(ResourceStrings.DecodeString(-1519610951)) Then

            Else

                AppDataSet.Tables(ResourceStrings.DecodeString(-1519598313)).Rows.Add(r.ItemArray)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Brings the settings table held in AppDataSet, for instance one loaded from an older data
    ''' file, up to the schema of the module's SettingsTable by adding each missing column and
    ''' giving it a value in row 0; existing columns and their values are left alone.
    ''' </summary>
    Public Sub SyncSettingsColumns()

        Dim defaultValue As Integer = 0

        Dim isOn As Boolean = True

        Try

            ' Compared by name against the SettingsTable field. After LoadDataFile these are
            ' different instances; when they are the same instance, no column is missing.
            Dim savedColumns As DataColumnCollection = AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Columns

            For Each column As DataColumn In SettingsTable.Columns

                If savedColumns.Contains(column.ColumnName) = False Then

                    ' A setting that is no ProgSettings member (text, number, date) takes the
                    ' default of its column.
                    If Not System.Enum.IsDefined(GetType(AppConstants.ProgSettings), column.ColumnName) Then
                        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Columns.Add(column.ColumnName, column.DataType)
                        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(column.ColumnName) = column.DefaultValue
                        Continue For
                    End If

                    ' Enum.Parse yields the member, and its underlying number picks the default: 0
                    ' means off, any other value on. E.g. a member declared as 1 becomes True.
                    defaultValue = System.Enum.Parse(GetType(AppConstants.ProgSettings), column.ColumnName.ToString())

                    If defaultValue = 0 Then

                        isOn = False

                    Else

                        isOn = True

                    End If

                    ' Writing row 0 needs that row to exist; with no row the write throws and the
                    ' Catch ends the loop, leaving the new column empty and later columns unadded.
                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Columns.Add(column.ColumnName, column.DataType)

                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(column.ColumnName) = isOn

                End If

            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Resets the settings table in AppDataSet to a single row of factory values. It has no Try, so
    ''' a settings table lacking any column named here raises an error to the caller.
    ''' </summary>
    Public Sub WriteDefaultSettings()

        Dim names As Array = [Enum].GetNames(GetType(AppConstants.ProgSettings))

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows.Clear()

        ' Rows.Add(0) puts 0 in the first column and each column's DefaultValue (DBNull where none
        ' is set) in the rest; the lines below overwrite most of them, and columns not assigned
        ' here keep their defaults.
        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows.Add(0)

        Dim defaultValue As String

        Dim isOn As Boolean

        For i As Integer = 0 To names.Length - 1

            ' Same rule as SyncSettingsColumns: a member whose number is 0 gets False, any other
            ' gets True.
            defaultValue = System.Enum.Parse(GetType(AppConstants.ProgSettings), names(i).ToString())

            If defaultValue = 0.0 Then

                isOn = False
            Else

                isOn = True

            End If

            AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(names(i)) = isOn

        Next

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519584917)) = AppConstants._renamePrefix

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519584872)) = AppConstants._renameSuffix

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519584887)) = AppConstants._backupFolder

        ' Fixed numeric defaults of 1, 85 and 65; the last is written as 65.0 and stored as the
        ' Integer 65 through the column's type conversion.
        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602753)) = 1

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612801)) = 85

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612777)) = 65.0

        ' Same log file path as the column's default.
        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727)) = AppDataFolder + ResourceStrings.DecodeString(-1519584860)

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519598227)) = 0

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519598180)) = 0

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519598195)) = ResourceStrings.DecodeString(-1519584815)

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519598152)) = ResourceStrings.DecodeString(-1519584815)

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519598123)) = DateTime.Today

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519598140)) = DateTime.Today

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612889)) = FontToString(RegularFont)

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612882)) = FontToString(StrikeoutFont)

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612847)) = NormalBackColor.ToArgb().ToString()

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612840)) = SelectedBackColor.ToArgb().ToString()

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612861)) = TextColor.ToArgb().ToString()

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612811)) = DisabledColor.ToArgb().ToString()

        AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602742)) = DefaultUiCultureName

    End Sub

    'search
    Public Function FindMaskName(ByVal extension As String) As String

        ' Returns the name (column 2) of the first include-mask row whose extension text (column
        ' 3) contains the given extension, both compared in upper case. Rows are checked in table
        ' order and matching is by substring, so row order decides overlaps, and an empty
        ' extension matches the first row.
        Try

            Dim extensions = String.Empty

            For Each row As DataRow In AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows

                extensions = UCase(row(3))

                If extensions.ToString().Contains(UCase(extension)) Then
                    Return CStr(row(2))
                End If

            Next

            ' When no row matched, a fixed fallback name is returned; a failed lookup returns
            ' String.Empty instead, so callers can see two different "not found" results.
            Return ResourceStrings.DecodeString(-1519585280)

        Catch ex As Exception

            Return String.Empty

        End Try


    End Function

    'restore configuration
    Public Sub ReloadAll(ByVal saveToFile As Boolean)

        ' Resets every table in AppDataSet to factory content (default masks, the include/exclude
        ' split, default settings, the protected-folder list), then optionally replaces the data
        ' file.
        Dim table As DataTable

        For Each table In AppDataSet.Tables

            ' Only rows are removed and the tables with their columns stay, so CreateTables must
            ' already have run.
            table.Rows.Clear()

        Next

        LoadDefaultMasks()

        Dim row As DataRow

        For Each row In AppDataSet.Tables(ResourceStrings.DecodeString(-1519587307)).Rows

            AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows.Add(row.ItemArray)

            ' Same split rule as SplitDefaultMasks.
            If row(ResourceStrings.DecodeString(-1519597831)).ToString().Contains(ResourceStrings.DecodeString(-1519610951)) Then

            Else

                AppDataSet.Tables(ResourceStrings.DecodeString(-1519598313)).Rows.Add(row.ItemArray)
            End If

        Next

        WriteDefaultSettings()

        Dim folderPath As String

        For Each folderPath In AppConstants._specialFolderPaths

            ' Empty entries in the special-folder list are skipped.
            If folderPath.Length > 0 Then

                AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Add(folderPath.ToString())

            End If

        Next

        If saveToFile = True Then
            Try

                ' The old file is deleted before writing; if SaveDataSet then fails, the error is
                ' swallowed and no data file remains.
                If My.Computer.FileSystem.FileExists(DataFilePath) Then My.Computer.FileSystem.DeleteFile(DataFilePath)

                SaveDataSet(AppDataSet, DataFilePath)

            Catch ex As Exception

            End Try

        End If


    End Sub

    'app. database file
    Public Function LoadDataFile(ByVal filePath As String, ByVal keepRows As Boolean) As Boolean

        ' Returns True both when a missing file led to a freshly written default data file and
        ' when the file was loaded; False only when loading threw.
        Try

            If My.Computer.FileSystem.FileExists(filePath) = False Then

                ' ReloadAll works on the current AppDataSet, so its tables must exist already.
                ReloadAll(True)

                Return True

            End If

            If keepRows = False Then

                For Each t As DataTable In AppDataSet.Tables

                    t.Rows.Clear()

                Next

            End If

            ' The current DataSet's tables are emptied before it is replaced; if LoadDataSet then
            ' throws, AppDataSet is still this emptied DataSet and the function returns False.
            For Each t As Object In AppDataSet.Tables

                t.Clear()

            Next

            ' From here AppDataSet is a new object: lookups by name see the loaded data, while the
            ' module's table fields still refer to the old, emptied tables.
            AppDataSet = LoadDataSet(filePath)

            For Each t As Object In AppDataSet.Tables

                t.EndInit()

            Next

            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function


    'computes greatest common divisor of two ints
    Public Function Gcd(ByVal a As Integer, ByVal b As Integer) As Integer

        ' Euclid's algorithm. E.g. Gcd(12, 18): 12 mod 18 = 12 gives (18, 12); 18 mod 12 = 6 gives
        ' (12, 6); 12 mod 6 = 0 gives (6, 0), so it returns 6. Gcd(x, 0) returns x and Gcd(0, 0)
        ' returns 0; because VB's Mod keeps the dividend's sign, a negative input can give a
        ' negative result, e.g. Gcd(−4, 0) = −4.
        Dim temp As Integer
        While (b <> 0)
            temp = a Mod b
            a = b
            b = temp
        End While
        Return a

    End Function

    ''' <summary>
    ''' Totals FileTable's size column. Val parses the leading number of each cell's text and
    ''' returns a Double, which is added to a Long total; the result is that total boxed as Object,
    ''' or the Integer 0 if anything throws.
    ''' </summary>
    Public Function SumFileSizes() As Object

        Dim row As Object

        Try
            Dim total As Long = 0

            For Each row In FileTable.Rows
                total = total + Val(row(ResourceStrings.DecodeString(-1519607971)))
            Next

            Return total
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Copies all of source into target from target's current position, then rewinds target so the
    ''' caller can read the copy at once. Both streams must be seekable: a non-seekable source
    ''' throws before any copying, and every error, including one mid-copy, is swallowed, leaving a
    ''' partial or empty copy.
    ''' </summary>
    Public Sub CopyStream(ByVal source As Stream, ByVal target As Stream)

        Try

            ' New Byte(8192) declares an upper bound, so the buffer holds 8193 bytes.
            Dim buffer As Byte() = New Byte(8192) {}

            source.Position = 0

            Do
                Dim read As Integer = source.Read(buffer, 0, buffer.Length)

                ' Read returning 0 is the only end signal; short reads are fine because exactly
                ' the bytes read are written.
                If read = 0 Then
                    Exit Do
                End If

                target.Write(buffer, 0, read)
            Loop

            target.Position = 0

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns the MD5 of the file's content as the concatenation of each hash byte formatted with
    ''' a fixed format string, or Nothing if the file cannot be opened or read.
    ''' </summary>
    Public Function ComputeFileMd5(ByVal filePath As String) As String

        Try

            Using md5 As New MD5CryptoServiceProvider()

                ' FileShare.Read lets other readers keep the file open while it is hashed; 65536
                ' is the stream's buffer size in bytes.
                Using fs As New FileStream(filePath, FileMode.Open, FileAccess.Read, FileShare.Read, 65536)

                    md5.ComputeHash(fs)

                    fs.Close()

                    ' md5.Hash holds the result of the last ComputeHash call, the same 16 bytes
                    ' that call returned.
                    Dim hash As Byte() = md5.Hash

                    Dim sb As New StringBuilder()

                    For Each b As Byte In hash
                        sb.Append(String.Format(ResourceStrings.DecodeString(-1519585198), b))
                    Next

                    Return sb.ToString()

                End Using

            End Using

        Catch ex As Exception

            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Copies from the stream's current position to its end, unlike ComputeStreamMd5, which rewinds
    ''' first; errors reach the caller.
    ''' </summary>
    Public Function ReadStreamBytes(ByVal input As Stream) As Byte()

        Using ms As New MemoryStream()

            input.CopyTo(ms)

            Return ms.ToArray()

        End Using

    End Function

    ''' <summary>
    ''' Stream counterpart of ComputeFileMd5 with the same byte formatting, but on failure it
    ''' returns the text "0" rather than Nothing.
    ''' </summary>
    Public Function ComputeStreamMd5(ByVal input As Stream) As String

        Try

            ' Rewinding makes the hash cover the whole stream whatever was read before, and the
            ' stream is left at its end afterwards; a non-seekable stream throws here and yields
            ' "0".
            input.Position = 0

            Dim md5 As New MD5CryptoServiceProvider()

            md5.ComputeHash(input)

            Dim hash As Byte() = md5.Hash

            Dim sb As New StringBuilder()

            For Each b As Byte In hash
                sb.Append(String.Format(ResourceStrings.DecodeString(-1519585198), b))
            Next

            Return sb.ToString()

        Catch ex As Exception

            Return CStr(0)

        End Try

    End Function

    ''' <summary>
    ''' Maps a path to a category code returned as text, by testing the extension, which includes
    ''' its dot (".txt" for "report.txt"), against each mask's extension text in upper case.
    ''' </summary>
    Public Function DetectFileCategory(ByVal filePath As String) As String

        Try

            Dim fi As New FileInfo(filePath)

            If fi.Extension = String.Empty Then
                Return CStr(8)
            End If

            ' Order matters because matching is by substring and the first hit wins: temp gives 2,
            ' text 0, audio 1, archives 4, images 6, system 3, video 7; no extension, no match or
            ' an invalid path gives 8.
            If UCase(AppConstants.FileTypeMasks.TempFilesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(2)
            End If

            If UCase(AppConstants.FileTypeMasks.TextFilesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(0)
            End If

            If UCase(AppConstants.FileTypeMasks.AudioFilesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(1)
            End If

            If UCase(AppConstants.FileTypeMasks.ArchivesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(4)
            End If

            If UCase(AppConstants.FileTypeMasks.ImageFilesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(6)
            End If

            If UCase(AppConstants.FileTypeMasks.SystemFilesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(3)
            End If

            If UCase(AppConstants.FileTypeMasks.VideoFilesMask(1)).Contains(UCase(fi.Extension)) Then
                Return CStr(7)
            End If

            Return CStr(8)

        Catch ex As Exception

            Return CStr(8)

        End Try

    End Function

    ''' <summary>
    ''' Converts an EnumFileSizes member name to its number; Enum.Parse matches case-sensitively
    ''' here and throws ArgumentException for an unknown name, which reaches the caller.
    ''' </summary>
    Public Function ParseFileSizeEnum(ByVal name As String) As Integer

        Return CInt(System.Enum.Parse(GetType(AppConstants.EnumFileSizes), name))

    End Function

    ''' <summary>
    ''' Picks the largest unit whose threshold the size strictly exceeds, rounds to two decimals in
    ''' the current culture's format and appends that unit's suffix; VB's / is floating-point
    ''' division, so no fraction is lost before rounding.
    ''' </summary>
    Public Function FormatFileSize(ByVal size As Long) As String

        Try

            Dim result As String = String.Empty

            ' E.g. 1536 bytes fails the first two tests and gives Math.Round(1.5, 2) = "1.5" with
            ' the suffix of the size > 1024 branch. Exactly 1024 bytes stays in the plain-bytes
            ' branch, and exactly 1,073,741,824 bytes is 1024 after two divisions, not above it,
            ' so it shows as "1024" with the second branch's suffix.
            If size / 1024 / 1024 > 1024 Then
                result = Math.Round(size / 1024 / 1024 / 1024, 2).ToString() + ResourceStrings.DecodeString(-1519585215)
                Return result
            End If

            If size / 1024 > 1024 Then
                result = Math.Round(size / 1024 / 1024, 2).ToString() + ResourceStrings.DecodeString(-1519585206)
                Return result
            End If

            If size > 1024 Then
                result = Math.Round(size / 1024, 2).ToString() + ResourceStrings.DecodeString(-1519585153)
            Else
                result = CStr(size) + ResourceStrings.DecodeString(-1519585184)
            End If

            Return result

        Catch ex As Exception

            Return ResourceStrings.DecodeString(-1519585130)

        End Try

    End Function

    ''' <summary>
    ''' Compares two files by length, then byte by byte, stopping at the first difference. It has no
    ''' Try, so a missing or locked file raises an error to the caller.
    ''' </summary>
    Public Function FilesAreIdentical(ByVal file1 As String, ByVal file2 As String) As Boolean

        Dim result As Boolean = False

        Dim b1 As Integer
        Dim b2 As Integer

        With My.Computer.FileSystem

            If .GetFileInfo(file1).Length = .GetFileInfo(file2).Length Then

                ' Equal lengths count as identical until a byte differs, so two empty files are.
                result = True

                ' Both files are read one byte at a time; FileStream's own buffering means this
                ' does not reach the disk for every byte.
                Using fs1 As New FileStream(file1, FileMode.Open, FileAccess.Read)

                    Using fs2 As New FileStream(file2, FileMode.Open, FileAccess.Read)

                        b1 = fs1.ReadByte()
                        b2 = fs2.ReadByte()

                        ' ReadByte returns −1 at the end of a stream; with equal lengths, both
                        ' ends arrive on the same step.
                        While b1 >= 0 AndAlso b2 >= 0

                            If b1 <> b2 Then
                                result = False
                                Exit While
                            End If

                            result = True

                            b1 = fs1.ReadByte()
                            b2 = fs2.ReadByte()

                        End While

                    End Using

                End Using

            End If

        End With

        Return result

    End Function

    ''' <summary>
    ''' Two Nothing arrays count as equal because they are the same reference, while a single
    ''' Nothing counts as unequal; otherwise equal lengths and equal bytes at every index are
    ''' required, returning at the first mismatch.
    ''' </summary>
    Public Function BytesEqual(ByVal first As Byte(), ByVal second As Byte()) As Boolean

        Try

            If first Is second Then
                Return True
            End If

            If first Is Nothing OrElse second Is Nothing Then
                Return False
            End If

            If first.Length <> second.Length Then
                Return False
            End If

            For i As Integer = 0 To first.Length - 1
                If first(i) <> second(i) Then
                    Return False
                End If
            Next

            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Returns a new DataTable holding the rows in the order of a DataView sort expression built
    ''' from the column name and direction (ASC or DESC in DataView syntax). The sort also stays on
    ''' the input table's DefaultView, and an unknown column throws to the caller.
    ''' </summary>
    Public Function SortTable(ByVal table As DataTable, ByVal column As String, ByVal direction As String) As DataTable

        table.DefaultView.Sort = column + ResourceStrings.DecodeString(-1519611129) + direction

        table = table.DefaultView.ToTable()

        Return table

    End Function

    ''' <summary>
    ''' Switches the caller's DataSet to binary remoting format before serializing, and the DataSet
    ''' keeps that setting afterwards; the bytes are the BinaryFormatter form that LoadDataSet reads
    ''' back.
    ''' </summary>
    Private Function SerializeDataSet(ByVal source As DataSet) As Byte()

        Dim Data() As Byte = Nothing

        Using mStream As New MemoryStream

            Dim binFormatter As New BinaryFormatter()
            source.RemotingFormat = System.Data.SerializationFormat.Binary

            binFormatter.Serialize(mStream, source)

            Data = mStream.ToArray

        End Using

        Return Data

    End Function

    ''' <summary>
    ''' Replaces the file at path with the serialized DataSet, creating it if needed.
    ''' </summary>
    Public Sub SaveDataSet(ByVal source As DataSet, ByVal path As String)

        File.WriteAllBytes(path, SerializeDataSet(source))

    End Sub

    ''' <summary>
    ''' Reads the whole file into a MemoryStream and deserializes it as a DataSet; every error is
    ''' rethrown to the caller.
    ''' </summary>
    Public Function LoadDataSet(ByVal filePath As String) As DataSet

        Try

            Dim formatter As BinaryFormatter
            Dim result As Object

            ' OpenOrCreate creates an empty file if none exists, and deserializing empty content
            ' then throws, so LoadDataFile checks for the file first.
            Dim fs As New FileStream(filePath, FileMode.OpenOrCreate, FileAccess.ReadWrite)

            Dim ms As New MemoryStream

            ' SetLength makes the MemoryStream's buffer at least the file's length and leaves the
            ' position at 0, so the bytes read into GetBuffer are where Deserialize starts.
            ms.SetLength(fs.Length)

            fs.Read(ms.GetBuffer, 0, CInt(Fix(fs.Length)))

            fs.Close()

            formatter = New BinaryFormatter

            result = formatter.Deserialize(ms)

            Return CType(result, DataSet)

        Catch ex As Exception

            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Returns the index of the first row whose value in the column, taken as text, equals term
    ''' ignoring case under the current culture, or −1 if none matches or the lookup throws, e.g.
    ''' for an unknown column; a DBNull cell reads as "", so an empty term matches it.
    ''' </summary>
    Public Function FindRowIndex(ByVal table As DataTable, ByVal column As String, ByVal term As String) As Integer

        Dim i As Integer

        Try
            'search the row index by the term we search
            For i = 0 To table.Rows.Count - 1
                If String.Compare(table.Rows(i)(column).ToString(), term, True) = 0 Then
                    Return i
                End If
            Next
            Return -1
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Checks a Base64 RSA signature over the ASCII bytes of Data against a public key embedded as
    ''' XML, using the hash algorithm whose name is mapped to an OID; characters outside ASCII are
    ''' encoded as '?', so they take part in the check only as that character.
    ''' </summary>
    Public Function VerifySignature(ByVal Data As String, ByVal SignedKey As String) As Boolean

        Try

            Dim byteConver As New System.Text.ASCIIEncoding()
            Dim OriginalData As Byte() = byteConver.GetBytes(Data)
            Dim PBKeyParams As RSAParameters
            Dim PBKey As RSACryptoServiceProvider
            ' Invalid Base64 throws FormatException, which the CryptographicException handler does
            ' not catch, so it reaches the caller.
            Dim signedBytes As Byte() = Convert.FromBase64String(SignedKey)
            PBKey = New RSACryptoServiceProvider()
            PBKey.FromXmlString(ResourceStrings.DecodeString(-1519585148))
            ' Exporting with False and importing the result back leaves the provider holding only
            ' the public parameters.
            PBKeyParams = PBKey.ExportParameters(False)
            PBKey.ImportParameters(PBKeyParams)

            Return PBKey.VerifyData(OriginalData, CryptoConfig.MapNameToOID(ResourceStrings.DecodeString(-1519583710)), signedBytes)

        Catch exception_obj As CryptographicException
            ' On a cryptographic failure the message goes to the console and the signature counts
            ' as invalid.
            Console.WriteLine(exception_obj.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Turns a font into text with FontConverter, in the form StringToFont reads back; a conversion
    ''' error returns a fixed fallback string.
    ''' </summary>
    Public Function FontToString(ByVal font As Font) As String

        Try

            Dim converter As FontConverter = New FontConverter()

            Return converter.ConvertToString(font)

        Catch ex As Exception

            Return ResourceStrings.DecodeString(-1519583663)

        End Try

    End Function

    ''' <summary>
    ''' Parses text produced by FontToString; a result that is not a Font gives Nothing, and a parse
    ''' error gives a 9-point font of the same family as RegularFont.
    ''' </summary>
    Public Function StringToFont(ByVal text As String) As Font

        Try

            Dim converter As FontConverter = New FontConverter()
            Return TryCast(converter.ConvertFromString(text), Font)

        Catch ex As Exception

            Return New Font(ResourceStrings.DecodeString(-1519608572), 9.0F)
        End Try

    End Function

    ''' <summary>
    ''' Treats the network as available only if a read stream to a fixed address opens; the call
    ''' blocks until that succeeds or fails, and the stream is closed without being read.
    ''' </summary>
    Public Function IsInternetAvailable() As Boolean

        Try

            Using client As New System.Net.WebClient()

                Using client.OpenRead(ResourceStrings.DecodeString(-1519583679))
                    Return True
                End Using

            End Using

        Catch
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Colours the group box's own text with the given colour, then sets each direct child
    ''' explicitly to black so the children do not inherit the group's colour, as WinForms controls
    ''' otherwise would; controls nested deeper inherit from those children.
    ''' </summary>
    Public Sub SetGroupForeColor(ByVal group As GroupBox, ByVal foreColor As Color)

        group.ForeColor = foreColor

        Dim child As Control

        For Each child In group.Controls

            child.ForeColor = Color.Black
        Next

    End Sub

End Module
