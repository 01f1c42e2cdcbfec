' Handles the results form's context menus, keys, check-box clicks, rename editing, folder-list
' drag-and-drop and its Shown startup. Marking handlers find the AppHelpers.FileTable row behind
' the grid's current row through CurrentFileTableIndex, write the flag column there, then call
' RecalculateSelection. Removal handlers delete rows, refill the folder and file-type summaries,
' then recalculate. FileToOpen is shared state: OpenFileLocation and BeginRenameCell store the
' current row's path, and OpenFileInShell and CommitRename read it, so a rename must begin through
' BeginRenameCell. One menu, FilesActionsMenu, serves the folder and file-type grids, and each
' right-click first resets every item to visible and then hides the items that do not apply.
Partial Public Class Frm_DupFinder
    Inherits Form

#Region "Declarations"
#End Region

#Region "Context Menu Event"

#Region "Result ListBox Context Menu Event"

    ''' <summary>
    ''' Delete with no selected rows shows a message and stops. Otherwise each selected row's value
    ''' in column -1519609677 and its grid index go into a local two-column table, and the modal
    ''' Frm_ActionCenter dialog is shown. Any exception is swallowed.
    ''' </summary>
    Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ScanResultGrid.KeyDown

        Dim row As DataGridViewRow

        Try
            If e.KeyCode = Keys.Delete Then
                If ScanResultGrid.SelectedRows.Count = 0 Then

                    MsgBox(MessageText.SelectFilesToDeleteFirst(), MsgBoxStyle.Information)

                    Exit Sub

                End If

                Using selectedFiles As New DataTable

                    selectedFiles.Columns.Add(ResourceStrings.DecodeString(-1519609677), GetType(String))
                    selectedFiles.Columns.Add(ResourceStrings.DecodeString(-1519586477), GetType(Integer))

                    For Each row In ScanResultGrid.SelectedRows

                        selectedFiles.Rows.Add(row.Cells(ResourceStrings.DecodeString(-1519609677)).Value, row.Index)

                    Next

                    My.Forms.Frm_ActionCenter.ShowDialog()

                End Using
            End If

            If e.KeyCode = Keys.Enter Then
                ' Setting SuppressKeyPress also marks the key as handled, so the grid does not
                ' move the current cell down a row when Enter is pressed.
                e.SuppressKeyPress = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub HandleMouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
    End Sub

    ''' <summary>
    ''' Reads the path from the grid row itself, not from FileTable, so the current sort order does
    ''' not matter here. A missing current row throws, and the exception is swallowed.
    ''' </summary>
    Private Sub OpenFileLocation(ByVal sender As Object, ByVal e As EventArgs) Handles OpenFileLocationMenuItem.Click

        Try

            Dim CurrentItem As Integer = ScanResultGrid.CurrentRow.Index
            ' Storing the path in FileToOpen also makes it the target of a later OpenMenuItem
            ' click.
            FileToOpen = ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609677)).Value

            ' Starts the program named by one resource string and passes it another resource
            ' string followed by the stored path as its argument.
            System.Diagnostics.Process.Start(ResourceStrings.DecodeString(-1519586484), ResourceStrings.DecodeString(-1519586439) & FileToOpen)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A failure, such as no current row on the chosen grid, is swallowed and leaves the caption as
    ''' it was.
    ''' </summary>
    Private Sub UpdateMenuItemText(ByVal sender As Object, ByVal e As EventArgs)

        Try
            Dim rowIndex As Integer = 0
            Dim fileType As String = String.Empty

            ' Tab 0 reads the file type from the files grid and tab 2 from the file-types grid. Any
            ' other tab leaves fileType empty.
            If ScanResultsTabControl.SelectedIndex = 0 Then

                rowIndex = ScanResultGrid.CurrentRow.Index
                ' The two grids keep the file type under different column keys: -1519607918 here,
                ' the same key RemoveFileType reads from FileTable, and -1519609389 on the
                ' file-types grid.
                fileType = ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519607918)).Value

            End If

            If ScanResultsTabControl.SelectedIndex = 2 Then

                rowIndex = ResultFileTypesGrid.CurrentRow.Index
                fileType = ResultFileTypesGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609389)).Value

            End If

            ' The designer's caption followed by the file type, so a later call replaces it.
            MarkAllFileTypeMenuItem.Text = ResourceStrings.DecodeString(-1519601060) & ResourceStrings.DecodeString(-1519586450) & fileType & ResourceStrings.DecodeString(-1519597871)

        Catch ex As Exception

        End Try
    End Sub

    ' The index in FileTable of the row shown in the grid's current row, whatever order the grid
    ' shows.
    Private Function CurrentFileTableIndex() As Integer
        ' DataBoundItem keeps the mapping right after SortByHeaderClick reorders the view. For
        ' example, if the sort shows FileTable row 7 first, grid row 0 yields 7. With no current
        ' row this throws, and every caller's Try absorbs it.
        Return AppHelpers.FileTable.Rows.IndexOf(CType(ScanResultGrid.CurrentRow.DataBoundItem, DataRowView).Row)
    End Function

    ''' <summary>
    ''' Changes FileTable rather than the grid cell. RecalculateSelection runs only after a real
    ''' change, so it always sees the new flag.
    ''' </summary>
    Private Sub MarkRowChecked(ByVal sender As Object, ByVal e As EventArgs) Handles MarkThisFileMenuItem.Click

        Try
            Dim rowIndex As Integer = CurrentFileTableIndex()

            ' Rows whose flag is DBNull are left alone and nothing is recalculated.
            If Not AppHelpers.FileTable.Rows(rowIndex)(ResourceStrings.DecodeString(-1519609726)) Is DBNull.Value Then
                AppHelpers.FileTable.Rows(rowIndex)(ResourceStrings.DecodeString(-1519609726)) = True
                RecalculateSelection()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same as MarkRowChecked, but it writes False.
    ''' </summary>
    Private Sub MarkRowUnchecked(ByVal sender As Object, ByVal e As EventArgs) Handles UnmarkThisFileMenuItem.Click

        Try
            Dim rowIndex As Integer = CurrentFileTableIndex()

            If Not AppHelpers.FileTable.Rows(rowIndex)(ResourceStrings.DecodeString(-1519609726)) Is DBNull.Value Then
                AppHelpers.FileTable.Rows(rowIndex)(ResourceStrings.DecodeString(-1519609726)) = False
                RecalculateSelection()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The file-type handlers pass only the new mark state. The type itself is worked out inside
    ''' MarkRowsOfCurrentType.
    ''' </summary>
    Private Sub MarkFileType(ByVal sender As Object, ByVal e As EventArgs) Handles MarkAllFileTypeMenuItem.Click
        MarkRowsOfCurrentType(True)
    End Sub

    Private Sub UnmarkFileType(ByVal sender As Object, ByVal e As EventArgs) Handles UnmarkAllThisFileTypeMenuItem.Click
        MarkRowsOfCurrentType(False)
    End Sub

    ''' <summary>
    ''' The four folder handlers differ only in their arguments. The first is the new mark state,
    ''' and the second is True only for the folder-tree items.
    ''' </summary>
    Private Sub MarkFolder(ByVal sender As Object, ByVal e As EventArgs) Handles MarkAllInFolderMenuItem.Click
        MarkRowsInCurrentFolder(True, False)
    End Sub

    Private Sub UnmarkFolder(ByVal sender As Object, ByVal e As EventArgs) Handles UnmarkAllInFolderMenuItem.Click
        MarkRowsInCurrentFolder(False, False)
    End Sub

    Private Sub MarkFolderTree(ByVal sender As Object, ByVal e As EventArgs) Handles MarkAllInFolderTreeMenuItem.Click
        MarkRowsInCurrentFolder(True, True)
    End Sub

    Private Sub UnmarkFolderTree(ByVal sender As Object, ByVal e As EventArgs) Handles UnmarkAllInFolderTreeMenuItem.Click
        MarkRowsInCurrentFolder(False, True)
    End Sub

    ''' <summary>
    ''' Works on the grid index and removes the row through the grid's own row collection. Unlike
    ''' the other remove handlers, it refills neither summary table and only calls
    ''' RecalculateSelection. Errors are shown as a message.
    ''' </summary>
    Private Sub RemoveCurrentRow(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveThisFileFromListMenuItem.Click

        Try
            Dim CurrentItem As Integer = ScanResultGrid.CurrentRow.Index
            ScanResultGrid.Rows.RemoveAt(CurrentItem)
            RecalculateSelection()
        Catch ex As Exception

            MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        End Try

    End Sub

    Private Sub RemoveFileType(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveThisFileTypeFromListMenuItem.Click

        Try
            Dim CurrentItem As Integer = CurrentFileTableIndex()
            Dim fileType As String
            ' This reads a different column from the one RemoveFolder and RemoveFolderTree
            ' use as their key.
            fileType = AppHelpers.FileTable.Rows(CurrentItem)(ResourceStrings.DecodeString(-1519607918))

            RemoveRowsOfFileType(fileType)
            ' The summaries are refilled after the rows are removed and before
            ' RecalculateSelection. RemoveFolder and RemoveFolderTree keep the same order.
            FillFolderSummaryTable(True)
            FillFileTypeSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception

            MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        End Try

    End Sub

    ''' <summary>
    ''' Takes the folder from column -1519609449, the same cell CommitRename uses as the first part
    ''' of a rebuilt path, and removes the rows of that folder only.
    ''' </summary>
    Private Sub RemoveFolder(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveAllFilesInFolderMenuItem.Click

        Try
            Dim CurrentItem As Integer = CurrentFileTableIndex()
            Dim folder As String = AppHelpers.FileTable.Rows(CurrentItem)(ResourceStrings.DecodeString(-1519609449))

            RemoveRowsInFolder(folder)
            FillFolderSummaryTable(True)
            FillFileTypeSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception

            MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        End Try
    End Sub

    ''' <summary>
    ''' Identical to RemoveFolder except that it calls RemoveRowsUnderFolder.
    ''' </summary>
    Private Sub RemoveFolderTree(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveAllFilesInFolderTreeMenuItem.Click

        Try
            Dim CurrentItem As Integer = CurrentFileTableIndex()
            Dim folder As String = AppHelpers.FileTable.Rows(CurrentItem)(ResourceStrings.DecodeString(-1519609449))

            RemoveRowsUnderFolder(folder)
            FillFolderSummaryTable(True)
            FillFileTypeSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception

            MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        End Try
    End Sub

    Private Sub RemoveMarkedFiles(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveMarkedFilesMenuItem.Click
        ' This removes the marked rows.
        RemoveMarkedRows()
    End Sub

    ''' <summary>
    ''' FileToOpen is not read from the current row here. It holds whatever OpenFileLocation or
    ''' BeginRenameCell last stored. UseShellExecute lets the operating system open the file with
    ''' its associated program. Failures, including an unset path, are swallowed.
    ''' </summary>
    Private Sub OpenFileInShell(ByVal sender As Object, ByVal e As EventArgs) Handles OpenMenuItem.Click

        Try
            Dim myProcessInfo As New ProcessStartInfo

            With myProcessInfo
                .FileName = FileToOpen
                .UseShellExecute = True
            End With

            System.Diagnostics.Process.Start(myProcessInfo)

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "ResultListBox Column Event"

    ''' <summary>
    ''' Only the column whose name matches -1519607948 changes the sort, and both names are
    ''' upper-cased, so case does not matter. A view sort leaves FileTable's own row order
    ''' unchanged, which is why CurrentFileTableIndex maps through DataBoundItem.
    ''' </summary>
    Private Sub SortByHeaderClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ScanResultGrid.ColumnHeaderMouseClick

        Try
            If UCase(ScanResultGrid.Columns(e.ColumnIndex).Name) = UCase(ResourceStrings.DecodeString(-1519607948)) Then

                ' SizeSortDirection alternates between 0 and 1. The first click applies the first
                ' sort string, the next click applies the other, and so on.
                If SizeSortDirection = 0 Then
                    AppHelpers.FileTable.DefaultView.Sort = ResourceStrings.DecodeString(-1519586415)
                    SizeSortDirection = 1
                Else
                    AppHelpers.FileTable.DefaultView.Sort = ResourceStrings.DecodeString(-1519586430)
                    SizeSortDirection = 0
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

#End Region

#Region "DataGridView Event"

    ''' <summary>
    ''' Stores the row's path in FileToOpen before editing, because CommitRename derives the old
    ''' name from it. Clearing ReadOnly on the name cell is the signal CommitRename checks.
    ''' BeginEdit(False) starts editing without selecting all the text.
    ''' </summary>
    Private Sub BeginRenameCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles RenameThisFileMenuItem.Click

        Try

            Dim CurrentItem As Integer = ScanResultGrid.CurrentRow.Index
            FileToOpen = ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609677)).Value

            ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).ReadOnly = False
            ScanResultGrid.CurrentCell = ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612))
            ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).Style.BackColor = Color.FromArgb(204, 255, 204)
            ScanResultGrid.BeginEdit(False)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs at the end of every cell edit, not only at the end of a rename.
    ''' </summary>
    Private Sub CommitRename(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ScanResultGrid.CellEndEdit

        Try

            ' A read-only name cell means BeginRenameCell did not start this edit, so nothing is
            ' renamed.
            If ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).ReadOnly = True Then
                Exit Sub
            End If

            Dim OldFileName As String

            Dim CurrentItem As Integer = ScanResultGrid.CurrentRow.Index
            ' The row and ResetRow are recorded before any of the early exits below.
            CurrRowIndex = CurrentItem
            ResetRow = True

            Dim NewFileName As Object = ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609612)).Value
            ' The old name comes from FileToOpen. If BeginRenameCell ran for a different row, this
            ' names the wrong file.
            OldFileName = My.Computer.FileSystem.GetFileInfo(FileToOpen).Name

            ' The cell is locked and its colour copied from column -1519609491 before the
            ' comparison, so an unchanged name still leaves the cell restored.
            ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).ReadOnly = True
            ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).Style.BackColor = ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609491)).Style.BackColor

            ' Example: editing a name to exactly its old value exits here without touching the
            ' disk.
            If NewFileName = OldFileName Then
                Exit Sub
            End If

            Try
                ' RenameFile takes a bare new name, not a path. It throws if the name holds path
                ' characters or the target already exists.
                My.Computer.FileSystem.RenameFile(FileToOpen, NewFileName)
                ' Rebuilds column -1519609677 from the folder cell, a separator string and the new
                ' name, so OpenFileLocation and later renames see the renamed file.
                ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609677)).Value = ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609449)).Value & ResourceStrings.DecodeString(-1519609652) & ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609612)).Value
            Catch renameError As Exception

                MsgBox(Err.Description, MsgBoxStyle.Critical)
                ' Putting the old name back keeps the grid in step with the file left on disk.
                ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609612)).Value = OldFileName

            End Try

            ' Repeats the lock and the colour reset after the rename attempt, whether it succeeded
            ' or not.
            ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).ReadOnly = True
            ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609612)).Style.BackColor = ScanResultGrid.Rows(ScanResultGrid.CurrentRow.Index).Cells(ResourceStrings.DecodeString(-1519609491)).Style.BackColor

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Raised each time an editing control is shown, so the filter covers every cell edit,
    ''' including renames.
    ''' </summary>
    Private Sub AttachKeyPressFilter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles ScanResultGrid.EditingControlShowing

        AddHandler e.Control.KeyPress, AddressOf SuppressEnterBeep
    End Sub

    Private Sub SuppressEnterBeep(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Keys.Enter has the value 13, the carriage-return character code, so comparing it with
        ' Asc matches an Enter keypress inside the editor.
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Selecting the clicked row on mouse-down means the menu shown by ShowFolderGridMenu on
    ''' MouseUp acts on that row. Clicks on headers are skipped.
    ''' </summary>
    Private Sub SelectCellOnRightClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ScanFoldersGrid.CellMouseDown

        ' A header cell has the index -1 and is no cell to select.
        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ScanFoldersGrid.CurrentCell = ScanFoldersGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ScanFoldersGrid.Rows(e.RowIndex).Selected = True
            ScanFoldersGrid.Focus()
        End If

    End Sub

    Private Sub ToggleFolderCheckOnSpace(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ScanFoldersGrid.KeyPress

        Try
            ' Keys.Space has the value 32, the character code of a space.
            If Asc(e.KeyChar) = Keys.Space Then

                Dim CurrentItem As Integer = ScanFoldersGrid.CurrentRow.Index

                ' A DBNull check value is not toggled, but the mark or unmark call below still
                ' runs.
                If Not ScanFoldersGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).Value Is DBNull.Value Then
                    ScanFoldersGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).Value = Not ScanFoldersGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).Value
                End If

                ' EditedFormattedValue is read after the toggle above. Only the left side is
                ' upper-cased, so the resource string must already be in upper case to match.
                If UCase(Convert.ToString(ScanFoldersGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then

                    ' Checking and unchecking both go through MarkRowsInCurrentFolder with
                    ' False, unlike the reset menu variants.
                    MarkRowsInCurrentFolder(True, False)

                Else

                    MarkRowsInCurrentFolder(False, False)

                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both items open the registration dialog only while LicenseManager._isLicensed is False. For
    ''' a licensed user a click does nothing.
    ''' </summary>
    Private Sub ShowOptionsIfAllowed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem24.Click, MenuItem29.Click
        If Not LicenseManager._isLicensed Then
            My.Forms.Frm_Register.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same as SelectCellOnRightClick, for the file-types grid, so ShowFileTypeGridMenu acts on the
    ''' clicked row.
    ''' </summary>
    Private Sub SelectRowOnRightClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ResultFileTypesGrid.CellMouseDown

        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ResultFileTypesGrid.CurrentCell = ResultFileTypesGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ResultFileTypesGrid.Rows(e.RowIndex).Selected = True
            ResultFileTypesGrid.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Only toggles the cell. Unlike the folder grid's Space handler, it does not call
    ''' MarkRowsOfCurrentType. Only OnFileTypeCheckClick does.
    ''' </summary>
    Private Sub ToggleFileTypeCheckOnSpace(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ResultFileTypesGrid.KeyPress

        Try
            If Asc(e.KeyChar) = Keys.Space Then

                Dim CurrentItem As Integer = ResultFileTypesGrid.CurrentRow.Index

                If Not ResultFileTypesGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).Value Is DBNull.Value Then
                    ResultFileTypesGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).Value = Not ResultFileTypesGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).Value
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Two menu items share this handler. It passes 0 to ResetOrInvertSelection and then
    ''' recalculates.
    ''' </summary>
    Private Sub UnmarkAll(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnmarkAllMenuItem.Click, UnselectAllMenuItem.Click
        ResetOrInvertSelection(0)
        RecalculateSelection()
    End Sub

    ''' <summary>
    ''' CellContentClick fires before the check box's new state is committed, so
    ''' EditedFormattedValue, not Value, carries the state after the click. Column 0 is the only
    ''' column handled.
    ''' </summary>
    Private Sub OnFolderCheckClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ScanFoldersGrid.CellContentClick

        Try
            If e.ColumnIndex = 0 Then

                Dim CurrentItem As Integer = ScanFoldersGrid.CurrentRow.Index

                If UCase(Convert.ToString(ScanFoldersGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then

                    MarkRowsInCurrentFolder(True, False)

                Else

                    MarkRowsInCurrentFolder(False, False)

                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same test as OnFolderCheckClick, but without a Try block, so an exception here is not caught
    ''' in this handler.
    ''' </summary>
    Private Sub OnFileTypeCheckClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ResultFileTypesGrid.CellContentClick

        If e.ColumnIndex = 0 Then

            Dim CurrentItem As Integer = ResultFileTypesGrid.CurrentRow.Index

            ' This grid passes the check state to MarkRowsOfCurrentType, not to
            ' MarkRowsInCurrentFolder.
            If UCase(Convert.ToString(ResultFileTypesGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then

                MarkRowsOfCurrentType(True)

            Else

                MarkRowsOfCurrentType(False)

            End If

        End If

    End Sub

    Private Sub ShowFolderGridMenu(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ScanFoldersGrid.MouseUp

        If e.Button = MouseButtons.Right Then
            ' Both grids share FilesActionsMenu. Every item is first made visible, then the
            ' items that do not apply to this grid are hidden.
            FilesActionsMenu.Show(Cursor.Position)
            ' Restoring every item first clears the hiding left by the other grid's menu. Without
            ' this, items hidden for the file-types grid would stay hidden here.
            MakeMenuItemsVisible(FilesActionsMenu.Items)
            OpenMenuItem.Visible = False
            RenameThisFileMenuItem.Visible = False
            MarkThisFileMenuItem.Visible = False
            MarkAllFileTypeMenuItem.Visible = False
            UnmarkThisFileMenuItem.Visible = False
            UnmarkAllThisFileTypeMenuItem.Visible = False
            RemoveThisFileFromListMenuItem.Visible = False
            RemoveThisFileTypeFromListMenuItem.Visible = False
            ' Unlike the file-types grid's menu, OpenFileLocationMenuItem stays visible here and gets localised
            ' text.
            OpenFileLocationMenuItem.Text = Localization.GetString(458, ResourceStrings.DecodeString(-1519586370))
            UnmarkTheseFilesGroupMenuItem.Visible = False
            MarkTheseFilesGroupMenuItem.Visible = False
            ToolbarSeparator6.Visible = False
            ToolbarSeparator7.Visible = False
            ToolbarSeparator11.Visible = False
            ToolbarSeparator12.Visible = False
            ToolbarSeparator15.Visible = False
            ToolbarSeparator16.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the file-type mark, unmark and remove items and hides the folder, single-file, group
    ''' and location items.
    ''' </summary>
    Private Sub ShowFileTypeGridMenu(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ResultFileTypesGrid.MouseUp

        If e.Button = MouseButtons.Right Then
            FilesActionsMenu.Show(Cursor.Position)
            MakeMenuItemsVisible(FilesActionsMenu.Items)
            OpenMenuItem.Visible = False
            RenameThisFileMenuItem.Visible = False
            MarkThisFileMenuItem.Visible = False
            MarkAllInFolderMenuItem.Visible = False
            MarkAllInFolderTreeMenuItem.Visible = False
            UnmarkThisFileMenuItem.Visible = False
            UnmarkAllInFolderMenuItem.Visible = False
            UnmarkAllInFolderTreeMenuItem.Visible = False
            RemoveThisFileFromListMenuItem.Visible = False
            RemoveAllFilesInFolderMenuItem.Visible = False
            RemoveAllFilesInFolderTreeMenuItem.Visible = False
            UnmarkTheseFilesGroupMenuItem.Visible = False
            MarkTheseFilesGroupMenuItem.Visible = False
            OpenFileLocationMenuItem.Visible = False
            ToolbarSeparator6.Visible = False
            ToolbarSeparator7.Visible = False
            ToolbarSeparator10.Visible = False
            ToolbarSeparator12.Visible = False
            ToolbarSeparator13.Visible = False
            ToolbarSeparator15.Visible = False
            ToolbarSeparator16.Visible = False
        End If

    End Sub

    Private Sub HandleNoOpClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MarkGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarkTheseFilesGroupMenuItem.Click

        Try
            Dim groupValue As String
            Dim CurrentItem As Integer = ScanResultGrid.CurrentRow.Index
            ' The group key comes from column -1519609491, the same column whose colour
            ' CommitRename copies. An empty cell makes ToString throw, and the error is shown as a
            ' message.
            groupValue = ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609491)).Value.ToString()

            ' Marks every FileTable row whose -1519609491 value equals the current row's value.
            ' The final argument is False here and in UnmarkGroup.
            MarkRowsMatchingValue(AppHelpers.FileTable, groupValue, ResourceStrings.DecodeString(-1519609491), True, False)
            RecalculateSelection()
        Catch ex As Exception

            MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        End Try

    End Sub

    Private Sub UnmarkGroup(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnmarkTheseFilesGroupMenuItem.Click

        Try
            Dim groupValue As String
            Dim CurrentItem As Integer = ScanResultGrid.CurrentRow.Index
            groupValue = ScanResultGrid.Rows(CurrentItem).Cells(ResourceStrings.DecodeString(-1519609491)).Value.ToString()

            MarkRowsMatchingValue(AppHelpers.FileTable, groupValue, ResourceStrings.DecodeString(-1519609491), False, False)
            RecalculateSelection()
        Catch ex As Exception

            MsgBox(Err.Description, MsgBoxStyle.Exclamation)

        End Try

    End Sub

    ''' <summary>
    ''' The preview is refreshed on every resize step of its host panel.
    ''' </summary>
    Private Sub RefreshPreviewOnResize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviewHostPanel.Resize
        PreviewHost.RefreshPreview(PreviewHostPanel)
    End Sub

#End Region

#Region "Form Event"

    Private Sub OnFormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try

            If Not LicenseManager._isLicensed Then

                StatusLabel.Text = MessageText.jb()

            Else

                StatusLabel.Text = MessageText.ks()

            End If

            ' PageRadioButtons must already exist before Shown fires. The buttons are added in the
            ' order settings, results, progress.
            PageRadioButtons.Add(SettingsRadio)
            PageRadioButtons.Add(ResolveRadio)
            PageRadioButtons.Add(ProgressRadio)

            ' Applies the stored scan mode before the folder combo is loaded and the culture is
            ' set.
            CheckModeOption(AppHelpers.SelectedScanMode)

            AppHelpers.AppendLog(ResourceStrings.DecodeString(-1519610545), ResourceStrings.DecodeString(-1519586392))

            LoadFolderCombo()

            ' Characters that appear in both arrays are added twice. Each further call would
            ' append the full sets again.
            AppConstants._invalidNameChars.AddRange(IO.Path.GetInvalidFileNameChars())
            AppConstants._invalidNameChars.AddRange(IO.Path.GetInvalidPathChars())

            SetCultureInfo()

            ' Reads row 0 of the settings table. A missing table or row throws, which shows the
            ' error and skips the start help check below.
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612213)) = True Then
                StartWorker(CheckNewVersionWorker, True)
            End If
            ' The start help shows while its setting is on.
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612189)) = True Then
                My.Forms.Frm_StartHelp.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub OnFormResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin

    End Sub

    Private Sub OnFormResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

    End Sub

#End Region

    Private Sub OnFormResize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub OnAddFoldersClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddFoldersButton.Click
        BrowseAndAddFolders()
    End Sub

    Private Sub ClearFolderList(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllButton.Click

        Try

            ' Tab 0 clears the included folders and any other tab clears the excluded ones. The
            ' list view and its table are cleared together so they stay in step.
            If FoldersTabControl.SelectedIndex = 0 Then

                IncludedFoldersList.Items.Clear()
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Clear()
                IncludedFoldersList.Refresh()

            Else

                ExcludedFoldersList.Items.Clear()
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows.Clear()
                ExcludedFoldersList.Refresh()

            End If

            ' Runs after either branch, so the hint matches whichever list was just emptied.
            UpdateEmptyHint()

        Catch ex As Exception

        End Try
    End Sub

#Region "DragEvent"

    ''' <summary>
    ''' Directory.Exists returns False instead of throwing for empty or malformed paths, so such
    ''' entries are simply filtered out.
    ''' </summary>
    Private Shared Function IsExistingFolder(ByVal path As String) As Boolean
        Return IO.Directory.Exists(path)
    End Function

    Private Sub HandleFileDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles IncludedFoldersList.DragDrop, ExcludedFoldersList.DragDrop

        Try
            ' HandleDragEnter accepts only file drops, so the data here is an array of dropped
            ' paths.
            Dim droppedFiles() As String = e.Data.GetData(DataFormats.FileDrop)

            ' Only dropped paths that are existing folders are kept, and plain files are ignored.
            ' Folders always go into the included folders list, whichever tab is open.
            For Each folder As String In droppedFiles.Where(AddressOf IsExistingFolder)

                Dim alreadyListed = False
                For Each item As ListViewItem In IncludedFoldersList.Items

                    ' The comparison is exact and case-sensitive, so "C:\Data" and "c:\data" are
                    ' both added. The loop does not stop at the first match.
                    If item.Text = folder Then
                        alreadyListed = True
                    End If

                Next

                ' Only the ListView gets the new folder. No AppDataSet row is added here.
                If Not alreadyListed Then IncludedFoldersList.Items.Add(folder)

            Next

            UpdateEmptyHint()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' When the drag carries no file paths, Effect is left unset, so the drop is not accepted and
    ''' HandleFileDrop does not run.
    ''' </summary>
    Private Shared Sub HandleDragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles IncludedFoldersList.DragEnter, ExcludedFoldersList.DragEnter

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop, False) Then e.Effect = DragDropEffects.All
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region

End Class
