' Marks and unmarks rows in the AppHelpers result tables through one shared Boolean mark column,
' and starts scans. The marking methods work in three ways: by date inside each run of rows that
' share a group id, by the folder or type value in the grid row the user is on, or by clearing or
' inverting every mark. The folder and type markers read the current grid row, pass its value to
' MarkRowsMatchingValue for one or more tables, and then call RecalculateSelection. StartScan
' resets the results, counters and labels, reads the similarity ratios from row 0 of the settings
' table, builds the status labels with UpdateStatusLabels and then runs the routine for the
' selected scan mode. Table names, column names and every text shown come from
' ResourceStrings.DecodeString.
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form


#Region "Marking selected items"
    ''' <summary>
    ''' Walks FileTable once and treats each run of adjacent rows with the same group id as one
    ''' group. In each group, the first row holding the earliest created date stays unmarked and
    ''' every other row is marked True. Rows of one group are only handled together while they are
    ''' consecutive, so a group split into two runs is treated as two groups.
    ''' </summary>
    Private Sub KeepOldestByCreated()
        Dim i As Integer
        Dim keptRow As Integer = 0
        ' This starting value is replaced at the start of every group, before any comparison reads
        ' it.
        Dim oldestDate As Date = Date.Parse(ResourceStrings.DecodeString(-1519592508))
        Dim groupId As Integer = 0

        Try
            For i = 0 To AppHelpers.FileTable.Rows.Count - 1
                oldestDate = Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607964)))
                groupId = AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609491))
                ' keptRow always points at the row that is unmarked so far, and oldestDate always
                ' holds that row's date.
                keptRow = i
                ' i is advanced inside this loop, so the enclosing For sees the index where the
                ' next group starts.
                While AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609491)) = groupId
                    ' When a date ties the current minimum, the later row takes the mark and the
                    ' row held in keptRow is unmarked. The group's first row, the minimum itself,
                    ' starts unmarked, so the only row of a group stays unmarked.
                    If Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607964))) = oldestDate Then
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = (keptRow <> i)
                        If keptRow <> i Then
                            AppHelpers.FileTable.Rows(keptRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                        End If

                    End If
                    ' A new minimum marks the previous kept row and unmarks this one. For dates
                    ' ranked 5, 3, 7: row 0 starts unmarked; row 1 (3) marks row 0 and becomes the
                    ' kept row; row 2 (7) is marked. The marks end as True, False, True.
                    If Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607964))) < oldestDate Then
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = False
                        AppHelpers.FileTable.Rows(keptRow).Item(ResourceStrings.DecodeString(-1519609726)) = True
                        oldestDate = Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607964))) 'to get minimum date
                        keptRow = i
                    End If
                    ' A later date marks this row and leaves keptRow unmarked.
                    If Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607964))) > oldestDate Then
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = True
                        AppHelpers.FileTable.Rows(keptRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                    End If
                    i = i + 1
                    ' Stops at the end of the table; without this, the While condition would index
                    ' past the last row.
                    If i > AppHelpers.FileTable.Rows.Count - 1 Then Exit While
                End While
                ' Steps back one row so that the For loop's own increment lands on the first row
                ' of the next group. After the last row, i becomes Count - 1 and the loop ends.
                i = i - 1
            Next
        Catch ex As Exception
            ' Any exception, such as a date cell that Date.Parse cannot read, ends the whole pass.
            ' Rows already changed keep their new marks.
            MessageBox.Show(ResourceStrings.DecodeString(-1519592455) & Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' Same pass as KeepOldestByCreated, but it reads the second date column. Changes to one
    ''' method usually belong in both.
    ''' </summary>
    Private Sub KeepOldestByModified()
        Dim i As Integer
        Dim keptRow As Integer = 0
        Dim oldestDate As Date = Date.Parse(ResourceStrings.DecodeString(-1519592508))
        Dim groupId As Integer = 0

        Try
            For i = 0 To AppHelpers.FileTable.Rows.Count - 1
                oldestDate = Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607899)))
                groupId = AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609491))
                keptRow = i
                ' The same adjacency rule applies here: rows of a group are compared only while
                ' they are consecutive.
                While AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609491)) = groupId
                    If Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607899))) = oldestDate Then
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = (keptRow <> i)
                        If keptRow <> i Then
                            AppHelpers.FileTable.Rows(keptRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                        End If

                    End If
                    If Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607899))) < oldestDate Then
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = False
                        AppHelpers.FileTable.Rows(keptRow).Item(ResourceStrings.DecodeString(-1519609726)) = True
                        oldestDate = Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607899))) 'to get minimum date
                        keptRow = i
                    End If
                    If Date.Parse(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607899))) > oldestDate Then
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = True
                        AppHelpers.FileTable.Rows(keptRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                    End If
                    i = i + 1
                    If i > AppHelpers.FileTable.Rows.Count - 1 Then Exit While
                End While
                i = i - 1
            Next
        Catch ex As Exception
            ' As in the created-date pass, a failure stops the pass partway and leaves earlier
            ' marks in place.
            MessageBox.Show(ResourceStrings.DecodeString(-1519592455) & Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' mode = 0 clears the mark column in all three tables. Any other value inverts the marks in
    ''' FileTable only.
    ''' </summary>
    Private Sub ResetOrInvertSelection(ByVal mode As Integer)
        Dim fileRow As Integer
        Dim historyRow As Integer
        Dim archiveRow As Integer
        Try
            ' A reset writes False even into cells that held DBNull. The invert branch skips
            ' DBNull cells, so a reset turns null marks into False while an invert leaves them
            ' null.
            If mode = 0 Then
                For fileRow = 0 To AppHelpers.FileTable.Rows.Count - 1
                    AppHelpers.FileTable.Rows(fileRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                Next
                ' Only the reset touches HistoryTable and ArchiveTable; the invert changes
                ' FileTable alone.
                For historyRow = 0 To AppHelpers.HistoryTable.Rows.Count - 1
                    AppHelpers.HistoryTable.Rows(historyRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                Next
                For archiveRow = 0 To AppHelpers.ArchiveTable.Rows.Count - 1
                    AppHelpers.ArchiveTable.Rows(archiveRow).Item(ResourceStrings.DecodeString(-1519609726)) = False
                Next
            Else
                Dim row As Integer

                For row = 0 To AppHelpers.FileTable.Rows.Count - 1
                    If AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609726)) IsNot DBNull.Value Then
                        ' Not is applied late-bound to the cell's object value, so True becomes
                        ' False and False becomes True.
                        AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609726)) = Not AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609726))
                    End If
                Next
            End If

        Catch ex As Exception
            ' A failure in one loop skips the loops after it, so with mode 0 a later table may
            ' keep its marks.
            MessageBox.Show(ResourceStrings.DecodeString(-1519592455) & Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' markValue is the mark value written to matching rows. substringMatch selects a substring
    ''' match (True) or an exact match (False).
    ''' </summary>
    Private Sub MarkRowsInCurrentFolder(ByVal markValue As Boolean, ByVal substringMatch As Boolean)
        ' With no current row in the grid, CurrentRow is Nothing and reading its Index throws. An
        ' empty cell Value also throws on ToString. The Catch below reports either case, and
        ' nothing is marked.
        Try

            Dim rowIndex As Integer = 0
            Dim folder As String = String.Empty

            ' The key column depends on which result tab is open. On any other tab folder stays
            ' empty.
            If ScanResultsTabControl.SelectedIndex = 0 Then
                rowIndex = ScanResultGrid.CurrentRow.Index
                folder = ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609449)).Value.ToString
            End If


            If ScanResultsTabControl.SelectedIndex = 1 Then
                rowIndex = ScanFoldersGrid.CurrentRow.Index
                folder = ScanFoldersGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609471)).Value.ToString
            End If
            ' The same value is matched against a different column in each table. With an empty
            ' folder and a substring match, every row with a non-null mark matches, because every
            ' string contains the empty string.
            MarkRowsMatchingValue(AppHelpers.FileTable, folder, ResourceStrings.DecodeString(-1519609449), markValue, substringMatch)
            ' A failure inside MarkRowsMatchingValue is reported there and does not stop this
            ' second call or RecalculateSelection. HistoryTable is not marked by this method.
            MarkRowsMatchingValue(AppHelpers.ArchiveTable, folder, ResourceStrings.DecodeString(-1519609471), markValue, substringMatch)
            ' Called only after both tables have been updated.
            RecalculateSelection()
        Catch ex As Exception
            MessageBox.Show(ResourceStrings.DecodeString(-1519592455) & Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' Writes markValue into matching rows, always by exact match. On tab 0 the current row
    ''' supplies two different columns, each matched in its own table: the first in FileTable and
    ''' the second in HistoryTable. On tab 2 a single value from ResultFileTypesGrid is matched
    ''' against that same column in both HistoryTable and FileTable. On any other tab nothing is
    ''' marked, but RecalculateSelection still runs.
    ''' </summary>
    Private Sub MarkRowsOfCurrentType(ByVal markValue As Boolean)
        Try
            Dim rowIndex As Integer = 0
            Dim cellValue As String = String.Empty

            If ScanResultsTabControl.SelectedIndex = 0 Then
                rowIndex = ScanResultGrid.CurrentRow.Index
                cellValue = ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519607918)).Value.ToString
                ' FileTable is matched on the first column and HistoryTable on the second, each
                ' with the value read from that same column of the grid row.
                MarkRowsMatchingValue(AppHelpers.FileTable, cellValue, ResourceStrings.DecodeString(-1519607918), markValue, False)
                cellValue = ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609389)).Value.ToString
                MarkRowsMatchingValue(AppHelpers.HistoryTable, cellValue, ResourceStrings.DecodeString(-1519609389), markValue, False)
            End If
            If ScanResultsTabControl.SelectedIndex = 2 Then
                rowIndex = ResultFileTypesGrid.CurrentRow.Index
                cellValue = ResultFileTypesGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609389)).Value.ToString
                MarkRowsMatchingValue(AppHelpers.HistoryTable, cellValue, ResourceStrings.DecodeString(-1519609389), markValue, False)
                MarkRowsMatchingValue(AppHelpers.FileTable, cellValue, ResourceStrings.DecodeString(-1519609389), markValue, False)
            End If
            RecalculateSelection()
        Catch ex As Exception
            MessageBox.Show(ResourceStrings.DecodeString(-1519592455) & Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Writes markValue into the mark column of each row whose columnName cell, after passing
    ''' through a Strings function called by name, equals the upper-cased searchValue, or contains
    ''' it when substringMatch is True. Rows whose mark is DBNull are skipped and keep DBNull. An
    ''' error stops the loop for this table only, so the caller's later steps still run.
    ''' </summary>
    Private Sub MarkRowsMatchingValue(ByVal table As DataTable, ByVal searchValue As String, ByVal columnName As String, ByVal markValue As Boolean, ByVal substringMatch As Boolean)
        Dim cellText As String
        Dim i As Integer

        Try
            ' Only the search side is upper-cased here; the cell side is whatever the late-bound
            ' call returns.
            searchValue = UCase(searchValue)

            cellText = String.Empty
            For i = 0 To table.Rows.Count - 1
                If table.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) IsNot DBNull.Value Then

                    Dim row As DataRow = table.Rows(i)
                    Dim args As Object() = New Object() {row(columnName)}
                    Dim copyBack As Boolean() = New Boolean() {True}
                    ' NewLateBinding.LateGet calls a member of the Strings module with the cell
                    ' value as its only argument. copyBack lets a ByRef parameter hand a changed
                    ' value back through args.
                    Dim result As Object = NewLateBinding.LateGet(Nothing, GetType(Strings), ResourceStrings.DecodeString(-1519592637), args, Nothing, Nothing, copyBack)
                    ' When the flag is set after the call, args(0) is assigned back into the cell.
                    If copyBack(0) Then
                        row(columnName) = args(0)
                    End If
                    cellText = CStr(result)
                    If substringMatch = False Then
                        If cellText = searchValue Then
                            table.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = markValue
                        End If
                    Else
                        ' Contains compares ordinally, so a result matches whenever the
                        ' upper-cased search text appears anywhere in it, not only at its start.
                        If cellText.Contains(searchValue) Then
                            table.Rows(i).Item(ResourceStrings.DecodeString(-1519609726)) = markValue
                        End If
                    End If

                End If
            Next
        Catch ex As Exception
            ' This message is reported here, so the calling method's own Catch does not see the
            ' failure.
            MessageBox.Show(ResourceStrings.DecodeString(-1519592955) & Err.Description, ResourceStrings.DecodeString(-1519610545), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

#End Region
#Region "Choose new culture"
    ''' <summary>
    ''' Only CultureNotFoundException is caught; any other exception from the constructor reaches
    ''' the caller.
    ''' </summary>
    Public Sub SetCultureInfo()
        ' An unknown culture name leaves the current culture.
        Try
            AppHelpers.Culture = New System.Globalization.CultureInfo(AppHelpers.UiCultureName)
        Catch ex As System.Globalization.CultureNotFoundException
            AppHelpers.Culture = System.Globalization.CultureInfo.CurrentCulture
        End Try
    End Sub
#End Region
#Region "Starting Scan"

    ''' <summary>
    ''' Each scan mode adds up four option flags from row 0 of the settings table as 1, 2, 4 and 8
    ''' and picks a label for the total. For example, only the second and fourth flags set gives 2 +
    ''' 8 = 10. Totals with no Case, such as 0, leave ProgScanUsingLabel with its previous text. A
    ''' SelectedScanMode other than 1, 2 or 3 leaves both labels unchanged.
    ''' </summary>
    Private Sub UpdateStatusLabels()
        ' There is no Try here, so a missing settings table or a missing row 0 throws to the
        ' caller.
        Dim activeFilters As String = String.Empty
        Dim flagTotal As Integer = 0
        Select Case AppHelpers.SelectedScanMode
            Case 1
                ProgScanTypeLabel.Text = ResourceStrings.DecodeString(-1519592918)
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612790)) = True Then
                    flagTotal = flagTotal + 1
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612714)) = True Then
                    flagTotal = flagTotal + 2
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612764)) = True Then
                    flagTotal = flagTotal + 4
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612731)) = True Then
                    flagTotal = flagTotal + 8
                End If
                ' Every total from 1 to 15 except 8 has a label here. So in this mode the fourth
                ' flag alone, like 0, keeps the old text.
                Select Case flagTotal
                    Case 1
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592870)
                    Case 2
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592844)
                    Case 10
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592862)
                    Case 6
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592822)
                    Case 14
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592757)
                    Case 4
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593193)
                    Case 12
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593180)
                    Case 3
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593135)
                    Case 11
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593098)
                    Case 7
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593081)
                    Case 15
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592997)
                    Case 9
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592979)
                    Case 5
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593461)
                    Case 13
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593403)
                End Select
            Case 3
                ProgScanTypeLabel.Text = ResourceStrings.DecodeString(-1519593372)
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602877)) = True Then
                    flagTotal = flagTotal + 1
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602838)) = True Then
                    flagTotal = flagTotal + 2
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602817)) = True Then
                    flagTotal = flagTotal + 4
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602810)) = True Then
                    flagTotal = flagTotal + 8
                End If
                ' All totals from 1 to 15 are covered. Every odd total, meaning the first flag is
                ' set, also appends ImageSimilarityRatio between two fixed texts. For example,
                ' flags one and three give 1 + 4 = 5, which gets the ratio.
                Select Case flagTotal
                    Case 4
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593316)
                    Case 12
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593333)
                    Case 14
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593260)
                    Case 15
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519593243)
                        ' StartScan reads ImageSimilarityRatio before calling this method, so the
                        ' appended ratio is the current setting.
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 13
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591603)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 8
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591528)
                    Case 2
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591542)
                    Case 6
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591513)
                    Case 10
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591485)
                    Case 1
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591454)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 5
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591931)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 9
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591889)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 3
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591820)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 7
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591780)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                    Case 11
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591766)
                        ProgScanUsingLabel.Text &= ResourceStrings.DecodeString(-1519591643) & ImageSimilarityRatio & ResourceStrings.DecodeString(-1519591590)
                End Select
            Case 2
                'audio attributes
                ProgScanTypeLabel.Text = ResourceStrings.DecodeString(-1519591705)
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612686)) = True Then
                    flagTotal = flagTotal + 1
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612701)) = True Then
                    flagTotal = flagTotal + 2
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602928)) = True Then
                    flagTotal = flagTotal + 4
                End If
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602944)) = True Then
                    flagTotal = flagTotal + 8
                End If
                ' The fifth flag replaces whatever total was built with 99, so it wins over the
                ' other four. For example, 1 + 4 = 5 becomes 99.
                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602887)) = True Then
                    flagTotal = 99
                End If
                Select Case flagTotal
                    Case 1
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592164)
                    Case 5
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592183)
                    Case 9
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592145)
                    Case 3
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592125)
                    Case 7
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592090)
                    Case 15
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592051)
                    Case 13
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591978)
                    Case 12
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591950)
                    Case 14
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592431)
                    Case 4
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592387)
                    Case 2
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592407)
                    Case 8
                        ' Uses the same text as Case 8 of the image mode.
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519591528)
                    Case 11
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592358)
                    Case 6
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592345)
                    Case 10
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592315)
                    Case 99
                        ProgScanUsingLabel.Text = ResourceStrings.DecodeString(-1519592263)

                End Select
        End Select
        ' Filter texts are appended in a fixed order: size, dates, included types, excluded types.
        activeFilters = String.Empty
        If ScanFileSizeCheckBox.IsChecked() Then
            activeFilters &= ResourceStrings.DecodeString(-1519592246)
        End If
        If ScanFileDatesCheckBox.IsChecked() Then
            activeFilters &= ResourceStrings.DecodeString(-1519598817)
        End If
        ' The included-types filter counts as active only when the box text lacks a fixed token.
        If Not IncludedFileTypesTextBox.Text.Contains(ResourceStrings.DecodeString(-1519610951)) Then
            activeFilters &= ResourceStrings.DecodeString(-1519598816)
        End If
        ' A single character in the excluded box does not count; at least two are needed.
        If ExcludedFileTypesTextBox.Text.Length > 1 Then
            activeFilters &= ResourceStrings.DecodeString(-1519598736)
        End If
        ' A joined text of one character or less falls back to the fixed text.
        If activeFilters.Length > 1 Then
            ProgScanFiltersLabel.Text = activeFilters
        Else
            ProgScanFiltersLabel.Text = ResourceStrings.DecodeString(-1519598718)
        End If
    End Sub
    ''' <summary>
    ''' Resets the results, counters and labels, then starts the scan for
    ''' AppHelpers.SelectedScanMode. Only FileTable rows are cleared here; HistoryTable and
    ''' ArchiveTable keep theirs.
    ''' </summary>
    Private Sub StartScan()
        ShellDriveHelper.ResolveRecycleBinFolder()
        ProgressIndicatorControl.SetLevel(0.0F)
        ActionLabel.ForeColor = System.Drawing.Color.DarkSlateBlue
        ' An empty included-types box is given a default value before scanning starts.
        If IncludedFileTypesTextBox.Text.Length < 1 Then
            ' The default is written into the visible box, so it stays there after the scan.
            IncludedFileTypesTextBox.Text = ResourceStrings.DecodeString(-1519598684)
        End If
        AppHelpers.FileTable.Rows.Clear()

        ' Clearing the row filter makes the view show every row of the new results.
        ' FiltersComboBox is set to the same text as mode 1's scan-type label.
        AppHelpers.FileTable.DefaultView.RowFilter = String.Empty
        FiltersComboBox.Text = ResourceStrings.DecodeString(-1519592918)

        ScanResultMessageLabel.Visible = False
        FixButton.Visible = False
        ProgressInterval = 0
        LastProgressValue = 0

        ActionLabel.Text = ResourceStrings.DecodeString(-1519598679)
        FoldersFilesLabel.Text = String.Empty
        FoldersFilesLabel.Visible = True
        ActionLabel.Visible = True
        ResultCaptionFive.Text = ResourceStrings.DecodeString(-1519598652)

        RefreshChartWithLabels(True)
        VProcessInProgress = True
        vv_TotalScannedFiles = 0
        vv_DuplicateGroups = 0
        vv_TotalFiles = 0
        vv_TotalScannedFiles = 0
        vv_DuplicateCount = 0
        ' Runs after the counters above are zeroed, so the summary starts from zero.
        RefreshSummaryLabels(True, True)
        NormalizeRangeInputs()
        AppHelpers.RunningScanMode = AppHelpers.SelectedScanMode 'assign current status to a diff variable. dont work on this. use passstatus for all scanning operations
        ' Both ratios are read before UpdateStatusLabels, which appends ImageSimilarityRatio to
        ' the image-mode label. The file-name ratio is stored as a fraction: a setting of 80
        ' becomes 0.8.
        ImageSimilarityRatio = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612801))
        FileNamesSimilarityRatio = AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612777)) / 100

        UpdateStatusLabels()
        ' A mode other than 1, 2 or 3 runs no scan, even though FileTable has already been cleared
        ' and VProcessInProgress set above.
        Select Case AppHelpers.SelectedScanMode
            Case 1
                RunFileScan()
            Case 2
                RunMusicScan()
            Case 3
                RunImageScan()
        End Select
        ' Cleared only after the chosen scan routine returns.
        FileToOpen = String.Empty
    End Sub
#End Region

End Class
