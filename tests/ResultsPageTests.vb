Imports System.IO
Imports System.Reflection

' The results page after a scan: groups and counts, marks and the selection menus.
<Collection("Program")>
Public Class ResultsPageTests

    <Fact>
    Public Sub ScanCompletionListsTheGroupsWithTheirCounts()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            ' The single 7-byte file is no duplicate; the 3-byte and 5-byte files make two groups.
            Assert.Equal(5, form.ScanResultGrid.Rows.Count)
            Assert.Equal({1, 1, 1, 2, 2}, AppHelpers.FileTable.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(ResourceStrings.DecodeString(-1519609491)))))
            Assert.Equal("2", form.OriginalFilesLabel.Text)
            Assert.Equal("3", form.FoundDuplicatesLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpaceAndRowMenusMarkAndUnmarkTheCurrentRow()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            Dim grid As DataGridView = form.ScanResultGrid
            grid.CurrentCell = grid.Rows(1).Cells(0)
            Assert.Equal("FTTTF", Marks())
            CallPrivate(form, "OnSpaceToggleKey", grid, New KeyPressEventArgs(" "c))
            Assert.Equal("FFTTF", Marks())
            form.MarkThisFileMenuItem.PerformClick()
            Assert.Equal("FTTTF", Marks())
            form.UnmarkThisFileMenuItem.PerformClick()
            Assert.Equal("FFTTF", Marks())
        End Using
    End Sub

    ' Each keeps the newest file of each group unmarked: KeepNewestFilesMenuItem by creation, KeepNewestModifiedFilesMenuItem by
    ' modification date (the dates of ShowScanResults order the two differently).
    ' Sorted by size, the grid's first row shows another FileTable row than the first.
    <Fact>
    Public Sub RowMenusMarkTheRowShownInASortedGrid()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            Dim grid As DataGridView = form.ScanResultGrid
            grid.Sort(grid.Columns(ResourceStrings.DecodeString(-1519607971)), ComponentModel.ListSortDirection.Descending)
            Try
                grid.CurrentCell = grid.Rows(0).Cells(0)
                form.MarkThisFileMenuItem.PerformClick()
                Assert.True(CBool(CType(grid.Rows(0).DataBoundItem, DataRowView)(ResourceStrings.DecodeString(-1519609726))))
                Assert.Equal("F"c, Marks()(0))
            Finally
                AppHelpers.FileTable.DefaultView.Sort = String.Empty ' the next test makes the table's columns anew
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RightClickOnAColumnHeaderSelectsNoRow()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            Dim header As New DataGridViewCellMouseEventArgs(0, -1, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            CallPrivate(form, "SelectCellOnRightClick", form.ScanFoldersGrid, header)
            CallPrivate(form, "SelectRowOnRightClick", form.ResultFileTypesGrid, header)
        End Using
    End Sub

    <Fact>
    Public Sub KeepByDateMenusLeaveTheNewestOfEachGroupUnmarked()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            form.KeepNewestFilesMenuItem.PerformClick()
            Assert.Equal("TTFTF", Marks())
            form.KeepNewestModifiedFilesMenuItem.PerformClick()
            Assert.Equal("FTTTF", Marks())
        End Using
    End Sub

    <Fact>
    Public Sub ReverseSelectionInvertsEveryMark()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            form.ReverseSelectionMenuItem.PerformClick()
            Assert.Equal("TFFFT", Marks())
        End Using
    End Sub

    <Fact>
    Public Sub ExportThenImportGivesTheSameRows()
        Using boxes As Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = ShowScanResults()
            form.ReverseSelectionMenuItem.PerformClick()
            Dim saved As String = Path.Combine(Environment.CurrentDirectory, "results.xml")
            Dim before = AppHelpers.FileTable.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToList()
            form.ExportResults(saved)
            AppHelpers.FileTable.Rows.Clear()
            form.ImportResults(saved)
            Assert.Equal(before, AppHelpers.FileTable.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToList())
            Assert.Equal(5, form.ScanResultGrid.Rows.Count)
        End Using
    End Sub

    Private Shared Function Marks() As String
        Return String.Concat(AppHelpers.FileTable.Rows.Cast(Of DataRow)().Select(Function(r) If(CBool(r(ResourceStrings.DecodeString(-1519609726))), "T", "F")))
    End Function

    ' Files of 3, 3, 3, 5, 5 and 7 bytes put in FileTable as the scan's case 1 adds them (with dates
    ' of their own), then grouped in the scan worker as DoFileScanWork's size search does; the form's
    ' own completion shows them, and its Results button opens the results page.
    Private Shared Function ShowScanResults() As Frm_DupFinder
        TestHelpers.FreshStart()
        Dim form As Frm_DupFinder = TestHelpers.ShowMainForm()
        Dim day As New Date(2020, 1, 10)
        Dim sizes() As Integer = {3, 3, 3, 5, 5, 7}
        Dim created() As Integer = {2, 1, 3, 1, 2, 1}
        Dim modified() As Integer = {3, 2, 1, 1, 2, 1}
        For i As Integer = 0 To sizes.Length - 1
            Dim fls As New FileInfo(Path.Combine(Environment.CurrentDirectory, "f" & i & ".txt"))
            File.WriteAllText(fls.FullName, New String("x"c, sizes(i)))
            fls.Refresh()
            AppHelpers.FileTable.Rows.Add(False, 0, fls.Length, fls.FullName, ResourceStrings.DecodeString(-1519598537), AppHelpers.FormatFileSize(fls.Length),
                fls.Name, fls.DirectoryName, day.AddDays(created(i)), fls.Extension, Path.GetFileNameWithoutExtension(fls.Name), day.AddDays(modified(i)),
                AppHelpers.FindMaskName(fls.Extension), 0, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, AppHelpers.EmptyBytes,
                String.Empty, String.Empty, String.Empty, 0)
        Next
        ' No mode's DoWork body runs (PrepareFolderScan would clear the rows); this one runs in its
        ' place and sets the file counts as PrepareFolderScan does.
        AppHelpers.RunningScanMode = 0
        AddHandler form.SingleScanWorker.DoWork, Sub(sender, e)
                                               form.vv_TotalFiles = AppHelpers.FileTable.Rows.Count
                                               form.vv_TotalScannedFiles = AppHelpers.FileTable.Rows.Count
                                               form.AddNewExpressionCol(ResourceStrings.DecodeString(-1519607971))
                                               AppHelpers.FileTable = CallPrivate(form, "FindDuplicateRows", AppHelpers.FileTable, True)
                                           End Sub
        Dim done As Boolean = False
        AddHandler form.SingleScanWorker.RunWorkerCompleted, Sub() done = True
        form.ProgressRadio.Checked = True
        CallPrivate(form, "StartWorker", form.SingleScanWorker, False)
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Not done AndAlso waited.ElapsedMilliseconds < 20000
            Application.DoEvents()
        End While
        Assert.True(done)
        form.FixButton.PerformClick()
        Return form
    End Function

End Class
