Partial Public Class Frm_AppSettings

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.Chk_ResetAllPages = New System.Windows.Forms.CheckBox()
        Me.Btn_RestoreDef = New System.Windows.Forms.Button()
        Me.Btn_Ok = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Tb_ScanSettings = New System.Windows.Forms.TabPage()
        Me.Tb_FilesAction = New System.Windows.Forms.TabPage()
        Me.Tb_ProtectedFolders = New System.Windows.Forms.TabPage()
        Me.Tab_UIsettings = New System.Windows.Forms.TabPage()
        Me.Tab_ScanType = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_ScanSubfolders = New System.Windows.Forms.CheckBox()
        Me.Chk_DoNotScanRecycleBin = New System.Windows.Forms.CheckBox()
        Me.Chk_SkipTmpFiles = New System.Windows.Forms.CheckBox()
        Me.Chk_SkipZeroFiles = New System.Windows.Forms.CheckBox()
        Me.Chk_SkipSystemFiles = New System.Windows.Forms.CheckBox()
        Me.Chk_SkipHiddenFiles = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Chk_ConfirmOnExit = New System.Windows.Forms.CheckBox()
        Me.Chk_AutoUpdateCheck = New System.Windows.Forms.CheckBox()
        Me.Chk_MaximizeWindow = New System.Windows.Forms.CheckBox()
        Me.Chk_MinimizeWhileScanning = New System.Windows.Forms.CheckBox()
        Me.Chk_SaveUserSetting = New System.Windows.Forms.CheckBox()
        Me.Chk_LoadUserSettings = New System.Windows.Forms.CheckBox()
        Me.Chk_StartHelp = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Chk_AppLog = New System.Windows.Forms.CheckBox()
        Me.Txt_AppLogFile = New System.Windows.Forms.TextBox()
        Me.Btn_ChooseAppLog = New System.Windows.Forms.Button()
        Me.Btn_ReadAppLog = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Chk_ProtectSystemFolders = New System.Windows.Forms.CheckBox()
        Me.Chk_DeleteEmptyFolders = New System.Windows.Forms.CheckBox()
        Me.Chk_ColorProccessedFiles = New System.Windows.Forms.CheckBox()
        Me.Chk_DeleteToRecycleBin = New System.Windows.Forms.CheckBox()
        Me.Chk_MaintainFoldersStructur = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Txt_BackupFolder = New System.Windows.Forms.TextBox()
        Me.Btn_Browes = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Prefix = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_Suffix = New System.Windows.Forms.TextBox()
        Me.Lst_ProtectedFolders = New System.Windows.Forms.ListBox()
        Me.Btn_Add = New System.Windows.Forms.Button()
        Me.Btn_Remove = New System.Windows.Forms.Button()
        Me.Btn_Clear = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lbl_RowFont = New System.Windows.Forms.Label()
        Me.lbl_RowFontSample = New System.Windows.Forms.Label()
        Me.Btn_Font1 = New System.Windows.Forms.Button()
        Me.lbl_SelectedRowFont = New System.Windows.Forms.Label()
        Me.lbl_SelectedRowFontSample = New System.Windows.Forms.Label()
        Me.Btn_Font2 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Color1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_Color2 = New System.Windows.Forms.Button()
        Me.Dgv_SampleRows = New System.Windows.Forms.DataGridView()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Rb_AllFilesScan = New System.Windows.Forms.RadioButton()
        Me.Rb_AudioFiles = New System.Windows.Forms.RadioButton()
        Me.Rb_ImageFiles = New System.Windows.Forms.RadioButton()
        Me.Grp_AllFiles = New System.Windows.Forms.GroupBox()
        Me.Chk_DupFileSize = New System.Windows.Forms.CheckBox()
        Me.Chk_DupCRC = New System.Windows.Forms.CheckBox()
        Me.Chk_DupSimilar_FileName = New System.Windows.Forms.CheckBox()
        Me.Chk_DupExtention = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Num_Similar_FilesR = New System.Windows.Forms.NumericUpDown()
        Me.Grp_Audio = New System.Windows.Forms.GroupBox()
        Me.Rb_Music_Data = New System.Windows.Forms.RadioButton()
        Me.Rb_Tags_Properties = New System.Windows.Forms.RadioButton()
        Me.Chk_ByAlbum = New System.Windows.Forms.CheckBox()
        Me.Chk_ByTitle = New System.Windows.Forms.CheckBox()
        Me.Chk_ByArtist = New System.Windows.Forms.CheckBox()
        Me.Chk_MusicFileName = New System.Windows.Forms.CheckBox()
        Me.Grp_Images = New System.Windows.Forms.GroupBox()
        Me.Chk_ImageSimilarity = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Num_ImageSimilarity = New System.Windows.Forms.NumericUpDown()
        Me.Chk_SameAspectRatio = New System.Windows.Forms.CheckBox()
        Me.Chk_SameResolution = New System.Windows.Forms.CheckBox()
        Me.Chk_ImageSameName = New System.Windows.Forms.CheckBox()
        Me.Selected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Grp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainTabControl.SuspendLayout()
        Me.Tb_ScanSettings.SuspendLayout()
        Me.Tb_FilesAction.SuspendLayout()
        Me.Tb_ProtectedFolders.SuspendLayout()
        Me.Tab_UIsettings.SuspendLayout()
        Me.Tab_ScanType.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Grp_AllFiles.SuspendLayout()
        Me.Grp_Audio.SuspendLayout()
        Me.Grp_Images.SuspendLayout()
        CType(Me.Dgv_SampleRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Similar_FilesR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_ImageSimilarity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.Tb_ScanSettings)
        Me.MainTabControl.Controls.Add(Me.Tb_FilesAction)
        Me.MainTabControl.Controls.Add(Me.Tb_ProtectedFolders)
        Me.MainTabControl.Controls.Add(Me.Tab_UIsettings)
        Me.MainTabControl.Controls.Add(Me.Tab_ScanType)
        Me.MainTabControl.Location = New System.Drawing.Point(8, 8)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.Size = New System.Drawing.Size(544, 400)
        '
        'Chk_ResetAllPages
        '
        Me.Chk_ResetAllPages.AutoSize = True
        Me.Chk_ResetAllPages.Location = New System.Drawing.Point(12, 422)
        Me.Chk_ResetAllPages.Name = "Chk_ResetAllPages"
        Me.Chk_ResetAllPages.Text = "All pages"
        '
        'Btn_RestoreDef
        '
        Me.Btn_RestoreDef.Location = New System.Drawing.Point(100, 417)
        Me.Btn_RestoreDef.Name = "Btn_RestoreDef"
        Me.Btn_RestoreDef.Size = New System.Drawing.Size(120, 25)
        Me.Btn_RestoreDef.Text = "Restore defaults"
        Me.Btn_RestoreDef.UseVisualStyleBackColor = True
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Location = New System.Drawing.Point(390, 417)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Ok.Text = "OK"
        Me.Btn_Ok.UseVisualStyleBackColor = True
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(477, 417)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Cancel.Text = "Cancel"
        Me.Btn_Cancel.UseVisualStyleBackColor = True
        '
        'Tb_ScanSettings
        '
        Me.Tb_ScanSettings.Controls.Add(Me.GroupBox1)
        Me.Tb_ScanSettings.Controls.Add(Me.GroupBox2)
        Me.Tb_ScanSettings.Controls.Add(Me.GroupBox5)
        Me.Tb_ScanSettings.Name = ResourceStrings.DecodeString(-1519608442)
        Me.Tb_ScanSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.Tb_ScanSettings.Text = "General"
        '
        'Tb_FilesAction
        '
        Me.Tb_FilesAction.Controls.Add(Me.GroupBox3)
        Me.Tb_FilesAction.Controls.Add(Me.GroupBox4)
        Me.Tb_FilesAction.Controls.Add(Me.Label4)
        Me.Tb_FilesAction.Controls.Add(Me.Txt_Prefix)
        Me.Tb_FilesAction.Controls.Add(Me.Label5)
        Me.Tb_FilesAction.Controls.Add(Me.Txt_Suffix)
        Me.Tb_FilesAction.Name = ResourceStrings.DecodeString(-1519614509)
        Me.Tb_FilesAction.Padding = New System.Windows.Forms.Padding(3)
        Me.Tb_FilesAction.Text = "File actions"
        '
        'Tb_ProtectedFolders
        '
        Me.Tb_ProtectedFolders.Controls.Add(Me.Lst_ProtectedFolders)
        Me.Tb_ProtectedFolders.Controls.Add(Me.Btn_Add)
        Me.Tb_ProtectedFolders.Controls.Add(Me.Btn_Remove)
        Me.Tb_ProtectedFolders.Controls.Add(Me.Btn_Clear)
        Me.Tb_ProtectedFolders.Name = ResourceStrings.DecodeString(-1519612968)
        Me.Tb_ProtectedFolders.Padding = New System.Windows.Forms.Padding(3)
        Me.Tb_ProtectedFolders.Text = "Protected folders"
        '
        'Tab_UIsettings
        '
        Me.Tab_UIsettings.Controls.Add(Me.GroupBox6)
        Me.Tab_UIsettings.Controls.Add(Me.GroupBox7)
        Me.Tab_UIsettings.Controls.Add(Me.Dgv_SampleRows)
        Me.Tab_UIsettings.Name = ResourceStrings.DecodeString(-1519613560)
        Me.Tab_UIsettings.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_UIsettings.Text = "Appearance"
        '
        'Tab_ScanType
        '
        Me.Tab_ScanType.Controls.Add(Me.GroupBox11)
        Me.Tab_ScanType.Controls.Add(Me.Grp_AllFiles)
        Me.Tab_ScanType.Controls.Add(Me.Grp_Audio)
        Me.Tab_ScanType.Controls.Add(Me.Grp_Images)
        Me.Tab_ScanType.Name = ResourceStrings.DecodeString(-1519615602)
        Me.Tab_ScanType.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_ScanType.Text = "Scan type"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Chk_ScanSubfolders)
        Me.GroupBox1.Controls.Add(Me.Chk_DoNotScanRecycleBin)
        Me.GroupBox1.Controls.Add(Me.Chk_SkipTmpFiles)
        Me.GroupBox1.Controls.Add(Me.Chk_SkipZeroFiles)
        Me.GroupBox1.Controls.Add(Me.Chk_SkipSystemFiles)
        Me.GroupBox1.Controls.Add(Me.Chk_SkipHiddenFiles)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 190)
        Me.GroupBox1.Text = "Scan"
        '
        'Chk_ScanSubfolders
        '
        Me.Chk_ScanSubfolders.AutoSize = True
        Me.Chk_ScanSubfolders.Location = New System.Drawing.Point(12, 22)
        Me.Chk_ScanSubfolders.Name = "Chk_ScanSubfolders"
        Me.Chk_ScanSubfolders.Text = "Scan subfolders"
        '
        'Chk_DoNotScanRecycleBin
        '
        Me.Chk_DoNotScanRecycleBin.AutoSize = True
        Me.Chk_DoNotScanRecycleBin.Location = New System.Drawing.Point(12, 48)
        Me.Chk_DoNotScanRecycleBin.Name = "Chk_DoNotScanRecycleBin"
        Me.Chk_DoNotScanRecycleBin.Text = "Do not scan the recycle bin"
        '
        'Chk_SkipTmpFiles
        '
        Me.Chk_SkipTmpFiles.AutoSize = True
        Me.Chk_SkipTmpFiles.Location = New System.Drawing.Point(12, 74)
        Me.Chk_SkipTmpFiles.Name = "Chk_SkipTmpFiles"
        Me.Chk_SkipTmpFiles.Text = "Skip temporary files"
        '
        'Chk_SkipZeroFiles
        '
        Me.Chk_SkipZeroFiles.AutoSize = True
        Me.Chk_SkipZeroFiles.Location = New System.Drawing.Point(12, 100)
        Me.Chk_SkipZeroFiles.Name = "Chk_SkipZeroFiles"
        Me.Chk_SkipZeroFiles.Text = "Skip empty files"
        '
        'Chk_SkipSystemFiles
        '
        Me.Chk_SkipSystemFiles.AutoSize = True
        Me.Chk_SkipSystemFiles.Location = New System.Drawing.Point(12, 126)
        Me.Chk_SkipSystemFiles.Name = "Chk_SkipSystemFiles"
        Me.Chk_SkipSystemFiles.Text = "Skip system files"
        '
        'Chk_SkipHiddenFiles
        '
        Me.Chk_SkipHiddenFiles.AutoSize = True
        Me.Chk_SkipHiddenFiles.Location = New System.Drawing.Point(12, 152)
        Me.Chk_SkipHiddenFiles.Name = "Chk_SkipHiddenFiles"
        Me.Chk_SkipHiddenFiles.Text = "Skip hidden files"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Chk_ConfirmOnExit)
        Me.GroupBox2.Controls.Add(Me.Chk_AutoUpdateCheck)
        Me.GroupBox2.Controls.Add(Me.Chk_MaximizeWindow)
        Me.GroupBox2.Controls.Add(Me.Chk_MinimizeWhileScanning)
        Me.GroupBox2.Controls.Add(Me.Chk_SaveUserSetting)
        Me.GroupBox2.Controls.Add(Me.Chk_LoadUserSettings)
        Me.GroupBox2.Controls.Add(Me.Chk_StartHelp)
        Me.GroupBox2.Location = New System.Drawing.Point(264, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(266, 212)
        Me.GroupBox2.Text = "Program"
        '
        'Chk_ConfirmOnExit
        '
        Me.Chk_ConfirmOnExit.AutoSize = True
        Me.Chk_ConfirmOnExit.Location = New System.Drawing.Point(12, 22)
        Me.Chk_ConfirmOnExit.Name = "Chk_ConfirmOnExit"
        Me.Chk_ConfirmOnExit.Text = "Confirm on exit"
        '
        'Chk_AutoUpdateCheck
        '
        Me.Chk_AutoUpdateCheck.AutoSize = True
        Me.Chk_AutoUpdateCheck.Location = New System.Drawing.Point(12, 48)
        Me.Chk_AutoUpdateCheck.Name = "Chk_AutoUpdateCheck"
        Me.Chk_AutoUpdateCheck.Text = "Check for updates at start"
        '
        'Chk_MaximizeWindow
        '
        Me.Chk_MaximizeWindow.AutoSize = True
        Me.Chk_MaximizeWindow.Location = New System.Drawing.Point(12, 74)
        Me.Chk_MaximizeWindow.Name = "Chk_MaximizeWindow"
        Me.Chk_MaximizeWindow.Text = "Maximize the window at start"
        '
        'Chk_MinimizeWhileScanning
        '
        Me.Chk_MinimizeWhileScanning.AutoSize = True
        Me.Chk_MinimizeWhileScanning.Location = New System.Drawing.Point(12, 100)
        Me.Chk_MinimizeWhileScanning.Name = "Chk_MinimizeWhileScanning"
        Me.Chk_MinimizeWhileScanning.Text = "Minimize the window while scanning"
        '
        'Chk_SaveUserSetting
        '
        Me.Chk_SaveUserSetting.AutoSize = True
        Me.Chk_SaveUserSetting.Location = New System.Drawing.Point(12, 126)
        Me.Chk_SaveUserSetting.Name = "Chk_SaveUserSetting"
        Me.Chk_SaveUserSetting.Text = "Save the user settings on exit"
        '
        'Chk_LoadUserSettings
        '
        Me.Chk_LoadUserSettings.AutoSize = True
        Me.Chk_LoadUserSettings.Location = New System.Drawing.Point(12, 152)
        Me.Chk_LoadUserSettings.Name = "Chk_LoadUserSettings"
        Me.Chk_LoadUserSettings.Text = "Load the user settings at start"
        '
        'Chk_StartHelp
        '
        Me.Chk_StartHelp.AutoSize = True
        Me.Chk_StartHelp.Location = New System.Drawing.Point(12, 178)
        Me.Chk_StartHelp.Name = "Chk_StartHelp"
        Me.Chk_StartHelp.Text = "Show the short help at start"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Chk_AppLog)
        Me.GroupBox5.Controls.Add(Me.Txt_AppLogFile)
        Me.GroupBox5.Controls.Add(Me.Btn_ChooseAppLog)
        Me.GroupBox5.Controls.Add(Me.Btn_ReadAppLog)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 226)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(524, 82)
        Me.GroupBox5.Text = "Log file"
        '
        'Chk_AppLog
        '
        Me.Chk_AppLog.AutoSize = True
        Me.Chk_AppLog.Location = New System.Drawing.Point(12, 22)
        Me.Chk_AppLog.Name = "Chk_AppLog"
        Me.Chk_AppLog.Text = "Write a log file"
        '
        'Txt_AppLogFile
        '
        Me.Txt_AppLogFile.Location = New System.Drawing.Point(12, 48)
        Me.Txt_AppLogFile.Name = "Txt_AppLogFile"
        Me.Txt_AppLogFile.Size = New System.Drawing.Size(380, 20)
        '
        'Btn_ChooseAppLog
        '
        Me.Btn_ChooseAppLog.Location = New System.Drawing.Point(398, 46)
        Me.Btn_ChooseAppLog.Name = "Btn_ChooseAppLog"
        Me.Btn_ChooseAppLog.Size = New System.Drawing.Size(55, 23)
        Me.Btn_ChooseAppLog.Text = "..."
        Me.Btn_ChooseAppLog.UseVisualStyleBackColor = True
        '
        'Btn_ReadAppLog
        '
        Me.Btn_ReadAppLog.Location = New System.Drawing.Point(459, 46)
        Me.Btn_ReadAppLog.Name = "Btn_ReadAppLog"
        Me.Btn_ReadAppLog.Size = New System.Drawing.Size(55, 23)
        Me.Btn_ReadAppLog.Text = "Open"
        Me.Btn_ReadAppLog.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Chk_ProtectSystemFolders)
        Me.GroupBox3.Controls.Add(Me.Chk_DeleteEmptyFolders)
        Me.GroupBox3.Controls.Add(Me.Chk_ColorProccessedFiles)
        Me.GroupBox3.Controls.Add(Me.Chk_DeleteToRecycleBin)
        Me.GroupBox3.Controls.Add(Me.Chk_MaintainFoldersStructur)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(524, 160)
        Me.GroupBox3.Text = "Delete, move and copy"
        '
        'Chk_ProtectSystemFolders
        '
        Me.Chk_ProtectSystemFolders.AutoSize = True
        Me.Chk_ProtectSystemFolders.Location = New System.Drawing.Point(12, 22)
        Me.Chk_ProtectSystemFolders.Name = "Chk_ProtectSystemFolders"
        Me.Chk_ProtectSystemFolders.Text = "Protect system folders and files"
        '
        'Chk_DeleteEmptyFolders
        '
        Me.Chk_DeleteEmptyFolders.AutoSize = True
        Me.Chk_DeleteEmptyFolders.Location = New System.Drawing.Point(12, 48)
        Me.Chk_DeleteEmptyFolders.Name = "Chk_DeleteEmptyFolders"
        Me.Chk_DeleteEmptyFolders.Text = "Delete empty folders"
        '
        'Chk_ColorProccessedFiles
        '
        Me.Chk_ColorProccessedFiles.AutoSize = True
        Me.Chk_ColorProccessedFiles.Location = New System.Drawing.Point(12, 74)
        Me.Chk_ColorProccessedFiles.Name = "Chk_ColorProccessedFiles"
        Me.Chk_ColorProccessedFiles.Text = "Mark processed files in another colour"
        '
        'Chk_DeleteToRecycleBin
        '
        Me.Chk_DeleteToRecycleBin.AutoSize = True
        Me.Chk_DeleteToRecycleBin.Location = New System.Drawing.Point(12, 100)
        Me.Chk_DeleteToRecycleBin.Name = "Chk_DeleteToRecycleBin"
        Me.Chk_DeleteToRecycleBin.Text = "Delete files to the recycle bin"
        '
        'Chk_MaintainFoldersStructur
        '
        Me.Chk_MaintainFoldersStructur.AutoSize = True
        Me.Chk_MaintainFoldersStructur.Location = New System.Drawing.Point(12, 126)
        Me.Chk_MaintainFoldersStructur.Name = "Chk_MaintainFoldersStructur"
        Me.Chk_MaintainFoldersStructur.Text = "Keep the folder structure when moving or copying"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Txt_BackupFolder)
        Me.GroupBox4.Controls.Add(Me.Btn_Browes)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(524, 58)
        Me.GroupBox4.Text = "Backup folder"
        '
        'Txt_BackupFolder
        '
        Me.Txt_BackupFolder.Location = New System.Drawing.Point(12, 24)
        Me.Txt_BackupFolder.Name = "Txt_BackupFolder"
        Me.Txt_BackupFolder.Size = New System.Drawing.Size(440, 20)
        '
        'Btn_Browes
        '
        Me.Btn_Browes.Location = New System.Drawing.Point(458, 22)
        Me.Btn_Browes.Name = "Btn_Browes"
        Me.Btn_Browes.Size = New System.Drawing.Size(55, 23)
        Me.Btn_Browes.Text = "..."
        Me.Btn_Browes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Rename prefix:"
        '
        'Txt_Prefix
        '
        Me.Txt_Prefix.Location = New System.Drawing.Point(110, 245)
        Me.Txt_Prefix.Name = "Txt_Prefix"
        Me.Txt_Prefix.Size = New System.Drawing.Size(160, 20)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 276)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Rename suffix:"
        '
        'Txt_Suffix
        '
        Me.Txt_Suffix.Location = New System.Drawing.Point(110, 273)
        Me.Txt_Suffix.Name = "Txt_Suffix"
        Me.Txt_Suffix.Size = New System.Drawing.Size(160, 20)
        '
        'Lst_ProtectedFolders
        '
        Me.Lst_ProtectedFolders.Location = New System.Drawing.Point(6, 6)
        Me.Lst_ProtectedFolders.Name = "Lst_ProtectedFolders"
        Me.Lst_ProtectedFolders.Size = New System.Drawing.Size(420, 342)
        '
        'Btn_Add
        '
        Me.Btn_Add.Location = New System.Drawing.Point(436, 6)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Add.Text = "Add..."
        Me.Btn_Add.UseVisualStyleBackColor = True
        '
        'Btn_Remove
        '
        Me.Btn_Remove.Location = New System.Drawing.Point(436, 37)
        Me.Btn_Remove.Name = "Btn_Remove"
        Me.Btn_Remove.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Remove.Text = "Remove"
        Me.Btn_Remove.UseVisualStyleBackColor = True
        '
        'Btn_Clear
        '
        Me.Btn_Clear.Location = New System.Drawing.Point(436, 68)
        Me.Btn_Clear.Name = "Btn_Clear"
        Me.Btn_Clear.Size = New System.Drawing.Size(90, 25)
        Me.Btn_Clear.Text = "Clear"
        Me.Btn_Clear.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lbl_RowFont)
        Me.GroupBox6.Controls.Add(Me.lbl_RowFontSample)
        Me.GroupBox6.Controls.Add(Me.Btn_Font1)
        Me.GroupBox6.Controls.Add(Me.lbl_SelectedRowFont)
        Me.GroupBox6.Controls.Add(Me.lbl_SelectedRowFontSample)
        Me.GroupBox6.Controls.Add(Me.Btn_Font2)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox6.Text = "Row fonts"
        '
        'lbl_RowFont
        '
        Me.lbl_RowFont.AutoSize = True
        Me.lbl_RowFont.Location = New System.Drawing.Point(12, 26)
        Me.lbl_RowFont.Name = "lbl_RowFont"
        Me.lbl_RowFont.Text = "Row:"
        '
        'lbl_RowFontSample
        '
        Me.lbl_RowFontSample.AutoSize = True
        Me.lbl_RowFontSample.Location = New System.Drawing.Point(100, 26)
        Me.lbl_RowFontSample.Name = "lbl_RowFontSample"
        Me.lbl_RowFontSample.Text = "Sample"
        '
        'Btn_Font1
        '
        Me.Btn_Font1.Location = New System.Drawing.Point(210, 21)
        Me.Btn_Font1.Name = "Btn_Font1"
        Me.Btn_Font1.Size = New System.Drawing.Size(80, 23)
        Me.Btn_Font1.Text = "Font..."
        Me.Btn_Font1.UseVisualStyleBackColor = True
        '
        'lbl_SelectedRowFont
        '
        Me.lbl_SelectedRowFont.AutoSize = True
        Me.lbl_SelectedRowFont.Location = New System.Drawing.Point(12, 66)
        Me.lbl_SelectedRowFont.Name = "lbl_SelectedRowFont"
        Me.lbl_SelectedRowFont.Text = "Marked row:"
        '
        'lbl_SelectedRowFontSample
        '
        Me.lbl_SelectedRowFontSample.AutoSize = True
        Me.lbl_SelectedRowFontSample.Location = New System.Drawing.Point(100, 66)
        Me.lbl_SelectedRowFontSample.Name = "lbl_SelectedRowFontSample"
        Me.lbl_SelectedRowFontSample.Text = "Sample"
        '
        'Btn_Font2
        '
        Me.Btn_Font2.Location = New System.Drawing.Point(210, 61)
        Me.Btn_Font2.Name = "Btn_Font2"
        Me.Btn_Font2.Size = New System.Drawing.Size(80, 23)
        Me.Btn_Font2.Text = "Font..."
        Me.Btn_Font2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Btn_Color1)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Btn_Color2)
        Me.GroupBox7.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(218, 110)
        Me.GroupBox7.Text = "Group colours"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "First colour:"
        '
        'Btn_Color1
        '
        Me.Btn_Color1.Location = New System.Drawing.Point(130, 21)
        Me.Btn_Color1.Name = "Btn_Color1"
        Me.Btn_Color1.Size = New System.Drawing.Size(70, 23)
        Me.Btn_Color1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Second colour:"
        '
        'Btn_Color2
        '
        Me.Btn_Color2.Location = New System.Drawing.Point(130, 61)
        Me.Btn_Color2.Name = "Btn_Color2"
        Me.Btn_Color2.Size = New System.Drawing.Size(70, 23)
        Me.Btn_Color2.UseVisualStyleBackColor = True
        '
        'Dgv_SampleRows
        '
        Me.Dgv_SampleRows.Location = New System.Drawing.Point(6, 124)
        Me.Dgv_SampleRows.Name = "Dgv_SampleRows"
        Me.Dgv_SampleRows.Size = New System.Drawing.Size(524, 226)
        Me.Dgv_SampleRows.AllowUserToAddRows = False
        Me.Dgv_SampleRows.AllowUserToDeleteRows = False
        Me.Dgv_SampleRows.RowHeadersVisible = False
        Me.Dgv_SampleRows.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_SampleRows.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selected, Me.Grp, Me.FileName, Me.FileSize})
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Rb_AllFilesScan)
        Me.GroupBox11.Controls.Add(Me.Rb_AudioFiles)
        Me.GroupBox11.Controls.Add(Me.Rb_ImageFiles)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(524, 50)
        Me.GroupBox11.Text = "Scan mode"
        '
        'Rb_AllFilesScan
        '
        Me.Rb_AllFilesScan.AutoSize = True
        Me.Rb_AllFilesScan.Location = New System.Drawing.Point(12, 20)
        Me.Rb_AllFilesScan.Name = "Rb_AllFilesScan"
        Me.Rb_AllFilesScan.Text = "All files"
        '
        'Rb_AudioFiles
        '
        Me.Rb_AudioFiles.AutoSize = True
        Me.Rb_AudioFiles.Location = New System.Drawing.Point(180, 20)
        Me.Rb_AudioFiles.Name = "Rb_AudioFiles"
        Me.Rb_AudioFiles.Text = "Music files"
        '
        'Rb_ImageFiles
        '
        Me.Rb_ImageFiles.AutoSize = True
        Me.Rb_ImageFiles.Location = New System.Drawing.Point(350, 20)
        Me.Rb_ImageFiles.Name = "Rb_ImageFiles"
        Me.Rb_ImageFiles.Text = "Image files"
        '
        'Grp_AllFiles
        '
        Me.Grp_AllFiles.Controls.Add(Me.Chk_DupFileSize)
        Me.Grp_AllFiles.Controls.Add(Me.Chk_DupCRC)
        Me.Grp_AllFiles.Controls.Add(Me.Chk_DupSimilar_FileName)
        Me.Grp_AllFiles.Controls.Add(Me.Chk_DupExtention)
        Me.Grp_AllFiles.Controls.Add(Me.Label8)
        Me.Grp_AllFiles.Controls.Add(Me.Num_Similar_FilesR)
        Me.Grp_AllFiles.Location = New System.Drawing.Point(6, 62)
        Me.Grp_AllFiles.Name = "Grp_AllFiles"
        Me.Grp_AllFiles.Size = New System.Drawing.Size(252, 166)
        Me.Grp_AllFiles.Text = "All files: compare"
        '
        'Chk_DupFileSize
        '
        Me.Chk_DupFileSize.AutoSize = True
        Me.Chk_DupFileSize.Location = New System.Drawing.Point(12, 20)
        Me.Chk_DupFileSize.Name = "Chk_DupFileSize"
        Me.Chk_DupFileSize.Text = "File size"
        '
        'Chk_DupCRC
        '
        Me.Chk_DupCRC.AutoSize = True
        Me.Chk_DupCRC.Location = New System.Drawing.Point(12, 46)
        Me.Chk_DupCRC.Name = "Chk_DupCRC"
        Me.Chk_DupCRC.Text = "Content (checksum)"
        '
        'Chk_DupSimilar_FileName
        '
        Me.Chk_DupSimilar_FileName.AutoSize = True
        Me.Chk_DupSimilar_FileName.Location = New System.Drawing.Point(12, 72)
        Me.Chk_DupSimilar_FileName.Name = "Chk_DupSimilar_FileName"
        Me.Chk_DupSimilar_FileName.Text = "File name"
        '
        'Chk_DupExtention
        '
        Me.Chk_DupExtention.AutoSize = True
        Me.Chk_DupExtention.Location = New System.Drawing.Point(12, 98)
        Me.Chk_DupExtention.Name = "Chk_DupExtention"
        Me.Chk_DupExtention.Text = "Extension"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Name similarity (%):"
        '
        'Num_Similar_FilesR
        '
        Me.Num_Similar_FilesR.Location = New System.Drawing.Point(150, 130)
        Me.Num_Similar_FilesR.Name = "Num_Similar_FilesR"
        Me.Num_Similar_FilesR.Size = New System.Drawing.Size(60, 20)
        '
        'Grp_Audio
        '
        Me.Grp_Audio.Controls.Add(Me.Rb_Music_Data)
        Me.Grp_Audio.Controls.Add(Me.Rb_Tags_Properties)
        Me.Grp_Audio.Controls.Add(Me.Chk_ByAlbum)
        Me.Grp_Audio.Controls.Add(Me.Chk_ByTitle)
        Me.Grp_Audio.Controls.Add(Me.Chk_ByArtist)
        Me.Grp_Audio.Controls.Add(Me.Chk_MusicFileName)
        Me.Grp_Audio.Location = New System.Drawing.Point(264, 62)
        Me.Grp_Audio.Name = "Grp_Audio"
        Me.Grp_Audio.Size = New System.Drawing.Size(266, 196)
        Me.Grp_Audio.Text = "Music files: compare"
        '
        'Rb_Music_Data
        '
        Me.Rb_Music_Data.AutoSize = True
        Me.Rb_Music_Data.Location = New System.Drawing.Point(12, 20)
        Me.Rb_Music_Data.Name = "Rb_Music_Data"
        Me.Rb_Music_Data.Text = "Audio data only"
        '
        'Rb_Tags_Properties
        '
        Me.Rb_Tags_Properties.AutoSize = True
        Me.Rb_Tags_Properties.Location = New System.Drawing.Point(12, 44)
        Me.Rb_Tags_Properties.Name = "Rb_Tags_Properties"
        Me.Rb_Tags_Properties.Text = "Tags and properties:"
        '
        'Chk_ByAlbum
        '
        Me.Chk_ByAlbum.AutoSize = True
        Me.Chk_ByAlbum.Location = New System.Drawing.Point(32, 70)
        Me.Chk_ByAlbum.Name = "Chk_ByAlbum"
        Me.Chk_ByAlbum.Text = "Album"
        '
        'Chk_ByTitle
        '
        Me.Chk_ByTitle.AutoSize = True
        Me.Chk_ByTitle.Location = New System.Drawing.Point(32, 96)
        Me.Chk_ByTitle.Name = "Chk_ByTitle"
        Me.Chk_ByTitle.Text = "Title"
        '
        'Chk_ByArtist
        '
        Me.Chk_ByArtist.AutoSize = True
        Me.Chk_ByArtist.Location = New System.Drawing.Point(32, 122)
        Me.Chk_ByArtist.Name = "Chk_ByArtist"
        Me.Chk_ByArtist.Text = "Artist"
        '
        'Chk_MusicFileName
        '
        Me.Chk_MusicFileName.AutoSize = True
        Me.Chk_MusicFileName.Location = New System.Drawing.Point(32, 148)
        Me.Chk_MusicFileName.Name = "Chk_MusicFileName"
        Me.Chk_MusicFileName.Text = "File name"
        '
        'Grp_Images
        '
        Me.Grp_Images.Controls.Add(Me.Chk_ImageSimilarity)
        Me.Grp_Images.Controls.Add(Me.Label2)
        Me.Grp_Images.Controls.Add(Me.Num_ImageSimilarity)
        Me.Grp_Images.Controls.Add(Me.Chk_SameAspectRatio)
        Me.Grp_Images.Controls.Add(Me.Chk_SameResolution)
        Me.Grp_Images.Controls.Add(Me.Chk_ImageSameName)
        Me.Grp_Images.Location = New System.Drawing.Point(6, 234)
        Me.Grp_Images.Name = "Grp_Images"
        Me.Grp_Images.Size = New System.Drawing.Size(252, 130)
        Me.Grp_Images.Text = "Image files: compare"
        '
        'Chk_ImageSimilarity
        '
        Me.Chk_ImageSimilarity.AutoSize = True
        Me.Chk_ImageSimilarity.Location = New System.Drawing.Point(12, 20)
        Me.Chk_ImageSimilarity.Name = "Chk_ImageSimilarity"
        Me.Chk_ImageSimilarity.Text = "Similar images"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Similarity (%):"
        '
        'Num_ImageSimilarity
        '
        Me.Num_ImageSimilarity.Location = New System.Drawing.Point(150, 44)
        Me.Num_ImageSimilarity.Name = "Num_ImageSimilarity"
        Me.Num_ImageSimilarity.Size = New System.Drawing.Size(60, 20)
        '
        'Chk_SameAspectRatio
        '
        Me.Chk_SameAspectRatio.AutoSize = True
        Me.Chk_SameAspectRatio.Location = New System.Drawing.Point(12, 70)
        Me.Chk_SameAspectRatio.Name = "Chk_SameAspectRatio"
        Me.Chk_SameAspectRatio.Text = "Same aspect ratio"
        '
        'Chk_SameResolution
        '
        Me.Chk_SameResolution.AutoSize = True
        Me.Chk_SameResolution.Location = New System.Drawing.Point(12, 90)
        Me.Chk_SameResolution.Name = "Chk_SameResolution"
        Me.Chk_SameResolution.Text = "Same resolution"
        '
        'Chk_ImageSameName
        '
        Me.Chk_ImageSameName.AutoSize = True
        Me.Chk_ImageSameName.Location = New System.Drawing.Point(12, 110)
        Me.Chk_ImageSameName.Name = "Chk_ImageSameName"
        Me.Chk_ImageSameName.Text = "Similar file name"
        '
        'Selected
        '
        Me.Selected.HeaderText = ""
        Me.Selected.Name = ResourceStrings.DecodeString(-1519609726)
        Me.Selected.Width = 30
        '
        'Grp
        '
        Me.Grp.HeaderText = "Group"
        Me.Grp.Name = ResourceStrings.DecodeString(-1519609491)
        Me.Grp.Width = 60
        '
        'FileName
        '
        Me.FileName.HeaderText = "File name"
        Me.FileName.Name = "FileName"
        Me.FileName.Width = 250
        '
        'FileSize
        '
        Me.FileSize.HeaderText = "Size"
        Me.FileSize.Name = "FileSize"
        Me.FileSize.Width = 100
        '
        'Frm_AppSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 452)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_Ok)
        Me.Controls.Add(Me.Btn_RestoreDef)
        Me.Controls.Add(Me.Chk_ResetAllPages)
        Me.Controls.Add(Me.MainTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_AppSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.Dgv_SampleRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Similar_FilesR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_ImageSimilarity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp_Images.ResumeLayout(False)
        Me.Grp_Images.PerformLayout()
        Me.Grp_Audio.ResumeLayout(False)
        Me.Grp_Audio.PerformLayout()
        Me.Grp_AllFiles.ResumeLayout(False)
        Me.Grp_AllFiles.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Tab_ScanType.ResumeLayout(False)
        Me.Tab_ScanType.PerformLayout()
        Me.Tab_UIsettings.ResumeLayout(False)
        Me.Tab_UIsettings.PerformLayout()
        Me.Tb_ProtectedFolders.ResumeLayout(False)
        Me.Tb_ProtectedFolders.PerformLayout()
        Me.Tb_FilesAction.ResumeLayout(False)
        Me.Tb_FilesAction.PerformLayout()
        Me.Tb_ScanSettings.ResumeLayout(False)
        Me.Tb_ScanSettings.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
