' Runs a duplicate scan on a background worker and turns its results into summary tables. A DoWork
' handler (file, music or image) calls PrepareFolderScan. That builds the folder list with
' BuildScanFolderList, then fills the shared AppHelpers.FileTable one folder at a time. The
' handler then picks a search by the scan type: it adds an expression column and calls
' FindDuplicateRows, which replaces FileTable, and image modes also compute signatures or compare
' images. Progress passes through the shared fields CurrentAction, CurrentPath, IsCanceled and the
' vv_ counters, which are set before each ReportProgress call. FillFolderSummaryTable and
' FillFileTypeSummaryTable later group FileTable into ArchiveTable and HistoryTable, using the
' Pair and Triple classes as carriers.
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports System.IO
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.Security.Permissions

Partial Public Class Frm_DupFinder
    Inherits Form

#Region "Scan Folder List"

    ''' <summary>
    ''' Returns a one-column table of distinct folder paths to scan, or Nothing when
    ''' ReadAllSubFolders asks to stop or any exception occurs. PrepareFolderScan treats Nothing as
    ''' a cancel. Include folders are filtered first, then expanded to subfolders. The exclude
    ''' folders are expanded the same way and removed with a set difference. Last, the survivors are
    ''' checked against the prefix table again.
    ''' </summary>
    Public Function BuildScanFolderList(ByVal includeFolders As String(),
                                        ByVal excludeFolders As String(),
                                        ByVal bgw As System.ComponentModel.BackgroundWorker) As DataTable
        Try

            Dim folderList As New List(Of String)
            Dim excludedFolderList As New List(Of String)
            ' Reused for every folder in both filtering loops, so each iteration must reset it
            ' before testing.
            Dim skipFolder As Boolean = False
            Dim folderTable As New DataTable
            ' The decoded column name here must equal the one passed to ToTable at the end, or
            ' ToTable throws and the catch returns Nothing.
            folderTable.Columns.Add(ResourceStrings.DecodeString(-1519598497))

            ' The loop starts at Length - 2, so the last element of includeFolders is never read, and a
            ' one-element list yields no folders. Walking backwards also reverses the order in
            ' which folders reach folderList.
            For i As Integer = includeFolders.Length - 2 To 0 Step -1
                ' Folders arrive exactly as given: no trimming, no trailing-separator handling and
                ' no path normalisation happens here.
                Dim folder As String = includeFolders(i)
                skipFolder = False

                ' Each row's first column is a prefix to skip. The match ignores case under
                ' AppHelpers.Culture and is a plain string prefix, so a row value of C:\Data
                ' matches both C:\Data\Sub and C:\Data2.
                For j As Integer = 0 To AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Count - 1

                    If folder.StartsWith(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows(j).Item(0).ToString(), True, AppHelpers.Culture) Then
                        skipFolder = True
                        Exit For
                    End If
                Next

                ' A second, setting-driven filter. The folder is upper-cased before the
                ' case-sensitive Contains, so it can only match if the decoded text has no
                ' lowercase letters. The setting is read from row 0 of its table, so that table
                ' must hold at least one row.
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612636)) = True AndAlso UCase(folder).Contains(ResourceStrings.DecodeString(-1519598514)) Then
                    skipFolder = True
                End If

                If Not skipFolder Then

                    ' Only top-level include folders that passed both tests are kept; their
                    ' subfolders are added later without the setting-driven test.
                    folderList.Add(folder)

                End If

            Next

            ' A For bound is evaluated once, at loop start. Entries appended to folderList
            ' during the loop are therefore not walked by this loop.
            For i As Integer = 0 To folderList.Count - 1
                Dim folder As String = folderList(i)
                ' The same setting decides subfolder expansion for both include and exclude
                ' folders, and it is read again on each pass of the loop.
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612475)) = True Then
                    Try
                        ' ReadAllSubFolders receives folderList itself and adds to it. A True
                        ' result stops the whole build. An exception only ends expansion of that
                        ' one folder; the loop goes on with the next.
                        If ReadAllSubFolders(folder, folderList, bgw, False) = True Then
                            Return Nothing
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next

            ' As with includeFolders, the last element of excludeFolders is never read. Each exclude folder is
            ' added before its subfolders, so the folder itself is removed even when subfolder
            ' reading is off.
            For i As Integer = 0 To excludeFolders.Length - 2 Step 1
                Dim folder As String = excludeFolders(i)

                ' Exclude folders get none of the prefix or setting filters; every one read goes
                ' straight into the exclude list.
                excludedFolderList.Add(folder)
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612475)) = True Then
                    Try
                        ' Same call as for include folders but with True as the last argument. Any
                        ' True result here also abandons the whole list.
                        If ReadAllSubFolders(folder, excludedFolderList, bgw, True) = True Then
                            Return Nothing
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next

            ' Except drops every path found in excludedFolderList and also removes repeats, using
            ' case-sensitive string equality. Example: folderList {C:\A, C:\A\B, c:\a\b} minus
            ' {C:\A\B} gives {C:\A, c:\a\b}.
            Dim keptFolders = folderList.Except(excludedFolderList)

            ' keptFolders is a deferred query, so LongCount and each keptFolders(i) run Except
            ' again from the start. The table check is repeated because subfolders added by
            ' ReadAllSubFolders were never tested against it.
            For i As Long = 0 To keptFolders.LongCount - 1

                ' Reset for each candidate, since the inner loop only ever sets it.
                skipFolder = False
                For j As Integer = 0 To AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Count - 1

                    ' Same case-insensitive prefix test as the include filter. Here it also covers
                    ' subfolders and any path of different letter case that survived Except.
                    If keptFolders(i).StartsWith(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows(j).Item(0).ToString(), True, AppHelpers.Culture) Then
                        skipFolder = True
                        Exit For
                    End If
                Next

                If Not skipFolder Then
                    ' Rows are added in the order Except yields them: the first appearance in
                    ' folderList, minus excluded paths.
                    folderTable.Rows.Add(keptFolders(i))
                End If
            Next

            ' ToTable(True, ...) builds a new table with distinct values of the one column. The
            ' local folderTable is never returned itself.
            Return folderTable.DefaultView.ToTable(True, ResourceStrings.DecodeString(-1519598497))
        Catch ex As Exception
            ' Any failure, including a missing AppDataSet table or an absent row 0, turns into
            ' Nothing, and the caller treats it as a cancel.
            Return Nothing
        End Try
    End Function

#End Region

#Region "Control Panel"

    ''' <summary>
    ''' Locks or unlocks the form around a scan. With newStatus False, StartScanButton and
    ''' RescanButton2 are hidden and StopScanButton is shown; True does the reverse.
    ''' </summary>
    Private Sub SetControlsEnabled(ByVal newStatus As Boolean)

        ' Any exception ends the method quietly, so a failure partway leaves the controls set
        ' before it in their new state and the rest in their old one.
        Try
            Me.FoldersTabControl.Enabled = newStatus

            Me.ScanResultsTabControl.Enabled = newStatus
            Me.ManageFoldersPanel.Enabled = newStatus
            Me.StartScanButton.Visible = newStatus

            ' StartScanButton stays enabled in both states; only its visibility follows newStatus.
            Me.StartScanButton.Enabled = True
            Me.ResolveRadio.Enabled = newStatus

            Me.SettingsRadio.Enabled = newStatus
            Me.RescanButton2.Visible = newStatus
            Me.StopScanButton.Visible = Not newStatus

            ' Runs after all the assignments above, so it sees the new enabled state of these
            ' controls.
            RefreshOptionControls()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Format Result Datatable"

    ''' <summary>
    ''' Rebuilds AppHelpers.ArchiveTable from AppHelpers.FileTable, with one row per distinct folder
    ''' value. bindGrid decides whether BindFolderGrid shows the result right away.
    ''' </summary>
    Private Sub FillFolderSummaryTable(ByVal bindGrid As Boolean)
        Try
            ' Only the rows are cleared. The four-value Rows.Add below relies on ArchiveTable
            ' already having its columns in that order.
            AppHelpers.ArchiveTable.Rows.Clear()

            ' Rows are grouped by GetRowFolder, and each group becomes one summary row with its
            ' key, an integer and a formatted size. The leading False leaves every group
            ' unchecked.
            Dim groups As IEnumerable(Of Triple(Of String, Integer, Long))
            ' Uses the GroupBy overload with key, element and result selectors. Keys are compared
            ' with default string equality, so paths that differ only in case form separate
            ' groups. Example: three rows in C:\A sized 100, 200 and 300 give (C:\A, 3, 600).
            groups = AppHelpers.FileTable.AsEnumerable().GroupBy(New Func(Of DataRow, String)(AddressOf GetRowFolder),
                                                                 New Func(Of DataRow, DataRow)(AddressOf PassFolderRow),
                                                                 New Func(Of String, IEnumerable(Of DataRow), Pair(Of String, IEnumerable(Of DataRow)))(AddressOf CreateFolderGroup)) _
                                                        .Select(New Func(Of Pair(Of String, IEnumerable(Of DataRow)), Triple(Of String, Integer, Long))(AddressOf SummarizeFolderGroup))

            For Each item As Triple(Of String, Integer, Long) In groups
                ' The size goes in as text from FormatFileSize, so any sort on that column orders
                ' by string, not by number.
                AppHelpers.ArchiveTable.Rows.Add(False, item.GetFirst(), item.GetSecond(), AppHelpers.FormatFileSize(item.GetThird()))
            Next

            ' SortTable's result replaces AppHelpers.ArchiveTable, so grids bound to the old table
            ' do not see the sorted rows until rebound. BindFolderGrid runs only when bindGrid is
            ' True.
            AppHelpers.ArchiveTable = AppHelpers.SortTable(AppHelpers.ArchiveTable, ResourceStrings.DecodeString(-1519609471), ResourceStrings.DecodeString(-1519609431))

            ' Callers that pass False must bind or refresh the grid themselves to show the newly
            ' assigned table.
            If bindGrid Then
                BindFolderGrid()
            End If

        Catch ex As Exception
            ' Errors here are shown to the user; FillFileTypeSummaryTable swallows them instead.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same pipeline as FillFolderSummaryTable, but keyed on a file-type column and written into
    ''' AppHelpers.HistoryTable.
    ''' </summary>
    Private Sub FillFileTypeSummaryTable(ByVal bindGrid As Boolean)
        Try
            ' As with ArchiveTable, HistoryTable's columns must already match the four values
            ' added below.
            AppHelpers.HistoryTable.Rows.Clear()

            Dim groups As IEnumerable(Of FileTypeTriple(Of String, Integer, Long))
            ' This has the same shape as FillFolderSummaryTable, but rows are grouped by GetRowFileType
            ' into HistoryTable.
            groups = AppHelpers.FileTable.AsEnumerable().GroupBy(New Func(Of DataRow, String)(AddressOf GetRowFileType),
                                                                 New Func(Of DataRow, DataRow)(AddressOf PassFileTypeRow),
                                                                 New Func(Of String, IEnumerable(Of DataRow), FileTypePair(Of String, IEnumerable(Of DataRow)))(AddressOf CreateFileTypeGroup)) _
                                                        .Select(New Func(Of FileTypePair(Of String, IEnumerable(Of DataRow)), FileTypeTriple(Of String, Integer, Long))(AddressOf SummarizeFileTypeGroup))

            For Each item As FileTypeTriple(Of String, Integer, Long) In groups
                ' If a row fails partway, the catch below stops the loop, and HistoryTable keeps
                ' only the groups added so far, unsorted.
                AppHelpers.HistoryTable.Rows.Add(False, item.GetFirst(), item.GetSecond(), AppHelpers.FormatFileSize(item.GetThird()))
            Next

            ' Both summary tables are sorted with the same second argument, but by different first
            ' columns.
            AppHelpers.HistoryTable = AppHelpers.SortTable(AppHelpers.HistoryTable, ResourceStrings.DecodeString(-1519609389), ResourceStrings.DecodeString(-1519609431))

            If bindGrid Then
                ' Binding happens only after HistoryTable has been replaced by its sorted copy, so
                ' the grid gets the sorted table.
                BindFileTypeGrid()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ' Grouping helpers of FillFolderSummaryTable (by folder) and FillFileTypeSummaryTable (by file type):
    ' each group gives its key, its number of files and their total size.
    Private Function GetRowFolder(ByVal row As DataRow) As String
        ' CStr throws on DBNull, so a row with no folder value aborts the whole summary through
        ' the caller's catch.
        Return CStr(row(ResourceStrings.DecodeString(-1519609449)))
    End Function

    Private Function GetRowFileType(ByVal row As DataRow) As String
        ' Same DBNull rule as GetRowFolder, for the file-type column.
        Return CStr(row(ResourceStrings.DecodeString(-1519609389)))
    End Function

    ''' <summary>
    ''' Identity element selector: each group keeps the original DataRow objects, not copies.
    ''' </summary>
    Private Function PassFolderRow(ByVal row As DataRow) As DataRow
        Return row
    End Function

    Private Function PassFileTypeRow(ByVal row As DataRow) As DataRow
        Return row
    End Function

    ''' <summary>
    ''' Wraps a GroupBy key and its rows so SummarizeFolderGroup can read them by name.
    ''' </summary>
    Private Function CreateFolderGroup(ByVal key As String, ByVal rows As IEnumerable(Of DataRow)) As Pair(Of String, IEnumerable(Of DataRow))
        Return New Pair(Of String, IEnumerable(Of DataRow))(key, rows)
    End Function

    Private Function CreateFileTypeGroup(ByVal key As String, ByVal rows As IEnumerable(Of DataRow)) As FileTypePair(Of String, IEnumerable(Of DataRow))
        Return New FileTypePair(Of String, IEnumerable(Of DataRow))(key, rows)
    End Function

    Private Function SummarizeFolderGroup(ByVal group As Pair(Of String, IEnumerable(Of DataRow))) As Triple(Of String, Integer, Long)
        ' Count and Sum each walk the group's rows. Sizes convert per row with CLng and add up as
        ' Long; Enumerable.Sum on Long is checked and throws OverflowException past Long.MaxValue.
        ' A DBNull size throws as well.
        Return New Triple(Of String, Integer, Long)(group.Key, group.Value.Count(), group.Value.Sum(Function(r) CLng(r(ResourceStrings.DecodeString(-1519607971)))))
    End Function

    Private Function SummarizeFileTypeGroup(ByVal group As FileTypePair(Of String, IEnumerable(Of DataRow))) As FileTypeTriple(Of String, Integer, Long)
        ' Identical to SummarizeFolderGroup, with the file-type pair and triple types.
        Return New FileTypeTriple(Of String, Integer, Long)(group.Key, group.Value.Count(), group.Value.Sum(Function(r) CLng(r(ResourceStrings.DecodeString(-1519607971)))))
    End Function

#End Region

    ''' <summary>
    ''' First phase shared by all three scan handlers. It resets the run flags, builds the folder
    ''' list, clears FileTable and then fills it folder by folder with ReadFolderFilesList using the
    ''' given masks. On failure or cancel it sets e.Cancel and returns early; FileTable is cleared
    ''' only after the list was built.
    ''' </summary>
    Private Sub PrepareFolderScan(ByVal e As System.ComponentModel.DoWorkEventArgs, ByVal fileMasks() As String)

        Dim folderTable As New DataTable
        ' Both flags are reset at the start of each run, so a stale cancel from an earlier scan
        ' does not stop this one.
        IsCanceled = False
        VProcessInProgress = True
        '--------------Read All Allow FolderList  ---------------------------
        CurrentAction = ResourceStrings.DecodeString(-1519598469)
        ' CurrentAction is set before ReportProgress so the progress handler can show the new action
        ' text.
        SingleScanWorker.ReportProgress(666)

        ' The included and excluded folder lists come from AppHelpers, not from parameters; only
        ' the file masks vary by caller.
        folderTable = Me.BuildScanFolderList(AppHelpers.IncludedScanFolders, AppHelpers.ExcludedScanFolders, SingleScanWorker)
        ' The Or operator does not short-circuit, but both operands are plain reads. IsCanceled is
        ' checked too, so a cancel set while the list was being built also ends the scan here.
        If folderTable Is Nothing Or IsCanceled Then
            e.Cancel = True
            Return
        End If

        ' Cleared before the report so the progress handler does not show a path left over from
        ' building the folder list.
        CurrentPath = String.Empty
        SingleScanWorker.ReportProgress(999)
        '-----------------loop on every unique folder -------------------
        AppHelpers.FileTable.Rows.Clear()
        ' ReportProgress raises ProgressChanged asynchronously, so the handler reads CurrentAction
        ' whenever it runs, which may be after later assignments.
        CurrentAction = ResourceStrings.DecodeString(-1519598435)
        SingleScanWorker.ReportProgress(666)

        Dim fileCount As Integer
        ' Folders are handled in table order, and each is counted before its files are read.
        For i As Integer = 0 To folderTable.Rows.Count - 1

            Try
                ' Counts every file in the folder's top level with no mask applied, so
                ' vv_TotalFiles can exceed the number of rows the masks let into FileTable.
                fileCount = IO.Directory.GetFiles(folderTable.Rows(i).Item(0).ToString()).Count
            Catch ex As Exception
                ' An unreadable folder adds nothing to the total, but ReadFolderFilesList is still
                ' called for it below.
                fileCount = 0
            End Try

            ' This method only adds to vv_TotalFiles and never resets it.
            vv_TotalFiles += fileCount
            SingleScanWorker.ReportProgress(999)
            ' On a single-line If, every statement after Then, colons included, belongs to the
            ' condition, so Return runs only when IsCanceled is True.
            ReadFolderFilesList(folderTable.Rows(i).Item(0).ToString(), fileMasks, AppHelpers.RunningScanMode) : If IsCanceled Then e.Cancel = True : Return
        Next

        ' Taken from the rows actually collected, unlike vv_TotalFiles, which counts raw directory
        ' entries.
        vv_TotalScannedFiles = AppHelpers.FileTable.Rows.Count

        ' Dispose is reached only on the normal path; the early returns above skip it.
        folderTable.Dispose()

        CurrentPath = String.Empty

        SingleScanWorker.ReportProgress(999)

    End Sub

#Region "Start Worker_DoWork"

    ''' <summary>
    ''' DoWork handler for file scans. It collects files, then runs the search chosen by
    ''' FileScanType.
    ''' </summary>
    Private Sub DoFileScanWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        ' Filled only by case 1 below.
        Dim Mask_Query As New List(Of String)

        ' ReportProgress throws InvalidOperationException unless the worker's
        ' WorkerReportsProgress is True.
        SingleScanWorker.ReportProgress(555)

        ' This method does not read e.Cancel after PrepareFolderScan returns; its only later
        ' cancel test is IsCanceled after the search.
        PrepareFolderScan(e, AppHelpers.FileScanMasks)

        SingleScanWorker.ReportProgress(444)

        ' A FileScanType value that matches no Case runs no search, and FileTable keeps every
        ' collected row.
        Select Case FileScanType

            ' Case 1 finds duplicates from a single existing column, with no hashing pass first.
            Case 1
                CurrentAction = ResourceStrings.DecodeString(-1519598416)
                SingleScanWorker.ReportProgress(666)
                Mask_Query.Add(ResourceStrings.DecodeString(-1519607971))
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607971))  'add new expressions col to datatable
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 2
                CurrentAction = ResourceStrings.DecodeString(-1519598376)
                SingleScanWorker.ReportProgress(666)
                ' A True result from CalcMd5 sets e.Cancel, but the column and FindDuplicateRows
                ' steps below still run.
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607998))  'add new expressions col to datatable
                ' Case 2 is the only file case that passes False to FindDuplicateRows; every other
                ' search here passes True.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, False)

            Case 3
                CurrentAction = ResourceStrings.DecodeString(-1519598366)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607998))  'add new expressions col to datatable
                ' Same hash column as case 2; only the second argument to FindDuplicateRows
                ' differs.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 4
                CurrentAction = ResourceStrings.DecodeString(-1519596739)
                SingleScanWorker.ReportProgress(666)

                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607922))  'add new expressions col to datatable
                ' A metadata column, so no hashing pass runs before it.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 5
                CurrentAction = ResourceStrings.DecodeString(-1519596731)
                SingleScanWorker.ReportProgress(666)

                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596694))  'add new expressions col to datatable
                ' As in case 4, the search runs only on an expression column.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 6

                CurrentAction = ResourceStrings.DecodeString(-1519596624)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596600))  'add new expressions col to datatable
                ' Cases 6 and 7 run the same steps with the same action text and column, so the
                ' two values give the same result in this method.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 7
                CurrentAction = ResourceStrings.DecodeString(-1519596624)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True

                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596600))  'add new expressions col to datatable
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 8
                ' MsgBox runs on the worker thread and blocks it until dismissed. No search
                ' follows, so FileTable keeps every collected row.
                MsgBox(ResourceStrings.DecodeString(-1519596565), MsgBoxStyle.Critical)

            Case 9
                CurrentAction = ResourceStrings.DecodeString(-1519596985)
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596912))  'add new expressions col to datatable
                ' No hash is computed for this column.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 10
                CurrentAction = ResourceStrings.DecodeString(-1519596865)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596814))  'add new expressions col to datatable
                ' Cases 10 and 11 are step-for-step identical, as are 14 and 15 below.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 11
                CurrentAction = ResourceStrings.DecodeString(-1519596865)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596814))  'add new expressions col to datatable
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 12

                CurrentAction = ResourceStrings.DecodeString(-1519597294)
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597265))  'add new expressions col to datatable
                ' Music case 8 uses this same expression column.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 13
                CurrentAction = ResourceStrings.DecodeString(-1519597200)
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597174))  'add new expressions col to datatable
                ' No hashing pass before this search.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 14

                CurrentAction = ResourceStrings.DecodeString(-1519597106)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597558))  'add new expressions col to datatable
                ' Hash-based like cases 2, 3, 6 and 10, but on its own expression column.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 15
                CurrentAction = ResourceStrings.DecodeString(-1519597106)
                SingleScanWorker.ReportProgress(666)
                If CalcMd5() Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597558))  'add new expressions col to datatable
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

        End Select

        ' Checked after any search, so a cancel set during hashing or grouping discards the result
        ' before the marker column is removed.
        If IsCanceled Then e.Cancel = True : Exit Sub

        '==================== Remove Mark of Groups that dosnt meet criteria================================================
        For Each Col As DataColumn In AppHelpers.FileTable.Columns

            ' Exit For is needed because removing a column while For Each walks the Columns
            ' collection would break the enumerator. As a result, only the first column whose name
            ' starts with the decoded prefix is removed.
            If Col.ColumnName.StartsWith(ResourceStrings.DecodeString(-1519608063)) Then AppHelpers.FileTable.Columns.Remove(Col.ColumnName) : Exit For
        Next
        '=================================================================================================================================================
    End Sub

    ''' <summary>
    ''' Music counterpart of DoFileScanWork. It collects files with the music masks, then runs one
    ''' search picked by MusicScanType; most cases only add an expression column and call
    ''' FindDuplicateRows.
    ''' </summary>
    Private Sub DoMusicScanWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        SingleScanWorker.ReportProgress(555)

        ' Same cancel handling as in DoFileScanWork: e.Cancel set by PrepareFolderScan is not read
        ' again here.
        PrepareFolderScan(e, AppHelpers.MusicScanMasks)

        SingleScanWorker.ReportProgress(444)

        ' Cases are not in numeric order; only the value of MusicScanType decides the branch.
        Select Case MusicScanType

            Case 1

                CurrentAction = MessageText.MusicSearchText1()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607870))  'add new expressions col to datatable
                ' Unlike the file handler, the music handler always passes True to
                ' FindDuplicateRows.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 4
                CurrentAction = MessageText.MusicSearchText4()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607818))  'add new expressions col to datatable
                ' This column is also the second column case 12 adds.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 2

                CurrentAction = MessageText.MusicSearchText2()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607835))  'add new expressions col to datatable
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 8
                CurrentAction = MessageText.MusicSearchText8()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597265))
                ' Reuses the expression column of file case 12.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 3

                CurrentAction = MessageText.MusicSearchText3()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597501))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 5
                CurrentAction = MessageText.MusicSearchText5()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597467))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 6
                CurrentAction = MessageText.MusicSearchText6()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597410))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 7

                CurrentAction = MessageText.MusicSearchText7()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597389))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 9
                CurrentAction = MessageText.MusicSearchText9()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519597350))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 10
                CurrentAction = MessageText.MusicSearchText10()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595747))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 11
                CurrentAction = MessageText.MusicSearchText11()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595692))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 12
                CurrentAction = MessageText.MusicSearchText12()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595619))
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607818))
                ' Case 12 is the only case here that adds two expression columns before searching,
                ' both present when FindDuplicateRows runs.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 13
                CurrentAction = MessageText.MusicSearchText13()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595561))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 14
                CurrentAction = MessageText.MusicSearchText14()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596001))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 15
                CurrentAction = MessageText.MusicSearchText15()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595961))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            ' Case 99 hashes audio with CalcMusicMd5 and uses the same expression column as file
            ' cases 2 and 3.
            Case 99

                CurrentAction = MessageText.MusicHashSearchText()
                SingleScanWorker.ReportProgress(666)
                ' Unlike CalcMd5, this call receives the worker. As in the file handler, a True
                ' result sets e.Cancel but the search below still runs.
                If CalcMusicMd5(SingleScanWorker) Then e.Cancel = True
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607998))  'add new expressions col to datatable
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)
        End Select

        ' Same final cancel check and marker-column cleanup as in DoFileScanWork.
        If IsCanceled Then e.Cancel = True : Exit Sub

        '==================== Remove Mark of Groups that dosnt meet criteria================================================
        For Each Col As DataColumn In AppHelpers.FileTable.Columns

            ' Only the first matching column is removed, for the same enumerator reason as in the
            ' file handler.
            If Col.ColumnName.StartsWith(ResourceStrings.DecodeString(-1519608063)) Then AppHelpers.FileTable.Columns.Remove(Col.ColumnName) : Exit For
        Next
        '=================================================================================================================================================
    End Sub

    ''' <summary>
    ''' Image counterpart of the other handlers. Some modes compute image signatures, some
    ''' resolution or aspect data, and the signature modes often follow an exact-column search with
    ''' a pairwise image comparison.
    ''' </summary>
    Private Sub DoImageScanWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        SingleScanWorker.ReportProgress(555)

        ' Uses the image masks; the rest of the file-gathering phase is shared with the other
        ' handlers.
        PrepareFolderScan(e, AppHelpers.ImageScanMasks)

        SingleScanWorker.ReportProgress(444)

        ' Signature cases check IsCanceled right after ComputeImageSignatures, so a cancel there skips
        ' the later steps.
        Select Case ImageScanType

            ' Case 1 runs GetDuplicateImageByDiffCount with no narrowing step before it.
            Case 1

                CurrentAction = MessageText.SignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ' Called for its effect on the shared data; it returns nothing here, so IsCanceled
                ' is the only signal of a cancel.
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SimilarImageSearchText()
                SingleScanWorker.ReportProgress(666)
                ' Its result is not assigned to FileTable, unlike FindDuplicateRows, so any change
                ' it makes happens inside the call.
                GetDuplicateImageByDiffCount(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 2
                CurrentAction = MessageText.AspectRatioCalcText()
                SingleScanWorker.ReportProgress(666)
                ' No IsCanceled check follows, so a cancel here is only noticed by the check after
                ' the Select.
                CalcResolutionAspectRatio(SingleScanWorker)

                CurrentAction = MessageText.AspectRatioSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607831))
                ' Groups on an expression column over the data CalcResolutionAspectRatio produced.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 4
                CurrentAction = MessageText.ResolutionCalcText()
                SingleScanWorker.ReportProgress(666)
                CalcResolutionAspectRatio(SingleScanWorker)

                CurrentAction = MessageText.ResolutionSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519608296))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 8
                CurrentAction = ResourceStrings.DecodeString(-1519595843)

                SingleScanWorker.ReportProgress(666)
                ' Returns the new FileTable, which is assigned directly. It uses
                ' FileNamesSimilarityRatio rather than ImageSimilarityRatio, and the same column
                ' that case 9 groups on.
                AppHelpers.FileTable = GetDuplicateFileNameOneByOne(AppHelpers.FileTable, FileNamesSimilarityRatio, SingleScanWorker, ResourceStrings.DecodeString(-1519609612))

            Case 3

                CurrentAction = MessageText.ImageSignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureAspectRatioSearchText()

                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519607831))
                ' This search replaces FileTable before GetDuplicateImageOneByOne runs, so the
                ' comparison follows the grouped table.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageCompareText()
                SingleScanWorker.ReportProgress(666)
                ' Cases 3, 5, 7, 9, 11, 13 and 15 all follow this three-step order: signatures,
                ' exact-column search, pairwise comparison.
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 5
                CurrentAction = MessageText.ImageSignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureResolutionSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519608296))
                ' Same expression column as case 4, here after signatures were computed.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageCompareText()
                SingleScanWorker.ReportProgress(666)
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 6

                CurrentAction = MessageText.AspectResolutionCalcText()
                SingleScanWorker.ReportProgress(666)
                CalcResolutionAspectRatio(SingleScanWorker)

                CurrentAction = MessageText.AspectResolutionSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595827))
                ' Cases 6 and 7 share this expression column; only case 7 adds signatures and a
                ' comparison.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 7

                CurrentAction = MessageText.ImageSignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureAspectResolutionSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595827))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageCompareText2()
                SingleScanWorker.ReportProgress(666)
                ' The comparison is the same call as in cases 3 and 5; only the action text
                ' differs.
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 9

                CurrentAction = MessageText.SignatureFileNameCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureFileNameSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519609612))
                ' Groups on the column that case 8 passes to GetDuplicateFileNameOneByOne, but
                ' here as an exact-match search.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageFileNameCompareText()
                SingleScanWorker.ReportProgress(666)
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 10
                CurrentAction = MessageText.SizeCalcText()
                SingleScanWorker.ReportProgress(666)
                CalcResolutionAspectRatio(SingleScanWorker)

                CurrentAction = MessageText.SizeSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595800))
                ' Cases 10 and 11 share this column; case 11 adds signatures and a comparison.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 11

                CurrentAction = MessageText.ImageSignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureSizeSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519595800))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageCompareText()
                SingleScanWorker.ReportProgress(666)
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 12

                CurrentAction = MessageText.ResolutionCalcText()
                SingleScanWorker.ReportProgress(666)
                CalcResolutionAspectRatio(SingleScanWorker)

                CurrentAction = MessageText.SameResolutionSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596235))
                ' Shared with case 13, which adds signatures and a pairwise comparison.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 13
                CurrentAction = MessageText.ImageSignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureSameResolutionSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596235))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageCompareText2()
                SingleScanWorker.ReportProgress(666)
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

            Case 14
                CurrentAction = MessageText.AspectRatioOnlyCalcText()
                SingleScanWorker.ReportProgress(666)
                CalcResolutionAspectRatio(SingleScanWorker)

                CurrentAction = MessageText.SameAspectRatioSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596207))
                ' Shared with case 15, which also runs the signature and comparison steps.
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

            Case 15

                CurrentAction = MessageText.ImageSignatureCalcText()
                SingleScanWorker.ReportProgress(666)
                ComputeImageSignatures(SingleScanWorker)
                If IsCanceled Then e.Cancel = True : Exit Sub

                CurrentAction = MessageText.SignatureSameAspectRatioSearchText()
                SingleScanWorker.ReportProgress(666)
                AddNewExpressionCol(ResourceStrings.DecodeString(-1519596207))
                AppHelpers.FileTable = FindDuplicateRows(AppHelpers.FileTable, True)

                CurrentAction = MessageText.SimilarImageCompareText2()
                SingleScanWorker.ReportProgress(666)
                GetDuplicateImageOneByOne(ImageSimilarityRatio, SingleScanWorker) : If IsCanceled Then e.Cancel = True : Exit Sub

        End Select

        ' Catches a cancel from cases that have no check of their own, such as those driven by
        ' CalcResolutionAspectRatio.
        If IsCanceled Then e.Cancel = True : Exit Sub

        '==================== Remove Mark of Groups that dosnt meet criteria================================================

        For Each Col As DataColumn In AppHelpers.FileTable.Columns

            ' Same single-column removal as in the file and music handlers.
            If Col.ColumnName.StartsWith(ResourceStrings.DecodeString(-1519608063)) Then AppHelpers.FileTable.Columns.Remove(Col.ColumnName) : Exit For

        Next

        '=================================================================================================================================================

    End Sub

#End Region

End Class

' A key with its value, as the result grouping of Frm_DupFinder hands them on.
Public Class Pair(Of K, V)
    ''' <summary>
    ''' Public ReadOnly fields: the key and value are fixed at construction, but a reference-type
    ''' value can still be changed through the reference.
    ''' </summary>
    Public ReadOnly Key As K
    Public ReadOnly Value As V

    Public Sub New(ByVal key As K, ByVal value As V)
        Me.Key = key
        Me.Value = value
    End Sub
End Class

''' <summary>
''' Adds no members; a separate sealed type keeps the file-type grouping's delegate types apart from
''' the folder grouping's.
''' </summary>
Public NotInheritable Class FileTypePair(Of K, V)
    Inherits Pair(Of K, V)

    Public Sub New(ByVal key As K, ByVal value As V)
        MyBase.New(key, value)
    End Sub
End Class

' Three values of one result row.
Public Class Triple(Of T1, T2, T3)
    ''' <summary>
    ''' Set only in the constructor and exposed through the GetFirst, GetSecond and GetThird
    ''' methods, not properties.
    ''' </summary>
    Private ReadOnly _first As T1
    Private ReadOnly _second As T2
    Private ReadOnly _third As T3

    Public Sub New(ByVal first As T1, ByVal second As T2, ByVal third As T3)
        _first = first
        _second = second
        _third = third
    End Sub

    Public Function GetFirst() As T1
        Return _first
    End Function

    Public Function GetSecond() As T2
        Return _second
    End Function

    Public Function GetThird() As T3
        Return _third
    End Function
End Class

''' <summary>
''' Like FileTypePair, a sealed subtype with no new members, used only by the file-type summary.
''' </summary>
Public NotInheritable Class FileTypeTriple(Of T1, T2, T3)
    Inherits Triple(Of T1, T2, T3)

    Public Sub New(ByVal first As T1, ByVal second As T2, ByVal third As T3)
        MyBase.New(first, second, third)
    End Sub
End Class
