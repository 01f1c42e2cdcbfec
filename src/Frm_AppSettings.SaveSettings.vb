' Copies the settings controls into the first row of one table in AppHelpers.AppDataSet, and
' mirrors the rename prefix, rename suffix and backup folder into AppConstants fields. The
' remaining handlers fill the text boxes and the protected-folder list through folder, file, font
' and color dialogs. They also filter keystrokes and create a missing folder or log file when
' asked. Font and color choices are held in PrimaryColor, SecondaryColor, PrimaryFont,
' SecondaryFont and their fore colors. Each change repaints the sample grid through
' RefreshRowStyles and calls _changeTracker.SetForceDirty, and SaveSettingsToTable later
' serializes those same fields. PromptSaveOnClose asks _changeTracker whether changes are pending
' before committing them.
Partial Public Class Frm_AppSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every write targets Rows(0) of the same table, so that table must already hold a row with
    ''' every named column. Check boxes and radios store their Checked Boolean, and the numeric
    ''' up-downs store their Decimal Value. After the main settings, the method rewrites the
    ''' protected-folder table in full.
    ''' </summary>
    Private Sub SaveSettingsToTable()
        Try
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612195)) = Chk_ConfirmOnExit.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612213)) = Chk_AutoUpdateCheck.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612189)) = Chk_StartHelp.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612643)) = Chk_ColorProccessedFiles.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519609347)) = Chk_DeleteEmptyFolders.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519608149)) = Chk_DeleteToRecycleBin.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612636)) = Chk_DoNotScanRecycleBin.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612584)) = Chk_SkipHiddenFiles.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612558)) = Chk_LoadUserSettings.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612566)) = Chk_MaximizeWindow.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612536)) = Chk_MinimizeWhileScanning.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519609834)) = Chk_ProtectSystemFolders.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612511)) = Chk_SaveUserSetting.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612475)) = Chk_ScanSubfolders.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612430)) = Chk_SkipSystemFiles.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612910)) = Chk_SkipTmpFiles.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612919)) = Chk_SkipZeroFiles.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519609684)) = Chk_MaintainFoldersStructur.Checked
            ' The culture comes from AppHelpers.SavedUiCultureName rather than from a control on
            ' this form.
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602742)) = AppHelpers.SavedUiCultureName
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612790)) = Chk_DupFileSize.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612764)) = Chk_DupSimilar_FileName.Checked
            ' This column is always written False, whatever the form shows.
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602689)) = False
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612714)) = Chk_DupCRC.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612731)) = Chk_DupExtention.Checked
            ' These four are saved from Checked even while OnMusicDataChanged has them disabled.
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612686)) = Chk_ByAlbum.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612701)) = Chk_ByTitle.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602928)) = Chk_ByArtist.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602944)) = Chk_MusicFileName.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602887)) = Rb_Music_Data.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602858)) = Rb_Tags_Properties.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602877)) = Chk_ImageSimilarity.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602817)) = Chk_SameResolution.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602838)) = Chk_SameAspectRatio.Checked
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602810)) = Chk_ImageSameName.Checked

            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612801)) = Num_ImageSimilarity.Value
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612777)) = Num_Similar_FilesR.Value


            ' Scan type is encoded as a number. The default is 1, Rb_AudioFiles gives 2 and
            ' Rb_ImageFiles gives 3. With Rb_AllFilesScan checked neither test holds, so 1 is
            ' stored. The image test runs last, so if both tested radios read Checked, 3 wins.
            Dim n As Integer = 1
            If Rb_AudioFiles.Checked Then n = 2
            If Rb_ImageFiles.Checked Then n = 3
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602753)) = n


            ' The column was already set from Num_ImageSimilarity above. When this option is
            ' unchecked the column keeps that earlier value rather than being cleared.
            If Chk_ImageSimilarity.Checked Then
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612801)) = Num_ImageSimilarity.Value
            End If

            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612777)) = Num_Similar_FilesR.Value

            ' Colors are stored as the decimal string of the signed 32-bit ARGB value, so opaque
            ' white (&HFFFFFFFF) becomes "-1". Reading one back needs an Integer parse followed by
            ' Color.FromArgb.
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612847)) = PrimaryColor.ToArgb.ToString
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612840)) = SecondaryColor.ToArgb.ToString
            ' The stored font text is whatever AppHelpers.FontToString produces, so reading it
            ' back depends on that helper's format.
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612889)) = AppHelpers.FontToString(PrimaryFont)
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612882)) = AppHelpers.FontToString(SecondaryFont)
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612861)) = PrimaryForeColor.ToArgb.ToString
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519612811)) = SecondaryForeColor.ToArgb.ToString
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602776)) = Chk_AppLog.Checked

            ' The log path is stored only if the file exists or can be created empty here. If
            ' creation fails, the option written just above from Chk_AppLog is overwritten with
            ' False and the path is stored as empty.
            If IO.File.Exists(Txt_AppLogFile.Text) = False Then
                Try
                    ' File.Create returns an open FileStream. Closing it at once leaves an empty
                    ' file that is not held open by this form.
                    IO.File.Create(Txt_AppLogFile.Text).Close()
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727)) = Txt_AppLogFile.Text

                Catch ex As Exception
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602776)) = False
                    AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727)) = String.Empty

                    ' Exit Try leaves only the inner Try, so saving continues with the prefix
                    ' below and a bad log path does not stop the remaining settings.
                    Exit Try
                End Try
            Else
                ' An existing file is stored as typed, with no test that it can be written.
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519602727)) = Txt_AppLogFile.Text
            End If

            ' The prefix, suffix and backup folder go into the live AppConstants fields as well as
            ' the table, so code reading those fields sees the new values immediately. The suffix
            ' and folder columns are filled from the AppConstants fields just assigned, which hold
            ' the same text.
            AppConstants._renamePrefix = Me.Txt_Prefix.Text
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519584917)) = Me.Txt_Prefix.Text
            AppConstants._renameSuffix = Me.Txt_Suffix.Text
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519584872)) = AppConstants._renameSuffix

            AppConstants._backupFolder = Me.Txt_BackupFolder.Text
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)(ResourceStrings.DecodeString(-1519584887)) = AppConstants._backupFolder

            ' The folder table is rebuilt from Lst_ProtectedFolders in display order. An empty list leaves it
            ' with no rows. Each row gets the item text as its first value.
            AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Clear()
            For i As Integer = 0 To Me.Lst_ProtectedFolders.Items.Count - 1
                ' Items added by AddFolderToList are path strings, so ToString yields the path
                ' unchanged. A ListEntry item would contribute its DisplayName.
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968)).Rows.Add(Me.Lst_ProtectedFolders.Items(i).ToString)
            Next


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Paths are appended with no duplicate check, so choosing the same folder twice yields two
    ''' list items and two table rows on the next save. Cancel leaves the list unchanged.
    ''' </summary>
    Private Sub AddFolderToList(sender As System.Object, e As System.EventArgs) Handles Btn_Add.Click
        Try

            Dim fd As New System.Windows.Forms.FolderBrowserDialog

            fd.RootFolder = System.Environment.SpecialFolder.Desktop
            fd.SelectedPath = ResourceStrings.DecodeString(-1519602711)
            fd.Description = MessageText.ChooseFolderToSkip()

            If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.Lst_ProtectedFolders.Items.Add(fd.SelectedPath)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only OK changes the text box, and the dialog returns a folder that already exists.
    ''' </summary>
    Private Sub BrowseBackupFolder(sender As System.Object, e As System.EventArgs) Handles Btn_Browes.Click

        Dim FD As New FolderBrowserDialog
        If FD.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Txt_BackupFolder.Text = FD.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' A missing backup folder is created only if the user says Yes. Answering No, or a failed
    ''' create, clears the text box, so it never keeps a path to a folder that does not exist.
    ''' </summary>
    Private Sub CreateBackupFolder(sender As System.Object, e As System.EventArgs) Handles Txt_BackupFolder.Leave
        ' Leave fires on every loss of focus, so an empty box also fails this test and triggers
        ' the prompt. Answering Yes then makes CreateDirectory throw on the empty path, and the
        ' Catch sets the text to empty again.
        If Not IO.Directory.Exists(Txt_BackupFolder.Text) Then
            If MsgBox(MessageText.FolderMissingCreateIt(), MsgBoxStyle.Critical Or MsgBoxStyle.YesNo) = vbYes Then
                Try
                    IO.Directory.CreateDirectory(Txt_BackupFolder.Text)
                Catch ex As Exception
                    Txt_BackupFolder.Text = String.Empty

                    Exit Try
                End Try
            Else
                Txt_BackupFolder.Text = String.Empty

            End If
        End If
    End Sub

    ''' <summary>
    ''' Backspace (character code 8) always passes so text can still be deleted. Any character found
    ''' in _invalidNameChars is swallowed by setting Handled.
    ''' </summary>
    Private Sub SuppressExcludedPrefixChars(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Prefix.KeyPress
        Try
            If Microsoft.VisualBasic.Asc(e.KeyChar) = 8 Then
                Exit Sub
            End If

            ' The loop stops at the first matching element. If none matches, Handled stays False
            ' and the character is typed. Matching is exact character equality, so case matters
            ' for letters.
            For Each elem In AppConstants._invalidNameChars
                If e.KeyChar = elem Then
                    e.Handled = True
                    Exit Try
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same rule as the prefix handler: backspace always passes, and any character in
    ''' _invalidNameChars is blocked.
    ''' </summary>
    Private Sub SuppressExcludedSuffixChars(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Suffix.KeyPress
        Try
            If Microsoft.VisualBasic.Asc(e.KeyChar) = 8 Then
                Exit Sub
            End If

            For Each elem In AppConstants._invalidNameChars
                If e.KeyChar = elem Then
                    e.Handled = True
                    Exit Try
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A SaveFileDialog lets the user name a file that does not exist yet. SaveSettingsToTable or
    ''' OpenLogFile creates it later.
    ''' </summary>
    Private Sub BrowseLogFile(sender As System.Object, e As System.EventArgs) Handles Btn_ChooseAppLog.Click
        Dim FD As New System.Windows.Forms.SaveFileDialog
        FD.Filter = MessageText.LogFileFilter()
        If FD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Txt_AppLogFile.Text = FD.FileName
        End If
    End Sub

    ''' <summary>
    ''' Reads the path from the text box rather than the saved setting, so an unsaved edit is used.
    ''' A missing file is first created empty so the shell has something to open.
    ''' </summary>
    Private Sub OpenLogFile(sender As System.Object, e As System.EventArgs) Handles Btn_ReadAppLog.Click

        Dim LogFilepath As String = Txt_AppLogFile.Text

        Try
            If IO.File.Exists(LogFilepath) = False Then IO.File.Create(LogFilepath).Close()

            Dim NextProc As New Diagnostics.ProcessStartInfo
            With NextProc

                .FileName = LogFilepath
                ' With UseShellExecute the path is handed to the shell, which opens it with the
                ' program associated with its extension.
                .UseShellExecute = True

            End With

            Process.Start(NextProc)
        Catch ex As Exception
            ' A failure to create the file or to launch reaches this message. The error text is
            ' shown, followed by the stored suffix.
            MsgBox(Err.Description & ResourceStrings.DecodeString(-1519608998), MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The dialog is seeded with the current font and fore color, and ShowColor lets the user edit
    ''' the color too. Any result other than Cancel applies both values. The sample label is updated
    ''' and the grid repainted, then UiChanged is set and _changeTracker is forced dirty, the same
    ''' object PromptSaveOnClose queries.
    ''' </summary>
    Private Sub ChoosePrimaryFont(sender As System.Object, e As System.EventArgs) Handles Btn_Font1.Click

        Dim Fd As New FontDialog
        Fd.ShowColor = True
        Fd.Font = PrimaryFont
        Fd.Color = PrimaryForeColor
        If Fd.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PrimaryFont = Fd.Font
            PrimaryForeColor = Fd.Color
            lbl_RowFontSample.Text = MessageText.SampleText()
            lbl_RowFontSample.Font = PrimaryFont
            lbl_RowFontSample.ForeColor = PrimaryForeColor
            RefreshRowStyles()
            UiChanged = True
            _changeTracker.SetForceDirty(True)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ChoosePrimaryFont for the second font. RefreshRowStyles applies that font to rows
    ''' whose check cell matches the stored text.
    ''' </summary>
    Private Sub ChooseSecondaryFont(sender As System.Object, e As System.EventArgs) Handles Btn_Font2.Click
        Dim Fd As New FontDialog
        Fd.ShowColor = True
        Fd.Font = SecondaryFont
        Fd.Color = SecondaryForeColor

        If Fd.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            SecondaryFont = Fd.Font
            SecondaryForeColor = Fd.Color
            lbl_SelectedRowFontSample.Text = MessageText.SampleText()
            lbl_SelectedRowFontSample.Font = SecondaryFont
            lbl_SelectedRowFontSample.ForeColor = SecondaryForeColor
            UiChanged = True
            RefreshRowStyles()
            _changeTracker.SetForceDirty(True)
        End If
    End Sub

    ''' <summary>
    ''' The button's BackColor serves as the color swatch and seeds the dialog. The button and
    ''' PrimaryColor are set together, so they stay equal, and SaveSettingsToTable stores the field
    ''' as ARGB.
    ''' </summary>
    Private Sub ChoosePrimaryColor(sender As System.Object, e As System.EventArgs) Handles Btn_Color1.Click

        Dim fd As New ColorDialog
        fd.Color = Btn_Color1.BackColor
        If fd.ShowDialog <> DialogResult.Cancel Then
            Btn_Color1.BackColor = fd.Color

            PrimaryColor = fd.Color
            UiChanged = True
            RefreshRowStyles()
            _changeTracker.SetForceDirty(True)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ChoosePrimaryColor for Btn_Color2 and SecondaryColor.
    ''' </summary>
    Private Sub ChooseSecondaryColor(sender As System.Object, e As System.EventArgs) Handles Btn_Color2.Click
        Dim fd As New ColorDialog
        fd.Color = Btn_Color2.BackColor
        If fd.ShowDialog <> DialogResult.Cancel Then
            Btn_Color2.BackColor = fd.Color
            SecondaryColor = fd.Color
            UiChanged = True
            RefreshRowStyles()
            _changeTracker.SetForceDirty(True)
        End If
    End Sub

    ''' <summary>
    ''' Bands the sample grid by its group column and picks each row's font from its check cell. Row
    ''' 0 starts with PrimaryColor, and each following row inherits the previous color, which flips
    ''' whenever the group value changes.
    ''' </summary>
    Private Sub RefreshRowStyles()
        Try
            Dim col As Color = PrimaryColor
            ' This line throws when the grid has no rows. The Catch then ends the method with
            ' nothing styled.
            Dgv_SampleRows.Rows(0).DefaultCellStyle.BackColor = col
            Dgv_SampleRows.Rows(0).DefaultCellStyle.BackColor = col
            For i = 0 To Dgv_SampleRows.Rows.Count - 1

                If i < Dgv_SampleRows.Rows.Count - 1 Then

                    ' Val reads the leading number of the cell text and gives 0 for empty or
                    ' non-numeric text, so such rows compare as one group.
                    Dim thisGroup As Double = Val(Dgv_SampleRows.Rows(i).Cells(ResourceStrings.DecodeString(-1519609491)).Value)
                    Dim nextGroup As Double = Val(Dgv_SampleRows.Rows(i + 1).Cells(ResourceStrings.DecodeString(-1519609491)).Value)

                    ' For group values 1, 1, 2, 2, 3 the rows get Primary, Primary, Secondary,
                    ' Secondary, Primary. If both colors are equal, the comparison always matches
                    ' PrimaryColor and every row looks the same.
                    If thisGroup <> nextGroup Then
                        If col = PrimaryColor Then
                            col = SecondaryColor
                        Else
                            col = PrimaryColor
                        End If
                    End If

                    Dgv_SampleRows.Rows(i + 1).DefaultCellStyle.BackColor = col
                End If

                ' EditedFormattedValue includes an edit still in progress, so a box the user has
                ' just clicked counts before it is committed. UCase applies only to the cell text,
                ' so the stored comparison string must already be upper case to match.
                Dim checkText As String = Convert.ToString(Dgv_SampleRows.Rows(i).Cells(ResourceStrings.DecodeString(-1519609726)).EditedFormattedValue)

                If UCase(checkText) = ResourceStrings.DecodeString(-1519608036) Then
                    Dgv_SampleRows.Rows(i).DefaultCellStyle.Font = SecondaryFont
                    Dgv_SampleRows.Rows(i).DefaultCellStyle.ForeColor = SecondaryForeColor

                Else
                    Dgv_SampleRows.Rows(i).DefaultCellStyle.Font = PrimaryFont
                    Dgv_SampleRows.Rows(i).DefaultCellStyle.ForeColor = PrimaryForeColor
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause and an empty body, so invoking it has no effect.
    ''' </summary>
    Private Sub OnPlaceholderEvent(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The checked radio is drawn blue and an unchecked one black, then the scan-type group
    ''' highlight is reapplied to match.
    ''' </summary>
    Private Sub OnAllFilesScanChanged(sender As System.Object, e As System.EventArgs) Handles Rb_AllFilesScan.CheckedChanged
        If Rb_AllFilesScan.Checked Then
            Rb_AllFilesScan.ForeColor = Color.Blue
        Else
            Rb_AllFilesScan.ForeColor = Color.Black
        End If
        HighlightScanTypeGroup()
    End Sub

    ''' <summary>
    ''' Switching the check from one radio to another raises CheckedChanged on both, so two of these
    ''' handlers run and HighlightScanTypeGroup is called twice.
    ''' </summary>
    Private Sub OnAudioFilesChanged(sender As System.Object, e As System.EventArgs) Handles Rb_AudioFiles.CheckedChanged
        If Rb_AudioFiles.Checked Then
            Rb_AudioFiles.ForeColor = Color.Blue
        Else
            Rb_AudioFiles.ForeColor = Color.Black
        End If
        HighlightScanTypeGroup()
    End Sub

    Private Sub OnImageFilesChanged(sender As System.Object, e As System.EventArgs) Handles Rb_ImageFiles.CheckedChanged
        If Rb_ImageFiles.Checked Then
            Rb_ImageFiles.ForeColor = Color.Blue
        Else
            Rb_ImageFiles.ForeColor = Color.Black
        End If
        HighlightScanTypeGroup()
    End Sub

    ''' <summary>
    ''' Checking Rb_Music_Data disables the album, artist and two related options. Otherwise they are
    ''' enabled.
    ''' </summary>
    Private Sub OnMusicDataChanged(sender As System.Object, e As System.EventArgs) Handles Rb_Music_Data.CheckedChanged
        Chk_ByAlbum.Enabled = Not Rb_Music_Data.Checked
        Chk_ByArtist.Enabled = Not Rb_Music_Data.Checked
        Chk_ByTitle.Enabled = Not Rb_Music_Data.Checked
        Chk_MusicFileName.Enabled = Not Rb_Music_Data.Checked
    End Sub

    ''' <summary>
    ''' Tests Rb_Music_Data rather than its own radio, so it produces the same state as
    ''' OnMusicDataChanged whichever radio raised the event. If Rb_Music_Data reads False, all four
    ''' options are enabled.
    ''' </summary>
    Private Sub OnTagsPropertiesChanged(sender As System.Object, e As System.EventArgs) Handles Rb_Tags_Properties.CheckedChanged
        Chk_ByAlbum.Enabled = Not Rb_Music_Data.Checked
        Chk_ByArtist.Enabled = Not Rb_Music_Data.Checked
        Chk_ByTitle.Enabled = Not Rb_Music_Data.Checked
        Chk_MusicFileName.Enabled = Not Rb_Music_Data.Checked
    End Sub

    ''' <summary>
    ''' Only Yes commits and shows the confirmation. No and Cancel both return with nothing done,
    ''' because the result is compared with Yes alone. With no pending changes, only an information
    ''' message is shown.
    ''' </summary>
    Private Sub PromptSaveOnClose(sender As System.Object, e As System.EventArgs)
        If _changeTracker.HasPendingChanges() Then
            If MessageBox.Show(ResourceStrings.DecodeString(-1519603181), ResourceStrings.DecodeString(-1519603154), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                _changeTracker.CommitChanges()

                MessageBox.Show(ResourceStrings.DecodeString(-1519603110), ResourceStrings.DecodeString(-1519603072), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show(ResourceStrings.DecodeString(-1519603020), ResourceStrings.DecodeString(-1519602945), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
#Region "ListEntry"
    Partial Public NotInheritable Class ListEntry
        Private _displayName As String

        Private _tag As Object

        Public Property DisplayName As String
            Get
                Return _displayName
            End Get
            Set(ByVal value As String)
                _displayName = value
            End Set
        End Property

        ''' <summary>
        ''' List controls with no DisplayMember show an item's ToString, so this text is what
        ''' appears. It is also what SaveSettingsToTable writes for a ListEntry, and it is Nothing
        ''' until DisplayName is set.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return DisplayName
        End Function

    End Class
#End Region

End Class
