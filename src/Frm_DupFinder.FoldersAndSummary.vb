' Manages the folder lists, the pie chart of space per search folder, the filter status line, the
' result counters, the empty-list hint and the size and date range inputs of the duplicate finder
' form. A folder picked in a dialog goes both into the ListView of the active tab and into a
' matching AppDataSet table, and UpdateEmptyHint then refreshes the hint panel. Both chart methods
' build their slices by aggregating FileTable with DataTable.Compute, one slice for a fixed filter
' and one per row of another AppDataSet table. RecalculateSelection rebuilds vv_TotalSelectedCount
' and vv_TotalSelectedSize from the grid, and RefreshSummaryLabels reads the size through
' FormatFileSize. Most methods end in an empty Catch, so a failure there stops the method quietly,
' keeping whatever it had already set.
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form


    ' Process in progress flag


    ' Statistics counters

#Region " Add Folders to List - Sub "

    ''' <summary>
    ''' Add selected folders to the active list
    ''' </summary>

    Private Sub BrowseAndAddFolders()

        ' Any exception while picking or adding a folder is shown in a critical message box with
        ' Err.Description, and UpdateEmptyHint is then skipped.
        Try
            ' IsPlatformSupported chooses the dialog: where supported, the Code Pack
            ' CommonOpenFileDialog, which can return several folders at once; otherwise the
            ' WinForms FolderBrowserDialog, which returns one.
            If TaskbarManager.IsPlatformSupported Then
                Using ofd As CommonOpenFileDialog = New CommonOpenFileDialog()
                    ofd.IsFolderPicker = True
                    ofd.Multiselect = True
                    ofd.EnsurePathExists = True


                    ' Cancelling adds nothing, but the hint panel is still refreshed after the
                    ' dialog closes.
                    If ofd.ShowDialog() = CommonFileDialogResult.Ok Then
                        ' Every chosen folder goes to the list of the active tab: IncludedFoldersList on
                        ' tab 0, ExcludedFoldersList on any other tab.
                        For Each folderPath In ofd.FileNames

                            If FoldersTabControl.SelectedIndex = 0 Then
                                ' The duplicate test compares upper-cased text, so "C:\Data" and
                                ' "c:\data" count as the same folder. The loop reads the whole
                                ' list before deciding.
                                Dim alreadyListed As Boolean = False
                                For Each listedItem As ListViewItem In IncludedFoldersList.Items
                                    If UCase(listedItem.Text) = UCase(folderPath) Then
                                        alreadyListed = True
                                    End If
                                Next

                                ' Only a folder not yet listed is written, to the ListView and to
                                ' the data table together, which keeps both in step. A repeated
                                ' folder is skipped without a message.
                                If Not alreadyListed Then
                                    ' Add item
                                    IncludedFoldersList.Items.Add(folderPath)

                                    ' Save into data table
                                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Add(folderPath)

                                End If

                            Else
                                ' This is the same case-insensitive duplicate test as the included
                                ' branch, run against ExcludedFoldersList.
                                Dim alreadyListed As Boolean = False
                                For Each listedItem As ListViewItem In ExcludedFoldersList.Items
                                    If UCase(listedItem.Text) = UCase(folderPath) Then
                                        alreadyListed = True
                                    End If
                                Next

                                ' The excluded folder goes to a different data table than in the
                                ' included branch, so the two lists are stored apart.
                                If Not alreadyListed Then
                                    ' Add item
                                    ExcludedFoldersList.Items.Add(folderPath)

                                    ' Save into data table
                                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows.Add(folderPath)

                                End If

                            End If


                        Next

                    End If
                End Using


            Else


                ' The single SelectedPath goes through the same tab choice, duplicate test and
                ' table write as each folder from the multi-select dialog.
                Using FolderDlg As New System.Windows.Forms.FolderBrowserDialog
                    With FolderDlg
                        If .ShowDialog = System.Windows.Forms.DialogResult.OK Then

                            ' As in the other branch, tab 0 means the included list and any other
                            ' tab the excluded list.
                            If FoldersTabControl.SelectedIndex = 0 Then
                                Dim alreadyListed As Boolean = False
                                For Each listedItem As ListViewItem In IncludedFoldersList.Items
                                    If UCase(listedItem.Text) = UCase(.SelectedPath) Then
                                        alreadyListed = True
                                    End If
                                Next

                                If Not alreadyListed Then
                                    ' Add item
                                    IncludedFoldersList.Items.Add(.SelectedPath)

                                    ' Save into data table
                                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Add(.SelectedPath)

                                End If

                            Else
                                Dim alreadyListed As Boolean = False
                                For Each listedItem As ListViewItem In ExcludedFoldersList.Items
                                    If UCase(listedItem.Text) = UCase(.SelectedPath) Then
                                        alreadyListed = True
                                    End If
                                Next

                                If Not alreadyListed Then
                                    ' Add item
                                    ExcludedFoldersList.Items.Add(.SelectedPath)

                                    ' Save into data table
                                    AppDataSet.Tables(ResourceStrings.DecodeString(-1519598598)).Rows.Add(.SelectedPath)

                                End If

                            End If


                        End If
                    End With
                End Using

            End If

            ' This runs after either dialog, and after a cancel, so on success the hint panel
            ' matches the item count of the active list.
            UpdateEmptyHint()

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)

        End Try

    End Sub

#End Region

#Region " Chart Display - Space per Search Folder - Sub "

    ''' <summary>
    ''' Chart Display - Space per Search Folder
    ''' </summary>

    Private Sub RefreshChart(ByVal clearOnly As Boolean)

        ' A failure shows a warning box with Err.Description after a fixed prefix, and the chart
        ' keeps any points added before it.
        Try
            ' Titles are removed on every call, clearOnly calls included.
            PieChart.Titles.Clear()

            ' Every slice is a point of the first series only.
            Dim aSeries As DataVisualization.Charting.Series = PieChart.Series(0)


            ' With clearOnly the chart is emptied without querying FileTable.
            If clearOnly = True Then
                aSeries.Points.Clear()

                Exit Sub
            End If

            aSeries.Points.Clear()


            Dim pointIndex As Integer = 0

            ' An empty filter makes Compute aggregate over all FileTable rows, and the result is
            ' the denominator of every slice percentage.
            Dim totalObj As Object = FileTable.Compute(ResourceStrings.DecodeString(-1519598614), String.Empty)
            ' Val reads the leading number of the text form. Compute returns DBNull when FileTable
            ' has no rows, and its empty text gives 0.
            Dim totalSize As Long = Val(totalObj.ToString)
            Dim percentText As String = String.Empty
            ' The first slice uses the same aggregate under a fixed filter. It is added before any
            ' per-folder slice and its legend uses fixed text instead of a folder name.
            Dim sliceObj As Object = FileTable.Compute(ResourceStrings.DecodeString(-1519598614), ResourceStrings.DecodeString(-1519599098))

            ' Compute returns DBNull when no row matches the filter. The slice is then skipped and
            ' pointIndex is not advanced, so it keeps pointing at the next point to be added.
            If sliceObj IsNot DBNull.Value Then
                ' The percentage is slice over total times 100, rounded to two places with
                ' midpoints away from zero: 1 of 3 gives 33.333..., which rounds to 33.33, and
                ' 1500 of 4000 gives 37.5.
                Dim decPercent As Decimal = Decimal.Round(((Val(sliceObj.ToString) / totalSize) * 100), 2, MidpointRounding.AwayFromZero)
                percentText = ((decPercent).ToString & ResourceStrings.DecodeString(-1519591590))


                ' The Y value is the raw aggregate and not the percentage, so slice areas come
                ' from the sizes themselves.
                aSeries.Points.Add(CDbl(sliceObj.ToString))

                ' Points were cleared above, so pointIndex always equals the index of the point
                ' just added.
                aSeries.Points(pointIndex).AxisLabel = percentText
                aSeries.Points(pointIndex).LegendText = (ResourceStrings.DecodeString(-1519599048) & percentText & ResourceStrings.DecodeString(-1519599063))
                pointIndex += 1

            End If

            ' Each row of this table yields one slice. Its field value is joined between two fixed
            ' strings to form the Compute filter, so the slice totals the FileTable rows that
            ' match that value.
            For Each drInner As DataRow In AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows
                sliceObj = FileTable.Compute(ResourceStrings.DecodeString(-1519598614), ResourceStrings.DecodeString(-1519599026) + drInner.Item(ResourceStrings.DecodeString(-1519598982)) + ResourceStrings.DecodeString(-1519607979))
                ' A value with no matching FileTable rows yields DBNull and gets no slice, and
                ' pointIndex stays on the next free index.
                If sliceObj IsNot DBNull.Value Then

                    Dim decPercent As Decimal = Decimal.Round(((Val(sliceObj.ToString) / totalSize) * 100), 2, MidpointRounding.AwayFromZero)
                    percentText = ((decPercent).ToString & ResourceStrings.DecodeString(-1519591590))

                    aSeries.Points.Add(CDbl(sliceObj.ToString))
                    aSeries.Points(pointIndex).AxisLabel = percentText
                    ' The legend shows the row's value followed by the percentage, while the axis
                    ' label holds only the percentage.
                    aSeries.Points(pointIndex).LegendText = drInner.Item(ResourceStrings.DecodeString(-1519598982)) & ResourceStrings.DecodeString(-1519598997) & percentText & ResourceStrings.DecodeString(-1519599063)
                    pointIndex += 1

                End If

            Next


        Catch ex As Exception

            ' This shows the same warning box, with the same prefix and caption, that
            ' RefreshChartWithLabels uses.
            System.Windows.Forms.MessageBox.Show(ResourceStrings.DecodeString(-1519598947) & Err.Description, ResourceStrings.DecodeString(-1519610545), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
        End Try

    End Sub

    ' Chart Display - Space per Search Folder with point labels
    Private Sub RefreshChartWithLabels(ByVal clearOnly As Boolean)
        ' This uses the same queries, percentages and skipping of DBNull slices as RefreshChart,
        ' and differs only in the text put on each point.
        Try


            PieChart.Titles.Clear()

            Dim aSeries As DataVisualization.Charting.Series = PieChart.Series(0)


            If clearOnly = True Then
                aSeries.Points.Clear()
                Exit Sub
            End If

            aSeries.Points.Clear()

            Dim pointIndex As Integer = 0
            Dim totalObj As Object = FileTable.Compute(ResourceStrings.DecodeString(-1519598614), String.Empty)
            Dim totalSize As Long = Val(totalObj.ToString)

            Dim percentText As String = String.Empty
            Dim sliceObj As Object = FileTable.Compute(ResourceStrings.DecodeString(-1519598614), ResourceStrings.DecodeString(-1519599098))

            If sliceObj IsNot DBNull.Value Then
                Dim decPercent As Decimal = Decimal.Round(((Val(sliceObj.ToString) / totalSize) * 100), 2, MidpointRounding.AwayFromZero)
                percentText = ((decPercent).ToString & ResourceStrings.DecodeString(-1519591590))


                aSeries.Points.Add(CDbl(sliceObj.ToString))

                ' Unlike RefreshChart, the first slice gets fixed axis text, and its percentage
                ' moves to the point's Label.
                aSeries.Points(pointIndex).AxisLabel = ResourceStrings.DecodeString(-1519598918)
                aSeries.Points(pointIndex).LegendText = (ResourceStrings.DecodeString(-1519599048) & percentText & ResourceStrings.DecodeString(-1519599063))
                aSeries.Points(pointIndex).Label = percentText
                pointIndex += 1

            End If


            For Each drInner As DataRow In AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows
                sliceObj = FileTable.Compute(ResourceStrings.DecodeString(-1519598614), ResourceStrings.DecodeString(-1519599026) + drInner.Item(ResourceStrings.DecodeString(-1519598982)) + ResourceStrings.DecodeString(-1519607979))
                If sliceObj IsNot DBNull.Value Then

                    Dim decPercent As Decimal = Decimal.Round(((Val(sliceObj.ToString) / totalSize) * 100), 2, MidpointRounding.AwayFromZero)
                    percentText = ((decPercent).ToString & ResourceStrings.DecodeString(-1519591590))

                    aSeries.Points.Add(CDbl(sliceObj.ToString))

                    ' The axis label becomes the row's value, so each folder slice is named on the
                    ' chart and carries its percentage in Label.
                    aSeries.Points(pointIndex).AxisLabel = drInner.Item(ResourceStrings.DecodeString(-1519598982))
                    aSeries.Points(pointIndex).LegendText = drInner.Item(ResourceStrings.DecodeString(-1519598982)) & ResourceStrings.DecodeString(-1519598997) & percentText & ResourceStrings.DecodeString(-1519599063)
                    aSeries.Points(pointIndex).Label = percentText
                    pointIndex += 1


                End If

            Next

        Catch ex As Exception
            ' A failure is reported in the same warning box as in RefreshChart.
            MessageBox.Show(ResourceStrings.DecodeString(-1519598947) & Err.Description, ResourceStrings.DecodeString(-1519610545), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
        End Try

    End Sub

#End Region

#Region "MAXIMISE FORM - SUB"

    ''' <summary>
    ''' Only Maximized is tested, so a minimised or normal window becomes maximised, and a maximised
    ''' one becomes normal. The RestoreButton image is swapped to match the new state.
    ''' </summary>
    Private Sub ToggleWindowState()


        ' Layout is suspended so the state change and the image swap are laid out once, on
        ' ResumeLayout.
        Me.SuspendLayout()

        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
            RestoreButton.BackgroundImage = ImageResources.maximize01
        Else
            WindowState = FormWindowState.Maximized
            RestoreButton.BackgroundImage = ImageResources.maximize02
        End If

        Me.ResumeLayout()

    End Sub

#End Region

#Region " Check Option by Index - Sub "

    ''' <summary>
    ''' Check the option that matches the given index
    ''' </summary>
    ''' <param name="modeIndex">Option index</param>
    Private Sub CheckModeOption(ByVal modeIndex As Integer)
        Try
            ' Index 1 checks the all-types radio, 2 the audio radio and 3 the image radio. Any
            ' other index leaves all three as they were.
            Select Case modeIndex

                Case 1
                    AllFileTypesRadio.Checked = True
                Case 3
                    ImageFilesRadio.Checked = True
                Case 2
                    AudioFilesRadio.Checked = True
            End Select
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " Change Status Text - Sub "

    ''' <summary>
    ''' Change Status Text
    ''' </summary>
    Private Sub UpdateStatusText()
        Try
            Dim filterCaption As String = String.Empty

            ' Each active filter adds a fragment to filterCaption: the first one sets it outright,
            ' and a later one appends a joining string instead.
            If ScanFileSizeCheckBox.IsChecked Then
                filterCaption = ResourceStrings.DecodeString(-1519598930)
            End If

            If ScanFileDatesCheckBox.IsChecked Then
                ' The test of "length over one character" decides whether an earlier fragment is
                ' already there, and so which of the two strings is used.
                If filterCaption.Length > 1 Then
                    filterCaption += ResourceStrings.DecodeString(-1519598906)
                Else
                    filterCaption = ResourceStrings.DecodeString(-1519598855)
                End If
            End If

            ' Any text in the excluded-types box marks a name filter whatever the mode. Only when
            ' that box is empty is the included-types box checked, and only in all-types mode.
            If ExcludedFileTypesTextBox.Text.Length > 0 Then
                If filterCaption.Length > 1 Then
                    filterCaption += ResourceStrings.DecodeString(-1519599338)
                Else
                    filterCaption = ResourceStrings.DecodeString(-1519599306)
                End If
            Else
                If AllFileTypesRadio.Checked = True Then


                    ' When the included-types box holds either of these two values, the name filter is
                    ' not reported as active.
                    If IncludedFileTypesTextBox.Text = ResourceStrings.DecodeString(-1519610951) Or IncludedFileTypesTextBox.Text = ResourceStrings.DecodeString(-1519598684) Then

                    Else
                        If filterCaption.Length > 1 Then
                            filterCaption += ResourceStrings.DecodeString(-1519599338)
                        Else
                            filterCaption = ResourceStrings.DecodeString(-1519599275)
                        End If

                    End If

                End If
            End If

            ' The same length test picks the display: the formatted caption in RosyBrown with the
            ' bubble hidden, or fixed text in SteelBlue with the bubble shown.
            If filterCaption.Length > 1 Then
                FilterStatusLabel.Text = String.Format(ResourceStrings.DecodeString(-1519599286), ResourceStrings.DecodeString(-1519608998), filterCaption)
                FilterStatusLabel.ForeColor = Drawing.Color.RosyBrown
                StatusBubblePicture.Visible = False


            Else
                filterCaption = ResourceStrings.DecodeString(-1519599254)
                FilterStatusLabel.Text = filterCaption
                FilterStatusLabel.ForeColor = Drawing.Color.SteelBlue
                StatusBubblePicture.Visible = True

            End If

        Catch ex As Exception

        End Try


    End Sub

#End Region

#Region " Reset Some Statistics Text Counts on textboxes - Sub "

    ''' <summary>
    ''' Reset Some Statistics Text Counts on textboxes
    ''' </summary>

    Private Sub RefreshSummaryLabels(ByVal xreset As Boolean, ByVal resetToZero As Boolean)

        ' When resetToZero is True, every counter label is reset to zero and nothing is computed.
        If resetToZero Then

            ' Every count label is set to 0, while the selected-size label below gets a fixed
            ' string instead of a number.
            TotalFilesLabel.Text = 0
            ScannedFilesLabel.Text = 0

            OriginalFilesLabel.Text = 0
            FoundDuplicatesLabel.Text = 0

            DupSizeLabel.Text = 0
            OrgDuplicateCountsLabel.Text = 0

            SelectedCountsLabel.Text = 0


            SelectedSizeLabel.Text = ResourceStrings.DecodeString(-1519599113)

        Else
            Try

                ' extraCopies is rows minus vv_DuplicateGroups: 10 rows in 4 groups give 6. This
                ' is the same figure RecalculateSelection computes from the grid.
                Dim rowCount As Long = FileTable.Rows.Count

                Dim extraCopies As Long = rowCount - vv_DuplicateGroups
                Dim selectedSize As String = FormatFileSize(vv_TotalSelectedSize)

                ' During a scan FoundDuplicatesLabel shows the running vv_DuplicateCount, and
                ' after it the rows-minus-groups figure.
                If VProcessInProgress Then
                    TotalFilesLabel.Text = vv_TotalFiles
                    ScannedFilesLabel.Text = vv_TotalScannedFiles

                    OriginalFilesLabel.Text = vv_DuplicateGroups
                    FoundDuplicatesLabel.Text = vv_DuplicateCount

                    DupSizeLabel.Text = selectedSize


                Else

                    TotalFilesLabel.Text = vv_TotalFiles
                    ScannedFilesLabel.Text = vv_TotalScannedFiles

                    OriginalFilesLabel.Text = vv_DuplicateGroups
                    FoundDuplicatesLabel.Text = extraCopies

                End If

                ' These are written after the branch, so both cases show the formatted
                ' vv_TotalSelectedSize. SelectedCountsLabel is set to 0 here, and
                ' RecalculateSelection later writes the real count.
                DupSizeLabel.Text = selectedSize
                SelectedCountsLabel.Text = 0

                SelectedSizeLabel.Text = selectedSize

                ScannedFilesResultLabel.Text = vv_TotalScannedFiles
                ' Groups and extra copies are joined with a fixed separator, in the same shape
                ' RecalculateSelection uses for this label.
                OrgDuplicateCountsLabel.Text = (vv_DuplicateGroups & ResourceStrings.DecodeString(-1519599112) & extraCopies)

                ' Other errors are enabled or displayed here
                If Not VProcessInProgress Then

                    ' The message is chosen in order: no files at all, then files but none
                    ' scanned, worded by whether a size or date filter is on, then scanned files
                    ' with no extra copies.
                    ScanResultMessageLabel.Visible = True

                    If vv_TotalFiles = 0 Then
                        ScanResultMessageLabel.Text = ResourceStrings.DecodeString(-1519599134)
                    Else
                        If vv_TotalScannedFiles = 0 Then

                            If Not ScanFileDatesCheckBox.IsChecked And Not ScanFileSizeCheckBox.IsChecked Then

                                ScanResultMessageLabel.Text = ResourceStrings.DecodeString(-1519599459)
                            Else

                                ScanResultMessageLabel.Text = ResourceStrings.DecodeString(-1519597804)
                            End If

                        Else
                            ' A result with no duplicates explains which active filters may have
                            ' caused it. Otherwise FixButton is shown and the message label
                            ' is hidden.
                            If extraCopies = 0 Then

                                Dim filterHint As String = String.Empty

                                ' The hint names the filters that were active, size or date first
                                ' and then a type restriction, which is joined on when a fragment
                                ' is already present.
                                If ScanFileDatesCheckBox.IsChecked Or ScanFileSizeCheckBox.IsChecked Then
                                    filterHint = ResourceStrings.DecodeString(-1519597781)
                                End If

                                If AllFileTypesRadio.Checked = False Then

                                    If filterHint.Length > 1 Then
                                        filterHint += ResourceStrings.DecodeString(-1519597750)
                                    Else
                                        filterHint = ResourceStrings.DecodeString(-1519597676)
                                    End If


                                End If

                                ScanResultMessageLabel.Text = ResourceStrings.DecodeString(-1519597660) & filterHint

                            Else
                                ' When extra copies exist, the message is hidden and FixButton is
                                ' shown. Nothing in this method hides FixButton again.
                                FixButton.Visible = True
                                ScanResultMessageLabel.Visible = False
                            End If
                        End If

                    End If

                End If

            Catch ex As Exception

            End Try

        End If

    End Sub

#End Region

#Region " Calculate Information on Selected Items - Sub "

    ''' <summary>
    ''' Calculate Information on Selected Items
    ''' </summary>

    Private Sub RecalculateSelection()
        Dim checkText As String = String.Empty
        Dim rowMarked As Boolean = False

        Dim groupCount As Integer = 1

        Dim regularRowFont As Font
        Dim strikeoutRowFont As Font
        Dim textRowColor As Color
        Dim disabledRowColor As Color
        Try

            ' The totals are zeroed and recounted from the grid on each call, so repeated calls
            ' never accumulate.
            vv_TotalSelectedCount = 0
            vv_TotalSelectedSize = 0

            ' Fonts and colours come from row 0 of a settings table. If that table has no rows,
            ' the exception ends the method before any label is written.
            regularRowFont = StringToFont(AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612889)).ToString)
            strikeoutRowFont = StringToFont(AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612882)).ToString)

            textRowColor = Color.FromArgb(AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612861)))
            disabledRowColor = Color.FromArgb(AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612811)))


            ' groupCount starts at 1 and goes up each time the group value changes between
            ' neighbouring rows, so the count is only right when rows of one group sit together.
            ' Group values 5,5,7,7,7 give 2 groups and 3 extra copies.
            For i As Integer = 0 To ScanResultGrid.Rows.Count - 1

                ' EditedFormattedValue includes an edit still in progress, so a box the user has
                ' just ticked counts before the edit is committed.
                checkText = Convert.ToString(ScanResultGrid.Rows(i).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)

                If (UCase(checkText) = ResourceStrings.DecodeString(-1519608036)) Then
                    rowMarked = True
                Else
                    rowMarked = False
                End If

                ' AndAlso skips the next-row lookup on the last row, where i + 1 would be out of
                ' range.
                If i < ScanResultGrid.Rows.Count - 1 AndAlso Val(ScanResultGrid.Rows(i).Cells(ResourceStrings.DecodeString(-1519609491)).Value) <> Val(ScanResultGrid.Rows(i + 1).Cells(ResourceStrings.DecodeString(-1519609491)).Value) Then

                    groupCount += 1

                End If

                If rowMarked = True Then

                    vv_TotalSelectedCount += 1
                    ' The row's size cell is read through Val, so a blank or non-numeric cell adds
                    ' 0.
                    vv_TotalSelectedSize = (vv_TotalSelectedSize + Val(ScanResultGrid.Rows(i).Cells(ResourceStrings.DecodeString(-1519607971)).Value))

                End If

            Next

            ' With no rows the loop never runs and groupCount would stay at its start of 1, so it
            ' is forced to 0 to show 0 groups and 0 extras.
            If ScanResultGrid.RowCount = 0 Then
                groupCount = 0
            End If

            SelectedCountsLabel.Text = vv_TotalSelectedCount
            SelectedSizeLabel.Text = FormatFileSize(vv_TotalSelectedSize)
            ' Extra copies are rows minus groups: for group values 5,5,7,7,7 that is 5 - 2 = 3.
            OrgDuplicateCountsLabel.Text = groupCount & ResourceStrings.DecodeString(-1519599112) & (ScanResultGrid.RowCount - groupCount)

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " Show Hint When List Is Empty - Sub "

    ''' <summary>
    ''' Show the hint panel when the active list is empty
    ''' </summary>
    Private Sub UpdateEmptyHint()

        Try
            ' As in BrowseAndAddFolders, tab 0 means the included list. The panel shows only when
            ' the list of the active tab has no items.
            If FoldersTabControl.SelectedIndex = 0 Then

                If IncludedFoldersList.Items.Count > 0 Then
                    DragDropMessagePanel.Visible = False
                Else
                    DragDropMessagePanel.Visible = True
                End If

            Else

                If ExcludedFoldersList.Items.Count > 0 Then
                    DragDropMessagePanel.Visible = False
                Else
                    DragDropMessagePanel.Visible = True
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " Check Size and Date Ranges - Sub "

    ''' <summary>
    ''' Check Size and Date Ranges
    ''' </summary>
    Private Sub NormalizeRangeInputs()
        Try

            If ScanFileSizeCheckBox.IsChecked Then
                ' Each bound is the numeric value times the multiplier ParseFileSizeEnum returns
                ' for the unit text, so bounds in different units compare correctly: 2 with a
                ' multiplier of 1024 gives 2048, above 1000 with a multiplier of 1. A product
                ' beyond Integer range makes Convert.ToInt32 throw, and the empty Catch then skips
                ' the date check too.
                Dim FromFileSize As Integer = System.Convert.ToInt32(FileSizeFromNumeric.Value * ParseFileSizeEnum(FileSizeFromCombo.Text))

                Dim ToFileSize As Integer = System.Convert.ToInt32(FileSizeToNumeric.Value * ParseFileSizeEnum(FileSizeToCombo.Text))

                Dim swapText As String = String.Empty
                Dim swapNumber As Integer = 0
                ' Swap the sizes when the first is greater
                If FromFileSize > ToFileSize Then

                    ' Both the number and the unit text are swapped, so each bound keeps its own
                    ' unit.
                    swapNumber = System.Convert.ToInt32(FileSizeFromNumeric.Value)
                    FileSizeFromNumeric.Value = FileSizeToNumeric.Value
                    FileSizeToNumeric.Value = swapNumber

                    swapText = FileSizeFromCombo.Text
                    FileSizeFromCombo.Text = FileSizeToCombo.Text
                    FileSizeToCombo.Text = swapText

                End If
            End If

            ' The date check runs whether or not the size check ran or swapped.
            If ScanFileDatesCheckBox.IsChecked Then
                ' The dates are swapped when From is later, so afterwards FileDateToPicker is never
                ' earlier than FileDateFromPicker.
                If FileDateFromPicker.Value > FileDateToPicker.Value Then
                    Dim tDate As Date = FileDateFromPicker.Value
                    FileDateFromPicker.Value = FileDateToPicker.Value
                    FileDateToPicker.Value = tDate
                End If
            End If


        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
