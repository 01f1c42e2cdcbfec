' Finds duplicate files held as rows of AppHelpers.FileTable. It pauses on _pauseGate before each
' step and stops early when SingleScanWorker.CancellationPending is set. CalcMd5 first cuts the
' table to rows whose size is shared, then fills a hash column; CalcMusicMd5 fills the same column
' a second way. AddNewExpressionCol defines a computed key column. FindDuplicateRows groups rows
' whose key text repeats, while GroupSimilarRows also needs the BuildRowKey texts to pass a Dice
' similarity threshold. Both write a group id, and KeepNewestByCreated and KeepNewestByModified
' walk runs of equal group id to set a mark column, leaving one row per group unmarked.
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Frm_DupFinder
    Inherits Form


#Region "DuplicationCalculation Part"


    ''' <summary>
    ''' Returns a new table holding only rows whose key column text occurs more than once, with the
    ''' rows of each key placed together and numbered by group id from 1. On cancel or error it
    ''' instead clears AppHelpers.FileTable and returns it, so the caller gets an empty table either
    ''' way.
    ''' </summary>
    Private Function FindDuplicateRows(ByVal table As DataTable, ByVal bgw As Boolean) As DataTable
        ' Group the duplicates to get count and all key fields
        Dim duplicateKeys As List(Of String) = table.AsEnumerable().Select(Function(p) p(ResourceStrings.DecodeString(-1519608063)).ToString()).GroupBy(Function(b) b).Where(Function(grou) grou.Count > 1).Select(Function(grou) grou.Key).ToList

        ' All three counters are reset, but only the group count is updated below, so
        ' vv_DuplicateFiles and vv_DuplicateCount stay zero after this method.
        vv_DuplicateFiles = 0
        vv_DuplicateGroups = 0
        vv_DuplicateCount = 0


        'New data table to hold the output of the group by
        Using tempDt As New DataTable(table.TableName)
            Try
                ' ArchiveTable is emptied before grouping starts, even if the loop below is later
                ' cancelled.
                AppHelpers.ArchiveTable.Rows.Clear()

                ' Only names and types are copied, so a computed column in table becomes a plain
                ' column in tempDt that takes the computed values carried by ItemArray.
                For Each column As DataColumn In table.Columns
                    tempDt.Columns.Add(column.ColumnName, column.DataType)
                Next

                Dim searchFilter As String = String.Empty
                Dim groupId As Integer = 0
                For i As Integer = 0 To duplicateKeys.Count - 1
                    _pauseGate.WaitOne()
                    If SingleScanWorker.CancellationPending Then
                        IsCanceled = True
                        AppHelpers.FileTable.Clear()
                        Return AppHelpers.FileTable
                    End If

                    ' VB's / divides as floating point before CInt rounds: with 3 keys the reports
                    ' are 33, 67 and 100.
                    Dim percentage As Integer = CInt((i + 1) / duplicateKeys.Count * 100)
                    SingleScanWorker.ReportProgress(percentage)

                    ' In VB, comparing a String with Nothing also matches an empty string, so
                    ' blank key values never form a group.
                    If Not duplicateKeys(i) = Nothing Then
                        ' A key equal to this text, the type name that ToString yields for a
                        ' dictionary key collection, is skipped and forms no group.
                        If Not duplicateKeys(i) = "System.Collections.Generic.Dictionary`2+KeyCollection[System.String,System.Collections.Generic.List`1[System.String]]" Then

                            ' Single quotes in the key are doubled so that it stays a valid string
                            ' literal; a Select that still throws skips only that group.
                            searchFilter = "[" + ResourceStrings.DecodeString(-1519608063) + "] = '" + duplicateKeys(i).Replace("'", "''") + "'"
                            Try
                                Dim groupRows() As DataRow = table.Select(searchFilter)
                                If Not table Is Nothing Then

                                    ' groupId grows only for keys whose Select succeeds, so ids
                                    ' run 1, 2, 3 without gaps even when a key is skipped.
                                    groupId += 1

                                    For Each aRow As DataRow In groupRows
                                        ' The row is copied whole, in tempDt's column order,
                                        ' which is copied from table. The mark starts False, the
                                        ' group id is set, and groupRows.Length records the group
                                        ' size.
                                        Dim nRow As DataRow = tempDt.Rows.Add(aRow.ItemArray)
                                        nRow(ResourceStrings.DecodeString(-1519609726)) = False
                                        nRow(ResourceStrings.DecodeString(-1519609491)) = groupId
                                        nRow(ResourceStrings.DecodeString(-1519584808)) = groupRows.Length
                                    Next
                                    vv_DuplicateGroups = groupId
                                    ' 888 lies outside the 0 to 100 range of the percentage
                                    ' reports and is sent once per finished group.
                                    SingleScanWorker.ReportProgress(888)
                                End If
                            Catch ex1 As Exception
                            End Try
                        End If

                    End If
                Next
                Return tempDt
            Catch exx As Exception
                ' Err.Description holds the message of the exception just caught.
                MsgBox(Err.Description, MsgBoxStyle.Exclamation)
                AppHelpers.FileTable.Clear()
                Return AppHelpers.FileTable
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Refreshes one row's derived columns and returns the text GroupSimilarRows compares. DuplType
    ''' 1 writes a file hash of the file at the path column, 2 writes the CalcFileMusicMd5 result, 3
    ''' writes thumbnail bytes, and any other value writes none. The key column then gets the
    ''' FieldsList values joined by underscores, so the values "a" and "b" give "a_b"; an empty list
    ''' or more than four names leave the key unchanged. fldType 1 returns the hash column, any
    ''' other value a second column.
    ''' </summary>
    Private Function BuildRowKey(ByVal aRow As DataRow, ByVal FieldsList As List(Of String), ByVal DuplType As Integer, ByVal fldType As Integer) As String
        Try
            Select Case DuplType
                Case 1
                    aRow(ResourceStrings.DecodeString(-1519607998)) = AppHelpers.ComputeFileMd5(aRow(ResourceStrings.DecodeString(-1519609677)))
                Case 2
                    aRow(ResourceStrings.DecodeString(-1519607998)) = CalcFileMusicMd5(aRow(ResourceStrings.DecodeString(-1519609677)))
                Case 3
                    aRow(ResourceStrings.DecodeString(-1519608310)) = ImageHelper.GetThumbnailBytes(aRow(ResourceStrings.DecodeString(-1519609677)), 30, aRow)
            End Select
            Select Case FieldsList.Count
                Case 1
                    aRow(ResourceStrings.DecodeString(-1519608063)) = aRow(FieldsList(0))
                Case 2
                    aRow(ResourceStrings.DecodeString(-1519608063)) = aRow(FieldsList(0)) & "_" & aRow(FieldsList(1))
                Case 3
                    aRow(ResourceStrings.DecodeString(-1519608063)) = aRow(FieldsList(0)) & "_" & aRow(FieldsList(1)) & "_" & aRow(FieldsList(2))
                Case 4
                    aRow(ResourceStrings.DecodeString(-1519608063)) = aRow(FieldsList(0)) & "_" & aRow(FieldsList(1)) & "_" & aRow(FieldsList(2)) & "_" & aRow(FieldsList(3))
            End Select
            If fldType = 1 Then
                Return aRow(ResourceStrings.DecodeString(-1519607998))
            Else
                Return aRow(ResourceStrings.DecodeString(-1519609612))
            End If
        Catch canex As Exception
            ' A failing row returns no text, which has no letter pairs, so the Dice check never
            ' finds it similar to another row.
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Consumes table. Each pass takes row 0 as the pivot and moves every matching row, then the
    ''' pivot, into groupedTable under group number groupId. If nothing matched, the pivot is
    ''' dropped. The loop ends with at most one row left, and that row is never grouped.
    ''' </summary>
    Private Function GroupSimilarRows(ByVal table As DataTable,
                            ByVal FieldsList As List(Of String),
                            ByVal DuplType As Integer,
                            ByVal fldType As Integer) As DataTable


        Using groupedTable As New DataTable

            ' Ids start at 1 and advance only after a group is written, so group ids are
            ' consecutive.
            Dim groupId As Integer = 1

            Dim nbrOfRecords As Integer = table.Rows.Count
            Dim rowsLeft As Integer = 0
            Dim rowKey, pivotKey As String
            Try
                For Each column As DataColumn In table.Columns
                    groupedTable.Columns.Add(column.ColumnName, column.DataType)
                Next


                ' With fewer than two rows the loop never runs, which also keeps nbrOfRecords from
                ' being zero in the division below.
                While table.Rows.Count > 1
                    _pauseGate.WaitOne()
                    If SingleScanWorker.CancellationPending Then
                        IsCanceled = True
                        Return Nothing
                    End If

                    rowsLeft = table.Rows.Count
                    ' Progress is the share of rows already consumed: with 10 rows and 4 left it
                    ' reports 60.
                    Dim percentage As Integer = CInt((nbrOfRecords - rowsLeft) / nbrOfRecords * 100)
                    SingleScanWorker.ReportProgress(percentage)

                    Dim isduplicated As Boolean

                    isduplicated = False
                    ' Keys are rebuilt on every pass, for the pivot and for each row visited, so
                    ' with DuplType 1 or 2 a file still in table is hashed again on each pass it
                    ' survives.
                    pivotKey = BuildRowKey(table.Rows(0), FieldsList, DuplType, fldType)


                    ' The scan runs from the last row down to 1 so that RemoveAt(i) shifts only
                    ' rows already visited; row 0, the pivot, is never compared with itself.
                    For i As Integer = table.Rows.Count - 1 To 1 Step -1
                        _pauseGate.WaitOne()
                        If SingleScanWorker.CancellationPending Then
                            IsCanceled = True
                            Return Nothing
                        End If


                        rowKey = BuildRowKey(table.Rows(i), FieldsList, DuplType, fldType)

                        ' A row is a candidate only when its key column equals the pivot's;
                        ' BuildRowKey has just refreshed both keys.
                        If table.Rows(0)(ResourceStrings.DecodeString(-1519608063)) = table.Rows(i)(ResourceStrings.DecodeString(-1519608063)) Then
                            If fldType > 0 Then
                                ' With fldType above 0 the returned texts must also reach
                                ' FileNamesSimilarityRatio under Dice similarity; at 0 or below,
                                ' the equal key alone makes a match.
                                If SimilarityCalculator.DiceSimilarity(pivotKey, rowKey) >= FileNamesSimilarityRatio Then
                                    isduplicated = True
                                    table.Rows(i)(ResourceStrings.DecodeString(-1519609491)) = groupId
                                    groupedTable.ImportRow(table.Rows(i))
                                    ' ImportRow has already copied the row into groupedTable,
                                    ' so removing it from table leaves the copy intact.
                                    table.Rows.RemoveAt(i)
                                    ' Only matched rows are counted, not the pivot, so a group of
                                    ' three adds two.
                                    vv_DuplicateFiles += 1
                                End If
                            Else
                                isduplicated = True
                                table.Rows(i)(ResourceStrings.DecodeString(-1519609491)) = groupId
                                groupedTable.ImportRow(table.Rows(i))
                                table.Rows.RemoveAt(i)
                                vv_DuplicateFiles += 1

                            End If
                            SingleScanWorker.ReportProgress(888)
                        End If
                    Next
                    table.AcceptChanges()

                    If isduplicated Then
                        table.Rows(0)(ResourceStrings.DecodeString(-1519609491)) = groupId
                        ' The pivot is imported after its matches, so each group's rows sit
                        ' together in groupedTable with the pivot last.
                        groupedTable.ImportRow(table.Rows(0))
                        table.Rows.RemoveAt(0)

                        vv_DuplicateGroups = groupId
                        groupId += 1
                        SingleScanWorker.ReportProgress(888)
                    Else
                        ' A pivot with no match leaves table ungrouped and is never compared
                        ' again.
                        table.Rows.RemoveAt(0)

                    End If
                    table.AcceptChanges()

                End While
                ' Rows.Clear drops the last unpaired row, if any.
                table.Rows.Clear()
                ' groupedTable is disposed when the Using block ends, so a copy is returned. The
                ' caller's own table has been emptied by Rows.Clear and no longer holds the input
                ' rows.
                Return groupedTable.Copy
            Catch ex As Exception
                ' The failure is shown and the groups found so far are returned.
                MsgBox(Err.Description, MsgBoxStyle.Exclamation)
                Return groupedTable.Copy
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Files of a unique size cannot have a duplicate, so this prefilter drops them before any file
    ''' is hashed. Each kept row is copied whole.
    ''' </summary>
    Public Function GetOnlyDuplicatRecords_BySize(ByVal dt As DataTable) As DataTable
        ' GroupBy keeps first-appearance order, so kept rows come out grouped by size in the order
        ' each size first appears; with sizes 100, 250, 100 only the two 100 rows are kept.
        Dim duplicateSizes As List(Of Long) = dt.AsEnumerable().Select(Function(p) CLng(p(ResourceStrings.DecodeString(-1519607971)))).GroupBy(Function(s) s).Where(Function(grou) grou.Count > 1).Select(Function(grou) grou.Key).ToList

        Using tempDt As New DataTable()
            Try
                For Each column As DataColumn In dt.Columns
                    tempDt.Columns.Add(column.ToString, column.DataType)
                Next

                Dim searchFilter As String = String.Empty
                For i As Long = 0 To duplicateSizes.Count - 1
                    _pauseGate.WaitOne()
                    If SingleScanWorker.CancellationPending Then
                        IsCanceled = True
                        ' Cancel returns the shared table emptied, and CalcMd5 then assigns that
                        ' empty table back to AppHelpers.FileTable.
                        AppHelpers.FileTable.Clear()
                        Return AppHelpers.FileTable
                    End If

                    ' The size is written as quoted text; the DataTable expression engine converts
                    ' it to the column's type when comparing.
                    searchFilter = "[" + ResourceStrings.DecodeString(-1519607971) + "] = '" + duplicateSizes(CInt(i)).ToString() + "'"
                    Try
                        Dim sizeRows() As DataRow = dt.Select(searchFilter)
                        ' The sizeRows.Length > 1 check repeats the grouping test, so a size
                        ' matched by only one row adds nothing.
                        If dt IsNot Nothing AndAlso sizeRows.Length > 1 Then
                            For Each aRow As DataRow In sizeRows
                                tempDt.Rows.Add(aRow.ItemArray)
                            Next
                        End If
                    Catch ex1 As Exception
                    End Try
                Next
                Return tempDt
            Catch exx As Exception
                AppHelpers.FileTable.Clear()
                Return AppHelpers.FileTable
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Replaces the key column of AppHelpers.FileTable with a string column computed from expr, a
    ''' DataColumn expression. Exit For stops the enumeration right after a removal, since the
    ''' collection being walked has changed; only the first column whose name starts with the key
    ''' name is removed. Any failure, such as an invalid expr, is swallowed, and by then the old
    ''' column may already be gone.
    ''' </summary>
    Public Sub AddNewExpressionCol(ByVal expr As String)
        'check if SrchKey column alread exist
        Try
            For Each c As DataColumn In AppHelpers.FileTable.Columns
                If c.ColumnName.StartsWith(ResourceStrings.DecodeString(-1519608063)) Then
                    AppHelpers.FileTable.Columns.Remove(c.ColumnName)
                    Exit For
                End If
            Next
            AppHelpers.FileTable.Columns.Add(ResourceStrings.DecodeString(-1519608063), GetType(String), expr)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when stopped by cancel or error and False once every remaining row has its
    ''' hash. The table is first cut to rows sharing a size with another row, so files of unique
    ''' size are never hashed. 666 is reported first, outside the percentage range.
    ''' </summary>
    Public Function CalcMd5() As Boolean
        Try
            CurrentAction = "Calculating Crc_32"

            SingleScanWorker.ReportProgress(666)
            AppHelpers.FileTable = GetOnlyDuplicatRecords_BySize(AppHelpers.FileTable)
            If IsCanceled Then
                Return True
            End If
            Dim percentage As Integer

            For j As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1 Step 1
                _pauseGate.WaitOne()
                ' A cancel seen here returns True without setting IsCanceled.
                If SingleScanWorker.CancellationPending Then
                    Return True
                End If

                percentage = CInt((j + 1) / AppHelpers.FileTable.Rows.Count * 100)
                CurrentPath = AppHelpers.FileTable.Rows(j)(ResourceStrings.DecodeString(-1519609677))
                SingleScanWorker.ReportProgress(percentage)

                AppHelpers.FileTable.Rows(j)(ResourceStrings.DecodeString(-1519607998)) = AppHelpers.ComputeFileMd5(AppHelpers.FileTable.Rows(j)(ResourceStrings.DecodeString(-1519609677)))

            Next
            percentage = 100
            SingleScanWorker.ReportProgress(percentage)

            Return False
        Catch ex As Exception
            Return True
        End Try
    End Function


    ''' <summary>
    ''' On failure a fixed message takes the place of the hash, so the caller always gets a string.
    ''' </summary>
    Public Function CalcMd5OneRecord(ByVal fName As String) As String
        Try
            Return AppHelpers.ComputeFileMd5(fName)
        Catch ex As Exception
            Return "Error getting Crc_32"
        End Try
    End Function


    ''' <summary>
    ''' Fills the hash column of every row of AppHelpers.FileTable through CalcFileMusicMd5,
    ''' reporting progress through bgw, with no size prefilter. A row that fails keeps its old hash
    ''' value and the loop moves on. True means cancelled during the loop, already cancelled on
    ''' entry, or failed.
    ''' </summary>
    Public Function CalcMusicMd5(ByVal bgw As BackgroundWorker) As Boolean
        Try
            Dim percentage As Integer = 1
            If IsCanceled Then
                Return True
            End If
            For j As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1 Step 1
                _pauseGate.WaitOne()
                If bgw.CancellationPending Then
                    Return True
                End If

                CurrentPath = AppHelpers.FileTable.Rows(j)(ResourceStrings.DecodeString(-1519609677))
                percentage = CInt((j + 1) / AppHelpers.FileTable.Rows.Count * 100)

                bgw.ReportProgress(percentage)

                Try
                    AppHelpers.FileTable.Rows(j)(ResourceStrings.DecodeString(-1519607998)) = CalcFileMusicMd5(AppHelpers.FileTable.Rows(j)(ResourceStrings.DecodeString(-1519609677)))
                Catch ex As Exception
                End Try
            Next
            Return False
        Catch ex As Exception
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Forces an immediate repaint, then DoEvents processes pending window messages, which can run
    ''' other event handlers before this returns.
    ''' </summary>
    Private Sub RefreshControl(ByVal ctr As Control)
        ctr.Invalidate()
        ctr.Update()
        ctr.Refresh()
        My.Application.DoEvents()
    End Sub

#End Region


    Private Sub ReloadScanSettings()
        LoadThresholdSettings()
        UpdateStatusLabels()
    End Sub

    ''' <summary>
    ''' The file count is every row of AppHelpers.FileTable, pivots included, unlike the count
    ''' GroupSimilarRows keeps; an error leaves both values as they were.
    ''' </summary>
    Private Sub UpdateSummary()
        Try
            vv_DuplicateFiles = AppHelpers.FileTable.Rows.Count
            vv_DuplicateDiskUsage = AppHelpers.FormatFileSize(AppHelpers.SumFileSizes())

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows every item and, by recursing into drop-down items, every nested item at any depth; an
    ''' error ends the walk silently, leaving later items as they were.
    ''' </summary>
    Private Sub MakeMenuItemsVisible(ByVal items As ToolStripItemCollection)
        Try

            For i As Integer = 0 To items.Count - 1 Step 1
                items.Item(i).Visible = True
                Dim stripItem As ToolStripItem = items.Item(i)
                If TypeOf stripItem Is ToolStripDropDownItem Then
                    Dim dropDownItem As ToolStripDropDownItem = TryCast(stripItem, ToolStripDropDownItem)
                    If dropDownItem.DropDownItems IsNot Nothing Then
                        MakeMenuItemsVisible(dropDownItem.DropDownItems)
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Walks AppHelpers.FileTable in runs of equal group id, which must sit together, and leaves
    ''' the mark False on the row with the latest creation date and True on the rest; among rows
    ''' sharing that date the first keeps False. Example: dates 3, 5, 4 give True, False, True.
    ''' </summary>
    Private Shared Sub KeepNewestByCreated()
        Dim groupId As Integer
        Dim keptRow As Integer
        ' This starting value is replaced by each group's first date before any comparison.
        Dim newestDate As Date = Date.Parse("1900-01-01")

        Try
            For i As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1 Step 1
                newestDate = Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607964)))
                groupId = AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609491))
                keptRow = i
                ' i is advanced inside the While to the end of the run, and the i -= 1 below
                ' undoes one step so that Next lands on the next group's first row. At the table's
                ' end i reaches Rows.Count, steps back one, and Next ends the loop.
                While AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609491)) = groupId
                    ' The group's first row matches itself here and starts marked; a later row
                    ' equal to the newest date is marked and the kept row unmarked again.
                    If Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607964))) = newestDate Then
                        AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609726)) = True
                        If Not keptRow = i Then AppHelpers.FileTable.Rows(keptRow)(ResourceStrings.DecodeString(-1519609726)) = False
                    End If

                    If Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607964))) < newestDate Then
                        AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609726)) = True
                        AppHelpers.FileTable.Rows(keptRow)(ResourceStrings.DecodeString(-1519609726)) = False
                    End If

                    ' A newer row becomes the kept row: it is unmarked, and the previous kept row
                    ' is marked.
                    If Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607964))) > newestDate Then
                        AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609726)) = False
                        AppHelpers.FileTable.Rows(keptRow)(ResourceStrings.DecodeString(-1519609726)) = True
                        newestDate = Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607964)))
                        keptRow = i
                    End If
                    i += 1
                    If i > AppHelpers.FileTable.Rows.Count - 1 Then Exit While
                End While
                i -= 1
            Next
        Catch ex As Exception
            MessageBox.Show("Error: " + Err.Description, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Works like KeepNewestByCreated on the modification date column, so the latest-modified row
    ''' of each contiguous group keeps the mark False.
    ''' </summary>
    Private Sub KeepNewestByModified()
        Dim keptRow As Integer = 0
        Dim newestDate As Date = Date.Parse("1900-01-01")
        Dim groupId As Integer = 0

        Try
            For i As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1 Step 1
                newestDate = Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607899)))
                groupId = AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609491))
                keptRow = i
                ' Same contiguous-group walk and step correction as in KeepNewestByCreated,
                ' comparing FileModified instead.
                While AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609491)) = groupId
                    If Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607899))) = newestDate Then
                        AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609726)) = True
                        If Not keptRow = i Then AppHelpers.FileTable.Rows(keptRow)(ResourceStrings.DecodeString(-1519609726)) = False
                    End If

                    If Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607899))) < newestDate Then
                        AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609726)) = True
                        AppHelpers.FileTable.Rows(keptRow)(ResourceStrings.DecodeString(-1519609726)) = False
                    End If

                    If Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607899))) > newestDate Then
                        AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519609726)) = False
                        AppHelpers.FileTable.Rows(keptRow)(ResourceStrings.DecodeString(-1519609726)) = True
                        newestDate = Date.Parse(AppHelpers.FileTable.Rows(i)(ResourceStrings.DecodeString(-1519607899)))
                        keptRow = i
                    End If
                    i += 1
                    If i > AppHelpers.FileTable.Rows.Count - 1 Then Exit While
                End While
                i -= 1
            Next
        Catch ex As Exception
            MessageBox.Show("Error: " + Err.Description, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Class
