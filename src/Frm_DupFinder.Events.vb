' Handles the duplicate-finder form's events: starting, pausing and cancelling a background scan
' worker, showing its progress, and turning a finished scan into tables, charts and summaries. The
' worker reports plain percentages from 0 to 100 to move the progress indicator and taskbar bar,
' and codes above 100 to ask the UI thread to refresh labels or switch the tracker's state. On
' each UpdateTimer tick the indicator's level and ScanStopwatch are read to estimate the remaining
' time, and the completion handler stops both. _pauseGate is set when a worker is started or
' cancelled and reset by ResetPauseGate. Scan mode and the size and date filters are copied from
' controls into form-level fields.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports Microsoft.WindowsAPICodePack.Taskbar
Partial Public Class Frm_DupFinder
    Inherits Form

    ''' <summary>
    ''' Runs on the UI thread for each ReportProgress call, so it may touch controls directly. The
    ''' path label is updated before the repeat check, so it still changes when the percentage does
    ''' not.
    ''' </summary>
    Private Sub UpdateProgress(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles SingleScanWorker.ProgressChanged
        Try
            If e.ProgressPercentage <= 100 Then
                Me.FoldersFilesLabel.Text = "Please wait... Hashing " & CurrentPath

                ' Repeated percentages return early, so the taskbar and indicator are touched only
                ' when the value moves. For example, reports of 42, 42 and 43 update them twice.
                If LastProgressValue = e.ProgressPercentage Then Exit Sub
                LastProgressValue = e.ProgressPercentage
                ' IsPlatformSupported is false where the Windows taskbar progress API is not
                ' available, and then every taskbar call is skipped.
                If TaskbarManager.IsPlatformSupported Then
                    TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Normal)
                    TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100)
                End If

                ' OnTimerTick reads this level back to work out the remaining-time estimate.
                ProgressIndicatorControl.SetLevel(e.ProgressPercentage)
            Else
                ' 666 shows CurrentAction, 999 and 888 refresh the summary (999 also shows CurrentPath),
                ' and 444 and 555 switch the tracker state and show or hide the hash and
                ' chart-title labels. Any other code above 100 is ignored.
                Select Case e.ProgressPercentage
                    Case 666
                        ActionLabel().Text = CurrentAction
                    Case 999
                        RefreshSummaryLabels(False, False)
                        FoldersFilesLabel.Text = CurrentPath
                    Case 888
                        RefreshSummaryLabels(False, False)
                    Case 444
                        ' Mode 2 goes with the remaining-time labels shown. Code 555 sets mode 1
                        ' and hides them again.
                        ProgressIndicatorControl.SetAnimationMode(2)
                        RemainingTimeLabel().Visible = True
                        RemainingTimeCaptionLabel().Visible = True
                    Case 555
                        ProgressIndicatorControl.SetAnimationMode(1)
                        RemainingTimeLabel().Visible = False
                        RemainingTimeCaptionLabel().Visible = False
                End Select
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread when the worker ends. It first resets the shared run state, then takes
    ''' one of three paths: cancelled, failed or finished. Cancellation is tested first, so a
    ''' cancelled run never reaches the error branch.
    ''' </summary>
    Private Sub OnWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SingleScanWorker.RunWorkerCompleted
        Try
            ' Cleared first, so the scan counts as ended even if a later step throws.
            VProcessInProgress = False

            EscCancelMessageLabel().Text = String.Empty
            RemainingTimeLabel().Visible = False
            RemainingTimeCaptionLabel().Visible = False

            ' Controls come back and the timer and stopwatch stop on every path, so the shown
            ' elapsed time stays at its final value.
            SetControlsEnabled(True)
            UpdateTimer().Stop()
            ScanStopwatch.Stop()

            If e.Cancelled Then
                ' Partial results are dropped, so a cancelled run binds no half-built table.
                FileTable.Rows.Clear()
                If TaskbarManager.IsPlatformSupported Then
                    TaskbarManager.Instance.SetOverlayIcon(Me.Handle, ImageResources.Cancel, ImageResources.ProcessCanceled)
                    TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
                End If
                ActionLabel().Text = "Canceled"
                ActionLabel().ForeColor = Color.DarkOrange
                LogScanSummary(ImageResources.ProcessCanceled)
                ' Passes True on both early exits. The success path passes False, and only in mode
                ' 1.
                RefreshChartWithLabels(True)
                Exit Sub
            End If

            If e.Error IsNot Nothing Then
                FileTable.Rows.Clear()
                MsgBox(ImageResources.ErrorMessage, MsgBoxStyle.Critical)
                If TaskbarManager.IsPlatformSupported Then
                    TaskbarManager.Instance.SetOverlayIcon(Me.Handle, ImageResources.Error48, "Error")
                    TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Error)
                End If
                ActionLabel().Text = "Error"
                ActionLabel().ForeColor = Color.Red
                ' The log text here comes from a resource string, while the cancel path uses
                ' ImageResources.ProcessCanceled.
                LogScanSummary(ResourceStrings.DecodeString(-1519596150))
                RefreshChartWithLabels(True)
                Exit Sub
            End If

            ' Each step label is followed by RefreshControl, so the label repaints while this
            ' handler keeps the UI thread busy. The steps read 1 to 7 and then 11 of 13.
            ActionLabel().Text = "Gathering Data...1/13"
            ActionLabel().ForeColor = Color.Green
            RefreshControl(ActionLabel())
            Me.FoldersFilesLabel.Text = String.Empty
            Me.ProgressIndicatorControl.SetLevel(100)
            If FileTable IsNot Nothing Then
                ' Walks backward because RemoveAt shifts the later rows down. If rows 3 and 4 both
                ' match, going from 4 to 3 removes both, while a forward loop would skip the row
                ' that slides into the removed slot.
                For q As Integer = FileTable.Rows.Count - 1 To 0 Step -1
                    ' Rows whose marker column holds the text "Key" are removed before
                    ' UpdateSummary counts the table.
                    If FileTable.Rows.Item(q).Item(ResourceStrings.DecodeString(-1519609491)).ToString = "Key" Then FileTable.Rows.RemoveAt(q)
                Next
                UpdateSummary()
            End If

            ActionLabel().Text = "Gathering Data...2/13"
            RefreshControl(ActionLabel())
            ' The chart is refreshed here only in the mode where SelectedScanMode is 1.
            If SelectedScanMode = 1 Then
                RefreshChartWithLabels(False)
            End If

            ActionLabel().Text = "Gathering Data...3/13"
            RefreshControl(ActionLabel())
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
                TaskbarManager.Instance.SetOverlayIcon(Me.Handle, ImageResources.Ok48, ImageResources.DoneText)
            End If

            ' Reset only on the success path. Both early exits leave it as it was.
            IsCanceled = False

            ActionLabel().Text = "Gathering Data...4/13"
            RefreshControl(ActionLabel())
            ' The order matters. Results are bound first, then KeepNewestByModified and the folder
            ' and file-type tables run, and only after that is the selection recalculated and the
            ' summary labels refreshed.
            BindResultsAndShowFirstTab()

            ActionLabel().Text = "Gathering Data...5/13"
            RefreshControl(ActionLabel())
            KeepNewestByModified()
            FillFolderSummaryTable(True)
            FillFileTypeSummaryTable(True)

            ActionLabel().Text = "Gathering Data...6/13"
            RefreshControl(ActionLabel())
            RecalculateSelection()

            ActionLabel().Text = "Gathering Data...7/13"
            RefreshControl(ActionLabel())
            RefreshSummaryLabels(True, False)
            LogScanSummary(ImageResources.ResultsReady)

            ' A window minimized during the scan is brought back maximized, so the results can be
            ' seen.
            If Me.WindowState = FormWindowState.Minimized Then
                Me.WindowState = FormWindowState.Maximized
            End If

            ActionLabel().Text = "Displaying Results...11/13"
            ActionLabel().ForeColor = Color.Green
            RefreshControl(ActionLabel())

        Catch ex As Exception
            ' Err is filled from the caught exception, so this shows that exception's message.
            MsgBox(Err.Description & "!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' RunWorkerAsync is called only on an idle worker, because calling it on a busy
    ''' BackgroundWorker throws. The gate is set either way, so calling this again on a busy worker
    ''' that is waiting at the gate releases it. With silent set to True, the status message is left
    ''' unchanged.
    ''' </summary>
    Private Sub StartWorker(ByVal worker As BackgroundWorker, ByVal silent As Boolean)
        Try
            If Not worker.IsBusy() Then
                If Not silent Then EscCancelMessageLabel().Text = "Searching files... please wait..."
                worker.RunWorkerAsync()
            End If
            _pauseGate.Set()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' After this, code waiting on _pauseGate blocks until StartWorker or ConfirmCancelWork sets it
    ''' again.
    ''' </summary>
    Private Sub ResetPauseGate()
        _pauseGate.Reset()
    End Sub

    ''' <summary>
    ''' IsBusy is checked again after the dialog, because the worker can finish while the modal box
    ''' is open. CancelAsync only raises CancellationPending. Setting the gate releases a worker
    ''' held there so it can go on and end.
    ''' </summary>
    Private Sub ConfirmCancelWork(ByVal worker As BackgroundWorker)
        If worker.IsBusy Then
            If MsgBox("Cancel Process Operation?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, ImageResources.CancelScanTitle) = MsgBoxResult.No Then Exit Sub
            If worker.IsBusy Then
                ActionLabel().Text = ImageResources.CancellingText
                worker.CancelAsync()
                _pauseGate.Set()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets every radio to the plain style, then restyles the checked one and sets SelectedScanMode
    ''' to 1, 2 or 3. Mode 1 builds its type list from the rows of a settings table whose flag
    ''' column is True, each value followed by a space. For example, flagged rows "JPG" and "PNG"
    ''' give "JPG PNG ". Modes 2 and 3 show the stored extension strings in upper case.
    ''' </summary>
    Private Sub ApplyScanMode()
        Try
            Dim extensionList As String = String.Empty
            Dim plainFont As New Drawing.Font("Segoe UI", 9, Drawing.FontStyle.Italic)
            Dim checkedFont As New Drawing.Font("Segoe UI", 11, Drawing.FontStyle.Regular)
            Dim checkedForeColor As Color = Color.MediumBlue

            AudioFilesRadio().Font = plainFont
            AllFileTypesRadio().Font = plainFont
            ImageFilesRadio().Font = plainFont

            AudioFilesRadio().ForeColor = Color.DarkSlateGray
            AllFileTypesRadio().ForeColor = Color.DarkSlateGray
            ImageFilesRadio().ForeColor = Color.DarkSlateGray

            AudioFilesRadio().FlatAppearance.BorderSize = 1
            AllFileTypesRadio().FlatAppearance.BorderSize = 1
            ImageFilesRadio().FlatAppearance.BorderSize = 1

            ' Only this mode enables the included-types box and its edit button. The other two modes disable both.
            If AllFileTypesRadio().Checked Then
                SelectedScanMode = 1
                For Each row In AppDataSet.Tables(ResourceStrings.DecodeString(-1519599024)).Rows
                    If row(ResourceStrings.DecodeString(-1519597876)) = True Then extensionList = extensionList & row(ResourceStrings.DecodeString(-1519597831)) & " "
                Next
                IncludedFileTypesTextBox().Text = extensionList
                IncludedFileTypesTextBox().Enabled = True

                EditIncludedFileTypesButton().Enabled = True

                AllFileTypesRadio().Font = checkedFont
                AllFileTypesRadio().ForeColor = checkedForeColor
                AllFileTypesRadio().FlatAppearance.BorderSize = 2
            End If

            If AudioFilesRadio().Checked Then
                SelectedScanMode = 2
                IncludedFileTypesTextBox().Text = UCase(_musicExtensions)
                IncludedFileTypesTextBox().Enabled = False
                EditIncludedFileTypesButton().Enabled = False

                AudioFilesRadio().Font = checkedFont
                AudioFilesRadio().ForeColor = checkedForeColor
                AudioFilesRadio().FlatAppearance.BorderSize = 2
            End If

            If ImageFilesRadio().Checked Then
                SelectedScanMode = 3
                IncludedFileTypesTextBox().Text = UCase(_imageExtensions)
                IncludedFileTypesTextBox().Enabled = False
                EditIncludedFileTypesButton().Enabled = False

                ImageFilesRadio().Font = checkedFont
                ImageFilesRadio().ForeColor = checkedForeColor
                ImageFilesRadio().FlatAppearance.BorderSize = 2
            End If

            ' While the form is loading, the mode is not written back, so the value just loaded
            ' from the settings table is kept.
            If IsLoading Then Exit Sub

            ' Stores the mode in the first row of the settings table.
            AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602753)) = SelectedScanMode

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts a process whose file name comes from a resource string. A failure to start is shown
    ''' as a message box.
    ''' </summary>
    Private Sub ShowHelp(ByVal sender As Object, ByVal e As HelpEventArgs) Handles Me.HelpRequested
        Try
            Dim helpProcess As New Process()
            helpProcess.StartInfo.FileName = ResourceStrings.DecodeString(-1519596313)
            helpProcess.Start()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Drawing on the four panels is suspended while the window style, anchors and saved settings
    ''' are applied, then resumed, so the panels repaint once.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim args As String()
        Try
            DrawingSuspender.SuspendDrawing(UpperHeaderPanel)
            DrawingSuspender.SuspendDrawing(FoldersPanel())
            DrawingSuspender.SuspendDrawing(FileTypesPanel())
            DrawingSuspender.SuspendDrawing(ScanTypePanel())
            Me.ControlBox = False
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            ' A borderless window is capped to the working area, which leaves out the taskbar,
            ' with one pixel taken off the height.
            Me.MaximumSize = New Size(My.Computer.Screen.WorkingArea.Size.Width, My.Computer.Screen.WorkingArea.Size.Height - 1)
            PieChartPanel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            ScanResultMessageLabel().Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            FixButton().Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            ScanResultCountsPanel.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            ScanTypeMessagePanel.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            PreviewFilesButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            ResolveDuplicatesButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            DuplicateSelectionButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            IncludedFileTypesTextBox().Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            ExcludedFileTypesTextBox().Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            ScanFileSizeCheckBox().Anchor = AnchorStyles.Top Or AnchorStyles.Right
            ScanFileDatesCheckBox().Anchor = AnchorStyles.Top Or AnchorStyles.Right
            SettingsLinkLabel().Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            DragDropMessagePanel().Anchor = AnchorStyles.Top Or AnchorStyles.Right
            ' A flag in the settings table's first row picks the starting window state, and the
            ' restore button's image follows it.
            If AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612566)) = True Then
                Me.WindowState = FormWindowState.Maximized
                RestoreButton.BackgroundImage = ImageResources.RestoreImage
            Else
                Me.WindowState = FormWindowState.Normal
                RestoreButton.BackgroundImage = ImageResources.MaximizeImage
            End If
            ' GetCommandLineArgs puts the executable path at index 0, so Length > 1 means at least
            ' one real argument. Only then are both folder lists cleared. Arguments that are not
            ' existing folders are skipped. For example, "app.exe C:\A C:\Missing" leaves only
            ' C:\A in the included list.
            args = Environment.GetCommandLineArgs()
            VersionStatusLabel().Text = My.Application.Info.Version.ToString()
            ' Decimal.MaxValue lifts the upper limit on both size boxes.
            FileSizeToNumeric().Maximum = Decimal.MaxValue
            FileSizeFromNumeric().Maximum = Decimal.MaxValue
            FileSizeFromCombo().DataSource = [Enum].GetValues(GetType(EnumFileSizes))
            FileSizeToCombo().DataSource = [Enum].GetValues(GetType(EnumFileSizes))
            ShowCheckedMasks()
            RefreshOptionControls()
            UpdateStatusText()
            LoadSettingsIntoControls()
            DrawingSuspender.ResumeDrawing(UpperHeaderPanel)
            DrawingSuspender.ResumeDrawing(FoldersPanel())
            DrawingSuspender.ResumeDrawing(FileTypesPanel())
            DrawingSuspender.ResumeDrawing(ScanTypePanel())
            If args IsNot Nothing AndAlso args.Length > 1 Then
                ExcludedFoldersList.Items.Clear()
                IncludedFoldersList.Items.Clear()
                For Each arg As String In args
                    If Directory.Exists(arg) Then
                        IncludedFoldersList.Items.Add(arg)
                    End If
                Next
            End If
            UpdateEmptyHint()
            ' Cleared last. ApplyScanMode checks it, so a handler fired during loading does not
            ' write settings back.
            IsLoading = False
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub EditIncludedMasks(ByVal sender As Object, ByVal e As EventArgs) Handles EditIncludedFileTypesButton.Click
        Try
            ' Both entry handlers show the same dialog. The EditedMaskList value set first (1 here,
            ' 0 for edit) is the only difference between them.
            EditedMaskList = 1
            ' ShowDialog blocks until the mask form closes. My.Forms hands back the same default
            ' instance each time.
            My.Forms.Frm_FileMask.ShowDialog()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub EditExcludedMasks(ByVal sender As Object, ByVal e As EventArgs) Handles EditExcludedFileTypesButton.Click
        Try
            EditedMaskList = 0
            My.Forms.Frm_FileMask.ShowDialog()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub OnSizeFilterToggled(ByVal sender As Object, ByVal e As EventArgs) Handles ScanFileSizeCheckBox.CheckedChanged
        Try
            ' Only the form-level flag and the status text change here.
            SizeFilterOn = ScanFileSizeCheckBox().GetChecked()
            UpdateStatusText()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The pickers' own ValueChanged handlers also keep the range current, whether or not the
    ''' filter is on.
    ''' </summary>
    Private Sub OnDateFilterToggled(ByVal sender As Object, ByVal e As EventArgs) Handles ScanFileDatesCheckBox.CheckedChanged
        Try
            DateFilterOn = ScanFileDatesCheckBox().GetChecked()
            ' The picker dates are copied into the date filter range only while the filter is switched
            ' on.
            If DateFilterOn Then
                DateFilterFrom = FileDateFromPicker().Value
                DateFilterTo = FileDateToPicker().Value
            End If
            UpdateStatusText()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' UseShellExecute opens FileToOpen with the program the shell links to its type.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles PreviewPicture.DoubleClick
        Try
            Dim StartInfo As New ProcessStartInfo()
            With StartInfo
                .FileName = FileToOpen
                .UseShellExecute = True
            End With
            Process.Start(StartInfo)
        Catch ex As Exception
            MsgBox(Err.Description & "!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the tabs by hand. The selected tab gets a bold font and a yellow to sea-green
    ''' gradient, and every other tab a plain control-coloured fill with its own font.
    ''' </summary>
    Private Sub DrawTabItem(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ScanResultsTabControl.DrawItem

        Dim myFillBrush As Brush
        Dim myFont As Font
        Dim myTextbrush As Brush
        If e.Index = ScanResultsTabControl().SelectedIndex Then
            myFont = New Font(e.Font, FontStyle.Bold)
            myFillBrush = New Drawing2D.LinearGradientBrush(e.Bounds, System.Drawing.SystemColors.Control, SystemColors.Control, LinearGradientMode.BackwardDiagonal)
            myFillBrush.Dispose()
            myFillBrush = New Drawing2D.LinearGradientBrush(e.Bounds, Color.LightYellow, Color.LightSeaGreen, LinearGradientMode.BackwardDiagonal)
            myTextbrush = System.Drawing.Brushes.Black
        Else
            myFont = e.Font
            myFillBrush = New SolidBrush(System.Drawing.SystemColors.Control)
            myTextbrush = New SolidBrush(System.Drawing.Color.Black)
        End If

        Dim tabText As String = ScanResultsTabControl().TabPages(e.Index).Text
        ' Create a StringFormat object for formatting text.
        Dim sf As New StringFormat()

        ' Fill the background.
        e.Graphics.FillRectangle(myFillBrush, e.Bounds)

        Dim rect As Drawing.Rectangle = e.Bounds
        ' Moves the text down 4 pixels and shrinks the height by 4, so the bottom edge stays put.
        ' For example, Y=2 and H=20 become Y=6 and H=16.
        rect = New Drawing.Rectangle(rect.X, rect.Y + 4, rect.Width, rect.Height - 4)
        e.Graphics.DrawString(tabText, myFont, _
                       myTextbrush, rect, sf)
        ' The brushes, the bold font and the format made here are released; the shared black
        ' brush and the tab's own font are not.
        myFillBrush.Dispose()
        If myFont IsNot e.Font Then myFont.Dispose()
        If myTextbrush IsNot System.Drawing.Brushes.Black Then myTextbrush.Dispose()
        sf.Dispose()
    End Sub

    Private Sub OnStartDateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FileDateFromPicker.ValueChanged
        DateFilterFrom = FileDateFromPicker().Value
    End Sub

    Private Sub OnEndDateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FileDateToPicker.ValueChanged
        DateFilterTo = FileDateToPicker().Value
    End Sub

    ''' <summary>
    ''' Estimates the remaining time as elapsed / percent × (100 − percent). For example, 30 s at 25
    ''' % gives 30 / 25 × 75 = 90 s, shown as "01:30:00". The remaining label changes only on every
    ''' 15th tick or at 100 %, while the elapsed label changes on every tick.
    ''' </summary>
    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateTimer.Tick
        TickCount += 1
        Dim elapsedSeconds As Single = ScanStopwatch.ElapsedMilliseconds / 1000.0F
        Dim percentDone As Integer
        Dim secondsToGo As Single
        Dim timeToGo As TimeSpan
        Dim elapsedTime As TimeSpan = TimeSpan.FromSeconds(elapsedSeconds)
        percentDone = CInt(ProgressIndicatorControl.GetLevel())
        ' A level of 0 is skipped, which also avoids dividing by zero.
        If percentDone > 0 Then
            secondsToGo = ((elapsedSeconds / percentDone) * (100 - percentDone))
            timeToGo = TimeSpan.FromSeconds(secondsToGo)
            If TickCount Mod 15 = 0 Or percentDone = 100 Then RemainingTimeLabel().Text = timeToGo.ToString("mm\:ss\:ff")
        End If

        ScanTimeLabel().Text = elapsedTime.ToString("mm\:ss\:ff")

    End Sub

    ''' <summary>
    ''' The three page radios pass page numbers 1, 2 and 0. CheckedChanged fires both for the radio
    ''' losing its check and for the one gaining it, and the sender goes along with each call.
    ''' </summary>
    Private Sub OnProgressPageRadioChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressRadio.CheckedChanged
        OnPageRadioChanged(sender, 1)
    End Sub

    Private Sub OnResultsPageRadioChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ResolveRadio.CheckedChanged
        OnPageRadioChanged(sender, 2)
    End Sub

    Private Sub OnSettingsPageRadioChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsRadio.CheckedChanged
        OnPageRadioChanged(sender, 0)
    End Sub

    ''' <summary>
    ''' Each hover handler passes the radio's checked state along with it to the style helpers.
    ''' </summary>
    Private Sub OnResultsPageRadioMouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles ResolveRadio.MouseEnter
        ApplyHighlightStyle(ResolveRadio, ResolveRadio.Checked)
    End Sub

    Private Sub OnResultsPageRadioMouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ResolveRadio.MouseLeave
        ApplyPlainStyle(ResolveRadio, ResolveRadio.Checked)
    End Sub

    Private Sub OnProgressPageRadioMouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressRadio.MouseEnter
        ApplyHighlightStyle(ProgressRadio, ProgressRadio.Checked)
    End Sub

    Private Sub OnProgressPageRadioMouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressRadio.MouseLeave
        ApplyPlainStyle(ProgressRadio, ProgressRadio.Checked)
    End Sub

    Private Sub OnSettingsPageRadioMouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsRadio.MouseEnter
        ApplyHighlightStyle(SettingsRadio, SettingsRadio.Checked)
    End Sub

    Private Sub OnSettingsPageRadioMouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsRadio.MouseLeave
        ApplyPlainStyle(SettingsRadio, SettingsRadio.Checked)
    End Sub

    ''' <summary>
    ''' Only clicks on content in the first column recalculate the selection. Exceptions are
    ''' discarded.
    ''' </summary>
    Private Sub OnCheckColumnClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles ScanResultGrid.CellContentClick
        Try
            If e.ColumnIndex = 0 Then RecalculateSelection()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnFileSelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ScanResultGrid.SelectionChanged
        ' Selection changes are ignored unless the results page is showing.
        If ProgressRadio.Checked Or SettingsRadio.Checked Then Exit Sub

        Try
            ' ResetRow is a one-shot flag. When it is set, the row at CurrRowIndex is selected
            ' again in place of a preview, and the flag is cleared.
            If Me.ResetRow Then
                Me.ScanResultGrid.Rows(Me.CurrRowIndex).Selected = True
                Me.ResetRow = False
                Exit Sub
            End If
            UpdateFilePreview()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens FileToOpen the same way as a double-click on the preview picture, but shows its
    ''' failure with an information icon.
    ''' </summary>
    Private Sub OpenFileOnCellDoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ScanResultGrid.CellDoubleClick
        Try
            Dim StartInfo As New ProcessStartInfo()
            With StartInfo
                .FileName = FileToOpen
                .UseShellExecute = True
            End With
            Process.Start(StartInfo)
        Catch ex As Exception
            MsgBox(Err.Description & "!", MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Space flips the marked cell in the current row. A DBNull cell is left as it is, and the
    ''' selection is recalculated in either case.
    ''' </summary>
    Private Sub OnSpaceToggleKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScanResultGrid.KeyPress
        Try
            ' Asc gives the key's character code, which is compared with the value of Keys.Space.
            If Asc(e.KeyChar) = Keys.Space Then
                Dim rowIndex As Integer = Me.ScanResultGrid.CurrentRow.Index

                ' The cell value is an Object, so Not is applied at run time and, on a Boolean,
                ' flips it.
                If Not Me.ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609726)).Value Is DBNull.Value Then Me.ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609726)).Value = Not Me.ScanResultGrid.Rows(rowIndex).Cells(ResourceStrings.DecodeString(-1519609726)).Value
                RecalculateSelection()
            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
