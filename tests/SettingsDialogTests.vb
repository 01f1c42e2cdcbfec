Imports System.Reflection

' The settings dialog Frm_AppSettings: its load and save routines, restore defaults, the protected-folders list, OK.
<Collection("Program")>
Public Class SettingsDialogTests

    ''' <summary>
    ''' The first settings row that the start code creates; tests read and write this live row, and
    ''' each FreshStart gives a test its own defaults.
    ''' </summary>
    Private Shared Function Settings() As DataRow
        Return AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519609405)).Rows(0)
    End Function

    ''' <summary>
    ''' The table behind the protected-folders list. The clear test fills it before opening the
    ''' dialog, and the dialog then lists those two entries.
    ''' </summary>
    Private Shared Function Folders() As DataTable
        Return AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519612968))
    End Function

    ''' <summary>
    ''' Show is not modal, so the test thread keeps control. DoEvents lets the dialog's Load fill
    ''' the controls from the settings row before the test reads or changes them.
    ''' </summary>
    Private Shared Function OpenDialog() As Frm_AppSettings
        Dim dialog As New Frm_AppSettings()
        dialog.Show()
        Application.DoEvents()
        Return dialog
    End Function

    ' Runs a private routine or handler of the dialog.
    Private Shared Sub Run(dialog As Frm_AppSettings, name As String)
        Dim method As MethodInfo = GetType(Frm_AppSettings).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Only two shapes are handled: a routine with no parameters gets no arguments, and any
        ' other routine gets a sender of Nothing and EventArgs.Empty.
        method.Invoke(dialog, If(method.GetParameters().Length = 0, Nothing, New Object() {Nothing, EventArgs.Empty}))
    End Sub

    ' Answers each message box shown while the returned timer runs with this result.
    Private Shared Function Answer(result As DialogResult) As Timer
        ' Unlike TestHelpers.DismissMessageBoxes, which closes a box, this sets its DialogResult
        ' so that a Yes/No question gets the chosen answer. The timer ticks on the UI thread while
        ' the box pumps messages, and the open forms are copied with ToArray because answering a
        ' box changes Application.OpenForms.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If open.GetType().FullName.Contains("MessageBox") Then open.DialogResult = result
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub SavedOptionsAreReadBackByTheLoadRoutine()
        TestHelpers.FreshStart()
        ' The subfolder option is stored inverted from its default, so the assertion can tell a
        ' save from a value that was already there.
        Dim flipped As Boolean = Not CBool(Settings()(ResourceStrings.DecodeString(-1519612475)))
        Using dialog As Frm_AppSettings = OpenDialog()
            dialog.Chk_ScanSubfolders.Checked = flipped
            dialog.Rb_ImageFiles.Checked = True
            dialog.Num_ImageSimilarity.Value = 70
            dialog.Txt_Suffix.Text = "sfx"
            ' This calls the save routine directly rather than OK, while the dialog is still open.
            Run(dialog, "SaveSettingsToTable")
        End Using
        Assert.Equal(flipped, CBool(Settings()(ResourceStrings.DecodeString(-1519612475))))
        ' The image radio button is stored as scan type 3.
        Assert.Equal(3, CInt(Settings()(ResourceStrings.DecodeString(-1519602753))))
        Assert.Equal(70, CInt(Settings()(ResourceStrings.DecodeString(-1519612801))))
        Assert.Equal("sfx", CStr(Settings()(ResourceStrings.DecodeString(-1519584872))))

        ' A second dialog loads the row again, which shows that the saved values come back through
        ' the load routine and not from the first dialog's controls.
        Using dialog As Frm_AppSettings = OpenDialog()
            Assert.Equal(flipped, dialog.Chk_ScanSubfolders.Checked)
            Assert.True(dialog.Rb_ImageFiles.Checked)
            Assert.Equal(70D, dialog.Num_ImageSimilarity.Value)
            Assert.Equal("sfx", dialog.Txt_Suffix.Text)
            ' Loading the image scan type also gives the image group box its AliceBlue highlight.
            Assert.Equal(Color.AliceBlue, dialog.Grp_Images.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreDefaultsAppliesThePresetsOfTheCurrentPage()
        TestHelpers.FreshStart()
        Using dialog As Frm_AppSettings = OpenDialog()
            dialog.Rb_ImageFiles.Checked = True
            dialog.Chk_DupFileSize.Checked = True
            dialog.Num_ImageSimilarity.Value = 70
            dialog.Chk_ScanSubfolders.Checked = False
            dialog.Chk_ConfirmOnExit.Checked = True
            dialog.Chk_DeleteEmptyFolders.Checked = True
            dialog.Lst_ProtectedFolders.Items.Clear()

            ' Only the page shown is reset.
            dialog.MainTabControl.SelectedTab = dialog.Tab_ScanType
            ' Only the selected tab's controls are reset. Here the subfolder box, set False above,
            ' stays False until the scan-settings page is reset, while the similarity goes from 70
            ' to its preset of 85.
            Run(dialog, "OnRestoreDefaultsClicked")
            Assert.True(dialog.Rb_AllFilesScan.Checked)
            Assert.False(dialog.Chk_DupFileSize.Checked)
            Assert.Equal(85D, dialog.Num_ImageSimilarity.Value)
            Assert.False(dialog.Chk_ScanSubfolders.Checked)

            dialog.MainTabControl.SelectedTab = dialog.Tb_ScanSettings
            Run(dialog, "OnRestoreDefaultsClicked")
            Assert.True(dialog.Chk_ScanSubfolders.Checked)
            Assert.False(dialog.Chk_ConfirmOnExit.Checked)
            Assert.True(dialog.Chk_DeleteEmptyFolders.Checked)

            ' The files-action page also resets delete-empty-folders, to False, after the
            ' scan-settings page set it True. The page reset last decides that box.
            dialog.MainTabControl.SelectedTab = dialog.Tb_FilesAction
            Run(dialog, "OnRestoreDefaultsClicked")
            Assert.False(dialog.Chk_DeleteEmptyFolders.Checked)

            dialog.MainTabControl.SelectedTab = dialog.Tb_ProtectedFolders
            Run(dialog, "OnRestoreDefaultsClicked")
            ' The preset has one entry for each non-empty path in
            ' AppConstants._specialFolderPaths, so empty paths are skipped.
            Assert.Equal(AppConstants._specialFolderPaths.Count(Function(p) p.Length > 0), dialog.Lst_ProtectedFolders.Items.Count)

            ' The colour is changed first so that the reset to NormalBackColor can be seen.
            dialog.Btn_Color1.BackColor = Color.Red
            dialog.MainTabControl.SelectedTab = dialog.Tab_UIsettings
            Run(dialog, "OnRestoreDefaultsClicked")
            Assert.Equal(AppHelpers.NormalBackColor, dialog.Btn_Color1.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub OkSavesTheResetFontsAndColours()
        TestHelpers.FreshStart()
        ' The colour is stored as an ARGB integer and is set before the dialog opens, so load must
        ' turn it into the button's BackColor. The colours are compared as ARGB values because
        ' Color equality also compares names.
        Settings()(ResourceStrings.DecodeString(-1519612847)) = Color.Red.ToArgb()
        Using dialog As Frm_AppSettings = OpenDialog()
            Assert.Equal(Color.Red.ToArgb(), dialog.Btn_Color1.BackColor.ToArgb())
            Run(dialog, "ResetUiDefaults")
            ' ResetUiDefaults only changes the controls. OK then saves them, so the stored value
            ' becomes NormalBackColor's ARGB.
            Run(dialog, "OnOkClicked")
        End Using
        Assert.Equal(AppHelpers.NormalBackColor.ToArgb(), CInt(Settings()(ResourceStrings.DecodeString(-1519612847))))
    End Sub

    ' With no log path the open button shows the error in a message box.
    <Fact>
    Public Sub OpeningTheLogWithNoPathShowsTheError()
        TestHelpers.FreshStart()
        ' There is no assertion. The test passes if the routine returns without throwing, and the
        ' timer closes the box so the test cannot hang on it.
        Using dialog As Frm_AppSettings = OpenDialog(), boxes As Timer = TestHelpers.DismissMessageBoxes()
            dialog.Txt_AppLogFile.Text = String.Empty
            Run(dialog, "OpenLogFile")
        End Using
    End Sub

    <Fact>
    Public Sub ClearingTheProtectedFoldersEmptiesTheirTableOnOk()
        TestHelpers.FreshStart()
        ' The table is cleared first so that the list starts with exactly these two entries. The
        ' paths are only text and are never opened.
        Folders().Rows.Clear()
        Folders().Rows.Add("/tmp/a")
        Folders().Rows.Add("/tmp/b")
        Using dialog As Frm_AppSettings = OpenDialog()
            Assert.Equal(2, dialog.Lst_ProtectedFolders.Items.Count)
            ' The timer must be running before the handler, because the question blocks Run until
            ' it is answered. Answering No leaves both entries.
            Using timer As Timer = Answer(DialogResult.No)
                Run(dialog, "OnClearListClicked")
            End Using
            Assert.Equal(2, dialog.Lst_ProtectedFolders.Items.Count)
            Using timer As Timer = Answer(DialogResult.Yes)
                Run(dialog, "OnClearListClicked")
            End Using
            Assert.Equal(0, dialog.Lst_ProtectedFolders.Items.Count)
            ' The table is checked after OK, so this asserts that OK copies the emptied list into
            ' it.
            Run(dialog, "OnOkClicked")
        End Using
        Assert.Equal(0, Folders().Rows.Count)
    End Sub

    <Fact>
    Public Sub OkSavesAChangeAndTheMainWindowUsesIt()
        TestHelpers.FreshStart()
        Settings()(ResourceStrings.DecodeString(-1519612189)) = False
        ' This is the default My.Forms instance, so the dialog's OK reaches this same window. The
        ' Finally clears it so that later tests get a new instance.
        Dim main As Frm_DupFinder = SimpleDuplicateFinder.My.MyProject.Forms.Frm_DupFinder
        main.Show()
        Application.DoEvents()
        Try
            Assert.True(main.AllFileTypesRadio.Checked)
            ' OK with nothing changed closes without saving.
            Settings()(ResourceStrings.DecodeString(-1519602753)) = 2
            Using dialog As Frm_AppSettings = OpenDialog()
                Settings()(ResourceStrings.DecodeString(-1519602753)) = 1
                Run(dialog, "OnOkClicked")
            End Using
            Assert.Equal(1, CInt(Settings()(ResourceStrings.DecodeString(-1519602753))))

            Using dialog As Frm_AppSettings = OpenDialog()
                dialog.Rb_ImageFiles.Checked = True
                Run(dialog, "OnOkClicked")
                Assert.False(dialog.Visible)
            End Using
            ' The saved type 3 reaches AppHelpers.SelectedScanMode and the open main window's
            ' radio button without a reload.
            Assert.Equal(3, CInt(Settings()(ResourceStrings.DecodeString(-1519602753))))
            Assert.Equal(3, AppHelpers.SelectedScanMode)
            Assert.True(main.ImageFilesRadio.Checked)
        Finally
            SimpleDuplicateFinder.My.MyProject.Forms.Frm_DupFinder = Nothing
        End Try
    End Sub

End Class
