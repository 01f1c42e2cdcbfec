' Prepares and launches duplicate scans in three variants (general files, music and images) and
' manages the folder lists, the result grids and the taskbar progress around them. Each Run*Scan
' method validates the form, turns the saved settings into a bit-sum scan type and builds the
' extension masks. It then copies the included and excluded folders into shared AppHelpers arrays,
' locks the UI, switches to the progress page and starts SingleScanWorker last. After a scan,
' BindResultGrid binds AppHelpers.FileTable, ConfigureResultColumns picks the columns to show, and
' BindFolderGrid binds AppHelpers.ArchiveTable. CalcFileMusicMd5 hashes an audio file's bytes
' after its tags are stripped in memory.
Imports System.ComponentModel
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports TagLib

Partial Public Class Frm_DupFinder
    Inherits Form

    ' =========================================================================
    Private Sub RunFileScan()

        ' A scan needs at least one included folder; without one the user is warned and nothing
        ' else runs.
        If IncludedFoldersList.Items.Count = 0 Then
            MsgBox(MessageText.NoScanFolder, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' FileScanType is a field, so it is reset before summing or the previous scan's bits would
        ' carry over.
        FileScanType = 0

        ' Each of four boolean settings in the first row of the settings table adds its own bit,
        ' so the first and third checked give 1 + 4 = 5.
        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612790)) = True Then
            FileScanType += 1
        End If

        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612714)) = True Then
            FileScanType += 2
        End If

        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612764)) = True Then
            FileScanType += 4
        End If

        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612731)) = True Then
            FileScanType += 8
        End If

        ' FileScanType is a bit sum of four settings (1, 2, 4, 8). Exactly 8 means the fourth is
        ' set and none of the first three, e.g. 1 + 2 = 3 runs but 8 alone or none stops here.
        If FileScanType = 8 OrElse FileScanType = 0 Then
            MsgBox(MessageText.Err & ResourceStrings.DecodeString(-1519608998) & MessageText.NoOptionsSelected, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' If the exclude text holds this substring, Yes strips every occurrence and the scan goes
        ' on, while No cancels the scan.
        If ExcludedFileTypesTextBox.Text.Contains(ResourceStrings.DecodeString(-1519610951)) = True Then
            If MsgBox(MessageText.SearchStringInvalid & ResourceStrings.DecodeString(-1519608998) & MessageText.Replace,
                      MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question) =
                MsgBoxResult.Yes Then

                ExcludedFileTypesTextBox.Text = ExcludedFileTypesTextBox.Text.Replace(ResourceStrings.DecodeString(-1519610951), String.Empty)
            Else
                Exit Sub
            End If
        End If

        ' To Check Duplicate String
        If UCase(IncludedFileTypesTextBox.Text) = UCase(ExcludedFileTypesTextBox.Text) Then
            ' Reached when both boxes hold the same text, ignoring case, so "*.MP3" against
            ' "*.mp3" also stops the scan here.
            MsgBox(MessageText.FileCriteria & ResourceStrings.DecodeString(-1519608998) & MessageText.Duplicate, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Exceptions raised anywhere in this block are caught and dropped without a message.
        Try
            Dim separators As Char() = {";"c}
            ' Split keeps empty entries, so "*.jpg;*.png" gives two masks while "*.jpg;;*.png"
            ' gives three, the middle one empty.
            AppHelpers.FileScanMasks = IncludedFileTypesTextBox.Text.Split(separators)
            ResetScanState()

            ' A False result stops the scan before any control is disabled or the worker is
            ' started, so the form stays usable.
            Dim filtersOk As Boolean = ParseExtensionFilters(IncludedFileTypesTextBox.Text, ExcludedFileTypesTextBox.Text,
                                                             AppHelpers.FileScanMasks)
            If filtersOk = False Then Exit Sub


            ' ReDim takes an upper bound, so two listed folders give three slots; the loop fills
            ' indexes 0 and 1 and the last slot stays Nothing.
            ReDim AppHelpers.IncludedScanFolders(IncludedFoldersList.Items.Count)

            Dim folderIndex As Integer
            For folderIndex = 0 To IncludedFoldersList.Items.Count - 1
                AppHelpers.IncludedScanFolders(folderIndex) = IncludedFoldersList.Items(folderIndex).Text
            Next

            ' The same sizing applies here: with no excluded folders the array still has one
            ' element, and it is Nothing.
            ReDim AppHelpers.ExcludedScanFolders(ExcludedFoldersList.Items.Count)

            Dim excludedIndex As Integer
            For excludedIndex = 0 To ExcludedFoldersList.Items.Count - 1
                AppHelpers.ExcludedScanFolders(excludedIndex) = ExcludedFoldersList.Items(excludedIndex).Text
            Next

            ' Controls are locked before the worker starts so the lists and options can't change
            ' during the scan.
            SetControlsEnabled(False)

            ' Taskbar progress and the loader overlay are set only where the platform supports
            ' them; ResetTaskbarProgress clears both.
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
                TaskbarManager.Instance.SetOverlayIcon(Handle, MessageText.icn_loader,
                                                       ResourceStrings.DecodeString(-1519597625))
            End If

            ' An optional setting minimizes the window for the length of the scan.
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612536)) = True Then
                WindowState = FormWindowState.Minimized
            End If

            ScanResultGrid.Visible = False
            ProgressRadio.Checked = True

            ' The progress page is selected and shown while the result grid stays hidden.
            OnPageRadioChanged(ProgressRadio, 1)

            UpdateTimer.Enabled = True
            ' A new stopwatch is started for each scan, so elapsed time counts from this point.
            ScanStopwatch = Stopwatch.StartNew
            ' Starting the worker is the last step, so every AppHelpers field set above is filled
            ' before StartWorker is called.
            StartWorker(SingleScanWorker, False)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole file into memory, removes all tags from that copy through TagLib and returns
    ''' the MD5 of the remaining bytes, so two files that differ only in their tags hash the same.
    ''' </summary>
    Public Function CalcFileMusicMd5(ByVal fileName As String) As String
        Try
            ' The file is opened read-only and copied in full into memoryStream, which TagLib then
            ' reads through the wrapped stream instead of the disk file.
            Using fileStream As IO.Stream = New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)
                Using memoryStream As New IO.MemoryStream()
                    AppHelpers.CopyStream(fileStream, memoryStream)
                    Dim stream As New NamedStream(fileName, memoryStream)
                    Dim fakeTagFile As New StreamFileAbstraction(stream)

                    ' RemoveTags with AllTags followed by Save rewrites the in-memory copy, so the
                    ' file on disk keeps its tags.
                    Using tagFile = TagLib.File.Create(fakeTagFile)
                        tagFile.RemoveTags(TagTypes.AllTags)
                        tagFile.Save()
                        tagFile.Dispose()
                        ' Disposing here releases the disk file before hashing; the enclosing
                        ' Using blocks dispose these objects again on exit.
                        fileStream.Dispose()
                        ' For example, the same track saved twice with different title tags yields
                        ' one hash, because only the untagged bytes are hashed.
                        Return AppHelpers.ComputeStreamMd5(memoryStream) ' md5 of the file after tags removed.
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Any failure, such as a missing file or a format TagLib rejects, yields Nothing, and
            ' callers must allow for that.
            Return Nothing
        End Try
    End Function
    ' =========================================================================
    Private Sub RunMusicScan()

        If IncludedFoldersList.Items.Count = 0 Then
            MsgBox(MessageText.NoScanFolder, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' MusicScanType is also a field and is zeroed first so earlier values don't leak in.
        MusicScanType = 0

        ' When this first setting is on, MusicScanType becomes 99 and the four bit settings below
        ' are not read at all.
        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602887)) = True Then
            MusicScanType = 99
        Else
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612686)) = True Then
                ' Otherwise MusicScanType is a bit sum, e.g. the first and third settings give 1 + 4
                ' = 5.
                MusicScanType = MusicScanType + 1
            End If
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612701)) = True Then
                MusicScanType = MusicScanType + 2
            End If
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602928)) = True Then
                MusicScanType = MusicScanType + 4
            End If
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602944)) = True Then
                MusicScanType = MusicScanType + 8
            End If
        End If

        ' This handles the forbidden substring in the exclude text the same way RunFileScan does:
        ' Yes removes it, and No cancels.
        If ExcludedFileTypesTextBox.Text.Contains(ResourceStrings.DecodeString(-1519610951)) = True Then
            If MsgBox(MessageText.SearchStringInvalid & ResourceStrings.DecodeString(-1519608998) & MessageText.Replace,
                      MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question) =
                MsgBoxResult.Yes Then

                ExcludedFileTypesTextBox.Text = ExcludedFileTypesTextBox.Text.Replace(ResourceStrings.DecodeString(-1519610951), String.Empty)
            Else
                Exit Sub

            End If
        End If

        Try
            Dim separators As Char() = {";"c}
            ' Here the semicolon list from AppConstants._musicExtensions takes the place of the exclude
            ' text box.
            AppHelpers.MusicScanMasks = AppConstants._musicExtensions.Split(separators)
            ResetScanState()
            ' Unlike RunFileScan, no combination of settings stops the scan, so it proceeds even
            ' with MusicScanType at 0.
            Dim filtersOk As Boolean = ParseExtensionFilters(AppConstants._musicExtensions, ExcludedFileTypesTextBox.Text,
                                                             AppHelpers.MusicScanMasks)
            If filtersOk = False Then Exit Sub

            ' This is sized to Count + 1 as in RunFileScan, leaving the final slot Nothing.
            ReDim AppHelpers.IncludedScanFolders(IncludedFoldersList.Items.Count)

            Dim folderIndex As Integer
            For folderIndex = 0 To IncludedFoldersList.Items.Count - 1
                AppHelpers.IncludedScanFolders(folderIndex) = IncludedFoldersList.Items(folderIndex).Text
            Next

            ReDim AppHelpers.ExcludedScanFolders(ExcludedFoldersList.Items.Count)

            Dim excludedIndex As Integer
            For excludedIndex = 0 To ExcludedFoldersList.Items.Count - 1
                AppHelpers.ExcludedScanFolders(excludedIndex) = ExcludedFoldersList.Items(excludedIndex).Text
            Next

            ' The rest matches RunFileScan, except that the timer and stopwatch start before the
            ' progress page is selected.
            SetControlsEnabled(False)

            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
                TaskbarManager.Instance.SetOverlayIcon(Handle, MessageText.icn_loader,
                                                       ResourceStrings.DecodeString(-1519597625))
            End If

            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612536)) = True Then
                WindowState = FormWindowState.Minimized
            End If

            ScanResultGrid.Visible = False
            UpdateTimer.Enabled = True

            ScanStopwatch = Stopwatch.StartNew
            ProgressRadio.Checked = True
            OnPageRadioChanged(ProgressRadio, 1)
            ' The music scan runs on the same worker as the file scan and is started last.
            StartWorker(SingleScanWorker, False)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same sequence as RunMusicScan, but it builds ImageScanType and uses the built-in
    ''' image extension list as its include masks.
    ''' </summary>
    Private Sub RunImageScan()
        If IncludedFoldersList.Items.Count = 0 Then
            MsgBox(MessageText.NoScanFolder, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The reset matters because ImageScanType is a field shared across scans.
        ImageScanType = 0

        ' ImageScanType is built the same way as a bit sum of 1, 2, 4 and 8.
        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602877)) = True Then
            ImageScanType = ImageScanType + 1
        End If

        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602838)) = True Then
            ImageScanType = ImageScanType + 2
        End If

        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602817)) = True Then
            ImageScanType = ImageScanType + 4
        End If

        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602810)) = True Then
            ImageScanType = ImageScanType + 8
        End If
        ' If the user declines removing the forbidden substring from the exclude box, the scan is
        ' cancelled before any state is reset.
        If ExcludedFileTypesTextBox.Text.Contains(ResourceStrings.DecodeString(-1519610951)) = True Then
            If MsgBox(MessageText.SearchStringInvalid & ResourceStrings.DecodeString(-1519608998) & MessageText.Replace,
                      MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question) =
                MsgBoxResult.Yes Then

                ExcludedFileTypesTextBox.Text = ExcludedFileTypesTextBox.Text.Replace(ResourceStrings.DecodeString(-1519610951), String.Empty)
            Else
                Exit Sub
            End If
        End If

        Try
            Dim separators As Char() = {";"c}
            ' Here the semicolon list from AppConstants._imageExtensions takes the place of the exclude
            ' text box.
            AppHelpers.ImageScanMasks = AppConstants._imageExtensions.Split(separators)
            ResetScanState()
            ' No combination of settings is rejected here, so ImageScanType may be 0 and the scan
            ' still starts.
            Dim filtersOk As Boolean = ParseExtensionFilters(AppConstants._imageExtensions, ExcludedFileTypesTextBox.Text,
                                                             AppHelpers.ImageScanMasks)
            If filtersOk = False Then Exit Sub

            ' Both folder arrays get one more slot than there are list items, and the last slot
            ' stays Nothing.
            ReDim AppHelpers.IncludedScanFolders(IncludedFoldersList.Items.Count)

            Dim folderIndex As Integer
            For folderIndex = 0 To IncludedFoldersList.Items.Count - 1
                AppHelpers.IncludedScanFolders(folderIndex) = IncludedFoldersList.Items(folderIndex).Text
            Next

            ReDim AppHelpers.ExcludedScanFolders(ExcludedFoldersList.Items.Count)

            Dim excludedIndex As Integer
            For excludedIndex = 0 To ExcludedFoldersList.Items.Count - 1
                AppHelpers.ExcludedScanFolders(excludedIndex) = ExcludedFoldersList.Items(excludedIndex).Text
            Next

            SetControlsEnabled(False)

            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
                TaskbarManager.Instance.SetOverlayIcon(Handle, MessageText.icn_loader,
                                                       ResourceStrings.DecodeString(-1519597625))
            End If

            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612536)) = True Then
                WindowState = FormWindowState.Minimized
            End If

            ScanResultGrid.Visible = False
            ProgressRadio.Checked = True

            OnPageRadioChanged(ProgressRadio, 1)
            UpdateTimer.Enabled = True

            ScanStopwatch = Stopwatch.StartNew
            ' The worker starts only after the UI, timer and stopwatch are set up.
            StartWorker(SingleScanWorker, False)
        Catch ex As Exception
        End Try
    End Sub
    ' =========================================================================
    Private Sub ResetTaskbarProgress()
        ' Resets taskbar progress only when no scan is running; any exception is swallowed.
        Try
            ' For a SelectedScanMode outside 1 to 3 this fresh worker is kept; it is never started, so
            ' IsBusy is False and the taskbar is reset.
            Dim worker As New BackgroundWorker
            ' Modes 1, 2 and 3 all pick the same SingleScanWorker, so the mode value only decides
            ' between that worker and the unstarted one.
            If AppHelpers.SelectedScanMode = 1 Then
                worker = SingleScanWorker
            End If

            If AppHelpers.SelectedScanMode = 3 Then
                worker = SingleScanWorker
            End If

            If AppHelpers.SelectedScanMode = 2 Then
                worker = SingleScanWorker
            End If

            ' While the chosen worker is busy, the taskbar is left as the scan set it.
            If worker.IsBusy = False Then
                If TaskbarManager.IsPlatformSupported Then
                    ' This clears the overlay icon, sets progress to 0 of 100 and then hides the
                    ' bar with NoProgress.
                    TaskbarManager.Instance.SetOverlayIcon(Handle, Nothing, Localization.GetString(455, ResourceStrings.DecodeString(-1519597580)))
                    TaskbarManager.Instance.SetProgressValue(0, 100)
                    TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo box text into a stored format template and returns the result, for example
    ''' as a row filter string.
    ''' </summary>
    Private Function BuildRowFilter(ByVal ComboBoxText As String) As String
        Try
            ' Any formatting failure returns an empty string instead of throwing.
            Return String.Format(ResourceStrings.DecodeString(-1519597576), ComboBoxText)
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ' =========================================================================
    Private Sub LoadFolderCombo()
        Try
            ' One column value from each row of a settings table is appended, and the combo's
            ' existing items are not cleared first.
            For Each drow As Object In AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows
                FiltersComboBox.Items.Add(drow(ResourceStrings.DecodeString(-1519598982)))
            Next
            ' One more fixed entry always goes after the table-driven entries.
            FiltersComboBox.Items.Add(ResourceStrings.DecodeString(-1519598918))
        Catch ex As Exception
        End Try
    End Sub

    ' =========================================================================
    Private Sub TogglePreviewPanel()

        ' PreviewState decides whether the second panel of the result split container is collapsed
        ' and hidden or expanded and shown.
        If PreviewState = False Then
            FinalResultSplitContainer.Panel2Collapsed = True
            FinalResultSplitContainer.Panel2.Hide()
        Else
            FinalResultSplitContainer.Panel2Collapsed = False
            FinalResultSplitContainer.Panel2.Show()
        End If
    End Sub

    ' =========================================================================
    Private Sub AddFolder(ByVal FolderName As String)
        ' Adds a folder to the included list when the first folder tab is selected and to the
        ' excluded list otherwise, mirroring each added folder into its settings table.
        Try
            Dim CurrentFolder As New IO.DirectoryInfo(FolderName)
            ' Paths that don't exist as directories are ignored silently.
            If CurrentFolder.Exists = True Then
                If FoldersTabControl.SelectedIndex = 0 Then
                    ' The folder path serves as both item key and text, so a path already in the
                    ' list is neither added again nor given a second table row.
                    If IncludedFoldersList.Items.ContainsKey(FolderName) = False Then
                        IncludedFoldersList.Items.Add(FolderName, FolderName, -1)
                        AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Add(FolderName)
                    End If
                    ' The early exit keeps an included folder from also falling through to the
                    ' excluded-list branch.
                    Exit Sub
                End If
                If ExcludedFoldersList.Items.ContainsKey(FolderName) = False Then
                    ExcludedFoldersList.Items.Add(FolderName, FolderName, -1)
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows.Add(FolderName)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ' =========================================================================
    Private Sub RemoveCheckedFolders()
        ' Removes checked folders from the list on the active tab and then rebuilds that list's
        ' settings table from what remains.
        Try
            If FoldersTabControl.SelectedIndex = 0 Then

                ' Going from the last index down to 0 keeps the indexes of unvisited items valid
                ' as items are removed.
                For i As Integer = IncludedFoldersList.Items.Count - 1 To 0 Step -1
                    If IncludedFoldersList.Items(i).Checked = True Then
                        IncludedFoldersList.Items(i).Remove()
                    End If
                Next

                ' Clearing and re-adding the rows keeps the table in the same order as the
                ' remaining list items.
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Clear()
                For Each item As ListViewItem In IncludedFoldersList.Items
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Add(item.Text)
                Next
            Else
                For i As Integer = ExcludedFoldersList.Items.Count - 1 To 0 Step -1
                    If ExcludedFoldersList.Items(i).Checked = True Then
                        ExcludedFoldersList.Items(i).Remove()
                    End If
                Next
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows.Clear()
                For Each item As ListViewItem In ExcludedFoldersList.Items
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows.Add(item.Text)
                Next
            End If
            ' The empty-list hint is refreshed after either list changes.
            UpdateEmptyHint()
        Catch ex As Exception
        End Try
    End Sub

    '  =========================================================================
    Private Sub EmptyHandler()

    End Sub
    ' =========================================================================
    Private Function SumGridFileSizes() As Object
        ' Sums one column over all result grid rows; with no rows the total is 0.
        Try
            Dim totalSize As Long = 0
            Dim i As Integer
            For i = 0 To ScanResultGrid.Rows.Count - 1
                ' Val reads the leading number of each cell value and treats non-numeric text as
                ' 0, so "1024" and "2048" total 3072.
                totalSize += Val(ScanResultGrid.Rows(i).Cells(ResourceStrings.DecodeString(-1519607971)).Value)
            Next
            Return totalSize
        Catch ex As Exception
            ' On failure the result is an Integer 0, while success returns the Long total boxed as
            ' Object.
            Return 0
        End Try
    End Function

    ' =========================================================================
    Private Sub ConfigureResultColumns()

        Try

            ' Every column is first hidden and made read-only, so only the columns named below
            ' appear.
            For Each col As DataGridViewColumn In ScanResultGrid.Columns
                col.Visible = False
                col.ReadOnly = True
            Next

            ' This column is the only one left editable in the result grid, matching the one
            ' editable column in BindFolderGrid.
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609726)).Visible = True
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609726)).ReadOnly = False
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609491)).Visible = True

            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607948)).Visible = True
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609612)).Visible = True

            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609449)).Visible = True

            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607964)).Visible = True
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607899)).Visible = True
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609389)).Visible = True

            ' SelectedScanMode 3 and 2 each add their own extra columns; any other value shows only the
            ' base set above.
            Select Case AppHelpers.SelectedScanMode
                Case 3
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607831)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519608296)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519594283)).Visible = True
                Case 2
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607870)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607818)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519607835)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519608287)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519608234)).Visible = True
                    ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519608252)).Visible = True
            End Select

            ' The fixed widths are applied after visibility is set; the other visible columns keep
            ' their default widths.
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609612)).Width = 180
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609449)).Width = 300
            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609491)).Width = 30

            ScanResultGrid.Columns(ResourceStrings.DecodeString(-1519609726)).Width = 50

            ScanResultGrid.Visible = True
            ' The grid's first two child controls are re-enabled along with the grid itself.
            ScanResultGrid.Controls(0).Enabled = True
            ScanResultGrid.Controls(1).Enabled = True

        Catch ex As Exception
            MessageBox.Show(ResourceStrings.DecodeString(-1519598080) & Err.Description, ResourceStrings.DecodeString(-1519610545),
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)

        End Try
    End Sub

    ' =========================================================================
    Private Sub BindResultGrid()
        Try

            ' The data source is assigned first because ConfigureResultColumns looks up columns by
            ' name, and they exist only after binding.
            ScanResultGrid.DataSource = AppHelpers.FileTable
            ConfigureResultColumns()
            ' The folder and file-type grids are rebound after the result grid on every call.
            BindFolderGrid()
            BindFileTypeGrid()

        Catch ex As Exception
            MessageBox.Show(ResourceStrings.DecodeString(-1519598080) & Err.Description, ResourceStrings.DecodeString(-1519610545),
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ' =========================================================================
    Private Sub BindFolderGrid()
        Try
            ' Clearing the data source first forces the columns to regenerate even if ArchiveTable
            ' is the same instance as before.
            ScanFoldersGrid.DataSource = Nothing
            ScanFoldersGrid.DataSource = AppHelpers.ArchiveTable

            ScanFoldersGrid.Columns(ResourceStrings.DecodeString(-1519609471)).Width = 400
            ScanFoldersGrid.Columns(ResourceStrings.DecodeString(-1519609726)).Width = 50

            Dim c As Integer
            ' Every column is made read-only first, and then one column is reopened for editing.
            For c = 0 To ScanFoldersGrid.Columns.Count - 1
                ScanFoldersGrid.Columns(c).ReadOnly = True
            Next

            ' Only this column remains editable in the folder grid.
            ScanFoldersGrid.Columns(ResourceStrings.DecodeString(-1519609726)).ReadOnly = False

        Catch ex As Exception
            MessageBox.Show(ResourceStrings.DecodeString(-1519598037) & Err.Description, ResourceStrings.DecodeString(-1519610545),
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ' =========================================================================


End Class
