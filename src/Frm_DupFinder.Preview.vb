' Drives the duplicate finder's preview pane, result-grid styling, settings loading,
' extension-mask parsing, scan reset and empty-folder cleanup for the form. UpdateFilePreview
' copies the current row's path into the form field FileToOpen. It classifies the file through
' AppHelpers.DetectFileCategory and shows it in exactly one of PreviewPicture, PreviewTextBox or
' PreviewHostPanel, with ShowIconFallbackPreview as the shared fallback that reads the same
' FileToOpen. Settings come from row 0 of tables in AppHelpers.AppDataSet.
' LoadSettingsIntoControls fills the folder lists and then calls LoadThresholdSettings, which must
' set the scan mode and similarity ratio before ApplyScanMode runs. ParseExtensionFilters turns
' the include and exclude text into the scan mask array and writes the shared
' AppHelpers.SkipExcludedExtensions and SkippedExtensions fields that later scanning code reads.
Imports System.IO
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

    'var def

    'Frm Duplicates: counters
    'Frm Dup Stats

    Private Sub BindFileTypeGrid()
        Try
            ' Clearing DataSource first forces the grid to rebind and regenerate its columns even
            ' when HistoryTable is the same table object as before.
            ResultFileTypesGrid.DataSource = Nothing
            ResultFileTypesGrid.DataSource = AppHelpers.HistoryTable
            ' Columns are looked up by name, so a table without one of these columns throws here
            ' and ends in the message box below, leaving the remaining setup undone.
            ResultFileTypesGrid.Columns(ResourceStrings.DecodeString(-1519609389)).Width = 400
            ResultFileTypesGrid.Columns(ResourceStrings.DecodeString(-1519609726)).Width = 50

            ' Every column is locked first and one column is unlocked afterwards, so the only
            ' user-editable column is the one StyleGroupRows later reads as the selection status.
            For index = 0 To ResultFileTypesGrid.Columns.Count - 1
                ResultFileTypesGrid.Columns(index).ReadOnly = True
            Next

            ResultFileTypesGrid.Columns(ResourceStrings.DecodeString(-1519609726)).ReadOnly = False
            ResultFileTypesGrid.Refresh()

        Catch ex As Exception
            ' Err.Description holds the text of the exception just caught, appended to the decoded
            ' prefix.
            MessageBox.Show(ResourceStrings.DecodeString(-1519597981) + Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Each of the three branches ends by showing PreviewPicture filled and centred without
    ''' scaling. The shell thumbnail is tried at 256x256. If that API entry point is missing, the
    ''' associated icon is scaled to 128x128. Any other failure shows the error image. The method
    ''' reads FileToOpen, so callers must set it first.
    ''' </summary>
    Private Sub ShowIconFallbackPreview()
        Try
            Me.PreviewPicture.Image = ShellIcons.GetThumbnail(FileToOpen, 256, 256)
            Me.PreviewPicture.Visible = True
            Me.PreviewPicture.Dock = DockStyle.Fill
            Me.PreviewPicture.SizeMode = PictureBoxSizeMode.CenterImage
        Catch ex As System.EntryPointNotFoundException
            ' Not supported - use the associated icon
            Me.PreviewPicture.Image = AppHelpers.ResizeImage(Drawing.Icon.ExtractAssociatedIcon(FileToOpen).ToBitmap, 128, 128)
            Me.PreviewPicture.Visible = True
            Me.PreviewPicture.Dock = DockStyle.Fill
            Me.PreviewPicture.SizeMode = PictureBoxSizeMode.CenterImage
        Catch ex As Exception
            'show an error image here.
            Me.PreviewPicture.Image = MessageText.GetErrorImage()
            Me.PreviewPicture.Visible = True
            Me.PreviewPicture.Dock = DockStyle.Fill
            Me.PreviewPicture.SizeMode = PictureBoxSizeMode.CenterImage
        End Try

    End Sub
    ''' <summary>
    ''' EditedFormattedValue is read instead of Value, so a check the user has changed but not yet
    ''' committed already affects the row's style.
    ''' </summary>
    Private Sub StyleGroupRows(ByVal grid As DataGridView)
        Try

            'datagridview special column
            Dim SelectionStatus As String = String.Empty
            ' Both fonts derive from the grid's own font, keeping its family and size, and each
            ' instance is shared by every row styled in this call.
            Dim fntUnderLine As New System.Drawing.Font(grid.Font, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
            Dim fntRegular As New System.Drawing.Font(grid.Font, System.Drawing.FontStyle.Regular)

            ' Any exception, such as a missing column, ends the loop silently, so rows after the
            ' failing one keep their previous style.
            For index = 0 To grid.Rows.Count - 1
                SelectionStatus = Convert.ToString(grid.Rows(index).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)
                ' Uppercasing makes the match case-insensitive. A matching row gets the italic
                ' underlined dark-blue style, and every other row is reset to regular black, so
                ' un-checking a row also clears its style.
                If UCase(SelectionStatus) = ResourceStrings.DecodeString(-1519608036) Then
                    grid.Rows(index).DefaultCellStyle.Font = fntUnderLine
                    grid.Rows(index).DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 102)
                Else
                    grid.Rows(index).DefaultCellStyle.Font = fntRegular
                    grid.Rows(index).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
        Catch ex As Exception
            ' this generic exception encountred on datagridview events
        End Try

    End Sub
    Private Sub UpdateFilePreview()
        Try
            ' The method returns with the pane unchanged when the grid is empty, when previews are
            ' switched off through PreviewState, or when the row's path is empty.
            If ScanResultGrid.Rows.Count = 0 Then Exit Sub
            If PreviewState = False Then Exit Sub
            ' CurrentRow is Nothing when no cell is current; the resulting exception reaches the
            ' outer Catch, which shows the error image and a message box.
            Dim SelectedRowindex As Integer = ScanResultGrid.CurrentRow.Index
            ' FileToOpen must be assigned here, before any branch, because ShowIconFallbackPreview
            ' reads this field rather than taking a parameter.
            FileToOpen = ScanResultGrid.Rows(SelectedRowindex).Cells(ResourceStrings.DecodeString(-1519609677)).Value
            If FileToOpen.Length = 0 Then Exit Sub


            Dim fileKind As AppConstants.PreviewKind = Nothing
            fileKind = AppHelpers.DetectFileCategory(FileToOpen)

            Dim finfo As New IO.FileInfo(FileToOpen)
            ' FileInfo.Length throws when the file no longer exists, so a deleted duplicate ends
            ' in the outer Catch rather than in a per-kind fallback.
            Me.PreviewFileNameLabel.Text = FileToOpen & ResourceStrings.DecodeString(-1519597890) & AppHelpers.FormatFileSize(finfo.Length) & ResourceStrings.DecodeString(-1519597871)

            ' All three surfaces are hidden before the Select Case so that only the one made
            ' visible by the chosen branch stays on screen.
            PreviewPicture.Visible = False
            Me.PreviewTextBox.Visible = False
            Me.PreviewHostPanel.Visible = False

            Select Case fileKind
                Case AppConstants.PreviewKind.Graphic

                    Dim fs As System.IO.FileStream
                    Try


                        fs = New System.IO.FileStream(FileToOpen, FileMode.Open, FileAccess.Read)

                        ' The last four characters of the uppercased path choose between Icon and
                        ' Bitmap decoding. A path shorter than four characters makes Substring
                        ' throw, and the inner Catch then falls back to the icon preview.
                        If ResourceStrings.DecodeString(-1519597861) = UCase(FileToOpen.Substring(FileToOpen.Length - 4)) Then


                            ' An icon file is decoded through the Icon class and converted to a
                            ' bitmap, since the PictureBox needs an Image.
                            Dim icn As Icon = New Icon(fs)
                            Dim bmp As Image = icn.ToBitmap()
                            PreviewPicture.Image = bmp

                        Else
                            ' A copy, as the decoded image reads from its stream until it is
                            ' released, and the stream closes below.
                            Using img As Image = Bitmap.FromStream(fs)
                                PreviewPicture.Image = New Bitmap(img)
                            End Using

                        End If
                        fs.Close()
                        PreviewPicture.Visible = True
                        PreviewPicture.Dock = DockStyle.Fill
                        ' Zoom scales the image to fit the pane while keeping its aspect ratio,
                        ' unlike the unscaled CenterImage used by the fallback.
                        PreviewPicture.SizeMode = PictureBoxSizeMode.Zoom

                        fs.Dispose()

                    Catch ex As Exception
                        If fs IsNot Nothing Then fs.Dispose()
                        ' A file that cannot be opened or is not a decodable image still gets a
                        ' shell thumbnail, an associated icon or the error image.
                        ShowIconFallbackPreview()
                    End Try
                Case AppConstants.PreviewKind.TextFile
                    Try
                        ' ReadAllText loads the whole file into the text box at once; any read or
                        ' decoding error drops to the icon fallback instead.
                        PreviewTextBox.Text = File.ReadAllText(FileToOpen)
                        PreviewTextBox.Visible = True
                        PreviewTextBox.Dock = DockStyle.Fill
                    Catch ex As Exception
                        ShowIconFallbackPreview()
                    End Try
                Case AppConstants.PreviewKind.Video

                    Try
                        ' When PreviewHost.ShowPreview returns True, the host panel shows the
                        ' file. When it returns False, a shell thumbnail is used if TaskbarManager
                        ' reports platform support, and otherwise the icon fallback is used.
                        If PreviewHost.ShowPreview(FileToOpen, Me.PreviewHostPanel) = False Then

                            If TaskbarManager.IsPlatformSupported Then
                                ' The Using block disposes the ShellFile once its extra-large
                                ' thumbnail bitmap has been assigned to the picture box.
                                Using sFileVid As ShellFile = ShellFile.FromFilePath(FileToOpen)
                                    PreviewPicture.Image = sFileVid.Thumbnail.ExtraLargeBitmap
                                    PreviewPicture.Visible = True
                                    PreviewPicture.Dock = DockStyle.Fill
                                    PreviewPicture.SizeMode = PictureBoxSizeMode.Zoom
                                End Using
                            Else
                                ShowIconFallbackPreview()
                            End If

                        Else
                            PreviewHostPanel.Dock = DockStyle.Fill
                            PreviewHostPanel.Visible = True
                        End If

                    Catch ex As Exception
                    End Try
                ' Unknown files take the same route as videos: host preview, then shell thumbnail,
                ' then icon. Errors in this branch are swallowed, so every preview surface stays
                ' hidden.
                Case AppConstants.PreviewKind.Unknown

                    Try
                        If PreviewHost.ShowPreview(FileToOpen, Me.PreviewHostPanel) = False Then
                            'Try to show a preview if available

                            If TaskbarManager.IsPlatformSupported Then
                                Using sFileVid As ShellFile = ShellFile.FromFilePath(FileToOpen)
                                    PreviewPicture.Image = sFileVid.Thumbnail.ExtraLargeBitmap
                                    PreviewPicture.Visible = True
                                    PreviewPicture.Dock = DockStyle.Fill
                                    PreviewPicture.SizeMode = PictureBoxSizeMode.Zoom
                                End Using
                            Else
                                ShowIconFallbackPreview()
                            End If

                        Else
                            PreviewHostPanel.Dock = DockStyle.Fill
                            PreviewHostPanel.Visible = True
                        End If

                    Catch ex As Exception
                    End Try
                ' Music has no shell-thumbnail step; when the host declines the file, the icon
                ' fallback is shown directly.
                Case AppConstants.PreviewKind.Music

                    Try
                        If PreviewHost.ShowPreview(FileToOpen, Me.PreviewHostPanel) = False Then
                            ShowIconFallbackPreview()
                        Else
                            PreviewHostPanel.Dock = DockStyle.Fill
                            PreviewHostPanel.Visible = True
                        End If

                    Catch ex As Exception
                    End Try
                ' Every other kind follows the music route: host preview or icon fallback, with
                ' exceptions swallowed.
                Case Else
                    Try
                        If PreviewHost.ShowPreview(FileToOpen, Me.PreviewHostPanel) = False Then
                            ShowIconFallbackPreview()
                        Else
                            PreviewHostPanel.Dock = DockStyle.Fill
                            PreviewHostPanel.Visible = True
                        End If

                    Catch ex As Exception
                        'Nothing
                    End Try

            End Select

        Catch ex As Exception
            PreviewPicture.Image = MessageText.GetErrorImage()
            PreviewPicture.Visible = True
            ' Unlike the per-kind branches, the error image here is not docked, and the exception
            ' text is also shown in a critical message box.
            PreviewPicture.Dock = DockStyle.None
            PreviewPicture.SizeMode = PictureBoxSizeMode.Zoom
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' For both the include and exclude tables, each row whose flag column is True contributes its
    ''' mask column followed by the decoded separator. For example, with rows A (checked), B
    ''' (unchecked) and C (checked), the result is A, separator, C, separator. A table with no
    ''' checked rows yields an empty box.
    ''' </summary>
    Private Sub ShowCheckedMasks()
        Dim maskText As String = String.Empty

        Try

            For Each dr As DataRow In AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows
                If dr(ResourceStrings.DecodeString(-1519597876)) = True Then
                    maskText = maskText + dr(ResourceStrings.DecodeString(-1519597831)) + ResourceStrings.DecodeString(-1519597841)

                End If

            Next

            IncludedFileTypesTextBox().Text = maskText
            ' The accumulator is emptied so the excluded-types text does not start with the
            ' included entries.
            maskText = String.Empty

            For Each dr As DataRow In AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598313)).Rows
                If dr(ResourceStrings.DecodeString(-1519597876)) = True Then
                    maskText = maskText + dr(ResourceStrings.DecodeString(-1519597831)) + ResourceStrings.DecodeString(-1519597841)

                End If

            Next

            ExcludedFileTypesTextBox().Text = maskText

        Catch ex As Exception
        End Try

    End Sub
    Private Sub LoadThresholdSettings()
        Try
            ' All program settings live in row 0 of this table; an empty table or missing column
            ' throws and is reported by the message box below.
            AppHelpers.SelectedScanMode = CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602753)))
            ' The mode option control is updated before the similarity ratio is read, and both
            ' happen before ApplyScanMode.
            CheckModeOption(AppHelpers.SelectedScanMode)

            'program settings 
            ImageSimilarityRatio = CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612801)))
            ' ApplyScanMode runs only after both SelectedScanMode and ImageSimilarityRatio have been read.
            ApplyScanMode()

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Duplicate folder rows are dropped because each item's key is the path text itself and
    ''' ContainsKey skips repeats; the image index -1 gives items no icon.
    ''' </summary>
    Private Sub LoadSettingsIntoControls()

        Try

            IncludedFoldersList.Items.Clear()
            ExcludedFoldersList.Items.Clear()

            For Each dr As DataRow In AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows
                If Not IncludedFoldersList.Items.ContainsKey(dr(0).ToString) Then
                    IncludedFoldersList.Items.Add(dr(0).ToString, dr(0).ToString, -1)
                End If
            Next

            For Each dr As DataRow In AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows
                If Not ExcludedFoldersList.Items.ContainsKey(dr(0).ToString) Then
                    ExcludedFoldersList.Items.Add(dr(0).ToString, dr(0).ToString, -1)
                End If
            Next

            ' LoadThresholdSettings catches and reports its own errors, so a failure there still
            ' lets the remaining settings below load.
            LoadThresholdSettings()

            ' The row values are assigned through late-bound conversion. A NumericUpDown value
            ' outside its Minimum and Maximum throws, and that one failure skips every later
            ' assignment, including UiCultureName.
            ScanFileSizeCheckBox().SetState(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598323)))
            ScanFileDatesCheckBox().SetState(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598277)))
            ByModifyDateRadio().Checked = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598255))
            ByCreateDateRadio().Checked = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598262))

            FileSizeFromNumeric().Value = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598227))
            FileSizeToNumeric().Value = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598180))
            FileSizeFromCombo().Text = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598195))
            FileSizeToCombo().Text = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598152))
            FileDateFromPicker().Value = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598123))
            FileDateToPicker().Value = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598140))
            AppHelpers.UiCultureName = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602742))

        Catch ex As Exception
            MsgBox(ResourceStrings.DecodeString(-1519598091) + Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub
    Private Sub ShowPendingText()
        Try
            ' With EditedMaskList 1 (the include list), a cached path of 2 characters or fewer leaves
            ' the included-types box unchanged. The other branch always overwrites the excluded-types box, even with an empty
            ' value.
            If AppHelpers.EditedMaskList = 1 Then
                If Len(CachedPath) > 2 Then
                    IncludedFileTypesTextBox().Text = CachedPath
                End If
            Else
                ExcludedFileTypesTextBox().Text = CachedPath
            End If
            ' The status text is refreshed after either box changes.
            UpdateStatusText()

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' If BindResultGrid throws, the tab switch is skipped and nothing is reported.
    ''' </summary>
    Private Sub BindResultsAndShowFirstTab()
        Try


            BindResultGrid()

            ScanResultsTabControl().SelectedIndex = 0

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both inputs are uppercased, so mask comparisons ignore case. The method returns True with
    ''' scanMasks filled, or False on an exception or when exclusion leaves too little. In every
    ''' path that reaches the mode check, it also rewrites the shared SkipExcludedExtensions and
    ''' SkippedExtensions values.
    ''' </summary>
    Private Function ParseExtensionFilters(ByVal includeMasks As String, ByVal excludeMasks As String, ByRef scanMasks As String()) As Boolean
        Dim includedMasks As String

        Try


            includeMasks = UCase(includeMasks)   'filename ext to check
            excludeMasks = UCase(excludeMasks)

            ' SkipExcludedExtensions is written on every call, so a previous True never carries over to a later
            ' check.
            If includeMasks.Contains(ResourceStrings.DecodeString(-1519610951)) And AppHelpers.SelectedScanMode = 1 Then
                AppHelpers.SkipExcludedExtensions = True
            Else
                AppHelpers.SkipExcludedExtensions = False
            End If
            ' The Replace is repeated until the token no longer occurs anywhere in the text,
            ' normalising it to the separator.
            While (includeMasks.Contains(ResourceStrings.DecodeString(-1519598573)))
                includeMasks = includeMasks.Replace(ResourceStrings.DecodeString(-1519598573), ResourceStrings.DecodeString(-1519597841))
            End While
            While (excludeMasks.Contains(ResourceStrings.DecodeString(-1519598573)))
                excludeMasks = excludeMasks.Replace(ResourceStrings.DecodeString(-1519598573), ResourceStrings.DecodeString(-1519597841))
            End While
            ' Include text shorter than three characters is replaced by a default mask string.
            If (includeMasks).Length < 3 Then includeMasks = ResourceStrings.DecodeString(-1519598684)

            ' A trailing separator is ensured, so each entry, including the last, is terminated
            ' before the split.
            If includeMasks.Last <> ResourceStrings.DecodeString(-1519597841) Then
                includeMasks = includeMasks + ResourceStrings.DecodeString(-1519597841)
            End If

            'split items to array
            If excludeMasks.Length > 2 Then
                If excludeMasks.Last <> ResourceStrings.DecodeString(-1519597841) Then
                    excludeMasks = excludeMasks + ResourceStrings.DecodeString(-1519597841)
                End If

                AppHelpers.SkippedExtensions = excludeMasks.Split(";"c)

            Else
                AppHelpers.SkippedExtensions = {String.Empty}

            End If

            includedMasks = String.Empty

            Dim isExcluded As Boolean = False
            ' With no exclusions, this unfiltered split is what the caller receives.
            scanMasks = includeMasks.Split(";"c)

            If excludeMasks.Length > 2 Then
                For Each s As String In scanMasks

                    'search excludes list
                    isExcluded = False
                    ' Entries match only as exact strings after uppercasing. With include entries
                    ' A and B and exclude entry B, only A is appended.
                    For Each m As String In AppHelpers.SkippedExtensions
                        If s = m Then
                            isExcluded = True
                        End If
                    Next
                    'if it is not present in the exclusion list, include it
                    If isExcluded = False Then
                        includedMasks = includedMasks + s + ResourceStrings.DecodeString(-1519597841)
                    End If

                Next

                ' Fewer than four characters of remaining masks counts as nothing to scan. The
                ' user is warned and False is returned, while scanMasks still holds the unfiltered
                ' split from above.
                If (includedMasks.Length < 4) Then
                    MsgBox(MessageText.GetNoExtensionsMessage(), MsgBoxStyle.Exclamation)
                    Return False
                End If

                scanMasks = includedMasks.Split(";"c)
            End If

            Return True


        Catch ex As Exception
            ' On an exception, scanMasks may or may not have been assigned before the failure.
            Return False
        End Try

    End Function
    Private Sub ResetScanState()
        Try

            ' Each bound is the numeric value times the multiplier ParseFileSizeEnum returns for
            ' the chosen unit; for example, 5 with a multiplier of 1024 gives 5120.
            AppHelpers.SizeFilterMin = FileSizeFromNumeric().Value * AppHelpers.ParseFileSizeEnum(FileSizeFromCombo().Text)
            AppHelpers.SizeFilterMax = FileSizeToNumeric().Value * AppHelpers.ParseFileSizeEnum(FileSizeToCombo().Text)

            ScanResultGrid.DataSource = Nothing

            'Reset scan variables
            If AppHelpers.FileTable IsNot Nothing Then
                AppHelpers.FileTable.Clear()
            End If

            ' Every scan counter and size total is zeroed, so the statistics shown after the next
            ' scan start fresh.
            TimeCounter = 0
            vv_DuplicateDiskUsage = 0
            vv_DuplicateFiles = 0
            vv_SelectedFilesCount = 0
            vv_SelectedFilesSize = 0
            vv_TotalFiles = 0
            vv_dupFiles = 0
            vv_DuplicateFiles = 0
            vv_DuplicateGroups = 0
            vv_TotalScannedFiles = 0
            vv_TotalSelectedSize = 0
            vv_TotalSelectedCount = 0

            Me.PreviewPicture.Visible = False
            Me.PreviewFileNameLabel.Text = String.Empty

            Me.ScanTimeLabel().Text = ResourceStrings.DecodeString(-1519594988)

            'update the form text
            Me.Text = ResourceStrings.DecodeString(-1519610545) + MessageText.GetTitleSuffix()

        Catch ex As Exception

        End Try

    End Sub
    Public Sub DeleteEmptyFolders(ByVal Path As String)
        Dim subFolder As String
        Dim folderInfo As System.IO.DirectoryInfo

        Try

            ' The delete option is checked again at every level of recursion; when it is off,
            ' nothing is removed.
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519609347)) = False Then Exit Sub
            folderInfo = My.Computer.FileSystem.GetDirectoryInfo(Path)
            Dim dirs() As String = System.IO.Directory.GetDirectories(Path)

            ' Subfolders are processed first, so a folder emptied by deleting its children is
            ' itself removed in the same call. For example, in A\B\C, where only C is empty, C is
            ' deleted, then B, then A if B was its only entry.
            For Each subFolder In dirs
                DeleteEmptyFolders(subFolder)
            Next

            ' The entries are counted again after recursion, so folders removed by the child calls
            ' no longer count.
            If IO.Directory.GetFiles(Path).Length + IO.Directory.GetDirectories(Path).Length = 0 Then

                ' With the second option off, any empty folder is deleted; with it on, folders
                ' carrying the System attribute are kept.
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519609834)) = False Then
                    IO.Directory.Delete(Path)

                Else

                    'delete all dirs except system
                    If (folderInfo.Attributes And FileAttributes.System) <> FileAttributes.System Then
                        IO.Directory.Delete(Path)
                    End If

                End If

            End If
        Catch ex As Exception
            ' Each level catches its own errors, so a failure in one subfolder shows a message and
            ' the parent still continues with its other subfolders.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
