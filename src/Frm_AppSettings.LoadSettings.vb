' Runs a settings dialog. On load it copies row 0 of a settings table into checkboxes, radio
' buttons, numeric boxes, text boxes and the Primary/Secondary font and colour fields. It also
' fills the protected-folders list from a second table, and only then takes the change baseline.
' Reset handlers return groups of controls to fixed defaults, either for the selected tab or for
' every page. OK writes back only when a change is detected, and Cancel asks before discarding
' tracked edits. The font and colour fields are shared by loading, resetting and
' ApplyFontsAndColors, which shows them in the preview controls.
Imports System.IO

Partial Public Class Frm_AppSettings
    Inherits System.Windows.Forms.Form

    'Colors and fonts

    Private Sub HighlightScanTypeGroup()

        ' The three checks are independent, so the group whose radio button is checked gets
        ' AliceBlue and the other two get White. If none of the three is checked, every group
        ' keeps its current colour.
        If Rb_AllFilesScan.Checked Then

            Grp_AllFiles.BackColor = Color.AliceBlue
            Grp_Audio.BackColor = Color.White
            Grp_Images.BackColor = Color.White
        End If

        If Rb_AudioFiles.Checked Then

            Grp_AllFiles.BackColor = Color.White
            Grp_Audio.BackColor = Color.AliceBlue
            Grp_Images.BackColor = Color.White
        End If

        If Rb_ImageFiles.Checked Then

            Grp_AllFiles.BackColor = Color.White
            Grp_Audio.BackColor = Color.White
            Grp_Images.BackColor = Color.AliceBlue
        End If


    End Sub

    Private Sub OnOkClicked(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Ok.Click
        ' Saves only when the tracker reports a difference from the baseline taken at load, or
        ' the fonts and colours were reset. The refresh flag is raised only after a real save.
        If _changeTracker.HasPendingChanges() OrElse UiChanged Then
            ' The steps run in order: save, then raise the main form's refresh flag, then close.
            ' The flag is set only on this branch, so closing with nothing changed leaves it
            ' untouched.
            SaveSettingsToTable()
            My.Forms.Frm_DupFinder.PrRefreshUIsettings = True
            Me.Close()
        Else
            Me.Close()
        End If


    End Sub

    Private Sub OnCancelClicked(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Cancel.Click

        ' Only the tracker is consulted here, not UiChanged. A font or colour reset with no
        ' tracked control change therefore closes without asking.
        If _changeTracker.HasPendingChanges() Then

            ' Yes closes and discards the edits. No leaves the dialog open with every edit intact.
            If (MsgBox(MessageText.Lang_DiscardChangesConfirm, MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, MessageText.Lang_ConfirmationMSG) = MsgBoxResult.Yes) Then

                Me.Close()
            End If
        Else
            Me.Close()
        End If


    End Sub

    Private Sub OnClearListClicked(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Clear.Click

        ' Only the list box is cleared here, after a Yes. No other list or table is touched in
        ' this handler.
        If MsgBox(MessageText.Lang_Setting_ClearListsMSG, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, MessageText.Lang_ClearListsTitle) = MsgBoxResult.Yes Then

            Lst_ProtectedFolders.Items.Clear()

        End If
    End Sub

    Private Sub OnRemoveSelectedClicked(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Remove.Click

        ' With nothing selected the handler returns before showing the confirmation box.
        If Lst_ProtectedFolders.SelectedItems.Count < 1 Then
            Exit Sub
        End If

        Try
            If MsgBox(MessageText.Lang_ConfirmDeleteListItemMSG, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, MessageText.Lang_WarningText) = MsgBoxResult.Yes Then

                ' Removes the item that SelectedItem returns. Any exception from the removal or
                ' refresh is swallowed, and the list stays as it was at that point.
                Lst_ProtectedFolders.Items.Remove(Lst_ProtectedFolders.SelectedItem)
                Lst_ProtectedFolders.Refresh()

            End If
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    Private Sub OnRestoreDefaultsClicked(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_RestoreDef.Click

        If Chk_ResetAllPages.Checked = True Then

            ' The confirmation has no title. Answering No returns before any group is reset.
            If MsgBox(ResourceStrings.DecodeString(-1519611915), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then
                Exit Sub
            End If

            ' Resets every group in turn. Execution then continues into the per-tab Select Case
            ' below, which resets the selected tab's group once more with the same fixed values.
            ResetProtectedFolders()
            ResetScanDefaults()
            ResetProgramDefaults()
            ResetFileActionDefaults()
            ResetUiDefaults()
            ResetScanTypeDefaults()

        End If


        ' Chooses the reset by the selected tab's Name. A tab whose name matches none of the cases
        ' resets nothing.
        Dim PgName As String = MainTabControl.SelectedTab.Name

        Select Case PgName

            ' This case uses the same stored string as the table name read in
            ' LoadSettingsFromTable to fill the protected-folders list.
            Case ResourceStrings.DecodeString(-1519612968)

                ResetProtectedFolders()

            ' This one tab holds two groups, so both the scan defaults and the program defaults
            ' are reset.
            Case ResourceStrings.DecodeString(-1519608442)

                ResetScanDefaults()
                ResetProgramDefaults()

            Case ResourceStrings.DecodeString(-1519614509)

                ResetFileActionDefaults()

            Case ResourceStrings.DecodeString(-1519613560)

                ResetUiDefaults()

            Case ResourceStrings.DecodeString(-1519615602)

                ResetScanTypeDefaults()


        End Select
    End Sub

    Private Sub ResetUiDefaults()

        ' Copies the AppHelpers default styles into the four font and colour fields that
        ' ApplyFontsAndColors and the save read.
        PrimaryColor = AppHelpers.NormalBackColor
        SecondaryColor = AppHelpers.SelectedBackColor
        PrimaryFont = AppHelpers.RegularFont
        SecondaryFont = AppHelpers.StrikeoutFont

        PrimaryForeColor = AppHelpers.TextColor
        SecondaryForeColor = AppHelpers.DisabledColor

        ' Raising UiChanged lets OnOkClicked save these style values even when the tracker reports
        ' no pending change.
        UiChanged = True

        ApplyFontsAndColors()
        RefreshRowStyles()

    End Sub

    ''' <summary>
    ''' Fixed defaults: three protections on, deleting empty folders off.
    ''' </summary>
    Private Sub ResetFileActionDefaults()

        Chk_ProtectSystemFolders.Checked = True
        Chk_DeleteToRecycleBin.Checked = True
        Chk_ColorProccessedFiles.Checked = True
        Chk_DeleteEmptyFolders.Checked = False

    End Sub

    ''' <summary>
    ''' Every scan filter defaults to on.
    ''' </summary>
    Private Sub ResetScanDefaults()

        Chk_ScanSubfolders.Checked = True
        Chk_DoNotScanRecycleBin.Checked = True
        Chk_SkipTmpFiles.Checked = True
        Chk_SkipZeroFiles.Checked = True
        Chk_SkipSystemFiles.Checked = True
        Chk_SkipHiddenFiles.Checked = True

    End Sub

    Private Sub ResetProgramDefaults()

        Chk_ConfirmOnExit.Checked = False
        Chk_AutoUpdateCheck.Checked = True
        Chk_StartHelp.Checked = True
        Chk_MaximizeWindow.Checked = False
        Chk_MinimizeWhileScanning.Checked = False
        Chk_SaveUserSetting.Checked = True
        Chk_LoadUserSettings.Checked = True

    End Sub

    Private Sub ResetScanTypeDefaults()

        ' Selects the all-files scan type. HighlightScanTypeGroup is not called here, so the group
        ' colours stay as they were until it runs again.
        Rb_AllFilesScan.Checked = True
        Chk_DupFileSize.Checked = False
        Chk_DupCRC.Checked = True
        Chk_DupSimilar_FileName.Checked = False
        Chk_DupExtention.Checked = False
        Chk_ImageSimilarity.Checked = True
        Chk_SameAspectRatio.Checked = False
        Chk_SameResolution.Checked = False
        Chk_ImageSameName.Checked = False
        ' Both music radio buttons are set explicitly, so the pair ends in a known state whatever
        ' it held before.
        Rb_Music_Data.Checked = True
        Rb_Tags_Properties.Checked = False
        Chk_ByAlbum.Checked = True
        Chk_ByTitle.Checked = False
        Chk_ByArtist.Checked = True
        Chk_MusicFileName.Checked = False

        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the value lies outside
        ' Minimum..Maximum, so 85 must fall within the control's range.
        Num_ImageSimilarity.Value = 85

    End Sub

    Private Sub ResetProtectedFolders()

        Try

            ' The list is cleared first so the defaults replace the current entries instead of
            ' adding to them.
            Lst_ProtectedFolders.Items.Clear()

            For Each folderPath As String In AppConstants._specialFolderPaths
                ' Zero-length paths are skipped, so only non-empty entries reach the list.
                If folderPath.Length > 0 Then
                    Lst_ProtectedFolders.Items.Add(folderPath)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ShowHelpOnF1(ByVal sender As Object, ByVal e As HelpEventArgs) Handles Me.HelpRequested

        ' Starts the target named by the stored string and returns at once, without waiting for
        ' the started process.
        Dim Pr As New Process
        Pr.StartInfo.FileName = ResourceStrings.DecodeString(-1519612358)
        Pr.Start()

    End Sub

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Loading runs first so the controls hold the stored values before the previews, the
        ' tracker baseline and the highlighting are built from them.
        LoadSettingsFromTable()

        For Each x As TabPage In MainTabControl.TabPages
            x.BackColor = Color.White

        Next

        ' The sample grid is rebuilt from scratch on each load. The first cell alternates False
        ' and True, and each pair of rows shares its second and fourth cells, so each pair shows
        ' one row in each state.
        Dgv_SampleRows.Rows.Clear()
        Dgv_SampleRows.Rows.Add(False, ResourceStrings.DecodeString(-1519612315), ResourceStrings.DecodeString(-1519612307), ResourceStrings.DecodeString(-1519612271))
        Dgv_SampleRows.Rows.Add(True, ResourceStrings.DecodeString(-1519612315), ResourceStrings.DecodeString(-1519612283), ResourceStrings.DecodeString(-1519612271))
        Dgv_SampleRows.Rows.Add(False, ResourceStrings.DecodeString(-1519612279), ResourceStrings.DecodeString(-1519612239), ResourceStrings.DecodeString(-1519612251))
        Dgv_SampleRows.Rows.Add(True, ResourceStrings.DecodeString(-1519612279), ResourceStrings.DecodeString(-1519612247), ResourceStrings.DecodeString(-1519612251))

        ' Shows the loaded fonts and colours in the sample labels, colour buttons and sample grid.
        ApplyFontsAndColors()

        ' The tracker is created only after every control has its loaded value. Those loaded
        ' values therefore form the baseline, and loading itself does not count as a pending
        ' change.
        _changeTracker = New FormTracker(Me)
        _changeTracker.CommitChanges()
        HighlightScanTypeGroup()

        ' When AppHelpers.ShowAlerts is set, the dialog opens on the second tab (index 1) instead
        ' of the designer's default tab.
        If AppHelpers.ShowAlerts Then

            MainTabControl.SelectedIndex = 1

        End If


    End Sub

    ''' <summary>
    ''' Used both at load and after a UI reset. It copies the four style fields to the preview
    ''' labels and colour buttons, then restyles the sample grid.
    ''' </summary>
    Private Sub ApplyFontsAndColors()
        lbl_RowFontSample.Font = PrimaryFont
        lbl_RowFontSample.ForeColor = PrimaryForeColor
        lbl_SelectedRowFontSample.Font = SecondaryFont
        lbl_SelectedRowFontSample.ForeColor = SecondaryForeColor
        Btn_Color1.BackColor = PrimaryColor
        Btn_Color2.BackColor = SecondaryColor


        RefreshRowStyles()

    End Sub

    ''' <summary>
    ''' Every value comes from row 0 of one table. The whole body sits in a single Try with an empty
    ''' Catch. A missing table, an empty table, a DBNull or a failed conversion stops loading at
    ''' that column. Every control after it keeps its designer value, and the error is shown.
    ''' </summary>
    Private Sub LoadSettingsFromTable()

        Try

            Chk_ConfirmOnExit.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612195)))
            Chk_AutoUpdateCheck.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612213)))
            Chk_StartHelp.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612189)))

            Chk_ColorProccessedFiles.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612643)))
            Chk_DeleteEmptyFolders.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519609347)))
            Chk_DeleteToRecycleBin.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519608149)))

            Chk_DoNotScanRecycleBin.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612636)))
            Chk_SkipHiddenFiles.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612584)))

            Chk_LoadUserSettings.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612558)))
            Chk_MaximizeWindow.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612566)))
            Chk_MinimizeWhileScanning.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612536)))
            Chk_ProtectSystemFolders.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519609834)))
            Chk_SaveUserSetting.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612511)))

            Chk_ScanSubfolders.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612475)))
            Chk_SkipSystemFiles.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612430)))
            Chk_SkipTmpFiles.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612910)))
            Chk_SkipZeroFiles.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612919)))
            Chk_MaintainFoldersStructur.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519609684)))


            ' Fonts are stored as text: the cell's ToString is passed to AppHelpers.StringToFont.
            ' A DBNull cell gives an empty string here instead of failing at this line.
            PrimaryFont = AppHelpers.StringToFont(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612889)).ToString)
            SecondaryFont = AppHelpers.StringToFont(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612882)).ToString)

            ' Colours are stored as packed ARGB integers. For example, a stored -1 goes through
            ' CInt and FromArgb to alpha, red, green and blue all 255, which is opaque white.
            PrimaryColor = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612847))))
            SecondaryColor = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612840))))

            PrimaryForeColor = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612861))))
            SecondaryForeColor = Color.FromArgb(CInt(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612811))))

            ' CDec followed by the NumericUpDown setter. A stored value outside the control's
            ' range throws, and loading stops here.
            Num_ImageSimilarity.Value = CDec(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612801)))

            Num_Similar_FilesR.Value = CDec(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612777)))

            Chk_DupFileSize.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612790)))
            Chk_DupSimilar_FileName.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612764)))
            Chk_DupCRC.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612714)))
            Chk_DupExtention.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612731)))

            Chk_ByAlbum.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612686)))
            Chk_ByTitle.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519612701)))
            Chk_ByArtist.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602928)))
            Chk_MusicFileName.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602944)))

            Rb_Music_Data.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602887)))
            Rb_Tags_Properties.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602858)))

            Chk_ImageSimilarity.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602877)))
            Chk_SameResolution.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602817)))
            Chk_SameAspectRatio.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602838)))
            Chk_ImageSameName.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602810)))

            ' Only the stored values 1, 2 and 3 are handled. Any other value leaves the three
            ' radio buttons as they were, and HighlightScanTypeGroup then changes nothing.
            Select Case AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602753))

                ' Each case sets all three buttons explicitly, so exactly one is left checked.
                Case 1

                    Rb_AllFilesScan.Checked = True
                    Rb_AudioFiles.Checked = False
                    Rb_ImageFiles.Checked = False

                Case 2

                    Rb_AllFilesScan.Checked = False
                    Rb_AudioFiles.Checked = True
                    Rb_ImageFiles.Checked = False


                Case 3

                    Rb_AllFilesScan.Checked = False
                    Rb_AudioFiles.Checked = False
                    Rb_ImageFiles.Checked = True

            End Select

            Chk_AppLog.Checked = CBool(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602776)))

            ' CStr of a DBNull cell throws, which ends loading here.
            Txt_AppLogFile.Text = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602727)))

            ' A missing log file is created now, so a failure shows up at load instead of at the
            ' first write.
            If File.Exists(Txt_AppLogFile.Text) = False Then

                Try
                    ' File.Create returns an open stream, and Dispose closes it at once so the new
                    ' empty file is not left locked. An empty path also fails here:
                    ' File.Exists("") is False and File.Create("") throws.
                    File.Create(Txt_AppLogFile.Text).Dispose()
                Catch ex As Exception
                    ' On failure, logging is switched off and the path is cleared in both the
                    ' dialog and the table row. The disabled state is kept in the dataset even if
                    ' the dialog is cancelled.
                    Chk_AppLog.Checked = False
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602776)) = False

                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519602727)) = String.Empty
                    Txt_AppLogFile.Text = String.Empty

                End Try


            End If

            ' The prefix, suffix and backup folder go into the shared AppConstants fields as well
            ' as the text boxes. The shared values change at load, whatever button later closes
            ' the dialog.
            AppConstants._renamePrefix = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519584917)))
            Txt_Prefix.Text = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519584917)))

            AppConstants._renameSuffix = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519584872)))
            Txt_Suffix.Text = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519584872)))

            AppConstants._backupFolder = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519584887)))
            Txt_BackupFolder.Text = CStr(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0).Item(ResourceStrings.DecodeString(-1519584887)))

            'display items for search in box

            Lst_ProtectedFolders.Items.Clear()

            ' Reads column 0 of every row in the second table. An empty table skips the loop (0 To
            ' -1), and a DBNull cell adds an empty string through ToString.
            For i As Integer = 0 To AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Count - 1
                Lst_ProtectedFolders.Items.Add(AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows(i).Item(0).ToString)
            Next

            ' These four boxes are enabled only when Rb_Music_Data is unchecked. This is evaluated
            ' here at load only.
            Chk_ByAlbum.Enabled = Not Rb_Music_Data.Checked
            Chk_ByArtist.Enabled = Not Rb_Music_Data.Checked
            Chk_ByTitle.Enabled = Not Rb_Music_Data.Checked
            Chk_MusicFileName.Enabled = Not Rb_Music_Data.Checked

        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught, so the user sees why
            ' loading stopped.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
