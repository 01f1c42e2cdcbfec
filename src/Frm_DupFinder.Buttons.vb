Partial Public Class Frm_DupFinder

#Region "Control wiring"
    ' The controls whose job an existing routine does, joined to it.

    ' One worker serves the three scans: only the chosen mode's body runs.
    Private Sub OnScanWorkerDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ScanWorker.DoWork
        Select Case AppHelpers.RunningScanMode
            Case 1
                DoFileScanWork(sender, e)
            Case 2
                DoMusicScanWork(sender, e)
            Case 3
                DoImageScanWork(sender, e)
        End Select
    End Sub

    Private Sub OnStartScanClick(ByVal sender As Object, ByVal e As EventArgs) Handles BrowseButton.Click
        StartScan()
    End Sub

    Private Sub OnRemoveFoldersClick(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteButton.Click
        RemoveCheckedFolders()
    End Sub

    Private Sub OnStopScanClick(ByVal sender As Object, ByVal e As EventArgs) Handles OpenFolderButton.Click
        ConfirmCancelWork(ScanWorker)
    End Sub

    Private Sub OnPreviewClick(ByVal sender As Object, ByVal e As EventArgs) Handles CancelScanButton.Click
        TogglePreviewPanel()
    End Sub

    Private Sub OnScanModeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ByNameRadio.CheckedChanged, ByContentRadio.CheckedChanged, ByDateRadio.CheckedChanged
        ApplyScanMode()
    End Sub

    Private Sub OnFolderTabChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MainTabControl.SelectedIndexChanged
        UpdateEmptyHint()
    End Sub

    Private Sub OnResultsPageClick(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        GetRadioAll().Checked = True
    End Sub

    Private Sub OnActionWindowClick(ByVal sender As Object, ByVal e As EventArgs) Handles ScanButton.Click, MenuItem20.Click
        My.Forms.Frm_ActionCenter.ShowDialog()
    End Sub

    Private Sub OnSettingsClick(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteFilesButton.Click, HelpLinkLabel.LinkClicked
        ' A new dialog each time, so that it loads the stored settings afresh.
        Using settings As New Frm_AppSettings
            settings.ShowDialog(Me)
        End Using
    End Sub

    Private Sub OnMenuButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles FolderBrowseButton.Click, SelectAllFilesButton.Click, MoveFilesButton.Click
        Dim button As Control = CType(sender, Control)
        Dim menu As ContextMenuStrip = If(sender Is FolderBrowseButton, ResultsContextMenu, If(sender Is SelectAllFilesButton, ContextMenu2, ListContextMenu))
        menu.Show(button, New Point(0, button.Height))
    End Sub

    ' Keep the oldest or the newest file of each group, by creation or by modification date.
    Private Sub OnKeepByDateClick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem32.Click, MenuItem33.Click, MenuItem35.Click, MenuItem36.Click
        If sender Is MenuItem32 Then KeepOldestByCreated()
        If sender Is MenuItem33 Then KeepNewestByCreated()
        If sender Is MenuItem35 Then KeepOldestByModified()
        If sender Is MenuItem36 Then KeepNewestByModified()
        RecalculateSelection()
    End Sub

    Private Sub OnReverseSelectionClick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem37.Click
        ResetOrInvertSelection(1)
        RecalculateSelection()
    End Sub

    Private Sub OnCheckUpdateClick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27.Click
        StartWorker(CheckVersionWorker, True)
    End Sub

    Private Sub OnHelpClick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26.Click
        My.Forms.Frm_StartHelp.ShowDialog()
    End Sub

    ' The title bar's own buttons: maximise and restore, minimise, close.
    Private Sub OnMaximizeClick(ByVal sender As Object, ByVal e As EventArgs) Handles SaveReportButton.Click
        ToggleWindowState()
    End Sub

    Private Sub OnMinimizeClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExportButton.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub OnCloseClick(ByVal sender As Object, ByVal e As EventArgs) Handles OpenButton.Click
        Me.Close()
    End Sub

    Private Sub SaveSettingsOnClose(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SaveSettings(AppHelpers.DataFilePath)
    End Sub
#End Region

#Region "Export and import of the scan results"
    Private Sub OnExportResultsClick(ByVal sender As Object, ByVal e As EventArgs) Handles ClearMenuItem.Click
        Using dlg As New SaveFileDialog With {.Filter = "XML (*.xml)|*.xml"}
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
        AppHelpers.FileTable.WriteXml(path, XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>
    ''' Reads scan results written by ExportResults back into FileTable and shows them.
    ''' </summary>
    Friend Sub ImportResults(ByVal path As String)
        AppHelpers.FileTable.Rows.Clear()
        AppHelpers.FileTable.ReadXml(path)
        BindResultsAndShowFirstTab()
        FillFolderSummaryTable(True)
        FillFileTypeSummaryTable(True)
        RecalculateSelection()
        RefreshSummaryLabels(True, False)
    End Sub
#End Region

End Class
