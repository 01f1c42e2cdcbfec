' Gives a borderless window resizable edges and a draggable header, and holds the routines that
' read image sizes, group duplicate rows, prune result rows and log a scan summary. The row
' routines all read and write the shared AppHelpers.FileTable. Each removal routine ends by
' rebuilding the file-type summary, then the folder summary, then recalculating the selection. The
' image and grouping routines report progress as percentages through a BackgroundWorker, and
' grouping also waits on a pause gate and stops on cancellation. The page radio buttons switch the
' options tab and keep a single page checked.
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text
Imports System.Reflection.Assembly
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Dialogs

Partial Public Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

#Region "Dragging The Form"


#End Region


    '---


#Region "Resizing Borderless Window"

    ''' <summary>
    ''' Answers message 132 itself with an area code chosen from where the cursor sits in a 16-pixel
    ''' band along the client edges, and hands every other message to the base handler; any
    ''' exception is shown in a message box instead of being rethrown.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            ' Only this message is intercepted; each branch below sets m.Result and returns
            ' without calling the base handler, so its result is not overwritten.
            If m.Msg = 132 Then
                ' LParam holds the cursor's screen position: x in the low 16 bits and y in the
                ' high 16 bits, each signed, as a monitor left of or above the primary one gives
                ' negative values. It is converted to client coordinates below.
                Dim xLParam As Integer = BitConverter.ToInt16(BitConverter.GetBytes(m.LParam.ToInt64), 0)
                Dim yLParam As Integer = BitConverter.ToInt16(BitConverter.GetBytes(m.LParam.ToInt64), 2)
                Dim clientPoint As Point = Me.PointToClient(New Point(xLParam, yLParam))
                Dim ClientSize As Size = Me.ClientSize
                ' Corners are tested before the plain edges, so a point inside both bands gets the
                ' corner code. Example: a 400x300 client area and a cursor at (395, 290) gives X
                ' >= 384 and Y >= 284, so the bottom-right branch wins and returns 17, or 16 when
                ' mirrored.
                If clientPoint.X >= (ClientSize.Width - 16) AndAlso clientPoint.Y >= (ClientSize.Height - 16) AndAlso ClientSize.Height >= 16 Then
                    ' When the form is mirrored, the two bottom corners trade codes (16 and 17),
                    ' as the top corners do below (13 and 14), so the left and right sides are
                    ' swapped.
                    m.Result = CType(If(Me.IsMirrored, 16, 17), System.IntPtr)
                    Return
                End If
                If clientPoint.X <= 16 AndAlso clientPoint.Y >= (ClientSize.Height - 16) AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(If(Me.IsMirrored, 17, 16), System.IntPtr)
                    Return
                End If
                If clientPoint.X <= 16 AndAlso clientPoint.Y <= 16 AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(If(Me.IsMirrored, 14, 13), System.IntPtr)
                    Return
                End If
                If clientPoint.X >= (ClientSize.Width - 16) AndAlso clientPoint.Y <= 16 AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(If(Me.IsMirrored, 13, 14), System.IntPtr)
                    Return
                End If
                ' Top and bottom bands take precedence over the left and right bands, because the
                ' left and right tests come last and only run if no earlier branch returned.
                If clientPoint.Y <= 16 AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(12, System.IntPtr)
                    Return
                End If
                If clientPoint.Y >= (ClientSize.Height - 16) AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(15, System.IntPtr)
                    Return
                End If
                If clientPoint.X <= 16 AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(10, System.IntPtr)
                    Return
                End If
                If clientPoint.X >= (ClientSize.Width - 16) AndAlso ClientSize.Height >= 16 Then
                    m.Result = CType(11, System.IntPtr)
                    Return
                End If
            End If
            ' Messages other than 132, and points outside every band, get default handling.
            MyBase.WndProc(m)

        Catch ex As Exception
            MessageBox.Show(Err.Description, String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' A left press on the header panel, logo or captions is passed to the system as a press on the
    ''' caption by sending WM_NCLBUTTONDOWN with HT_CAPTION, so the system moves the window;
    ''' ReleaseCapture must come first so the clicked control lets go of the mouse.
    ''' </summary>
    Private Sub DragWindowOnMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UpperHeaderPanel.MouseDown, LogoPicture.MouseDown, HeaderCaptionEight.MouseDown, HeaderCaptionTen.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Try
                ReleaseCapture()
                SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HT_CAPTION, 0)
            Catch ex As EntryPointNotFoundException
                ' Where the system has no such calls, the control keeps the capture and the form
                ' follows the mouse itself until the button is released.
                _dragOffset = New Size(MousePosition.X - Left, MousePosition.Y - Top)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Offset from the form's top-left corner to the cursor, set only by the fallback in
    ''' DragWindowOnMouseDown. Nothing means no manual drag is in progress.
    ''' </summary>
    Private _dragOffset As Size? = Nothing

    ''' <summary>
    ''' Keeps the cursor at the same point on the form. Example: with the form at (100, 50) and a
    ''' press at (130, 60), the offset is (30, 10); when the mouse reaches (200, 100), the form
    ''' moves to (170, 90).
    ''' </summary>
    Private Sub FollowMouseOnDrag(ByVal sender As Object, ByVal e As MouseEventArgs) Handles UpperHeaderPanel.MouseMove, LogoPicture.MouseMove, HeaderCaptionEight.MouseMove, HeaderCaptionTen.MouseMove
        If _dragOffset.HasValue AndAlso e.Button = MouseButtons.Left Then Location = MousePosition - _dragOffset.Value
    End Sub

    ''' <summary>
    ''' Clearing the offset on release stops FollowMouseOnDrag from moving the form on later mouse
    ''' moves.
    ''' </summary>
    Private Sub EndDrag(ByVal sender As Object, ByVal e As MouseEventArgs) Handles UpperHeaderPanel.MouseUp, LogoPicture.MouseUp, HeaderCaptionEight.MouseUp, HeaderCaptionTen.MouseUp
        _dragOffset = Nothing
    End Sub

    ''' <summary>
    ''' Adds class-style bit 131072 to whatever class style the base form already uses. The Or
    ''' leaves the existing bits as they are.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim p As CreateParams = MyBase.CreateParams
            p.ClassStyle = p.ClassStyle Or 131072
            Return p
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Fills resolution, aspect ratio and size for each row of FileTable. It runs on the worker
    ''' passed in and reports progress through it. A row that fails keeps its old values, and the
    ''' loop goes on with the next row.
    ''' </summary>
    Public Sub CalcResolutionAspectRatio(ByVal worker As System.ComponentModel.BackgroundWorker)
        ' Built fresh for each image that opens; a row whose image fails never reaches the
        ' assignment, so nothing is written to that row.
        Dim aspectRatio As String

        For i As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1
            Try
                CurrentPath = AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609677))  '---  for UI only
                ' Percent is taken after the row index is advanced, so the last row reports 100.
                ' Example: the 3rd of 8 rows gives 3 / 8 * 100 = 37.5, which CInt rounds to 38.
                Dim percent As Integer = CInt((i + 1) / AppHelpers.FileTable.Rows.Count * 100)
                worker.ReportProgress(percent)


                ' The file is opened read-only, and both Using blocks close the stream and the
                ' image even when reading throws.
                Using imageStream As Stream = File.Open(AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519609677)), FileMode.Open, FileAccess.Read)
                    ' The image is loaded without embedded colour management and without
                    ' validating the image data; only its size and resolution are read below.
                    Using img As Image = Image.FromStream(imageStream, False, False)

                        '---  calculating the Aspect Ratio = w/h
                        Dim commonDivisor As Integer = AppHelpers.Gcd(img.Width, img.Height)

                        ' Both sides are divided by their greatest common divisor before
                        ' formatting. Example: 1920x1080 has a divisor of 120, so 16 and 9 are
                        ' passed to the format string.
                        aspectRatio = String.Format(ResourceStrings.DecodeString(-1519594329), img.Width / commonDivisor, img.Height / commonDivisor)
                        '---

                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519607831)) = img.HorizontalResolution
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519608296)) = aspectRatio
                        AppHelpers.FileTable.Rows(i).Item(ResourceStrings.DecodeString(-1519594283)) = String.Format(ResourceStrings.DecodeString(-1519594299), img.Size.Width, img.Size.Height)

                    End Using
                End Using
            Catch ex As Exception
            End Try
        Next
    End Sub

#Region "Mouse Functionality on Radiobuttons"

    ''' <summary>
    ''' Applies only to an unchecked button, so the checked page button keeps the black foreground
    ''' that OnPageRadioChanged gives it.
    ''' </summary>
    Private Sub ApplyHighlightStyle(ByVal radio As Control, ByVal isChecked As Boolean)
        If Not isChecked Then
            radio.ForeColor = System.Drawing.Color.Blue
            radio.BackColor = System.Drawing.Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Restores the resting look of an unchecked button; a checked button is left as it is.
    ''' </summary>
    Private Sub ApplyPlainStyle(ByVal radio As Control, ByVal isChecked As Boolean)
        If Not isChecked Then
            radio.BackColor = System.Drawing.Color.Transparent
            radio.ForeColor = System.Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Shared handler for the page buttons: page is the tab index to show. It does nothing until
    ''' PageRadioButtons has been assigned.
    ''' </summary>
    Private Sub OnPageRadioChanged(ByVal sender As Object, ByVal page As Integer)
        Dim radio As RadioButton = CType(sender, RadioButton)
        If Me.PageRadioButtons Is Nothing Then
            Exit Sub
        End If

        If radio.Checked Then
            ' Drawing of the options panel is suspended while the tab and labels change, and
            ' resumed before the other buttons are unchecked.
            DrawingSuspender.SuspendDrawing(OptionsHostPanel)
            radio.ForeColor = System.Drawing.Color.Black
            ScanSwitchTabs.SelectedIndex = page

            If page = 1 Then UpdateStatusLabels()

            DrawingSuspender.ResumeDrawing(OptionsHostPanel)

            ' Every button in the list except the sender is unchecked by hand, so only one page
            ' stays selected.
            For Each item As RadioButton In PageRadioButtons
                ' Buttons are matched by Name, not by reference, so any other button with the same
                ' Name as the sender would also stay checked.
                If item.Name = radio.Name Then

                Else
                    item.Checked = False
                End If
            Next
        Else
            radio.ForeColor = Color.White
        End If

        ' This runs for page 2 on both check and uncheck.
        If page = 2 Then
            RecalculateSelection()
            UpdateFilePreview()

        End If

    End Sub

#End Region

#Region "Property"

    ''' <summary>
    ''' Reads and writes CachedPath. Every assignment calls ShowPendingText, even when the value
    ''' does not change.
    ''' </summary>
    Public Property PrIncludedExtList As String
        Get
            Return Me.CachedPath
        End Get
        Set(ByVal value As String)
            Me.CachedPath = value
            ShowPendingText()
        End Set
    End Property

    Public Property PrRefreshUIsettings As Boolean
        Get
            Return Me.IsRefreshPending
        End Get
        Set(ByVal value As Boolean)
            Me.IsRefreshPending = value
            ' Only setting True reloads the scan settings; setting False just stores the flag.
            If Me.IsRefreshPending Then ReloadScanSettings()
        End Set
    End Property

#End Region

#Region "Refresh UI  Settings"

    ''' <summary>
    ''' The licence flag drives all three controls: the options drop-down shows only while
    ''' unlicensed, and the clear and export items are enabled only while licensed.
    ''' </summary>
    Private Sub RefreshOptionControls()

        OptionsDropDown.Visible = Not LicenseManager._isLicensed
        ClearMenuItem.Enabled = LicenseManager._isLicensed
        ExportMenuItem.Enabled = LicenseManager._isLicensed

    End Sub

#End Region

    ''' <summary>
    ''' Escape asks to cancel the work on SingleScanWorker; every other key goes straight to the
    ''' base handler, and any exception returns False so that the key counts as not handled.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Try
            Dim wParam As IntPtr = msg.WParam
            Dim keyCode As Integer = wParam.ToInt32()
            Select Case keyCode
                Case Convert.ToInt32(Keys.Escape) '---  ESC

                    ConfirmCancelWork(SingleScanWorker)
                    ' Exit Try leaves the block and falls through to the final return below, so
                    ' Escape is still passed to the base handler after the cancel prompt.
                    Exit Try
            End Select
            Return MyBase.ProcessCmdKey(msg, keyData)
        Catch ex As Exception
            Return False
        End Try

        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function

    ''' <summary>
    ''' Writes one log entry describing the last scan, with action placed in the title. It stops
    ''' early when the first settings row has logging turned off. Any exception, such as a missing
    ''' table or an empty one, is swallowed, so no entry is written.
    ''' </summary>
    Private Sub LogScanSummary(ByVal action As String)

        Try
            Dim logTitle As String
            ' Rows(0) assumes the settings table has at least one row; with no rows the Catch
            ' below ends the method silently.
            If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602776)) = False Then
                Exit Sub
            End If

            logTitle = ResourceStrings.DecodeString(-1519594251) & action & ResourceStrings.DecodeString(-1519594243)

            Dim summary As New StringBuilder

            '---  Which scan ? (simple,audio,image)  1---2---3
            If AppHelpers.SelectedScanMode = 1 Then logTitle += MessageText.ScanModeSimple
            ' Only the audio mode adds a line to the body; the wording depends on a second setting
            ' in the same row.
            If AppHelpers.SelectedScanMode = 2 Then
                logTitle += MessageText.ScanModeAudio

                If AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602887)) = True Then
                    summary.Append(ResourceStrings.DecodeString(-1519594266))
                Else
                    summary.Append(ResourceStrings.DecodeString(-1519592677))
                End If

            End If

            If AppHelpers.SelectedScanMode = 3 Then logTitle += MessageText.ScanModeImage
            '---

            summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.ScanFoldersHeader & ResourceStrings.DecodeString(-1519608998))
            '---  Save if user chose to Scan for ?
            For i As Integer = 0 To IncludedFoldersList.Items.Count - 1
                summary.Append(MessageText.ItemPrefix & IncludedFoldersList.Items.Item(i).ToString & ResourceStrings.DecodeString(-1519608998))
            Next
            '---  Save if user chose to scan which folders(excluded)
            summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.ExcludedFoldersHeader & ResourceStrings.DecodeString(-1519608998))
            ' The excluded list writes a single EmptyItem line when it is empty, while an empty
            ' included list writes nothing under its header.
            If ExcludedFoldersList.Items.Count = 0 Then
                summary.Append(MessageText.EmptyItem & ResourceStrings.DecodeString(-1519608998))
            Else
                For k As Integer = 0 To ExcludedFoldersList.Items.Count - 1
                    summary.Append(MessageText.ItemPrefix & ExcludedFoldersList.Items.Item(k).ToString & ResourceStrings.DecodeString(-1519608998))
                Next
            End If
            summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.ScanFileTypesHeader & ResourceStrings.DecodeString(-1519608998))

            summary.Append(ResourceStrings.DecodeString(-1519592672) & IncludedFileTypesTextBox.Text & ResourceStrings.DecodeString(-1519592620))
            '---  Save Criteria 
            summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.SkippedFileTypesHeader & ResourceStrings.DecodeString(-1519608998))

            summary.Append(ResourceStrings.DecodeString(-1519592672) & ExcludedFileTypesTextBox.Text & ResourceStrings.DecodeString(-1519592620))

            '---  Save  Advanced Options for ?
            If ScanFileSizeCheckBox.IsChecked() Then
                summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.SizeRangeHeader & ResourceStrings.DecodeString(-1519608998))
                summary.Append(MessageText.MinSizePrefix & CStr(FileSizeFromNumeric.Value) & ResourceStrings.DecodeString(-1519592616) & FileSizeFromCombo.Text & ResourceStrings.DecodeString(-1519592620))
                summary.Append(MessageText.MaxSizePrefix & CStr(FileSizeToNumeric.Value) & ResourceStrings.DecodeString(-1519592616) & FileSizeToCombo.Text & ResourceStrings.DecodeString(-1519592620))
            End If
            If ScanFileDatesCheckBox.IsChecked() Then
                If ByCreateDateRadio.Checked Then
                    summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.CreationDateRangeHeader & ResourceStrings.DecodeString(-1519608998))
                Else
                    summary.Append(ResourceStrings.DecodeString(-1519608998) & MessageText.ModifiedDateRangeHeader & ResourceStrings.DecodeString(-1519608998))
                End If
                summary.Append(String.Format(MessageText.StartDateFormat, ResourceStrings.DecodeString(-1519608998), FileDateFromPicker.Value))
                summary.Append(String.Format(MessageText.EndDateFormat, ResourceStrings.DecodeString(-1519608998), FileDateToPicker.Value))
            End If

            ' The totals come from the vv_ counters, which FindDuplicateGroups resets and fills,
            ' so they reflect the latest grouping run.
            summary.Append(String.Format(MessageText.TotalFilesFormat, ResourceStrings.DecodeString(-1519608998), vv_TotalFiles))
            summary.Append(String.Format(MessageText.DuplicateGroupsFormat, ResourceStrings.DecodeString(-1519608998), vv_DuplicateGroups))
            summary.Append(String.Format(MessageText.DuplicateFilesFormat, ResourceStrings.DecodeString(-1519608998), vv_DuplicateFiles))

            AppHelpers.AppendLog(logTitle, summary)

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Removes every FileTable row whose folder column equals folder, ignoring case. Rows with a
    ''' null value in the checked column are kept. Rows removed before an error stay removed, and
    ''' the error is shown.
    ''' </summary>
    Private Sub RemoveRowsInFolder(ByVal folder As String)
        '---  Removing items from Grid with equal to folder
        Try
            ' The loop runs from the last row down, so RemoveAt shifts only rows that have already
            ' been visited and none are skipped.
            For row As Integer = AppHelpers.FileTable.Rows.Count - 1 To 0 Step -1
                If AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609726)) Is DBNull.Value Then
                Else

                    If UCase(AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609449))) = UCase(folder) Then

                        AppHelpers.FileTable.Rows.RemoveAt(row)


                    End If
                End If
            Next
            FillFileTypeSummaryTable(True)
            FillFolderSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception
            MessageBox.Show(Err.Description, ResourceStrings.DecodeString(-1519592585), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub RemoveRowsOfFileType(ByVal fileType As String)
        '---  Removing groups of rows from Grid with equal to fileType
        Try
            For row As Integer = AppHelpers.FileTable.Rows.Count - 1 To 0 Step -1
                If AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609726)) Is DBNull.Value Then
                Else

                    ' This compares a different column from RemoveRowsInFolder, so every row sharing
                    ' the key is removed together.
                    If UCase(AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519607918))) = UCase(fileType) Then

                        AppHelpers.FileTable.Rows.RemoveAt(row)


                    End If
                End If
            Next
            FillFileTypeSummaryTable(True)
            FillFolderSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception
            MessageBox.Show(Err.Description, ResourceStrings.DecodeString(-1519592585), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike RemoveRowsInFolder, this matches by substring. Example: folder "C:\A" removes rows in
    ''' "C:\A\B" and also in "C:\AB", because both contain "C:\A" once uppercased.
    ''' </summary>
    Private Sub RemoveRowsUnderFolder(ByVal folder As String)
        Try
            Dim rowFolder As String = String.Empty
            For row As Integer = AppHelpers.FileTable.Rows.Count - 1 To 0 Step -1
                If AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609726)) Is DBNull.Value Then
                Else

                    rowFolder = UCase(AppHelpers.FileTable.Rows(row).Item(ResourceStrings.DecodeString(-1519609449)))

                    If rowFolder.Contains(UCase(folder)) Then
                        AppHelpers.FileTable.Rows.RemoveAt(row)
                    End If

                End If
            Next
            FillFileTypeSummaryTable(True)
            FillFolderSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception
            MessageBox.Show(Err.Description, ResourceStrings.DecodeString(-1519592585), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Works on the grid rather than on FileTable directly, and reads EditedFormattedValue, so a
    ''' mark still being edited in a cell counts as well.
    ''' </summary>
    Private Sub RemoveMarkedRows()
        Try

            For row As Integer = ScanResultGrid.Rows.Count - 1 To 0 Step -1

                If UCase(Convert.ToString(ScanResultGrid.Rows(row).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)) = ResourceStrings.DecodeString(-1519608036) Then
                    ScanResultGrid.Rows.RemoveAt(row)
                End If

            Next
            FillFileTypeSummaryTable(True)
            FillFolderSummaryTable(True)
            RecalculateSelection()
        Catch ex As Exception
            MessageBox.Show(Err.Description, ResourceStrings.DecodeString(-1519592556), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#Region "Prot"

    ''' <summary>
    ''' Groups rows of dt that share a value in one column. Each value found in more than one row
    ''' gets the next group number, and its rows are copied into a new table that has dt's columns.
    ''' On cancellation or an outer error it clears FileTable and returns it in place of the groups.
    ''' </summary>
    Private Function FindDuplicateGroups(ByVal dt As DataTable, ByVal isExact As Boolean) As DataTable

        Dim sw As Stopwatch = New Stopwatch()
        sw.Start()

        Dim dv As DataView = dt.DefaultView
        ' ToTable with True yields each distinct value of that column once, so each value is
        ' looked up only once.
        Using tempTable As DataTable = dv.ToTable(True, ResourceStrings.DecodeString(-1519608063))

            vv_DuplicateFiles = 0
            vv_DuplicateGroups = 0

            Dim groupTable As DataTable = New DataTable()
            Try
                ' The archive table is emptied before grouping starts, whatever the outcome.
                AppHelpers.ArchiveTable.Rows.Clear()

                ' Copy the schema
                For Each column As DataColumn In dt.Columns
                    groupTable.Columns.Add(column.ColumnName.ToString(), column.DataType)
                Next
                Dim filter As String = String.Empty
                Dim groupNo As Integer = 0
                ' Find and fill Exactly  duplicate filenames
                For i As Integer = 0 To tempTable.Rows.Count - 1
                    ' Blocks here while the pause gate is closed, then checks for cancellation
                    ' before doing any work on the next value.
                    _pauseGate.WaitOne()
                    If SingleScanWorker.CancellationPending Then
                        IsCanceled = True
                        AppHelpers.FileTable.Clear()
                        Return AppHelpers.FileTable
                    End If

                    Dim percent As Integer = CInt((i + 1) / tempTable.Rows.Count * 100)
                    SingleScanWorker.ReportProgress(percent)

                    ' The filter is built by concatenating the value, with its single quotes
                    ' doubled so that it stays a valid string literal. If the expression is still
                    ' invalid, Select throws and that value is skipped by the inner Catch.
                    filter = ResourceStrings.DecodeString(-1519608003) & tempTable.Rows(i).Item(ResourceStrings.DecodeString(-1519608063)).ToString.Replace("'", "''") & ResourceStrings.DecodeString(-1519607979)

                    Try
                        ' Example: distinct values A, B and C occurring 3, 1 and 2 times give
                        ' group 1 with A's three rows and group 2 with C's two rows; B is skipped
                        ' because one row is not a duplicate.
                        Dim dRows As DataRow() = dt.Select(filter)

                        If dt IsNot Nothing AndAlso dRows.Length > 1 Then

                            groupNo += 1

                            For Each row As DataRow In dRows
                                ' Values are added by position, so their order must match dt's
                                ' column order: the group number goes in the first column and
                                ' dRows.Length in the next to last. Reordering dt's columns would
                                ' put values in the wrong columns.
                                groupTable.Rows.Add(groupNo, row(ResourceStrings.DecodeString(-1519607971)),
                                    row(ResourceStrings.DecodeString(-1519609677)), row(ResourceStrings.DecodeString(-1519607998)),
                                    row(ResourceStrings.DecodeString(-1519607948)), row(ResourceStrings.DecodeString(-1519609612)),
                                    row(ResourceStrings.DecodeString(-1519609449)), row(ResourceStrings.DecodeString(-1519607964)),
                                    row(ResourceStrings.DecodeString(-1519607918)), row(ResourceStrings.DecodeString(-1519607922)),
                                    row(ResourceStrings.DecodeString(-1519607899)), row(ResourceStrings.DecodeString(-1519609389)),
                                    row(ResourceStrings.DecodeString(-1519607843)), row(ResourceStrings.DecodeString(-1519607870)),
                                    row(ResourceStrings.DecodeString(-1519607818)), row(ResourceStrings.DecodeString(-1519607835)),
                                    row(ResourceStrings.DecodeString(-1519607831)), row(ResourceStrings.DecodeString(-1519608296)),
                                    row(ResourceStrings.DecodeString(-1519608310)), row(ResourceStrings.DecodeString(-1519608287)),
                                    row(ResourceStrings.DecodeString(-1519608234)), row(ResourceStrings.DecodeString(-1519608252)),
                                    dRows.Length, row(ResourceStrings.DecodeString(-1519594283)))
                            Next

                            vv_DuplicateGroups = groupNo
                            ' After each new group, 888 is reported in addition to the percentages
                            ' reported above.
                            SingleScanWorker.ReportProgress(888)

                        End If

                    Catch ex As Exception
                    End Try

                Next
                sw.Stop()

                Return groupTable
            Catch ex As Exception
                ' An error outside the per-value Try ends the whole run; the user sees it and
                ' FileTable is cleared, as on cancellation.
                MsgBox(Err.Description, MsgBoxStyle.Exclamation)
                AppHelpers.FileTable.Clear()
                Return AppHelpers.FileTable
            Finally
                groupTable.Dispose()
            End Try
        End Using
    End Function


#End Region

End Class
