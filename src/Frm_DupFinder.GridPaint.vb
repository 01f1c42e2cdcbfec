' Paints and drives the duplicate-scan results grid and the controls around it. The row pre-paint
' handler alternates the background color between consecutive groups of rows. It also applies a
' marked or normal font and fore color, reading every style value from the first row of a settings
' table in AppHelpers.AppDataSet. A right click selects the row, stores one of its values in
' FileToOpen, relabels the context-menu items from the row and shows the menu. A background worker
' checks for a newer version and shows the what's-new dialog when done, and choosing a filter
' rebuilds the file table's row filter and refreshes the totals.
Imports System.ComponentModel
Imports System.Text
Imports DataTable = System.Data.DataTable

Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

    Private Sub OnResultRowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles ScanResultGrid.RowPrePaint
        Try

            Dim currentColor As Color
            ' Colors are stored in the settings table as ARGB integers, so CInt followed by
            ' Color.FromArgb turns them back into colors.
            Dim oddcolor As Color = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612847))))
            Dim evencolor As Color = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612840))))
            Dim currRow As DataGridViewRow
            Dim nextRow As DataGridViewRow

            ' Fonts are stored as strings and rebuilt by AppHelpers.StringToFont on every row
            ' paint.
            Dim rowFont As Font = AppHelpers.StringToFont(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612889)).ToString)
            Dim markedRowFont As Font = AppHelpers.StringToFont(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612882)).ToString)
            Dim rowForeColor As Color = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612861))))
            Dim markedRowForeColor As Color = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612811))))

            currRow = New DataGridViewRow
            nextRow = New DataGridViewRow

            ' Row 0 has no row above it to pass down a color, so it is seeded with oddcolor. Each
            ' later row receives its background from the paint of the row above it.
            If e.RowIndex = 0 Then
                currRow = ScanResultGrid.Rows(e.RowIndex)
                currRow.DefaultCellStyle.BackColor = oddcolor
            End If

            ' Every row except the last sets the color of the row that follows it, so colors
            ' propagate from top to bottom as rows are painted.
            If e.RowIndex < ScanResultGrid.RowCount - 1 Then
                currRow = ScanResultGrid.Rows(e.RowIndex)
                nextRow = ScanResultGrid.Rows(e.RowIndex + 1)

                currentColor = currRow.DefaultCellStyle.BackColor

                ' The background flips only when a decoded integer column differs between this row
                ' and the next. For example, values 5, 5, 7, 7, 9 give odd, odd, even, even, odd.
                If CInt(currRow.Cells(ResourceStrings.DecodeString(-1519609491)).Value) <> CInt(nextRow.Cells(ResourceStrings.DecodeString(-1519609491)).Value) Then
                    If currentColor = oddcolor Then
                        currentColor = evencolor
                    Else
                        currentColor = oddcolor
                    End If
                End If

                nextRow.DefaultCellStyle.BackColor = currentColor

                ' A row counts as marked when the upper-cased EditedFormattedValue of a decoded
                ' column equals a decoded text. EditedFormattedValue includes an edit that has not
                ' yet been committed.
                If UCase(Convert.ToString(currRow.Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then
                    currRow.DefaultCellStyle.Font = markedRowFont
                    currRow.DefaultCellStyle.ForeColor = markedRowForeColor
                Else
                    currRow.DefaultCellStyle.Font = rowFont
                    currRow.DefaultCellStyle.ForeColor = rowForeColor
                End If

                ' The next row's font and fore color are set here as well, so they match its
                ' marked state before its own paint runs.
                If UCase(Convert.ToString(nextRow.Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then
                    nextRow.DefaultCellStyle.Font = markedRowFont
                    nextRow.DefaultCellStyle.ForeColor = markedRowForeColor
                Else
                    nextRow.DefaultCellStyle.Font = rowFont
                    nextRow.DefaultCellStyle.ForeColor = rowForeColor
                End If

            Else
                ' The last row has no next row, so only its own font and fore color are set. Its
                ' background stays as set by the row above or by the row-0 seeding.
                currRow = ScanResultGrid.Rows(e.RowIndex)
                If UCase(Convert.ToString(currRow.Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then
                    currRow.DefaultCellStyle.Font = markedRowFont
                    currRow.DefaultCellStyle.ForeColor = markedRowForeColor
                Else
                    currRow.DefaultCellStyle.Font = rowFont
                    currRow.DefaultCellStyle.ForeColor = rowForeColor
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnResultCellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles ScanResultGrid.CellMouseDown
        Try

            If e.Button = MouseButtons.Right Then
                ' Making the clicked cell current and selecting its row keeps the menu tied to the
                ' row under the cursor rather than to the earlier selection.
                ScanResultGrid.CurrentCell = ScanResultGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
                ScanResultGrid.Rows(e.RowIndex).Selected = True
                ' FileToOpen is a form field shared with OnFilterSelected, which clears it.
                FileToOpen = CType(ScanResultGrid.Rows(e.RowIndex).Cells(ResourceStrings.DecodeString(-1519609677)).Value, String)
                ScanResultGrid.Focus()
                Try
                    ' Each item text is built from a prefix, a value from the row and a decoded
                    ' suffix. If any part of this throws, the inner Catch sets the default texts
                    ' so the menu still opens.
                    Dim fileType As String = ScanResultGrid.Rows(e.RowIndex).Cells(ResourceStrings.DecodeString(-1519607918)).Value
                    MarkAllFileTypeMenuItem.Text = MessageText.MenuItem3Prefix() & fileType & ResourceStrings.DecodeString(-1519597871)
                    UnmarkAllThisFileTypeMenuItem.Text = MessageText.MenuItem8Prefix() & fileType & ResourceStrings.DecodeString(-1519597871)
                    RemoveThisFileTypeFromListMenuItem.Text = MessageText.MenuItem13Prefix() & fileType & ResourceStrings.DecodeString(-1519597871)
                    OpenMenuItem.Text = MessageText.MenuItem18Prefix() & ScanResultGrid.Rows(e.RowIndex).Cells(ResourceStrings.DecodeString(-1519609612)).Value & ResourceStrings.DecodeString(-1519599063)
                    RenameThisFileMenuItem.Text = MessageText.MenuItem19Prefix() & ScanResultGrid.Rows(e.RowIndex).Cells(ResourceStrings.DecodeString(-1519609612)).Value & ResourceStrings.DecodeString(-1519599063)
                Catch ex As Exception
                    MarkAllFileTypeMenuItem.Text = MessageText.MenuItem3Default()
                    UnmarkAllThisFileTypeMenuItem.Text = MessageText.MenuItem8Default()
                    RemoveThisFileTypeFromListMenuItem.Text = MessageText.MenuItem13Default()
                    OpenMenuItem.Text = MessageText.MenuItem18Default()
                    RenameThisFileMenuItem.Text = MessageText.MenuItem19Default()
                End Try
                ' The menu opens at the screen cursor position, and its items are made visible
                ' after that. The open-location text comes from Localization entry 180 with a
                ' decoded second argument.
                FilesActionsMenu.Show(Cursor.Position)
                MakeMenuItemsVisible(FilesActionsMenu.Items)
                OpenFileLocationMenuItem.Text = Localization.GetString(180, ResourceStrings.DecodeString(-1519602072))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only sets the NewVersionFound flag, touching no controls.
    ''' </summary>
    Private Sub OnVersionCheckDoWork(ByVal sender As Object, _
                                     ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CheckNewVersionWorker.DoWork
        If AppHelpers.CheckForUpdate Then NewVersionFound = True
    End Sub

    ''' <summary>
    ''' Runs after DoWork has finished and shows Frm_WhatsNew modally when the flag is set. Because
    ''' ShowDialog blocks, Focus runs only after the dialog closes.
    ''' </summary>
    Private Sub OnVersionCheckCompleted(ByVal sender As Object, _
                                        ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CheckNewVersionWorker.RunWorkerCompleted
        If NewVersionFound Then
            My.Forms.Frm_WhatsNew.ShowDialog()
            My.Forms.Frm_WhatsNew.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Clears the preview and FileToOpen first, since the file previewed before may not pass the
    ''' new filter.
    ''' </summary>
    Private Sub OnFilterSelected(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles FiltersComboBox.SelectedIndexChanged
        FileToOpen = String.Empty
        PreviewFileNameLabel.Text = String.Empty
        PreviewPicture.Visible = False
        PreviewHostPanel.Visible = False
        PreviewTextBox.Visible = False
        Try
            ' When the upper-cased filter text contains a decoded marker, the row filter is
            ' cleared and every row shows. Otherwise BuildRowFilter turns the text into a DataView
            ' row filter expression.
            If UCase(FiltersComboBox.Text).Contains(ResourceStrings.DecodeString(-1519586610)) Then
                AppHelpers.FileTable.DefaultView.RowFilter = String.Empty
            Else
                AppHelpers.FileTable.DefaultView.RowFilter = BuildRowFilter(FiltersComboBox.Text)
            End If
            ' Disk usage is summed again from the grid after the filter changes, and
            ' RecalculateSelection runs afterwards so it sees the new set of rows.
            vv_DuplicateDiskUsage = AppHelpers.FormatFileSize(CLng(SumGridFileSizes()))

            RecalculateSelection()

        Catch ex As Exception
            ' Any failure is shown in a critical message box using Err.Description.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
