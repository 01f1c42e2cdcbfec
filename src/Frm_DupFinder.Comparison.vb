Imports System.ComponentModel
Imports System.IO
Imports System.Threading

Partial Public Class Frm_DupFinder
    Inherits Form

#Region "Save Settings"

    Public Sub SaveSettings(fileName As String) 'sub save setting
        Try

            ' Nothing is written unless this setting is True.
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612511)) = True Then
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598323)) = ScanFileSizeCheckBox.GetValue()
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598277)) = ScanFileDatesCheckBox.GetValue()
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598255)) = ByModifyDateRadio.Checked
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598262)) = ByCreateDateRadio.Checked
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598227)) = FileSizeFromNumeric.Value
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598180)) = FileSizeToNumeric.Value
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598195)) = FileSizeFromCombo.Text
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598152)) = FileSizeToCombo.Text
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598123)) = FileDateFromPicker.Value
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519598140)) = FileDateToPicker.Value
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602742)) = AppHelpers.SavedUiCultureName
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602753)) = AppHelpers.SelectedScanMode

                ' The old file is removed first, so the saved file holds only the current values.
                If My.Computer.FileSystem.FileExists(fileName) Then My.Computer.FileSystem.DeleteFile(fileName)
                AppHelpers.SaveDataSet(AppHelpers.AppDataSet, fileName)
            End If

        Catch ex As Exception
            ' Any exception, from the table lookups to the write, shows this same message.
            MsgBox(MessageText.SettingsNotSaved(), MsgBoxStyle.Information)
        End Try

    End Sub

#End Region

#Region "Read File and get informations"

    '
    'Read and get files properties of the selected folder
    '

    Public Sub ReadFolderFilesList(ByVal path As String,
                                    ByVal patterns() As String,
                                    ByVal scanType As Integer)
        Dim folder As New System.IO.DirectoryInfo(path) 'strore folder informations
        Dim duration As String 'mp3 duration
        Dim fileFormat As String = String.Empty 'format of the file like jpg,pdf,mp3...
        Dim foundFiles As FileInfo() 'founded files in the current folder to be readed
        Dim patternExt As String = String.Empty 'the scanning patern

        duration = String.Empty
        If Trim(path) = String.Empty Then Exit Sub
        Dim tagFile As TagLib.File 'to create file of tagLib
        Try
            For Each pattern As String In patterns 'loop the patterns arry
                If pattern = String.Empty Then Continue For
                patternExt = pattern.Replace(ResourceStrings.DecodeString(-1519598566), String.Empty)

                ' If the folder cannot be listed, GetFiles throws and the outer Catch ends this
                ' folder silently. Rows added for earlier patterns stay.
                foundFiles = folder.GetFiles(pattern, System.IO.SearchOption.TopDirectoryOnly) 'get the list files of current folder according to the patern

                'Loop in the readed files
                If Not foundFiles Is Nothing Then 'if there is no files founded then skip the folder
                    For Each foundFile As FileInfo In foundFiles 'loop in the founded files
                        'select specific file if cutom option is selected (Read only Specific extension in one folder )
                        If pattern <> ResourceStrings.DecodeString(-1519610951) Then
                            ' GetFiles with a three-character extension pattern also returns
                            ' longer extensions, so the exact extension is compared again,
                            ' ignoring case. The one pattern tested above is exempt.
                            If foundFile.Extension.ToLower <> patternExt.ToLower Then Continue For
                        End If
                        ' Cancellation is checked only after the gate lets the thread through. A
                        ' paused scan must be resumed before a cancel takes effect. The same order
                        ' is used in every loop below.
                        _pauseGate.WaitOne() 'for pausing 

                        If SingleScanWorker.CancellationPending = True Then
                            'First set the cancel property to true
                            IsCanceled = True
                            Exit Sub ' cancel the loop. 
                        End If

                        'skip system files
                        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612430)) = True Then
                            If (foundFile.Attributes And FileAttributes.System) = FileAttributes.System Then Continue For
                        End If

                        'skip empty files 
                        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612919)) = True Then
                            If foundFile.Length = 0 Then Continue For
                        End If

                        'skip temporary files 
                        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612430)) = True Then
                            If (foundFile.Attributes And FileAttributes.Temporary) = FileAttributes.Temporary Or UCase(foundFile.Extension) = ResourceStrings.DecodeString(-1519598590) Then Continue For
                        End If

                        'skip hidden files
                        If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612584)) = True Then
                            If (foundFile.Attributes And FileAttributes.Hidden) = FileAttributes.Hidden Then Continue For
                        End If

                        'skip files modified In unwilling period
                        If AppHelpers.DateFilterOn Then
                            If ByCreateDateRadio.Checked Then
                                ' With ByCreateDateRadio checked the creation date is tested, and
                                ' with ByModifyDateRadio the last-write date. Both bounds are
                                ' inclusive and compared by whole day.
                                If Date.Parse(foundFile.CreationTime).Date < AppHelpers.DateFilterFrom Then
                                    Continue For
                                End If
                                If Date.Parse(foundFile.CreationTime).Date > AppHelpers.DateFilterTo Then
                                    Continue For
                                End If
                            End If

                            If ByModifyDateRadio.Checked Then
                                If Date.Parse(foundFile.LastWriteTime).Date < AppHelpers.DateFilterFrom Then
                                    Continue For
                                End If
                                If Date.Parse(foundFile.LastWriteTime).Date > AppHelpers.DateFilterTo Then
                                    Continue For
                                End If
                            End If
                        End If

                        'skip files has length not within the period
                        If AppHelpers.SizeFilterOn Then
                            ' Both bounds are inclusive. Example: with SizeFilterMin 1024 and
                            ' SizeFilterMax 2048, a file of 1024 bytes is kept and one of 2049
                            ' bytes is skipped.
                            If foundFile.Length < AppHelpers.SizeFilterMin OrElse foundFile.Length > AppHelpers.SizeFilterMax Then Continue For
                        End If

                        'skip unwilling extension file
                        If AppHelpers.SkipExcludedExtensions Then
                            Dim skipFile As Boolean = False
                            Dim skipExt As String
                            For Each skipExt In AppHelpers.SkippedExtensions
                                ' Each entry is stripped and upper-cased the same way as the file
                                ' extension, so the match ignores case.
                                skipExt = UCase(Replace(skipExt, ResourceStrings.DecodeString(-1519598566), String.Empty, 1, , CompareMethod.Binary))
                                If UCase(foundFile.Extension) = skipExt Then
                                    skipFile = True
                                    Exit For
                                End If
                            Next

                            If skipFile Then
                                Continue For
                            End If
                        End If

                        fileFormat = AppHelpers.FindMaskName(foundFile.Extension) 'separate line
                        Dim flNameWithoutExt As String = System.IO.Path.GetFileNameWithoutExtension(foundFile.Name) 'separate line
                        Dim groupNumber As Integer = 0

                        'save fiel into Table 
                        Try
                            ' The positional values must follow the column order of FileTable.
                            ' Cases 1 and 3 add identical rows, and only case 2 fills the tag and
                            ' audio columns.
                            Select Case scanType
                                Case 1
                                    AppHelpers.FileTable.Rows.Add(False, groupNumber,
                                                   foundFile.Length,
                                                   foundFile.FullName,
                                                   ResourceStrings.DecodeString(-1519598537),
                                                   AppHelpers.FormatFileSize(foundFile.Length), 'MBSize
                                                   foundFile.Name,
                                                   foundFile.DirectoryName,
                                                   foundFile.CreationTime,
                                                   foundFile.Extension,
                                                   flNameWithoutExt,
                                                   foundFile.LastWriteTime,
                                                   fileFormat,
                                                   0,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   AppHelpers.EmptyBytes,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   0)

                                Case 2
                                    ' If TagLib cannot read the file, the inner Catch skips it
                                    ' without adding a row, but CurrentPath is still updated.
                                    tagFile = TagLib.File.Create(foundFile.FullName)
                                    ' The whole minutes, hours included, then the seconds part.
                                    duration = String.Format(ResourceStrings.DecodeString(-1519594329), Format(Math.Floor(tagFile.Properties.Duration.TotalMinutes), ResourceStrings.DecodeString(-1519598530)), Format(tagFile.Properties.Duration.Seconds, ResourceStrings.DecodeString(-1519598530)))

                                    AppHelpers.FileTable.Rows.Add(False, groupNumber,
                                                    foundFile.Length,
                                                    foundFile.FullName,
                                                   ResourceStrings.DecodeString(-1519598537),
                                                    AppHelpers.FormatFileSize(foundFile.Length), 'MBSize
                                                   foundFile.Name,
                                                   foundFile.DirectoryName,
                                                   foundFile.CreationTime,
                                                   foundFile.Extension,
                                                   flNameWithoutExt,
                                                   foundFile.LastWriteTime,
                                                   fileFormat,
                                                   0,
                                                   tagFile.Tag.Album,
                                                   tagFile.Tag.FirstAlbumArtist,
                                                   tagFile.Tag.Title,
                                                   String.Empty,
                                                   String.Empty,
                                                   AppHelpers.EmptyBytes,
                                                   duration,
                                                   tagFile.Properties.AudioBitrate,
                                                   tagFile.Properties.AudioSampleRate,
                                                   0)

                                Case 3
                                    AppHelpers.FileTable.Rows.Add(False, groupNumber,
                                                   foundFile.Length,
                                                   foundFile.FullName,
                                                   ResourceStrings.DecodeString(-1519598537),
                                                   AppHelpers.FormatFileSize(foundFile.Length), 'MBSize
                                                   foundFile.Name,
                                                   foundFile.DirectoryName,
                                                   foundFile.CreationTime,
                                                   foundFile.Extension,
                                                   flNameWithoutExt,
                                                   foundFile.LastWriteTime,
                                                   fileFormat,
                                                   0,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   AppHelpers.EmptyBytes,
                                                   String.Empty,
                                                   String.Empty,
                                                   String.Empty,
                                                   0)
                            End Select

                        Catch ex As Exception

                        End Try

                        CurrentPath = foundFile.FullName
                    Next 'for each

                    ' Reported once per pattern, after all its files. 999 is passed in place of a
                    ' percentage, and CurrentPath carries the path.
                    SingleScanWorker.ReportProgress(999)
                End If
            Next 'end of for each in pattern
        Catch ex As Exception
        End Try
    End Sub

    Public Function ReadAllSubFolders(folder As String, folderList As List(Of String), bgw As BackgroundWorker, Optional excluding As Boolean = False) As Boolean
        Try
            Dim SkipFolder As Boolean = False
            If IsCanceled Then  'on cancel
                ' True is returned only on cancel.
                Return True
            End If

            Dim subFolders As String() = Directory.GetDirectories(folder)
            ' Every direct subfolder is listed, including those skipped below. Exclusion only
            ' stops the descent into them.
            folderList.AddRange(subFolders)

            For Each subFolder As String In subFolders ' loop in the sub folders

                SkipFolder = False
                _pauseGate.WaitOne() 'for pausing 

                If bgw.CancellationPending = True Then
                    IsCanceled = True
                    Return True
                End If


                'for excluding folders
                For j As Integer = 0 To AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Count - 1
                    ' This is a case-insensitive match of the entry or of a folder inside it, so an
                    ' entry "C:\Data" excludes "C:\Data\Old" but not "C:\Data2".
                    If (subFolder & IO.Path.DirectorySeparatorChar).StartsWith(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows(j).Item(0).ToString.TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar, True, AppHelpers.Culture) _
                    Then
                        SkipFolder = True
                        Exit For
                    End If
                Next

                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612636)) = True Then
                    If ShellDriveHelper.IsInRecycleBin(subFolder) = True Then
                        SkipFolder = True
                    End If
                End If

                If SkipFolder = False Then 'Folder Is Not existed in excluded list
                    If excluding Then 'do not progress 
                    Else
                        CurrentPath = subFolder
                        bgw.ReportProgress(999)
                    End If

                    ' The recursive call omits excluding, so deeper levels always report progress. Its
                    ' result is ignored, but IsCanceled, checked on entry, stops further descent
                    ' after a cancel.
                    ReadAllSubFolders(subFolder, folderList, bgw)
                End If
            Next

            Return False
        Catch ex As Exception
            ' An error here, such as a folder that cannot be listed, ends only this folder. The
            ' caller's loop goes on with the next sibling.
            Return False 'false to break loop
        End Try

    End Function

#End Region

#Region "images sub compare"

    '   GroupIdenticalFiles
    'Loop between all files and get duplicate According to identical file content
    '
    Public Function GroupIdenticalFiles() As Boolean
        Dim runKey As Integer = 0
        Dim runStart As Integer = 0
        Dim IsDuplicated As Boolean = False
        Dim CurrentIndex As Integer = 0
        Dim groupNumber As Integer = 1
        Dim percent As Integer = 0
        Try

            If AppHelpers.FileTable.Columns.Contains(ResourceStrings.DecodeString(-1519598559)) = False Then
                AppHelpers.FileTable.Columns.Add(ResourceStrings.DecodeString(-1519598559), GetType(Integer))
            End If

            'Loop between respond records

            For i As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1
                _pauseGate.WaitOne() 'for pausing 
                'On cancel
                If SingleScanWorker.CancellationPending = True Then
                    ' Cancel returns True, and both normal completion and an error return False.
                    ' The table is left as it was at that point, with the temporary column still
                    ' present.
                    Return True
                End If

                ' Example: at i = 49 of 200 rows, CInt(50 / 200 * 100) = 25.
                percent = CInt(((i + 1) / AppHelpers.FileTable.Rows.Count) * 100)
                SingleScanWorker.ReportProgress(percent)

                ' Rows are compared only within a contiguous run sharing the same key value in
                ' this column, so the table must already be sorted by it. runStart marks where
                ' the current run starts.
                If runKey <> AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519592457)) Then
                    runStart = i
                End If

                CurrentIndex = runStart

                'if group index not defined yet
                If AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519598559)) Is System.DBNull.Value Then
                    runKey = CInt(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519592457)))
                    ' The run ends at the first row with a different key. The bounds check at the
                    ' end of the loop body stops CurrentIndex before it indexes past the last row.
                    Do While AppHelpers.FileTable.Rows(CurrentIndex).Item(ResourceStrings.DecodeString(-1519592457)) = runKey
                        If CurrentIndex <> i Then 'to avoid chwck on the current element 
                            ' A row that already has a group number is not compared again, so each
                            ' file joins at most one group.
                            If AppHelpers.FileTable.Rows(CurrentIndex).Item(ResourceStrings.DecodeString(-1519598559)) Is System.DBNull.Value Then  'if is not duplicated yet

                                Try
                                    If AppHelpers.FilesAreIdentical(CStr(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609677))), CStr(AppHelpers.FileTable.Rows(CurrentIndex).Item(ResourceStrings.DecodeString(-1519609677)))) Then 'Compare file 1 by file 2
                                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519598559)) = groupNumber 'set group number idex 
                                        AppHelpers.FileTable.Rows(CurrentIndex).Item(ResourceStrings.DecodeString(-1519598559)) = groupNumber 'set group number idex 
                                        IsDuplicated = True 'set dupliccation status to true
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        End If

                        CurrentIndex = CurrentIndex + 1
                        If CurrentIndex > AppHelpers.FileTable.Rows.Count - 1 Then Exit Do
                    Loop
                End If

                'Pass to orher duplication
                If IsDuplicated Then
                    'increment file inex
                    groupNumber = groupNumber + 1
                    IsDuplicated = False
                End If
            Next

            ' The loop walks backwards so that RemoveAt(j) only shifts rows that have already been
            ' visited.
            For j As Integer = AppHelpers.FileTable.Rows.Count - 1 To 0 Step -1
                If AppHelpers.FileTable.Rows(j).Item(ResourceStrings.DecodeString(-1519598559)) Is System.DBNull.Value = False Then 'Duplicate status
                    AppHelpers.FileTable.Rows(j).Item(ResourceStrings.DecodeString(-1519609491)) = AppHelpers.FileTable.Rows(j).Item(ResourceStrings.DecodeString(-1519598559)) 'Duilpcat3 group number

                Else
                    AppHelpers.FileTable.Rows.RemoveAt(j) 'remove file with no duplicatiuon
                End If
            Next

            AppHelpers.FileTable.AcceptChanges()
            ' The temporary column is added at the start and dropped here. The group numbers
            ' survive in the copied column.
            AppHelpers.FileTable.Columns.Remove(ResourceStrings.DecodeString(-1519598559))
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub ComputeImageSignatures(bgw As BackgroundWorker)
        Dim percent As Integer = 1
        Dim rowCount As Integer = AppHelpers.FileTable.Rows.Count
        Try
            For I As Integer = 0 To rowCount - 1
                CurrentPath = AppHelpers.FileTable.Rows(I).Item(ResourceStrings.DecodeString(-1519609677))
                percent = CInt(((I + 1) / rowCount) * 100)
                bgw.ReportProgress(percent)
                _pauseGate.WaitOne()  'for pausing 
                If bgw.CancellationPending = True Then
                    IsCanceled = True
                    Exit For
                End If
                ' Keep the 30 in step with the 30 passed to ComputeDifferencePercent and
                ' AreSimilar.
                AppHelpers.FileTable.Rows(I).Item(ResourceStrings.DecodeString(-1519608310)) = ImageHelper.GetThumbnailBytes(CStr(AppHelpers.FileTable.Rows(I).Item(ResourceStrings.DecodeString(-1519609677))), 30, I)
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Get duplicate list according to picture taken form view
    ''' </summary>
    Public Sub GetDuplicateImageOneByOne(ByVal matchRatio As Integer, bgw As BackgroundWorker)
        Dim foundMatch As Boolean = False
        Dim groupNumber As Integer = 1
        Dim pivotSignature As Byte() = New Byte(899) {}
        Dim otherSignature As Byte() = New Byte(899) {}
        Dim totalCount As Integer = AppHelpers.FileTable.Rows.Count
        Dim rowsLeft As Integer = 1
        ' Example: matchRatio 90 gives a mismatch limit of 10, so a difference of up to 10 counts
        ' as a match.
        Dim misMatchRatio As Integer = 100 - matchRatio
        Dim percent As Integer
        Dim groupedTable As New System.Data.DataTable

        Try
            For Each dc As DataColumn In AppHelpers.FileTable.Columns
                groupedTable.Columns.Add(dc.ColumnName, dc.DataType)
            Next

            ' Row 0 is the pivot on each pass. The loop stops when at most one row is left,
            ' because a lone row has nothing to match and is dropped by the Clear below.
            Do While AppHelpers.FileTable.Rows.Count > 1

                rowsLeft = AppHelpers.FileTable.Rows.Count
                ' Example: with totalCount 200 and 150 rows left, the progress is 25. With no rows
                ' the loop is never entered, so there is no division by zero.
                percent = CInt(((totalCount - rowsLeft) / totalCount) * 100)
                bgw.ReportProgress(percent)

                foundMatch = False
                pivotSignature = AppHelpers.FileTable.Rows(0).Item(ResourceStrings.DecodeString(-1519608310))

                ' The loop walks backwards so that RemoveAt(i) does not shift rows not yet
                ' compared.
                For i As Integer = AppHelpers.FileTable.Rows.Count - 1 To 1 Step -1
                    _pauseGate.WaitOne() 'for pausing 

                    'On cancel
                    If bgw.CancellationPending = True Then
                        'First set the cancel property to true
                        IsCanceled = True
                        ' On cancel, FileTable keeps only the rows not yet moved to the clone, and
                        ' the clone is disposed in Finally.
                        Exit Sub ' cancel the loop. 
                    End If

                    otherSignature = AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519608310))
                    ' Each row is matched against the pivot only, not transitively. If A matches B
                    ' and B matches C while A does not match C, C goes to another group or none.
                    If ImageHelper.ComputeDifferencePercent(pivotSignature, otherSignature, 30, 1) <= misMatchRatio Then
                        foundMatch = True
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609491)) = groupNumber
                        groupedTable.ImportRow(AppHelpers.FileTable.Rows(i))
                        AppHelpers.FileTable.Rows.RemoveAt(i)
                    End If
                Next

                ' The pivot is moved with its group only if something matched it. Otherwise it is
                ' discarded.
                If foundMatch Then
                    AppHelpers.FileTable.Rows(0).Item(ResourceStrings.DecodeString(-1519609491)) = groupNumber
                    groupedTable.ImportRow(AppHelpers.FileTable.Rows(0))
                    AppHelpers.FileTable.Rows.RemoveAt(0)
                    vv_DuplicateGroups = groupNumber
                    groupNumber = groupNumber + 1
                Else
                    AppHelpers.FileTable.Rows.RemoveAt(0)
                End If
            Loop

            'Finally move result to the files table

            AppHelpers.FileTable.Rows.Clear()
            ' FileTable is replaced by a copy, so disposing groupedTable in Finally does not affect
            ' the result.
            AppHelpers.FileTable = groupedTable.Copy

        Catch ex As Exception
            ' The failure is shown and the groups found so far take the place of the file table.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            AppHelpers.FileTable = groupedTable.Copy
        Finally
            groupedTable.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Get duplicate list according to picture taken form view
    ''' </summary>
    Public Sub GetDuplicateImageByDiffCount(ByVal matchRatio As Integer, bgw As BackgroundWorker)
        Dim foundMatch As Boolean = False
        Dim groupNumber As Integer = 1
        Dim pivotSignature As Byte() = New Byte(899) {}
        Dim otherSignature As Byte() = New Byte(899) {}
        Dim totalCount As Integer = AppHelpers.FileTable.Rows.Count
        Dim rowsLeft As Integer = 1
        Dim misMatchRatio As Integer = 100 - matchRatio
        ' Example: matchRatio 90 gives a mismatch of 10, and 900 * 10 / 100 = 90.
        Dim maxDifferentBytes As Integer = CInt((900 * misMatchRatio) / 100)
        Dim percent As Integer
        Dim groupedTable As New System.Data.DataTable

        Try
            For Each dc As DataColumn In AppHelpers.FileTable.Columns
                groupedTable.Columns.Add(dc.ColumnName, dc.DataType)
            Next

            Do While AppHelpers.FileTable.Rows.Count > 1

                CurrentPath = AppHelpers.FileTable.Rows(0).Item(ResourceStrings.DecodeString(-1519609677))
                ' 999 is passed in place of a percentage, and CurrentPath carries the pivot's path.
                bgw.ReportProgress(999)

                rowsLeft = AppHelpers.FileTable.Rows.Count
                percent = CInt(((totalCount - rowsLeft) / totalCount) * 100)
                bgw.ReportProgress(percent)
                foundMatch = False
                pivotSignature = AppHelpers.FileTable.Rows(0).Item(ResourceStrings.DecodeString(-1519608310))

                For i As Integer = AppHelpers.FileTable.Rows.Count - 1 To 1 Step -1
                    _pauseGate.WaitOne() 'for pausing 
                    'On cancel
                    If bgw.CancellationPending = True Then
                        'First set the cancel property to true
                        IsCanceled = True
                        Exit Sub
                    End If

                    otherSignature = AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519608310))

                    If ImageHelper.AreSimilar(pivotSignature, otherSignature, 30, 1, maxDifferentBytes) Then
                        foundMatch = True
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609491)) = groupNumber
                        groupedTable.ImportRow(AppHelpers.FileTable.Rows(i))
                        ' Only rows matched against the pivot add to the count and size. The pivot
                        ' kept for each group is not included.
                        vv_TotalSelectedSize = vv_TotalSelectedSize + (AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607971)))
                        AppHelpers.FileTable.Rows.RemoveAt(i)
                        ' These totals are not reset here and accumulate across calls, so the
                        ' caller must clear them before a new scan.
                        vv_DuplicateCount = vv_DuplicateCount + 1
                    End If
                Next

                If foundMatch Then
                    AppHelpers.FileTable.Rows(0).Item(ResourceStrings.DecodeString(-1519609491)) = groupNumber
                    groupedTable.ImportRow(AppHelpers.FileTable.Rows(0))
                    AppHelpers.FileTable.Rows.RemoveAt(0)
                    vv_DuplicateGroups = groupNumber
                    groupNumber = groupNumber + 1
                Else
                    AppHelpers.FileTable.Rows.RemoveAt(0)
                End If
            Loop


            AppHelpers.FileTable.Rows.Clear()
            AppHelpers.FileTable = groupedTable.Copy()

        Catch ex As Exception
            ' The failure is shown and the groups found so far take the place of the file table.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            AppHelpers.FileTable = groupedTable.Copy()
        Finally
            groupedTable.Dispose()
        End Try

    End Sub

#End Region

#Region "Get Duplicate with file name"

    '
    '   GetDuplicateFileNameOneByOne
    'Loop between files and get uplicate According to filename
    '
    Public Function GetDuplicateFileNameOneByOne(table As DataTable, matchRatio As Double, bgw As BackgroundWorker, compareColumn As String) As DataTable
        Dim foundMatch As Boolean
        Dim groupNumber As Integer = 1
        Dim pivotName, otherName As String
        Dim totalCount As Integer = table.Rows.Count
        Dim rowsLeft As Integer = 0
        Dim percent As Integer
        Dim groupedTable As New System.Data.DataTable

        Try
            For Each dc As DataColumn In table.Columns
                groupedTable.Columns.Add(dc.ColumnName, dc.DataType)
            Next

            Do While table.Rows.Count > 1

                _pauseGate.WaitOne() 'for pausing 
                'On cancel
                If bgw.CancellationPending = True Then
                    'First set the cancel property to true
                    IsCanceled = True
                    ' The two cancel points differ: here the result is Nothing, while the inner
                    ' one returns the partly consumed table. Callers must handle both.
                    Return Nothing
                End If

                rowsLeft = table.Rows.Count
                percent = CInt(((totalCount - rowsLeft) / totalCount) * 100)
                bgw.ReportProgress(percent)

                foundMatch = False

                pivotName = table.Rows(0).Item(compareColumn)

                For i As Integer = table.Rows.Count - 1 To 1 Step -1

                    _pauseGate.WaitOne() 'for pausing 
                    'On cancel
                    If bgw.CancellationPending = True Then
                        'First set the cancel property To true
                        IsCanceled = True
                        Return table
                    End If

                    otherName = table.Rows(i).Item(compareColumn)

                    ' Each name is matched only against the pivot name, and the score must be at
                    ' least matchRatio.
                    If SimilarityCalculator.DiceSimilarity(pivotName, otherName) >= matchRatio Then
                        foundMatch = True
                        table.Rows(i).Item(ResourceStrings.DecodeString(-1519609491)) = groupNumber
                        groupedTable.ImportRow(table.Rows(i))
                        table.Rows.RemoveAt(i)
                    End If
                Next

                ' Accepting changes after the removals keeps row positions in step for the next
                ' pass.
                table.AcceptChanges()

                If foundMatch Then
                    table.Rows(0).Item(ResourceStrings.DecodeString(-1519609491)) = groupNumber
                    groupedTable.ImportRow(table.Rows(0))
                    table.Rows.RemoveAt(0)
                    vv_DuplicateGroups = groupNumber
                    groupNumber = groupNumber + 1
                Else
                    table.Rows.RemoveAt(0)
                End If

                table.AcceptChanges()
            Loop

            ' Only the reference to table is passed by value, so this Clear also empties the
            ' caller's table. The grouped rows come back in the returned copy.
            table.Rows.Clear()
            Return groupedTable.Copy
        Catch ex As Exception
            ' On error, table is returned in whatever state the loop left it.
            Return table
        Finally
            groupedTable.Dispose()
        End Try
    End Function
    '
    '   GetDuplicateFileNameOneByOne_SameGroup
    'Loop between files of each duplicate group and keep those with similar names
    '
    Public Function GetDuplicateFileNameOneByOne_SameGroup(table As DataTable, matchRatio As Double, bgw As BackgroundWorker, compareColumn As String) As DataTable
        Dim groupFilter As String
        Dim groupRows As DataRow()
        Dim anyMatched As Boolean
        Dim firstName, otherName As String
        Dim percent As Integer 'percent progress bar
        Dim filteredTable As New System.Data.DataTable
        Try 'add the same columns as orginal datatable
            For Each dc As DataColumn In table.Columns
                filteredTable.Columns.Add(dc.ColumnName, dc.DataType)
            Next

            ' The groups are assumed to be numbered 1 to vv_DuplicateGroups by an earlier pass. If
            ' it is 0, nothing is added and an empty table is returned.
            For I As Long = 1 To vv_DuplicateGroups

                _pauseGate.WaitOne() 'for pausing 

                If bgw.CancellationPending = True Then
                    IsCanceled = True
                    Return Nothing
                End If

                'progress Works
                percent = CInt(((I) / vv_DuplicateGroups) * 100)
                bgw.ReportProgress(percent)

                groupFilter = ResourceStrings.DecodeString(-1519598551) & I & ResourceStrings.DecodeString(-1519607979)

                groupRows = table.Select(groupFilter) 'select rows of specific group
                If groupRows.Length > 1 Then

                    anyMatched = False
                    ' Each member is compared only with the first row of its group. The first row
                    ' is added last, and only if any member matched, so groups left with one file
                    ' are dropped.
                    firstName = groupRows(0).Item(compareColumn)
                    'loop between specific group columns
                    For J As Integer = 1 To groupRows.Length - 1
                        otherName = groupRows(J).Item(compareColumn)

                        If SimilarityCalculator.DiceSimilarity(firstName, otherName) >= matchRatio Then
                            anyMatched = True
                            ' Group numbers are kept as they are, so the result may have gaps in
                            ' the numbering.
                            filteredTable.ImportRow(groupRows(J))
                        End If
                    Next
                    If anyMatched Then
                        filteredTable.ImportRow(groupRows(0))
                    End If
                End If
            Next
            ' This clears the caller's table as well. The filtered rows are in the returned copy.
            table.Rows.Clear()
            Return filteredTable.Copy
        Catch ex As Exception
            Return table
        Finally
            filteredTable.Dispose()
        End Try
    End Function

#End Region

End Class
