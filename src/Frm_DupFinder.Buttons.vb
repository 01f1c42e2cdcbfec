Partial Public Class Frm_DupFinder

#Region "Control wiring"
    ' The controls whose job an existing routine does, joined to it.

    ' One worker serves the three scans: only the chosen mode's body runs.
    Private Sub OnScanWorkerDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SingleScanWorker.DoWork
        ' RunningScanMode is read on the worker thread when DoWork runs, so it must be set before
        ' the worker starts. Values 1, 2 and 3 pick the file, music and image scan, and any other
        ' value runs no body, so the worker completes with no work.
        Select Case AppHelpers.RunningScanMode
            Case 1
                DoFileScanWork(sender, e)
            Case 2
                DoMusicScanWork(sender, e)
            Case 3
                DoImageScanWork(sender, e)
        End Select
    End Sub

    Private Sub OnStartScanClick(ByVal sender As Object, ByVal e As EventArgs) Handles StartScanButton.Click
        StartScan()
    End Sub

    Private Sub OnRemoveFoldersClick(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveSelectedButton.Click
        RemoveCheckedFolders()
    End Sub

    Private Sub OnStopScanClick(ByVal sender As Object, ByVal e As EventArgs) Handles StopScanButton.Click
        ' The same worker that runs all three scan modes is the one passed here, so one button
        ' stops whichever scan is running.
        ConfirmCancelWork(SingleScanWorker)
    End Sub

    Private Sub OnPreviewClick(ByVal sender As Object, ByVal e As EventArgs) Handles PreviewFilesButton.Click
        TogglePreviewPanel()
    End Sub

    Private Sub OnScanModeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AllFileTypesRadio.CheckedChanged, ImageFilesRadio.CheckedChanged, AudioFilesRadio.CheckedChanged
        ' Switching radios raises CheckedChanged on both the one being cleared and the one being
        ' set, so ApplyScanMode runs twice per switch and must give the same result either way.
        ApplyScanMode()
    End Sub

    Private Sub OnFolderTabChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FoldersTabControl.SelectedIndexChanged
        UpdateEmptyHint()
    End Sub

    Private Sub OnResultsPageClick(ByVal sender As Object, ByVal e As EventArgs) Handles FixButton.Click
        ' Setting Checked to True raises ResolveRadio's CheckedChanged only if it was not already
        ' checked, so a second click has no effect.
        ResolveRadio.Checked = True
    End Sub

    Private Sub OnActionWindowClick(ByVal sender As Object, ByVal e As EventArgs) Handles ResolveDuplicatesButton.Click, FileActionsMenuItem.Click
        ' My.Forms keeps one default instance, and a form closed after ShowDialog is hidden, not
        ' disposed. Its state therefore persists between openings, unlike the settings dialog
        ' below.
        My.Forms.Frm_ActionCenter.ShowDialog()
    End Sub

    Private Sub OnSettingsClick(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsButton.Click, SettingsLinkLabel.LinkClicked
        ' A new dialog each time, so that it loads the stored settings afresh.
        Using settings As New Frm_AppSettings
            ' Me is passed as owner, so the dialog stays above this form while open.
            settings.ShowDialog(Me)
        End Using
    End Sub

    Private Sub OnMenuButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles ManageScanResultButton.Click, DuplicateSelectionButton.Click, HelpButton2.Click
        Dim button As Control = CType(sender, Control)
        ' Any sender other than the first two buttons gets HelpMenu, which is what HelpButton2
        ' relies on.
        Dim menu As ContextMenuStrip = If(sender Is ManageScanResultButton, ImportExportListMenu, If(sender Is DuplicateSelectionButton, DuplicateSelectionMenu, HelpMenu))
        ' The point is in the button's own coordinates, so the menu opens flush under its left
        ' edge.
        menu.Show(button, New Point(0, button.Height))
    End Sub

    ' Keep the oldest or the newest file of each group, by creation or by modification date.
    Private Sub OnKeepByDateClick(ByVal sender As Object, ByVal e As EventArgs) Handles KeepOldestFilesMenuItem.Click, KeepNewestFilesMenuItem.Click, KeepOldestModifiedFilesMenuItem.Click, KeepNewestModifiedFilesMenuItem.Click
        ' Only one of these tests can match, since sender is a single menu item, and
        ' RecalculateSelection then runs once whatever rule applied.
        If sender Is KeepOldestFilesMenuItem Then KeepOldestByCreated()
        If sender Is KeepNewestFilesMenuItem Then KeepNewestByCreated()
        If sender Is KeepOldestModifiedFilesMenuItem Then KeepOldestByModified()
        If sender Is KeepNewestModifiedFilesMenuItem Then KeepNewestByModified()
        RecalculateSelection()
    End Sub

    Private Sub OnReverseSelectionClick(ByVal sender As Object, ByVal e As EventArgs) Handles ReverseSelectionMenuItem.Click
        ResetOrInvertSelection(1)
        RecalculateSelection()
    End Sub

    Private Sub OnCheckUpdateClick(ByVal sender As Object, ByVal e As EventArgs) Handles CheckForUpdateMenuItem.Click
        StartWorker(CheckNewVersionWorker, True)
    End Sub

    Private Sub OnHelpClick(ByVal sender As Object, ByVal e As EventArgs) Handles HelpMenuItem.Click
        My.Forms.Frm_StartHelp.ShowDialog()
    End Sub

    ' The title bar's own buttons: maximise and restore, minimise, close.
    Private Sub OnMaximizeClick(ByVal sender As Object, ByVal e As EventArgs) Handles RestoreButton.Click
        ToggleWindowState()
    End Sub

    Private Sub OnMinimizeClick(ByVal sender As Object, ByVal e As EventArgs) Handles MinimizeButton.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub OnCloseClick(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        ' Close raises FormClosing, so this path also saves the settings through
        ' SaveSettingsOnClose.
        Me.Close()
    End Sub

    Private Sub SaveSettingsOnClose(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' SaveSettings writes only when its stored flag is True and turns any failure into a
        ' message, so closing always goes on.
        SaveSettings(AppHelpers.DataFilePath)
    End Sub
#End Region

#Region "Export and import of the scan results"
    Private Sub OnExportResultsClick(ByVal sender As Object, ByVal e As EventArgs) Handles ClearMenuItem.Click
        Using dlg As New SaveFileDialog With {.Filter = "XML (*.xml)|*.xml"}
            ' Cancelling the dialog writes nothing.
            If dlg.ShowDialog() = DialogResult.OK Then ExportResults(dlg.FileName)
        End Using
    End Sub

    Private Sub OnImportResultsClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExportMenuItem.Click
        Using dlg As New OpenFileDialog With {.Filter = "XML (*.xml)|*.xml"}
            If dlg.ShowDialog() = DialogResult.OK Then ImportResults(dlg.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the scan results (FileTable) with their schema to the file.
    ''' </summary>
    Friend Sub ExportResults(ByVal path As String)
        ' Embedding the schema lets ReadXml restore column names and types from the same file.
        AppHelpers.FileTable.WriteXml(path, XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>
    ''' Reads scan results written by ExportResults back into FileTable and shows them.
    ''' </summary>
    Friend Sub ImportResults(ByVal path As String)
        ' Rows are cleared first so imported rows replace the current results instead of joining
        ' them. The columns stay as they are.
        AppHelpers.FileTable.Rows.Clear()
        ' There is no Try here, so a file ReadXml cannot read throws out of this method after the
        ' rows were cleared, leaving FileTable empty and skipping the refresh steps below.
        AppHelpers.FileTable.ReadXml(path)
        ' The grid is bound to the new rows first, then the folder and type summaries, selection
        ' totals and labels are rebuilt from them.
        BindResultsAndShowFirstTab()
        FillFolderSummaryTable(True)
        FillFileTypeSummaryTable(True)
        RecalculateSelection()
        RefreshSummaryLabels(True, False)
    End Sub
#End Region

End Class
