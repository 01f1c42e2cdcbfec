' Carries out the user's chosen action on the files marked in the duplicate finder's result grid.
' The actions are deleting permanently or to the recycle bin, moving or copying to a backup folder
' (optionally under the source folder path), and renaming with a prefix and suffix. On load the
' options are read from row 0 of the settings table into this form's controls and AppConstants,
' and the action methods read them back from there. Each action walks the rows, checks the
' selection cell and does its file operation inside its own Try, adding a line to a StringBuilder
' for each file. A Finally then appends the totals and hands the text to AppHelpers.AppendLog.
' After a move or delete, rows are removed from FileTable or the grid, groups left with one file
' can be dropped, and the history and archive count tables are rebuilt from FileTable.
Imports System.Text
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar

''' <summary>
''' Works on state shared with other forms: the ScanResultGrid on My.Forms.Frm_DupFinder,
''' AppHelpers.FileTable behind it, and row 0 of the settings table in AppHelpers.AppDataSet.
''' </summary>
Public Class Frm_ActionCenter

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Remove the rows that have no duplicate from the list
    Private Sub RemoveNonDuplicateRows()
        ' Counts the rows in the run of equal group numbers being walked; it resets to 1 each time
        ' the group number changes.
        Dim GroupCount As Integer = 1
        ' An empty grid has nothing to check.
        If My.Forms.Frm_DupFinder.ScanResultGrid.RowCount < 1 Then Exit Sub
        ' A single row can never have a partner, so it is removed straight away; the loop below
        ' needs at least two rows to compare.
        If My.Forms.Frm_DupFinder.ScanResultGrid.RowCount = 1 Then
            My.Forms.Frm_DupFinder.ScanResultGrid.Rows.RemoveAt(0)
            Exit Sub
        End If

        ' Walks from the bottom up, so RemoveAt only shifts rows that were already visited. A
        ' group is only recognised as a run of adjacent rows with the same group number.
        For RowIndex = My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1 To 0 Step -1
            If RowIndex = 0 Then Exit For
            ' Row RowIndex is the top row of its run when the row above it has a different group
            ' number. For groups [1,1,2,3,3]: index 4 matches index 3 (count 2); index 3 differs
            ' from index 2 with count 2, so it is kept; index 2 differs from index 1 with count 1,
            ' so it is removed; index 1 matches index 0 (count 2).
            If My.Forms.Frm_DupFinder.ScanResultGrid.Rows(RowIndex).Cells(Col_GroupNumber).Value <>
                My.Forms.Frm_DupFinder.ScanResultGrid.Rows(RowIndex - 1).Cells(Col_GroupNumber).Value Then
                ' A run that closes with a count of 1 held only this row, so the row has no
                ' duplicate.
                If GroupCount = 1 Then My.Forms.Frm_DupFinder.ScanResultGrid.Rows.RemoveAt(RowIndex)
                GroupCount = 1
            Else
                GroupCount += 1
            End If
        Next
        ' Row 0 is never compared with a row above it, so the count left over from the last run
        ' decides it. In the example above the count is 2 and row 0 stays, leaving [1,1,3,3].
        If GroupCount = 1 Then My.Forms.Frm_DupFinder.ScanResultGrid.Rows.RemoveAt(0)
    End Sub

    ''' <summary>
    ''' Rebuilds ArchiveTable from scratch so that it has one row for each distinct value of a
    ''' FileTable column, holding how many FileTable rows carry that value. Values A, B, A give
    ''' (False, A, 2) and (False, B, 1) before sorting.
    ''' </summary>
    Private Sub UpdateArchiveCounts()
        Dim CellValue As String
        Dim RowIndex As Integer = 0
        CellValue = String.Empty
        ' The table is cleared first, so the counts always reflect FileTable as it is now, after
        ' rows were removed by a move or delete.
        AppHelpers.ArchiveTable.Rows.Clear()
        For FileIndex = 0 To AppHelpers.FileTable.Rows.Count - 1
            CellValue = CStr(AppHelpers.FileTable.Rows(FileIndex)(ResourceStrings.DecodeString(-1519609449)))
            ' On an empty table the lookup is skipped and the first value becomes the first row.
            If AppHelpers.ArchiveTable.Rows.Count < 1 Then
                AppHelpers.ArchiveTable.Rows.Add(False, CellValue, 1)
            Else
                ' FindRowIndex returns -1 when no row holds the value yet; the lookup column is
                ' named by a different key from the one the value was read from.
                RowIndex = AppHelpers.FindRowIndex(AppHelpers.ArchiveTable, ResourceStrings.DecodeString(-1519609471), CellValue)
                If RowIndex = -1 Then
                    AppHelpers.ArchiveTable.Rows.Add(False, CellValue, 1)
                Else
                    ' A repeat value bumps the counter column of its existing row instead of
                    ' adding a row.
                    AppHelpers.ArchiveTable.Rows(RowIndex)(ResourceStrings.DecodeString(-1519609421)) += 1
                End If
            End If
        Next
        ' SortTable returns a table that replaces the reference in AppHelpers.ArchiveTable, so
        ' anything holding the old reference keeps seeing the unsorted rows.
        AppHelpers.ArchiveTable = AppHelpers.SortTable(AppHelpers.ArchiveTable, ResourceStrings.DecodeString(-1519609471), ResourceStrings.DecodeString(-1519609431))
    End Sub

    ''' <summary>
    ''' Same counting as UpdateArchiveCounts, but for HistoryTable, and the value is read and looked
    ''' up under the same column name.
    ''' </summary>
    Private Sub UpdateHistoryCounts()
        Dim RowIndex As Integer = 0
        Dim CellValue As String = String.Empty
        AppHelpers.HistoryTable.Rows.Clear()
        For FileIndex = 0 To AppHelpers.FileTable.Rows.Count - 1
            CellValue = CStr(AppHelpers.FileTable.Rows(FileIndex)(ResourceStrings.DecodeString(-1519609389)))
            If AppHelpers.HistoryTable.Rows.Count < 1 Then
                AppHelpers.HistoryTable.Rows.Add(False, CellValue, 1)
            Else
                ' Linear lookup per FileTable row; a value not yet seen adds a new row with count
                ' 1.
                RowIndex = AppHelpers.FindRowIndex(AppHelpers.HistoryTable, ResourceStrings.DecodeString(-1519609389), CellValue)
                If RowIndex = -1 Then
                    AppHelpers.HistoryTable.Rows.Add(False, CellValue, 1)
                Else
                    AppHelpers.HistoryTable.Rows(RowIndex)(ResourceStrings.DecodeString(-1519609421)) += 1
                End If
            End If
        Next
        ' The sorted result replaces the reference in AppHelpers.HistoryTable.
        AppHelpers.HistoryTable = AppHelpers.SortTable(AppHelpers.HistoryTable, ResourceStrings.DecodeString(-1519609389), ResourceStrings.DecodeString(-1519609431))
    End Sub

    ''' <summary>
    ''' Deletes Path and every folder below it that ends up with no files and no subfolders. It has
    ''' no Try of its own, so an IO error (a missing path, denied access) goes up to the caller's
    ''' handler.
    ''' </summary>
    Public Sub DeleteEmptyFolders(ByVal Path As String)
        ' Needs the saved setting, while the callers also check DeleteEmptyFoldersCheck, so both
        ' must be on for anything to be removed.
        If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_DeleteEmptyFolders) = False Then Exit Sub

        Dim SubFolderPaths() As String
        Dim EachSubFolderPath As String
        ' Retrieve the information of the folder you want to delete
        Dim objFolder As IO.DirectoryInfo
        ' The folder's attributes are read here to decide on the system-folder skip further down.
        objFolder = My.Computer.FileSystem.GetDirectoryInfo(Path)

        ' Loop through each subfolders to delete other empty folders
        SubFolderPaths = IO.Directory.GetDirectories(Path)
        ' Children are handled first, so a folder whose only contents were empty subfolders is
        ' itself empty by the time it is checked. For A\B\C where only C is empty, C goes, then B,
        ' then A.
        For Each EachSubFolderPath In SubFolderPaths
            DeleteEmptyFolders(EachSubFolderPath)
        Next

        ' Find out if the current folder is empty
        If IO.Directory.GetFiles(Path).Length + IO.Directory.GetDirectories(Path).Length = 0 Then
            ' If the value of the “Skip Deleting System Files” setting = false,
            ' just delete each empty folder
            If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_SkipDeletingSysystemFiles) = False Then
                ' With the skip setting off, the attribute is ignored and the empty folder is
                ' removed at once.
                IO.Directory.Delete(Path)
                Exit Sub
            End If

            ' If not system folder, just delete it
            If (objFolder.Attributes And IO.FileAttributes.System) <> IO.FileAttributes.System Then
                ' With the skip setting on, an empty folder that carries the System attribute is
                ' left in place.
                IO.Directory.Delete(Path)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Moves the FileTable rows marked as selected into DestinationFolder, removing each row from
    ''' FileTable after a successful move. It works like MoveMarkedFilesInGrid but walks the table
    ''' instead of the grid, and it prunes singletons by rebuilding FileTable rather than by
    ''' removing grid rows.
    ''' </summary>
    Private Sub MoveMarkedFilesInTable(ByVal DestinationFolder As String)
        Dim DestinationPath As String
        Dim NewBackupFileNamePath As String
        Dim ExistFile As String
        Dim FileObject As IO.FileInfo
        Dim FilesCount As Integer = 0
        Dim SelectedCount As Integer = 0
        Dim ActionFailedCount As Integer = 0
        Dim DisCount As Integer = 0
        Dim sbWriteLog As New System.Text.StringBuilder
        Dim PreviousFolder As String = String.Empty
        Dim CurrentFolder As String = String.Empty
        Dim DeleteFolderOnProgress As Boolean = False
        Try
            DestinationPath = DestinationFolder
            ' A path of fewer than two characters ends the method with no message; the Finally
            ' still writes a log with zero counts.
            If DestinationPath.Length < 2 Then Exit Sub

            ' A missing destination is created only if the user answers Yes. If the creation
            ' fails, focus goes back to the folder box for a new entry.
            If Not IO.Directory.Exists(DestinationPath) Then
                Select Case MsgBox(MsgBox_FolderDoesNotExist, vbYesNo + vbCritical + vbQuestion)
                    Case vbNo : Exit Sub
                End Select
                Try
                    IO.Directory.CreateDirectory(DestinationPath)
                Catch ex As Exception
                    MsgBox(MsgBox_UnableToCreatePath, MsgBoxStyle.Critical)
                    BackupFolderBox.Focus()
                    Exit Sub
                End Try
            End If

            ' The log title is appended only here, after the early exits, so an early exit logs
            ' just the count lines.
            sbWriteLog.Append(MessageText.MoveFilesLogTitle & LogLineEnd)
            ' The grid is hidden while rows leave FileTable and is shown again after the loop or
            ' in the Catch.
            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = False

            ' Limits how many files one run may move: the whole table when licensed, otherwise 10.
            ' FilesCount goes down by one per move, and the loop stops when it reaches 0.
            If LicenseManager._isLicensed Then
                FilesCount = AppHelpers.FileTable.Rows.Count
            Else : FilesCount = 10
            End If

            For FileIndex = 0 To AppHelpers.FileTable.Rows.Count - 1
                ' A moved row is removed and the index steps back, so the loop ends early by the
                ' count of rows moved.
                If FileIndex > AppHelpers.FileTable.Rows.Count - 1 Then Exit For
                DestinationPath = DestinationFolder
                DeleteFolderOnProgress = False

                ' Only rows whose selection column is False are skipped; any other value goes on
                ' to be moved.
                If AppHelpers.FileTable.Rows(FileIndex)(Col_SelecetedToDelete) = False Then Continue For

                ExistFile = AppHelpers.FileTable.Rows(FileIndex)(Col_Full_Path).ToString
                FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)

                ' CurrentFolder is this file's source folder. It is used for the folder-change
                ' check and, with the structure option, for the destination subpath.
                CurrentFolder = FileObject.DirectoryName
                FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)

                'check ignore system file
                If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_SkipDeletingSysystemFiles) = True AndAlso
                    (FileObject.Attributes And IO.FileAttributes.System) = IO.FileAttributes.System Then
                    Continue For
                End If

                ' The flag is set only when this file's folder differs from the previous selected
                ' file's folder, and the row is not at the current last index. Later files from
                ' the same folder never trigger the empty-folder pass.
                If PreviousFolder <> CurrentFolder And FileIndex <> AppHelpers.FileTable.Rows.Count - 1 Then
                    DeleteFolderOnProgress = True
                End If
                PreviousFolder = CurrentFolder
                SelectedCount += 1

                ' With the structure option on, the source path minus its first three characters
                ' is added under the destination. For example C:\Data\Pics becomes
                ' DestinationFolder\Data\Pics, and any missing folders are created.
                If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_MaintainFoldersStructur) = True Then
                    CurrentFolder = FileObject.DirectoryName
                    CurrentFolder = Mid(CurrentFolder, 4, Len(CurrentFolder) - 3)
                    DestinationPath &= "\" & CurrentFolder

                    If Not IO.Directory.Exists(DestinationPath) Then IO.Directory.CreateDirectory(DestinationPath)
                End If
                ' The file keeps its name from the file name column, placed in the chosen
                ' (possibly nested) destination.
                NewBackupFileNamePath = DestinationPath & "\" & AppHelpers.FileTable.Rows(FileIndex)(Col_FileName).ToString

                Try
                    ' File.Move with two arguments throws if the target file already exists. The
                    ' Catch then logs the failure, and the row stays in FileTable with its index
                    ' unchanged.
                    IO.File.Move(ExistFile, NewBackupFileNamePath)
                    DisCount += 1
                    sbWriteLog.Append(String.Format(MessageText.MsgFile_SuccessMovingFile, ExistFile, NewBackupFileNamePath, LogLineEnd))
                    AppHelpers.FileTable.Rows.RemoveAt(FileIndex)
                    ' The next row has moved up into this index.
                    FileIndex -= 1
                    FilesCount -= 1
                    ' Once the allowance reaches 0 the loop ends even if more rows are selected;
                    ' the rest stay untouched in the table.
                    If FilesCount <= 0 Then Exit For
                Catch ex As Exception
                    sbWriteLog.Append(String.Format(MessageText.MsgFile_FailedMovingFile, ExistFile, NewBackupFileNamePath, LogLineEnd))
                    sbWriteLog.Append(String.Format(MsgErr_Empty_Div, ex.Message, LogLineEnd))
                    ActionFailedCount += 1
                End Try

                ' PreviousFolder already holds this file's own source folder, so the pass runs on the
                ' folder just moved out of.
                If DeleteFolderOnProgress AndAlso DeleteEmptyFoldersCheck.Checked Then DeleteEmptyFolders(PreviousFolder)

            Next
            'Remove non-duplicated
            If RemoveNonDuplicatesCheck.Checked Then
                ' Adds the computed comparison column that GetOnlyDuplicateRecords_CompareCol
                ' groups by, here built from the group number expression. FileTable is then
                ' replaced by the rebuilt table, which keeps only groups that still have more than
                ' one row.
                AddNewExpressionCol(Col_GroupNumber)
                AppHelpers.FileTable = GetOnlyDuplicateRecords_CompareCol(AppHelpers.FileTable)
            End If

            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = True
            My.Forms.Frm_DupFinder.ScanResultGrid.Refresh()

            ' Messages and the recount run only when at least one file moved. The unlicensed
            ' message is followed by the modal register form.
            If DisCount > 0 Then
                If Not LicenseManager._isLicensed Then
                    MsgBox(String.Format(MessageText.MsgBox_Confirm_ActionSuccess, LogLineEnd, DisCount, DisCount), MsgBoxStyle.Information)
                    Frm_Register.ShowDialog()
                Else : MsgBox(String.Format(MessageText.MsgActionSuccessAlertFree, DisCount), MsgBoxStyle.Information)
                End If
                ' Recalculate the counts
                UpdateHistoryCounts()
                ' Both count tables are rebuilt from FileTable, which no longer holds the moved
                ' rows.
                UpdateArchiveCounts()
                ' Return still passes through Finally, so the log totals are written on this path
                ' too.
                Return
            Else : MsgBox(MessageText.MsgAlert_NoFileToMove, MsgBoxStyle.Exclamation)
            End If

        Catch Ex As Exception
            ' Makes the grid visible again, since an error in the loop would otherwise leave it
            ' hidden.
            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = True
            MsgBox(Err.Description)

        Finally
            ' Runs on every exit path, including the early Exit Subs, so a log entry is always
            ' written. SelectedCount counts selected files that were not skipped as system files,
            ' whether or not the move worked.
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfSuccessItem, SelectedCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfMoved, DisCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfFailed, ActionFailedCount, LogLineEnd))

            AppHelpers.AppendLog(MessageText.MoveFilesLogTitle, sbWriteLog)
        End Try

    End Sub
    ''' <summary>
    ''' Moves the grid rows whose selection cell is checked into DestinationFolder. Each moved
    ''' file's FileTable row is removed, which also takes its row out of the bound grid. This is the
    ''' variant the Move button uses, with the text box path.
    ''' </summary>
    Private Sub MoveMarkedFilesInGrid(ByVal DestinationFolder As String)
        Dim DestinationPath As String
        Dim NewBackupFileNamePath As String
        Dim ExistFile As String
        Dim FileObject As IO.FileInfo
        Dim FilesCount As Integer = 0
        Dim SelectedCount As Integer = 0
        Dim ActionFailedCount As Integer = 0
        Dim DisCount As Integer = 0
        Dim sbWriteLog As New System.Text.StringBuilder
        Dim PreviousFolder As String = String.Empty
        Dim CurrentFolder As String = String.Empty
        Dim DeleteFolderOnProgress As Boolean = False
        Try
            DestinationPath = DestinationFolder
            ' Too short a path exits silently; the Finally still logs zero counts.
            If DestinationPath.Length < 2 Then Exit Sub

            If Not IO.Directory.Exists(DestinationPath) Then
                Select Case MsgBox(MsgBox_FolderDoesNotExist, vbYesNo + vbCritical + vbQuestion)
                    Case vbNo : Exit Sub
                End Select
                Try
                    IO.Directory.CreateDirectory(DestinationPath)
                Catch ex As Exception
                    MsgBox(MsgBox_UnableToCreatePath, MsgBoxStyle.Critical)
                    BackupFolderBox.Focus()
                    Exit Sub
                End Try
            End If

            sbWriteLog.Append(MessageText.MoveFilesLogTitle & LogLineEnd)
            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = False

            ' The licensed allowance is FileTable's row count, not the grid's, so it also covers
            ' rows that a grid filter may hide.
            If LicenseManager._isLicensed Then
                FilesCount = AppHelpers.FileTable.Rows.Count
            Else : FilesCount = 10
            End If

            ' The progress bar is shown only for the length of the loop.
            ActionProgressBar.Visible = True
            For FileIndex = 0 To (My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1)
                ' A moved row leaves the grid and the index steps back, so the loop ends early by
                ' the count of rows moved.
                If FileIndex > My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1 Then Exit For
                DestinationPath = DestinationFolder
                DeleteFolderOnProgress = False
                ' VB's / divides as Double and the result is rounded into the Integer Value. Index
                ' 3 of 8 rows gives 37.5, which rounds to 38. Because the row count shrinks as
                ' rows go, the bar can move back.
                ActionProgressBar.Value = (FileIndex / My.Forms.Frm_DupFinder.ScanResultGrid.RowCount) * 100

                ' EditedFormattedValue includes a checkbox change the user has not yet committed.
                ' The cell text is upper-cased and compared with the decoded marker string.
                If UCase(Convert.ToString(My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_SelecetedToDelete).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then
                    ExistFile = My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_Full_Path).Value
                    FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)
                    CurrentFolder = FileObject.DirectoryName
                    FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)

                    ' Exclude System Files
                    If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_SkipDeletingSysystemFiles) = True AndAlso
                        (FileObject.Attributes And IO.FileAttributes.System) = IO.FileAttributes.System Then
                        Continue For
                    End If

                    ' Set only for a change of source folder that is not at the current last row.
                    ' The flag is cleared at the top of every pass, so an unselected row never
                    ' carries it over.
                    If PreviousFolder <> CurrentFolder And FileIndex <> My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1 Then
                        DeleteFolderOnProgress = True
                    End If
                    PreviousFolder = CurrentFolder
                    SelectedCount += 1

                    ' The same three-character cut as in the table variant mirrors the source path
                    ' under the destination; missing folders are created before the move.
                    If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_MaintainFoldersStructur) = True Then
                        CurrentFolder = FileObject.DirectoryName
                        CurrentFolder = Mid(CurrentFolder, 4, Len(CurrentFolder) - 3)
                        DestinationPath &= "\" & CurrentFolder

                        If Not IO.Directory.Exists(DestinationPath) Then
                            IO.Directory.CreateDirectory(DestinationPath)
                        End If
                    End If
                    ' The destination name comes from the grid's file name cell.
                    NewBackupFileNamePath = DestinationPath & "\" & My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_FileName).Value

                    Try
                        ' Throws if the target already exists; the file then stays, the row is
                        ' kept, and the failure is counted.
                        IO.File.Move(ExistFile, NewBackupFileNamePath)
                        DisCount += 1
                        sbWriteLog.Append(String.Format(MessageText.MsgFile_SuccessMovingFile, ExistFile, NewBackupFileNamePath, LogLineEnd))
                        ' The grid row's own FileTable row is removed, whatever order the grid
                        ' shows; the next grid row moves up into this index.
                        AppHelpers.FileTable.Rows.Remove(CType(My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).DataBoundItem, DataRowView).Row)
                        ' Together with the row leaving the grid, stepping back makes the next
                        ' iteration look at the row that moved up.
                        FileIndex -= 1
                        FilesCount -= 1
                        ' The unlicensed allowance of 10 ends the loop after the tenth move.
                        If FilesCount <= 0 Then Exit For
                    Catch ex As Exception
                        sbWriteLog.Append(String.Format(MessageText.MsgFile_FailedMovingFile, ExistFile, NewBackupFileNamePath, LogLineEnd))
                        sbWriteLog.Append(String.Format(MsgErr_Empty_Div, ex.Message, LogLineEnd))
                        ActionFailedCount += 1
                    End Try
                End If

                ' Runs the empty-folder pass on the current source folder after the move attempt.
                ' It needs both this form's checkbox and the saved setting checked inside
                ' DeleteEmptyFolders.
                If DeleteFolderOnProgress AndAlso DeleteEmptyFoldersCheck.Checked Then DeleteEmptyFolders(PreviousFolder)
            Next
            'Remove non-duplicated
            If RemoveNonDuplicatesCheck.Checked Then RemoveNonDuplicateRows()

            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = True
            My.Forms.Frm_DupFinder.ScanResultGrid.Refresh()
            ActionProgressBar.Visible = False

            ' Messages and the recount follow only when at least one file was moved; otherwise the
            ' user is told nothing moved.
            If DisCount > 0 Then
                If Not LicenseManager._isLicensed Then
                    MsgBox(String.Format(MessageText.MsgBox_Confirm_ActionSuccess, LogLineEnd, DisCount, DisCount), MsgBoxStyle.Information)
                    Frm_Register.ShowDialog()
                Else : MsgBox(String.Format(MessageText.MsgActionSuccessAlertFree, DisCount), MsgBoxStyle.Information)
                End If
                ' Recalculate the counts
                UpdateHistoryCounts()
                ' Rebuilds both count tables from the reduced FileTable before returning through
                ' Finally.
                UpdateArchiveCounts()
                Return
            Else : MsgBox(MessageText.MsgAlert_NoFileToMove, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            ' Restores the grid's visibility after an error inside the loop.
            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = True
            MsgBox(Err.Description)
        Finally
            ' Always logs the totals, even after an early Exit Sub or an error.
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfSuccessItem, SelectedCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfMoved, DisCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfFailed, ActionFailedCount, LogLineEnd))
            AppHelpers.AppendLog(MessageText.MoveFilesLogTitle, sbWriteLog)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the FileTable rows marked as selected into DestinationFolder and leaves every row and
    ''' source file in place. No license cap or system-file check is applied here.
    ''' </summary>
    Private Sub CopyMarkedFilesInTable(ByVal DestinationFolder As String)

        Dim strDestinationFolder As String
        Dim strSourceFileName As String
        Dim strDestinationFile As String
        Dim FileObject As IO.FileInfo
        Dim SelectedCount As Integer = 0
        Dim ActionSuccessCount As Integer = 0
        Dim ActionFailedCount As Integer = 0

        Dim sbWriteLog As New System.Text.StringBuilder
        Dim strSourceFolder As String = String.Empty
        Try
            strDestinationFolder = DestinationFolder

            ' The same create-or-cancel prompt as the move methods; a failed create returns focus
            ' to the folder box.
            If Not IO.Directory.Exists(strDestinationFolder) Then
                Select Case MsgBox(MsgBox_FolderDoesNotExist, vbYesNo + vbCritical + vbQuestion)
                    Case vbNo : Exit Sub
                End Select
                Try
                    IO.Directory.CreateDirectory(strDestinationFolder)
                Catch ex As Exception
                    MsgBox(MsgBox_UnableToCreatePath, MsgBoxStyle.Critical)
                    BackupFolderBox.Focus()
                    Exit Sub
                End Try
            End If

            ' The table is not modified, so the index simply runs from first to last row.
            For FileIndex = 0 To (AppHelpers.FileTable.Rows.Count - 1)

                strDestinationFolder = DestinationFolder
                ' Rows whose selection column is False are skipped; SelectedCount then counts
                ' every remaining row.
                If AppHelpers.FileTable.Rows(FileIndex)(Col_SelecetedToDelete) = False Then Continue For

                strSourceFileName = AppHelpers.FileTable.Rows(FileIndex)(Col_Full_Path).ToString
                ' SelectedCount counts selected files. ActionSuccessCount counts the copies that
                ' succeeded.
                SelectedCount += 1
                ' Mirrors the source folder path minus its first three characters under the
                ' destination. C:\Data\Pics becomes DestinationFolder\Data\Pics.
                If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_MaintainFoldersStructur) = True Then
                    FileObject = My.Computer.FileSystem.GetFileInfo(strSourceFileName)
                    strSourceFolder = FileObject.DirectoryName
                    strSourceFolder = Mid(strSourceFolder, 4, Len(strSourceFolder) - 3)
                    strDestinationFolder &= "\" & strSourceFolder
                    If Not IO.Directory.Exists(strDestinationFolder) Then
                        IO.Directory.CreateDirectory(strDestinationFolder)
                    End If

                End If
                strDestinationFile = strDestinationFolder & "\" & AppHelpers.FileTable.Rows(FileIndex)(Col_FileName).ToString

                Try
                    ' File.Copy with two arguments does not overwrite, so an existing target
                    ' throws; it is logged and counted as failed.
                    IO.File.Copy(strSourceFileName, strDestinationFile)
                    ActionSuccessCount += 1
                    sbWriteLog.Append(String.Format(MessageText.MsgFile_SuccessCopyFile, strSourceFileName, strDestinationFile, LogLineEnd))

                Catch ex As Exception
                    sbWriteLog.Append(String.Format(MessageText.MsgFile_FailedCopyFile, strSourceFileName, strDestinationFile, LogLineEnd))
                    sbWriteLog.Append(String.Format(MsgErr_Empty_Div, ex.Message, LogLineEnd))
                    ActionFailedCount += 1

                End Try

            Next
            My.Forms.Frm_DupFinder.ScanResultGrid.Refresh()
            ' Picks one of three messages: a mixed success and failure report when any copy
            ' failed, a plain success count when none failed, or a no-files notice when nothing
            ' was attempted.
            If ActionSuccessCount + ActionFailedCount > 0 Then

                If ActionFailedCount > 0 Then
                    MsgBox(String.Format(MessageText.MsgFile_FailedToCopySucceedFiled_CountOfSkippedItem,
                                         ActionSuccessCount, LogLineEnd, ActionFailedCount, LogLineEnd, LogLineEnd), MsgBoxStyle.Information)

                Else : MsgBox(String.Format(MessageText.MsgFile_SucceedToCopyCountOfFiles, ActionSuccessCount), MsgBoxStyle.Information)
                End If

            Else : MsgBox(MessageText.MsgFile_NoFileCopied, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfSuccessItem, SelectedCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfCopied, ActionSuccessCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfFailedCopy, ActionFailedCount, LogLineEnd))
            ' The totals and per-file lines are written under the copy log title whichever path
            ' left the Try.
            AppHelpers.AppendLog(MessageText.CopyFilesLogTitle, sbWriteLog)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the files whose grid checkbox is checked into DestinationFolder, leaving the grid and
    ''' FileTable unchanged. This is the variant the Copy button calls.
    ''' </summary>
    Private Sub CopyMarkedFilesInGrid(ByVal DestinationFolder As String)

        Dim strDestinationFolder As String
        Dim strSourceFileName As String
        Dim strDestinationFile As String
        Dim FileObject As IO.FileInfo
        Dim SelectedCount As Integer = 0
        Dim ActionSuccessCount As Integer = 0
        Dim ActionFailedCount As Integer = 0

        Dim sbWriteLog As New System.Text.StringBuilder
        Dim strSourceFolder As String = String.Empty
        Try
            strDestinationFolder = DestinationFolder

            ' A missing destination is created only after a Yes answer; a failed create aborts
            ' with a message.
            If Not IO.Directory.Exists(strDestinationFolder) Then
                Select Case MsgBox(MsgBox_FolderDoesNotExist, _
                            vbYesNo + vbCritical + vbQuestion)

                    Case vbNo : Exit Sub
                End Select
                Try

                    IO.Directory.CreateDirectory(strDestinationFolder)
                Catch ex As Exception
                    MsgBox(MsgBox_UnableToCreatePath, MsgBoxStyle.Critical)
                    BackupFolderBox.Focus()
                    Exit Sub

                End Try
            End If


            ActionProgressBar.Visible = True
            ' Rows are never removed here, so a plain forward walk over the grid is enough.
            For FileIndex = 0 To (My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1)

                strDestinationFolder = DestinationFolder
                ' Progress is the share of rows passed so far. It never reaches 100 inside the
                ' loop because the index stops at RowCount - 1.
                ActionProgressBar.Value = (FileIndex / My.Forms.Frm_DupFinder.ScanResultGrid.RowCount) * 100
                ' Reads the possibly uncommitted checkbox state through EditedFormattedValue,
                ' upper-cased and compared with the decoded marker.
                If UCase(Convert.ToString(My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_SelecetedToDelete).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then

                    strSourceFileName = My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_Full_Path).Value
                    SelectedCount += 1
                    ' With the structure option on, the source path after its first three
                    ' characters is recreated under the destination before copying.
                    If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_MaintainFoldersStructur) = True Then
                        FileObject = My.Computer.FileSystem.GetFileInfo(strSourceFileName)
                        strSourceFolder = FileObject.DirectoryName
                        strSourceFolder = Mid(strSourceFolder, 4, Len(strSourceFolder) - 3)
                        strDestinationFolder &= "\" & strSourceFolder
                        If Not IO.Directory.Exists(strDestinationFolder) Then
                            IO.Directory.CreateDirectory(strDestinationFolder)

                        End If
                    End If

                    ' The target name comes from the grid's file name cell and is joined to the
                    ' chosen folder with a backslash.
                    strDestinationFile = strDestinationFolder & "\" & My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_FileName).Value
                    Try
                        ' Does not overwrite, so a name already present at the destination counts
                        ' as a failure.
                        IO.File.Copy(strSourceFileName, strDestinationFile)
                        ActionSuccessCount += 1
                        sbWriteLog.Append(String.Format(MessageText.MsgFile_SuccessCopyFile, strSourceFileName, strDestinationFile, LogLineEnd))

                    Catch ex As Exception
                        sbWriteLog.Append(String.Format(MessageText.MsgFile_FailedCopyFile, strSourceFileName, strDestinationFile, LogLineEnd))
                        sbWriteLog.Append(String.Format(MsgErr_Empty_Div, ex.Message, LogLineEnd))
                        ActionFailedCount += 1
                    End Try
                End If

            Next
            My.Forms.Frm_DupFinder.ScanResultGrid.Refresh()
            ActionProgressBar.Visible = False
            ' The success and failure counts choose between the mixed, success-only and
            ' nothing-copied messages.
            If ActionSuccessCount + ActionFailedCount > 0 Then

                If ActionFailedCount > 0 Then
                    MsgBox(String.Format(MessageText.MsgFile_FailedToCopySucceedFiled_CountOfSkippedItem,
                                         ActionSuccessCount, LogLineEnd, ActionFailedCount, LogLineEnd, LogLineEnd), MsgBoxStyle.Information)

                Else : MsgBox(String.Format(MessageText.MsgFile_SucceedToCopyCountOfFiles, ActionSuccessCount), MsgBoxStyle.Information)
                End If
            Else : MsgBox(MessageText.MsgFile_NoFileCopied, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfSuccessItem, SelectedCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfCopied, ActionSuccessCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfFailedCopy, ActionFailedCount, LogLineEnd))
            AppHelpers.AppendLog(MessageText.CopyFilesLogTitle, sbWriteLog)
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the files whose grid checkbox is checked, either permanently or to the recycle bin.
    ''' Each deleted row is removed from the grid, and afterwards singleton groups can be pruned and
    ''' the count tables rebuilt.
    ''' </summary>
    Private Sub DeleteMarkedFiles(ByVal DeleteMode As Integer)
        ' DeleteMode 2 deletes permanently, 1 sends to the recycle bin, and 3 does nothing.
        If DeleteMode = 3 Then Exit Sub

        Dim sbWriteLog As New System.Text.StringBuilder
        ' Allowance of deletions per run: the grid row count when licensed, otherwise 10. It goes
        ' down by one per deleted file and ends the loop at 0.
        Dim disComplete As Integer = 10
        Dim strMsg As String = String.Empty
        Dim ExistFile As String
        Dim FileObject As IO.FileInfo
        Dim PreviousFolder As String = String.Empty
        Dim CurrentFolder As String = String.Empty
        Dim deletFiles_Count As Integer = 0
        Dim ActionFailedCount As Integer = 0
        Dim DeleteFolderOnProgress As Boolean = False
        Dim TotalFiles_Count As Integer = 0

        ' The mode chooses both the confirmation text and the log title; any mode other than 2 is
        ' treated as the recycle bin.
        If DeleteMode = 2 Then
            strMsg = MessageText.MsgBox_DeletePermanently

            sbWriteLog.Append(MessageText.DeletePermanentlyLogTitle & LogLineEnd)
        Else
            strMsg = MessageText.MsgBox_MoveToRecycleBin

            sbWriteLog.Append(MessageText.RecycleBinLogTitle & LogLineEnd)
        End If
        ' Answering No ends the method before any file is touched and before the Try, so no log is
        ' written.
        If MsgBox(strMsg, MsgBoxStyle.YesNo + MsgBoxStyle.Critical, MessageText.MsgBoxTitle_ConfirmDeletion) = MsgBoxResult.No Then Exit Sub


        If LicenseManager._isLicensed Then
            disComplete = My.Forms.Frm_DupFinder.ScanResultGrid.RowCount
        Else : disComplete = 10
        End If
        Try

            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = False
            ActionProgressBar.Visible = True

            ' Walks bottom to top so that RemoveAt only shifts rows already handled.
            For FileIndex = My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1 To 0 Step -1
                ' Progress rises as the index falls. With 10 rows, index 9 shows 10 and index 0
                ' shows 100.
                ActionProgressBar.Value = 100 - (FileIndex / My.Forms.Frm_DupFinder.ScanResultGrid.RowCount) * 100

                If UCase(Convert.ToString(My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_SelecetedToDelete).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then

                    ExistFile = My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_Full_Path).Value
                    FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)
                    ' Counted before the system-file check, so TotalFiles_Count includes selected
                    ' system files that are then skipped.
                    TotalFiles_Count += 1

                    ' Skip system files when the setting asks for it
                    If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_SkipDeletingSysystemFiles) = True AndAlso
                        (FileObject.Attributes And IO.FileAttributes.System) = IO.FileAttributes.System Then
                        Continue For
                    End If

                    ' Notes the folder change; PreviousFolder becomes this file's own folder,
                    ' which is the folder the empty-folder pass below is given.
                    CurrentFolder = FileObject.DirectoryName
                    If PreviousFolder <> CurrentFolder And FileIndex <> My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1 Then
                        DeleteFolderOnProgress = True
                    End If
                    PreviousFolder = CurrentFolder

                    Try
                        If DeleteMode = 2 Then
                            ' OnlyErrorDialogs lets the shell show only error dialogs. An
                            ' exception from the call, such as a missing file or a cancelled
                            ' dialog, lands in the Catch below.
                            My.Computer.FileSystem.DeleteFile(ExistFile, FileIO.UIOption.OnlyErrorDialogs, _
                                                              Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                        Else
                            My.Computer.FileSystem.DeleteFile(ExistFile, FileIO.UIOption.OnlyErrorDialogs, _
                                                              Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                        End If
                        sbWriteLog.Append(String.Format(MessageText.MsgFile_DeletedFile, ExistFile, LogLineEnd))

                        deletFiles_Count += 1
                        ' The grid row goes only after the delete succeeded; failed rows stay
                        ' visible.
                        My.Forms.Frm_DupFinder.ScanResultGrid.Rows.RemoveAt(FileIndex)
                        disComplete -= 1
                        ' The tenth deletion ends the loop for an unlicensed copy.
                        If disComplete <= 0 Then Exit For
                    Catch ex As Exception
                        ' A failed delete is logged with its exception text and the loop goes on
                        ' to the next row.
                        ActionFailedCount += 1
                        sbWriteLog.Append(String.Format(MessageText.MsgErr_DeletFile, ExistFile, LogLineEnd))
                        sbWriteLog.Append(String.Format(MsgErr_Empty_Div, ex.Message, LogLineEnd))

                    End Try
                    'Delete Empty Subfolders
                    If DeleteEmptyFoldersCheck.Checked Then DeleteEmptyFolders(PreviousFolder)
                End If

            Next

            ' Drops grid rows left without a partner after the deletions, working on the
            ' adjacent-run order of the grid.
            If RemoveNonDuplicatesCheck.Checked Then RemoveNonDuplicateRows()

            ' Binds the grid to FileTable again before it is shown.
            My.Forms.Frm_DupFinder.ScanResultGrid.DataSource = AppHelpers.FileTable
            My.Forms.Frm_DupFinder.ScanResultGrid.Refresh()
            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = True
            ActionProgressBar.Visible = False

            If deletFiles_Count > 0 Then
                If Not LicenseManager._isLicensed Then
                    MsgBox(String.Format(MessageText.MsgBox_Confirm_DeleteSuccess, LogLineEnd, deletFiles_Count, 10), MsgBoxStyle.Information)
                    Frm_Register.ShowDialog()
                    ' After an unlicensed run the register form is shown modally, and the main tab
                    ' control is then disabled.
                    MainTabControl.Enabled = False
                Else : MsgBox(String.Format(MessageText.MsgDeleteSuccessAlertFree, deletFiles_Count), MsgBoxStyle.Information)

                End If
                ' Recalculate the counts
                UpdateHistoryCounts()
                ' Rebuilds both count tables from FileTable once at least one file was deleted.
                UpdateArchiveCounts()
            Else : MsgBox(MessageText.MsgAlert_NoFileDeleted, MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        Finally

            ' Runs on every exit from the Try, so the deletion log always ends with the selected,
            ' deleted and failed totals.
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfSuccessItem, TotalFiles_Count, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfDeletedItem, deletFiles_Count, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfFailedDelete, ActionFailedCount, LogLineEnd))

            AppHelpers.AppendLog(MessageText.DeleteFilesLogTitle, sbWriteLog)

        End Try

    End Sub

    ''' <summary>
    ''' Builds a new table that holds only rows whose comparison column value occurs more than once
    ''' in dt. Each such value becomes a group numbered from 1 in the order DistinctTable lists the
    ''' values, and the last value written for each row is the size of its group. For values X, Y,
    ''' X, Z, Y: X becomes group 1 with 2 rows, Y group 2 with 2 rows, and Z is dropped.
    ''' </summary>
    Public Function GetOnlyDuplicateRecords_CompareCol(ByVal dt As DataTable) As DataTable
        Dim ResultTable As DataTable
        Dim FilterExpr As String
        Dim DistinctTable As DataTable
        Dim FoundRows() As DataRow
        Dim RowIndex As Long
        Dim GroupNumber As Integer
        Dim FirstGroup As Integer
        Dim NewTable As DataTable
        Dim Col As DataColumn
        Dim Row As DataRow
        Try
            ' Gets the distinct values of the comparison column that AddNewExpressionCol creates
            ' under the same decoded name.
            DistinctTable = dt.DefaultView.ToTable(True, ResourceStrings.DecodeString(-1519608063))
            RowIndex = 0
            FirstGroup = 1
            NewTable = New DataTable
            ' Copies only column names and types, so expression columns in dt become plain columns
            ' in the result.
            For Each Col In dt.Columns
                NewTable.Columns.Add(Col.ColumnName, Col.DataType)
            Next
            FilterExpr = String.Empty
            GroupNumber = 0
            For RowIndex = 0 To DistinctTable.Rows.Count - 1
                ' Single quotes in the value are doubled so the filter string stays valid. A value
                ' O'Neil is written as O''Neil.
                FilterExpr = ResourceStrings.DecodeString(-1519608003) &
                    DistinctTable.Rows(CInt(RowIndex))(ResourceStrings.DecodeString(-1519608063)).ToString.Replace("'", "''") &
                    ResourceStrings.DecodeString(-1519607979)
                Try
                    FoundRows = dt.Select(FilterExpr)
                    ' Groups of one row are skipped; GroupNumber only advances for kept groups, so
                    ' group numbers have no gaps.
                    If dt IsNot Nothing AndAlso FoundRows.Length > 1 Then
                        GroupNumber += 1
                        For Each Row In FoundRows
                            ' Rows.Add fills columns by position, so the order of these 24 values
                            ' must match dt's column order. An error here goes to the empty Catch:
                            ' rows of the group already added stay, and the loop goes on to the
                            ' next value.
                            NewTable.Rows.Add(Row(Col_SelecetedToDelete),
                                              GroupNumber,
                                              Row(ResourceStrings.DecodeString(-1519607971)),
                                              Row(Col_Full_Path),
                                              Row(ResourceStrings.DecodeString(-1519607998)),
                                              Row(ResourceStrings.DecodeString(-1519607948)),
                                              Row(Col_FileName),
                                              Row(ResourceStrings.DecodeString(-1519609449)),
                                              Row(ResourceStrings.DecodeString(-1519607964)),
                                              Row(Col_Extension),
                                              Row(Col_NameWithoutExtension),
                                              Row(ResourceStrings.DecodeString(-1519607899)),
                                              Row(ResourceStrings.DecodeString(-1519609389)),
                                              Row(ResourceStrings.DecodeString(-1519607843)),
                                              Row(ResourceStrings.DecodeString(-1519607870)),
                                              Row(ResourceStrings.DecodeString(-1519607818)),
                                              Row(ResourceStrings.DecodeString(-1519607835)),
                                              Row(ResourceStrings.DecodeString(-1519607831)),
                                              Row(ResourceStrings.DecodeString(-1519608296)),
                                              Row(ResourceStrings.DecodeString(-1519608310)),
                                              Row(ResourceStrings.DecodeString(-1519608287)),
                                              Row(ResourceStrings.DecodeString(-1519608234)),
                                              Row(ResourceStrings.DecodeString(-1519608252)),
                                              FoundRows.Length)
                        Next
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Only the helper table is disposed; NewTable is returned to the caller.
            DistinctTable.Dispose()
            ResultTable = NewTable
        Catch ex As Exception
            ' On any outer error the shared FileTable is emptied and returned, so a caller that
            ' assigns the result back to FileTable ends up with no rows.
            AppHelpers.FileTable.Clear()
            ResultTable = AppHelpers.FileTable
        End Try
        Return ResultTable
    End Function

    ''' <summary>
    ''' Replaces the computed comparison column in FileTable with one whose value comes from the
    ''' expression Expr, typed as String. GetOnlyDuplicateRecords_CompareCol reads this column.
    ''' </summary>
    Public Sub AddNewExpressionCol(ByVal Expr As String)
        Try
            For Each Col As DataColumn In AppHelpers.FileTable.Columns
                ' Exit For is needed because removing from Columns during For Each would break the
                ' enumeration; only the first matching column is removed.
                If Col.ColumnName.StartsWith(ResourceStrings.DecodeString(-1519608063)) Then
                    AppHelpers.FileTable.Columns.Remove(Col.ColumnName)
                    Exit For
                End If
            Next
            ' An invalid expression throws here and is swallowed, leaving FileTable without the
            ' column, since the old one has already been removed.
            AppHelpers.FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608063), GetType(String), Expr)
        Catch ex As Exception
        End Try
    End Sub

    'Rename the selected files with the prefix and suffix
    Private Sub RenameSelectedFiles()
        ' Renames each selected file in place to prefix, separator, name, separator, suffix and
        ' extension, then writes the new path and names into the grid row.
        Dim ActionFailedCount As Integer = 0
        Dim RenamedFile As String
        Dim ExistFile As String
        Dim ActionSuccessCount As Integer = 0
        Dim sbWriteLog As New System.Text.StringBuilder
        Dim PathFile As String = String.Empty
        Dim FileObject As IO.FileInfo
        Dim SelectedCount As Integer = 0
        Try
            ' Prefix and suffix come from the values loaded in LoadSettings, not from the text
            ' boxes. Only both being empty stops the rename.
            If Len(AppConstants._renamePrefix & AppConstants._renameSuffix) < 1 Then
                MsgBox(MessageText.MsgBox_EnterPrefixOrSuffix, MsgBoxStyle.Information)
                Exit Sub
            End If

            ActionProgressBar.Visible = True
            For FileIndex = 0 To (My.Forms.Frm_DupFinder.ScanResultGrid.RowCount - 1)
                ActionProgressBar.Value = (FileIndex / My.Forms.Frm_DupFinder.ScanResultGrid.RowCount) * 100

                ' Rows with no value in the selection cell are skipped before the text compare.
                If My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_SelecetedToDelete).Value Is DBNull.Value Then Continue For
                ' Compares the possibly uncommitted checkbox state with the decoded marker after
                ' upper-casing it.
                If UCase(Convert.ToString(My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_SelecetedToDelete).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then
                    SelectedCount += 1
                    ExistFile = My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_Full_Path).Value
                    ' The new name is built from the name-without-extension cell, not from the
                    ' file on disk.
                    RenamedFile = My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_NameWithoutExtension).Value
                    FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)
                    ' The source folder is kept so the grid's full path can be rebuilt after the
                    ' rename.
                    PathFile = FileObject.DirectoryName
                    FileObject = My.Computer.FileSystem.GetFileInfo(ExistFile)

                    ' Exclude System Files
                    If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_SkipDeletingSysystemFiles) = True AndAlso
                        (FileObject.Attributes And IO.FileAttributes.System) = IO.FileAttributes.System Then
                        Continue For
                    End If

                    ' The new name is the prefix, separator, name, separator and suffix, then the
                    ' value of Col_Extension. RenameFile takes a name only, so the file stays in
                    ' the same folder.
                    RenamedFile = AppConstants._renamePrefix & ResourceStrings.DecodeString(-1519611767) & RenamedFile &
                        ResourceStrings.DecodeString(-1519611767) & AppConstants._renameSuffix &
                        My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_Extension).Value
                    Try
                        ' RenameFile takes only a new name. A name that is already taken, or that
                        ' contains path characters, throws and is logged as a failure.
                        My.Computer.FileSystem.RenameFile(ExistFile, RenamedFile)

                        ActionSuccessCount += 1

                        sbWriteLog.Append(String.Format(MessageText.MsgFile_SuccessRenameFile, ExistFile, RenamedFile, LogLineEnd))
                    Catch ex As Exception
                        sbWriteLog.Append(String.Format(MessageText.MsgFile_FailedRenameFile, ExistFile, RenamedFile, LogLineEnd))
                        ActionFailedCount += 1
                    End Try

                    ' The full-path cell is set to the original folder plus the new name.
                    My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_Full_Path).Value = PathFile & "\" & RenamedFile

                    'Adjust the new name
                    My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_NameWithoutExtension).Value =
                        AppConstants._renamePrefix & ResourceStrings.DecodeString(-1519611767) &
                        My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_NameWithoutExtension).Value &
                        ResourceStrings.DecodeString(-1519611767) & AppConstants._renameSuffix

                    My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_FileName).Value =
                        AppConstants._renamePrefix & ResourceStrings.DecodeString(-1519611767) &
                        My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).Cells(Col_FileName).Value &
                        ResourceStrings.DecodeString(-1519611767) & AppConstants._renameSuffix

                    ' Renamed rows are tinted so they stand apart from the others in the grid.
                    My.Forms.Frm_DupFinder.ScanResultGrid.Rows(FileIndex).DefaultCellStyle.BackColor = Color.MistyRose
                End If
            Next
            My.Forms.Frm_DupFinder.ScanResultGrid.Refresh()
            ActionProgressBar.Visible = False

            ' The message reports the success count only; failures appear only in the log.
            If ActionSuccessCount > 0 Then
                MsgBox(MessageText.MsgFile_RenamedCountPrefix &
                       ActionSuccessCount & MessageText.MsgFile_UnmarkedFilesLeftAlone, MsgBoxStyle.Information)
            Else : MsgBox(MessageText.MsgFile_NoFileRenamed, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            My.Forms.Frm_DupFinder.ScanResultGrid.Visible = True
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        Finally

            ' The rename totals are always logged under the rename title, even after an error in
            ' the loop.
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfSelectedItem, SelectedCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfRenamed, ActionSuccessCount, LogLineEnd))
            sbWriteLog.Append(String.Format(MessageText.MsgFile_CountOfFailedRename, ActionFailedCount, LogLineEnd))
            AppHelpers.AppendLog(MessageText.RenameFilesLogTitle, sbWriteLog)

        End Try

    End Sub

    ''' <summary>
    ''' Closes and disposes the form, so the next use of it starts with a new instance.
    ''' </summary>
    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Btn_OK_Delete_Click(sender As Object, e As EventArgs) Handles DeleteOkButton.Click
        If PermanentDeleteRadio.Checked = True Then
            ' 2 deletes permanently and 1 uses the recycle bin; see DeleteMarkedFiles.
            DeleteMarkedFiles(2)
        Else
            DeleteMarkedFiles(1)
        End If
    End Sub

    Private Sub Btn_RenameFiles_Click(sender As Object, e As EventArgs) Handles RenameFilesButton.Click
        RenameSelectedFiles()
    End Sub

    ''' <summary>
    ''' Fills the controls from the settings first, then builds the summary label from two of the
    ''' duplicate finder's result labels.
    ''' </summary>
    Private Sub Frm_ActionCenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
        FilesInfoLabel.Text = MsgFileCounter_Prefix & My.Forms.Frm_DupFinder.ScannedFilesResultLabel.Text & MsgFileCounter_And &
            My.Forms.Frm_DupFinder.OrgDuplicateCountsLabel.Text & ResourceStrings.DecodeString(-1519608132)
    End Sub

    ''' <summary>
    ''' Copies row 0 of the settings table into this form's controls and into AppConstants. Rename
    ''' and the folder-box default depend on these values. If any read fails, the empty Catch leaves
    ''' every later field at its previous value.
    ''' </summary>
    Private Sub LoadSettings()
        Try
            DeleteEmptyFoldersCheck.Checked = AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_DeleteEmptyFolders)

            ' The saved recycle-bin flag picks which delete radio starts checked, and so which
            ' mode the OK button passes.
            If AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_DeleteToRecycleBin) = True Then
                RecycleBinRadio.Checked = True
            Else : PermanentDeleteRadio.Checked = True
            End If

            MaintainFolderStructureCheck.Checked = AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_MaintainFoldersStructur)
            ' Prefix and suffix are kept in AppConstants, which RenameSelectedFiles reads, as well
            ' as shown in the text boxes.
            AppConstants._renamePrefix = AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_RenamePrefix)
            PrefixBox.Text = AppConstants._renamePrefix
            AppConstants._renameSuffix = AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_RenameSuffix)
            SuffixBox.Text = AppConstants._renameSuffix
            ' The saved backup folder fills the box that the Move and Copy buttons read.
            AppConstants._backupFolder = AppHelpers.AppDataSet.Tables(DtTable_Settings).Rows(0)(Col_BackupDestinationFolder)
            BackupFolderBox.Text = AppConstants._backupFolder
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Uses the box's current text, so a folder typed or browsed since loading takes effect.
    ''' </summary>
    Private Sub Btn_Move_Click(sender As Object, e As EventArgs) Handles MoveButton.Click
        MoveMarkedFilesInGrid(BackupFolderBox.Text)
    End Sub

    ''' <summary>
    ''' Copies using the folder box as it stands; the grid variant reads the checkboxes directly.
    ''' </summary>
    Private Sub Btn_Copy_Click(sender As Object, e As EventArgs) Handles CopyButton.Click
        CopyMarkedFilesInGrid(BackupFolderBox.Text)
    End Sub

    ''' <summary>
    ''' Lets the user pick the backup folder, starting from the box's current path; cancelling
    ''' leaves the box unchanged.
    ''' </summary>
    Private Sub Btn_Browes_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click
        ' Create a new dialog, set the folder browsing ability
        If TaskbarManager.IsPlatformSupported Then
            ' Where the API Code Pack reports platform support, its CommonOpenFileDialog is used
            ' as a single folder picker that requires an existing path.
            Using dialogWinOpen As New CommonOpenFileDialog
                dialogWinOpen.IsFolderPicker = True
                dialogWinOpen.Multiselect = False
                dialogWinOpen.EnsurePathExists = True
                dialogWinOpen.InitialDirectory = BackupFolderBox.Text
                If dialogWinOpen.ShowDialog() = CommonFileDialogResult.Ok Then
                    BackupFolderBox.Text = dialogWinOpen.FileName
                End If
            End Using
        Else
            ' Otherwise the standard FolderBrowserDialog is used, seeded with the same path.
            Using fd As New FolderBrowserDialog
                fd.SelectedPath = BackupFolderBox.Text

                If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    BackupFolderBox.Text = fd.SelectedPath
                End If
            End Using
        End If
    End Sub
End Class
